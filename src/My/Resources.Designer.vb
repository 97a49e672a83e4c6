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
                    resourceMan = New Global.System.Resources.ResourceManager("DocX.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend ReadOnly Property BG01() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("BG01", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BG02() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("BG02", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BG03() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("BG03", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BG04() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("BG04", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BGFooter() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("BGFooter", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BGHeader() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("BGHeader", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Comunication() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Comunication", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DocX() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DocX", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DocXLogo() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DocXLogo", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Letter() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Letter", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property No_No() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("No_No", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Person() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Person", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Person1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Person1", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Search() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Search", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Text() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Text", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _10() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_10", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _24_tool_a() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_24_tool_a", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property application_key() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("application_key", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bookopen() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("bookopen", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bookopen1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("bookopen1", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bookopen2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("bookopen2", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property building() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("building", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property building1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("building1", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property calculator() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("calculator", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property city() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("city", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property contact1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("contact1", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property exitimage() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("exitimage", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property information() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("information", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property logoutimge() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("logoutimge", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property map() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("map", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property note() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("note", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property question_blue() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("question_blue", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property script_text() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("script_text", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
