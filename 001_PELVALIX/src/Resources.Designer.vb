Option Strict On
Option Explicit On

Namespace My.Resources

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "16.0.0.0"), _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
 Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
 Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
Friend Module Resources

    Private resourceMan As Global.System.Resources.ResourceManager

    Private resourceCulture As Global.System.Globalization.CultureInfo

    '<summary>
    '  Vrací instanci ResourceManager používanou touto třídou.
    '</summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
        Get
            If Object.ReferenceEquals(resourceMan, Nothing) Then
                Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("PELVALIX.Resources", GetType(Resources).Assembly)
                resourceMan = temp
            End If
            Return resourceMan
        End Get
    End Property

    '<summary>
    '  Přepíše vlastnost CurrentUICulture aktuálního vlákna pro všechna
    '  vyhledávání zdrojů pomocí této třídy zdrojů se silnými typy.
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

    Friend ReadOnly Property about_ikona() As System.Drawing.Icon
        Get
            Dim obj As Object = ResourceManager.GetObject("about_ikona", resourceCulture)
            Return CType(obj, System.Drawing.Icon)
        End Get
    End Property

    Friend ReadOnly Property allowed16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("allowed16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property allowed32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("allowed32x32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property auto_gray16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("auto_gray16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property auto_ikona() As System.Drawing.Icon
        Get
            Dim obj As Object = ResourceManager.GetObject("auto_ikona", resourceCulture)
            Return CType(obj, System.Drawing.Icon)
        End Get
    End Property

    Friend ReadOnly Property auto16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("auto16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property autoupdate_zluta16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("autoupdate_zluta16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property autoupdate16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("autoupdate16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property autoupdate32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("autoupdate32x32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property autoupdate64x64() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("autoupdate64x64", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property barcode() As System.Drawing.Icon
        Get
            Dim obj As Object = ResourceManager.GetObject("barcode", resourceCulture)
            Return CType(obj, System.Drawing.Icon)
        End Get
    End Property

    Friend ReadOnly Property barcode16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("barcode16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property bullet16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("bullet16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property cancel16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("cancel16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property chart16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("chart16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property checklist_ikona() As System.Drawing.Icon
        Get
            Dim obj As Object = ResourceManager.GetObject("checklist_ikona", resourceCulture)
            Return CType(obj, System.Drawing.Icon)
        End Get
    End Property

    Friend ReadOnly Property checklist16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("checklist16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property checklist32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("checklist32x32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property civilista_ikona() As System.Drawing.Icon
        Get
            Dim obj As Object = ResourceManager.GetObject("civilista_ikona", resourceCulture)
            Return CType(obj, System.Drawing.Icon)
        End Get
    End Property

    Friend ReadOnly Property civilista16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("civilista16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property civilista32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("civilista32x32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property cloud16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("cloud16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property cloud64x64() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("cloud64x64", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property cloudX16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("cloudX16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property cloudX64x64() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("cloudX64x64", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property column_red16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("column_red16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property column16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("column16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property copy16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("copy16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property csv16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("csv16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ctecka() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ctecka", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ctverecek_gray16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ctverecek_gray16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property database_add16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("database_add16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property datum48x48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("datum48x48", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property delete_ikona() As System.Drawing.Icon
        Get
            Dim obj As Object = ResourceManager.GetObject("delete_ikona", resourceCulture)
            Return CType(obj, System.Drawing.Icon)
        End Get
    End Property

    Friend ReadOnly Property delete16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("delete16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property disk() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("disk", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property dochazka_stormware() As String
        Get
            Return ResourceManager.GetString("dochazka_stormware", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property dokumenty_ikona() As System.Drawing.Icon
        Get
            Dim obj As Object = ResourceManager.GetObject("dokumenty_ikona", resourceCulture)
            Return CType(obj, System.Drawing.Icon)
        End Get
    End Property

    Friend ReadOnly Property dokumenty16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("dokumenty16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property dokumenty32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("dokumenty32x32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property dolu16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("dolu16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property dps_ikona() As System.Drawing.Icon
        Get
            Dim obj As Object = ResourceManager.GetObject("dps_ikona", resourceCulture)
            Return CType(obj, System.Drawing.Icon)
        End Get
    End Property

    Friend ReadOnly Property dps16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("dps16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property dps32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("dps32x32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property dps32x321() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("dps32x321", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property email_ikona() As System.Drawing.Icon
        Get
            Dim obj As Object = ResourceManager.GetObject("email_ikona", resourceCulture)
            Return CType(obj, System.Drawing.Icon)
        End Get
    End Property

    Friend ReadOnly Property excel_ikona() As System.Drawing.Icon
        Get
            Dim obj As Object = ResourceManager.GetObject("excel_ikona", resourceCulture)
            Return CType(obj, System.Drawing.Icon)
        End Get
    End Property

    Friend ReadOnly Property excel16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("excel16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property excel24x24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("excel24x24", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property excel32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("excel32x32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property exclamation1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("exclamation1", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property exclamation1s() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("exclamation1s", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property exclamation2() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("exclamation2", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property exclamation2s() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("exclamation2s", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property exclamation3() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("exclamation3", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property exclamation3s() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("exclamation3s", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property exclamation4() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("exclamation4", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property exclamation4s() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("exclamation4s", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property exclamation5() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("exclamation5", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property exclamation5s() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("exclamation5s", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property facebook() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("facebook", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property faktura64x64() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("faktura64x64", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property fakturaX64x64() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("fakturaX64x64", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property filtr_ikona() As System.Drawing.Icon
        Get
            Dim obj As Object = ResourceManager.GetObject("filtr_ikona", resourceCulture)
            Return CType(obj, System.Drawing.Icon)
        End Get
    End Property

    Friend ReadOnly Property filtr16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("filtr16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property filtr24x24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("filtr24x24", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property filtr32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("filtr32x32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property forum16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("forum16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property forum32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("forum32x32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property glasses16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("glasses16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property graf16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("graf16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property graf32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("graf32x32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property help16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("help16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property help32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("help32x32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property hlavni_ikona_aplikace() As System.Drawing.Icon
        Get
            Dim obj As Object = ResourceManager.GetObject("hlavni_ikona_aplikace", resourceCulture)
            Return CType(obj, System.Drawing.Icon)
        End Get
    End Property

    Friend ReadOnly Property hlavni_ikona_aplikace128x128() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("hlavni_ikona_aplikace128x128", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property hromadnazmena_ikona() As System.Drawing.Icon
        Get
            Dim obj As Object = ResourceManager.GetObject("hromadnazmena_ikona", resourceCulture)
            Return CType(obj, System.Drawing.Icon)
        End Get
    End Property

    Friend ReadOnly Property html16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("html16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property hvezda_gray16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("hvezda_gray16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property idea() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("idea", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property isdoc_invoice_6_0_1() As String
        Get
            Return ResourceManager.GetString("isdoc_invoice_6_0_1", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property jidlo_ikona() As System.Drawing.Icon
        Get
            Dim obj As Object = ResourceManager.GetObject("jidlo_ikona", resourceCulture)
            Return CType(obj, System.Drawing.Icon)
        End Get
    End Property

    Friend ReadOnly Property jidlo16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("jidlo16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property jidlo32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("jidlo32x32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property JokerCard() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("JokerCard", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property json16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("json16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property kalendar16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("kalendar16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property kalendar32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("kalendar32x32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property kariera_dvalidi_ikona() As System.Drawing.Icon
        Get
            Dim obj As Object = ResourceManager.GetObject("kariera_dvalidi_ikona", resourceCulture)
            Return CType(obj, System.Drawing.Icon)
        End Get
    End Property

    Friend ReadOnly Property klient_ikona() As System.Drawing.Icon
        Get
            Dim obj As Object = ResourceManager.GetObject("klient_ikona", resourceCulture)
            Return CType(obj, System.Drawing.Icon)
        End Get
    End Property

    Friend ReadOnly Property klienti_ikona() As System.Drawing.Icon
        Get
            Dim obj As Object = ResourceManager.GetObject("klienti_ikona", resourceCulture)
            Return CType(obj, System.Drawing.Icon)
        End Get
    End Property

    Friend ReadOnly Property klienti128x128() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("klienti128x128", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property klienti16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("klienti16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property klienti24x24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("klienti24x24", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property klienti32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("klienti32x32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property klienti64x64() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("klienti64x64", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property kolecko_gray16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("kolecko_gray16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property kontakt_ikona() As System.Drawing.Icon
        Get
            Dim obj As Object = ResourceManager.GetObject("kontakt_ikona", resourceCulture)
            Return CType(obj, System.Drawing.Icon)
        End Get
    End Property

    Friend ReadOnly Property kontrola_ikona() As System.Drawing.Icon
        Get
            Dim obj As Object = ResourceManager.GetObject("kontrola_ikona", resourceCulture)
            Return CType(obj, System.Drawing.Icon)
        End Get
    End Property

    Friend ReadOnly Property kontrola16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("kontrola16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property kontrola32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("kontrola32x32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property kss_ikona() As System.Drawing.Icon
        Get
            Dim obj As Object = ResourceManager.GetObject("kss_ikona", resourceCulture)
            Return CType(obj, System.Drawing.Icon)
        End Get
    End Property

    Friend ReadOnly Property left16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("left16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property left32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("left32x32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property lock_green16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("lock_green16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property lock_green32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("lock_green32x32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property lock_red16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("lock_red16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property lock_red32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("lock_red32x32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property lock_yellow16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("lock_yellow16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property lock_yellow32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("lock_yellow32x32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property login_ikona() As System.Drawing.Icon
        Get
            Dim obj As Object = ResourceManager.GetObject("login_ikona", resourceCulture)
            Return CType(obj, System.Drawing.Icon)
        End Get
    End Property

    Friend ReadOnly Property login32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("login32x32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property logo() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("logo", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property mail16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("mail16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property map_icon() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("map_icon", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property mapa32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("mapa32x32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property minus16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("minus16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property moznosti_ikona() As System.Drawing.Icon
        Get
            Dim obj As Object = ResourceManager.GetObject("moznosti_ikona", resourceCulture)
            Return CType(obj, System.Drawing.Icon)
        End Get
    End Property

    Friend ReadOnly Property moznosti16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("moznosti16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property moznosti32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("moznosti32x32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property muz16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("muz16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property muz32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("muz32x32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property nahoru16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("nahoru16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property narozeniny_ikona() As System.Drawing.Icon
        Get
            Dim obj As Object = ResourceManager.GetObject("narozeniny_ikona", resourceCulture)
            Return CType(obj, System.Drawing.Icon)
        End Get
    End Property

    Friend ReadOnly Property novy16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("novy16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ochrana128x128() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ochrana128x128", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ochrana64x64() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ochrana64x64", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property odznacit16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("odznacit16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ok16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ok16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property zentetro() As String
        Get
            Return ResourceManager.GetString("zentetro", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property okrsek_ikona() As System.Drawing.Icon
        Get
            Dim obj As Object = ResourceManager.GetObject("okrsek_ikona", resourceCulture)
            Return CType(obj, System.Drawing.Icon)
        End Get
    End Property

    Friend ReadOnly Property okrsek16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("okrsek16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property okrsek32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("okrsek32x32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property oo_calc() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("oo_calc", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property open16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("open16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property openofficecalc16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("openofficecalc16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property openofficewriter16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("openofficewriter16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property organizator_tras_ikona() As System.Drawing.Icon
        Get
            Dim obj As Object = ResourceManager.GetObject("organizator_tras_ikona", resourceCulture)
            Return CType(obj, System.Drawing.Icon)
        End Get
    End Property

    Friend ReadOnly Property organizatortras16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("organizatortras16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property outlook16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("outlook16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property oznacit16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("oznacit16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property pdf_sign16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("pdf_sign16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property pdf16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("pdf16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property pece_ikona() As System.Drawing.Icon
        Get
            Dim obj As Object = ResourceManager.GetObject("pece_ikona", resourceCulture)
            Return CType(obj, System.Drawing.Icon)
        End Get
    End Property

    Friend ReadOnly Property pece16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("pece16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property pece32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("pece32x32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property person_icon() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("person_icon", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property plachta_ikona() As System.Drawing.Icon
        Get
            Dim obj As Object = ResourceManager.GetObject("plachta_ikona", resourceCulture)
            Return CType(obj, System.Drawing.Icon)
        End Get
    End Property

    Friend ReadOnly Property plachta16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("plachta16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property plachta32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("plachta32x32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property play16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("play16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property plugin_zluty16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("plugin_zluty16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property plugin_zluty32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("plugin_zluty32x32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property plugin32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("plugin32x32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property podpora16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("podpora16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property podpora16x16v2() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("podpora16x16v2", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property podpora32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("podpora32x32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property podpora32x32v2() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("podpora32x32v2", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property pokladna() As System.Drawing.Icon
        Get
            Dim obj As Object = ResourceManager.GetObject("pokladna", resourceCulture)
            Return CType(obj, System.Drawing.Icon)
        End Get
    End Property

    Friend ReadOnly Property pokladna_ikona() As System.Drawing.Icon
        Get
            Dim obj As Object = ResourceManager.GetObject("pokladna_ikona", resourceCulture)
            Return CType(obj, System.Drawing.Icon)
        End Get
    End Property

    Friend ReadOnly Property pokladna16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("pokladna16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property pokladna16x161() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("pokladna16x161", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property pokladna32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("pokladna32x32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property pokladna32x321() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("pokladna32x321", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property posta16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("posta16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property posta32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("posta32x32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property pozadi() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("pozadi", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property pozadi_cerne() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("pozadi_cerne", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property poznamka_ikona() As System.Drawing.Icon
        Get
            Dim obj As Object = ResourceManager.GetObject("poznamka_ikona", resourceCulture)
            Return CType(obj, System.Drawing.Icon)
        End Get
    End Property

    Friend ReadOnly Property poznamka32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("poznamka32x32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property prachy_ikona() As System.Drawing.Icon
        Get
            Dim obj As Object = ResourceManager.GetObject("prachy_ikona", resourceCulture)
            Return CType(obj, System.Drawing.Icon)
        End Get
    End Property

    Friend ReadOnly Property prachy16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("prachy16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property prachy24x24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("prachy24x24", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property prachy32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("prachy32x32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property prachy64x64() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("prachy64x64", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property pracoviste_ikona() As System.Drawing.Icon
        Get
            Dim obj As Object = ResourceManager.GetObject("pracoviste_ikona", resourceCulture)
            Return CType(obj, System.Drawing.Icon)
        End Get
    End Property

    Friend ReadOnly Property pracoviste16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("pracoviste16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property pracoviste32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("pracoviste32x32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property pracovnik_ikona() As System.Drawing.Icon
        Get
            Dim obj As Object = ResourceManager.GetObject("pracovnik_ikona", resourceCulture)
            Return CType(obj, System.Drawing.Icon)
        End Get
    End Property

    Friend ReadOnly Property pracovnik16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("pracovnik16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property pracovnik32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("pracovnik32x32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property prevodka_ikona() As System.Drawing.Icon
        Get
            Dim obj As Object = ResourceManager.GetObject("prevodka_ikona", resourceCulture)
            Return CType(obj, System.Drawing.Icon)
        End Get
    End Property

    Friend ReadOnly Property prijemka16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("prijemka16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ps_ikona() As System.Drawing.Icon
        Get
            Dim obj As Object = ResourceManager.GetObject("ps_ikona", resourceCulture)
            Return CType(obj, System.Drawing.Icon)
        End Get
    End Property

    Friend ReadOnly Property qr_dashboard() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("qr_dashboard", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property qr_dashboardX() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("qr_dashboardX", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property qr_dashboardXqr() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("qr_dashboardXqr", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property qr16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("qr16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property refresh16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("refresh16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property refresh32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("refresh32x32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property right16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("right16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property right32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("right32x32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property rip16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("rip16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property row_red16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("row_red16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property row16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("row16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property sestiuhelnik_gray16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("sestiuhelnik_gray16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property setreni_ikona() As System.Drawing.Icon
        Get
            Dim obj As Object = ResourceManager.GetObject("setreni_ikona", resourceCulture)
            Return CType(obj, System.Drawing.Icon)
        End Get
    End Property

    Friend ReadOnly Property setreni16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("setreni16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property setreni32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("setreni32x32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property shield_green_24x24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("shield_green_24x24", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property shield_red_24x24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("shield_red_24x24", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property signal0_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("signal0_16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property signal1_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("signal1_16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property signal2_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("signal2_16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property signal3_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("signal3_16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property signal4_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("signal4_16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property signal5_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("signal5_16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property sipka_in16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("sipka_in16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property sipka_out16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("sipka_out16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property skript16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("skript16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property skupiny_ikona() As System.Drawing.Icon
        Get
            Dim obj As Object = ResourceManager.GetObject("skupiny_ikona", resourceCulture)
            Return CType(obj, System.Drawing.Icon)
        End Get
    End Property

    Friend ReadOnly Property skupiny16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("skupiny16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property skupiny32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("skupiny32x32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property smeny() As System.Drawing.Icon
        Get
            Dim obj As Object = ResourceManager.GetObject("smeny", resourceCulture)
            Return CType(obj, System.Drawing.Icon)
        End Get
    End Property

    Friend ReadOnly Property smeny16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("smeny16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property smeny32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("smeny32x32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property smeny64x64() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("smeny64x64", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property smlouva_ikona() As System.Drawing.Icon
        Get
            Dim obj As Object = ResourceManager.GetObject("smlouva_ikona", resourceCulture)
            Return CType(obj, System.Drawing.Icon)
        End Get
    End Property

    Friend ReadOnly Property smlouva16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("smlouva16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property smlouva24x24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("smlouva24x24", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property smlouva32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("smlouva32x32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property sound64x64() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("sound64x64", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property soundX64x64() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("soundX64x64", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property spravauzivatelu_ikona() As System.Drawing.Icon
        Get
            Dim obj As Object = ResourceManager.GetObject("spravauzivatelu_ikona", resourceCulture)
            Return CType(obj, System.Drawing.Icon)
        End Get
    End Property

    Friend ReadOnly Property spravauzivatelu16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("spravauzivatelu16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property spravauzivatelu32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("spravauzivatelu32x32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property star16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("star16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property star32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("star32x32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property stiznost() As System.Drawing.Icon
        Get
            Dim obj As Object = ResourceManager.GetObject("stiznost", resourceCulture)
            Return CType(obj, System.Drawing.Icon)
        End Get
    End Property

    Friend ReadOnly Property stiznosti16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("stiznosti16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property stiznosti32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("stiznosti32x32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property stop16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("stop16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property stranky_programu16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("stranky_programu16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property stranky_programu32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("stranky_programu32x32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property tankovani_ikona() As System.Drawing.Icon
        Get
            Dim obj As Object = ResourceManager.GetObject("tankovani_ikona", resourceCulture)
            Return CType(obj, System.Drawing.Icon)
        End Get
    End Property

    Friend ReadOnly Property tankovani16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("tankovani16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property tankovani32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("tankovani32x32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property thunderbird16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("thunderbird16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property tick_custom16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("tick_custom16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property tick16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("tick16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property tiff16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("tiff16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property time16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("time16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property tip16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("tip16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property tip24x24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("tip24x24", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property tipdne16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("tipdne16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property tipdne32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("tipdne32x32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property tisk_ikona() As System.Drawing.Icon
        Get
            Dim obj As Object = ResourceManager.GetObject("tisk_ikona", resourceCulture)
            Return CType(obj, System.Drawing.Icon)
        End Get
    End Property

    Friend ReadOnly Property tisk16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("tisk16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property tisk32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("tisk32x32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property tree_ikona() As System.Drawing.Icon
        Get
            Dim obj As Object = ResourceManager.GetObject("tree_ikona", resourceCulture)
            Return CType(obj, System.Drawing.Icon)
        End Get
    End Property

    Friend ReadOnly Property tree16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("tree16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property tree32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("tree32x32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property txt16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("txt16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ukony_ikona() As System.Drawing.Icon
        Get
            Dim obj As Object = ResourceManager.GetObject("ukony_ikona", resourceCulture)
            Return CType(obj, System.Drawing.Icon)
        End Get
    End Property

    Friend ReadOnly Property ukony16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ukony16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ukony32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ukony32x32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property upgrade5000() As String
        Get
            Return ResourceManager.GetString("upgrade5000", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5001() As String
        Get
            Return ResourceManager.GetString("upgrade5001", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5002() As String
        Get
            Return ResourceManager.GetString("upgrade5002", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5004() As String
        Get
            Return ResourceManager.GetString("upgrade5004", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5005() As String
        Get
            Return ResourceManager.GetString("upgrade5005", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5006() As String
        Get
            Return ResourceManager.GetString("upgrade5006", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5007() As String
        Get
            Return ResourceManager.GetString("upgrade5007", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5008() As String
        Get
            Return ResourceManager.GetString("upgrade5008", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5009() As String
        Get
            Return ResourceManager.GetString("upgrade5009", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5010() As String
        Get
            Return ResourceManager.GetString("upgrade5010", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5011() As String
        Get
            Return ResourceManager.GetString("upgrade5011", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5012() As String
        Get
            Return ResourceManager.GetString("upgrade5012", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5013() As String
        Get
            Return ResourceManager.GetString("upgrade5013", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5014() As String
        Get
            Return ResourceManager.GetString("upgrade5014", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5015() As String
        Get
            Return ResourceManager.GetString("upgrade5015", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5016() As String
        Get
            Return ResourceManager.GetString("upgrade5016", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5017() As String
        Get
            Return ResourceManager.GetString("upgrade5017", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5018() As String
        Get
            Return ResourceManager.GetString("upgrade5018", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5020() As String
        Get
            Return ResourceManager.GetString("upgrade5020", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5021() As String
        Get
            Return ResourceManager.GetString("upgrade5021", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5022() As String
        Get
            Return ResourceManager.GetString("upgrade5022", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5023() As String
        Get
            Return ResourceManager.GetString("upgrade5023", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5025() As String
        Get
            Return ResourceManager.GetString("upgrade5025", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5026() As String
        Get
            Return ResourceManager.GetString("upgrade5026", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5030() As String
        Get
            Return ResourceManager.GetString("upgrade5030", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5031() As String
        Get
            Return ResourceManager.GetString("upgrade5031", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5032() As String
        Get
            Return ResourceManager.GetString("upgrade5032", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5033() As String
        Get
            Return ResourceManager.GetString("upgrade5033", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5034() As String
        Get
            Return ResourceManager.GetString("upgrade5034", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5036() As String
        Get
            Return ResourceManager.GetString("upgrade5036", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5037() As String
        Get
            Return ResourceManager.GetString("upgrade5037", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5038() As String
        Get
            Return ResourceManager.GetString("upgrade5038", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5039() As String
        Get
            Return ResourceManager.GetString("upgrade5039", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5040() As String
        Get
            Return ResourceManager.GetString("upgrade5040", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5041() As String
        Get
            Return ResourceManager.GetString("upgrade5041", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5042() As String
        Get
            Return ResourceManager.GetString("upgrade5042", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5043() As String
        Get
            Return ResourceManager.GetString("upgrade5043", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5044() As String
        Get
            Return ResourceManager.GetString("upgrade5044", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5045() As String
        Get
            Return ResourceManager.GetString("upgrade5045", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5046() As String
        Get
            Return ResourceManager.GetString("upgrade5046", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5047() As String
        Get
            Return ResourceManager.GetString("upgrade5047", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5048() As String
        Get
            Return ResourceManager.GetString("upgrade5048", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5049() As String
        Get
            Return ResourceManager.GetString("upgrade5049", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5050() As String
        Get
            Return ResourceManager.GetString("upgrade5050", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5051() As String
        Get
            Return ResourceManager.GetString("upgrade5051", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5052() As String
        Get
            Return ResourceManager.GetString("upgrade5052", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5053() As String
        Get
            Return ResourceManager.GetString("upgrade5053", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5054() As String
        Get
            Return ResourceManager.GetString("upgrade5054", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5055() As String
        Get
            Return ResourceManager.GetString("upgrade5055", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5057() As String
        Get
            Return ResourceManager.GetString("upgrade5057", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5058() As String
        Get
            Return ResourceManager.GetString("upgrade5058", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5059() As String
        Get
            Return ResourceManager.GetString("upgrade5059", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5060() As String
        Get
            Return ResourceManager.GetString("upgrade5060", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5061() As String
        Get
            Return ResourceManager.GetString("upgrade5061", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5062() As String
        Get
            Return ResourceManager.GetString("upgrade5062", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5063() As String
        Get
            Return ResourceManager.GetString("upgrade5063", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5064() As String
        Get
            Return ResourceManager.GetString("upgrade5064", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5065() As String
        Get
            Return ResourceManager.GetString("upgrade5065", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5066() As String
        Get
            Return ResourceManager.GetString("upgrade5066", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5067() As String
        Get
            Return ResourceManager.GetString("upgrade5067", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5068() As String
        Get
            Return ResourceManager.GetString("upgrade5068", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5069() As String
        Get
            Return ResourceManager.GetString("upgrade5069", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5070() As String
        Get
            Return ResourceManager.GetString("upgrade5070", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5071() As String
        Get
            Return ResourceManager.GetString("upgrade5071", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5072() As String
        Get
            Return ResourceManager.GetString("upgrade5072", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5073() As String
        Get
            Return ResourceManager.GetString("upgrade5073", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5074() As String
        Get
            Return ResourceManager.GetString("upgrade5074", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5075() As String
        Get
            Return ResourceManager.GetString("upgrade5075", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5076() As String
        Get
            Return ResourceManager.GetString("upgrade5076", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5077() As String
        Get
            Return ResourceManager.GetString("upgrade5077", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5079() As String
        Get
            Return ResourceManager.GetString("upgrade5079", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5080() As String
        Get
            Return ResourceManager.GetString("upgrade5080", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5082() As String
        Get
            Return ResourceManager.GetString("upgrade5082", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5083() As String
        Get
            Return ResourceManager.GetString("upgrade5083", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5084() As String
        Get
            Return ResourceManager.GetString("upgrade5084", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5085() As String
        Get
            Return ResourceManager.GetString("upgrade5085", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5086() As String
        Get
            Return ResourceManager.GetString("upgrade5086", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5087() As String
        Get
            Return ResourceManager.GetString("upgrade5087", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5088() As String
        Get
            Return ResourceManager.GetString("upgrade5088", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5089() As String
        Get
            Return ResourceManager.GetString("upgrade5089", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5090() As String
        Get
            Return ResourceManager.GetString("upgrade5090", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5091() As String
        Get
            Return ResourceManager.GetString("upgrade5091", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5092() As String
        Get
            Return ResourceManager.GetString("upgrade5092", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5093() As String
        Get
            Return ResourceManager.GetString("upgrade5093", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5094() As String
        Get
            Return ResourceManager.GetString("upgrade5094", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5095() As String
        Get
            Return ResourceManager.GetString("upgrade5095", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5096() As String
        Get
            Return ResourceManager.GetString("upgrade5096", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5097() As String
        Get
            Return ResourceManager.GetString("upgrade5097", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5098() As String
        Get
            Return ResourceManager.GetString("upgrade5098", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5100() As String
        Get
            Return ResourceManager.GetString("upgrade5100", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5101() As String
        Get
            Return ResourceManager.GetString("upgrade5101", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5102() As String
        Get
            Return ResourceManager.GetString("upgrade5102", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5104() As String
        Get
            Return ResourceManager.GetString("upgrade5104", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5105() As String
        Get
            Return ResourceManager.GetString("upgrade5105", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5106() As String
        Get
            Return ResourceManager.GetString("upgrade5106", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5107() As String
        Get
            Return ResourceManager.GetString("upgrade5107", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5108() As String
        Get
            Return ResourceManager.GetString("upgrade5108", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5109() As String
        Get
            Return ResourceManager.GetString("upgrade5109", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5110() As String
        Get
            Return ResourceManager.GetString("upgrade5110", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5111() As String
        Get
            Return ResourceManager.GetString("upgrade5111", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5112() As String
        Get
            Return ResourceManager.GetString("upgrade5112", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5113() As String
        Get
            Return ResourceManager.GetString("upgrade5113", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5114() As String
        Get
            Return ResourceManager.GetString("upgrade5114", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5115() As String
        Get
            Return ResourceManager.GetString("upgrade5115", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5116() As String
        Get
            Return ResourceManager.GetString("upgrade5116", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5118() As String
        Get
            Return ResourceManager.GetString("upgrade5118", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5120() As String
        Get
            Return ResourceManager.GetString("upgrade5120", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5121() As String
        Get
            Return ResourceManager.GetString("upgrade5121", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5122() As String
        Get
            Return ResourceManager.GetString("upgrade5122", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5123() As String
        Get
            Return ResourceManager.GetString("upgrade5123", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5126() As String
        Get
            Return ResourceManager.GetString("upgrade5126", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5127() As String
        Get
            Return ResourceManager.GetString("upgrade5127", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5128() As String
        Get
            Return ResourceManager.GetString("upgrade5128", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5129() As String
        Get
            Return ResourceManager.GetString("upgrade5129", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5130() As String
        Get
            Return ResourceManager.GetString("upgrade5130", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5131() As String
        Get
            Return ResourceManager.GetString("upgrade5131", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5132() As String
        Get
            Return ResourceManager.GetString("upgrade5132", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5133() As String
        Get
            Return ResourceManager.GetString("upgrade5133", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5134() As String
        Get
            Return ResourceManager.GetString("upgrade5134", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5135() As String
        Get
            Return ResourceManager.GetString("upgrade5135", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5136() As String
        Get
            Return ResourceManager.GetString("upgrade5136", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5137() As String
        Get
            Return ResourceManager.GetString("upgrade5137", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5138() As String
        Get
            Return ResourceManager.GetString("upgrade5138", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5139() As String
        Get
            Return ResourceManager.GetString("upgrade5139", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5140() As String
        Get
            Return ResourceManager.GetString("upgrade5140", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5141() As String
        Get
            Return ResourceManager.GetString("upgrade5141", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5142() As String
        Get
            Return ResourceManager.GetString("upgrade5142", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5143() As String
        Get
            Return ResourceManager.GetString("upgrade5143", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5145() As String
        Get
            Return ResourceManager.GetString("upgrade5145", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5146() As String
        Get
            Return ResourceManager.GetString("upgrade5146", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5147() As String
        Get
            Return ResourceManager.GetString("upgrade5147", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5148() As String
        Get
            Return ResourceManager.GetString("upgrade5148", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5149() As String
        Get
            Return ResourceManager.GetString("upgrade5149", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5150() As String
        Get
            Return ResourceManager.GetString("upgrade5150", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5151() As String
        Get
            Return ResourceManager.GetString("upgrade5151", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5152() As String
        Get
            Return ResourceManager.GetString("upgrade5152", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5153() As String
        Get
            Return ResourceManager.GetString("upgrade5153", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5154() As String
        Get
            Return ResourceManager.GetString("upgrade5154", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5155() As String
        Get
            Return ResourceManager.GetString("upgrade5155", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5156() As String
        Get
            Return ResourceManager.GetString("upgrade5156", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5157() As String
        Get
            Return ResourceManager.GetString("upgrade5157", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5158() As String
        Get
            Return ResourceManager.GetString("upgrade5158", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5159() As String
        Get
            Return ResourceManager.GetString("upgrade5159", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5160() As String
        Get
            Return ResourceManager.GetString("upgrade5160", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5161() As String
        Get
            Return ResourceManager.GetString("upgrade5161", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5162() As String
        Get
            Return ResourceManager.GetString("upgrade5162", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5163() As String
        Get
            Return ResourceManager.GetString("upgrade5163", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5164() As String
        Get
            Return ResourceManager.GetString("upgrade5164", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5165() As String
        Get
            Return ResourceManager.GetString("upgrade5165", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5166() As String
        Get
            Return ResourceManager.GetString("upgrade5166", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5167() As String
        Get
            Return ResourceManager.GetString("upgrade5167", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5169() As String
        Get
            Return ResourceManager.GetString("upgrade5169", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5170() As String
        Get
            Return ResourceManager.GetString("upgrade5170", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5171() As String
        Get
            Return ResourceManager.GetString("upgrade5171", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5172() As String
        Get
            Return ResourceManager.GetString("upgrade5172", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5174() As String
        Get
            Return ResourceManager.GetString("upgrade5174", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5175() As String
        Get
            Return ResourceManager.GetString("upgrade5175", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5176() As String
        Get
            Return ResourceManager.GetString("upgrade5176", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5177() As String
        Get
            Return ResourceManager.GetString("upgrade5177", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5178() As String
        Get
            Return ResourceManager.GetString("upgrade5178", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5179() As String
        Get
            Return ResourceManager.GetString("upgrade5179", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5180() As String
        Get
            Return ResourceManager.GetString("upgrade5180", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5181() As String
        Get
            Return ResourceManager.GetString("upgrade5181", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5182() As String
        Get
            Return ResourceManager.GetString("upgrade5182", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5183() As String
        Get
            Return ResourceManager.GetString("upgrade5183", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5184() As String
        Get
            Return ResourceManager.GetString("upgrade5184", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5185() As String
        Get
            Return ResourceManager.GetString("upgrade5185", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5186() As String
        Get
            Return ResourceManager.GetString("upgrade5186", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5187() As String
        Get
            Return ResourceManager.GetString("upgrade5187", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5188() As String
        Get
            Return ResourceManager.GetString("upgrade5188", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5189() As String
        Get
            Return ResourceManager.GetString("upgrade5189", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5190() As String
        Get
            Return ResourceManager.GetString("upgrade5190", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5192() As String
        Get
            Return ResourceManager.GetString("upgrade5192", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5193() As String
        Get
            Return ResourceManager.GetString("upgrade5193", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5194() As String
        Get
            Return ResourceManager.GetString("upgrade5194", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5195() As String
        Get
            Return ResourceManager.GetString("upgrade5195", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5196() As String
        Get
            Return ResourceManager.GetString("upgrade5196", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5197() As String
        Get
            Return ResourceManager.GetString("upgrade5197", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5198() As String
        Get
            Return ResourceManager.GetString("upgrade5198", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5199() As String
        Get
            Return ResourceManager.GetString("upgrade5199", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5200() As String
        Get
            Return ResourceManager.GetString("upgrade5200", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5201() As String
        Get
            Return ResourceManager.GetString("upgrade5201", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5202() As String
        Get
            Return ResourceManager.GetString("upgrade5202", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5203() As String
        Get
            Return ResourceManager.GetString("upgrade5203", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5204() As String
        Get
            Return ResourceManager.GetString("upgrade5204", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5205() As String
        Get
            Return ResourceManager.GetString("upgrade5205", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5206() As String
        Get
            Return ResourceManager.GetString("upgrade5206", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5207() As String
        Get
            Return ResourceManager.GetString("upgrade5207", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5208() As String
        Get
            Return ResourceManager.GetString("upgrade5208", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5209() As String
        Get
            Return ResourceManager.GetString("upgrade5209", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5210() As String
        Get
            Return ResourceManager.GetString("upgrade5210", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5211() As String
        Get
            Return ResourceManager.GetString("upgrade5211", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5212() As String
        Get
            Return ResourceManager.GetString("upgrade5212", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property upgrade5213() As String
        Get
            Return ResourceManager.GetString("upgrade5213", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property void16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("void16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property vydejka16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("vydejka16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property vykricnik16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("vykricnik16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property vzdelani48x48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("vzdelani48x48", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property vzdelavani_ikona() As System.Drawing.Icon
        Get
            Dim obj As Object = ResourceManager.GetObject("vzdelavani_ikona", resourceCulture)
            Return CType(obj, System.Drawing.Icon)
        End Get
    End Property

    Friend ReadOnly Property vzdelavani16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("vzdelavani16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property vzdelavani32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("vzdelavani32x32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property word16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("word16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property xml16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("xml16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property zalohovat16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("zalohovat16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property zamek_open16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("zamek_open16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property zamek16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("zamek16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property zamek16x16v2() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("zamek16x16v2", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property zamek32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("zamek32x32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property zena16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("zena16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property zena32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("zena32x32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property zmenahesla() As System.Drawing.Icon
        Get
            Dim obj As Object = ResourceManager.GetObject("zmenahesla", resourceCulture)
            Return CType(obj, System.Drawing.Icon)
        End Get
    End Property

    Friend ReadOnly Property zmenahesla16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("zmenahesla16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property zmenahesla32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("zmenahesla32x32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property zoom_blue16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("zoom_blue16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property zoom_blue32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("zoom_blue32x32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property zp111() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("zp111", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property zp201() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("zp201", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property zp205() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("zp205", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property zp207() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("zp207", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property zp209() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("zp209", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property zp211() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("zp211", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property zp213() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("zp213", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property zp217() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("zp217", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property zvonek16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("zvonek16x16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property zvonek32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("zvonek32x32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property zvonek64x64() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("zvonek64x64", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
End Module

End Namespace
