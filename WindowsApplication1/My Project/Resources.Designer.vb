Option Strict On
Option Explicit On


Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("WindowsApplication1.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        Friend ReadOnly Property Formular() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Formular", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property MsgBox_AddCity() As String
            Get
                Return ResourceManager.GetString("MsgBox_AddCity", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MsgBox_AddState() As String
            Get
                Return ResourceManager.GetString("MsgBox_AddState", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MsgBox_AddZippCode() As String
            Get
                Return ResourceManager.GetString("MsgBox_AddZippCode", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MsgBox_ExistingCity() As String
            Get
                Return ResourceManager.GetString("MsgBox_ExistingCity", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MsgBox_ExistingState() As String
            Get
                Return ResourceManager.GetString("MsgBox_ExistingState", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MsgBox_ExistingZippCode() As String
            Get
                Return ResourceManager.GetString("MsgBox_ExistingZippCode", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MsgBox_NoData() As String
            Get
                Return ResourceManager.GetString("MsgBox_NoData", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TitleInputBox_AddZippCode() As String
            Get
                Return ResourceManager.GetString("TitleInputBox_AddZippCode", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TitleMsg_NoData() As String
            Get
                Return ResourceManager.GetString("TitleMsg_NoData", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Title_addCity() As String
            Get
                Return ResourceManager.GetString("Title_addCity", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Title_addCity2() As String
            Get
                Return ResourceManager.GetString("Title_addCity2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Title_addState() As String
            Get
                Return ResourceManager.GetString("Title_addState", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Title_addStateErr() As String
            Get
                Return ResourceManager.GetString("Title_addStateErr", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Title_addZippCodeErr() As String
            Get
                Return ResourceManager.GetString("Title_addZippCodeErr", resourceCulture)
            End Get
        End Property
        
    End Module
End Namespace
