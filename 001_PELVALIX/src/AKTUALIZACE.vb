Imports System.ComponentModel
Imports System.Data.Linq.Mapping
Imports System.Security.Cryptography
Imports System.Text
Imports System.IO


''' <summary>
''' Holds one row of dbo.AKTUALIZACE: a user name and a password kept only as encrypted Base64 text
''' in HESLO, with HesloNesifrovane as the plain-text view that converts on every read and write.
''' </summary>
<Table(Name:="dbo.AKTUALIZACE")> _
Public Class AKTUALIZACE
    Inherits BaseBusiness
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' One shared args object with an empty property name serves every changing notice, so no
    ''' allocation happens per change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

#Region "Extension data fields"

#End Region

#Region "Extension methods"

#End Region

#Region "Extension properties"
    ''' <summary>
    ''' Each get decrypts HESLO again and each set replaces HESLO with fresh ciphertext, so the
    ''' setter raises HESLO's change events, not this property's. Nothing passes through unchanged
    ''' both ways.
    ''' </summary>
    Public Property HesloNesifrovane() As String
        Get
            Return DesifrujHeslo(Me.HESLO, "My.Settings.Password")
        End Get
        Set(ByVal value As String)
            Me.HESLO = SifrujHeslo(value, "My.Settings.Password")
        End Set
    End Property
#End Region

#Region "Extension static methods"

#End Region
    ''' <summary>
    ''' Only the user name goes into the text, so the password never appears in it.
    ''' </summary>
    Public Overrides Function ToString() As String
        Return String.Format("Údaje k aktualizaci: Uživatel: {0}", UZIVATEL)
    End Function
    ''' <summary>
    ''' Encrypts with DES, using the first 8 characters of the key argument as UTF-8 bytes for the
    ''' key and byKey as the IV, and returns Base64. Input is padded to whole 8-byte blocks, so
    ''' HESLO's 128 Base64 characters hold at most 96 bytes of ciphertext, that is at most 95 bytes
    ''' of UTF-8 password; an empty password still gives one block, 12 characters.
    ''' </summary>
    Private Function SifrujHeslo(ByVal strText As String, ByVal strEncrKey As String) As String
        Dim byKey() As Byte = {&H12, &H34, &H56, &H78, &H90, &HAB, &HCD, &HEF}
        If strText Is Nothing Then Return Nothing

        Try
            ' DES needs exactly 8 key bytes, so a key argument shorter than 8 characters, or with
            ' characters taking more than one UTF-8 byte, gives a key of the wrong size and the
            ' call throws.
            Dim byteKey() As Byte = System.Text.Encoding.UTF8.GetBytes(Microsoft.VisualBasic.Left(strEncrKey, 8))
            Dim InputByteArray() As Byte = Encoding.UTF8.GetBytes(strText)
            Dim des As New DESCryptoServiceProvider
            Dim ms As New MemoryStream
            Dim cs As New CryptoStream(ms, des.CreateEncryptor(byteKey, byKey), CryptoStreamMode.Write)
            cs.Write(InputByteArray, 0, InputByteArray.Length)
            ' FlushFinalBlock writes the last, padded block; without it ms would lack the end of
            ' the ciphertext.
            cs.FlushFinalBlock()
            Return Convert.ToBase64String(ms.ToArray)

        Catch ex As Exception
            Throw

        End Try

    End Function
    ''' <summary>
    ''' Reverses SifrujHeslo and needs the same key argument, because the IV is the same byKey. Text
    ''' that is not valid Base64 makes FromBase64String throw, and the Catch rethrows it unchanged
    ''' to the caller.
    ''' </summary>
    Public Function DesifrujHeslo(ByVal strText As String, ByVal sDecrKey As String) As String

        Dim byKey() As Byte = {&H12, &H34, &H56, &H78, &H90, &HAB, &HCD, &HEF}
        ' A new row has no password yet.
        If strText Is Nothing Then Return Nothing
        Dim inputByteArray(strText.Length) As Byte

        Try
            Dim byteKey() As Byte = System.Text.Encoding.UTF8.GetBytes(Microsoft.VisualBasic.Left(sDecrKey, 8))
            Dim des As New DESCryptoServiceProvider
            inputByteArray = Convert.FromBase64String(strText)
            Dim ms As New MemoryStream
            Dim cs As New CryptoStream(ms, des.CreateDecryptor(byteKey, byKey), CryptoStreamMode.Write)
            cs.Write(inputByteArray, 0, inputByteArray.Length)
            cs.FlushFinalBlock()
            Return Encoding.UTF8.GetString(ms.ToArray)

        Catch ex As System.Exception
            Throw

        End Try
    End Function
    Public Sub New()
        MyBase.New()

    End Sub

    Private _ID As Integer

    Private _UZIVATEL As String

    Private _HESLO As String

    ''' <summary>
    ''' The database assigns ID on insert and AutoSync.OnInsert copies it back; UpdateCheck.Never on
    ''' every column means updates carry no concurrency check, so the last save wins.
    ''' </summary>
    <Column(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=UpdateCheck.Never)> _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(ByVal value As Integer)
            If ((Me._ID = value) _
                        = False) Then
                Me.SendPropertyChanging()

                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If

        End Set
    End Property

    <Column(Storage:="_UZIVATEL", DbType:="NVarChar(128)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property UZIVATEL() As String
        Get
            Return Me._UZIVATEL
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._UZIVATEL, value) = False) Then
                Me.SendPropertyChanging()

                Me._UZIVATEL = value
                Me.SendPropertyChanged("UZIVATEL")
            End If

        End Set
    End Property

    <Column(Storage:="_HESLO", DbType:="NVarChar(128)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property HESLO() As String
        Get
            Return Me._HESLO
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._HESLO, value) = False) Then
                Me.SendPropertyChanging()

                Me._HESLO = value
                Me.SendPropertyChanged("HESLO")
            End If

        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        If (Not (PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If

    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If

    End Sub
End Class
