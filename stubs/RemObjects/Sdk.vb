' Stand-in for the RemObjects SDK client part (namespace RemObjects.SDK), written for the ZenroTro
' project from the program's callers only. It is NOT the real RemObjects library: the wire format
' (an XML message sent with HTTP POST, see WireFormat) is this project's own and is understood only
' by the head-office server stand-in in stubs/HeadOffice.
Imports System.ComponentModel
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Threading
Imports System.Xml
Imports System.Xml.Linq

Namespace RemObjects.SDK

    Public Enum ParameterDirection
        [In]
        Result
    End Enum

    Public Interface IMessage
        Sub InitializeRequestMessage(aChannel As IClientChannel, aLibraryName As String, aInterfaceName As String, aMessageName As String)
        Sub FinalizeMessage()
        Function ReadAnsiString(aName As String) As String
        Sub Clear()
    End Interface

    Public Interface IClientChannel
        Sub Dispatch(aMessage As IMessage)
        Function AsyncDispatch(aMessage As IMessage, aCallback As AsyncCallback, aUserData As Object) As IAsyncResult
    End Interface

    Public Interface IClientAsyncResult
        Inherits IAsyncResult
        ReadOnly Property Message As IMessage
    End Interface

    Public Interface IRemoteService
        Property Channel As IClientChannel
        Property Message As IMessage
        Property ServiceName As String
    End Interface

    ''' <summary>Placeholder for the serializer the designer assigns; this stand-in serialises in Message.</summary>
    Public Class BinSerializer
        Public Property TypeFactory As Object
    End Class

    ''' <summary>
    ''' A request or answer: library, interface and method names plus named values. The same object
    ''' carries the request out and the answer back (Dispatch replaces its values with the answer's).
    ''' </summary>
    Public MustInherit Class Message
        Inherits Component
        Implements IMessage

        Private ReadOnly _values As New List(Of KeyValuePair(Of String, Object))

        Public Property ContentType As String = "application/octet-stream"
        ''' <summary>
        ''' EnforceMaxMessageSize, MaxMessageSize and MaxDecompressedMessageSize are only stored:
        ''' nothing in this stub checks a message's size against them, whereas the RemObjects SDK
        ''' refuses oversized messages when EnforceMaxMessageSize is set.
        ''' </summary>
        Public Property EnforceMaxMessageSize As Boolean
        Public Property InterfaceName As String
        Public Property MaxDecompressedMessageSize As Long
        Public Property MaxMessageSize As Long
        Public Property MessageName As String
        Public Property LibraryName As String

        Public Sub InitializeRequestMessage(aChannel As IClientChannel, aLibraryName As String, aInterfaceName As String, aMessageName As String) Implements IMessage.InitializeRequestMessage
            _values.Clear()
            LibraryName = aLibraryName
            InterfaceName = aInterfaceName
            MessageName = aMessageName
        End Sub

        ''' <summary>
        ''' The body is empty in this stub because values are serialised only when the channel calls
        ''' WriteToStream during Dispatch; in the RemObjects SDK, FinalizeMessage completes the
        ''' serialised request before it is dispatched.
        ''' </summary>
        Public Sub FinalizeMessage() Implements IMessage.FinalizeMessage
        End Sub

        Public Sub Clear() Implements IMessage.Clear
            _values.Clear()
        End Sub

        ''' <summary>Sets a named value (replacing one of the same name).</summary>
        Public Sub Write(aName As String, aValue As Object)
            For i As Integer = 0 To _values.Count - 1
                If String.Equals(_values(i).Key, aName, StringComparison.OrdinalIgnoreCase) Then
                    _values(i) = New KeyValuePair(Of String, Object)(aName, aValue)
                    Return
                End If
            Next
            _values.Add(New KeyValuePair(Of String, Object)(aName, aValue))
        End Sub

        Public Function Has(aName As String) As Boolean
            Return _values.Exists(Function(p) String.Equals(p.Key, aName, StringComparison.OrdinalIgnoreCase))
        End Function

        ''' <summary>Reads a named value; a missing name raises an exception.</summary>
        Public Function Read(aName As String) As Object
            For Each p In _values
                If String.Equals(p.Key, aName, StringComparison.OrdinalIgnoreCase) Then Return p.Value
            Next
            Throw New InvalidOperationException("Message " & MessageName & " has no value named '" & aName & "'.")
        End Function

        Public Function ReadAnsiString(aName As String) As String Implements IMessage.ReadAnsiString
            Dim v As Object = Read(aName)
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return Nothing
            Return Convert.ToString(v, Globalization.CultureInfo.InvariantCulture)
        End Function

        Public Function ReadInt32(aName As String) As Integer
            Return Convert.ToInt32(Read(aName), Globalization.CultureInfo.InvariantCulture)
        End Function

        Public Function ReadBinary(aName As String) As Types.Binary
            Dim v As Object = Read(aName)
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return Nothing
            Dim b As Types.Binary = TryCast(v, Types.Binary)
            If b Is Nothing Then b = New Types.Binary(CType(v, Byte()))
            b.Position = 0
            Return b
        End Function

        Public Function Values() As IList(Of KeyValuePair(Of String, Object))
            Return _values.AsReadOnly()
        End Function

        ''' <summary>Writes names and values to the stream in this project's XML wire format.</summary>
        Public Sub WriteToStream(aStream As Stream)
            Dim root As New XElement("m", New XAttribute("lib", If(LibraryName, "")), New XAttribute("if", If(InterfaceName, "")), New XAttribute("name", If(MessageName, "")))
            For Each p In _values
                root.Add(WireFormat.ValueToXml(p.Value, p.Key))
            Next
            WireFormat.Save(root, aStream)
        End Sub

        ''' <summary>Replaces names and values with those read from the stream.</summary>
        Public Sub ReadFromStream(aStream As Stream)
            Dim root As XElement = WireFormat.Load(aStream)
            _values.Clear()
            LibraryName = CStr(root.Attribute("lib"))
            InterfaceName = CStr(root.Attribute("if"))
            MessageName = CStr(root.Attribute("name"))
            For Each e In root.Elements("v")
                _values.Add(New KeyValuePair(Of String, Object)(CStr(e.Attribute("n")), WireFormat.XmlToValue(e)))
            Next
        End Sub
    End Class

    Public Class BinMessage
        Inherits Message
        Public Property SerializerInstance As BinSerializer
    End Class

    ''' <summary>Sends each message with HTTP POST to TargetUrl and reads the answer into the same message.</summary>
    Public Class IpHttpClientChannel
        Inherits Component
        Implements IClientChannel

        Public Property TargetUrl As String
        Public Property Timeout As Long = 10000
        Public Property UserName As String
        Public Property Password As String

        Public Sub Dispatch(aMessage As IMessage) Implements IClientChannel.Dispatch
            Dim msg As Message = CType(aMessage, Message)
            Dim body As New MemoryStream()
            msg.WriteToStream(body)
            Dim req As HttpWebRequest = CType(WebRequest.Create(TargetUrl), HttpWebRequest)
            req.Method = "POST"
            req.Proxy = Nothing
            req.KeepAlive = False
            req.ContentType = If(String.IsNullOrEmpty(msg.ContentType), "application/octet-stream", msg.ContentType)
            If Timeout > 0 Then
                req.Timeout = CInt(Math.Min(Timeout, Integer.MaxValue))
                req.ReadWriteTimeout = req.Timeout
            End If
            req.ContentLength = body.Length
            Using rs As Stream = req.GetRequestStream()
                body.WriteTo(rs)
            End Using
            Dim resp As HttpWebResponse
            Try
                resp = CType(req.GetResponse(), HttpWebResponse)
            Catch ex As WebException When ex.Response IsNot Nothing
                Dim text As String
                Using r As New StreamReader(ex.Response.GetResponseStream(), Encoding.UTF8)
                    text = r.ReadToEnd()
                End Using
                ex.Response.Close()
                Throw New Exception("Server error (" & msg.MessageName & "): " & text, ex)
            End Try
            Using resp
                Dim answer As New MemoryStream()
                resp.GetResponseStream().CopyTo(answer)
                answer.Position = 0
                msg.ReadFromStream(answer)
            End Using
        End Sub

        Public Function AsyncDispatch(aMessage As IMessage, aCallback As AsyncCallback, aUserData As Object) As IAsyncResult Implements IClientChannel.AsyncDispatch
            Dim ar As New ClientAsyncResult(aMessage, aUserData)
            ThreadPool.QueueUserWorkItem(
                Sub(state)
                    Try
                        Dispatch(aMessage)
                    Catch ex As Exception
                        ar.Failure = ex
                    End Try
                    ar.Finish()
                    If aCallback IsNot Nothing Then aCallback(ar)
                End Sub)
            Return ar
        End Function

        Private Class ClientAsyncResult
            Implements IClientAsyncResult
            Private ReadOnly _message As IMessage
            Private ReadOnly _state As Object
            Private ReadOnly _done As New ManualResetEvent(False)
            Private _completed As Boolean
            Public Failure As Exception

            Public Sub New(m As IMessage, state As Object)
                _message = m : _state = state
            End Sub
            Public Sub Finish()
                _completed = True : _done.Set()
            End Sub
            Public ReadOnly Property Message As IMessage Implements IClientAsyncResult.Message
                Get
                    _done.WaitOne()
                    If Failure IsNot Nothing Then Throw New Exception(Failure.Message, Failure)
                    Return _message
                End Get
            End Property
            Public ReadOnly Property IsCompleted As Boolean Implements IAsyncResult.IsCompleted
                Get
                    Return _completed
                End Get
            End Property
            Public ReadOnly Property AsyncWaitHandle As WaitHandle Implements IAsyncResult.AsyncWaitHandle
                Get
                    Return _done
                End Get
            End Property
            Public ReadOnly Property AsyncState As Object Implements IAsyncResult.AsyncState
                Get
                    Return _state
                End Get
            End Property
            Public ReadOnly Property CompletedSynchronously As Boolean Implements IAsyncResult.CompletedSynchronously
                Get
                    Return False
                End Get
            End Property
        End Class
    End Class

    Public Class RemoteService
        Inherits Component
        Implements IRemoteService

        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property Channel As IClientChannel Implements IRemoteService.Channel
        Public Property Message As IMessage Implements IRemoteService.Message
        Public Property ServiceName As String Implements IRemoteService.ServiceName
    End Class

    ''' <summary>
    ''' Base of the generated proxies: holds message, channel and interface name.
    ''' </summary>
    Public MustInherit Class ProxyBase
        Private ReadOnly _message As IMessage
        Private ReadOnly _channel As IClientChannel
        Private ReadOnly _overrideName As String

        Protected Sub New(aMessage As IMessage, aClientChannel As IClientChannel, aOverrideInterfaceName As String)
            _message = aMessage : _channel = aClientChannel : _overrideName = aOverrideInterfaceName
        End Sub
        Protected Sub New(aRemoteService As IRemoteService, aOverrideInterfaceName As String)
            Me.New(aRemoteService.Message, aRemoteService.Channel, If(String.IsNullOrEmpty(aOverrideInterfaceName), aRemoteService.ServiceName, aOverrideInterfaceName))
        End Sub

        Protected Overridable Function __GetInterfaceName() As String
            Return "DataAbstractService"
        End Function

        Protected Overridable Function __GetActiveInterfaceName() As String
            If String.IsNullOrEmpty(_overrideName) Then Return __GetInterfaceName()
            Return _overrideName
        End Function

        Protected Overridable Function __GetMessage() As IMessage
            Return _message
        End Function

        Protected Overridable ReadOnly Property __ClientChannel As IClientChannel
            Get
                Return _channel
            End Get
        End Property
    End Class

    ''' <summary>
    ''' This project's wire format: one XML document per message; each value is an element
    ''' &lt;v t="type"&gt; that keeps its .NET type (String, Int32, Decimal, Double, Boolean, DateTime,
    ''' DBNull, byte arrays, Binary, arrays, named lists, where-expressions). Tables travel inside a
    ''' Binary as &lt;tables&gt; (column names and types, then rows of values).
    ''' </summary>
    Public NotInheritable Class WireFormat
        Private Shared ReadOnly Inv As Globalization.CultureInfo = Globalization.CultureInfo.InvariantCulture

        Public Shared Sub Save(root As XElement, aStream As Stream)
            Dim st As New XmlWriterSettings With {.Encoding = New UTF8Encoding(False), .NewLineHandling = NewLineHandling.Entitize, .Indent = False}
            Using w As XmlWriter = XmlWriter.Create(aStream, st)
                root.WriteTo(w)
            End Using
        End Sub

        Public Shared Function Load(aStream As Stream) As XElement
            Using r As XmlReader = XmlReader.Create(aStream, New XmlReaderSettings With {.CloseInput = False})
                Return XElement.Load(r, LoadOptions.PreserveWhitespace)
            End Using
        End Function

        Private Shared Function IsXmlSafe(s As String) As Boolean
            For Each c As Char In s
                If c < ChrW(32) AndAlso c <> ChrW(9) AndAlso c <> ChrW(10) AndAlso c <> ChrW(13) Then Return False
                If c >= ChrW(&HD800) AndAlso c <= ChrW(&HDFFF) Then Return False
                If c = ChrW(&HFFFE) OrElse c = ChrW(&HFFFF) Then Return False
            Next
            Return True
        End Function

        Public Shared Function ValueToXml(value As Object, Optional name As String = Nothing) As XElement
            Dim e As New XElement("v")
            If name IsNot Nothing Then e.Add(New XAttribute("n", name))
            Dim t As String
            If value Is Nothing OrElse TypeOf value Is DBNull Then
                t = "null"
            ElseIf TypeOf value Is String Then
                Dim s As String = CStr(value)
                If IsXmlSafe(s) Then
                    t = "s" : e.Add(New XText(s))
                Else
                    t = "s64" : e.Add(Convert.ToBase64String(Encoding.UTF8.GetBytes(s)))
                End If
            ElseIf TypeOf value Is Integer Then
                t = "i" : e.Add(XmlConvert.ToString(CInt(value)))
            ElseIf TypeOf value Is Long Then
                t = "l" : e.Add(XmlConvert.ToString(CLng(value)))
            ElseIf TypeOf value Is Short Then
                t = "h" : e.Add(XmlConvert.ToString(CShort(value)))
            ElseIf TypeOf value Is Byte Then
                t = "u8" : e.Add(XmlConvert.ToString(CByte(value)))
            ElseIf TypeOf value Is Decimal Then
                t = "m" : e.Add(XmlConvert.ToString(CDec(value)))
            ElseIf TypeOf value Is Double Then
                t = "d" : e.Add(XmlConvert.ToString(CDbl(value)))
            ElseIf TypeOf value Is Single Then
                t = "f" : e.Add(XmlConvert.ToString(CSng(value)))
            ElseIf TypeOf value Is Boolean Then
                t = "b" : e.Add(XmlConvert.ToString(CBool(value)))
            ElseIf TypeOf value Is DateTime Then
                t = "dt" : e.Add(XmlConvert.ToString(CDate(value), XmlDateTimeSerializationMode.RoundtripKind))
            ElseIf TypeOf value Is Guid Then
                t = "g" : e.Add(value.ToString())
            ElseIf TypeOf value Is Byte() Then
                t = "bytes" : e.Add(Convert.ToBase64String(CType(value, Byte())))
            ElseIf TypeOf value Is Types.Binary Then
                t = "bin" : e.Add(Convert.ToBase64String(CType(value, Types.Binary).ToArray()))
            ElseIf TypeOf value Is DataAbstract.Expressions.WhereExpression Then
                t = "where" : e.Add(CType(value, DataAbstract.Expressions.WhereExpression).ToXml())
            ElseIf TypeOf value Is IEnumerable(Of KeyValuePair(Of String, Object)) Then
                t = "named"
                For Each p In CType(value, IEnumerable(Of KeyValuePair(Of String, Object)))
                    e.Add(ValueToXml(p.Value, p.Key))
                Next
            ElseIf TypeOf value Is Array Then
                t = "arr"
                For Each item In CType(value, Array)
                    e.Add(ValueToXml(item))
                Next
            Else
                t = "s" : e.Add(Convert.ToString(value, Inv))
            End If
            e.Add(New XAttribute("t", t))
            Return e
        End Function

        Public Shared Function XmlToValue(e As XElement) As Object
            Dim s As String = e.Value
            Select Case CStr(e.Attribute("t"))
                Case "null" : Return DBNull.Value
                Case "s" : Return s
                Case "s64" : Return Encoding.UTF8.GetString(Convert.FromBase64String(s))
                Case "i" : Return XmlConvert.ToInt32(s)
                Case "l" : Return XmlConvert.ToInt64(s)
                Case "h" : Return XmlConvert.ToInt16(s)
                Case "u8" : Return XmlConvert.ToByte(s)
                Case "m" : Return XmlConvert.ToDecimal(s)
                Case "d" : Return XmlConvert.ToDouble(s)
                Case "f" : Return XmlConvert.ToSingle(s)
                Case "b" : Return XmlConvert.ToBoolean(s)
                Case "dt" : Return XmlConvert.ToDateTime(s, XmlDateTimeSerializationMode.RoundtripKind)
                Case "g" : Return New Guid(s)
                Case "bytes" : Return Convert.FromBase64String(s)
                Case "bin" : Return New Types.Binary(Convert.FromBase64String(s))
                Case "where" : Return DataAbstract.Expressions.WhereExpression.FromXml(e.Elements().First())
                Case "named"
                    Dim list As New List(Of KeyValuePair(Of String, Object))
                    For Each c In e.Elements("v")
                        list.Add(New KeyValuePair(Of String, Object)(CStr(c.Attribute("n")), XmlToValue(c)))
                    Next
                    Return list
                Case "arr"
                    Return e.Elements("v").Select(Function(c) XmlToValue(c)).ToArray()
                Case Else
                    Throw New FormatException("Unknown value type '" & CStr(e.Attribute("t")) & "'.")
            End Select
        End Function

        ''' <summary>Encodes tables (columns with types, rows with typed values) as UTF-8 XML bytes.</summary>
        Public Shared Function TablesToBytes(tables As IEnumerable(Of System.Data.DataTable)) As Byte()
            Dim root As New XElement("tables")
            For Each dt In tables
                Dim te As New XElement("table", New XAttribute("name", If(dt.TableName, "")))
                For Each c As System.Data.DataColumn In dt.Columns
                    te.Add(New XElement("col", New XAttribute("n", c.ColumnName), New XAttribute("t", c.DataType.FullName)))
                Next
                For Each r As System.Data.DataRow In dt.Rows
                    If r.RowState = System.Data.DataRowState.Deleted Then Continue For
                    Dim re As New XElement("r")
                    For Each v In r.ItemArray
                        re.Add(ValueToXml(v))
                    Next
                    te.Add(re)
                Next
                root.Add(te)
            Next
            Dim ms As New MemoryStream()
            Save(root, ms)
            Return ms.ToArray()
        End Function

        ''' <summary>Decodes what TablesToBytes wrote into untyped DataTables with the sent column types.</summary>
        Public Shared Function TablesFromStream(aStream As Stream) As List(Of System.Data.DataTable)
            Dim result As New List(Of System.Data.DataTable)
            Dim root As XElement = Load(aStream)
            For Each te In root.Elements("table")
                Dim dt As New System.Data.DataTable(CStr(te.Attribute("name")))
                For Each ce In te.Elements("col")
                    Dim ty As Type = Type.GetType(CStr(ce.Attribute("t")), False)
                    Dim col As New System.Data.DataColumn(CStr(ce.Attribute("n")), If(ty, GetType(String)))
                    If col.DataType Is GetType(DateTime) Then col.DateTimeMode = System.Data.DataSetDateTime.Unspecified
                    dt.Columns.Add(col)
                Next
                dt.BeginLoadData()
                For Each re In te.Elements("r")
                    Dim vals = re.Elements("v").Select(Function(c) XmlToValue(c)).ToArray()
                    For i As Integer = 0 To vals.Length - 1
                        vals(i) = ConvertTo(vals(i), dt.Columns(i).DataType)
                    Next
                    dt.Rows.Add(vals)
                Next
                dt.EndLoadData()
                dt.AcceptChanges()
                result.Add(dt)
            Next
            Return result
        End Function

        ''' <summary>Converts a value to a column type (DBNull stays DBNull).</summary>
        Public Shared Function ConvertTo(value As Object, target As Type) As Object
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return DBNull.Value
            If target.IsInstanceOfType(value) OrElse target Is GetType(Object) Then Return value
            If target Is GetType(String) Then
                If TypeOf value Is DateTime Then Return CDate(value).ToString("yyyy-MM-dd HH:mm:ss.fff", Inv)
                Return Convert.ToString(value, Inv)
            End If
            If target Is GetType(Boolean) AndAlso TypeOf value Is String Then
                Select Case CStr(value).Trim().ToUpperInvariant()
                    Case "1", "Y", "YES", "T", "TRUE" : Return True
                    Case "0", "N", "NO", "F", "FALSE", "" : Return False
                End Select
            End If
            If target Is GetType(Guid) Then Return New Guid(value.ToString())
            If target Is GetType(Byte()) AndAlso TypeOf value Is Types.Binary Then Return CType(value, Types.Binary).ToArray()
            If TypeOf value Is String AndAlso CStr(value).Trim() = "" AndAlso target.IsValueType Then Return DBNull.Value
            Return Convert.ChangeType(value, target, Inv)
        End Function
    End Class

End Namespace

Namespace RemObjects.SDK.Types

    ''' <summary>Binary data carried in a message; a MemoryStream so it can be read as a stream.</summary>
    Public Class Binary
        Inherits MemoryStream
        Public Sub New()
        End Sub
        Public Sub New(aBytes As Byte())
            MyBase.New()
            Write(aBytes, 0, aBytes.Length)
            Position = 0
        End Sub
    End Class

End Namespace
