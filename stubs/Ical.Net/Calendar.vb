' Stand-in for Ical.Net: the calendar, event, alarm and date types that Messenger.ExportDoiCal
' fills, and a serializer that writes them as RFC 5545 iCalendar text (CRLF lines, folded at 75
' octets, text values escaped) that calendar programs read.
Imports System.Text
Imports Ical.Net.CalendarComponents

Namespace Ical.Net

    Public Class Calendar
        Public ReadOnly Property Events As New List(Of CalendarEvent)
    End Class

End Namespace

Namespace Ical.Net.DataTypes

    ' A date and time; a value with Kind Utc is written with a trailing Z, any other as local
    ' (floating) time.
    Public Class CalDateTime
        ''' <summary>
        ''' Value is visible only inside this stub, unlike Ical.Net, whose CalDateTime exposes Value
        ''' publicly; no time zone identifier is kept, so a value is written as UTC or as floating
        ''' local time.
        ''' </summary>
        Friend ReadOnly Value As Date

        Public Sub New(ByVal value As Date)
            Me.Value = value
        End Sub
    End Class

    ' When an alarm goes off, relative to the start of its event.
    Public Class Trigger
        ''' <summary>
        ''' Duration cannot be read from outside this stub, unlike Ical.Net's public
        ''' Trigger.Duration.
        ''' </summary>
        Friend ReadOnly Duration As TimeSpan

        Public Sub New(ByVal duration As TimeSpan)
            Me.Duration = duration
        End Sub
    End Class

End Namespace

Namespace Ical.Net.CalendarComponents

    Public Class CalendarEvent
        ''' <summary>
        ''' Here the UID is a new GUID fixed for each event that calling code can neither read nor
        ''' set, unlike Ical.Net, where Uid is a public settable property.
        ''' </summary>
        Friend ReadOnly Uid As String = Guid.NewGuid().ToString()
        Public Property Start As DataTypes.CalDateTime
        Public Property [End] As DataTypes.CalDateTime
        Public Property Summary As String
        Public Property Description As String
        Public Property Location As String
        Public Property IsAllDay As Boolean
        ' 0 means undefined (not written), 1 is the highest and 9 the lowest priority.
        Public Property Priority As Integer
        Public ReadOnly Property Alarms As New List(Of Alarm)
    End Class

    Public Class Alarm
        Public Property Action As String
        Public Property Description As String
        Public Property Trigger As DataTypes.Trigger
        Public Property Repeat As Integer
    End Class

End Namespace

Namespace Ical.Net.Serialization

    Public Class CalendarSerializer

        Public Function SerializeToString(ByVal calendar As Calendar) As String
            Dim sb As New StringBuilder()
            Dim stamp As String = FormatDateTime(Date.UtcNow)
            Line(sb, "BEGIN:VCALENDAR")
            Line(sb, "VERSION:2.0")
            Line(sb, "PRODID:-//PELVALIX//Ical.Net stand-in//CS")
            For Each udalost In calendar.Events
                Line(sb, "BEGIN:VEVENT")
                Line(sb, "UID:" & udalost.Uid)
                Line(sb, "DTSTAMP:" & stamp)
                If udalost.Start IsNot Nothing Then Line(sb, DateProperty("DTSTART", udalost.Start.Value, udalost.IsAllDay))
                If udalost.End IsNot Nothing Then
                    Dim konec As Date = udalost.End.Value
                    ' An all-day event ends (exclusively) at least one day after it starts.
                    If udalost.IsAllDay AndAlso udalost.Start IsNot Nothing AndAlso konec.Date <= udalost.Start.Value.Date Then konec = udalost.Start.Value.Date.AddDays(1)
                    Line(sb, DateProperty("DTEND", konec, udalost.IsAllDay))
                End If
                If udalost.Summary IsNot Nothing Then Line(sb, "SUMMARY:" & EscapeText(udalost.Summary))
                If udalost.Description IsNot Nothing Then Line(sb, "DESCRIPTION:" & EscapeText(udalost.Description))
                If udalost.Location IsNot Nothing Then Line(sb, "LOCATION:" & EscapeText(udalost.Location))
                If udalost.Priority > 0 Then Line(sb, "PRIORITY:" & udalost.Priority.ToString())
                For Each alarm In udalost.Alarms
                    Line(sb, "BEGIN:VALARM")
                    If alarm.Action IsNot Nothing Then Line(sb, "ACTION:" & alarm.Action)
                    If alarm.Description IsNot Nothing Then Line(sb, "DESCRIPTION:" & EscapeText(alarm.Description))
                    If alarm.Trigger IsNot Nothing Then Line(sb, "TRIGGER:" & FormatDuration(alarm.Trigger.Duration))
                    If alarm.Repeat > 0 Then Line(sb, "REPEAT:" & alarm.Repeat.ToString())
                    Line(sb, "END:VALARM")
                Next
                Line(sb, "END:VEVENT")
            Next
            Line(sb, "END:VCALENDAR")
            Return sb.ToString()
        End Function

        Private Shared Function DateProperty(ByVal name As String, ByVal value As Date, ByVal allDay As Boolean) As String
            If allDay Then Return name & ";VALUE=DATE:" & value.ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture)
            Return name & ":" & FormatDateTime(value)
        End Function

        Private Shared Function FormatDateTime(ByVal value As Date) As String
            Return value.ToString("yyyyMMdd'T'HHmmss", Globalization.CultureInfo.InvariantCulture) & If(value.Kind = DateTimeKind.Utc, "Z", "")
        End Function

        ' RFC 5545 duration, e.g. -PT10M, P1DT2H, PT0S.
        Private Shared Function FormatDuration(ByVal value As TimeSpan) As String
            Dim sb As New StringBuilder()
            If value < TimeSpan.Zero Then
                sb.Append("-"c)
                value = value.Negate()
            End If
            sb.Append("P"c)
            If value.Days > 0 Then sb.Append(value.Days).Append("D"c)
            If value.Hours > 0 OrElse value.Minutes > 0 OrElse value.Seconds > 0 OrElse value.Days = 0 Then
                sb.Append("T"c)
                If value.Hours > 0 Then sb.Append(value.Hours).Append("H"c)
                If value.Minutes > 0 Then sb.Append(value.Minutes).Append("M"c)
                If value.Seconds > 0 OrElse (value.Hours = 0 AndAlso value.Minutes = 0) Then sb.Append(value.Seconds).Append("S"c)
            End If
            Return sb.ToString()
        End Function

        Private Shared Function EscapeText(ByVal value As String) As String
            Return value.Replace("\", "\\").Replace(";", "\;").Replace(",", "\,") _
                .Replace(vbCrLf, "\n").Replace(vbCr, "\n").Replace(vbLf, "\n")
        End Function

        ' Appends one content line, folded so that no physical line exceeds 75 octets of UTF-8;
        ' a fold never splits a character.
        Private Shared Sub Line(ByVal sb As StringBuilder, ByVal content As String)
            Dim octets As Integer = 0
            Dim limit As Integer = 75
            Dim i As Integer = 0
            While i < content.Length
                Dim length As Integer = If(Char.IsHighSurrogate(content(i)) AndAlso i + 1 < content.Length, 2, 1)
                Dim size As Integer = Encoding.UTF8.GetByteCount(content.ToCharArray(i, length))
                If octets + size > limit Then
                    sb.Append(vbCrLf & " ")
                    octets = 1
                End If
                sb.Append(content, i, length)
                octets += size
                i += length
            End While
            sb.Append(vbCrLf)
        End Sub

    End Class

End Namespace
