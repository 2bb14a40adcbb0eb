Imports System.ComponentModel
Imports System.ComponentModel.DataAnnotations
Imports System.Text
Imports System.Reflection
Imports System.Data.SqlClient

''' <summary>
''' Base for all records: annotation-based validation, per-field errors for IDataErrorInfo binding,
''' and the record-history report.
''' </summary>
Public MustInherit Class BaseBusiness
    Implements IDataErrorInfo

    Protected validuj As Boolean = True 'pokud not, tak se nepouzije validace pomoci metod ve tride (casto budu validovat pres datovy kontext)
    Private validacniChyby As New Collections.Generic.List(Of ValidationResult)
    ''' <summary>
    ''' Errors grouped by field name; several messages for one field are joined with new lines.
    ''' </summary>
    Private chybyProVypis As New Collections.Generic.Dictionary(Of String, String)

    'vypis objektu jako string - chovani predurcuji v dedicich objektech
    Public MustOverride Overrides Function ToString() As String

    'vypise, jake atributy je treba pseudonymizovat (GDPR)
    Public Overridable ReadOnly Property GDPR() As String()
        Get
            Return New String() {}
        End Get
    End Property

    'v tomto property muzu vratit objekty, ktere se solvi pri GDPR (konec zpracovani, pseudonymizace atp.)
    Public Overridable ReadOnly Property GDPR_ENTITY() As System.Collections.Generic.List(Of Object)
        Get
            Return New Generic.List(Of Object)
        End Get
    End Property

    Public Sub ZakazValidace()
        Me.validuj = False
    End Sub

    Protected Sub ValidujDleAnotaci()
        modul.InicializujRetezce(Me)
        ' Registering the provider makes attributes from the MetadataType class count during
        ' validation.
        TypeDescriptor.AddProvider(New AssociatedMetadataTypeTypeDescriptionProvider(Me.GetType), Me.GetType)
        ' Clearing here drops errors from PridejValidacniChybu calls made earlier, so extra errors
        ' must be added after this call.
        validacniChyby.Clear()
        ' The last argument True checks every attribute, not only Required.
        Validator.TryValidateObject(Me, New ValidationContext(Me), validacniChyby, True)
        'pri obousmernych asociacich muze byt validace deaktivovana ve strane, kde prohledavani speginy - data jsou kopirovana
        'i odkazy na asociovane objekty a dochazi k zbytecne rekurzi a stackoverflow
    End Sub

    Protected Sub PridejValidacniChybu(hlaseni As String, fieldName As String)
        validacniChyby.Add(New ValidationResult(hlaseni, {fieldName}))
    End Sub

    Protected Function UzMameValidacniChyby() As Boolean
        Return validacniChyby.Any
    End Function

    ''' <summary>
    ''' Example: two results for SPZ become one entry, "msg1" + newline + "msg2". A result with no
    ''' member names adds nothing. The grouped errors stay available through Item and Error until
    ''' the next call.
    ''' </summary>
    Protected Sub VyhodChyby()
        chybyProVypis.Clear()
        For Each result In validacniChyby
            For Each fieldName In result.MemberNames
                If chybyProVypis.ContainsKey(fieldName) Then
                    'fieldName uz tam je - jen pripojim dalsi chybu
                    chybyProVypis(fieldName) &= vbNewLine & result.ErrorMessage
                Else
                    chybyProVypis.Add(fieldName, result.ErrorMessage)
                End If
            Next
        Next
        If chybyProVypis.Count > 0 Then
            Throw New ValidacniException(chybyProVypis)
        End If
    End Sub

    'INotifyDataErrorInfo neresim, protoze zajima jen kdizto v kontext save
    Public Overridable ReadOnly Property HasErrors() As Boolean
        Get
            Return chybyProVypis.Count > 0
        End Get
    End Property

    Public ReadOnly Property Item(columnName As String) As String Implements IDataErrorInfo.Item
        Get
            If chybyProVypis.ContainsKey(columnName) Then
                Return chybyProVypis(columnName)
            Else
                ' Nothing tells data binding the column has no error.
                Return Nothing
            End If
        End Get
    End Property

    Public ReadOnly Property [Error]() As String Implements IDataErrorInfo.Error
        Get
            If chybyProVypis.Count > 0 Then
                If chybyProVypis Is Nothing Then Return Nothing
                Dim sb As New StringBuilder
                For Each item As Collections.Generic.KeyValuePair(Of String, String) In chybyProVypis
                    sb.Append(item.Value).Append(vbNewLine)
                Next
                Return sb.ToString
            End If
            Return Nothing
        End Get
    End Property

    Public Sub ZobrazHistoriiZaznamu()
        Dim typ As Type = Me.GetType
        Dim nazevObjektu As String = typ.Name
        ' Every derived record must have an Integer property named ID; it identifies the record in
        ' the history query.
        Dim idObjektu As Integer = typ.GetProperty("ID").GetValue(Me, Nothing)
        Try
            'vychytat to, ze bud neni vytvoren nebo byl mezitim smazan
            Me.ToString()
        Catch ex As Exception
            ' The detail is shown only when running in the IDE; users get no message and no
            ' report.
            If IsIDE() Then ChyboveHlaseni(ex.ToString)
            Exit Sub
        End Try
        ZobrazReport(New rptZaznamLog(Me.ToString), $"spPrintLogZaznamy '{nazevObjektu}', {idObjektu}")
    End Sub
End Class
