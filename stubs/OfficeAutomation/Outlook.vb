' Stand-in for the Outlook automation server (ProgId Outlook.Application) that Mailing.vb drives
' late-bound: a new mail item with recipients, subject, body and attachments. Display writes it
' as an unsent message (.eml, MIME) and opens it with the desktop's mail program for editing; it
' sends nothing.
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Text

Namespace OfficeAutomation.Outlook

    <ProgId("Outlook.Application")>
    Public Class Application

        ' 0 (olMailItem) is the only item type 001 creates.
        Public Function CreateItem(ByVal ItemType As Object) As MailItem
            ' Outlook returns other kinds of item (appointments, contacts and so on) for other
            ' values, while this stub throws for anything but 0.
            If CInt(ItemType) <> 0 Then Throw New ArgumentException("Podporována je jen e-mailová zpráva (olMailItem).")
            Return New MailItem()
        End Function

    End Class

    Public Class MailItem
        Private ReadOnly _recipients As New Recipients()
        Private ReadOnly _attachments As New Attachments()

        Public Property Subject As String
        Public Property Body As String
        Public Property Unread As Boolean

        Public ReadOnly Property Recipients As Recipients
            Get
                Return _recipients
            End Get
        End Property

        Public ReadOnly Property Attachments As Attachments
            Get
                Return _attachments
            End Get
        End Property

        ''' <summary>
        ''' Modal is ignored here, whereas in Outlook a true value keeps the call waiting until the
        ''' message window is closed.
        ''' </summary>
        Public Sub Display(Optional ByVal Modal As Object = Nothing)
            Global.OfficeAutomation.Display.SaveAndOpen("zprava", ".eml", AddressOf Save)
        End Sub

        Friend Sub Save(ByVal file As String)
            Dim boundary As String = "----=_" & Guid.NewGuid().ToString("N")
            Dim mime As New StringBuilder()
            mime.Append("X-Unsent: 1").Append(vbCrLf)
            mime.Append("To: ").Append(String.Join(", ", _recipients.Addresses)).Append(vbCrLf)
            mime.Append("Subject: ").Append(EncodedWord(If(Subject, ""))).Append(vbCrLf)
            mime.Append("MIME-Version: 1.0").Append(vbCrLf)
            mime.AppendFormat("Content-Type: multipart/mixed; boundary=""{0}""{1}{1}", boundary, vbCrLf)
            mime.AppendFormat("--{0}{1}Content-Type: text/plain; charset=utf-8{1}Content-Transfer-Encoding: base64{1}{1}", boundary, vbCrLf)
            mime.Append(Base64Lines(Encoding.UTF8.GetBytes(If(Body, ""))))
            For Each attachment In _attachments.Files
                mime.AppendFormat("--{0}{1}Content-Type: application/octet-stream; name=""{2}""{1}Content-Transfer-Encoding: base64{1}Content-Disposition: attachment; filename=""{2}""{1}{1}",
                                  boundary, vbCrLf, EncodedWord(Path.GetFileName(attachment)))
                mime.Append(Base64Lines(System.IO.File.ReadAllBytes(attachment)))
            Next
            mime.AppendFormat("--{0}--{1}", boundary, vbCrLf)
            System.IO.File.WriteAllText(file, mime.ToString(), Encoding.ASCII)
        End Sub

        Private Shared Function EncodedWord(ByVal text As String) As String
            If text.All(Function(c) AscW(c) >= 32 AndAlso AscW(c) < 127) Then Return text
            Return "=?utf-8?B?" & Convert.ToBase64String(Encoding.UTF8.GetBytes(text)) & "?="
        End Function

        Private Shared Function Base64Lines(ByVal data As Byte()) As String
            Dim text As String = Convert.ToBase64String(data)
            Dim lines As New StringBuilder()
            For i As Integer = 0 To text.Length - 1 Step 76
                lines.Append(text, i, Math.Min(76, text.Length - i)).Append(vbCrLf)
            Next
            Return lines.ToString()
        End Function
    End Class

    Public Class Recipients
        Friend ReadOnly Addresses As New List(Of String)

        ''' <summary>
        ''' Outlook's Recipients.Add returns a Recipient object, while this stub returns the name
        ''' string it was given.
        ''' </summary>
        Public Function Add(ByVal Name As String) As String
            Addresses.Add(Name)
            Return Name
        End Function
    End Class

    Public Class Attachments
        Friend ReadOnly Files As New List(Of String)

        ''' <summary>
        ''' Outlook's Attachments.Add returns an Attachment object, while this stub returns the path
        ''' string.
        ''' </summary>
        Public Function Add(ByVal Source As Object) As String
            Dim file As String = CStr(Source)
            If Not System.IO.File.Exists(file) Then Throw New FileNotFoundException("Příloha nebyla nalezena.", file)
            Files.Add(file)
            Return file
        End Function
    End Class

End Namespace
