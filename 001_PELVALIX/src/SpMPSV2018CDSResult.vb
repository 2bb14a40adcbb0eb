' Holds one row of a LINQ to SQL result set, shaped like SpMPSV2017ODLResult but smaller. The
' identity, birth-date and count columns are shared, while the per-suffix groups of three are
' replaced by single columns. The attributes route each column into its private field through
' Storage, and the getters return what was stored. Setters store only when the new value differs,
' and no event is raised.
Imports System.Data.Linq.Mapping

Public Class SpMPSV2018CDSResult
    
    ''' <summary>
    ''' The fields are Nullable structures or a String, so any column can be missing; callers must
    ''' check for Nothing before doing arithmetic.
    ''' </summary>
    Private _ID As System.Nullable(Of Integer)
    
    Private _Prajm As String
    
    Private _OSCIS As System.Nullable(Of Integer)
    
    Private _MUZ As System.Nullable(Of Boolean)
    
    Private _Narozendne As System.Nullable(Of Date)
    
    Private _OKPCILOVA As System.Nullable(Of Integer)
    
    Private _Pocetdnu As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Only the ambulantnich hours column is present in this class; there is no terennich or
    ''' pobytovych hours field.
    ''' </summary>
    Private _Hodinambulantnich As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' From here on, each column stands alone with no suffix, in place of the three-column groups
    ''' of SpMPSV2017ODLResult.
    ''' </summary>
    Private _Hygiena As System.Nullable(Of Integer)
    
    Private _KontaktSP As System.Nullable(Of Integer)
    
    Private _Vychovne As System.Nullable(Of Integer)
    
    Private _Pravazajmy As System.Nullable(Of Integer)
    
    Private _Terapeuticke As System.Nullable(Of Integer)
    
    Private _Mastravu As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' A public parameterless constructor is needed so LINQ to SQL can create each row before
    ''' filling it through Storage.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' No Name, so the column is matched by the property name; renaming the property changes which
    ''' column binds.
    ''' </summary>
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
    
    ''' <summary>
    ''' The column is prajm, declared as NVarChar(36); the length is mapping metadata only and is
    ''' not checked on set.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="prajm", Storage:="_Prajm", DbType:="NVarChar(36)")>  _
    Public Property Prajm() As String
        Get
            Return Me._Prajm
        End Get
        Set
            ' String.Equals is ordinal and accepts Nothing, so a change in letter case alone still
            ' counts as a new value and is stored.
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
    
    ''' <summary>
    ''' A Bit column read as Nullable(Of Boolean), so it has three states: True, False and Nothing.
    ''' </summary>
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
    
    ''' <summary>
    ''' This is the single hours column here; it uses the same Name as its counterpart in
    ''' SpMPSV2017ODLResult.
    ''' </summary>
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
    
    ''' <summary>
    ''' The Name kontaktSP mixes cases, unlike the all-lower-case Names around it, and it must stay
    ''' spelled as written.
    ''' </summary>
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
    
    ''' <summary>
    ''' A single mastravu column, the same Name as in SpMPSV2018Result, where it also appears
    ''' without a suffix.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="mastravu", Storage:="_Mastravu", DbType:="Int")>  _
    Public Property Mastravu() As System.Nullable(Of Integer)
        Get
            Return Me._Mastravu
        End Get
        Set
            ' The Equals guard makes setting the same value, or Nothing over Nothing, a no-op.
            If (Me._Mastravu.Equals(value) = false) Then
                Me._Mastravu = value
            End If
        End Set
    End Property
End Class
