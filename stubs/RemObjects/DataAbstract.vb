' Stand-in for the Data Abstract client components (RemObjects.DataAbstract and .Server), written
' for the ZenroTro project from the program's callers only; NOT the real RemObjects library.
' RemoteDataAdapter.Fill calls the server's GetData, RemoteCommand.Execute its ExecuteCommand, and
' the proxies' SQLGetData / SQLExecuteCommand are remote calls, all in this project's wire format.
Imports System.ComponentModel
Imports System.Data
Imports System.IO
Imports RemObjects.SDK

Namespace RemObjects.DataAbstract

    Public Class RequestParameter
        Public Property Name As String
        Public Property TypeName As String
        Public Property Direction As RemObjects.SDK.ParameterDirection
    End Class

    Public Class RequestParameterCollection
        Inherits ObjectModel.Collection(Of RequestParameter)

        Public Overloads Sub Add(aName As String, aTypeName As String, aDirection As RemObjects.SDK.ParameterDirection)
            Add(New RequestParameter With {.Name = aName, .TypeName = aTypeName, .Direction = aDirection})
        End Sub
    End Class

    ''' <summary>Names of the remote method and of the values a request sends and reads.</summary>
    Public Class DataRequestCall
        Public Property MethodName As String
        Public ReadOnly Property Parameters As New RequestParameterCollection()
        Public Property OutgoingTableNamesParameter As String
        Public Property OutgoingDeltaParameter As String
        Public Property OutgoingCommandNameParameter As String
        Public Property OutgoingParametersParameter As String
        Public Property IncomingDataParameter As String
        Public Property IncomingDeltaParameter As String
        Public Property IncomingSchemaParameter As String
        Public Property IncomingAffectedRowsParameter As String
        Public Property IncomingParametersParameter As String

        ''' <summary>Nothing to prepare in this stand-in; the request is built by each call.</summary>
        Public Sub SetupDefaultRequest()
        End Sub
    End Class

    Public MustInherit Class DataStreamer
        Inherits Component
        Public Property SendReducedDelta As Boolean

        ''' <summary>Loads the table of that name (else the first) from a Binary answer into aDestination.</summary>
        Public Sub ReadDataTable(aSource As Stream, aTableName As String, aDestination As DataTable, aApplySchema As Boolean, aReadRows As Boolean)
            If aSource.CanSeek Then aSource.Position = 0
            Dim tables = WireFormat.TablesFromStream(aSource)
            If tables.Count = 0 Then Return
            Dim src As DataTable = tables.Find(Function(t) String.Equals(t.TableName, aTableName, StringComparison.OrdinalIgnoreCase))
            If src Is Nothing Then src = tables(0)
            Merge(src, aDestination, aApplySchema, aReadRows)
        End Sub

        ''' <summary>
        ''' Adds columns aDestination lacks (when applySchema) and loads the rows the way a plain
        ''' DataAdapter.Fill does: by primary key when the table has one, else appended.
        ''' </summary>
        Friend Shared Sub Merge(src As DataTable, dest As DataTable, applySchema As Boolean, readRows As Boolean)
            If applySchema Then
                For Each c As DataColumn In src.Columns
                    If Not dest.Columns.Contains(c.ColumnName) Then dest.Columns.Add(c.ColumnName, c.DataType)
                Next
            End If
            If Not readRows Then Return
            Dim map(src.Columns.Count - 1) As Integer
            For i As Integer = 0 To src.Columns.Count - 1
                map(i) = dest.Columns.IndexOf(src.Columns(i).ColumnName)
            Next
            dest.BeginLoadData()
            Try
                For Each r As DataRow In src.Rows
                    Dim vals(dest.Columns.Count - 1) As Object
                    For i As Integer = 0 To src.Columns.Count - 1
                        If map(i) < 0 Then Continue For
                        Dim col As DataColumn = dest.Columns(map(i))
                        Dim v As Object = WireFormat.ConvertTo(r(i), col.DataType)
                        If TypeOf v Is DBNull AndAlso Not col.AllowDBNull Then col.AllowDBNull = True
                        vals(map(i)) = v
                    Next
                    For i As Integer = 0 To vals.Length - 1
                        If vals(i) Is Nothing AndAlso Not dest.Columns(i).AllowDBNull AndAlso TypeOf dest.Columns(i).DefaultValue Is DBNull AndAlso Not dest.Columns(i).AutoIncrement Then dest.Columns(i).AllowDBNull = True
                    Next
                    dest.LoadDataRow(vals, True)
                Next
            Finally
                dest.EndLoadData()
            End Try
        End Sub
    End Class

    ''' <summary>
    ''' Adds no behaviour to DataStreamer in this stub, so it reads the XML tables written by
    ''' WireFormat; the Data Abstract Bin2DataStreamer reads and writes its own binary stream format
    ''' instead.
    ''' </summary>
    Public Class Bin2DataStreamer
        Inherits DataStreamer
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
    End Class

    Friend Module CallHelper
        ''' <summary>Starts a request on the service's message, named after its ServiceName.</summary>
        Function Begin(svc As RemoteService, methodName As String) As Message
            If svc Is Nothing OrElse svc.Message Is Nothing OrElse svc.Channel Is Nothing Then
                Throw New InvalidOperationException("RemoteService, its Message and Channel must be set.")
            End If
            Dim msg As Message = CType(svc.Message, Message)
            Dim iface As String = If(String.IsNullOrEmpty(svc.ServiceName), msg.InterfaceName, svc.ServiceName)
            msg.InitializeRequestMessage(svc.Channel, "DataAbstract4", iface, methodName)
            Return msg
        End Function

        Function Pick(name As String, fallback As String) As String
            Return If(String.IsNullOrEmpty(name), fallback, name)
        End Function
    End Module

    Public Class RemoteDataAdapter
        Inherits Component
        Implements ISupportInitialize

        ''' <summary>The designer brackets its settings with BeginInit / EndInit; nothing to do here.</summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property RemoteService As RemoteService
        Public Property DataStreamer As DataStreamer
        Public Property ScriptProvider As Object
        Public ReadOnly Property DataRequestCall As New DataRequestCall With {.MethodName = "GetData"}
        Public ReadOnly Property DataUpdateCall As New DataRequestCall With {.MethodName = "UpdateData"}
        Public ReadOnly Property SchemaCall As New DataRequestCall With {.MethodName = "GetSchema"}

        Public Sub Fill(aDataSet As DataSet, aTableName As String)
            Fill(aDataSet, New String() {aTableName})
        End Sub

        ''' <summary>
        ''' Asks GetData for each table (with the where-expression at the same index, if any) and
        ''' loads the rows into the DataSet's table of that name (created when missing).
        ''' </summary>
        Public Sub Fill(aDataSet As DataSet, aTableNames As String(), ParamArray aWhere As Expressions.WhereExpression())
            Dim msg As Message = CallHelper.Begin(RemoteService, Pick(DataRequestCall.MethodName, "GetData"))
            Dim wheres(aTableNames.Length - 1) As Object
            For i As Integer = 0 To aTableNames.Length - 1
                If aWhere IsNot Nothing AndAlso i < aWhere.Length AndAlso aWhere(i) IsNot Nothing Then wheres(i) = aWhere(i) Else wheres(i) = DBNull.Value
            Next
            msg.Write(Pick(DataRequestCall.OutgoingTableNamesParameter, "aTableNameArray"), aTableNames)
            msg.Write("aTableRequestInfoArray", wheres)
            msg.FinalizeMessage()
            RemoteService.Channel.Dispatch(msg)
            Dim data As Types.Binary = msg.ReadBinary(Pick(DataRequestCall.IncomingDataParameter, "Result"))
            msg.Clear()
            Dim tables = WireFormat.TablesFromStream(data)
            For Each name In aTableNames
                Dim src As DataTable = tables.Find(Function(t) String.Equals(t.TableName, name, StringComparison.OrdinalIgnoreCase))
                If src Is Nothing Then Continue For
                Dim dest As DataTable = If(aDataSet.Tables.Contains(name), aDataSet.Tables(name), Nothing)
                If dest Is Nothing Then
                    dest = New DataTable(name)
                    aDataSet.Tables.Add(dest)
                End If
                RemObjects.DataAbstract.DataStreamer.Merge(src, dest, True, True)
            Next
        End Sub
    End Class

    Public Class RemoteCommand
        Inherits Component

        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property RemoteService As RemoteService
        Public ReadOnly Property ExecuteCall As New DataRequestCall With {.MethodName = "ExecuteCommand"}

        Public Function Execute(aCommandName As String) As Integer
            Return Execute(aCommandName, New String() {}, New Object() {})
        End Function

        ''' <summary>Sends the command name and named parameters; returns the rows affected.</summary>
        Public Function Execute(aCommandName As String, aParameterNames As String(), aParameterValues As Object()) As Integer
            Dim msg As Message = CallHelper.Begin(RemoteService, Pick(ExecuteCall.MethodName, "ExecuteCommand"))
            Dim nameParam As String = Pick(ExecuteCall.OutgoingCommandNameParameter, "aCommandName")
            Dim paramsParam As String = Pick(ExecuteCall.OutgoingParametersParameter, "aParameterArray")
            msg.Write(nameParam, aCommandName)
            If Not String.Equals(paramsParam, nameParam, StringComparison.OrdinalIgnoreCase) Then
                Dim list As New List(Of KeyValuePair(Of String, Object))
                If aParameterNames IsNot Nothing Then
                    For i As Integer = 0 To aParameterNames.Length - 1
                        Dim v As Object = If(aParameterValues IsNot Nothing AndAlso i < aParameterValues.Length, aParameterValues(i), Nothing)
                        list.Add(New KeyValuePair(Of String, Object)(aParameterNames(i), v))
                    Next
                End If
                msg.Write(paramsParam, list)
            End If
            msg.FinalizeMessage()
            RemoteService.Channel.Dispatch(msg)
            Dim result As Integer = msg.ReadInt32(Pick(ExecuteCall.IncomingAffectedRowsParameter, "Result"))
            msg.Clear()
            Return result
        End Function
    End Class

End Namespace

Namespace RemObjects.DataAbstract.Server

    Public Interface IDataAbstractService
        Function SQLGetData(aSQLText As String, aIncludeSchema As Boolean, aMaxRecords As Integer) As Types.Binary
        Function SQLExecuteCommand(aSQLText As String) As Integer
    End Interface

    Public Interface IDataAbstractService_Async
    End Interface

    Public Class DataAbstractService_Proxy
        Inherits ProxyBase
        Implements IDataAbstractService

        Public Sub New(aMessage As IMessage, aClientChannel As IClientChannel)
            MyBase.New(aMessage, aClientChannel, Nothing)
        End Sub
        Public Sub New(aMessage As IMessage, aClientChannel As IClientChannel, aOverrideInterfaceName As String)
            MyBase.New(aMessage, aClientChannel, aOverrideInterfaceName)
        End Sub
        Public Sub New(aRemoteService As IRemoteService)
            MyBase.New(aRemoteService, Nothing)
        End Sub
        Public Sub New(aRemoteService As IRemoteService, aOverrideInterfaceName As String)
            MyBase.New(aRemoteService, aOverrideInterfaceName)
        End Sub

        Public Overridable Function SQLGetData(aSQLText As String, aIncludeSchema As Boolean, aMaxRecords As Integer) As Types.Binary Implements IDataAbstractService.SQLGetData
            Dim msg As Message = CType(__GetMessage(), Message)
            msg.InitializeRequestMessage(__ClientChannel, "DataAbstract4", __GetActiveInterfaceName(), "SQLGetData")
            msg.Write("aSQLText", aSQLText)
            msg.Write("aIncludeSchema", aIncludeSchema)
            msg.Write("aMaxRecords", aMaxRecords)
            msg.FinalizeMessage()
            __ClientChannel.Dispatch(msg)
            Dim result As Types.Binary = msg.ReadBinary("Result")
            msg.Clear()
            Return result
        End Function

        Public Overridable Function SQLExecuteCommand(aSQLText As String) As Integer Implements IDataAbstractService.SQLExecuteCommand
            Dim msg As Message = CType(__GetMessage(), Message)
            msg.InitializeRequestMessage(__ClientChannel, "DataAbstract4", __GetActiveInterfaceName(), "SQLExecuteCommand")
            msg.Write("aSQLText", aSQLText)
            msg.FinalizeMessage()
            __ClientChannel.Dispatch(msg)
            Dim result As Integer = msg.ReadInt32("Result")
            msg.Clear()
            Return result
        End Function
    End Class

    Public Class DataAbstractService_AsyncProxy
        Inherits ProxyBase
        Implements IDataAbstractService_Async

        Public Sub New(aMessage As IMessage, aClientChannel As IClientChannel)
            MyBase.New(aMessage, aClientChannel, Nothing)
        End Sub
        Public Sub New(aMessage As IMessage, aClientChannel As IClientChannel, aOverrideInterfaceName As String)
            MyBase.New(aMessage, aClientChannel, aOverrideInterfaceName)
        End Sub
        Public Sub New(aRemoteService As IRemoteService)
            MyBase.New(aRemoteService, Nothing)
        End Sub
        Public Sub New(aRemoteService As IRemoteService, aOverrideInterfaceName As String)
            MyBase.New(aRemoteService, aOverrideInterfaceName)
        End Sub
    End Class

End Namespace
