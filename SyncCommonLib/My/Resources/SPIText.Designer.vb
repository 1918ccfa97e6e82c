Option Strict On
Option Explicit On


Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module SPIText

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("SyncCommonLib.SPIText", GetType(SPIText).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend ReadOnly Property _112() As String
            Get
                Return ResourceManager.GetString("112", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1382() As String
            Get
                Return ResourceManager.GetString("1382", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1763() As String
            Get
                Return ResourceManager.GetString("1763", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1767() As String
            Get
                Return ResourceManager.GetString("1767", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1961() As String
            Get
                Return ResourceManager.GetString("1961", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _2042() As String
            Get
                Return ResourceManager.GetString("2042", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _2043() As String
            Get
                Return ResourceManager.GetString("2043", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _2046() As String
            Get
                Return ResourceManager.GetString("2046", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _2048() As String
            Get
                Return ResourceManager.GetString("2048", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _2051() As String
            Get
                Return ResourceManager.GetString("2051", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _2067() As String
            Get
                Return ResourceManager.GetString("2067", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _2068() As String
            Get
                Return ResourceManager.GetString("2068", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _2069() As String
            Get
                Return ResourceManager.GetString("2069", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _2070() As String
            Get
                Return ResourceManager.GetString("2070", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _2071() As String
            Get
                Return ResourceManager.GetString("2071", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _2072() As String
            Get
                Return ResourceManager.GetString("2072", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _2306() As String
            Get
                Return ResourceManager.GetString("2306", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _2317() As String
            Get
                Return ResourceManager.GetString("2317", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _2318() As String
            Get
                Return ResourceManager.GetString("2318", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _2413() As String
            Get
                Return ResourceManager.GetString("2413", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _2421() As String
            Get
                Return ResourceManager.GetString("2421", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _2422() As String
            Get
                Return ResourceManager.GetString("2422", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _2867() As String
            Get
                Return ResourceManager.GetString("2867", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _2869() As String
            Get
                Return ResourceManager.GetString("2869", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _2870() As String
            Get
                Return ResourceManager.GetString("2870", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _2871() As String
            Get
                Return ResourceManager.GetString("2871", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _2872() As String
            Get
                Return ResourceManager.GetString("2872", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _2873() As String
            Get
                Return ResourceManager.GetString("2873", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _3322() As String
            Get
                Return ResourceManager.GetString("3322", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _3335() As String
            Get
                Return ResourceManager.GetString("3335", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _3533() As String
            Get
                Return ResourceManager.GetString("3533", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _3897() As String
            Get
                Return ResourceManager.GetString("3897", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _4070() As String
            Get
                Return ResourceManager.GetString("4070", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _4071() As String
            Get
                Return ResourceManager.GetString("4071", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _728() As String
            Get
                Return ResourceManager.GetString("728", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
