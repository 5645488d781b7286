Option Strict On
Option Explicit On

Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("StarWord.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property underline_gray() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("underline_gray", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property starword_frmPlay_logo() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("starword_frmPlay_logo", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property XPfolder_Open() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("XPfolder_Open", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property document() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("document", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property printer() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("printer", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Webcontrol_Editorzone() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Webcontrol_Editorzone", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Help() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Help", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RolledBack() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RolledBack", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property delete() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("delete", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property starword_SplashScreen() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("starword_SplashScreen", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property starword_frmCheat() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("starword_frmCheat", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property starword_frmDict() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("starword_frmDict", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
