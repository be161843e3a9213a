Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("FaceChat.Resources", GetType(Resources).Assembly)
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
        
        Friend ReadOnly Property _42() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_42", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _error() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_error", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property error_message() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("error_message", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property FaceBook_icon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FaceBook-icon", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property FaceBook_icon1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FaceBook-icon1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property FaceBook_n() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FaceBook-n", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property fb_angel() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("fb_angel", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property fb_confused() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("fb_confused", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property fb_cry() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("fb_cry", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property fb_curlylips() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("fb_curlylips", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property fb_devil() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("fb_devil", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property fb_frown() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("fb_frown", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property fb_gasp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("fb_gasp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property fb_glasses() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("fb_glasses", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property fb_grin() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("fb_grin", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property fb_grumpy() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("fb_grumpy", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property fb_heart() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("fb_heart", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property fb_kiki() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("fb_kiki", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property fb_kiss() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("fb_kiss", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property fb_pacman() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("fb_pacman", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property fb_smile() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("fb_smile", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property fb_squint() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("fb_squint", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property fb_sunglasses() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("fb_sunglasses", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property fb_tounge() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("fb_tounge", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property fb_unsure() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("fb_unsure", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property fb_upset() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("fb_upset", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property fb_wink() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("fb_wink", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property HELP_chat() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HELP_chat", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property HELP_login() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HELP_login", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property HELP_Move() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HELP_Move", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Lock_icon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Lock-icon", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property MESSAGE() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("MESSAGE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property penguin() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("penguin", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property putnam() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("putnam", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property robot() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("robot", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property shark() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("shark", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property status_offline() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("status_offline", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property status_online() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("status_online", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
