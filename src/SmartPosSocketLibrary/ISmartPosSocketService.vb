' Client-side RemObjects SDK proxies for a remote service called SmartPosSocketService, which
' offers three calls that take no arguments and each return a string. ISmartPosSocketService and
' its proxy make blocking calls. The _Async interface and its proxy split each call into a Begin
' that sends the request and an End that reads the reply. Every call builds a request naming the
' SmartPosSocketLibrary library, the active interface name and the method, finalizes it and sends
' it over the client channel, then reads the string field Result and clears the message.
' CoSmartPosSocketService hands out only the blocking proxy.
Imports RemObjects.SDK
Imports RemObjects.DataAbstract.Server

Namespace SmartPosSocketLibrary

''' <summary>
''' Contract for the blocking calls; through Inherits it also includes every member of
''' IDataAbstractService.
''' </summary>
Public Interface ISmartPosSocketService 
	Inherits IDataAbstractService

  Function ServerSocketVersion() As String

  Function ClientSocketCompatibleVersion() As String

  Function LicenseType() As String

End Interface

Public Class CoSmartPosSocketService

	''' <summary>
	''' Both overloads return a new SmartPosSocketService_Proxy typed as the interface; callers who
	''' want the Begin/End form must construct SmartPosSocketService_AsyncProxy themselves.
	''' </summary>
	Public Shared Function Create(aMessage as IMessage, aClientChannel as IClientChannel) As ISmartPosSocketService
		Return New SmartPosSocketService_Proxy(aMessage, aClientChannel)
	End Function

  Public Shared Function Create(aRemoteService as IRemoteService) As ISmartPosSocketService
		Return New SmartPosSocketService_Proxy(aRemoteService)
	End Function
	
End Class

''' <summary>
''' Each Begin method pairs with the End method of the same name, which must be given the
''' IAsyncResult that Begin returned.
''' </summary>
Public interface ISmartPosSocketService_Async 
	Inherits IDataAbstractService_Async

  Function BeginServerSocketVersion(__Callback as AsyncCallback, __UserData as Object) As IAsyncResult

	Function EndServerSocketVersion(__AsyncResult as IAsyncResult) As String

  Function BeginClientSocketCompatibleVersion(__Callback as AsyncCallback, __UserData as Object) As IAsyncResult

	Function EndClientSocketCompatibleVersion(__AsyncResult as IAsyncResult) As String

  Function BeginLicenseType(__Callback as AsyncCallback, __UserData as Object) As IAsyncResult

	Function EndLicenseType(__AsyncResult as IAsyncResult) As String

End Interface

''' <summary>
''' Each method runs the whole round trip inside one call: build, finalize, dispatch, read and
''' clear.
''' </summary>
Public Class SmartPosSocketService_Proxy
	Inherits DataAbstractService_Proxy
	Implements ISmartPosSocketService

	Public Sub New(aMessage As RemObjects.SDK.IMessage, aClientChannel As RemObjects.SDK.IClientChannel)
		MyBase.New(aMessage, aClientChannel)
	End Sub

	Public Sub New(aMessage As RemObjects.SDK.IMessage, aClientChannel As RemObjects.SDK.IClientChannel, aOverrideInterfaceName as String)
		MyBase.New(aMessage, aClientChannel, aOverrideInterfaceName)
	End Sub

	Public Sub New(aRemoteService As RemObjects.SDK.IRemoteService)
		MyBase.New(aRemoteService)
	End Sub

	Public Sub New(aRemoteService As RemObjects.SDK.IRemoteService, aOverrideInterfaceName as String)
		MyBase.New(aRemoteService, aOverrideInterfaceName)
	End Sub

	''' <summary>
	''' Interface name reported to the base class; the constructors that take aOverrideInterfaceName
	''' pass that name on to the base class instead.
	''' </summary>
	Protected Overrides Function __GetInterfaceName() As string
		Return "SmartPosSocketService"
	End Function

	Public Overridable Function ServerSocketVersion() As String Implements ISmartPosSocketService.ServerSocketVersion
		Dim __Message As IMessage = __GetMessage()
		' The operation is chosen by this string, not by the VB method name, so renaming the
		' method leaves the request unchanged.
		__Message.InitializeRequestMessage(__ClientChannel, "SmartPosSocketLibrary", __GetActiveInterfaceName(), "ServerSocketVersion")
		__Message.FinalizeMessage()
		' Dispatch returns only after the reply is in, and the same message object then holds the
		' response that is read next.
		__ClientChannel.Dispatch(__Message)
		Dim __Result AS String
		' The field name Result and the ANSI string encoding must match how the server writes the
		' reply, and the value is taken before Clear empties the message.
		__Result = __Message.ReadAnsiString("Result")
    __Message.Clear()
		Return __Result
	End Function

	Public Overridable Function ClientSocketCompatibleVersion() As String Implements ISmartPosSocketService.ClientSocketCompatibleVersion
		Dim __Message As IMessage = __GetMessage()
		__Message.InitializeRequestMessage(__ClientChannel, "SmartPosSocketLibrary", __GetActiveInterfaceName(), "ClientSocketCompatibleVersion")
		__Message.FinalizeMessage()
		__ClientChannel.Dispatch(__Message)
		Dim __Result AS String
		__Result = __Message.ReadAnsiString("Result")
    __Message.Clear()
		Return __Result
	End Function

	Public Overridable Function LicenseType() As String Implements ISmartPosSocketService.LicenseType
		Dim __Message As IMessage = __GetMessage()
		__Message.InitializeRequestMessage(__ClientChannel, "SmartPosSocketLibrary", __GetActiveInterfaceName(), "LicenseType")
		__Message.FinalizeMessage()
		__ClientChannel.Dispatch(__Message)
		Dim __Result AS String
		__Result = __Message.ReadAnsiString("Result")
    __Message.Clear()
		Return __Result
	End Function


End Class

''' <summary>
''' Uses the same four constructor forms and interface name as SmartPosSocketService_Proxy, but
''' splits each call into a Begin that dispatches asynchronously and an End that decodes the reply.
''' </summary>
Public Class SmartPosSocketService_AsyncProxy
	Inherits DataAbstractService_AsyncProxy
	Implements ISmartPosSocketService_Async

	Public Sub New(aMessage As RemObjects.SDK.IMessage, aClientChannel As RemObjects.SDK.IClientChannel)
		MyBase.New(aMessage, aClientChannel)
	End Sub

	Public Sub New(aMessage As RemObjects.SDK.IMessage, aClientChannel As RemObjects.SDK.IClientChannel, aOverrideInterfaceName as String)
		MyBase.New(aMessage, aClientChannel, aOverrideInterfaceName)
	End Sub

	Public Sub New(aRemoteService As RemObjects.SDK.IRemoteService)
		MyBase.New(aRemoteService)
	End Sub

	Public Sub New(aRemoteService As RemObjects.SDK.IRemoteService, aOverrideInterfaceName as String)
		MyBase.New(aRemoteService, aOverrideInterfaceName)
	End Sub

	Protected Overrides Function __GetInterfaceName() As string
		Return "SmartPosSocketService"
	End Function

	''' <summary>
	''' Returns as soon as the request is handed to AsyncDispatch, together with the callback and
	''' user data unchanged.
	''' </summary>
	Public Overridable Function BeginServerSocketVersion(__Callback As System.AsyncCallback, __UserData As Object) As System.IAsyncResult Implements ISmartPosSocketService_Async.BeginServerSocketVersion
		Dim __Message As IMessage = __GetMessage()
		__Message.InitializeRequestMessage(__ClientChannel, "SmartPosSocketLibrary", __GetActiveInterfaceName(), "ServerSocketVersion")
		__Message.FinalizeMessage()
		Return __ClientChannel.AsyncDispatch(__Message, __Callback, __UserData)
	End Function

	Public Overridable Function EndServerSocketVersion(__AsyncResult As System.IAsyncResult) As String Implements ISmartPosSocketService_Async.EndServerSocketVersion
		' The reply message is taken from the result object, so an IAsyncResult that does not
		' implement IClientAsyncResult fails this cast with InvalidCastException.
		Dim __Message AS IMessage = CType(__AsyncResult, IClientAsyncResult).Message
		Dim __Result AS String
		__Result = __Message.ReadAnsiString("Result")
    __Message.Clear()
		Return __Result
	End Function

	Public Overridable Function BeginClientSocketCompatibleVersion(__Callback As System.AsyncCallback, __UserData As Object) As System.IAsyncResult Implements ISmartPosSocketService_Async.BeginClientSocketCompatibleVersion
		Dim __Message As IMessage = __GetMessage()
		__Message.InitializeRequestMessage(__ClientChannel, "SmartPosSocketLibrary", __GetActiveInterfaceName(), "ClientSocketCompatibleVersion")
		__Message.FinalizeMessage()
		Return __ClientChannel.AsyncDispatch(__Message, __Callback, __UserData)
	End Function

	Public Overridable Function EndClientSocketCompatibleVersion(__AsyncResult As System.IAsyncResult) As String Implements ISmartPosSocketService_Async.EndClientSocketCompatibleVersion
		Dim __Message AS IMessage = CType(__AsyncResult, IClientAsyncResult).Message
		Dim __Result AS String
		__Result = __Message.ReadAnsiString("Result")
    __Message.Clear()
		Return __Result
	End Function

	Public Overridable Function BeginLicenseType(__Callback As System.AsyncCallback, __UserData As Object) As System.IAsyncResult Implements ISmartPosSocketService_Async.BeginLicenseType
		Dim __Message As IMessage = __GetMessage()
		__Message.InitializeRequestMessage(__ClientChannel, "SmartPosSocketLibrary", __GetActiveInterfaceName(), "LicenseType")
		__Message.FinalizeMessage()
		Return __ClientChannel.AsyncDispatch(__Message, __Callback, __UserData)
	End Function

	''' <summary>
	''' Reads the reply the same way as the other End methods: the ANSI string Result, then Clear on
	''' the message.
	''' </summary>
	Public Overridable Function EndLicenseType(__AsyncResult As System.IAsyncResult) As String Implements ISmartPosSocketService_Async.EndLicenseType
		Dim __Message AS IMessage = CType(__AsyncResult, IClientAsyncResult).Message
		Dim __Result AS String
		__Result = __Message.ReadAnsiString("Result")
    __Message.Clear()
		Return __Result
	End Function

End Class


End Namespace
