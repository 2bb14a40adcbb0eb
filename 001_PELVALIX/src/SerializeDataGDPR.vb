' Converts a DataGDPR object and its Údaj entries to and from XML text and files with
' XmlSerializer. Each class builds one shared serializer on first use and reuses it. Serialize
' writes through an XmlWriter into a memory stream and decodes the bytes back into a string, and
' Deserialize parses a string through an XmlReader. SaveToFile goes through Serialize before
' writing, and LoadFromFile reads the whole file into a string before calling Deserialize. The
' Boolean overloads wrap the throwing ones, turning any exception into False plus an exception
' passed back by reference, and the shorter overloads default the encoding to UTF-8.
Imports System.Xml
Imports System.IO
Imports System.Text
Imports System.Xml.Serialization

Partial Public Class DataGDPR

    ''' <summary>
    ''' Starts a new instance with an empty Údaj list rather than Nothing, so code can add entries
    ''' without creating the list first.
    ''' </summary>
    Public Sub New()
        Údaj = New List(Of Údaj)
    End Sub

    ''' <summary>
    ''' Holds the serializer for this type once it has been built, shared by every instance and by
    ''' the Shared Deserialize.
    ''' </summary>
    Private Shared sSerializer As XmlSerializer
    Private Shared ReadOnly Property Serializer() As XmlSerializer
        Get
            ' The serializer is created on the first read of the property, and later reads return
            ' the same instance.
            If sSerializer Is Nothing Then
                sSerializer = New XmlSerializer(GetType(DataGDPR))
            End If

            Return DataGDPR.sSerializer
        End Get
    End Property

    ''' <summary>
    ''' Returns the XML as a string. The encoding decides how the writer produces bytes and what it
    ''' puts in the XML declaration, and the same encoding is used to decode those bytes back into
    ''' text.
    ''' </summary>
    Public Overridable Function Serialize(encoding As Encoding) As [String]
        Dim sr As StreamReader = Nothing
        Dim ms As MemoryStream = Nothing
        Dim result As [String]
        Try
            ms = New MemoryStream()
            Dim xws As New XmlWriterSettings()
            xws.Encoding = encoding
            Dim w As XmlWriter = XmlWriter.Create(ms, xws)

            Serializer.Serialize(w, Me)
            ' Rewinds the stream so the reader starts from the first byte the serializer wrote,
            ' not from the end.
            ms.Seek(0, SeekOrigin.Begin)
            ' The reader picks the encoding from a byte order mark if there is one and
            ' otherwise decodes with the given encoding. With the default UTF-8 the mark is
            ' written and then stripped here.
            sr = New StreamReader(ms, encoding)
            result = sr.ReadToEnd()
        Finally
            ' The StreamReader is disposed before the MemoryStream it wraps. Each null check
            ' covers a failure that happens before the object is assigned.
            If sr IsNot Nothing Then
                sr.Dispose()
            End If

            If ms IsNot Nothing Then
                ms.Dispose()
            End If
        End Try
        Return result
    End Function

    ''' <summary>
    ''' Uses UTF-8, so the declaration names UTF-8 and the string has no leading byte order mark.
    ''' </summary>
    Public Overridable Function Serialize() As [String]
        Return Serialize(Encoding.UTF8)
    End Function

    ''' <summary>
    ''' Never throws for bad input. On failure obj stays Nothing, the caught exception is returned
    ''' in exception, and the result is False. On success exception is Nothing.
    ''' </summary>
    Public Overloads Shared Function Deserialize(xml As [String], ByRef obj As DataGDPR, ByRef exception As Exception) As Boolean
        exception = Nothing
        obj = Nothing
        Try
            obj = Deserialize(xml)
            Return True
        Catch ex As Exception
            exception = ex
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Same as the overload above, but the failure reason is discarded and only True or False
    ''' reaches the caller.
    ''' </summary>
    Public Overloads Shared Function Deserialize(xml As [String], ByRef obj As DataGDPR) As Boolean
        Dim exception As Exception = Nothing
        Return Deserialize(xml, obj, exception)
    End Function

    Public Overloads Shared Function Deserialize(xml As [String]) As DataGDPR
        Dim sr As StringReader = Nothing
        Dim result As DataGDPR
        Try
            sr = New StringReader(xml)
            ' Any malformed XML, or a root element that does not match DataGDPR, surfaces here as
            ' an exception from the serializer.
            result = DirectCast(DataGDPR.Serializer.Deserialize(XmlReader.Create(sr)), DataGDPR)
        Finally
            If sr IsNot Nothing Then
                sr.Dispose()
            End If
        End Try
        Return result
    End Function

    ''' <summary>
    ''' Reports failure as False with the exception by reference, for example when the directory
    ''' does not exist or the file is locked.
    ''' </summary>
    Public Overridable Function SaveToFile(fileName As [String], encoding As Encoding, ByRef exception As Exception) As Boolean
        exception = Nothing
        Try
            SaveToFile(fileName, encoding)
            Return True
        Catch ex As Exception
            exception = ex
            Return False
        End Try
    End Function

    Public Overridable Function SaveToFile(fileName As [String], ByRef exception As Exception) As Boolean
        Return SaveToFile(fileName, Encoding.UTF8, exception)
    End Function

    Public Overridable Sub SaveToFile(fileName As [String])
        SaveToFile(fileName, Encoding.UTF8)
    End Sub

    ''' <summary>
    ''' The file is always written as UTF-8. The encoding argument only shapes the string from
    ''' Serialize. For example, Encoding.Unicode gives text whose declaration names UTF-16, and that
    ''' text is then stored as UTF-8 bytes.
    ''' </summary>
    Public Overridable Sub SaveToFile(fileName As [String], encoding As Encoding)
        Dim sw As StreamWriter = Nothing
        Try
            Dim xml As [String] = Serialize(encoding)

            ' The False argument makes this overwrite an existing file instead of appending to it.
            sw = New StreamWriter(fileName, False, Encoding.UTF8)
            ' WriteLine adds a line break after the XML, so the file ends with a newline.
            sw.WriteLine(xml)
            sw.Close()
        Finally

            If sw IsNot Nothing Then
                sw.Dispose()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Wraps the throwing LoadFromFile. A missing file, a read error or bad XML all give False,
    ''' with obj left as Nothing.
    ''' </summary>
    Public Overloads Shared Function LoadFromFile(fileName As [String], encoding As Encoding, ByRef obj As DataGDPR, ByRef exception As Exception) As Boolean
        exception = Nothing
        obj = Nothing
        Try
            obj = LoadFromFile(fileName, encoding)
            Return True
        Catch ex As Exception
            exception = ex
            Return False
        End Try
    End Function

    Public Overloads Shared Function LoadFromFile(fileName As [String], ByRef obj As DataGDPR, ByRef exception As Exception) As Boolean
        Return LoadFromFile(fileName, Encoding.UTF8, obj, exception)
    End Function

    ''' <summary>
    ''' Defaults to UTF-8 and drops the exception, so the caller only learns whether loading
    ''' succeeded.
    ''' </summary>
    Public Overloads Shared Function LoadFromFile(fileName As [String], ByRef obj As DataGDPR) As Boolean
        Dim exception As Exception = Nothing
        Return LoadFromFile(fileName, obj, exception)
    End Function

    Public Overloads Shared Function LoadFromFile(fileName As [String]) As DataGDPR
        Return LoadFromFile(fileName, Encoding.UTF8)
    End Function

    ''' <summary>
    ''' Reads with the given encoding, although a byte order mark at the start of the file can
    ''' override it when the reader detects one.
    ''' </summary>
    Public Overloads Shared Function LoadFromFile(fileName As [String], encoding As Encoding) As DataGDPR
        Dim fs As FileStream = Nothing
        Dim sr As StreamReader = Nothing
        Dim result As DataGDPR
        Try
            ' FileMode.Open requires the file to exist. Otherwise the constructor throws before
            ' any reader is created.
            fs = New FileStream(fileName, FileMode.Open, FileAccess.Read)
            sr = New StreamReader(fs, encoding)

            ' The entire file is read into memory before parsing, so it is never parsed while
            ' still streaming from disk.
            Dim xml As [String] = sr.ReadToEnd()

            sr.Close()
            fs.Close()

            ' Parsing happens after both streams are closed, so the file is no longer held open
            ' while the XML is deserialized.
            result = Deserialize(xml)
        Finally

            If fs IsNot Nothing Then
                fs.Dispose()
            End If

            If sr IsNot Nothing Then
                sr.Dispose()
            End If
        End Try
        Return result
    End Function
End Class

Partial Public Class Údaj

    ''' <summary>
    ''' Leaves every member at its default value. XmlSerializer needs a public parameterless
    ''' constructor to create instances while reading.
    ''' </summary>
    Public Sub New()
    End Sub

    ''' <summary>
    ''' This serializer is separate from DataGDPR's and handles a single Údaj as the root element.
    ''' </summary>
    Private Shared sSerializer As XmlSerializer
    Private Shared ReadOnly Property Serializer() As XmlSerializer
        Get
            If sSerializer Is Nothing Then
                sSerializer = New XmlSerializer(GetType(Údaj))
            End If

            Return Údaj.sSerializer
        End Get
    End Property

    ''' <summary>
    ''' Follows the same write-to-memory-then-decode steps as DataGDPR.Serialize, with a Údaj
    ''' element as the root.
    ''' </summary>
    Public Overridable Function Serialize(encoding As Encoding) As [String]
        Dim sr As StreamReader = Nothing
        Dim ms As MemoryStream = Nothing
        Dim result As [String]
        Try
            ms = New MemoryStream()
            Dim xws As New XmlWriterSettings()
            xws.Encoding = encoding
            Dim w As XmlWriter = XmlWriter.Create(ms, xws)

            Serializer.Serialize(w, Me)
            ms.Seek(0, SeekOrigin.Begin)
            sr = New StreamReader(ms, encoding)
            result = sr.ReadToEnd()
        Finally
            If sr IsNot Nothing Then
                sr.Dispose()
            End If

            If ms IsNot Nothing Then
                ms.Dispose()
            End If
        End Try
        Return result
    End Function

    Public Overridable Function Serialize() As [String]
        Return Serialize(Encoding.UTF8)
    End Function

    ''' <summary>
    ''' Follows the same pattern as DataGDPR: success gives True and an object, and failure gives
    ''' False, Nothing and the caught exception.
    ''' </summary>
    Public Overloads Shared Function Deserialize(xml As [String], ByRef obj As Údaj, ByRef exception As Exception) As Boolean
        exception = Nothing
        obj = Nothing
        Try
            obj = Deserialize(xml)
            Return True
        Catch ex As Exception
            exception = ex
            Return False
        End Try
    End Function

    Public Overloads Shared Function Deserialize(xml As [String], ByRef obj As Údaj) As Boolean
        Dim exception As Exception = Nothing
        Return Deserialize(xml, obj, exception)
    End Function

    Public Overloads Shared Function Deserialize(xml As [String]) As Údaj
        Dim sr As StringReader = Nothing
        Dim result As Údaj
        Try
            sr = New StringReader(xml)
            result = DirectCast(Údaj.Serializer.Deserialize(XmlReader.Create(sr)), Údaj)
        Finally
            If sr IsNot Nothing Then
                sr.Dispose()
            End If
        End Try
        Return result
    End Function

    Public Overridable Function SaveToFile(fileName As [String], encoding As Encoding, ByRef exception As Exception) As Boolean
        exception = Nothing
        Try
            SaveToFile(fileName, encoding)
            Return True
        Catch ex As Exception
            exception = ex
            Return False
        End Try
    End Function

    Public Overridable Function SaveToFile(fileName As [String], ByRef exception As Exception) As Boolean
        Return SaveToFile(fileName, Encoding.UTF8, exception)
    End Function

    Public Overridable Sub SaveToFile(fileName As [String])
        SaveToFile(fileName, Encoding.UTF8)
    End Sub

    ''' <summary>
    ''' The encoding only affects the serialized string. The StreamWriter below always stores it as
    ''' UTF-8, and WriteLine adds a trailing line break.
    ''' </summary>
    Public Overridable Sub SaveToFile(fileName As [String], encoding As Encoding)
        Dim sw As StreamWriter = Nothing
        Try
            Dim xml As [String] = Serialize(encoding)
            sw = New StreamWriter(fileName, False, Encoding.UTF8)
            sw.WriteLine(xml)
            sw.Close()
        Finally

            If sw IsNot Nothing Then
                sw.Dispose()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Wraps the throwing overload. On any failure obj is Nothing and the exception is passed back.
    ''' </summary>
    Public Overloads Shared Function LoadFromFile(fileName As [String], encoding As Encoding, ByRef obj As Údaj, ByRef exception As Exception) As Boolean
        exception = Nothing
        obj = Nothing
        Try
            obj = LoadFromFile(fileName, encoding)
            Return True
        Catch ex As Exception
            exception = ex
            Return False
        End Try
    End Function

    Public Overloads Shared Function LoadFromFile(fileName As [String], ByRef obj As Údaj, ByRef exception As Exception) As Boolean
        Return LoadFromFile(fileName, Encoding.UTF8, obj, exception)
    End Function

    Public Overloads Shared Function LoadFromFile(fileName As [String], ByRef obj As Údaj) As Boolean
        Dim exception As Exception = Nothing
        Return LoadFromFile(fileName, obj, exception)
    End Function

    Public Overloads Shared Function LoadFromFile(fileName As [String]) As Údaj
        Return LoadFromFile(fileName, Encoding.UTF8)
    End Function

    ''' <summary>
    ''' Opens an existing file for reading and decodes all of it with the given encoding, unless a
    ''' byte order mark overrides that encoding. The resulting string is then parsed by Deserialize.
    ''' </summary>
    Public Overloads Shared Function LoadFromFile(fileName As [String], encoding As Encoding) As Údaj
        Dim fs As FileStream = Nothing
        Dim sr As StreamReader = Nothing
        Dim result As Údaj
        Try
            fs = New FileStream(fileName, FileMode.Open, FileAccess.Read)
            sr = New StreamReader(fs, encoding)
            Dim xml As [String] = sr.ReadToEnd()
            sr.Close()
            fs.Close()
            result = Deserialize(xml)
        Finally

            If fs IsNot Nothing Then
                fs.Dispose()
            End If

            If sr IsNot Nothing Then
                sr.Dispose()
            End If
        End Try
        Return result
    End Function
End Class
