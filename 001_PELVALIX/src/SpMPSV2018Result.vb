' Holds one row of a LINQ to SQL result set. It has the identity and birth-date columns of
' SpMPSV2017ODLResult, but no Pocetdnu and no pobytovych columns, and it adds three columns of its
' own. Each property's ColumnAttribute sends the column value into a private field through
' Storage, so loading does not run the setters. The class only carries data: it derives, checks
' and saves nothing. Its setters store only when the new value differs and raise no events.
Imports System.Data.Linq.Mapping


Public Class SpMPSV2018Result
    ''' <summary>
    ''' All fields are Nullable structures or a String, so NULL columns come through as Nothing
    ''' rather than as defaults.
    ''' </summary>
    Private _ID As System.Nullable(Of Integer)
    
    Private _Prajm As String
    
    Private _OSCIS As System.Nullable(Of Integer)
    
    Private _MUZ As System.Nullable(Of Boolean)
    
    Private _Narozendne As System.Nullable(Of Date)
    
    Private _OKPCILOVA As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Hours and visits are kept only for the terennich and ambulantnich suffixes in this class;
    ''' the pobytovych columns of SpMPSV2017ODLResult are absent.
    ''' </summary>
    Private _Hodinterennich As System.Nullable(Of Integer)
    
    Private _Hodinambulantnich As System.Nullable(Of Integer)
    
    Private _Navstevterennich As System.Nullable(Of Integer)
    
    Private _Navstevambulantnich As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Unlike the Mastravu_ group in SpMPSV2017ODLResult, this is one column with no suffix, mapped
    ''' by the Name mastravu.
    ''' </summary>
    Private _Mastravu As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Pranizehleni, Velkynakup and Mapecizdarma appear only in this class among the result classes
    ''' here. Each is an independent nullable Int.
    ''' </summary>
    Private _Pranizehleni As System.Nullable(Of Integer)
    
    Private _Velkynakup As System.Nullable(Of Integer)
    
    Private _Mapecizdarma As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' LINQ to SQL needs this public parameterless constructor to create a row before filling its
    ''' fields.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' With no Name, the property name is the column name, so renaming the property changes the
    ''' binding.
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
    ''' The Name prajm sets the binding, so only the Name string has to match the result column;
    ''' NVarChar(36) is not checked by the setter.
    ''' </summary>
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
    
    ''' <summary>
    ''' A Bit column mapped to Nullable(Of Boolean), so Nothing is possible alongside True and
    ''' False.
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
    
    ''' <summary>
    ''' DateTime maps to Nullable(Of Date); the time of day is kept, and equality compares whole
    ''' ticks.
    ''' </summary>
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
    
    ''' <summary>
    ''' A single mastravu column, as in SpMPSV2018CDSResult.
    ''' </summary>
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
    
    ''' <summary>
    ''' Each of the last three columns is bound by its lower-case Name, so the property names can
    ''' change but the Name strings must keep matching the columns.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pranizehleni", Storage:="_Pranizehleni", DbType:="Int")>  _
    Public Property Pranizehleni() As System.Nullable(Of Integer)
        Get
            Return Me._Pranizehleni
        End Get
        Set
            If (Me._Pranizehleni.Equals(value) = false) Then
                Me._Pranizehleni = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="velkynakup", Storage:="_Velkynakup", DbType:="Int")>  _
    Public Property Velkynakup() As System.Nullable(Of Integer)
        Get
            Return Me._Velkynakup
        End Get
        Set
            If (Me._Velkynakup.Equals(value) = false) Then
                Me._Velkynakup = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' This is the last mapped column. A new one needs a field, a property whose Storage names that
    ''' field, and a matching Name.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="mapecizdarma", Storage:="_Mapecizdarma", DbType:="Int")>  _
    Public Property Mapecizdarma() As System.Nullable(Of Integer)
        Get
            Return Me._Mapecizdarma
        End Get
        Set
            If (Me._Mapecizdarma.Equals(value) = false) Then
                Me._Mapecizdarma = value
            End If
        End Set
    End Property
End Class
