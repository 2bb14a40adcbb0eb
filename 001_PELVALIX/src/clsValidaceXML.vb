Imports System.IO
Imports System.Xml
Imports System.Xml.Schema

''' <summary>
''' Validates one XML file against a schema. bezChyby is set to True at the start of each
''' validation and to False by the callback on any schema error.
''' </summary>
Public Class clsValidaceXML
    Private xmlFile As String
    Private bezChyby As Boolean = True

    Public Sub New(ByVal xmlFile As String)
        Me.xmlFile = xmlFile
    End Sub

    ''' <summary>
    ''' Validates against the schema stored in resource zentetro.
    ''' </summary>
    Public Function ValidaceZENTETRO() As Boolean

        bezChyby = True
        Try
            'Create XmlReaderSettings with which to validate the data.
            Dim readerSettings As XmlReaderSettings = New XmlReaderSettings()
            readerSettings.ValidationType = ValidationType.Schema
            ' Reader validation warnings are raised only with ReportValidationWarnings, which this
            ' flag set leaves out, so they never reach the callback.
            readerSettings.ValidationFlags = XmlSchemaValidationFlags.ProcessInlineSchema Or XmlSchemaValidationFlags.ProcessSchemaLocation Or XmlSchemaValidationFlags.ProcessIdentityConstraints

            'Add the schema.
            Dim myschema As XmlSchema = XmlSchema.Read(XmlReader.Create(New StringReader(My.Resources.zentetro)), AddressOf ValidationCallBack)
            ' XmlSchema.Read reports problems in the bundled schema to ValidationCallBack instead
            ' of throwing, so a faulty schema also clears bezChyby.
            readerSettings.Schemas.Add(myschema)
            ' With a handler attached, errors do not throw and reading continues, so every error
            ' in the file is reported instead of only the first.
            AddHandler readerSettings.ValidationEventHandler, AddressOf ValidationCallBack

            'Create a reader and pass it the file to validate and its validation settings.
            'Validation events are raised in the callback function ValidationCallBack() as the XmlReader object reads the specified xml data.
            Using textReader As New XmlTextReader(xmlFile)
            ' External DTDs and entities referenced by the file are not fetched through this
            ' reader.
            textReader.XmlResolver = Nothing
            Dim reader As XmlReader = XmlReader.Create(textReader, readerSettings)

            'Read the xml file and occasionally raise validation error/warning events if there are problems with the XML.
            While (reader.Read())
            End While

            reader.Close()
            End Using

            ' True only if no Error-severity event was seen. Warnings never change the result.
            Return bezChyby
        Catch ex As Exception
            ' A missing file or XML that is not well-formed throws instead of raising a callback,
            ' so it returns False. The message is shown only in the IDE.
            If IsIDE() Then ChyboveHlaseni(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Same steps as ValidaceZENTETRO, using resource isdoc_invoice_6_0_1.
    ''' </summary>
    Public Function ValidaceISDOC() As Boolean

        bezChyby = True
        Try
            'Create XmlReaderSettings with which to validate the data.
            Dim readerSettings As XmlReaderSettings = New XmlReaderSettings()
            readerSettings.ValidationType = ValidationType.Schema
            readerSettings.ValidationFlags = XmlSchemaValidationFlags.ProcessInlineSchema Or XmlSchemaValidationFlags.ProcessSchemaLocation Or XmlSchemaValidationFlags.ProcessIdentityConstraints

            'Add the schema.
            Dim myschema As XmlSchema = XmlSchema.Read(XmlReader.Create(New StringReader(My.Resources.isdoc_invoice_6_0_1)), AddressOf ValidationCallBack)
            readerSettings.Schemas.Add(myschema)
            AddHandler readerSettings.ValidationEventHandler, AddressOf ValidationCallBack

            'Create a reader and pass it the file to validate and its validation settings.
            'Validation events are raised in the callback function ValidationCallBack() as the XmlReader object reads 
            'the specified xml data.
            Using textReader As New XmlTextReader(xmlFile)
            textReader.XmlResolver = Nothing
            Dim reader As XmlReader = XmlReader.Create(textReader, readerSettings)

            'Read the xml file and occasionally raise validation error/warning events if there are problems with the XML.
            While (reader.Read())
            End While

            reader.Close()
            End Using

            Return bezChyby
        Catch ex As Exception
            If IsIDE() Then ChyboveHlaseni(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Same steps as ValidaceZENTETRO, using resource dochazka_stormware.
    ''' </summary>
    Public Function ValidaceStormware() As Boolean

        bezChyby = True
        Try
            'Create XmlReaderSettings with which to validate the data.
            Dim readerSettings As XmlReaderSettings = New XmlReaderSettings()
            readerSettings.ValidationType = ValidationType.Schema
            readerSettings.ValidationFlags = XmlSchemaValidationFlags.ProcessInlineSchema Or XmlSchemaValidationFlags.ProcessSchemaLocation Or XmlSchemaValidationFlags.ProcessIdentityConstraints

            'Add the schema.
            Dim myschema As XmlSchema = XmlSchema.Read(XmlReader.Create(New StringReader(My.Resources.dochazka_stormware)), AddressOf ValidationCallBack)
            readerSettings.Schemas.Add(myschema)
            AddHandler readerSettings.ValidationEventHandler, AddressOf ValidationCallBack

            'Create a reader and pass it the file to validate and its validation settings.
            'Validation events are raised in the callback function ValidationCallBack() as the XmlReader object reads
            'the specified xml data.
            Using textReader As New XmlTextReader(xmlFile)
            textReader.XmlResolver = Nothing
            Dim reader As XmlReader = XmlReader.Create(textReader, readerSettings)

            'Read the xml file and occasionally raise validation error/warning events if there are problems with the XML.
            While (reader.Read())
            End While

            reader.Close()
            End Using

            Return bezChyby
        Catch ex As Exception
            If IsIDE() Then ChyboveHlaseni(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' No bundled schema is added. Only inline schemas or those named by the file's schemaLocation
    ''' are applied, so a well-formed file that names no schema raises no error and returns True.
    ''' </summary>
    Public Function ValidaceBasic() As Boolean

        bezChyby = True
        Try
            'Determine which schema to use to validate the xml data, in this case we are using the same file.
            'Create XmlReaderSettings with which to validate the data.
            Dim readerSettings As XmlReaderSettings = New XmlReaderSettings()
            readerSettings.ValidationType = ValidationType.Schema
            readerSettings.ValidationFlags = XmlSchemaValidationFlags.ProcessInlineSchema Or XmlSchemaValidationFlags.ProcessSchemaLocation Or XmlSchemaValidationFlags.ProcessIdentityConstraints
            AddHandler readerSettings.ValidationEventHandler, AddressOf ValidationCallBack

            'Create a reader and pass it the file to validate and its validation settings.
            'Validation events are raised in the callback function ValidationCallBack() as the XmlReader object reads the specified xml data.
            Using textReader As New XmlTextReader(xmlFile)
            textReader.XmlResolver = Nothing
            Dim reader As XmlReader = XmlReader.Create(textReader, readerSettings)

            'Read the xml file and occasionally raise validation error/warning events if there are problems with the XML.
            While (reader.Read())
            End While

            reader.Close()
            End Using

            Return bezChyby
        Catch ex As Exception
            If IsIDE() Then ChyboveHlaseni(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Shared by schema loading and document validation.
    ''' </summary>
    Private Sub ValidationCallBack(ByVal [sender] As Object, ByVal args As System.Xml.Schema.ValidationEventArgs)
        If args.Severity = XmlSeverityType.Warning Then
            If IsIDE() Then InformacniHlaseni("Validation warning: " + args.Message)
        ElseIf args.Severity = XmlSeverityType.[Error] Then
            ' One error fails the whole validation. Reading still continues to the end.
            bezChyby = False
            If IsIDE() Then ChyboveHlaseni("Validation error: " + args.Message)
        End If
    End Sub

End Class
