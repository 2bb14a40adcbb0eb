Imports System.Data.Linq
Imports System.Data.Linq.Mapping


Public Class SpMPSV2018DSResult
    
    Private _ID As System.Nullable(Of Integer)
    
    Private _Prajm As String
    
    Private _OSCIS As System.Nullable(Of Integer)
    
    Private _MUZ As System.Nullable(Of Boolean)
    
    Private _Narozendne As System.Nullable(Of Date)
    
    Private _OKPCILOVA As System.Nullable(Of Integer)
    
    Private _Pocetdnu As System.Nullable(Of Integer)
    
    Private _Hodinambulantnich As System.Nullable(Of Integer)
    
    Private _Beznapece As System.Nullable(Of Integer)
    
    Private _Hygiena As System.Nullable(Of Integer)
    
    Private _KontaktSP As System.Nullable(Of Integer)
    
    Private _Vychovne As System.Nullable(Of Integer)
    
    Private _Pravazajmy As System.Nullable(Of Integer)
    
    Private _Terapeuticke As System.Nullable(Of Integer)
    
    Private _Mastravu As System.Nullable(Of Integer)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>  _
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID.Equals(value) = false) Then
                Me._ID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="prajm", Storage:="_Prajm", DbType:="NVarChar(36)")>  _
    Public Property Prajm() As String
        Get
            Return Me._Prajm
        End Get
        Set
            If (String.Equals(Me._Prajm, value) = false) Then
                Me._Prajm = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OSCIS", DbType:="Int")>  _
    Public Property OSCIS() As System.Nullable(Of Integer)
        Get
            Return Me._OSCIS
        End Get
        Set
            If (Me._OSCIS.Equals(value) = false) Then
                Me._OSCIS = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MUZ", DbType:="Bit")>  _
    Public Property MUZ() As System.Nullable(Of Boolean)
        Get
            Return Me._MUZ
        End Get
        Set
            If (Me._MUZ.Equals(value) = false) Then
                Me._MUZ = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="narozendne", Storage:="_Narozendne", DbType:="DateTime")>  _
    Public Property Narozendne() As System.Nullable(Of Date)
        Get
            Return Me._Narozendne
        End Get
        Set
            If (Me._Narozendne.Equals(value) = false) Then
                Me._Narozendne = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKPCILOVA", DbType:="Int")>  _
    Public Property OKPCILOVA() As System.Nullable(Of Integer)
        Get
            Return Me._OKPCILOVA
        End Get
        Set
            If (Me._OKPCILOVA.Equals(value) = false) Then
                Me._OKPCILOVA = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pocetdnu", Storage:="_Pocetdnu", DbType:="Int")>  _
    Public Property Pocetdnu() As System.Nullable(Of Integer)
        Get
            Return Me._Pocetdnu
        End Get
        Set
            If (Me._Pocetdnu.Equals(value) = false) Then
                Me._Pocetdnu = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hodinambulantnich", Storage:="_Hodinambulantnich", DbType:="Int")>  _
    Public Property Hodinambulantnich() As System.Nullable(Of Integer)
        Get
            Return Me._Hodinambulantnich
        End Get
        Set
            If (Me._Hodinambulantnich.Equals(value) = false) Then
                Me._Hodinambulantnich = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="beznapece", Storage:="_Beznapece", DbType:="Int")>  _
    Public Property Beznapece() As System.Nullable(Of Integer)
        Get
            Return Me._Beznapece
        End Get
        Set
            If (Me._Beznapece.Equals(value) = false) Then
                Me._Beznapece = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hygiena", Storage:="_Hygiena", DbType:="Int")>  _
    Public Property Hygiena() As System.Nullable(Of Integer)
        Get
            Return Me._Hygiena
        End Get
        Set
            If (Me._Hygiena.Equals(value) = false) Then
                Me._Hygiena = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="kontaktSP", Storage:="_KontaktSP", DbType:="Int")>  _
    Public Property KontaktSP() As System.Nullable(Of Integer)
        Get
            Return Me._KontaktSP
        End Get
        Set
            If (Me._KontaktSP.Equals(value) = false) Then
                Me._KontaktSP = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="vychovne", Storage:="_Vychovne", DbType:="Int")>  _
    Public Property Vychovne() As System.Nullable(Of Integer)
        Get
            Return Me._Vychovne
        End Get
        Set
            If (Me._Vychovne.Equals(value) = false) Then
                Me._Vychovne = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pravazajmy", Storage:="_Pravazajmy", DbType:="Int")>  _
    Public Property Pravazajmy() As System.Nullable(Of Integer)
        Get
            Return Me._Pravazajmy
        End Get
        Set
            If (Me._Pravazajmy.Equals(value) = false) Then
                Me._Pravazajmy = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="terapeuticke", Storage:="_Terapeuticke", DbType:="Int")>  _
    Public Property Terapeuticke() As System.Nullable(Of Integer)
        Get
            Return Me._Terapeuticke
        End Get
        Set
            If (Me._Terapeuticke.Equals(value) = false) Then
                Me._Terapeuticke = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="mastravu", Storage:="_Mastravu", DbType:="Int")>  _
    Public Property Mastravu() As System.Nullable(Of Integer)
        Get
            Return Me._Mastravu
        End Get
        Set
            If (Me._Mastravu.Equals(value) = false) Then
                Me._Mastravu = value
            End If
        End Set
    End Property
End Class

Public Class SpMPSV2018FakVazaneResult
    
    Private _ID As System.Nullable(Of Integer)
    
    Private _Nazev As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>  _
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID.Equals(value) = false) Then
                Me._ID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="nazev", Storage:="_Nazev", DbType:="NVarChar(128)")>  _
    Public Property Nazev() As String
        Get
            Return Me._Nazev
        End Get
        Set
            If (String.Equals(Me._Nazev, value) = false) Then
                Me._Nazev = value
            End If
        End Set
    End Property
End Class

Public Class SpMPSV2018FakVolneResult
    
    Private _Nazev As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="nazev", Storage:="_Nazev", DbType:="VarChar(150)")>  _
    Public Property Nazev() As String
        Get
            Return Me._Nazev
        End Get
        Set
            If (String.Equals(Me._Nazev, value) = false) Then
                Me._Nazev = value
            End If
        End Set
    End Property
End Class

Public Class SpMPSV2018CHBResult
    
    Private _ID As System.Nullable(Of Integer)
    
    Private _Prajm As String
    
    Private _OSCIS As System.Nullable(Of Integer)
    
    Private _MUZ As System.Nullable(Of Boolean)
    
    Private _Narozendne As System.Nullable(Of Date)
    
    Private _OKPCILOVA As System.Nullable(Of Integer)
    
    Private _Pocetdnu As System.Nullable(Of Integer)
    
    Private _Hodinpobytovych As System.Nullable(Of Integer)
    
    Private _Navstevpobytovych As System.Nullable(Of Integer)
    
    Private _Mastravu As System.Nullable(Of Boolean)
    
    Private _Pomocdomapobytovych As System.Nullable(Of Boolean)
    
    Private _Kontaktpobytovych As System.Nullable(Of Boolean)
    
    Private _Vychovnepobytovych As System.Nullable(Of Boolean)
    
    Private _Pravazajmypobytovych As System.Nullable(Of Boolean)
    
    Private _Terapeutickepobytovych As System.Nullable(Of Boolean)
    
    Private _Pomocstravapobytovych As System.Nullable(Of Boolean)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>  _
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID.Equals(value) = false) Then
                Me._ID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="prajm", Storage:="_Prajm", DbType:="NVarChar(36)")>  _
    Public Property Prajm() As String
        Get
            Return Me._Prajm
        End Get
        Set
            If (String.Equals(Me._Prajm, value) = false) Then
                Me._Prajm = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OSCIS", DbType:="Int")>  _
    Public Property OSCIS() As System.Nullable(Of Integer)
        Get
            Return Me._OSCIS
        End Get
        Set
            If (Me._OSCIS.Equals(value) = false) Then
                Me._OSCIS = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MUZ", DbType:="Bit")>  _
    Public Property MUZ() As System.Nullable(Of Boolean)
        Get
            Return Me._MUZ
        End Get
        Set
            If (Me._MUZ.Equals(value) = false) Then
                Me._MUZ = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="narozendne", Storage:="_Narozendne", DbType:="DateTime")>  _
    Public Property Narozendne() As System.Nullable(Of Date)
        Get
            Return Me._Narozendne
        End Get
        Set
            If (Me._Narozendne.Equals(value) = false) Then
                Me._Narozendne = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKPCILOVA", DbType:="Int")>  _
    Public Property OKPCILOVA() As System.Nullable(Of Integer)
        Get
            Return Me._OKPCILOVA
        End Get
        Set
            If (Me._OKPCILOVA.Equals(value) = false) Then
                Me._OKPCILOVA = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pocetdnu", Storage:="_Pocetdnu", DbType:="Int")>  _
    Public Property Pocetdnu() As System.Nullable(Of Integer)
        Get
            Return Me._Pocetdnu
        End Get
        Set
            If (Me._Pocetdnu.Equals(value) = false) Then
                Me._Pocetdnu = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hodinpobytovych", Storage:="_Hodinpobytovych", DbType:="Int")>  _
    Public Property Hodinpobytovych() As System.Nullable(Of Integer)
        Get
            Return Me._Hodinpobytovych
        End Get
        Set
            If (Me._Hodinpobytovych.Equals(value) = false) Then
                Me._Hodinpobytovych = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="navstevpobytovych", Storage:="_Navstevpobytovych", DbType:="Int")>  _
    Public Property Navstevpobytovych() As System.Nullable(Of Integer)
        Get
            Return Me._Navstevpobytovych
        End Get
        Set
            If (Me._Navstevpobytovych.Equals(value) = false) Then
                Me._Navstevpobytovych = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="mastravu", Storage:="_Mastravu", DbType:="Bit")>  _
    Public Property Mastravu() As System.Nullable(Of Boolean)
        Get
            Return Me._Mastravu
        End Get
        Set
            If (Me._Mastravu.Equals(value) = false) Then
                Me._Mastravu = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pomocdomapobytovych", Storage:="_Pomocdomapobytovych", DbType:="Bit")>  _
    Public Property Pomocdomapobytovych() As System.Nullable(Of Boolean)
        Get
            Return Me._Pomocdomapobytovych
        End Get
        Set
            If (Me._Pomocdomapobytovych.Equals(value) = false) Then
                Me._Pomocdomapobytovych = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="kontaktpobytovych", Storage:="_Kontaktpobytovych", DbType:="Bit")>  _
    Public Property Kontaktpobytovych() As System.Nullable(Of Boolean)
        Get
            Return Me._Kontaktpobytovych
        End Get
        Set
            If (Me._Kontaktpobytovych.Equals(value) = false) Then
                Me._Kontaktpobytovych = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="vychovnepobytovych", Storage:="_Vychovnepobytovych", DbType:="Bit")>  _
    Public Property Vychovnepobytovych() As System.Nullable(Of Boolean)
        Get
            Return Me._Vychovnepobytovych
        End Get
        Set
            If (Me._Vychovnepobytovych.Equals(value) = false) Then
                Me._Vychovnepobytovych = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pravazajmypobytovych", Storage:="_Pravazajmypobytovych", DbType:="Bit")>  _
    Public Property Pravazajmypobytovych() As System.Nullable(Of Boolean)
        Get
            Return Me._Pravazajmypobytovych
        End Get
        Set
            If (Me._Pravazajmypobytovych.Equals(value) = false) Then
                Me._Pravazajmypobytovych = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="terapeutickepobytovych", Storage:="_Terapeutickepobytovych", DbType:="Bit")>  _
    Public Property Terapeutickepobytovych() As System.Nullable(Of Boolean)
        Get
            Return Me._Terapeutickepobytovych
        End Get
        Set
            If (Me._Terapeutickepobytovych.Equals(value) = false) Then
                Me._Terapeutickepobytovych = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pomocstravapobytovych", Storage:="_Pomocstravapobytovych", DbType:="Bit")>  _
    Public Property Pomocstravapobytovych() As System.Nullable(Of Boolean)
        Get
            Return Me._Pomocstravapobytovych
        End Get
        Set
            If (Me._Pomocstravapobytovych.Equals(value) = false) Then
                Me._Pomocstravapobytovych = value
            End If
        End Set
    End Property
End Class

Public Class SpMPSV2018OAResult
    
    Private _ID As System.Nullable(Of Integer)
    
    Private _Prajm As String
    
    Private _OSCIS As System.Nullable(Of Integer)
    
    Private _MUZ As System.Nullable(Of Boolean)
    
    Private _Narozendne As System.Nullable(Of Date)
    
    Private _OKPCILOVA As System.Nullable(Of Integer)
    
    Private _Hodinterennich As System.Nullable(Of Integer)
    
    Private _Navstevterennich As System.Nullable(Of Integer)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>  _
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID.Equals(value) = false) Then
                Me._ID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="prajm", Storage:="_Prajm", DbType:="NVarChar(36)")>  _
    Public Property Prajm() As String
        Get
            Return Me._Prajm
        End Get
        Set
            If (String.Equals(Me._Prajm, value) = false) Then
                Me._Prajm = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OSCIS", DbType:="Int")>  _
    Public Property OSCIS() As System.Nullable(Of Integer)
        Get
            Return Me._OSCIS
        End Get
        Set
            If (Me._OSCIS.Equals(value) = false) Then
                Me._OSCIS = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MUZ", DbType:="Bit")>  _
    Public Property MUZ() As System.Nullable(Of Boolean)
        Get
            Return Me._MUZ
        End Get
        Set
            If (Me._MUZ.Equals(value) = false) Then
                Me._MUZ = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="narozendne", Storage:="_Narozendne", DbType:="DateTime")>  _
    Public Property Narozendne() As System.Nullable(Of Date)
        Get
            Return Me._Narozendne
        End Get
        Set
            If (Me._Narozendne.Equals(value) = false) Then
                Me._Narozendne = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKPCILOVA", DbType:="Int")>  _
    Public Property OKPCILOVA() As System.Nullable(Of Integer)
        Get
            Return Me._OKPCILOVA
        End Get
        Set
            If (Me._OKPCILOVA.Equals(value) = false) Then
                Me._OKPCILOVA = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hodinterennich", Storage:="_Hodinterennich", DbType:="Int")>  _
    Public Property Hodinterennich() As System.Nullable(Of Integer)
        Get
            Return Me._Hodinterennich
        End Get
        Set
            If (Me._Hodinterennich.Equals(value) = false) Then
                Me._Hodinterennich = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="navstevterennich", Storage:="_Navstevterennich", DbType:="Int")>  _
    Public Property Navstevterennich() As System.Nullable(Of Integer)
        Get
            Return Me._Navstevterennich
        End Get
        Set
            If (Me._Navstevterennich.Equals(value) = false) Then
                Me._Navstevterennich = value
            End If
        End Set
    End Property
End Class

Public Class SpMPSV2018ODLResult
    
    Private _ID As System.Nullable(Of Integer)
    
    Private _Prajm As String
    
    Private _OSCIS As System.Nullable(Of Integer)
    
    Private _MUZ As System.Nullable(Of Boolean)
    
    Private _Narozendne As System.Nullable(Of Date)
    
    Private _OKPCILOVA As System.Nullable(Of Integer)
    
    Private _Pocetdnu As System.Nullable(Of Integer)
    
    Private _Hodinterennich As System.Nullable(Of Integer)
    
    Private _Hodinambulantnich As System.Nullable(Of Integer)
    
    Private _Hodinpobytovych As System.Nullable(Of Integer)
    
    Private _Navstevterennich As System.Nullable(Of Integer)
    
    Private _Navstevambulantnich As System.Nullable(Of Integer)
    
    Private _Navstevpobytovych As System.Nullable(Of Integer)
    
    Private _Mastravu_terenni As System.Nullable(Of Integer)
    
    Private _Mastravu_ambulatni As System.Nullable(Of Integer)
    
    Private _Mastravu_pobyt As System.Nullable(Of Integer)
    
    Private _Beznapeceterennich As System.Nullable(Of Integer)
    
    Private _Beznapeceambulantnich As System.Nullable(Of Integer)
    
    Private _Beznapecepobytovych As System.Nullable(Of Integer)
    
    Private _Hygienaterennich As System.Nullable(Of Integer)
    
    Private _Hygienaambulantnich As System.Nullable(Of Integer)
    
    Private _Hygienapobytovych As System.Nullable(Of Integer)
    
    Private _Kontaktspterennich As System.Nullable(Of Integer)
    
    Private _Kontaktspambulantnich As System.Nullable(Of Integer)
    
    Private _Kontaktpobytovych As System.Nullable(Of Integer)
    
    Private _Vychovneterennich As System.Nullable(Of Integer)
    
    Private _Vychovneambulantnich As System.Nullable(Of Integer)
    
    Private _Vychovnepobytovych As System.Nullable(Of Integer)
    
    Private _Pravazajmyterennich As System.Nullable(Of Integer)
    
    Private _Pravazajmyambulantnich As System.Nullable(Of Integer)
    
    Private _Pravazajmypobytovych As System.Nullable(Of Integer)
    
    Private _Terapeuticketerennich As System.Nullable(Of Integer)
    
    Private _Terapeutickeambulantnich As System.Nullable(Of Integer)
    
    Private _Terapeutickepobytovych As System.Nullable(Of Integer)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>  _
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID.Equals(value) = false) Then
                Me._ID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="prajm", Storage:="_Prajm", DbType:="NVarChar(36)")>  _
    Public Property Prajm() As String
        Get
            Return Me._Prajm
        End Get
        Set
            If (String.Equals(Me._Prajm, value) = false) Then
                Me._Prajm = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OSCIS", DbType:="Int")>  _
    Public Property OSCIS() As System.Nullable(Of Integer)
        Get
            Return Me._OSCIS
        End Get
        Set
            If (Me._OSCIS.Equals(value) = false) Then
                Me._OSCIS = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MUZ", DbType:="Bit")>  _
    Public Property MUZ() As System.Nullable(Of Boolean)
        Get
            Return Me._MUZ
        End Get
        Set
            If (Me._MUZ.Equals(value) = false) Then
                Me._MUZ = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="narozendne", Storage:="_Narozendne", DbType:="DateTime")>  _
    Public Property Narozendne() As System.Nullable(Of Date)
        Get
            Return Me._Narozendne
        End Get
        Set
            If (Me._Narozendne.Equals(value) = false) Then
                Me._Narozendne = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKPCILOVA", DbType:="Int")>  _
    Public Property OKPCILOVA() As System.Nullable(Of Integer)
        Get
            Return Me._OKPCILOVA
        End Get
        Set
            If (Me._OKPCILOVA.Equals(value) = false) Then
                Me._OKPCILOVA = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pocetdnu", Storage:="_Pocetdnu", DbType:="Int")>  _
    Public Property Pocetdnu() As System.Nullable(Of Integer)
        Get
            Return Me._Pocetdnu
        End Get
        Set
            If (Me._Pocetdnu.Equals(value) = false) Then
                Me._Pocetdnu = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hodinterennich", Storage:="_Hodinterennich", DbType:="Int")>  _
    Public Property Hodinterennich() As System.Nullable(Of Integer)
        Get
            Return Me._Hodinterennich
        End Get
        Set
            If (Me._Hodinterennich.Equals(value) = false) Then
                Me._Hodinterennich = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hodinambulantnich", Storage:="_Hodinambulantnich", DbType:="Int")>  _
    Public Property Hodinambulantnich() As System.Nullable(Of Integer)
        Get
            Return Me._Hodinambulantnich
        End Get
        Set
            If (Me._Hodinambulantnich.Equals(value) = false) Then
                Me._Hodinambulantnich = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hodinpobytovych", Storage:="_Hodinpobytovych", DbType:="Int")>  _
    Public Property Hodinpobytovych() As System.Nullable(Of Integer)
        Get
            Return Me._Hodinpobytovych
        End Get
        Set
            If (Me._Hodinpobytovych.Equals(value) = false) Then
                Me._Hodinpobytovych = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="navstevterennich", Storage:="_Navstevterennich", DbType:="Int")>  _
    Public Property Navstevterennich() As System.Nullable(Of Integer)
        Get
            Return Me._Navstevterennich
        End Get
        Set
            If (Me._Navstevterennich.Equals(value) = false) Then
                Me._Navstevterennich = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="navstevambulantnich", Storage:="_Navstevambulantnich", DbType:="Int")>  _
    Public Property Navstevambulantnich() As System.Nullable(Of Integer)
        Get
            Return Me._Navstevambulantnich
        End Get
        Set
            If (Me._Navstevambulantnich.Equals(value) = false) Then
                Me._Navstevambulantnich = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="navstevpobytovych", Storage:="_Navstevpobytovych", DbType:="Int")>  _
    Public Property Navstevpobytovych() As System.Nullable(Of Integer)
        Get
            Return Me._Navstevpobytovych
        End Get
        Set
            If (Me._Navstevpobytovych.Equals(value) = false) Then
                Me._Navstevpobytovych = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="mastravu_terenni", Storage:="_Mastravu_terenni", DbType:="Int")>  _
    Public Property Mastravu_terenni() As System.Nullable(Of Integer)
        Get
            Return Me._Mastravu_terenni
        End Get
        Set
            If (Me._Mastravu_terenni.Equals(value) = false) Then
                Me._Mastravu_terenni = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="mastravu_ambulatni", Storage:="_Mastravu_ambulatni", DbType:="Int")>  _
    Public Property Mastravu_ambulatni() As System.Nullable(Of Integer)
        Get
            Return Me._Mastravu_ambulatni
        End Get
        Set
            If (Me._Mastravu_ambulatni.Equals(value) = false) Then
                Me._Mastravu_ambulatni = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="mastravu_pobyt", Storage:="_Mastravu_pobyt", DbType:="Int")>  _
    Public Property Mastravu_pobyt() As System.Nullable(Of Integer)
        Get
            Return Me._Mastravu_pobyt
        End Get
        Set
            If (Me._Mastravu_pobyt.Equals(value) = false) Then
                Me._Mastravu_pobyt = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="beznapeceterennich", Storage:="_Beznapeceterennich", DbType:="Int")>  _
    Public Property Beznapeceterennich() As System.Nullable(Of Integer)
        Get
            Return Me._Beznapeceterennich
        End Get
        Set
            If (Me._Beznapeceterennich.Equals(value) = false) Then
                Me._Beznapeceterennich = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="beznapeceambulantnich", Storage:="_Beznapeceambulantnich", DbType:="Int")>  _
    Public Property Beznapeceambulantnich() As System.Nullable(Of Integer)
        Get
            Return Me._Beznapeceambulantnich
        End Get
        Set
            If (Me._Beznapeceambulantnich.Equals(value) = false) Then
                Me._Beznapeceambulantnich = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="beznapecepobytovych", Storage:="_Beznapecepobytovych", DbType:="Int")>  _
    Public Property Beznapecepobytovych() As System.Nullable(Of Integer)
        Get
            Return Me._Beznapecepobytovych
        End Get
        Set
            If (Me._Beznapecepobytovych.Equals(value) = false) Then
                Me._Beznapecepobytovych = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hygienaterennich", Storage:="_Hygienaterennich", DbType:="Int")>  _
    Public Property Hygienaterennich() As System.Nullable(Of Integer)
        Get
            Return Me._Hygienaterennich
        End Get
        Set
            If (Me._Hygienaterennich.Equals(value) = false) Then
                Me._Hygienaterennich = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hygienaambulantnich", Storage:="_Hygienaambulantnich", DbType:="Int")>  _
    Public Property Hygienaambulantnich() As System.Nullable(Of Integer)
        Get
            Return Me._Hygienaambulantnich
        End Get
        Set
            If (Me._Hygienaambulantnich.Equals(value) = false) Then
                Me._Hygienaambulantnich = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hygienapobytovych", Storage:="_Hygienapobytovych", DbType:="Int")>  _
    Public Property Hygienapobytovych() As System.Nullable(Of Integer)
        Get
            Return Me._Hygienapobytovych
        End Get
        Set
            If (Me._Hygienapobytovych.Equals(value) = false) Then
                Me._Hygienapobytovych = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="kontaktspterennich", Storage:="_Kontaktspterennich", DbType:="Int")>  _
    Public Property Kontaktspterennich() As System.Nullable(Of Integer)
        Get
            Return Me._Kontaktspterennich
        End Get
        Set
            If (Me._Kontaktspterennich.Equals(value) = false) Then
                Me._Kontaktspterennich = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="kontaktspambulantnich", Storage:="_Kontaktspambulantnich", DbType:="Int")>  _
    Public Property Kontaktspambulantnich() As System.Nullable(Of Integer)
        Get
            Return Me._Kontaktspambulantnich
        End Get
        Set
            If (Me._Kontaktspambulantnich.Equals(value) = false) Then
                Me._Kontaktspambulantnich = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="kontaktpobytovych", Storage:="_Kontaktpobytovych", DbType:="Int")>  _
    Public Property Kontaktpobytovych() As System.Nullable(Of Integer)
        Get
            Return Me._Kontaktpobytovych
        End Get
        Set
            If (Me._Kontaktpobytovych.Equals(value) = false) Then
                Me._Kontaktpobytovych = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="vychovneterennich", Storage:="_Vychovneterennich", DbType:="Int")>  _
    Public Property Vychovneterennich() As System.Nullable(Of Integer)
        Get
            Return Me._Vychovneterennich
        End Get
        Set
            If (Me._Vychovneterennich.Equals(value) = false) Then
                Me._Vychovneterennich = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="vychovneambulantnich", Storage:="_Vychovneambulantnich", DbType:="Int")>  _
    Public Property Vychovneambulantnich() As System.Nullable(Of Integer)
        Get
            Return Me._Vychovneambulantnich
        End Get
        Set
            If (Me._Vychovneambulantnich.Equals(value) = false) Then
                Me._Vychovneambulantnich = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="vychovnepobytovych", Storage:="_Vychovnepobytovych", DbType:="Int")>  _
    Public Property Vychovnepobytovych() As System.Nullable(Of Integer)
        Get
            Return Me._Vychovnepobytovych
        End Get
        Set
            If (Me._Vychovnepobytovych.Equals(value) = false) Then
                Me._Vychovnepobytovych = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pravazajmyterennich", Storage:="_Pravazajmyterennich", DbType:="Int")>  _
    Public Property Pravazajmyterennich() As System.Nullable(Of Integer)
        Get
            Return Me._Pravazajmyterennich
        End Get
        Set
            If (Me._Pravazajmyterennich.Equals(value) = false) Then
                Me._Pravazajmyterennich = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pravazajmyambulantnich", Storage:="_Pravazajmyambulantnich", DbType:="Int")>  _
    Public Property Pravazajmyambulantnich() As System.Nullable(Of Integer)
        Get
            Return Me._Pravazajmyambulantnich
        End Get
        Set
            If (Me._Pravazajmyambulantnich.Equals(value) = false) Then
                Me._Pravazajmyambulantnich = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pravazajmypobytovych", Storage:="_Pravazajmypobytovych", DbType:="Int")>  _
    Public Property Pravazajmypobytovych() As System.Nullable(Of Integer)
        Get
            Return Me._Pravazajmypobytovych
        End Get
        Set
            If (Me._Pravazajmypobytovych.Equals(value) = false) Then
                Me._Pravazajmypobytovych = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="terapeuticketerennich", Storage:="_Terapeuticketerennich", DbType:="Int")>  _
    Public Property Terapeuticketerennich() As System.Nullable(Of Integer)
        Get
            Return Me._Terapeuticketerennich
        End Get
        Set
            If (Me._Terapeuticketerennich.Equals(value) = false) Then
                Me._Terapeuticketerennich = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="terapeutickeambulantnich", Storage:="_Terapeutickeambulantnich", DbType:="Int")>  _
    Public Property Terapeutickeambulantnich() As System.Nullable(Of Integer)
        Get
            Return Me._Terapeutickeambulantnich
        End Get
        Set
            If (Me._Terapeutickeambulantnich.Equals(value) = false) Then
                Me._Terapeutickeambulantnich = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="terapeutickepobytovych", Storage:="_Terapeutickepobytovych", DbType:="Int")>  _
    Public Property Terapeutickepobytovych() As System.Nullable(Of Integer)
        Get
            Return Me._Terapeutickepobytovych
        End Get
        Set
            If (Me._Terapeutickepobytovych.Equals(value) = false) Then
                Me._Terapeutickepobytovych = value
            End If
        End Set
    End Property
End Class
