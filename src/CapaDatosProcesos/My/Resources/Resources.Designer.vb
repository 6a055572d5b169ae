Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "16.0.0.0"),  _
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("CapaDatosProcesos.Resources", GetType(Resources).Assembly)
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
        
        Friend ReadOnly Property HelpText() As String
            Get
                Return ResourceManager.GetString("HelpText", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property LogoData() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("LogoData", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property
        
        Friend ReadOnly Property BannerData() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("BannerData", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property
        
        Friend ReadOnly Property TitleText() As String
            Get
                Return ResourceManager.GetString("TitleText", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MessageText() As String
            Get
                Return ResourceManager.GetString("MessageText", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property LabelText() As String
            Get
                Return ResourceManager.GetString("LabelText", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property PromptText() As String
            Get
                Return ResourceManager.GetString("PromptText", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property FooterText() As String
            Get
                Return ResourceManager.GetString("FooterText", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property HeaderText() As String
            Get
                Return ResourceManager.GetString("HeaderText", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property IconBitmap() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IconBitmap", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property BannerBitmap() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BannerBitmap", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property LogoBitmap() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LogoBitmap", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property SplashBitmap() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SplashBitmap", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ButtonBitmap() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ButtonBitmap", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property CursorBitmap() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CursorBitmap", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property TitleBitmap() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TitleBitmap", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ErrorText() As String
            Get
                Return ResourceManager.GetString("ErrorText", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ArrowBitmap() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ArrowBitmap", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property CheckBitmap() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CheckBitmap", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property CloseBitmap() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CloseBitmap", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property SuccessText() As String
            Get
                Return ResourceManager.GetString("SuccessText", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WarningText() As String
            Get
                Return ResourceManager.GetString("WarningText", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ConfigData() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("ConfigData", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property
        
        Friend ReadOnly Property NoticeText() As String
            Get
                Return ResourceManager.GetString("NoticeText", resourceCulture)
            End Get
        End Property
        

        Friend ReadOnly Property onlybooking_Transparent() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("onlybooking_Transparent", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
