Option Strict On
Option Explicit On

Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "16.10.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)

#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
    Private Shared addedHandler As Boolean

    Private Shared addedHandlerLockObject As New Object

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Shared Sub AutoSaveSettings(sender As Global.System.Object, e As Global.System.EventArgs)
        If My.Application.SaveMySettingsOnExit Then
            My.Settings.Save()
        End If
    End Sub
#End If
#End Region

        Public Shared ReadOnly Property [Default]() As MySettings
            Get

#If _MyType = "WindowsForms" Then
               If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
#End If
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property callUpgrade() As Boolean
            Get
                Return CType(Me("callUpgrade"),Boolean)
            End Get
            Set
                Me("callUpgrade") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property tisknoutpredal() As Integer
            Get
                Return CType(Me("tisknoutpredal"),Integer)
            End Get
            Set
                Me("tisknoutpredal") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property fnazev() As String
            Get
                Return CType(Me("fnazev"),String)
            End Get
            Set
                Me("fnazev") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property fjmeno() As String
            Get
                Return CType(Me("fjmeno"),String)
            End Get
            Set
                Me("fjmeno") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property fprijmeni() As String
            Get
                Return CType(Me("fprijmeni"),String)
            End Get
            Set
                Me("fprijmeni") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property fulice() As String
            Get
                Return CType(Me("fulice"),String)
            End Get
            Set
                Me("fulice") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property fpsc() As String
            Get
                Return CType(Me("fpsc"),String)
            End Get
            Set
                Me("fpsc") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property fmesto() As String
            Get
                Return CType(Me("fmesto"),String)
            End Get
            Set
                Me("fmesto") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property fico() As String
            Get
                Return CType(Me("fico"),String)
            End Get
            Set
                Me("fico") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property fdic() As String
            Get
                Return CType(Me("fdic"),String)
            End Get
            Set
                Me("fdic") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property fbanka() As String
            Get
                Return CType(Me("fbanka"),String)
            End Get
            Set
                Me("fbanka") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property fucet() As String
            Get
                Return CType(Me("fucet"),String)
            End Get
            Set
                Me("fucet") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property fks() As String
            Get
                Return CType(Me("fks"),String)
            End Get
            Set
                Me("fks") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property nadpisstvrzenky() As String
            Get
                Return CType(Me("nadpisstvrzenky"),String)
            End Get
            Set
                Me("nadpisstvrzenky") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property stvrzenka() As String
            Get
                Return CType(Me("stvrzenka"),String)
            End Get
            Set
                Me("stvrzenka") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property ctecky_zaokrouhleni() As Integer
            Get
                Return CType(Me("ctecky_zaokrouhleni"),Integer)
            End Get
            Set
                Me("ctecky_zaokrouhleni") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property adresa1slozenka() As String
            Get
                Return CType(Me("adresa1slozenka"),String)
            End Get
            Set
                Me("adresa1slozenka") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property adresa2slozenka() As String
            Get
                Return CType(Me("adresa2slozenka"),String)
            End Get
            Set
                Me("adresa2slozenka") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property adresa3slozenka() As String
            Get
                Return CType(Me("adresa3slozenka"),String)
            End Get
            Set
                Me("adresa3slozenka") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property adresamajitele1() As String
            Get
                Return CType(Me("adresamajitele1"),String)
            End Get
            Set
                Me("adresamajitele1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property adresamajitele2() As String
            Get
                Return CType(Me("adresamajitele2"),String)
            End Get
            Set
                Me("adresamajitele2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ulicemajitele() As String
            Get
                Return CType(Me("ulicemajitele"),String)
            End Get
            Set
                Me("ulicemajitele") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ObecMajitele() As String
            Get
                Return CType(Me("ObecMajitele"),String)
            End Get
            Set
                Me("ObecMajitele") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PscMajitele() As String
            Get
                Return CType(Me("PscMajitele"),String)
            End Get
            Set
                Me("PscMajitele") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property atrkod() As String
            Get
                Return CType(Me("atrkod"),String)
            End Get
            Set
                Me("atrkod") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property cestaksablonam() As String
            Get
                Return CType(Me("cestaksablonam"),String)
            End Get
            Set
                Me("cestaksablonam") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property aleft() As Single
            Get
                Return CType(Me("aleft"),Single)
            End Get
            Set
                Me("aleft") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property atop() As Single
            Get
                Return CType(Me("atop"),Single)
            End Get
            Set
                Me("atop") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property atopalonz() As Single
            Get
                Return CType(Me("atopalonz"),Single)
            End Get
            Set
                Me("atopalonz") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute(" ")>  _
        Public Property CisloSmlouvy() As Char
            Get
                Return CType(Me("CisloSmlouvy"),Char)
            End Get
            Set
                Me("CisloSmlouvy") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property cmbMesic() As Integer
            Get
                Return CType(Me("cmbMesic"),Integer)
            End Get
            Set
                Me("cmbMesic") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property cmbMesicDo() As Integer
            Get
                Return CType(Me("cmbMesicDo"),Integer)
            End Get
            Set
                Me("cmbMesicDo") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property cmbMesicOd() As Integer
            Get
                Return CType(Me("cmbMesicOd"),Integer)
            End Get
            Set
                Me("cmbMesicOd") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property cmbPokladnaRazeni() As Integer
            Get
                Return CType(Me("cmbPokladnaRazeni"),Integer)
            End Get
            Set
                Me("cmbPokladnaRazeni") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property csss() As String
            Get
                Return CType(Me("csss"),String)
            End Get
            Set
                Me("csss") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property csssslozenka() As String
            Get
                Return CType(Me("csssslozenka"),String)
            End Get
            Set
                Me("csssslozenka") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property cstyp() As String
            Get
                Return CType(Me("cstyp"),String)
            End Get
            Set
                Me("cstyp") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property cstypslozenka() As String
            Get
                Return CType(Me("cstypslozenka"),String)
            End Get
            Set
                Me("cstypslozenka") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property csusess() As String
            Get
                Return CType(Me("csusess"),String)
            End Get
            Set
                Me("csusess") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property csusessslozenka() As String
            Get
                Return CType(Me("csusessslozenka"),String)
            End Get
            Set
                Me("csusessslozenka") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property csvs() As String
            Get
                Return CType(Me("csvs"),String)
            End Get
            Set
                Me("csvs") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property csvsslozenka() As String
            Get
                Return CType(Me("csvsslozenka"),String)
            End Get
            Set
                Me("csvsslozenka") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("01/01/0001 00:00:00")>  _
        Public Property frmObdobiLibDatumOd() As Date
            Get
                Return CType(Me("frmObdobiLibDatumOd"),Date)
            End Get
            Set
                Me("frmObdobiLibDatumOd") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property frmPeceDetail_Focus() As String
            Get
                Return CType(Me("frmPeceDetail_Focus"),String)
            End Get
            Set
                Me("frmPeceDetail_Focus") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("14")>  _
        Public Property fsplatnost() As Double
            Get
                Return CType(Me("fsplatnost"),Double)
            End Get
            Set
                Me("fsplatnost") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("01/01/0001 00:00:00")>  _
        Public Property jideldatum() As Date
            Get
                Return CType(Me("jideldatum"),Date)
            End Get
            Set
                Me("jideldatum") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property kancelarskyBalikOOO() As Boolean
            Get
                Return CType(Me("kancelarskyBalikOOO"),Boolean)
            End Get
            Set
                Me("kancelarskyBalikOOO") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property kodbanky() As String
            Get
                Return CType(Me("kodbanky"),String)
            End Get
            Set
                Me("kodbanky") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ks() As String
            Get
                Return CType(Me("ks"),String)
            End Get
            Set
                Me("ks") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("01/01/1980 00:00:00")>  _
        Public Property LastUpdateCheck() As Date
            Get
                Return CType(Me("LastUpdateCheck"),Date)
            End Get
            Set
                Me("LastUpdateCheck") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property MoznostiTab() As Integer
            Get
                Return CType(Me("MoznostiTab"),Integer)
            End Get
            Set
                Me("MoznostiTab") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property narozeniny() As Integer
            Get
                Return CType(Me("narozeniny"),Integer)
            End Get
            Set
                Me("narozeniny") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property nazevasidlobanky() As String
            Get
                Return CType(Me("nazevasidlobanky"),String)
            End Get
            Set
                Me("nazevasidlobanky") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property NazevSouboru() As String
            Get
                Return CType(Me("NazevSouboru"),String)
            End Get
            Set
                Me("NazevSouboru") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("30")>  _
        Public Property ne() As Decimal
            Get
                Return CType(Me("ne"),Decimal)
            End Get
            Set
                Me("ne") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property nevyuzivajici() As Integer
            Get
                Return CType(Me("nevyuzivajici"),Integer)
            End Get
            Set
                Me("nevyuzivajici") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property oblibenesestavy() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("oblibenesestavy"),Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("oblibenesestavy") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property ooaskfortemplate() As Integer
            Get
                Return CType(Me("ooaskfortemplate"),Integer)
            End Get
            Set
                Me("ooaskfortemplate") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property podporalogin() As String
            Get
                Return CType(Me("podporalogin"),String)
            End Get
            Set
                Me("podporalogin") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pokladna_Castka() As Global.System.Nullable(Of Decimal)
            Get
                Return CType(Me("pokladna_Castka"),Global.System.Nullable(Of Decimal))
            End Get
            Set
                Me("pokladna_Castka") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pokladna_Datum() As Global.System.Nullable(Of Date)
            Get
                Return CType(Me("pokladna_Datum"),Global.System.Nullable(Of Date))
            End Get
            Set
                Me("pokladna_Datum") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pokladna_Obdobi() As Global.System.Nullable(Of Date)
            Get
                Return CType(Me("pokladna_Obdobi"),Global.System.Nullable(Of Date))
            End Get
            Set
                Me("pokladna_Obdobi") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pokladna_Sloupec() As Global.System.Nullable(Of Integer)
            Get
                Return CType(Me("pokladna_Sloupec"),Global.System.Nullable(Of Integer))
            End Get
            Set
                Me("pokladna_Sloupec") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property poznamkaktrase() As String
            Get
                Return CType(Me("poznamkaktrase"),String)
            End Get
            Set
                Me("poznamkaktrase") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("30")>  _
        Public Property prne() As Decimal
            Get
                Return CType(Me("prne"),Decimal)
            End Get
            Set
                Me("prne") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("30")>  _
        Public Property prvs() As Decimal
            Get
                Return CType(Me("prvs"),Decimal)
            End Get
            Set
                Me("prvs") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property typ() As Integer
            Get
                Return CType(Me("typ"),Integer)
            End Get
            Set
                Me("typ") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ucet1() As String
            Get
                Return CType(Me("ucet1"),String)
            End Get
            Set
                Me("ucet1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ucet2() As String
            Get
                Return CType(Me("ucet2"),String)
            End Get
            Set
                Me("ucet2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ucetslozenka() As String
            Get
                Return CType(Me("ucetslozenka"),String)
            End Get
            Set
                Me("ucetslozenka") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("4.000")>  _
        Public Property verze4() As String
            Get
                Return CType(Me("verze4"),String)
            End Get
            Set
                Me("verze4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("30")>  _
        Public Property vs() As Decimal
            Get
                Return CType(Me("vs"),Decimal)
            End Get
            Set
                Me("vs") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ZpusobDistribuce() As String
            Get
                Return CType(Me("ZpusobDistribuce"),String)
            End Get
            Set
                Me("ZpusobDistribuce") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property zvolenasestava() As String
            Get
                Return CType(Me("zvolenasestava"),String)
            End Get
            Set
                Me("zvolenasestava") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.PELVALIX.My.MySettings
            Get
                Return Global.PELVALIX.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
