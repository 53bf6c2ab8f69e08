
' Sends the operations of the OPENcontrolPortType service contract through the WCF ClientBase
' proxy that this partial class extends. An operation has up to four members: a function bound by
' its Implements clause that passes a request message unchanged to MyBase.Channel, a public
' wrapper that puts one payload object into that request type and calls back through the
' interface, and a Task-returning form of each. For the wrappers, control runs from wrapper to
' interface cast to implementing function to channel, so the channel call for an operation sits in
' one place. Synchronous wrappers return only the R field of the response, while Task-returning
' wrappers return the whole response message.
Partial Public Class OPENcontrolPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of RALVAVEL.OpenControl.OPENcontrolPortType)
    Implements RALVAVEL.OpenControl.OPENcontrolPortType
    
    ''' <summary>
    ''' EditorBrowsableState.Advanced hides this function from ordinary IntelliSense lists. The
    ''' Implements clause, not the name, binds it to the contract's SelectPartProgram slot, so its
    ''' signature must keep matching the interface or the class stops compiling.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_SelectPartProgram(ByVal request As RALVAVEL.OpenControl.SelectPartProgramRequest) As RALVAVEL.OpenControl.SelectPartProgramResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.SelectPartProgram
        ' MyBase.Channel is the proxy channel that ClientBase creates and, if the client was not
        ' opened explicitly, opens on first use. The call blocks until the reply arrives or the
        ' binding's send timeout runs out. Service faults and transport errors come back as
        ' exceptions, not as a response object.
        Return MyBase.Channel.SelectPartProgram(request)
    End Function
    
    ''' <summary>
    ''' Takes only the payload and hides the request and response messages from the caller. Inside a
    ''' VB Function the function's own name also stands for its return value, so the parameter
    ''' carries a 1 suffix to keep the two apart.
    ''' </summary>
    Public Function SelectPartProgram(ByVal SelectPartProgram1 As RALVAVEL.OpenControl.SelectPartProgram) As RALVAVEL.OpenControl.SelectPartProgramR
        ' A new request message is built on every call, so no request state is shared between
        ' calls through this object.
        Dim inValue As RALVAVEL.OpenControl.SelectPartProgramRequest = New RALVAVEL.OpenControl.SelectPartProgramRequest()
        inValue.SelectPartProgram = SelectPartProgram1
        ' The public SelectPartProgram takes the payload type, not the request message, so the
        ' cast to the contract interface is what reaches the message-level member above and,
        ' through it, the channel.
        Dim retVal As RALVAVEL.OpenControl.SelectPartProgramResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).SelectPartProgram(inValue)
        ' Only the SelectPartProgramR field of the reply reaches the caller. If the channel
        ' returned Nothing, reading the field would throw NullReferenceException here.
        Return retVal.SelectPartProgramR
    End Function
    
    ''' <summary>
    ''' Task-based form of the message-level call, bound to SelectPartProgramAsync on the contract.
    ''' The synchronous and Task forms both go through the same MyBase.Channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_SelectPartProgramAsync(ByVal request As RALVAVEL.OpenControl.SelectPartProgramRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SelectPartProgramResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.SelectPartProgramAsync
        ' The returned Task completes when the reply arrives, and faults or communication errors
        ' show up when it is awaited. A failure while the channel is being obtained can still
        ' throw before any Task is returned.
        Return MyBase.Channel.SelectPartProgramAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous wrapper, this returns the whole SelectPartProgramResponse, so callers
    ''' read SelectPartProgramR from the awaited result themselves. Because the function name ends
    ''' in Async, the parameter can reuse the plain operation name.
    ''' </summary>
    Public Function SelectPartProgramAsync(ByVal SelectPartProgram As RALVAVEL.OpenControl.SelectPartProgram) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SelectPartProgramResponse)
        Dim inValue As RALVAVEL.OpenControl.SelectPartProgramRequest = New RALVAVEL.OpenControl.SelectPartProgramRequest()
        inValue.SelectPartProgram = SelectPartProgram
        ' There is no Await here: the Task from the interface call is handed back as is. The
        ' method returns without waiting for the reply and adds no exception handling of its own.
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).SelectPartProgramAsync(inValue)
    End Function
    
    ''' <summary>
    ''' SelectPartProgramFromDrive is a separate contract operation with its own request and
    ''' response message types. A SelectPartProgramRequest cannot be passed here, and changes to one
    ''' operation's types do not reach the other.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_SelectPartProgramFromDrive(ByVal request As RALVAVEL.OpenControl.SelectPartProgramFromDriveRequest) As RALVAVEL.OpenControl.SelectPartProgramFromDriveResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.SelectPartProgramFromDrive
        Return MyBase.Channel.SelectPartProgramFromDrive(request)
    End Function
    
    ''' <summary>
    ''' Trace for a payload p: p goes into a new request's SelectPartProgramFromDrive property, and
    ''' the interface call lands in the function bound above. MyBase.Channel then sends the message,
    ''' and the reply's SelectPartProgramFromDriveR becomes this method's result.
    ''' </summary>
    Public Function SelectPartProgramFromDrive(ByVal SelectPartProgramFromDrive1 As RALVAVEL.OpenControl.SelectPartProgramFromDrive) As RALVAVEL.OpenControl.SelectPartProgramFromDriveR
        Dim inValue As RALVAVEL.OpenControl.SelectPartProgramFromDriveRequest = New RALVAVEL.OpenControl.SelectPartProgramFromDriveRequest()
        inValue.SelectPartProgramFromDrive = SelectPartProgramFromDrive1
        Dim retVal As RALVAVEL.OpenControl.SelectPartProgramFromDriveResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).SelectPartProgramFromDrive(inValue)
        Return retVal.SelectPartProgramFromDriveR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_SelectPartProgramFromDriveAsync(ByVal request As RALVAVEL.OpenControl.SelectPartProgramFromDriveRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SelectPartProgramFromDriveResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.SelectPartProgramFromDriveAsync
        Return MyBase.Channel.SelectPartProgramFromDriveAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns Task(Of SelectPartProgramFromDriveResponse), not the R payload. Code moved over from
    ''' the synchronous form must add .SelectPartProgramFromDriveR after awaiting.
    ''' </summary>
    Public Function SelectPartProgramFromDriveAsync(ByVal SelectPartProgramFromDrive As RALVAVEL.OpenControl.SelectPartProgramFromDrive) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SelectPartProgramFromDriveResponse)
        Dim inValue As RALVAVEL.OpenControl.SelectPartProgramFromDriveRequest = New RALVAVEL.OpenControl.SelectPartProgramFromDriveRequest()
        inValue.SelectPartProgramFromDrive = SelectPartProgramFromDrive
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).SelectPartProgramFromDriveAsync(inValue)
    End Function
    
    ''' <summary>
    ''' In a VB class a Function with no access modifier is Public. Callers can therefore use this
    ''' member directly with a request they built themselves when they want the whole response
    ''' message on the synchronous path.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_GetActivePartProgram(ByVal request As RALVAVEL.OpenControl.GetActivePartProgramRequest) As RALVAVEL.OpenControl.GetActivePartProgramResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.GetActivePartProgram
        Return MyBase.Channel.GetActivePartProgram(request)
    End Function
    
    ''' <summary>
    ''' Blocks the calling thread for the full network round trip. Code that must not block, such as
    ''' a UI thread, has GetActivePartProgramAsync as the Task-returning route to the same
    ''' operation.
    ''' </summary>
    Public Function GetActivePartProgram(ByVal GetActivePartProgram1 As RALVAVEL.OpenControl.GetActivePartProgram) As RALVAVEL.OpenControl.GetActivePartProgramR
        Dim inValue As RALVAVEL.OpenControl.GetActivePartProgramRequest = New RALVAVEL.OpenControl.GetActivePartProgramRequest()
        ' The payload is not checked for Nothing. It is stored as given, and how a missing payload
        ' is handled is left to the serializer and the service.
        inValue.GetActivePartProgram = GetActivePartProgram1
        Dim retVal As RALVAVEL.OpenControl.GetActivePartProgramResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).GetActivePartProgram(inValue)
        Return retVal.GetActivePartProgramR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_GetActivePartProgramAsync(ByVal request As RALVAVEL.OpenControl.GetActivePartProgramRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetActivePartProgramResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.GetActivePartProgramAsync
        Return MyBase.Channel.GetActivePartProgramAsync(request)
    End Function
    
    ''' <summary>
    ''' Same flow as the synchronous wrapper up to the channel call, but the response message comes
    ''' back wrapped in the Task and is not unwrapped.
    ''' </summary>
    Public Function GetActivePartProgramAsync(ByVal GetActivePartProgram As RALVAVEL.OpenControl.GetActivePartProgram) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetActivePartProgramResponse)
        Dim inValue As RALVAVEL.OpenControl.GetActivePartProgramRequest = New RALVAVEL.OpenControl.GetActivePartProgramRequest()
        inValue.GetActivePartProgram = GetActivePartProgram
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).GetActivePartProgramAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Sends the GetPartProgramLinesRequest it is given without change. Nothing in this class reads
    ''' or validates a request before it goes to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_GetPartProgramLines(ByVal request As RALVAVEL.OpenControl.GetPartProgramLinesRequest) As RALVAVEL.OpenControl.GetPartProgramLinesResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.GetPartProgramLines
        Return MyBase.Channel.GetPartProgramLines(request)
    End Function
    
    Public Function GetPartProgramLines(ByVal GetPartProgramLines1 As RALVAVEL.OpenControl.GetPartProgramLines) As RALVAVEL.OpenControl.GetPartProgramLinesR
        Dim inValue As RALVAVEL.OpenControl.GetPartProgramLinesRequest = New RALVAVEL.OpenControl.GetPartProgramLinesRequest()
        inValue.GetPartProgramLines = GetPartProgramLines1
        ' The size of the reply is limited by the binding's maximum received message size, not by
        ' this code. A reply larger than that limit fails as an exception thrown from this call,
        ' so retVal is never assigned.
        Dim retVal As RALVAVEL.OpenControl.GetPartProgramLinesResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).GetPartProgramLines(inValue)
        Return retVal.GetPartProgramLinesR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_GetPartProgramLinesAsync(ByVal request As RALVAVEL.OpenControl.GetPartProgramLinesRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetPartProgramLinesResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.GetPartProgramLinesAsync
        Return MyBase.Channel.GetPartProgramLinesAsync(request)
    End Function
    
    ''' <summary>
    ''' Callers who await this and need the same value the synchronous GetPartProgramLines returns
    ''' must read GetPartProgramLinesR from the result.
    ''' </summary>
    Public Function GetPartProgramLinesAsync(ByVal GetPartProgramLines As RALVAVEL.OpenControl.GetPartProgramLines) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetPartProgramLinesResponse)
        Dim inValue As RALVAVEL.OpenControl.GetPartProgramLinesRequest = New RALVAVEL.OpenControl.GetPartProgramLinesRequest()
        inValue.GetPartProgramLines = GetPartProgramLines
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).GetPartProgramLinesAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Message-level member for GetAxOriginNum. The request reaches MyBase.Channel untouched, and
    ''' the GetAxOriginNumResponse comes back without being inspected.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_GetAxOriginNum(ByVal request As RALVAVEL.OpenControl.GetAxOriginNumRequest) As RALVAVEL.OpenControl.GetAxOriginNumResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.GetAxOriginNum
        Return MyBase.Channel.GetAxOriginNum(request)
    End Function
    
    ''' <summary>
    ''' The wrapper puts GetAxOriginNum1 into a fresh GetAxOriginNumRequest, goes through the
    ''' interface cast to the function above, and returns only GetAxOriginNumR.
    ''' </summary>
    Public Function GetAxOriginNum(ByVal GetAxOriginNum1 As RALVAVEL.OpenControl.GetAxOriginNum) As RALVAVEL.OpenControl.GetAxOriginNumR
        Dim inValue As RALVAVEL.OpenControl.GetAxOriginNumRequest = New RALVAVEL.OpenControl.GetAxOriginNumRequest()
        inValue.GetAxOriginNum = GetAxOriginNum1
        Dim retVal As RALVAVEL.OpenControl.GetAxOriginNumResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).GetAxOriginNum(inValue)
        Return retVal.GetAxOriginNumR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_GetAxOriginNumAsync(ByVal request As RALVAVEL.OpenControl.GetAxOriginNumRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetAxOriginNumResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.GetAxOriginNumAsync
        Return MyBase.Channel.GetAxOriginNumAsync(request)
    End Function
    
    ''' <summary>
    ''' The parameter name shadows the GetAxOriginNum method inside this body. Here it refers only
    ''' to the payload argument, which is why it can be assigned directly to the request property.
    ''' </summary>
    Public Function GetAxOriginNumAsync(ByVal GetAxOriginNum As RALVAVEL.OpenControl.GetAxOriginNum) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetAxOriginNumResponse)
        Dim inValue As RALVAVEL.OpenControl.GetAxOriginNumRequest = New RALVAVEL.OpenControl.GetAxOriginNumRequest()
        inValue.GetAxOriginNum = GetAxOriginNum
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).GetAxOriginNumAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Bound to GetAxesPosition on the contract. Like the other message-level members, it holds no
    ''' state of its own, and all connection state lives in the inherited ClientBase.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_GetAxesPosition(ByVal request As RALVAVEL.OpenControl.GetAxesPositionRequest) As RALVAVEL.OpenControl.GetAxesPositionResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.GetAxesPosition
        Return MyBase.Channel.GetAxesPosition(request)
    End Function
    
    ''' <summary>
    ''' Payload in, GetAxesPositionR out. The request and response message types stay inside this
    ''' method, so callers depend only on the payload types.
    ''' </summary>
    Public Function GetAxesPosition(ByVal GetAxesPosition1 As RALVAVEL.OpenControl.GetAxesPosition) As RALVAVEL.OpenControl.GetAxesPositionR
        Dim inValue As RALVAVEL.OpenControl.GetAxesPositionRequest = New RALVAVEL.OpenControl.GetAxesPositionRequest()
        inValue.GetAxesPosition = GetAxesPosition1
        Dim retVal As RALVAVEL.OpenControl.GetAxesPositionResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).GetAxesPosition(inValue)
        ' A Nothing response would fail here with NullReferenceException before any value reaches
        ' the caller.
        Return retVal.GetAxesPositionR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_GetAxesPositionAsync(ByVal request As RALVAVEL.OpenControl.GetAxesPositionRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetAxesPositionResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.GetAxesPositionAsync
        Return MyBase.Channel.GetAxesPositionAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the full GetAxesPositionResponse in a Task. Exceptions from the reply show up when
    ''' the Task is awaited, not when this method returns.
    ''' </summary>
    Public Function GetAxesPositionAsync(ByVal GetAxesPosition As RALVAVEL.OpenControl.GetAxesPosition) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetAxesPositionResponse)
        Dim inValue As RALVAVEL.OpenControl.GetAxesPositionRequest = New RALVAVEL.OpenControl.GetAxesPositionRequest()
        inValue.GetAxesPosition = GetAxesPosition
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).GetAxesPositionAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Message-level member for GetNcInfo1. Like the others in this class, it delegates to
    ''' MyBase.Channel with no changes and no error handling.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_GetNcInfo1(ByVal request As RALVAVEL.OpenControl.GetNcInfo1Request) As RALVAVEL.OpenControl.GetNcInfo1Response Implements RALVAVEL.OpenControl.OPENcontrolPortType.GetNcInfo1
        Return MyBase.Channel.GetNcInfo1(request)
    End Function
    
    ''' <summary>
    ''' GetNcInfo11 is GetNcInfo1 with the 1 suffix that every synchronous wrapper gives its
    ''' parameter, not an eleventh variant of the operation.
    ''' </summary>
    Public Function GetNcInfo1(ByVal GetNcInfo11 As RALVAVEL.OpenControl.GetNcInfo1) As RALVAVEL.OpenControl.GetNcInfo1R
        Dim inValue As RALVAVEL.OpenControl.GetNcInfo1Request = New RALVAVEL.OpenControl.GetNcInfo1Request()
        inValue.GetNcInfo1 = GetNcInfo11
        Dim retVal As RALVAVEL.OpenControl.GetNcInfo1Response = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).GetNcInfo1(inValue)
        Return retVal.GetNcInfo1R
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_GetNcInfo1Async(ByVal request As RALVAVEL.OpenControl.GetNcInfo1Request) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetNcInfo1Response) Implements RALVAVEL.OpenControl.OPENcontrolPortType.GetNcInfo1Async
        Return MyBase.Channel.GetNcInfo1Async(request)
    End Function
    
    ''' <summary>
    ''' Here the parameter is named GetNcInfo1 itself, which is allowed because the function is
    ''' named GetNcInfo1Async.
    ''' </summary>
    Public Function GetNcInfo1Async(ByVal GetNcInfo1 As RALVAVEL.OpenControl.GetNcInfo1) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetNcInfo1Response)
        Dim inValue As RALVAVEL.OpenControl.GetNcInfo1Request = New RALVAVEL.OpenControl.GetNcInfo1Request()
        inValue.GetNcInfo1 = GetNcInfo1
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).GetNcInfo1Async(inValue)
    End Function
    
    ''' <summary>
    ''' GetNcInfo2 is a separate contract operation from GetNcInfo1, with its own GetNcInfo2Request
    ''' and GetNcInfo2Response types.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_GetNcInfo2(ByVal request As RALVAVEL.OpenControl.GetNcInfo2Request) As RALVAVEL.OpenControl.GetNcInfo2Response Implements RALVAVEL.OpenControl.OPENcontrolPortType.GetNcInfo2
        Return MyBase.Channel.GetNcInfo2(request)
    End Function
    
    ''' <summary>
    ''' GetNcInfo21 likewise reads as GetNcInfo2 plus the suffix. The result is the GetNcInfo2R
    ''' field of the reply and is not merged with anything returned by GetNcInfo1.
    ''' </summary>
    Public Function GetNcInfo2(ByVal GetNcInfo21 As RALVAVEL.OpenControl.GetNcInfo2) As RALVAVEL.OpenControl.GetNcInfo2R
        Dim inValue As RALVAVEL.OpenControl.GetNcInfo2Request = New RALVAVEL.OpenControl.GetNcInfo2Request()
        inValue.GetNcInfo2 = GetNcInfo21
        Dim retVal As RALVAVEL.OpenControl.GetNcInfo2Response = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).GetNcInfo2(inValue)
        Return retVal.GetNcInfo2R
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_GetNcInfo2Async(ByVal request As RALVAVEL.OpenControl.GetNcInfo2Request) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetNcInfo2Response) Implements RALVAVEL.OpenControl.OPENcontrolPortType.GetNcInfo2Async
        Return MyBase.Channel.GetNcInfo2Async(request)
    End Function
    
    ''' <summary>
    ''' Builds the GetNcInfo2Request the same way as the synchronous wrapper but hands back the
    ''' pending Task instead of the unwrapped field.
    ''' </summary>
    Public Function GetNcInfo2Async(ByVal GetNcInfo2 As RALVAVEL.OpenControl.GetNcInfo2) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetNcInfo2Response)
        Dim inValue As RALVAVEL.OpenControl.GetNcInfo2Request = New RALVAVEL.OpenControl.GetNcInfo2Request()
        inValue.GetNcInfo2 = GetNcInfo2
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).GetNcInfo2Async(inValue)
    End Function
    
    ''' <summary>
    ''' Message-level GetToolNames. A fault raised by the service comes back from this call as a
    ''' FaultException instead of a response.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_GetToolNames(ByVal request As RALVAVEL.OpenControl.GetToolNamesRequest) As RALVAVEL.OpenControl.GetToolNamesResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.GetToolNames
        Return MyBase.Channel.GetToolNames(request)
    End Function
    
    ''' <summary>
    ''' Returns GetToolNamesR as received. The wrapper does no copying, filtering or checking for
    ''' Nothing on that value.
    ''' </summary>
    Public Function GetToolNames(ByVal GetToolNames1 As RALVAVEL.OpenControl.GetToolNames) As RALVAVEL.OpenControl.GetToolNamesR
        Dim inValue As RALVAVEL.OpenControl.GetToolNamesRequest = New RALVAVEL.OpenControl.GetToolNamesRequest()
        inValue.GetToolNames = GetToolNames1
        Dim retVal As RALVAVEL.OpenControl.GetToolNamesResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).GetToolNames(inValue)
        Return retVal.GetToolNamesR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_GetToolNamesAsync(ByVal request As RALVAVEL.OpenControl.GetToolNamesRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetToolNamesResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.GetToolNamesAsync
        Return MyBase.Channel.GetToolNamesAsync(request)
    End Function
    
    ''' <summary>
    ''' The Task resolves to GetToolNamesResponse, and the GetToolNamesR field must be read from it
    ''' after awaiting.
    ''' </summary>
    Public Function GetToolNamesAsync(ByVal GetToolNames As RALVAVEL.OpenControl.GetToolNames) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetToolNamesResponse)
        Dim inValue As RALVAVEL.OpenControl.GetToolNamesRequest = New RALVAVEL.OpenControl.GetToolNamesRequest()
        inValue.GetToolNames = GetToolNames
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).GetToolNamesAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Repeated calls on one client reuse the same channel. Once that channel has faulted, later
    ''' calls through this client throw, and a new client instance is needed.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_GetProcessStatus(ByVal request As RALVAVEL.OpenControl.GetProcessStatusRequest) As RALVAVEL.OpenControl.GetProcessStatusResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.GetProcessStatus
        Return MyBase.Channel.GetProcessStatus(request)
    End Function
    
    ''' <summary>
    ''' Each call is a full round trip, and nothing here caches a GetProcessStatusR value between
    ''' calls.
    ''' </summary>
    Public Function GetProcessStatus(ByVal GetProcessStatus1 As RALVAVEL.OpenControl.GetProcessStatus) As RALVAVEL.OpenControl.GetProcessStatusR
        Dim inValue As RALVAVEL.OpenControl.GetProcessStatusRequest = New RALVAVEL.OpenControl.GetProcessStatusRequest()
        inValue.GetProcessStatus = GetProcessStatus1
        Dim retVal As RALVAVEL.OpenControl.GetProcessStatusResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).GetProcessStatus(inValue)
        Return retVal.GetProcessStatusR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_GetProcessStatusAsync(ByVal request As RALVAVEL.OpenControl.GetProcessStatusRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetProcessStatusResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.GetProcessStatusAsync
        Return MyBase.Channel.GetProcessStatusAsync(request)
    End Function
    
    ''' <summary>
    ''' The Task-returning form lets several GetProcessStatus requests be started without blocking,
    ''' but they all share this client's single channel.
    ''' </summary>
    Public Function GetProcessStatusAsync(ByVal GetProcessStatus As RALVAVEL.OpenControl.GetProcessStatus) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetProcessStatusResponse)
        Dim inValue As RALVAVEL.OpenControl.GetProcessStatusRequest = New RALVAVEL.OpenControl.GetProcessStatusRequest()
        inValue.GetProcessStatus = GetProcessStatus
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).GetProcessStatusAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Message-level member bound to GetBlkNum. The Implements clause is what ties this name to the
    ''' contract operation.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_GetBlkNum(ByVal request As RALVAVEL.OpenControl.GetBlkNumRequest) As RALVAVEL.OpenControl.GetBlkNumResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.GetBlkNum
        Return MyBase.Channel.GetBlkNum(request)
    End Function
    
    ''' <summary>
    ''' Payload GetBlkNum1 goes into GetBlkNumRequest, and the caller receives GetBlkNumR from the
    ''' response.
    ''' </summary>
    Public Function GetBlkNum(ByVal GetBlkNum1 As RALVAVEL.OpenControl.GetBlkNum) As RALVAVEL.OpenControl.GetBlkNumR
        Dim inValue As RALVAVEL.OpenControl.GetBlkNumRequest = New RALVAVEL.OpenControl.GetBlkNumRequest()
        inValue.GetBlkNum = GetBlkNum1
        Dim retVal As RALVAVEL.OpenControl.GetBlkNumResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).GetBlkNum(inValue)
        Return retVal.GetBlkNumR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_GetBlkNumAsync(ByVal request As RALVAVEL.OpenControl.GetBlkNumRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetBlkNumResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.GetBlkNumAsync
        Return MyBase.Channel.GetBlkNumAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the Task unchanged. Cancelling or timing out the wait is left to the caller and to
    ''' the binding's timeouts, since no token is taken here.
    ''' </summary>
    Public Function GetBlkNumAsync(ByVal GetBlkNum As RALVAVEL.OpenControl.GetBlkNum) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetBlkNumResponse)
        Dim inValue As RALVAVEL.OpenControl.GetBlkNumRequest = New RALVAVEL.OpenControl.GetBlkNumRequest()
        inValue.GetBlkNum = GetBlkNum
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).GetBlkNumAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Message-level ReadErrMsg. A failure of the call itself arrives as an exception from the
    ''' channel, separately from whatever ReadErrMsgR carries.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_ReadErrMsg(ByVal request As RALVAVEL.OpenControl.ReadErrMsgRequest) As RALVAVEL.OpenControl.ReadErrMsgResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.ReadErrMsg
        Return MyBase.Channel.ReadErrMsg(request)
    End Function
    
    ''' <summary>
    ''' Only ReadErrMsgR is returned. An exception from the channel propagates from this method to
    ''' the caller without being handled here.
    ''' </summary>
    Public Function ReadErrMsg(ByVal ReadErrMsg1 As RALVAVEL.OpenControl.ReadErrMsg) As RALVAVEL.OpenControl.ReadErrMsgR
        Dim inValue As RALVAVEL.OpenControl.ReadErrMsgRequest = New RALVAVEL.OpenControl.ReadErrMsgRequest()
        inValue.ReadErrMsg = ReadErrMsg1
        Dim retVal As RALVAVEL.OpenControl.ReadErrMsgResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).ReadErrMsg(inValue)
        Return retVal.ReadErrMsgR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_ReadErrMsgAsync(ByVal request As RALVAVEL.OpenControl.ReadErrMsgRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.ReadErrMsgResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.ReadErrMsgAsync
        Return MyBase.Channel.ReadErrMsgAsync(request)
    End Function
    
    ''' <summary>
    ''' Task form of ReadErrMsg, returning the whole ReadErrMsgResponse to be unwrapped by the
    ''' caller.
    ''' </summary>
    Public Function ReadErrMsgAsync(ByVal ReadErrMsg As RALVAVEL.OpenControl.ReadErrMsg) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.ReadErrMsgResponse)
        Dim inValue As RALVAVEL.OpenControl.ReadErrMsgRequest = New RALVAVEL.OpenControl.ReadErrMsgRequest()
        inValue.ReadErrMsg = ReadErrMsg
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).ReadErrMsgAsync(inValue)
    End Function
    
    ''' <summary>
    ''' ReadPartProgramMsg has its own message types, separate from ReadErrMsg, even though both
    ''' wrappers follow the same pattern.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_ReadPartProgramMsg(ByVal request As RALVAVEL.OpenControl.ReadPartProgramMsgRequest) As RALVAVEL.OpenControl.ReadPartProgramMsgResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.ReadPartProgramMsg
        Return MyBase.Channel.ReadPartProgramMsg(request)
    End Function
    
    ''' <summary>
    ''' Wraps ReadPartProgramMsg1, calls through the interface, and returns the reply's
    ''' ReadPartProgramMsgR field.
    ''' </summary>
    Public Function ReadPartProgramMsg(ByVal ReadPartProgramMsg1 As RALVAVEL.OpenControl.ReadPartProgramMsg) As RALVAVEL.OpenControl.ReadPartProgramMsgR
        Dim inValue As RALVAVEL.OpenControl.ReadPartProgramMsgRequest = New RALVAVEL.OpenControl.ReadPartProgramMsgRequest()
        inValue.ReadPartProgramMsg = ReadPartProgramMsg1
        Dim retVal As RALVAVEL.OpenControl.ReadPartProgramMsgResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).ReadPartProgramMsg(inValue)
        Return retVal.ReadPartProgramMsgR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_ReadPartProgramMsgAsync(ByVal request As RALVAVEL.OpenControl.ReadPartProgramMsgRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.ReadPartProgramMsgResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.ReadPartProgramMsgAsync
        Return MyBase.Channel.ReadPartProgramMsgAsync(request)
    End Function
    
    ''' <summary>
    ''' The payload parameter here shares the operation's name and is stored directly into the
    ''' request property.
    ''' </summary>
    Public Function ReadPartProgramMsgAsync(ByVal ReadPartProgramMsg As RALVAVEL.OpenControl.ReadPartProgramMsg) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.ReadPartProgramMsgResponse)
        Dim inValue As RALVAVEL.OpenControl.ReadPartProgramMsgRequest = New RALVAVEL.OpenControl.ReadPartProgramMsgRequest()
        inValue.ReadPartProgramMsg = ReadPartProgramMsg
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).ReadPartProgramMsgAsync(inValue)
    End Function
    
    ''' <summary>
    ''' GetGCode and GetMCode use identical forwarding with separate message types, so a change to
    ''' one operation's contract does not reach the other.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_GetGCode(ByVal request As RALVAVEL.OpenControl.GetGCodeRequest) As RALVAVEL.OpenControl.GetGCodeResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.GetGCode
        Return MyBase.Channel.GetGCode(request)
    End Function
    
    ''' <summary>
    ''' Synchronous GetGCode wrapper: the payload goes in a new request, and the caller receives
    ''' GetGCodeR.
    ''' </summary>
    Public Function GetGCode(ByVal GetGCode1 As RALVAVEL.OpenControl.GetGCode) As RALVAVEL.OpenControl.GetGCodeR
        Dim inValue As RALVAVEL.OpenControl.GetGCodeRequest = New RALVAVEL.OpenControl.GetGCodeRequest()
        inValue.GetGCode = GetGCode1
        Dim retVal As RALVAVEL.OpenControl.GetGCodeResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).GetGCode(inValue)
        Return retVal.GetGCodeR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_GetGCodeAsync(ByVal request As RALVAVEL.OpenControl.GetGCodeRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetGCodeResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.GetGCodeAsync
        Return MyBase.Channel.GetGCodeAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns Task(Of GetGCodeResponse). To get the value the synchronous wrapper returns, read
    ''' GetGCodeR after awaiting.
    ''' </summary>
    Public Function GetGCodeAsync(ByVal GetGCode As RALVAVEL.OpenControl.GetGCode) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetGCodeResponse)
        Dim inValue As RALVAVEL.OpenControl.GetGCodeRequest = New RALVAVEL.OpenControl.GetGCodeRequest()
        inValue.GetGCode = GetGCode
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).GetGCodeAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Message-level GetMCode, delegating straight to MyBase.Channel with no processing before or
    ''' after.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_GetMCode(ByVal request As RALVAVEL.OpenControl.GetMCodeRequest) As RALVAVEL.OpenControl.GetMCodeResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.GetMCode
        Return MyBase.Channel.GetMCode(request)
    End Function
    
    ''' <summary>
    ''' Blocks until the GetMCode reply arrives and returns only its GetMCodeR field.
    ''' </summary>
    Public Function GetMCode(ByVal GetMCode1 As RALVAVEL.OpenControl.GetMCode) As RALVAVEL.OpenControl.GetMCodeR
        Dim inValue As RALVAVEL.OpenControl.GetMCodeRequest = New RALVAVEL.OpenControl.GetMCodeRequest()
        inValue.GetMCode = GetMCode1
        Dim retVal As RALVAVEL.OpenControl.GetMCodeResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).GetMCode(inValue)
        Return retVal.GetMCodeR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_GetMCodeAsync(ByVal request As RALVAVEL.OpenControl.GetMCodeRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetMCodeResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.GetMCodeAsync
        Return MyBase.Channel.GetMCodeAsync(request)
    End Function
    
    ''' <summary>
    ''' Task form of GetMCode. Like the other Task wrappers, it does not await, so it returns
    ''' without waiting for the reply.
    ''' </summary>
    Public Function GetMCodeAsync(ByVal GetMCode As RALVAVEL.OpenControl.GetMCode) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetMCodeResponse)
        Dim inValue As RALVAVEL.OpenControl.GetMCodeRequest = New RALVAVEL.OpenControl.GetMCodeRequest()
        inValue.GetMCode = GetMCode
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).GetMCodeAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Message-level SkipPProgBlock, bound to the contract member of that name. The request is sent
    ''' exactly as supplied.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_SkipPProgBlock(ByVal request As RALVAVEL.OpenControl.SkipPProgBlockRequest) As RALVAVEL.OpenControl.SkipPProgBlockResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.SkipPProgBlock
        Return MyBase.Channel.SkipPProgBlock(request)
    End Function
    
    ''' <summary>
    ''' The reply's SkipPProgBlockR is returned. An exception thrown by the channel means the reply
    ''' was not received, so the caller gets no result.
    ''' </summary>
    Public Function SkipPProgBlock(ByVal SkipPProgBlock1 As RALVAVEL.OpenControl.SkipPProgBlock) As RALVAVEL.OpenControl.SkipPProgBlockR
        Dim inValue As RALVAVEL.OpenControl.SkipPProgBlockRequest = New RALVAVEL.OpenControl.SkipPProgBlockRequest()
        inValue.SkipPProgBlock = SkipPProgBlock1
        Dim retVal As RALVAVEL.OpenControl.SkipPProgBlockResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).SkipPProgBlock(inValue)
        Return retVal.SkipPProgBlockR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_SkipPProgBlockAsync(ByVal request As RALVAVEL.OpenControl.SkipPProgBlockRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SkipPProgBlockResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.SkipPProgBlockAsync
        Return MyBase.Channel.SkipPProgBlockAsync(request)
    End Function
    
    ''' <summary>
    ''' Hands back the pending SkipPProgBlockResponse Task. The caller must await it to learn
    ''' whether the call succeeded.
    ''' </summary>
    Public Function SkipPProgBlockAsync(ByVal SkipPProgBlock As RALVAVEL.OpenControl.SkipPProgBlock) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SkipPProgBlockResponse)
        Dim inValue As RALVAVEL.OpenControl.SkipPProgBlockRequest = New RALVAVEL.OpenControl.SkipPProgBlockRequest()
        inValue.SkipPProgBlock = SkipPProgBlock
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).SkipPProgBlockAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Message-level Ese, delegating to MyBase.Channel.Ese with the request message unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_Ese(ByVal request As RALVAVEL.OpenControl.EseRequest) As RALVAVEL.OpenControl.EseResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.Ese
        Return MyBase.Channel.Ese(request)
    End Function
    
    ''' <summary>
    ''' Ese1 is the payload for the Ese operation. It goes into an EseRequest, and the result is the
    ''' EseR field of the EseResponse.
    ''' </summary>
    Public Function Ese(ByVal Ese1 As RALVAVEL.OpenControl.Ese) As RALVAVEL.OpenControl.EseR
        Dim inValue As RALVAVEL.OpenControl.EseRequest = New RALVAVEL.OpenControl.EseRequest()
        inValue.Ese = Ese1
        Dim retVal As RALVAVEL.OpenControl.EseResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).Ese(inValue)
        Return retVal.EseR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_EseAsync(ByVal request As RALVAVEL.OpenControl.EseRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.EseResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.EseAsync
        Return MyBase.Channel.EseAsync(request)
    End Function
    
    ''' <summary>
    ''' Task form of Ese, returning the whole EseResponse, from which EseR must be read after
    ''' awaiting.
    ''' </summary>
    Public Function EseAsync(ByVal Ese As RALVAVEL.OpenControl.Ese) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.EseResponse)
        Dim inValue As RALVAVEL.OpenControl.EseRequest = New RALVAVEL.OpenControl.EseRequest()
        inValue.Ese = Ese
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).EseAsync(inValue)
    End Function
    
    ''' <summary>
    ''' EseEx has its own EseExRequest and EseExResponse types, so at the message level it is a
    ''' separate operation from Ese, not an overload of it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_EseEx(ByVal request As RALVAVEL.OpenControl.EseExRequest) As RALVAVEL.OpenControl.EseExResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.EseEx
        Return MyBase.Channel.EseEx(request)
    End Function
    
    ''' <summary>
    ''' Same shape as Ese: EseEx1 goes into the EseEx property of a new request, and the caller
    ''' receives EseExR.
    ''' </summary>
    Public Function EseEx(ByVal EseEx1 As RALVAVEL.OpenControl.EseEx) As RALVAVEL.OpenControl.EseExR
        Dim inValue As RALVAVEL.OpenControl.EseExRequest = New RALVAVEL.OpenControl.EseExRequest()
        inValue.EseEx = EseEx1
        Dim retVal As RALVAVEL.OpenControl.EseExResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).EseEx(inValue)
        Return retVal.EseExR
    End Function
    
    ''' <summary>
    ''' Takes the request message directly, so the caller fills EseExRequest.EseEx, awaits the Task
    ''' and reads EseExR from the response. Exceptions from the reply show up when the Task is
    ''' awaited.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_EseExAsync(ByVal request As RALVAVEL.OpenControl.EseExRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.EseExResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.EseExAsync
        Return MyBase.Channel.EseExAsync(request)
    End Function
    
End Class
