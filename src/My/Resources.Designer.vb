Option Strict On
Option Explicit On

Namespace My.Resources

    'Classe de ressource fortement typée, pour rechercher des chaînes localisées, etc.
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("PrintBill.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend ReadOnly Property Activation32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Activation32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Logo_Priteno_new() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Logo_Priteno_new", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PritenoPrintBill() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PritenoPrintBill", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Vbeta() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Vbeta", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property about32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("about32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property add32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("add32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property agency32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("agency32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property agency96() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("agency96", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property amount32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("amount32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property animatedcat_updates() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("animatedcat_updates", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bill32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bill32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bill96() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bill96", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cancel32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cancel32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property changepass32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("changepass32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property client32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("client32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property client96() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("client96", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property company96() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("company96", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property date32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("date32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property defaultbank32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("defaultbank32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property dislike128() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dislike128", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property edit32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("edit32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property exit16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("exit16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property exit32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("exit32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property exit64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("exit64", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property filter32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("filter32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property first32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("first32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property info32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("info32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property last32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("last32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property like128() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("like128", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property logo32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("logo32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property miseajour32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("miseajour32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property miseajourlight32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("miseajourlight32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property next32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("next32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ok32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ok32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pause32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pause32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property preview32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("preview32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property previewdoc32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("previewdoc32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property print32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("print32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property refresh32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("refresh32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property remove32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("remove32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property resume32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("resume32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property save32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("save32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property settings32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("settings32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property tier32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tier32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property users32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("users32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property users96() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("users96", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property valider16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("valider16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property valider64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("valider64", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PrintBill() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("PrintBill", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property
    End Module
End Namespace
