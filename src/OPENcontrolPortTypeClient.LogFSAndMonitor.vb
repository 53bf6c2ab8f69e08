' Gives the OPENcontrol WCF client proxy its LogFS*, Mon*, GetSysTick, GetProcessConfNum,
' GetAvailableCustomEvents, CheckHistory and ReadHistoryEmergMsg calls by forwarding
' message-contract requests over the channel it inherits from ClientBase. Each call follows one
' path: a public wrapper takes the bare body object, wraps it in a new *Request message, and casts
' Me to OPENcontrolPortType so the call lands on the explicit interface implementation, which
' passes the message to MyBase.Channel. Synchronous wrappers unwrap the *R member of the reply,
' while asynchronous wrappers hand back the channel's Task of the whole *Response. The only shared
' state is the inherited channel, and no call order is enforced here, so any sequencing the
' service needs stays with the caller.
Option Strict On
Option Explicit On



Partial Public Class OPENcontrolPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of RALVAVEL.OpenControl.OPENcontrolPortType)
    Implements RALVAVEL.OpenControl.OPENcontrolPortType
    
    ''' <summary>
    ''' Explicit implementation of the interface's LogFSFindClose member under a prefixed name, so
    ''' that a public LogFSFindClose taking only the bare body can sit beside it. EditorBrowsable
    ''' Advanced only hides the member from IntelliSense under default editor settings; it stays
    ''' public and callable by anyone who already holds a LogFSFindCloseRequest.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_LogFSFindClose(ByVal request As RALVAVEL.OpenControl.LogFSFindCloseRequest) As RALVAVEL.OpenControl.LogFSFindCloseResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.LogFSFindClose
        ' Sends the message contract unchanged. Faults and communication exceptions raised by the
        ' channel reach the caller directly, and the call blocks until the reply arrives or the
        ' binding's send timeout expires.
        Return MyBase.Channel.LogFSFindClose(request)
    End Function
    
    ''' <summary>
    ''' The parameter has a 1 suffix because Visual Basic does not allow a parameter to share its
    ''' Function's name, which serves as the implicit return variable. The Async wrapper below has a
    ''' different name, so it can use the plain LogFSFindClose.
    ''' </summary>
    Public Function LogFSFindClose(ByVal LogFSFindClose1 As RALVAVEL.OpenControl.LogFSFindClose) As RALVAVEL.OpenControl.LogFSFindCloseR
        ' A new request is built on every call, so callers on different threads never share a
        ' message object through this wrapper.
        Dim inValue As RALVAVEL.OpenControl.LogFSFindCloseRequest = New RALVAVEL.OpenControl.LogFSFindCloseRequest()
        ' The body is stored as given with no null check. Passing Nothing sends a request with an
        ' empty body and leaves the outcome to the service.
        inValue.LogFSFindClose = LogFSFindClose1
        ' The cast to the interface routes this call to
        ' OpenControl_OPENcontrolPortType_LogFSFindClose. Me has no public LogFSFindClose that
        ' accepts a LogFSFindCloseRequest, so without the cast this call would not resolve to the
        ' channel path.
        Dim retVal As RALVAVEL.OpenControl.LogFSFindCloseResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).LogFSFindClose(inValue)
        ' Only the LogFSFindCloseR member of the reply reaches the caller, and any other members
        ' of the response message are dropped. If the channel returned Nothing, reading the member
        ' would raise NullReferenceException.
        Return retVal.LogFSFindCloseR
    End Function
    
    ''' <summary>
    ''' Task-based form of the same contract member. The contract exposes both forms, and a caller
    ''' may use either one against the same proxy.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_LogFSFindCloseAsync(ByVal request As RALVAVEL.OpenControl.LogFSFindCloseRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSFindCloseResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.LogFSFindCloseAsync
        ' Returns the channel's task without awaiting it, so errors from the exchange appear when
        ' the caller awaits the task, not on this line.
        Return MyBase.Channel.LogFSFindCloseAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous wrapper, this returns Task(Of LogFSFindCloseResponse) rather than the
    ''' unwrapped R value. After awaiting, the caller reads .LogFSFindCloseR itself.
    ''' </summary>
    Public Function LogFSFindCloseAsync(ByVal LogFSFindClose As RALVAVEL.OpenControl.LogFSFindClose) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSFindCloseResponse)
        ' The request is built synchronously before any I/O starts. A failure while building it is
        ' thrown straight to the caller instead of faulting the returned task.
        Dim inValue As RALVAVEL.OpenControl.LogFSFindCloseRequest = New RALVAVEL.OpenControl.LogFSFindCloseRequest()
        inValue.LogFSFindClose = LogFSFindClose
        ' Uses the same interface cast as the synchronous path, which here reaches
        ' OpenControl_OPENcontrolPortType_LogFSFindCloseAsync.
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).LogFSFindCloseAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Explicit LogFSRemoveFile implementation. It adds nothing beyond handing the ready-made
    ''' LogFSRemoveFileRequest to the channel, so code that already holds a request message can
    ''' bypass the wrapper.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_LogFSRemoveFile(ByVal request As RALVAVEL.OpenControl.LogFSRemoveFileRequest) As RALVAVEL.OpenControl.LogFSRemoveFileResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.LogFSRemoveFile
        Return MyBase.Channel.LogFSRemoveFile(request)
    End Function
    
    ''' <summary>
    ''' Example: given a LogFSRemoveFile body b, the wrapper builds a request carrying b, sends it
    ''' through the interface, and returns the LogFSRemoveFileR of the response.
    ''' </summary>
    Public Function LogFSRemoveFile(ByVal LogFSRemoveFile1 As RALVAVEL.OpenControl.LogFSRemoveFile) As RALVAVEL.OpenControl.LogFSRemoveFileR
        Dim inValue As RALVAVEL.OpenControl.LogFSRemoveFileRequest = New RALVAVEL.OpenControl.LogFSRemoveFileRequest()
        inValue.LogFSRemoveFile = LogFSRemoveFile1
        ' The interface call blocks until the service replies, and any fault is thrown before the
        ' return line runs.
        Dim retVal As RALVAVEL.OpenControl.LogFSRemoveFileResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).LogFSRemoveFile(inValue)
        Return retVal.LogFSRemoveFileR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_LogFSRemoveFileAsync(ByVal request As RALVAVEL.OpenControl.LogFSRemoveFileRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSRemoveFileResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.LogFSRemoveFileAsync
        Return MyBase.Channel.LogFSRemoveFileAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the whole LogFSRemoveFileResponse task, so the sync and async forms of
    ''' LogFSRemoveFile do not return the same type.
    ''' </summary>
    Public Function LogFSRemoveFileAsync(ByVal LogFSRemoveFile As RALVAVEL.OpenControl.LogFSRemoveFile) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSRemoveFileResponse)
        Dim inValue As RALVAVEL.OpenControl.LogFSRemoveFileRequest = New RALVAVEL.OpenControl.LogFSRemoveFileRequest()
        inValue.LogFSRemoveFile = LogFSRemoveFile
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).LogFSRemoveFileAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Explicit LogFSRemoveDir implementation that forwards to the channel. It is the member the
    ''' interface cast in the wrappers below actually invokes.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_LogFSRemoveDir(ByVal request As RALVAVEL.OpenControl.LogFSRemoveDirRequest) As RALVAVEL.OpenControl.LogFSRemoveDirResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.LogFSRemoveDir
        Return MyBase.Channel.LogFSRemoveDir(request)
    End Function
    
    ''' <summary>
    ''' The wrapper keeps no state between calls; each call is a separate request and response
    ''' exchange over the inherited channel.
    ''' </summary>
    Public Function LogFSRemoveDir(ByVal LogFSRemoveDir1 As RALVAVEL.OpenControl.LogFSRemoveDir) As RALVAVEL.OpenControl.LogFSRemoveDirR
        Dim inValue As RALVAVEL.OpenControl.LogFSRemoveDirRequest = New RALVAVEL.OpenControl.LogFSRemoveDirRequest()
        inValue.LogFSRemoveDir = LogFSRemoveDir1
        ' Any exception from the channel passes through unchanged, because nothing here catches or
        ' translates it.
        Dim retVal As RALVAVEL.OpenControl.LogFSRemoveDirResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).LogFSRemoveDir(inValue)
        Return retVal.LogFSRemoveDirR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_LogFSRemoveDirAsync(ByVal request As RALVAVEL.OpenControl.LogFSRemoveDirRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSRemoveDirResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.LogFSRemoveDirAsync
        Return MyBase.Channel.LogFSRemoveDirAsync(request)
    End Function
    
    ''' <summary>
    ''' The task comes straight from the channel. Cancelling or timing out the exchange is governed
    ''' by the binding, not by this method, which takes no cancellation token.
    ''' </summary>
    Public Function LogFSRemoveDirAsync(ByVal LogFSRemoveDir As RALVAVEL.OpenControl.LogFSRemoveDir) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSRemoveDirResponse)
        Dim inValue As RALVAVEL.OpenControl.LogFSRemoveDirRequest = New RALVAVEL.OpenControl.LogFSRemoveDirRequest()
        inValue.LogFSRemoveDir = LogFSRemoveDir
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).LogFSRemoveDirAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Explicit LogFSRename implementation. Replacing MyBase.Channel here would change what both
    ''' the sync LogFSRename wrapper and any direct caller of this method reach.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_LogFSRename(ByVal request As RALVAVEL.OpenControl.LogFSRenameRequest) As RALVAVEL.OpenControl.LogFSRenameResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.LogFSRename
        Return MyBase.Channel.LogFSRename(request)
    End Function
    
    ''' <summary>
    ''' The rename arguments travel inside the LogFSRename body object exactly as the caller filled
    ''' them in; the wrapper neither reads nor validates them.
    ''' </summary>
    Public Function LogFSRename(ByVal LogFSRename1 As RALVAVEL.OpenControl.LogFSRename) As RALVAVEL.OpenControl.LogFSRenameR
        Dim inValue As RALVAVEL.OpenControl.LogFSRenameRequest = New RALVAVEL.OpenControl.LogFSRenameRequest()
        ' Copies only the reference into the request message; the same body instance is serialised
        ' when the call is sent.
        inValue.LogFSRename = LogFSRename1
        Dim retVal As RALVAVEL.OpenControl.LogFSRenameResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).LogFSRename(inValue)
        Return retVal.LogFSRenameR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_LogFSRenameAsync(ByVal request As RALVAVEL.OpenControl.LogFSRenameRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSRenameResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.LogFSRenameAsync
        Return MyBase.Channel.LogFSRenameAsync(request)
    End Function
    
    ''' <summary>
    ''' Same shape as the other async wrappers: it builds the request, dispatches through the
    ''' interface, and returns the unawaited task of the full LogFSRenameResponse.
    ''' </summary>
    Public Function LogFSRenameAsync(ByVal LogFSRename As RALVAVEL.OpenControl.LogFSRename) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSRenameResponse)
        Dim inValue As RALVAVEL.OpenControl.LogFSRenameRequest = New RALVAVEL.OpenControl.LogFSRenameRequest()
        inValue.LogFSRename = LogFSRename
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).LogFSRenameAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Explicit LogFSCopyFile implementation, marked Advanced so editors steer callers towards the
    ''' body-taking overload below.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_LogFSCopyFile(ByVal request As RALVAVEL.OpenControl.LogFSCopyFileRequest) As RALVAVEL.OpenControl.LogFSCopyFileResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.LogFSCopyFile
        Return MyBase.Channel.LogFSCopyFile(request)
    End Function
    
    ''' <summary>
    ''' Source and target details live inside the LogFSCopyFile body; this wrapper only wraps that
    ''' body in the message contract and unwraps the reply.
    ''' </summary>
    Public Function LogFSCopyFile(ByVal LogFSCopyFile1 As RALVAVEL.OpenControl.LogFSCopyFile) As RALVAVEL.OpenControl.LogFSCopyFileR
        Dim inValue As RALVAVEL.OpenControl.LogFSCopyFileRequest = New RALVAVEL.OpenControl.LogFSCopyFileRequest()
        inValue.LogFSCopyFile = LogFSCopyFile1
        ' Dispatch goes through OpenControl_OPENcontrolPortType_LogFSCopyFile, so any logic added
        ' there also applies to this wrapper.
        Dim retVal As RALVAVEL.OpenControl.LogFSCopyFileResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).LogFSCopyFile(inValue)
        Return retVal.LogFSCopyFileR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_LogFSCopyFileAsync(ByVal request As RALVAVEL.OpenControl.LogFSCopyFileRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSCopyFileResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.LogFSCopyFileAsync
        Return MyBase.Channel.LogFSCopyFileAsync(request)
    End Function
    
    ''' <summary>
    ''' After awaiting this task, read LogFSCopyFileR from the response to get the same value the
    ''' synchronous wrapper returns.
    ''' </summary>
    Public Function LogFSCopyFileAsync(ByVal LogFSCopyFile As RALVAVEL.OpenControl.LogFSCopyFile) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSCopyFileResponse)
        Dim inValue As RALVAVEL.OpenControl.LogFSCopyFileRequest = New RALVAVEL.OpenControl.LogFSCopyFileRequest()
        inValue.LogFSCopyFile = LogFSCopyFile
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).LogFSCopyFileAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Explicit LogFSGetInfo implementation that passes the LogFSGetInfoRequest through untouched.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_LogFSGetInfo(ByVal request As RALVAVEL.OpenControl.LogFSGetInfoRequest) As RALVAVEL.OpenControl.LogFSGetInfoResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.LogFSGetInfo
        Return MyBase.Channel.LogFSGetInfo(request)
    End Function
    
    ''' <summary>
    ''' The result is the LogFSGetInfoR element of the reply, returned as the service sent it
    ''' without copying or reshaping.
    ''' </summary>
    Public Function LogFSGetInfo(ByVal LogFSGetInfo1 As RALVAVEL.OpenControl.LogFSGetInfo) As RALVAVEL.OpenControl.LogFSGetInfoR
        Dim inValue As RALVAVEL.OpenControl.LogFSGetInfoRequest = New RALVAVEL.OpenControl.LogFSGetInfoRequest()
        inValue.LogFSGetInfo = LogFSGetInfo1
        Dim retVal As RALVAVEL.OpenControl.LogFSGetInfoResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).LogFSGetInfo(inValue)
        ' A reply whose LogFSGetInfoR member is Nothing is returned as Nothing, because no check
        ' is made before returning it.
        Return retVal.LogFSGetInfoR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_LogFSGetInfoAsync(ByVal request As RALVAVEL.OpenControl.LogFSGetInfoRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSGetInfoResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.LogFSGetInfoAsync
        Return MyBase.Channel.LogFSGetInfoAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the channel's Task of the whole LogFSGetInfoResponse, and the caller unwraps
    ''' LogFSGetInfoR after awaiting.
    ''' </summary>
    Public Function LogFSGetInfoAsync(ByVal LogFSGetInfo As RALVAVEL.OpenControl.LogFSGetInfo) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSGetInfoResponse)
        Dim inValue As RALVAVEL.OpenControl.LogFSGetInfoRequest = New RALVAVEL.OpenControl.LogFSGetInfoRequest()
        inValue.LogFSGetInfo = LogFSGetInfo
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).LogFSGetInfoAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Explicit GetAvailableCustomEvents implementation, one more direct pass-through of the
    ''' request message to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_GetAvailableCustomEvents(ByVal request As RALVAVEL.OpenControl.GetAvailableCustomEventsRequest) As RALVAVEL.OpenControl.GetAvailableCustomEventsResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.GetAvailableCustomEvents
        Return MyBase.Channel.GetAvailableCustomEvents(request)
    End Function
    
    ''' <summary>
    ''' The wrapper sends the caller's GetAvailableCustomEvents body and returns
    ''' GetAvailableCustomEventsR. Whatever list or structure that type holds is passed back as it
    ''' arrived.
    ''' </summary>
    Public Function GetAvailableCustomEvents(ByVal GetAvailableCustomEvents1 As RALVAVEL.OpenControl.GetAvailableCustomEvents) As RALVAVEL.OpenControl.GetAvailableCustomEventsR
        Dim inValue As RALVAVEL.OpenControl.GetAvailableCustomEventsRequest = New RALVAVEL.OpenControl.GetAvailableCustomEventsRequest()
        inValue.GetAvailableCustomEvents = GetAvailableCustomEvents1
        Dim retVal As RALVAVEL.OpenControl.GetAvailableCustomEventsResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).GetAvailableCustomEvents(inValue)
        ' Unwrapping happens only after the blocking call completes, so the returned value always
        ' comes from this call's own response.
        Return retVal.GetAvailableCustomEventsR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_GetAvailableCustomEventsAsync(ByVal request As RALVAVEL.OpenControl.GetAvailableCustomEventsRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetAvailableCustomEventsResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.GetAvailableCustomEventsAsync
        Return MyBase.Channel.GetAvailableCustomEventsAsync(request)
    End Function
    
    ''' <summary>
    ''' Async counterpart that returns the full GetAvailableCustomEventsResponse task without
    ''' unwrapping it.
    ''' </summary>
    Public Function GetAvailableCustomEventsAsync(ByVal GetAvailableCustomEvents As RALVAVEL.OpenControl.GetAvailableCustomEvents) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetAvailableCustomEventsResponse)
        Dim inValue As RALVAVEL.OpenControl.GetAvailableCustomEventsRequest = New RALVAVEL.OpenControl.GetAvailableCustomEventsRequest()
        inValue.GetAvailableCustomEvents = GetAvailableCustomEvents
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).GetAvailableCustomEventsAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Explicit GetSysTick implementation. Like the other explicit members, it is still public and
    ''' can be called directly with a built request.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_GetSysTick(ByVal request As RALVAVEL.OpenControl.GetSysTickRequest) As RALVAVEL.OpenControl.GetSysTickResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.GetSysTick
        Return MyBase.Channel.GetSysTick(request)
    End Function
    
    ''' <summary>
    ''' Each call sends a fresh request, and no previously read value is cached on the proxy, so
    ''' repeated calls always ask the service again.
    ''' </summary>
    Public Function GetSysTick(ByVal GetSysTick1 As RALVAVEL.OpenControl.GetSysTick) As RALVAVEL.OpenControl.GetSysTickR
        Dim inValue As RALVAVEL.OpenControl.GetSysTickRequest = New RALVAVEL.OpenControl.GetSysTickRequest()
        inValue.GetSysTick = GetSysTick1
        ' Round-trip time over the channel is included in when this value reaches the caller; the
        ' wrapper does not adjust it.
        Dim retVal As RALVAVEL.OpenControl.GetSysTickResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).GetSysTick(inValue)
        Return retVal.GetSysTickR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_GetSysTickAsync(ByVal request As RALVAVEL.OpenControl.GetSysTickRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetSysTickResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.GetSysTickAsync
        Return MyBase.Channel.GetSysTickAsync(request)
    End Function
    
    ''' <summary>
    ''' Because the task is returned unawaited, a caller may start several such calls before
    ''' awaiting any of them, within whatever concurrency the channel allows.
    ''' </summary>
    Public Function GetSysTickAsync(ByVal GetSysTick As RALVAVEL.OpenControl.GetSysTick) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetSysTickResponse)
        Dim inValue As RALVAVEL.OpenControl.GetSysTickRequest = New RALVAVEL.OpenControl.GetSysTickRequest()
        inValue.GetSysTick = GetSysTick
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).GetSysTickAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Explicit GetProcessConfNum implementation that forwards GetProcessConfNumRequest to the
    ''' channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_GetProcessConfNum(ByVal request As RALVAVEL.OpenControl.GetProcessConfNumRequest) As RALVAVEL.OpenControl.GetProcessConfNumResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.GetProcessConfNum
        Return MyBase.Channel.GetProcessConfNum(request)
    End Function
    
    ''' <summary>
    ''' The wrapper returns GetProcessConfNumR exactly as the service sent it; it does not interpret
    ''' or range-check the value.
    ''' </summary>
    Public Function GetProcessConfNum(ByVal GetProcessConfNum1 As RALVAVEL.OpenControl.GetProcessConfNum) As RALVAVEL.OpenControl.GetProcessConfNumR
        Dim inValue As RALVAVEL.OpenControl.GetProcessConfNumRequest = New RALVAVEL.OpenControl.GetProcessConfNumRequest()
        inValue.GetProcessConfNum = GetProcessConfNum1
        Dim retVal As RALVAVEL.OpenControl.GetProcessConfNumResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).GetProcessConfNum(inValue)
        ' If the response carries no GetProcessConfNumR element, Nothing is returned to the
        ' caller.
        Return retVal.GetProcessConfNumR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_GetProcessConfNumAsync(ByVal request As RALVAVEL.OpenControl.GetProcessConfNumRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetProcessConfNumResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.GetProcessConfNumAsync
        Return MyBase.Channel.GetProcessConfNumAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the task of the full GetProcessConfNumResponse, so callers that need only the R
    ''' value unwrap it after awaiting.
    ''' </summary>
    Public Function GetProcessConfNumAsync(ByVal GetProcessConfNum As RALVAVEL.OpenControl.GetProcessConfNum) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetProcessConfNumResponse)
        Dim inValue As RALVAVEL.OpenControl.GetProcessConfNumRequest = New RALVAVEL.OpenControl.GetProcessConfNumRequest()
        inValue.GetProcessConfNum = GetProcessConfNum
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).GetProcessConfNumAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Explicit MonOpenChannel implementation. It forwards the message and does not record anything
    ''' on the proxy about what was opened.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_MonOpenChannel(ByVal request As RALVAVEL.OpenControl.MonOpenChannelRequest) As RALVAVEL.OpenControl.MonOpenChannelResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.MonOpenChannel
        Return MyBase.Channel.MonOpenChannel(request)
    End Function
    
    ''' <summary>
    ''' Any identifier the service hands back is only inside MonOpenChannelR. The caller must keep
    ''' it for later Mon* calls, because this class stores no such value.
    ''' </summary>
    Public Function MonOpenChannel(ByVal MonOpenChannel1 As RALVAVEL.OpenControl.MonOpenChannel) As RALVAVEL.OpenControl.MonOpenChannelR
        Dim inValue As RALVAVEL.OpenControl.MonOpenChannelRequest = New RALVAVEL.OpenControl.MonOpenChannelRequest()
        inValue.MonOpenChannel = MonOpenChannel1
        Dim retVal As RALVAVEL.OpenControl.MonOpenChannelResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).MonOpenChannel(inValue)
        ' The returned object is the caller's only handle on the result of this call; nothing here
        ' pairs it with a later MonCloseChannel.
        Return retVal.MonOpenChannelR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_MonOpenChannelAsync(ByVal request As RALVAVEL.OpenControl.MonOpenChannelRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.MonOpenChannelResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.MonOpenChannelAsync
        Return MyBase.Channel.MonOpenChannelAsync(request)
    End Function
    
    ''' <summary>
    ''' The async form gives the whole MonOpenChannelResponse, so the caller reads MonOpenChannelR
    ''' from it after awaiting.
    ''' </summary>
    Public Function MonOpenChannelAsync(ByVal MonOpenChannel As RALVAVEL.OpenControl.MonOpenChannel) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.MonOpenChannelResponse)
        Dim inValue As RALVAVEL.OpenControl.MonOpenChannelRequest = New RALVAVEL.OpenControl.MonOpenChannelRequest()
        inValue.MonOpenChannel = MonOpenChannel
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).MonOpenChannelAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Explicit MonCloseChannel implementation that forwards the request unchanged to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_MonCloseChannel(ByVal request As RALVAVEL.OpenControl.MonCloseChannelRequest) As RALVAVEL.OpenControl.MonCloseChannelResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.MonCloseChannel
        Return MyBase.Channel.MonCloseChannel(request)
    End Function
    
    ''' <summary>
    ''' This closes nothing on the proxy itself; the WCF channel inherited from ClientBase stays as
    ''' it was after the call.
    ''' </summary>
    Public Function MonCloseChannel(ByVal MonCloseChannel1 As RALVAVEL.OpenControl.MonCloseChannel) As RALVAVEL.OpenControl.MonCloseChannelR
        Dim inValue As RALVAVEL.OpenControl.MonCloseChannelRequest = New RALVAVEL.OpenControl.MonCloseChannelRequest()
        inValue.MonCloseChannel = MonCloseChannel1
        Dim retVal As RALVAVEL.OpenControl.MonCloseChannelResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).MonCloseChannel(inValue)
        Return retVal.MonCloseChannelR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_MonCloseChannelAsync(ByVal request As RALVAVEL.OpenControl.MonCloseChannelRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.MonCloseChannelResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.MonCloseChannelAsync
        Return MyBase.Channel.MonCloseChannelAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the unawaited task for MonCloseChannelResponse, and errors surface when the task is
    ''' awaited.
    ''' </summary>
    Public Function MonCloseChannelAsync(ByVal MonCloseChannel As RALVAVEL.OpenControl.MonCloseChannel) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.MonCloseChannelResponse)
        Dim inValue As RALVAVEL.OpenControl.MonCloseChannelRequest = New RALVAVEL.OpenControl.MonCloseChannelRequest()
        inValue.MonCloseChannel = MonCloseChannel
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).MonCloseChannelAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Explicit MonAddVariable implementation, a direct pass-through of MonAddVariableRequest to
    ''' the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_MonAddVariable(ByVal request As RALVAVEL.OpenControl.MonAddVariableRequest) As RALVAVEL.OpenControl.MonAddVariableResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.MonAddVariable
        Return MyBase.Channel.MonAddVariable(request)
    End Function
    
    ''' <summary>
    ''' Whatever selects the target and the variable is inside the MonAddVariable body. The wrapper
    ''' does not inspect it, so adding the same variable twice is handled only by the service.
    ''' </summary>
    Public Function MonAddVariable(ByVal MonAddVariable1 As RALVAVEL.OpenControl.MonAddVariable) As RALVAVEL.OpenControl.MonAddVariableR
        Dim inValue As RALVAVEL.OpenControl.MonAddVariableRequest = New RALVAVEL.OpenControl.MonAddVariableRequest()
        inValue.MonAddVariable = MonAddVariable1
        Dim retVal As RALVAVEL.OpenControl.MonAddVariableResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).MonAddVariable(inValue)
        Return retVal.MonAddVariableR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_MonAddVariableAsync(ByVal request As RALVAVEL.OpenControl.MonAddVariableRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.MonAddVariableResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.MonAddVariableAsync
        Return MyBase.Channel.MonAddVariableAsync(request)
    End Function
    
    ''' <summary>
    ''' Async wrapper that returns Task(Of MonAddVariableResponse), leaving the MonAddVariableR
    ''' unwrap to the caller.
    ''' </summary>
    Public Function MonAddVariableAsync(ByVal MonAddVariable As RALVAVEL.OpenControl.MonAddVariable) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.MonAddVariableResponse)
        Dim inValue As RALVAVEL.OpenControl.MonAddVariableRequest = New RALVAVEL.OpenControl.MonAddVariableRequest()
        inValue.MonAddVariable = MonAddVariable
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).MonAddVariableAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Explicit MonDeleteVariable implementation that forwards MonDeleteVariableRequest to the
    ''' channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_MonDeleteVariable(ByVal request As RALVAVEL.OpenControl.MonDeleteVariableRequest) As RALVAVEL.OpenControl.MonDeleteVariableResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.MonDeleteVariable
        Return MyBase.Channel.MonDeleteVariable(request)
    End Function
    
    ''' <summary>
    ''' Deleting a variable that was never added is not guarded here; the request is sent and the
    ''' service's reply or fault comes back as is.
    ''' </summary>
    Public Function MonDeleteVariable(ByVal MonDeleteVariable1 As RALVAVEL.OpenControl.MonDeleteVariable) As RALVAVEL.OpenControl.MonDeleteVariableR
        Dim inValue As RALVAVEL.OpenControl.MonDeleteVariableRequest = New RALVAVEL.OpenControl.MonDeleteVariableRequest()
        inValue.MonDeleteVariable = MonDeleteVariable1
        Dim retVal As RALVAVEL.OpenControl.MonDeleteVariableResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).MonDeleteVariable(inValue)
        Return retVal.MonDeleteVariableR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_MonDeleteVariableAsync(ByVal request As RALVAVEL.OpenControl.MonDeleteVariableRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.MonDeleteVariableResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.MonDeleteVariableAsync
        Return MyBase.Channel.MonDeleteVariableAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the channel's task for the full MonDeleteVariableResponse.
    ''' </summary>
    Public Function MonDeleteVariableAsync(ByVal MonDeleteVariable As RALVAVEL.OpenControl.MonDeleteVariable) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.MonDeleteVariableResponse)
        Dim inValue As RALVAVEL.OpenControl.MonDeleteVariableRequest = New RALVAVEL.OpenControl.MonDeleteVariableRequest()
        inValue.MonDeleteVariable = MonDeleteVariable
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).MonDeleteVariableAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Explicit MonStartSampling implementation, forwarding the request unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_MonStartSampling(ByVal request As RALVAVEL.OpenControl.MonStartSamplingRequest) As RALVAVEL.OpenControl.MonStartSamplingResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.MonStartSampling
        Return MyBase.Channel.MonStartSampling(request)
    End Function
    
    ''' <summary>
    ''' No local flag records that sampling has started, so calling this twice sends two independent
    ''' requests.
    ''' </summary>
    Public Function MonStartSampling(ByVal MonStartSampling1 As RALVAVEL.OpenControl.MonStartSampling) As RALVAVEL.OpenControl.MonStartSamplingR
        Dim inValue As RALVAVEL.OpenControl.MonStartSamplingRequest = New RALVAVEL.OpenControl.MonStartSamplingRequest()
        inValue.MonStartSampling = MonStartSampling1
        Dim retVal As RALVAVEL.OpenControl.MonStartSamplingResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).MonStartSampling(inValue)
        Return retVal.MonStartSamplingR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_MonStartSamplingAsync(ByVal request As RALVAVEL.OpenControl.MonStartSamplingRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.MonStartSamplingResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.MonStartSamplingAsync
        Return MyBase.Channel.MonStartSamplingAsync(request)
    End Function
    
    ''' <summary>
    ''' Async wrapper whose task completes when the service has answered the start request, with the
    ''' full MonStartSamplingResponse as its result.
    ''' </summary>
    Public Function MonStartSamplingAsync(ByVal MonStartSampling As RALVAVEL.OpenControl.MonStartSampling) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.MonStartSamplingResponse)
        Dim inValue As RALVAVEL.OpenControl.MonStartSamplingRequest = New RALVAVEL.OpenControl.MonStartSamplingRequest()
        inValue.MonStartSampling = MonStartSampling
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).MonStartSamplingAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Explicit MonStopSampling implementation that forwards MonStopSamplingRequest to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_MonStopSampling(ByVal request As RALVAVEL.OpenControl.MonStopSamplingRequest) As RALVAVEL.OpenControl.MonStopSamplingResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.MonStopSampling
        Return MyBase.Channel.MonStopSampling(request)
    End Function
    
    ''' <summary>
    ''' The proxy does not check whether MonStartSampling was called first; any ordering rule is
    ''' enforced only by the service's reply.
    ''' </summary>
    Public Function MonStopSampling(ByVal MonStopSampling1 As RALVAVEL.OpenControl.MonStopSampling) As RALVAVEL.OpenControl.MonStopSamplingR
        Dim inValue As RALVAVEL.OpenControl.MonStopSamplingRequest = New RALVAVEL.OpenControl.MonStopSamplingRequest()
        inValue.MonStopSampling = MonStopSampling1
        Dim retVal As RALVAVEL.OpenControl.MonStopSamplingResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).MonStopSampling(inValue)
        Return retVal.MonStopSamplingR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_MonStopSamplingAsync(ByVal request As RALVAVEL.OpenControl.MonStopSamplingRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.MonStopSamplingResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.MonStopSamplingAsync
        Return MyBase.Channel.MonStopSamplingAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the unawaited MonStopSamplingResponse task, so exceptions appear when the caller
    ''' awaits it.
    ''' </summary>
    Public Function MonStopSamplingAsync(ByVal MonStopSampling As RALVAVEL.OpenControl.MonStopSampling) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.MonStopSamplingResponse)
        Dim inValue As RALVAVEL.OpenControl.MonStopSamplingRequest = New RALVAVEL.OpenControl.MonStopSamplingRequest()
        inValue.MonStopSampling = MonStopSampling
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).MonStopSamplingAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Explicit MonGetVariable implementation that forwards MonGetVariableRequest to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_MonGetVariable(ByVal request As RALVAVEL.OpenControl.MonGetVariableRequest) As RALVAVEL.OpenControl.MonGetVariableResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.MonGetVariable
        Return MyBase.Channel.MonGetVariable(request)
    End Function
    
    ''' <summary>
    ''' Each call fetches a fresh reply; MonGetVariableR is returned as received, with no buffering
    ''' of earlier results on the proxy.
    ''' </summary>
    Public Function MonGetVariable(ByVal MonGetVariable1 As RALVAVEL.OpenControl.MonGetVariable) As RALVAVEL.OpenControl.MonGetVariableR
        Dim inValue As RALVAVEL.OpenControl.MonGetVariableRequest = New RALVAVEL.OpenControl.MonGetVariableRequest()
        inValue.MonGetVariable = MonGetVariable1
        Dim retVal As RALVAVEL.OpenControl.MonGetVariableResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).MonGetVariable(inValue)
        Return retVal.MonGetVariableR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_MonGetVariableAsync(ByVal request As RALVAVEL.OpenControl.MonGetVariableRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.MonGetVariableResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.MonGetVariableAsync
        Return MyBase.Channel.MonGetVariableAsync(request)
    End Function
    
    ''' <summary>
    ''' Async wrapper returning the full MonGetVariableResponse task, which can be polled by
    ''' repeated awaited calls without blocking a thread per request.
    ''' </summary>
    Public Function MonGetVariableAsync(ByVal MonGetVariable As RALVAVEL.OpenControl.MonGetVariable) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.MonGetVariableResponse)
        Dim inValue As RALVAVEL.OpenControl.MonGetVariableRequest = New RALVAVEL.OpenControl.MonGetVariableRequest()
        inValue.MonGetVariable = MonGetVariable
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).MonGetVariableAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Explicit CheckHistory implementation that passes CheckHistoryRequest straight to the
    ''' channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_CheckHistory(ByVal request As RALVAVEL.OpenControl.CheckHistoryRequest) As RALVAVEL.OpenControl.CheckHistoryResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.CheckHistory
        Return MyBase.Channel.CheckHistory(request)
    End Function
    
    ''' <summary>
    ''' The wrapper returns CheckHistoryR as sent by the service and adds no interpretation of its
    ''' contents.
    ''' </summary>
    Public Function CheckHistory(ByVal CheckHistory1 As RALVAVEL.OpenControl.CheckHistory) As RALVAVEL.OpenControl.CheckHistoryR
        Dim inValue As RALVAVEL.OpenControl.CheckHistoryRequest = New RALVAVEL.OpenControl.CheckHistoryRequest()
        inValue.CheckHistory = CheckHistory1
        Dim retVal As RALVAVEL.OpenControl.CheckHistoryResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).CheckHistory(inValue)
        Return retVal.CheckHistoryR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_CheckHistoryAsync(ByVal request As RALVAVEL.OpenControl.CheckHistoryRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.CheckHistoryResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.CheckHistoryAsync
        Return MyBase.Channel.CheckHistoryAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the task of the whole CheckHistoryResponse, so the caller unwraps CheckHistoryR
    ''' after awaiting.
    ''' </summary>
    Public Function CheckHistoryAsync(ByVal CheckHistory As RALVAVEL.OpenControl.CheckHistory) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.CheckHistoryResponse)
        Dim inValue As RALVAVEL.OpenControl.CheckHistoryRequest = New RALVAVEL.OpenControl.CheckHistoryRequest()
        inValue.CheckHistory = CheckHistory
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).CheckHistoryAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Explicit ReadHistoryEmergMsg implementation. Callers build the ReadHistoryEmergMsgRequest
    ''' themselves and read the reply from the ReadHistoryEmergMsgResponse it returns.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_ReadHistoryEmergMsg(ByVal request As RALVAVEL.OpenControl.ReadHistoryEmergMsgRequest) As RALVAVEL.OpenControl.ReadHistoryEmergMsgResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.ReadHistoryEmergMsg
        ' Forwards the prebuilt message to the channel unchanged, so a caller-supplied request
        ' object is sent exactly as filled in.
        Return MyBase.Channel.ReadHistoryEmergMsg(request)
    End Function
    
End Class
