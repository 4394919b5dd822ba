Option Strict On
Option Explicit On


Namespace My.Resources
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        '<summary>
        '  Restituisce l'istanza di ResourceManager nella cache utilizzata da questa classe.
        '</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Nave_Cyvaza.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '<summary>
        '  Esegue l'override della proprietà CurrentUICulture del thread corrente per tutte le
        '  ricerche di risorse eseguite utilizzando questa classe di risorse fortemente tipizzata.
        '</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _exit() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("exit", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property add10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("add10", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property add11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("add11", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property add12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("add12", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property add2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("add2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property add4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("add4", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property add8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("add8", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ask___() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ask___", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Baidu() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Baidu", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property bing() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bing", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Icon simile a (Icona).
        '</summary>
        Friend ReadOnly Property bing1() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("bing1", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Icon simile a (Icona).
        '</summary>
        Friend ReadOnly Property Cnet() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("Cnet", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Cnet1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Cnet1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property cookies() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cookies", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property copy_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("copy_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Icon simile a (Icona).
        '</summary>
        Friend ReadOnly Property crawler() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("crawler", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property crawler1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("crawler1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property cut_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cut_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Icon simile a (Icona).
        '</summary>
        Friend ReadOnly Property Download_2() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("Download_2", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Icon simile a (Icona).
        '</summary>
        Friend ReadOnly Property duckduckgo() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("duckduckgo", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property duckduckgo1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("duckduckgo1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property facebook() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("facebook", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property FAVORITES_ico_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FAVORITES_ico_5", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Folder() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Folder", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Icon simile a (Icona).
        '</summary>
        Friend ReadOnly Property Globe() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("Globe", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property google() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("google", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Icon simile a (Icona).
        '</summary>
        Friend ReadOnly Property google1() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("google1", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property help_browser() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("help_browser", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Help_ico_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Help_ico_6", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property home_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("home_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property logonave() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("logonave", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property lycos() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lycos", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property minimize_box_blue() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("minimize_box_blue", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property paste_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("paste_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property playboy() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("playboy", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Icon simile a (Icona).
        '</summary>
        Friend ReadOnly Property playboy1() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("playboy1", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property preloader6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("preloader6", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property preloader7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("preloader7", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property print_161() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("print_161", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property sea() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sea", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property sea2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sea2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Security() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Security", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Icon simile a (Icona).
        '</summary>
        Friend ReadOnly Property softpedia() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("softpedia", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property softpedia1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("softpedia1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property twitter() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("twitter", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Icon simile a (Icona).
        '</summary>
        Friend ReadOnly Property twitter1() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("twitter1", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property twitter2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("twitter2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Icon simile a (Icona).
        '</summary>
        Friend ReadOnly Property wikipedia() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("wikipedia", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property wikipedia1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wikipedia1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property yahoo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("yahoo", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Icon simile a (Icona).
        '</summary>
        Friend ReadOnly Property yahoo1() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("yahoo1", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property yahoo2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("yahoo2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property youtube() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("youtube", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Icon simile a (Icona).
        '</summary>
        Friend ReadOnly Property youtube1() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("youtube1", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property
    End Module
End Namespace
