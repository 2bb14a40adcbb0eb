' Defines LINQ to SQL row classes for message result sets: three classes share one shape of ID,
' subject, body, sender, event date, remaining days, a text column and two group columns, and a
' fourth holds two short strings. The mapper fills each row through the private fields named in
' each ColumnAttribute Storage, so loading skips the setters. Later assignments go through setters
' that store a value only when it differs from the current one, using Nullable equality for
' numbers and dates and ordinal String.Equals for text. The classes are separate types with no
' shared base, so a column change in one shape must be repeated in each class that has it.
Imports System.Linq.Expressions

''' <summary>
''' One message row; every column is nullable, so ID, ZBYVA_DNU and DATUM_UDALOSTI can be Nothing
''' just like the strings.
''' </summary>
Public Class SpPrintMsgAktualniResult

    Private _ID As System.Nullable(Of Integer)

    Private _PREDMET As String

    Private _BODY As String

    Private _ORIGINATOR As String

    Private _DATUM_UDALOSTI As System.Nullable(Of Date)

    ''' <summary>
    ''' ZBYVA_DNU is stored as delivered; nothing here derives it from DATUM_UDALOSTI, so the two
    ''' can disagree if only one is set later.
    ''' </summary>
    Private _ZBYVA_DNU As System.Nullable(Of Integer)

    Private _ZAVAZNOST_TEXT As String

    Private _SKUPINA1 As String

    Private _SKUPINA2 As String

    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' The Storage name must match the private field exactly, because the mapper assigns the field
    ''' by that name when materializing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set
            ' Nothing compared with Nothing is equal and skips the assignment; 12 against Nothing
            ' is unequal and stores Nothing.
            If (Me._ID.Equals(value) = false) Then
                Me._ID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PREDMET", DbType:="VarChar(255)")>
    Public Property PREDMET() As String
        Get
            Return Me._PREDMET
        End Get
        Set
            If (String.Equals(Me._PREDMET, value) = false) Then
                Me._PREDMET = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NText maps to an unbounded String; the setter compares the whole text ordinally, so the
    ''' check costs time in proportion to the body length before any assignment.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BODY", DbType:="NText")>
    Public Property BODY() As String
        Get
            Return Me._BODY
        End Get
        Set
            If (String.Equals(Me._BODY, value) = false) Then
                Me._BODY = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The length in DbType is not enforced by the setter, so a longer string can be assigned in
    ''' memory even though the column holds at most 128 characters.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ORIGINATOR", DbType:="VarChar(128)")>
    Public Property ORIGINATOR() As String
        Get
            Return Me._ORIGINATOR
        End Get
        Set
            If (String.Equals(Me._ORIGINATOR, value) = false) Then
                Me._ORIGINATOR = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Date equality compares ticks only, so two values at the same instant but with different Kind
    ''' count as equal and the old value, with its Kind, is kept.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUM_UDALOSTI", DbType:="DateTime")>
    Public Property DATUM_UDALOSTI() As System.Nullable(Of Date)
        Get
            Return Me._DATUM_UDALOSTI
        End Get
        Set
            If (Me._DATUM_UDALOSTI.Equals(value) = false) Then
                Me._DATUM_UDALOSTI = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZBYVA_DNU", DbType:="Int")>
    Public Property ZBYVA_DNU() As System.Nullable(Of Integer)
        Get
            Return Me._ZBYVA_DNU
        End Get
        Set
            If (Me._ZBYVA_DNU.Equals(value) = false) Then
                Me._ZBYVA_DNU = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZAVAZNOST_TEXT", DbType:="VarChar(16)")>
    Public Property ZAVAZNOST_TEXT() As String
        Get
            Return Me._ZAVAZNOST_TEXT
        End Get
        Set
            If (String.Equals(Me._ZAVAZNOST_TEXT, value) = false) Then
                Me._ZAVAZNOST_TEXT = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SKUPINA1", DbType:="VarChar(50)")>
    Public Property SKUPINA1() As String
        Get
            Return Me._SKUPINA1
        End Get
        Set
            If (String.Equals(Me._SKUPINA1, value) = false) Then
                Me._SKUPINA1 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SKUPINA2", DbType:="VarChar(50)")>
    Public Property SKUPINA2() As String
        Get
            Return Me._SKUPINA2
        End Get
        Set
            If (String.Equals(Me._SKUPINA2, value) = false) Then
                Me._SKUPINA2 = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Two-column row of short strings; both may be Nothing and no pairing or uniqueness between them
''' is checked here.
''' </summary>
Public Class SpPrintMsgInvolvedResult

    Private _ENTITA As String

    Private _PRAJM As String

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ENTITA", DbType:="VarChar(10)")>
    Public Property ENTITA() As String
        Get
            Return Me._ENTITA
        End Get
        Set
            If (String.Equals(Me._ENTITA, value) = false) Then
                Me._ENTITA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' PRAJM uses NVarChar like PRACOVNIK in the other file, but this setter does not truncate or
    ''' validate, so any string length is kept.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>
    Public Property PRAJM() As String
        Get
            Return Me._PRAJM
        End Get
        Set
            If (String.Equals(Me._PRAJM, value) = false) Then
                Me._PRAJM = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Same columns and setter rules as SpPrintMsgAktualniResult but a distinct type, so values cannot
''' be assigned between the two without copying property by property.
''' </summary>
Public Class SpPrintMsgKlientaResult

    Private _ID As System.Nullable(Of Integer)

    Private _PREDMET As String

    Private _BODY As String

    Private _ORIGINATOR As String

    Private _DATUM_UDALOSTI As System.Nullable(Of Date)

    Private _ZBYVA_DNU As System.Nullable(Of Integer)

    Private _ZAVAZNOST_TEXT As String

    Private _SKUPINA1 As String

    Private _SKUPINA2 As String

    ''' <summary>
    ''' Must remain public and parameterless so the mapper can create instances before filling
    ''' fields.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PREDMET", DbType:="VarChar(255)")>
    Public Property PREDMET() As String
        Get
            Return Me._PREDMET
        End Get
        Set
            If (String.Equals(Me._PREDMET, value) = false) Then
                Me._PREDMET = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BODY", DbType:="NText")>
    Public Property BODY() As String
        Get
            Return Me._BODY
        End Get
        Set
            If (String.Equals(Me._BODY, value) = false) Then
                Me._BODY = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ORIGINATOR", DbType:="VarChar(128)")>
    Public Property ORIGINATOR() As String
        Get
            Return Me._ORIGINATOR
        End Get
        Set
            If (String.Equals(Me._ORIGINATOR, value) = false) Then
                Me._ORIGINATOR = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUM_UDALOSTI", DbType:="DateTime")>
    Public Property DATUM_UDALOSTI() As System.Nullable(Of Date)
        Get
            Return Me._DATUM_UDALOSTI
        End Get
        Set
            If (Me._DATUM_UDALOSTI.Equals(value) = false) Then
                Me._DATUM_UDALOSTI = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZBYVA_DNU", DbType:="Int")>
    Public Property ZBYVA_DNU() As System.Nullable(Of Integer)
        Get
            Return Me._ZBYVA_DNU
        End Get
        Set
            If (Me._ZBYVA_DNU.Equals(value) = false) Then
                Me._ZBYVA_DNU = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZAVAZNOST_TEXT", DbType:="VarChar(16)")>
    Public Property ZAVAZNOST_TEXT() As String
        Get
            Return Me._ZAVAZNOST_TEXT
        End Get
        Set
            If (String.Equals(Me._ZAVAZNOST_TEXT, value) = false) Then
                Me._ZAVAZNOST_TEXT = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SKUPINA1", DbType:="VarChar(50)")>
    Public Property SKUPINA1() As String
        Get
            Return Me._SKUPINA1
        End Get
        Set
            If (String.Equals(Me._SKUPINA1, value) = false) Then
                Me._SKUPINA1 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SKUPINA2", DbType:="VarChar(50)")>
    Public Property SKUPINA2() As String
        Get
            Return Me._SKUPINA2
        End Get
        Set
            If (String.Equals(Me._SKUPINA2, value) = false) Then
                Me._SKUPINA2 = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Third class with the message column shape; each property follows the same compare-then-assign
''' rule and can be Nothing.
''' </summary>
Public Class SpPrintMsgPracovnikaResult

    Private _ID As System.Nullable(Of Integer)

    Private _PREDMET As String

    Private _BODY As String

    Private _ORIGINATOR As String

    Private _DATUM_UDALOSTI As System.Nullable(Of Date)

    Private _ZBYVA_DNU As System.Nullable(Of Integer)

    Private _ZAVAZNOST_TEXT As String

    Private _SKUPINA1 As String

    Private _SKUPINA2 As String

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PREDMET", DbType:="VarChar(255)")>
    Public Property PREDMET() As String
        Get
            Return Me._PREDMET
        End Get
        Set
            If (String.Equals(Me._PREDMET, value) = false) Then
                Me._PREDMET = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BODY", DbType:="NText")>
    Public Property BODY() As String
        Get
            Return Me._BODY
        End Get
        Set
            If (String.Equals(Me._BODY, value) = false) Then
                Me._BODY = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ORIGINATOR", DbType:="VarChar(128)")>
    Public Property ORIGINATOR() As String
        Get
            Return Me._ORIGINATOR
        End Get
        Set
            If (String.Equals(Me._ORIGINATOR, value) = false) Then
                Me._ORIGINATOR = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUM_UDALOSTI", DbType:="DateTime")>
    Public Property DATUM_UDALOSTI() As System.Nullable(Of Date)
        Get
            Return Me._DATUM_UDALOSTI
        End Get
        Set
            If (Me._DATUM_UDALOSTI.Equals(value) = false) Then
                Me._DATUM_UDALOSTI = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZBYVA_DNU", DbType:="Int")>
    Public Property ZBYVA_DNU() As System.Nullable(Of Integer)
        Get
            Return Me._ZBYVA_DNU
        End Get
        Set
            ' As in the other message classes, the day count is a plain nullable Integer and may
            ' be negative or Nothing; no range is applied.
            If (Me._ZBYVA_DNU.Equals(value) = false) Then
                Me._ZBYVA_DNU = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZAVAZNOST_TEXT", DbType:="VarChar(16)")>
    Public Property ZAVAZNOST_TEXT() As String
        Get
            Return Me._ZAVAZNOST_TEXT
        End Get
        Set
            If (String.Equals(Me._ZAVAZNOST_TEXT, value) = false) Then
                Me._ZAVAZNOST_TEXT = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SKUPINA1", DbType:="VarChar(50)")>
    Public Property SKUPINA1() As String
        Get
            Return Me._SKUPINA1
        End Get
        Set
            If (String.Equals(Me._SKUPINA1, value) = false) Then
                Me._SKUPINA1 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' SKUPINA2 is compared ordinally, so a value differing only in letter case from the stored one
    ''' replaces it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SKUPINA2", DbType:="VarChar(50)")>
    Public Property SKUPINA2() As String
        Get
            Return Me._SKUPINA2
        End Get
        Set
            If (String.Equals(Me._SKUPINA2, value) = false) Then
                Me._SKUPINA2 = value
            End If
        End Set
    End Property
End Class
