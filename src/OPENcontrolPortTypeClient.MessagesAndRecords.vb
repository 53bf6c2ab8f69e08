' Exposes the operations of the OPENcontrolPortType service contract to callers through a
' ClientBase proxy, grouped operation by operation in sync and async forms. Most forms appear in
' two shapes. One is a contract-implementing member that passes a complete XRequest wrapper
' straight to the inner channel. The other is a public convenience member that takes the bare
' message, wraps it in a new XRequest, and calls back through the contract so the call reaches the
' implementing member. Sync convenience members then return only the XR field of the response,
' while async ones return the task for the whole response. No fields are declared here and nothing
' catches exceptions, so calls share only the ClientBase channel and channel or service faults
' reach the caller unchanged.
Option Strict On
Option Explicit On

Imports System


Partial Public Class OPENcontrolPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of RALVAVEL.OpenControl.OPENcontrolPortType)
    Implements RALVAVEL.OpenControl.OPENcontrolPortType
    
    ''' <summary>
    ''' Sync convenience entry: the caller passes only the inner message and gets back only the
    ''' ReadHistoryEmergMsgR part, so the request and response wrappers never leave this method. The
    ''' call blocks the calling thread until the channel returns a reply or throws.
    ''' </summary>
    Public Function ReadHistoryEmergMsg(ByVal ReadHistoryEmergMsg1 As RALVAVEL.OpenControl.ReadHistoryEmergMsg) As RALVAVEL.OpenControl.ReadHistoryEmergMsgR
        ' A new wrapper is built on every call, so concurrent callers never share a request object
        ' and nothing from an earlier request carries over.
        Dim inValue As RALVAVEL.OpenControl.ReadHistoryEmergMsgRequest = New RALVAVEL.OpenControl.ReadHistoryEmergMsgRequest()
        ' The wrapper just holds the caller's reference; whatever was passed, Nothing included,
        ' goes into the request as is, with no check at this layer.
        inValue.ReadHistoryEmergMsg = ReadHistoryEmergMsg1
        ' Calling through the contract type rather than on Me dispatches to whichever member
        ' implements the contract's ReadHistoryEmergMsg operation, and that member is the one that
        ' talks to the channel. Trace: ReadHistoryEmergMsg(m) builds a request holding m, this
        ' contract call sends it, and the response it returns is read on the next line.
        Dim retVal As RALVAVEL.OpenControl.ReadHistoryEmergMsgResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).ReadHistoryEmergMsg(inValue)
        ' Only the result field leaves this method; callers that need the response wrapper itself
        ' must call the contract-level member instead.
        Return retVal.ReadHistoryEmergMsgR
    End Function
    
    ''' <summary>
    ''' The Advanced editor-browsable setting hides this member from default IntelliSense listings,
    ''' which steers callers toward the overload taking the bare message. It is bound to the
    ''' contract's async operation through Implements, so its public name does not have to match the
    ''' contract's.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_ReadHistoryEmergMsgAsync(ByVal request As RALVAVEL.OpenControl.ReadHistoryEmergMsgRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.ReadHistoryEmergMsgResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.ReadHistoryEmergMsgAsync
        ' Hands the prepared request unchanged to the ClientBase inner channel. The returned task
        ' completes with the full response or faults with the channel's exception.
        Return MyBase.Channel.ReadHistoryEmergMsgAsync(request)
    End Function
    
    ''' <summary>
    ''' Async convenience entry: it wraps the message the same way as the sync form but returns the
    ''' task for the whole ReadHistoryEmergMsgResponse, so the caller reads ReadHistoryEmergMsgR
    ''' from the awaited result. The method does not await, so the wrapper is built before the
    ''' method returns and only the remote call is deferred.
    ''' </summary>
    Public Function ReadHistoryEmergMsgAsync(ByVal ReadHistoryEmergMsg As RALVAVEL.OpenControl.ReadHistoryEmergMsg) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.ReadHistoryEmergMsgResponse)
        Dim inValue As RALVAVEL.OpenControl.ReadHistoryEmergMsgRequest = New RALVAVEL.OpenControl.ReadHistoryEmergMsgRequest()
        inValue.ReadHistoryEmergMsg = ReadHistoryEmergMsg
        ' The contract route lands on the Advanced-marked async implementation just above, which
        ' forwards to the channel.
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).ReadHistoryEmergMsgAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Contract implementation for ReadHistoryErrorMsg. It takes an already wrapped request and
    ''' returns the full response with no checks or changes, so any validation of the request
    ''' happens beyond this class.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_ReadHistoryErrorMsg(ByVal request As RALVAVEL.OpenControl.ReadHistoryErrorMsgRequest) As RALVAVEL.OpenControl.ReadHistoryErrorMsgResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.ReadHistoryErrorMsg
        ' A blocking channel call. Failures arrive as exceptions from the channel, not as a
        ' special response value.
        Return MyBase.Channel.ReadHistoryErrorMsg(request)
    End Function
    
    ''' <summary>
    ''' Follows the same wrap, call through the contract, unwrap sequence as ReadHistoryEmergMsg,
    ''' applied to the ReadHistoryErrorMsg operation.
    ''' </summary>
    Public Function ReadHistoryErrorMsg(ByVal ReadHistoryErrorMsg1 As RALVAVEL.OpenControl.ReadHistoryErrorMsg) As RALVAVEL.OpenControl.ReadHistoryErrorMsgR
        Dim inValue As RALVAVEL.OpenControl.ReadHistoryErrorMsgRequest = New RALVAVEL.OpenControl.ReadHistoryErrorMsgRequest()
        inValue.ReadHistoryErrorMsg = ReadHistoryErrorMsg1
        ' This contract call reaches the implementing member declared just above, which sends the
        ' request over the channel.
        Dim retVal As RALVAVEL.OpenControl.ReadHistoryErrorMsgResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).ReadHistoryErrorMsg(inValue)
        ' Returns only ReadHistoryErrorMsgR from the reply and drops the wrapper.
        Return retVal.ReadHistoryErrorMsgR
    End Function
    
    ''' <summary>
    ''' Async contract implementation for ReadHistoryErrorMsg, hidden from default IntelliSense like
    ''' its sync counterpart.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_ReadHistoryErrorMsgAsync(ByVal request As RALVAVEL.OpenControl.ReadHistoryErrorMsgRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.ReadHistoryErrorMsgResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.ReadHistoryErrorMsgAsync
        ' Returns the channel's task directly without awaiting it, so no continuation runs inside
        ' this class and any error travels inside the task.
        Return MyBase.Channel.ReadHistoryErrorMsgAsync(request)
    End Function
    
    ''' <summary>
    ''' Async convenience form for ReadHistoryErrorMsg. Unlike the sync form it does not unwrap, so
    ''' the task result is the response wrapper and the caller reads ReadHistoryErrorMsgR from it.
    ''' </summary>
    Public Function ReadHistoryErrorMsgAsync(ByVal ReadHistoryErrorMsg As RALVAVEL.OpenControl.ReadHistoryErrorMsg) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.ReadHistoryErrorMsgResponse)
        Dim inValue As RALVAVEL.OpenControl.ReadHistoryErrorMsgRequest = New RALVAVEL.OpenControl.ReadHistoryErrorMsgRequest()
        inValue.ReadHistoryErrorMsg = ReadHistoryErrorMsg
        ' Dispatches through the contract to the async implementation above rather than reaching
        ' the channel directly, so both routes send through the same member.
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).ReadHistoryErrorMsgAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Contract implementation for ReadHistoryLogMsg: a direct pass-through of the wrapped request
    ''' to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_ReadHistoryLogMsg(ByVal request As RALVAVEL.OpenControl.ReadHistoryLogMsgRequest) As RALVAVEL.OpenControl.ReadHistoryLogMsgResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.ReadHistoryLogMsg
        Return MyBase.Channel.ReadHistoryLogMsg(request)
    End Function
    
    ''' <summary>
    ''' Sync convenience form for ReadHistoryLogMsg. It builds the request wrapper, sends it through
    ''' the contract-implementing member, and returns only ReadHistoryLogMsgR.
    ''' </summary>
    Public Function ReadHistoryLogMsg(ByVal ReadHistoryLogMsg1 As RALVAVEL.OpenControl.ReadHistoryLogMsg) As RALVAVEL.OpenControl.ReadHistoryLogMsgR
        Dim inValue As RALVAVEL.OpenControl.ReadHistoryLogMsgRequest = New RALVAVEL.OpenControl.ReadHistoryLogMsgRequest()
        inValue.ReadHistoryLogMsg = ReadHistoryLogMsg1
        ' Blocks until the reply arrives. If the channel throws, the exception passes straight
        ' through, because no handler sits here.
        Dim retVal As RALVAVEL.OpenControl.ReadHistoryLogMsgResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).ReadHistoryLogMsg(inValue)
        Return retVal.ReadHistoryLogMsgR
    End Function
    
    ''' <summary>
    ''' Async contract implementation for ReadHistoryLogMsg, bound by Implements and marked Advanced
    ''' so it stays out of default IntelliSense.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_ReadHistoryLogMsgAsync(ByVal request As RALVAVEL.OpenControl.ReadHistoryLogMsgRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.ReadHistoryLogMsgResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.ReadHistoryLogMsgAsync
        Return MyBase.Channel.ReadHistoryLogMsgAsync(request)
    End Function
    
    ''' <summary>
    ''' Async convenience form for ReadHistoryLogMsg. The caller receives the task for the full
    ''' response and must read ReadHistoryLogMsgR after awaiting it.
    ''' </summary>
    Public Function ReadHistoryLogMsgAsync(ByVal ReadHistoryLogMsg As RALVAVEL.OpenControl.ReadHistoryLogMsg) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.ReadHistoryLogMsgResponse)
        Dim inValue As RALVAVEL.OpenControl.ReadHistoryLogMsgRequest = New RALVAVEL.OpenControl.ReadHistoryLogMsgRequest()
        inValue.ReadHistoryLogMsg = ReadHistoryLogMsg
        ' The contract cast sends the call to the Advanced-marked async member above, which hands
        ' it to the channel.
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).ReadHistoryLogMsgAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Contract implementation for ReadHistoryAnomalyMsg, forwarding the wrapped request to the
    ''' channel unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_ReadHistoryAnomalyMsg(ByVal request As RALVAVEL.OpenControl.ReadHistoryAnomalyMsgRequest) As RALVAVEL.OpenControl.ReadHistoryAnomalyMsgResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.ReadHistoryAnomalyMsg
        Return MyBase.Channel.ReadHistoryAnomalyMsg(request)
    End Function
    
    ''' <summary>
    ''' Sync convenience form for ReadHistoryAnomalyMsg. The bare message goes in and the
    ''' ReadHistoryAnomalyMsgR part of the reply comes out.
    ''' </summary>
    Public Function ReadHistoryAnomalyMsg(ByVal ReadHistoryAnomalyMsg1 As RALVAVEL.OpenControl.ReadHistoryAnomalyMsg) As RALVAVEL.OpenControl.ReadHistoryAnomalyMsgR
        Dim inValue As RALVAVEL.OpenControl.ReadHistoryAnomalyMsgRequest = New RALVAVEL.OpenControl.ReadHistoryAnomalyMsgRequest()
        inValue.ReadHistoryAnomalyMsg = ReadHistoryAnomalyMsg1
        ' Goes through the contract so the member above, not this overload, performs the channel
        ' call; both share the name ReadHistoryAnomalyMsg only at the contract level.
        Dim retVal As RALVAVEL.OpenControl.ReadHistoryAnomalyMsgResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).ReadHistoryAnomalyMsg(inValue)
        Return retVal.ReadHistoryAnomalyMsgR
    End Function
    
    ''' <summary>
    ''' Async contract implementation for ReadHistoryAnomalyMsg; it returns the channel's task as
    ''' is.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_ReadHistoryAnomalyMsgAsync(ByVal request As RALVAVEL.OpenControl.ReadHistoryAnomalyMsgRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.ReadHistoryAnomalyMsgResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.ReadHistoryAnomalyMsgAsync
        Return MyBase.Channel.ReadHistoryAnomalyMsgAsync(request)
    End Function
    
    ''' <summary>
    ''' Async convenience form for ReadHistoryAnomalyMsg. Its result is the whole response wrapper,
    ''' not the unwrapped ReadHistoryAnomalyMsgR.
    ''' </summary>
    Public Function ReadHistoryAnomalyMsgAsync(ByVal ReadHistoryAnomalyMsg As RALVAVEL.OpenControl.ReadHistoryAnomalyMsg) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.ReadHistoryAnomalyMsgResponse)
        Dim inValue As RALVAVEL.OpenControl.ReadHistoryAnomalyMsgRequest = New RALVAVEL.OpenControl.ReadHistoryAnomalyMsgRequest()
        inValue.ReadHistoryAnomalyMsg = ReadHistoryAnomalyMsg
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).ReadHistoryAnomalyMsgAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Contract implementation for ReadCurrentErrorMsg, the first of the current-state readers,
    ''' which follow the same pass-through pattern as the history readers above.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_ReadCurrentErrorMsg(ByVal request As RALVAVEL.OpenControl.ReadCurrentErrorMsgRequest) As RALVAVEL.OpenControl.ReadCurrentErrorMsgResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.ReadCurrentErrorMsg
        Return MyBase.Channel.ReadCurrentErrorMsg(request)
    End Function
    
    ''' <summary>
    ''' Sync convenience form for ReadCurrentErrorMsg. It wraps the message, sends it through the
    ''' contract member above, and returns ReadCurrentErrorMsgR.
    ''' </summary>
    Public Function ReadCurrentErrorMsg(ByVal ReadCurrentErrorMsg1 As RALVAVEL.OpenControl.ReadCurrentErrorMsg) As RALVAVEL.OpenControl.ReadCurrentErrorMsgR
        Dim inValue As RALVAVEL.OpenControl.ReadCurrentErrorMsgRequest = New RALVAVEL.OpenControl.ReadCurrentErrorMsgRequest()
        inValue.ReadCurrentErrorMsg = ReadCurrentErrorMsg1
        ' The calling thread waits here for the channel's reply.
        Dim retVal As RALVAVEL.OpenControl.ReadCurrentErrorMsgResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).ReadCurrentErrorMsg(inValue)
        Return retVal.ReadCurrentErrorMsgR
    End Function
    
    ''' <summary>
    ''' Async contract implementation for ReadCurrentErrorMsg, marked Advanced like the other
    ''' request-level members.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_ReadCurrentErrorMsgAsync(ByVal request As RALVAVEL.OpenControl.ReadCurrentErrorMsgRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.ReadCurrentErrorMsgResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.ReadCurrentErrorMsgAsync
        Return MyBase.Channel.ReadCurrentErrorMsgAsync(request)
    End Function
    
    ''' <summary>
    ''' Async convenience form for ReadCurrentErrorMsg, returning the task for the full
    ''' ReadCurrentErrorMsgResponse.
    ''' </summary>
    Public Function ReadCurrentErrorMsgAsync(ByVal ReadCurrentErrorMsg As RALVAVEL.OpenControl.ReadCurrentErrorMsg) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.ReadCurrentErrorMsgResponse)
        Dim inValue As RALVAVEL.OpenControl.ReadCurrentErrorMsgRequest = New RALVAVEL.OpenControl.ReadCurrentErrorMsgRequest()
        inValue.ReadCurrentErrorMsg = ReadCurrentErrorMsg
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).ReadCurrentErrorMsgAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Contract implementation for ReadCurrentEmergMsg, passing the wrapped request straight to the
    ''' channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_ReadCurrentEmergMsg(ByVal request As RALVAVEL.OpenControl.ReadCurrentEmergMsgRequest) As RALVAVEL.OpenControl.ReadCurrentEmergMsgResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.ReadCurrentEmergMsg
        Return MyBase.Channel.ReadCurrentEmergMsg(request)
    End Function
    
    ''' <summary>
    ''' Sync convenience form for ReadCurrentEmergMsg. Example trace: ReadCurrentEmergMsg(m) creates
    ''' a ReadCurrentEmergMsgRequest holding m, the contract call reaches the member above and then
    ''' the channel, and the method returns the reply's ReadCurrentEmergMsgR.
    ''' </summary>
    Public Function ReadCurrentEmergMsg(ByVal ReadCurrentEmergMsg1 As RALVAVEL.OpenControl.ReadCurrentEmergMsg) As RALVAVEL.OpenControl.ReadCurrentEmergMsgR
        Dim inValue As RALVAVEL.OpenControl.ReadCurrentEmergMsgRequest = New RALVAVEL.OpenControl.ReadCurrentEmergMsgRequest()
        inValue.ReadCurrentEmergMsg = ReadCurrentEmergMsg1
        Dim retVal As RALVAVEL.OpenControl.ReadCurrentEmergMsgResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).ReadCurrentEmergMsg(inValue)
        Return retVal.ReadCurrentEmergMsgR
    End Function
    
    ''' <summary>
    ''' Async contract implementation for ReadCurrentEmergMsg; the returned task is the channel's
    ''' own.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_ReadCurrentEmergMsgAsync(ByVal request As RALVAVEL.OpenControl.ReadCurrentEmergMsgRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.ReadCurrentEmergMsgResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.ReadCurrentEmergMsgAsync
        Return MyBase.Channel.ReadCurrentEmergMsgAsync(request)
    End Function
    
    ''' <summary>
    ''' Async convenience form for ReadCurrentEmergMsg. Only the wrapping happens before it returns;
    ''' the caller awaits the response wrapper.
    ''' </summary>
    Public Function ReadCurrentEmergMsgAsync(ByVal ReadCurrentEmergMsg As RALVAVEL.OpenControl.ReadCurrentEmergMsg) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.ReadCurrentEmergMsgResponse)
        Dim inValue As RALVAVEL.OpenControl.ReadCurrentEmergMsgRequest = New RALVAVEL.OpenControl.ReadCurrentEmergMsgRequest()
        inValue.ReadCurrentEmergMsg = ReadCurrentEmergMsg
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).ReadCurrentEmergMsgAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Contract implementation for ReadCurrentAnomalyMsg, forwarding to the channel with no
    ''' changes.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_ReadCurrentAnomalyMsg(ByVal request As RALVAVEL.OpenControl.ReadCurrentAnomalyMsgRequest) As RALVAVEL.OpenControl.ReadCurrentAnomalyMsgResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.ReadCurrentAnomalyMsg
        Return MyBase.Channel.ReadCurrentAnomalyMsg(request)
    End Function
    
    ''' <summary>
    ''' Sync convenience form for ReadCurrentAnomalyMsg, which unwraps ReadCurrentAnomalyMsgR from
    ''' the response.
    ''' </summary>
    Public Function ReadCurrentAnomalyMsg(ByVal ReadCurrentAnomalyMsg1 As RALVAVEL.OpenControl.ReadCurrentAnomalyMsg) As RALVAVEL.OpenControl.ReadCurrentAnomalyMsgR
        Dim inValue As RALVAVEL.OpenControl.ReadCurrentAnomalyMsgRequest = New RALVAVEL.OpenControl.ReadCurrentAnomalyMsgRequest()
        inValue.ReadCurrentAnomalyMsg = ReadCurrentAnomalyMsg1
        Dim retVal As RALVAVEL.OpenControl.ReadCurrentAnomalyMsgResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).ReadCurrentAnomalyMsg(inValue)
        Return retVal.ReadCurrentAnomalyMsgR
    End Function
    
    ''' <summary>
    ''' Async contract implementation for ReadCurrentAnomalyMsg, hidden from default IntelliSense.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_ReadCurrentAnomalyMsgAsync(ByVal request As RALVAVEL.OpenControl.ReadCurrentAnomalyMsgRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.ReadCurrentAnomalyMsgResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.ReadCurrentAnomalyMsgAsync
        Return MyBase.Channel.ReadCurrentAnomalyMsgAsync(request)
    End Function
    
    ''' <summary>
    ''' Async convenience form for ReadCurrentAnomalyMsg, returning the task for the whole
    ''' ReadCurrentAnomalyMsgResponse.
    ''' </summary>
    Public Function ReadCurrentAnomalyMsgAsync(ByVal ReadCurrentAnomalyMsg As RALVAVEL.OpenControl.ReadCurrentAnomalyMsg) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.ReadCurrentAnomalyMsgResponse)
        Dim inValue As RALVAVEL.OpenControl.ReadCurrentAnomalyMsgRequest = New RALVAVEL.OpenControl.ReadCurrentAnomalyMsgRequest()
        inValue.ReadCurrentAnomalyMsg = ReadCurrentAnomalyMsg
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).ReadCurrentAnomalyMsgAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Contract implementation for GetPTechSizes, a direct channel pass-through for a prepared
    ''' request.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_GetPTechSizes(ByVal request As RALVAVEL.OpenControl.GetPTechSizesRequest) As RALVAVEL.OpenControl.GetPTechSizesResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.GetPTechSizes
        Return MyBase.Channel.GetPTechSizes(request)
    End Function
    
    ''' <summary>
    ''' Sync convenience form for GetPTechSizes. It returns the GetPTechSizesR part and blocks until
    ''' the reply arrives.
    ''' </summary>
    Public Function GetPTechSizes(ByVal GetPTechSizes1 As RALVAVEL.OpenControl.GetPTechSizes) As RALVAVEL.OpenControl.GetPTechSizesR
        Dim inValue As RALVAVEL.OpenControl.GetPTechSizesRequest = New RALVAVEL.OpenControl.GetPTechSizesRequest()
        inValue.GetPTechSizes = GetPTechSizes1
        ' Routes through the contract to the member above, so there is one channel path for both
        ' call shapes.
        Dim retVal As RALVAVEL.OpenControl.GetPTechSizesResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).GetPTechSizes(inValue)
        Return retVal.GetPTechSizesR
    End Function
    
    ''' <summary>
    ''' Async contract implementation for GetPTechSizes; the channel task is returned without
    ''' awaiting.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_GetPTechSizesAsync(ByVal request As RALVAVEL.OpenControl.GetPTechSizesRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetPTechSizesResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.GetPTechSizesAsync
        Return MyBase.Channel.GetPTechSizesAsync(request)
    End Function
    
    ''' <summary>
    ''' Async convenience form for GetPTechSizes. The caller reads GetPTechSizesR from the awaited
    ''' response.
    ''' </summary>
    Public Function GetPTechSizesAsync(ByVal GetPTechSizes As RALVAVEL.OpenControl.GetPTechSizes) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetPTechSizesResponse)
        Dim inValue As RALVAVEL.OpenControl.GetPTechSizesRequest = New RALVAVEL.OpenControl.GetPTechSizesRequest()
        inValue.GetPTechSizes = GetPTechSizes
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).GetPTechSizesAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Contract implementation for LoadPTech, sending the wrapped request to the channel unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_LoadPTech(ByVal request As RALVAVEL.OpenControl.LoadPTechRequest) As RALVAVEL.OpenControl.LoadPTechResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.LoadPTech
        Return MyBase.Channel.LoadPTech(request)
    End Function
    
    ''' <summary>
    ''' Sync convenience form for LoadPTech. The LoadPTech message is wrapped and sent, and
    ''' LoadPTechR is returned. This class keeps nothing between this call and a GetPTechSizes call;
    ''' each is a separate channel exchange.
    ''' </summary>
    Public Function LoadPTech(ByVal LoadPTech1 As RALVAVEL.OpenControl.LoadPTech) As RALVAVEL.OpenControl.LoadPTechR
        Dim inValue As RALVAVEL.OpenControl.LoadPTechRequest = New RALVAVEL.OpenControl.LoadPTechRequest()
        inValue.LoadPTech = LoadPTech1
        Dim retVal As RALVAVEL.OpenControl.LoadPTechResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).LoadPTech(inValue)
        Return retVal.LoadPTechR
    End Function
    
    ''' <summary>
    ''' Async contract implementation for LoadPTech, marked Advanced.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_LoadPTechAsync(ByVal request As RALVAVEL.OpenControl.LoadPTechRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LoadPTechResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.LoadPTechAsync
        Return MyBase.Channel.LoadPTechAsync(request)
    End Function
    
    ''' <summary>
    ''' Async convenience form for LoadPTech, returning the task for the full LoadPTechResponse.
    ''' </summary>
    Public Function LoadPTechAsync(ByVal LoadPTech As RALVAVEL.OpenControl.LoadPTech) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LoadPTechResponse)
        Dim inValue As RALVAVEL.OpenControl.LoadPTechRequest = New RALVAVEL.OpenControl.LoadPTechRequest()
        inValue.LoadPTech = LoadPTech
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).LoadPTechAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Contract implementation for GetMarkerInfo, a pass-through of the wrapped request.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_GetMarkerInfo(ByVal request As RALVAVEL.OpenControl.GetMarkerInfoRequest) As RALVAVEL.OpenControl.GetMarkerInfoResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.GetMarkerInfo
        Return MyBase.Channel.GetMarkerInfo(request)
    End Function
    
    ''' <summary>
    ''' Sync convenience form for GetMarkerInfo, unwrapping GetMarkerInfoR from the reply.
    ''' </summary>
    Public Function GetMarkerInfo(ByVal GetMarkerInfo1 As RALVAVEL.OpenControl.GetMarkerInfo) As RALVAVEL.OpenControl.GetMarkerInfoR
        Dim inValue As RALVAVEL.OpenControl.GetMarkerInfoRequest = New RALVAVEL.OpenControl.GetMarkerInfoRequest()
        inValue.GetMarkerInfo = GetMarkerInfo1
        Dim retVal As RALVAVEL.OpenControl.GetMarkerInfoResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).GetMarkerInfo(inValue)
        Return retVal.GetMarkerInfoR
    End Function
    
    ''' <summary>
    ''' Async contract implementation for GetMarkerInfo; errors travel inside the returned task.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_GetMarkerInfoAsync(ByVal request As RALVAVEL.OpenControl.GetMarkerInfoRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetMarkerInfoResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.GetMarkerInfoAsync
        Return MyBase.Channel.GetMarkerInfoAsync(request)
    End Function
    
    ''' <summary>
    ''' Async convenience form for GetMarkerInfo. The task result is the response wrapper, not
    ''' GetMarkerInfoR itself.
    ''' </summary>
    Public Function GetMarkerInfoAsync(ByVal GetMarkerInfo As RALVAVEL.OpenControl.GetMarkerInfo) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetMarkerInfoResponse)
        Dim inValue As RALVAVEL.OpenControl.GetMarkerInfoRequest = New RALVAVEL.OpenControl.GetMarkerInfoRequest()
        inValue.GetMarkerInfo = GetMarkerInfo
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).GetMarkerInfoAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Contract implementation for ManagePartProgram, forwarding the prepared request to the
    ''' channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_ManagePartProgram(ByVal request As RALVAVEL.OpenControl.ManagePartProgramRequest) As RALVAVEL.OpenControl.ManagePartProgramResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.ManagePartProgram
        Return MyBase.Channel.ManagePartProgram(request)
    End Function
    
    ''' <summary>
    ''' Sync convenience form for ManagePartProgram. The ManagePartProgram message is wrapped and
    ''' sent, and only ManagePartProgramR is returned to the caller.
    ''' </summary>
    Public Function ManagePartProgram(ByVal ManagePartProgram1 As RALVAVEL.OpenControl.ManagePartProgram) As RALVAVEL.OpenControl.ManagePartProgramR
        Dim inValue As RALVAVEL.OpenControl.ManagePartProgramRequest = New RALVAVEL.OpenControl.ManagePartProgramRequest()
        inValue.ManagePartProgram = ManagePartProgram1
        Dim retVal As RALVAVEL.OpenControl.ManagePartProgramResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).ManagePartProgram(inValue)
        Return retVal.ManagePartProgramR
    End Function
    
    ''' <summary>
    ''' Async contract implementation for ManagePartProgram, hidden from default IntelliSense.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_ManagePartProgramAsync(ByVal request As RALVAVEL.OpenControl.ManagePartProgramRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.ManagePartProgramResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.ManagePartProgramAsync
        Return MyBase.Channel.ManagePartProgramAsync(request)
    End Function
    
    ''' <summary>
    ''' Async convenience form for ManagePartProgram, returning the task for the whole
    ''' ManagePartProgramResponse.
    ''' </summary>
    Public Function ManagePartProgramAsync(ByVal ManagePartProgram As RALVAVEL.OpenControl.ManagePartProgram) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.ManagePartProgramResponse)
        Dim inValue As RALVAVEL.OpenControl.ManagePartProgramRequest = New RALVAVEL.OpenControl.ManagePartProgramRequest()
        inValue.ManagePartProgram = ManagePartProgram
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).ManagePartProgramAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Contract implementation for LogFSOpenFile, the first of four LogFS operations that share the
    ''' same pass-through pattern.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_LogFSOpenFile(ByVal request As RALVAVEL.OpenControl.LogFSOpenFileRequest) As RALVAVEL.OpenControl.LogFSOpenFileResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.LogFSOpenFile
        Return MyBase.Channel.LogFSOpenFile(request)
    End Function
    
    ''' <summary>
    ''' Sync convenience form for LogFSOpenFile. This class holds nothing from the reply, so
    ''' anything a later LogFS call needs from LogFSOpenFileR must be carried by the caller into
    ''' that call's message.
    ''' </summary>
    Public Function LogFSOpenFile(ByVal LogFSOpenFile1 As RALVAVEL.OpenControl.LogFSOpenFile) As RALVAVEL.OpenControl.LogFSOpenFileR
        Dim inValue As RALVAVEL.OpenControl.LogFSOpenFileRequest = New RALVAVEL.OpenControl.LogFSOpenFileRequest()
        inValue.LogFSOpenFile = LogFSOpenFile1
        Dim retVal As RALVAVEL.OpenControl.LogFSOpenFileResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).LogFSOpenFile(inValue)
        Return retVal.LogFSOpenFileR
    End Function
    
    ''' <summary>
    ''' Async contract implementation for LogFSOpenFile; the channel task is returned as is.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_LogFSOpenFileAsync(ByVal request As RALVAVEL.OpenControl.LogFSOpenFileRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSOpenFileResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.LogFSOpenFileAsync
        Return MyBase.Channel.LogFSOpenFileAsync(request)
    End Function
    
    ''' <summary>
    ''' Async convenience form for LogFSOpenFile. The caller awaits the full response and reads
    ''' LogFSOpenFileR from it.
    ''' </summary>
    Public Function LogFSOpenFileAsync(ByVal LogFSOpenFile As RALVAVEL.OpenControl.LogFSOpenFile) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSOpenFileResponse)
        Dim inValue As RALVAVEL.OpenControl.LogFSOpenFileRequest = New RALVAVEL.OpenControl.LogFSOpenFileRequest()
        inValue.LogFSOpenFile = LogFSOpenFile
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).LogFSOpenFileAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Contract implementation for LogFSCloseFile, forwarding the wrapped request unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_LogFSCloseFile(ByVal request As RALVAVEL.OpenControl.LogFSCloseFileRequest) As RALVAVEL.OpenControl.LogFSCloseFileResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.LogFSCloseFile
        Return MyBase.Channel.LogFSCloseFile(request)
    End Function
    
    ''' <summary>
    ''' Sync convenience form for LogFSCloseFile, returning LogFSCloseFileR. Nothing here tracks
    ''' whether a matching LogFSOpenFile call was made.
    ''' </summary>
    Public Function LogFSCloseFile(ByVal LogFSCloseFile1 As RALVAVEL.OpenControl.LogFSCloseFile) As RALVAVEL.OpenControl.LogFSCloseFileR
        Dim inValue As RALVAVEL.OpenControl.LogFSCloseFileRequest = New RALVAVEL.OpenControl.LogFSCloseFileRequest()
        inValue.LogFSCloseFile = LogFSCloseFile1
        Dim retVal As RALVAVEL.OpenControl.LogFSCloseFileResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).LogFSCloseFile(inValue)
        Return retVal.LogFSCloseFileR
    End Function
    
    ''' <summary>
    ''' Async contract implementation for LogFSCloseFile, marked Advanced.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_LogFSCloseFileAsync(ByVal request As RALVAVEL.OpenControl.LogFSCloseFileRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSCloseFileResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.LogFSCloseFileAsync
        Return MyBase.Channel.LogFSCloseFileAsync(request)
    End Function
    
    ''' <summary>
    ''' Async convenience form for LogFSCloseFile, returning the task for the full response.
    ''' </summary>
    Public Function LogFSCloseFileAsync(ByVal LogFSCloseFile As RALVAVEL.OpenControl.LogFSCloseFile) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSCloseFileResponse)
        Dim inValue As RALVAVEL.OpenControl.LogFSCloseFileRequest = New RALVAVEL.OpenControl.LogFSCloseFileRequest()
        inValue.LogFSCloseFile = LogFSCloseFile
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).LogFSCloseFileAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Contract implementation for LogFSWriteRecord, passing the prepared request to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_LogFSWriteRecord(ByVal request As RALVAVEL.OpenControl.LogFSWriteRecordRequest) As RALVAVEL.OpenControl.LogFSWriteRecordResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.LogFSWriteRecord
        Return MyBase.Channel.LogFSWriteRecord(request)
    End Function
    
    ''' <summary>
    ''' Sync convenience form for LogFSWriteRecord. The record message is wrapped as is and
    ''' LogFSWriteRecordR is returned.
    ''' </summary>
    Public Function LogFSWriteRecord(ByVal LogFSWriteRecord1 As RALVAVEL.OpenControl.LogFSWriteRecord) As RALVAVEL.OpenControl.LogFSWriteRecordR
        Dim inValue As RALVAVEL.OpenControl.LogFSWriteRecordRequest = New RALVAVEL.OpenControl.LogFSWriteRecordRequest()
        inValue.LogFSWriteRecord = LogFSWriteRecord1
        Dim retVal As RALVAVEL.OpenControl.LogFSWriteRecordResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).LogFSWriteRecord(inValue)
        Return retVal.LogFSWriteRecordR
    End Function
    
    ''' <summary>
    ''' Async contract implementation for LogFSWriteRecord; the task comes straight from the
    ''' channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_LogFSWriteRecordAsync(ByVal request As RALVAVEL.OpenControl.LogFSWriteRecordRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSWriteRecordResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.LogFSWriteRecordAsync
        Return MyBase.Channel.LogFSWriteRecordAsync(request)
    End Function
    
    ''' <summary>
    ''' Async convenience form for LogFSWriteRecord. Several of these can be started without
    ''' awaiting, and this class does nothing to order them, so any ordering of writes is up to the
    ''' caller.
    ''' </summary>
    Public Function LogFSWriteRecordAsync(ByVal LogFSWriteRecord As RALVAVEL.OpenControl.LogFSWriteRecord) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSWriteRecordResponse)
        Dim inValue As RALVAVEL.OpenControl.LogFSWriteRecordRequest = New RALVAVEL.OpenControl.LogFSWriteRecordRequest()
        inValue.LogFSWriteRecord = LogFSWriteRecord
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).LogFSWriteRecordAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Contract implementation for LogFSReadRecord, a direct channel pass-through.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_LogFSReadRecord(ByVal request As RALVAVEL.OpenControl.LogFSReadRecordRequest) As RALVAVEL.OpenControl.LogFSReadRecordResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.LogFSReadRecord
        Return MyBase.Channel.LogFSReadRecord(request)
    End Function
    
    ''' <summary>
    ''' Sync convenience form for LogFSReadRecord, unwrapping LogFSReadRecordR from the reply.
    ''' </summary>
    Public Function LogFSReadRecord(ByVal LogFSReadRecord1 As RALVAVEL.OpenControl.LogFSReadRecord) As RALVAVEL.OpenControl.LogFSReadRecordR
        Dim inValue As RALVAVEL.OpenControl.LogFSReadRecordRequest = New RALVAVEL.OpenControl.LogFSReadRecordRequest()
        inValue.LogFSReadRecord = LogFSReadRecord1
        Dim retVal As RALVAVEL.OpenControl.LogFSReadRecordResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).LogFSReadRecord(inValue)
        Return retVal.LogFSReadRecordR
    End Function
    
    ''' <summary>
    ''' Async contract implementation for LogFSReadRecord, hidden from default IntelliSense.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_LogFSReadRecordAsync(ByVal request As RALVAVEL.OpenControl.LogFSReadRecordRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSReadRecordResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.LogFSReadRecordAsync
        Return MyBase.Channel.LogFSReadRecordAsync(request)
    End Function
    
    ''' <summary>
    ''' Async convenience form for LogFSReadRecord. The caller reads LogFSReadRecordR from the
    ''' awaited response wrapper.
    ''' </summary>
    Public Function LogFSReadRecordAsync(ByVal LogFSReadRecord As RALVAVEL.OpenControl.LogFSReadRecord) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSReadRecordResponse)
        Dim inValue As RALVAVEL.OpenControl.LogFSReadRecordRequest = New RALVAVEL.OpenControl.LogFSReadRecordRequest()
        inValue.LogFSReadRecord = LogFSReadRecord
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).LogFSReadRecordAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Contract implementation for ReadRemapDefinitions, forwarding the wrapped request to the
    ''' channel unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_ReadRemapDefinitions(ByVal request As RALVAVEL.OpenControl.ReadRemapDefinitionsRequest) As RALVAVEL.OpenControl.ReadRemapDefinitionsResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.ReadRemapDefinitions
        Return MyBase.Channel.ReadRemapDefinitions(request)
    End Function
    
    ''' <summary>
    ''' Sync convenience form for ReadRemapDefinitions. It wraps the message, calls the contract
    ''' member above, and returns ReadRemapDefinitionsR while blocking the calling thread.
    ''' </summary>
    Public Function ReadRemapDefinitions(ByVal ReadRemapDefinitions1 As RALVAVEL.OpenControl.ReadRemapDefinitions) As RALVAVEL.OpenControl.ReadRemapDefinitionsR
        Dim inValue As RALVAVEL.OpenControl.ReadRemapDefinitionsRequest = New RALVAVEL.OpenControl.ReadRemapDefinitionsRequest()
        inValue.ReadRemapDefinitions = ReadRemapDefinitions1
        Dim retVal As RALVAVEL.OpenControl.ReadRemapDefinitionsResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).ReadRemapDefinitions(inValue)
        Return retVal.ReadRemapDefinitionsR
    End Function
    
    ''' <summary>
    ''' Async contract implementation for ReadRemapDefinitions. It takes the request wrapper
    ''' directly, so a caller holding only the bare message builds the ReadRemapDefinitionsRequest
    ''' itself before calling.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_ReadRemapDefinitionsAsync(ByVal request As RALVAVEL.OpenControl.ReadRemapDefinitionsRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.ReadRemapDefinitionsResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.ReadRemapDefinitionsAsync
        ' Returns the channel's task without awaiting, so the response or the channel's exception
        ' arrives through that task.
        Return MyBase.Channel.ReadRemapDefinitionsAsync(request)
    End Function
    
End Class
