' Logs the raw SOAP request and response of a web method by appending them to a text file. The
' attribute on the method supplies the file name, which GetInitializer hands to Initialize.
' ChainStream swaps the network stream for a memory buffer that the message stages then read and
' write. After serialization the buffered request is logged and copied out; before deserialization
' the incoming response is copied in, logged and rewound for the reader.
Imports System.IO
Imports System.Web.Services.Protocols

Public Class TraceExtension
Inherits SoapExtension

Private oldStream As Stream
Private newStream As Stream
Private filename As String
Private logFilename As String
Private traceLog As String

Public Overrides Sub Initialize(ByVal initializer As Object)
    filename = CStr(initializer)
End Sub

Public Overrides Sub ProcessMessage(ByVal message As SoapMessage)
    Select Case message.Stage
        Case SoapMessageStage.BeforeSerialize

        ' Here the serializer has filled the buffer, so the request can be logged and forwarded.
        Case SoapMessageStage.AfterSerialize
            WriteOutput(message)
        ' Here the response still sits in the original stream, not yet read by the deserializer.
        Case SoapMessageStage.BeforeDeserialize
            WriteInput(message)
        Case SoapMessageStage.AfterDeserialize

        Case Else
            Throw New Exception("invalid stage")
    End Select
End Sub

''' <summary>
''' The returned name reaches Initialize as its initializer.
''' </summary>
Public Overrides Function GetInitializer(ByVal methodInfo As LogicalMethodInfo, ByVal attribute As SoapExtensionAttribute) As Object
    Return CType(attribute, TraceExtensionAttribute).Filename
End Function

Public Overrides Function GetInitializer(ByVal serviceType As Type) As Object
    Return Nothing
End Function

' Save the Stream representing the SOAP request or SOAP response into 
' a local memory buffer.
Public Overrides Function ChainStream(ByVal stream As Stream) As Stream
    oldStream = stream
    newStream = New MemoryStream()
    Return newStream
End Function

Public Sub WriteOutput(ByVal message As SoapMessage)
    newStream.Position = 0
    Dim fs As New FileStream(filename, FileMode.Append, FileAccess.Write)
    Dim w As New StreamWriter(fs)
    w.WriteLine("-----Request at " & DateTime.Now)
    Dim reader As StreamReader = New StreamReader(newStream)
    Dim line As String = reader.ReadToEnd()
    w.WriteLine(line)
    reader.DiscardBufferedData()
    w.Flush()
    w.Close()
    fs.Close()

    ' Reading left the buffer at its end; rewinding lets Copy send the whole request on to the
    ' real stream.
    newStream.Position = 0
    Copy(newStream, oldStream)
End Sub

Public Sub WriteInput(ByVal message As SoapMessage)
    Copy(oldStream, newStream)

    Dim fs As New FileStream(filename, FileMode.Append, FileAccess.Write)
    Dim w As New StreamWriter(fs)
    w.WriteLine("-----Response at " & DateTime.Now)
    w.Flush()

    newStream.Position = 0
    Dim reader As StreamReader = New StreamReader(newStream)
    Dim line As String = reader.ReadToEnd()
    w.WriteLine(line)
    reader.DiscardBufferedData()

    w.Flush()
    w.Close()
    fs.Close()
    ' Left at the start so the deserializer reads the full buffered response.
    newStream.Position = 0
End Sub

Private Sub Copy(ByVal from As Stream, ByVal [to] As Stream)
    Dim reader As New StreamReader(from)
    Dim writer As New StreamWriter([to])
    ' The text gets a trailing line break; the writer is flushed but not closed, so the target
    ' stream stays open.
    writer.WriteLine(reader.ReadToEnd())
    writer.Flush()
End Sub
End Class

<AttributeUsage(AttributeTargets.Method)> _
Public Class TraceExtensionAttribute
Inherits SoapExtensionAttribute

Private filenameValue As String
Private priorityValue As Integer

Public Overrides ReadOnly Property ExtensionType() As Type
    Get
        Return GetType(TraceExtension)
    End Get
End Property

Public Overrides Property Priority() As Integer
    Get
        Return priorityValue
    End Get
    Set(ByVal value As Integer)
        priorityValue = value
    End Set
End Property

Public Property Filename() As String
    Get
        Return filenameValue
    End Get
    Set(ByVal value As String)
        filenameValue = value
    End Set
End Property
End Class
