
' Exposes a group of remote operations from the OPENcontrol service contract as ordinary methods,
' and sends each one over the WCF channel that the ClientBase base class owns. Each operation
' shown has up to three members. A hidden interface implementation passes a request wrapper
' straight to MyBase.Channel. A public synchronous method wraps the caller's body object in that
' request, goes back through the interface and returns only the inner result. A public Async
' method does the same wrapping but returns the task of the whole response. Control always runs
' from the public method to the interface slot, then to the channel and on to the service. The
' only state the members share is the inherited channel, which ClientBase opens on first use; once
' it faults, later calls on the same instance fail, so callers create a new client rather than
' retry on it.
Partial Public Class OPENcontrolPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of RALVAVEL.OpenControl.OPENcontrolPortType)
    Implements RALVAVEL.OpenControl.OPENcontrolPortType
    
    ''' <summary>
    ''' Fills the contract's SetOriginTabRecordIIAsync slot under a different name, which leaves the
    ''' short name free for the body-taking overload below. The Advanced browsable state hides it
    ''' from the default IntelliSense list, so callers are steered to that overload. It adds no
    ''' logic. The request goes to the channel as it is, and the returned task completes with the
    ''' full response or faults with the channel's exception.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_SetOriginTabRecordIIAsync(ByVal request As RALVAVEL.OpenControl.SetOriginTabRecordIIRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SetOriginTabRecordIIResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.SetOriginTabRecordIIAsync
        Return MyBase.Channel.SetOriginTabRecordIIAsync(request)
    End Function
    
    ''' <summary>
    ''' Builds a new request on every call, so overlapping calls never share a wrapper. The task
    ''' result is the whole SetOriginTabRecordIIResponse, not an inner member, so the caller unwraps
    ''' it after awaiting.
    ''' </summary>
    Public Function SetOriginTabRecordIIAsync(ByVal SetOriginTabRecordII As RALVAVEL.OpenControl.SetOriginTabRecordII) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SetOriginTabRecordIIResponse)
        Dim inValue As RALVAVEL.OpenControl.SetOriginTabRecordIIRequest = New RALVAVEL.OpenControl.SetOriginTabRecordIIRequest()
        inValue.SetOriginTabRecordII = SetOriginTabRecordII
        ' The cast to the contract interface is what selects the slot that VB maps to the hidden
        ' method above, so the call ends at MyBase.Channel. Calling the public name with the
        ' request object would not match, because that overload takes the body type.
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).SetOriginTabRecordIIAsync(inValue)
    End Function
    
    ''' <summary>
    ''' The synchronous channel call blocks the calling thread until the reply arrives. A fault
    ''' returned by the service surfaces here as a FaultException, and a transport failure as a
    ''' CommunicationException or TimeoutException, which leaves the client faulted.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_GetToolTabRecordII(ByVal request As RALVAVEL.OpenControl.GetToolTabRecordIIRequest) As RALVAVEL.OpenControl.GetToolTabRecordIIResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.GetToolTabRecordII
        Return MyBase.Channel.GetToolTabRecordII(request)
    End Function
    
    ''' <summary>
    ''' The parameter has a trailing 1 because inside a VB Function the function's own name stands
    ''' for its return variable, so a parameter cannot reuse that name. Trace: the body goes into a
    ''' new GetToolTabRecordIIRequest, the interface call reaches the hidden method above, the
    ''' channel returns a GetToolTabRecordIIResponse, and only its GetToolTabRecordIIR member comes
    ''' back.
    ''' </summary>
    Public Function GetToolTabRecordII(ByVal GetToolTabRecordII1 As RALVAVEL.OpenControl.GetToolTabRecordII) As RALVAVEL.OpenControl.GetToolTabRecordIIR
        Dim inValue As RALVAVEL.OpenControl.GetToolTabRecordIIRequest = New RALVAVEL.OpenControl.GetToolTabRecordIIRequest()
        inValue.GetToolTabRecordII = GetToolTabRecordII1
        ' Goes through the interface cast rather than MyBase.Channel, so anything added to the
        ' hidden implementation also applies to this wrapper.
        Dim retVal As RALVAVEL.OpenControl.GetToolTabRecordIIResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).GetToolTabRecordII(inValue)
        ' Only the inner result leaves the method and the response wrapper is dropped. A failed
        ' call never reaches this line, because the channel has already thrown.
        Return retVal.GetToolTabRecordIIR
    End Function
    
    ''' <summary>
    ''' Returns the channel's task without awaiting it. No continuation is added here, and
    ''' completion, faults and cancellation are all seen on that task by the caller.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_GetToolTabRecordIIAsync(ByVal request As RALVAVEL.OpenControl.GetToolTabRecordIIRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetToolTabRecordIIResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.GetToolTabRecordIIAsync
        Return MyBase.Channel.GetToolTabRecordIIAsync(request)
    End Function
    
    ''' <summary>
    ''' Stops one step short of the synchronous form. After awaiting, the caller reads
    ''' GetToolTabRecordIIR from the response.
    ''' </summary>
    Public Function GetToolTabRecordIIAsync(ByVal GetToolTabRecordII As RALVAVEL.OpenControl.GetToolTabRecordII) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetToolTabRecordIIResponse)
        Dim inValue As RALVAVEL.OpenControl.GetToolTabRecordIIRequest = New RALVAVEL.OpenControl.GetToolTabRecordIIRequest()
        inValue.GetToolTabRecordII = GetToolTabRecordII
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).GetToolTabRecordIIAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Forwards the write request untouched. The reply is the full response wrapper, and only the
    ''' public method below reduces it to SetToolTabRecordIIR.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_SetToolTabRecordII(ByVal request As RALVAVEL.OpenControl.SetToolTabRecordIIRequest) As RALVAVEL.OpenControl.SetToolTabRecordIIResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.SetToolTabRecordII
        Return MyBase.Channel.SetToolTabRecordII(request)
    End Function
    
    ''' <summary>
    ''' Trace: the body is set on a new SetToolTabRecordIIRequest and sent through the interface
    ''' slot and the channel, and the SetToolTabRecordIIR member of the reply is returned. Nothing
    ''' is cached between calls.
    ''' </summary>
    Public Function SetToolTabRecordII(ByVal SetToolTabRecordII1 As RALVAVEL.OpenControl.SetToolTabRecordII) As RALVAVEL.OpenControl.SetToolTabRecordIIR
        Dim inValue As RALVAVEL.OpenControl.SetToolTabRecordIIRequest = New RALVAVEL.OpenControl.SetToolTabRecordIIRequest()
        ' The wrapper does no check on the body, so a Nothing argument is passed on inside the
        ' request as it is.
        inValue.SetToolTabRecordII = SetToolTabRecordII1
        Dim retVal As RALVAVEL.OpenControl.SetToolTabRecordIIResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).SetToolTabRecordII(inValue)
        Return retVal.SetToolTabRecordIIR
    End Function
    
    ''' <summary>
    ''' Same pass-through as the other Async slots. The task result is the complete
    ''' SetToolTabRecordIIResponse.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_SetToolTabRecordIIAsync(ByVal request As RALVAVEL.OpenControl.SetToolTabRecordIIRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SetToolTabRecordIIResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.SetToolTabRecordIIAsync
        Return MyBase.Channel.SetToolTabRecordIIAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the task of the full response, which differs from the synchronous SetToolTabRecordII
    ''' that returns only SetToolTabRecordIIR. Code that switches between the two forms must add or
    ''' drop that unwrapping step.
    ''' </summary>
    Public Function SetToolTabRecordIIAsync(ByVal SetToolTabRecordII As RALVAVEL.OpenControl.SetToolTabRecordII) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SetToolTabRecordIIResponse)
        Dim inValue As RALVAVEL.OpenControl.SetToolTabRecordIIRequest = New RALVAVEL.OpenControl.SetToolTabRecordIIRequest()
        inValue.SetToolTabRecordII = SetToolTabRecordII
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).SetToolTabRecordIIAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Thin pass-through to the channel for the offset read. Any change to how the request reaches
    ''' the service belongs here, because both public forms below end up in this slot or its Async
    ''' twin.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_GetOffsetTabRecordII(ByVal request As RALVAVEL.OpenControl.GetOffsetTabRecordIIRequest) As RALVAVEL.OpenControl.GetOffsetTabRecordIIResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.GetOffsetTabRecordII
        Return MyBase.Channel.GetOffsetTabRecordII(request)
    End Function
    
    ''' <summary>
    ''' Builds a GetOffsetTabRecordIIRequest around the body, calls the interface slot, and returns
    ''' GetOffsetTabRecordIIR from the GetOffsetTabRecordIIResponse that comes back.
    ''' </summary>
    Public Function GetOffsetTabRecordII(ByVal GetOffsetTabRecordII1 As RALVAVEL.OpenControl.GetOffsetTabRecordII) As RALVAVEL.OpenControl.GetOffsetTabRecordIIR
        Dim inValue As RALVAVEL.OpenControl.GetOffsetTabRecordIIRequest = New RALVAVEL.OpenControl.GetOffsetTabRecordIIRequest()
        inValue.GetOffsetTabRecordII = GetOffsetTabRecordII1
        Dim retVal As RALVAVEL.OpenControl.GetOffsetTabRecordIIResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).GetOffsetTabRecordII(inValue)
        ' Reached only after the blocking call has returned a reply. An exception from the channel
        ' skips the unwrapping entirely.
        Return retVal.GetOffsetTabRecordIIR
    End Function
    
    ''' <summary>
    ''' The hidden Async slot for the offset read. It hands back the channel's task unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_GetOffsetTabRecordIIAsync(ByVal request As RALVAVEL.OpenControl.GetOffsetTabRecordIIRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetOffsetTabRecordIIResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.GetOffsetTabRecordIIAsync
        Return MyBase.Channel.GetOffsetTabRecordIIAsync(request)
    End Function
    
    ''' <summary>
    ''' Builds a fresh request, as the synchronous form does, but the task result is the full
    ''' GetOffsetTabRecordIIResponse and is left to the caller to unwrap.
    ''' </summary>
    Public Function GetOffsetTabRecordIIAsync(ByVal GetOffsetTabRecordII As RALVAVEL.OpenControl.GetOffsetTabRecordII) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetOffsetTabRecordIIResponse)
        Dim inValue As RALVAVEL.OpenControl.GetOffsetTabRecordIIRequest = New RALVAVEL.OpenControl.GetOffsetTabRecordIIRequest()
        inValue.GetOffsetTabRecordII = GetOffsetTabRecordII
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).GetOffsetTabRecordIIAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Passes the offset write request straight to the channel. The Advanced attribute keeps this
    ''' name out of the default completion list in favour of the overload below.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_SetOffsetTabRecordII(ByVal request As RALVAVEL.OpenControl.SetOffsetTabRecordIIRequest) As RALVAVEL.OpenControl.SetOffsetTabRecordIIResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.SetOffsetTabRecordII
        Return MyBase.Channel.SetOffsetTabRecordII(request)
    End Function
    
    ''' <summary>
    ''' Wraps the body in a SetOffsetTabRecordIIRequest, sends it through the interface slot, and
    ''' returns SetOffsetTabRecordIIR. The 1 suffix on the parameter avoids a clash with the
    ''' function name.
    ''' </summary>
    Public Function SetOffsetTabRecordII(ByVal SetOffsetTabRecordII1 As RALVAVEL.OpenControl.SetOffsetTabRecordII) As RALVAVEL.OpenControl.SetOffsetTabRecordIIR
        Dim inValue As RALVAVEL.OpenControl.SetOffsetTabRecordIIRequest = New RALVAVEL.OpenControl.SetOffsetTabRecordIIRequest()
        inValue.SetOffsetTabRecordII = SetOffsetTabRecordII1
        Dim retVal As RALVAVEL.OpenControl.SetOffsetTabRecordIIResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).SetOffsetTabRecordII(inValue)
        ' Returns only the inner result. Any other data carried on the response wrapper is not
        ' visible to callers of this overload.
        Return retVal.SetOffsetTabRecordIIR
    End Function
    
    ''' <summary>
    ''' The Async slot for the offset write. The returned task is the channel's own.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_SetOffsetTabRecordIIAsync(ByVal request As RALVAVEL.OpenControl.SetOffsetTabRecordIIRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SetOffsetTabRecordIIResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.SetOffsetTabRecordIIAsync
        Return MyBase.Channel.SetOffsetTabRecordIIAsync(request)
    End Function
    
    ''' <summary>
    ''' The task yields SetOffsetTabRecordIIResponse, and the caller reads SetOffsetTabRecordIIR
    ''' from it after awaiting.
    ''' </summary>
    Public Function SetOffsetTabRecordIIAsync(ByVal SetOffsetTabRecordII As RALVAVEL.OpenControl.SetOffsetTabRecordII) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SetOffsetTabRecordIIResponse)
        Dim inValue As RALVAVEL.OpenControl.SetOffsetTabRecordIIRequest = New RALVAVEL.OpenControl.SetOffsetTabRecordIIRequest()
        inValue.SetOffsetTabRecordII = SetOffsetTabRecordII
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).SetOffsetTabRecordIIAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Forwards the user-table read to the channel. It is the single point through which both
    ''' GetUserTabRecordII forms reach the service.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_GetUserTabRecordII(ByVal request As RALVAVEL.OpenControl.GetUserTabRecordIIRequest) As RALVAVEL.OpenControl.GetUserTabRecordIIResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.GetUserTabRecordII
        Return MyBase.Channel.GetUserTabRecordII(request)
    End Function
    
    ''' <summary>
    ''' Trace: the body is set on a new GetUserTabRecordIIRequest, the cast routes the call to the
    ''' hidden method, the channel returns a GetUserTabRecordIIResponse, and its GetUserTabRecordIIR
    ''' member is returned.
    ''' </summary>
    Public Function GetUserTabRecordII(ByVal GetUserTabRecordII1 As RALVAVEL.OpenControl.GetUserTabRecordII) As RALVAVEL.OpenControl.GetUserTabRecordIIR
        Dim inValue As RALVAVEL.OpenControl.GetUserTabRecordIIRequest = New RALVAVEL.OpenControl.GetUserTabRecordIIRequest()
        inValue.GetUserTabRecordII = GetUserTabRecordII1
        ' The call blocks until the service replies or the channel throws. A throw leaves the
        ' inherited channel faulted for every later call on this instance.
        Dim retVal As RALVAVEL.OpenControl.GetUserTabRecordIIResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).GetUserTabRecordII(inValue)
        Return retVal.GetUserTabRecordIIR
    End Function
    
    ''' <summary>
    ''' Hands back the channel's task without awaiting it, so no synchronization context is captured
    ''' here.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_GetUserTabRecordIIAsync(ByVal request As RALVAVEL.OpenControl.GetUserTabRecordIIRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetUserTabRecordIIResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.GetUserTabRecordIIAsync
        Return MyBase.Channel.GetUserTabRecordIIAsync(request)
    End Function
    
    ''' <summary>
    ''' The response is not unwrapped. Callers read GetUserTabRecordIIR themselves once the task
    ''' completes.
    ''' </summary>
    Public Function GetUserTabRecordIIAsync(ByVal GetUserTabRecordII As RALVAVEL.OpenControl.GetUserTabRecordII) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetUserTabRecordIIResponse)
        Dim inValue As RALVAVEL.OpenControl.GetUserTabRecordIIRequest = New RALVAVEL.OpenControl.GetUserTabRecordIIRequest()
        inValue.GetUserTabRecordII = GetUserTabRecordII
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).GetUserTabRecordIIAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Sends the user-table write request unchanged. Only the public overload below reduces the
    ''' response to SetUserTabRecordIIR.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_SetUserTabRecordII(ByVal request As RALVAVEL.OpenControl.SetUserTabRecordIIRequest) As RALVAVEL.OpenControl.SetUserTabRecordIIResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.SetUserTabRecordII
        Return MyBase.Channel.SetUserTabRecordII(request)
    End Function
    
    ''' <summary>
    ''' Each call creates its own SetUserTabRecordIIRequest, so no request object is reused between
    ''' calls. The result is the SetUserTabRecordIIR member of the reply.
    ''' </summary>
    Public Function SetUserTabRecordII(ByVal SetUserTabRecordII1 As RALVAVEL.OpenControl.SetUserTabRecordII) As RALVAVEL.OpenControl.SetUserTabRecordIIR
        Dim inValue As RALVAVEL.OpenControl.SetUserTabRecordIIRequest = New RALVAVEL.OpenControl.SetUserTabRecordIIRequest()
        inValue.SetUserTabRecordII = SetUserTabRecordII1
        Dim retVal As RALVAVEL.OpenControl.SetUserTabRecordIIResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).SetUserTabRecordII(inValue)
        ' Reached only on a successful reply. A fault or a transport error surfaces as an
        ' exception from the interface call above.
        Return retVal.SetUserTabRecordIIR
    End Function
    
    ''' <summary>
    ''' The Async user-table write slot. It returns the channel's task as it is.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_SetUserTabRecordIIAsync(ByVal request As RALVAVEL.OpenControl.SetUserTabRecordIIRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SetUserTabRecordIIResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.SetUserTabRecordIIAsync
        Return MyBase.Channel.SetUserTabRecordIIAsync(request)
    End Function
    
    ''' <summary>
    ''' The task result is the whole SetUserTabRecordIIResponse, unlike the synchronous
    ''' SetUserTabRecordII, which returns just the inner member.
    ''' </summary>
    Public Function SetUserTabRecordIIAsync(ByVal SetUserTabRecordII As RALVAVEL.OpenControl.SetUserTabRecordII) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SetUserTabRecordIIResponse)
        Dim inValue As RALVAVEL.OpenControl.SetUserTabRecordIIRequest = New RALVAVEL.OpenControl.SetUserTabRecordIIRequest()
        inValue.SetUserTabRecordII = SetUserTabRecordII
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).SetUserTabRecordIIAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Forwards the save-tables request. Nothing in this class enforces any order between this call
    ''' and the record writes above, so any sequencing is up to the caller.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_SaveTables(ByVal request As RALVAVEL.OpenControl.SaveTablesRequest) As RALVAVEL.OpenControl.SaveTablesResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.SaveTables
        Return MyBase.Channel.SaveTables(request)
    End Function
    
    ''' <summary>
    ''' Wraps the body in a SaveTablesRequest, calls through the interface slot, and returns
    ''' SaveTablesR from the SaveTablesResponse.
    ''' </summary>
    Public Function SaveTables(ByVal SaveTables1 As RALVAVEL.OpenControl.SaveTables) As RALVAVEL.OpenControl.SaveTablesR
        Dim inValue As RALVAVEL.OpenControl.SaveTablesRequest = New RALVAVEL.OpenControl.SaveTablesRequest()
        inValue.SaveTables = SaveTables1
        Dim retVal As RALVAVEL.OpenControl.SaveTablesResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).SaveTables(inValue)
        ' Only the inner result is returned, and the response wrapper is dropped here.
        Return retVal.SaveTablesR
    End Function
    
    ''' <summary>
    ''' The hidden Async slot for saving tables. It hands back the channel's task unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_SaveTablesAsync(ByVal request As RALVAVEL.OpenControl.SaveTablesRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SaveTablesResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.SaveTablesAsync
        Return MyBase.Channel.SaveTablesAsync(request)
    End Function
    
    ''' <summary>
    ''' The parameter can share the SaveTables name here because the function is named
    ''' SaveTablesAsync, so it does not collide with the return variable. The task result is the
    ''' full response.
    ''' </summary>
    Public Function SaveTablesAsync(ByVal SaveTables As RALVAVEL.OpenControl.SaveTables) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SaveTablesResponse)
        Dim inValue As RALVAVEL.OpenControl.SaveTablesRequest = New RALVAVEL.OpenControl.SaveTablesRequest()
        inValue.SaveTables = SaveTables
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).SaveTablesAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Passes the restore-single-table request straight to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_RestoreSingleTable(ByVal request As RALVAVEL.OpenControl.RestoreSingleTableRequest) As RALVAVEL.OpenControl.RestoreSingleTableResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.RestoreSingleTable
        Return MyBase.Channel.RestoreSingleTable(request)
    End Function
    
    ''' <summary>
    ''' Trace: the body is set on a new RestoreSingleTableRequest, the interface call reaches the
    ''' hidden method, the channel returns a RestoreSingleTableResponse, and RestoreSingleTableR is
    ''' returned.
    ''' </summary>
    Public Function RestoreSingleTable(ByVal RestoreSingleTable1 As RALVAVEL.OpenControl.RestoreSingleTable) As RALVAVEL.OpenControl.RestoreSingleTableR
        Dim inValue As RALVAVEL.OpenControl.RestoreSingleTableRequest = New RALVAVEL.OpenControl.RestoreSingleTableRequest()
        inValue.RestoreSingleTable = RestoreSingleTable1
        Dim retVal As RALVAVEL.OpenControl.RestoreSingleTableResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).RestoreSingleTable(inValue)
        ' Read only after the blocking call succeeds. Exceptions from the channel bypass this
        ' line.
        Return retVal.RestoreSingleTableR
    End Function
    
    ''' <summary>
    ''' The Async slot for restoring one table. The caller observes completion and faults on the
    ''' returned task.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_RestoreSingleTableAsync(ByVal request As RALVAVEL.OpenControl.RestoreSingleTableRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.RestoreSingleTableResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.RestoreSingleTableAsync
        Return MyBase.Channel.RestoreSingleTableAsync(request)
    End Function
    
    ''' <summary>
    ''' Builds a fresh request per call and leaves unwrapping of RestoreSingleTableResponse to the
    ''' awaiting caller.
    ''' </summary>
    Public Function RestoreSingleTableAsync(ByVal RestoreSingleTable As RALVAVEL.OpenControl.RestoreSingleTable) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.RestoreSingleTableResponse)
        Dim inValue As RALVAVEL.OpenControl.RestoreSingleTableRequest = New RALVAVEL.OpenControl.RestoreSingleTableRequest()
        inValue.RestoreSingleTable = RestoreSingleTable
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).RestoreSingleTableAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Forwards the save-single-table request without change.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_SaveSingleTable(ByVal request As RALVAVEL.OpenControl.SaveSingleTableRequest) As RALVAVEL.OpenControl.SaveSingleTableResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.SaveSingleTable
        Return MyBase.Channel.SaveSingleTable(request)
    End Function
    
    ''' <summary>
    ''' Wraps the body in a SaveSingleTableRequest, calls through the interface cast, and returns
    ''' SaveSingleTableR.
    ''' </summary>
    Public Function SaveSingleTable(ByVal SaveSingleTable1 As RALVAVEL.OpenControl.SaveSingleTable) As RALVAVEL.OpenControl.SaveSingleTableR
        Dim inValue As RALVAVEL.OpenControl.SaveSingleTableRequest = New RALVAVEL.OpenControl.SaveSingleTableRequest()
        inValue.SaveSingleTable = SaveSingleTable1
        Dim retVal As RALVAVEL.OpenControl.SaveSingleTableResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).SaveSingleTable(inValue)
        Return retVal.SaveSingleTableR
    End Function
    
    ''' <summary>
    ''' The Async slot for saving one table. It returns the channel's task directly.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_SaveSingleTableAsync(ByVal request As RALVAVEL.OpenControl.SaveSingleTableRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SaveSingleTableResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.SaveSingleTableAsync
        Return MyBase.Channel.SaveSingleTableAsync(request)
    End Function
    
    ''' <summary>
    ''' The task yields SaveSingleTableResponse, and SaveSingleTableR is read from it by the caller.
    ''' </summary>
    Public Function SaveSingleTableAsync(ByVal SaveSingleTable As RALVAVEL.OpenControl.SaveSingleTable) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SaveSingleTableResponse)
        Dim inValue As RALVAVEL.OpenControl.SaveSingleTableRequest = New RALVAVEL.OpenControl.SaveSingleTableRequest()
        inValue.SaveSingleTable = SaveSingleTable
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).SaveSingleTableAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Sends the save-backup-memory request straight to the channel. Both public SaveBackupMemory
    ''' forms pass through this slot or its Async twin.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_SaveBackupMemory(ByVal request As RALVAVEL.OpenControl.SaveBackupMemoryRequest) As RALVAVEL.OpenControl.SaveBackupMemoryResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.SaveBackupMemory
        Return MyBase.Channel.SaveBackupMemory(request)
    End Function
    
    ''' <summary>
    ''' Trace: the body is set on a new SaveBackupMemoryRequest, the cast routes the call to the
    ''' hidden method, and the SaveBackupMemoryR member of the SaveBackupMemoryResponse is returned.
    ''' </summary>
    Public Function SaveBackupMemory(ByVal SaveBackupMemory1 As RALVAVEL.OpenControl.SaveBackupMemory) As RALVAVEL.OpenControl.SaveBackupMemoryR
        Dim inValue As RALVAVEL.OpenControl.SaveBackupMemoryRequest = New RALVAVEL.OpenControl.SaveBackupMemoryRequest()
        inValue.SaveBackupMemory = SaveBackupMemory1
        Dim retVal As RALVAVEL.OpenControl.SaveBackupMemoryResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).SaveBackupMemory(inValue)
        Return retVal.SaveBackupMemoryR
    End Function
    
    ''' <summary>
    ''' The Async slot for saving backup memory. It hands back the channel's task as it is.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_SaveBackupMemoryAsync(ByVal request As RALVAVEL.OpenControl.SaveBackupMemoryRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SaveBackupMemoryResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.SaveBackupMemoryAsync
        Return MyBase.Channel.SaveBackupMemoryAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the full response task rather than the inner result, in the same way as every Async
    ''' overload in this class.
    ''' </summary>
    Public Function SaveBackupMemoryAsync(ByVal SaveBackupMemory As RALVAVEL.OpenControl.SaveBackupMemory) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SaveBackupMemoryResponse)
        Dim inValue As RALVAVEL.OpenControl.SaveBackupMemoryRequest = New RALVAVEL.OpenControl.SaveBackupMemoryRequest()
        inValue.SaveBackupMemory = SaveBackupMemory
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).SaveBackupMemoryAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Forwards the restore-backup-memory request unchanged to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_RestoreBackupMemory(ByVal request As RALVAVEL.OpenControl.RestoreBackupMemoryRequest) As RALVAVEL.OpenControl.RestoreBackupMemoryResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.RestoreBackupMemory
        Return MyBase.Channel.RestoreBackupMemory(request)
    End Function
    
    ''' <summary>
    ''' Wraps the body, calls the interface slot, and returns RestoreBackupMemoryR. The blocking
    ''' call holds the current thread until the service answers or the channel throws.
    ''' </summary>
    Public Function RestoreBackupMemory(ByVal RestoreBackupMemory1 As RALVAVEL.OpenControl.RestoreBackupMemory) As RALVAVEL.OpenControl.RestoreBackupMemoryR
        Dim inValue As RALVAVEL.OpenControl.RestoreBackupMemoryRequest = New RALVAVEL.OpenControl.RestoreBackupMemoryRequest()
        inValue.RestoreBackupMemory = RestoreBackupMemory1
        Dim retVal As RALVAVEL.OpenControl.RestoreBackupMemoryResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).RestoreBackupMemory(inValue)
        Return retVal.RestoreBackupMemoryR
    End Function
    
    ''' <summary>
    ''' The Async slot for restoring backup memory. No await is used, so the channel's task is
    ''' returned unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_RestoreBackupMemoryAsync(ByVal request As RALVAVEL.OpenControl.RestoreBackupMemoryRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.RestoreBackupMemoryResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.RestoreBackupMemoryAsync
        Return MyBase.Channel.RestoreBackupMemoryAsync(request)
    End Function
    
    ''' <summary>
    ''' The task result is RestoreBackupMemoryResponse, and the caller unwraps it after awaiting.
    ''' </summary>
    Public Function RestoreBackupMemoryAsync(ByVal RestoreBackupMemory As RALVAVEL.OpenControl.RestoreBackupMemory) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.RestoreBackupMemoryResponse)
        Dim inValue As RALVAVEL.OpenControl.RestoreBackupMemoryRequest = New RALVAVEL.OpenControl.RestoreBackupMemoryRequest()
        inValue.RestoreBackupMemory = RestoreBackupMemory
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).RestoreBackupMemoryAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Passes the cycle request to the channel as it is.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_Cycle(ByVal request As RALVAVEL.OpenControl.CycleRequest) As RALVAVEL.OpenControl.CycleResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.Cycle
        Return MyBase.Channel.Cycle(request)
    End Function
    
    ''' <summary>
    ''' Trace: the body is set on a new CycleRequest, the interface call reaches the hidden method,
    ''' the channel returns a CycleResponse, and CycleR is returned. The 1 suffix keeps the
    ''' parameter apart from the function name Cycle.
    ''' </summary>
    Public Function Cycle(ByVal Cycle1 As RALVAVEL.OpenControl.Cycle) As RALVAVEL.OpenControl.CycleR
        Dim inValue As RALVAVEL.OpenControl.CycleRequest = New RALVAVEL.OpenControl.CycleRequest()
        inValue.Cycle = Cycle1
        Dim retVal As RALVAVEL.OpenControl.CycleResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).Cycle(inValue)
        ' Reached only if the channel returned without throwing.
        Return retVal.CycleR
    End Function
    
    ''' <summary>
    ''' The Async slot for the cycle operation. It returns the channel's task directly.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_CycleAsync(ByVal request As RALVAVEL.OpenControl.CycleRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.CycleResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.CycleAsync
        Return MyBase.Channel.CycleAsync(request)
    End Function
    
    ''' <summary>
    ''' The parameter shares the Cycle name without conflict because the function is CycleAsync. The
    ''' task result is the full CycleResponse.
    ''' </summary>
    Public Function CycleAsync(ByVal Cycle As RALVAVEL.OpenControl.Cycle) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.CycleResponse)
        Dim inValue As RALVAVEL.OpenControl.CycleRequest = New RALVAVEL.OpenControl.CycleRequest()
        inValue.Cycle = Cycle
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).CycleAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Forwards the SyncroCycle request to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_SyncroCycle(ByVal request As RALVAVEL.OpenControl.SyncroCycleRequest) As RALVAVEL.OpenControl.SyncroCycleResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.SyncroCycle
        Return MyBase.Channel.SyncroCycle(request)
    End Function
    
    ''' <summary>
    ''' Wraps the body in a SyncroCycleRequest, calls through the interface cast, and returns
    ''' SyncroCycleR from the reply.
    ''' </summary>
    Public Function SyncroCycle(ByVal SyncroCycle1 As RALVAVEL.OpenControl.SyncroCycle) As RALVAVEL.OpenControl.SyncroCycleR
        Dim inValue As RALVAVEL.OpenControl.SyncroCycleRequest = New RALVAVEL.OpenControl.SyncroCycleRequest()
        inValue.SyncroCycle = SyncroCycle1
        Dim retVal As RALVAVEL.OpenControl.SyncroCycleResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).SyncroCycle(inValue)
        Return retVal.SyncroCycleR
    End Function
    
    ''' <summary>
    ''' The Async SyncroCycle slot. The caller sees completion and faults on the returned task.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_SyncroCycleAsync(ByVal request As RALVAVEL.OpenControl.SyncroCycleRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SyncroCycleResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.SyncroCycleAsync
        Return MyBase.Channel.SyncroCycleAsync(request)
    End Function
    
    ''' <summary>
    ''' Leaves SyncroCycleResponse whole, so callers read SyncroCycleR after awaiting.
    ''' </summary>
    Public Function SyncroCycleAsync(ByVal SyncroCycle As RALVAVEL.OpenControl.SyncroCycle) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SyncroCycleResponse)
        Dim inValue As RALVAVEL.OpenControl.SyncroCycleRequest = New RALVAVEL.OpenControl.SyncroCycleRequest()
        inValue.SyncroCycle = SyncroCycle
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).SyncroCycleAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Passes the reset request straight to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_Reset(ByVal request As RALVAVEL.OpenControl.ResetRequest) As RALVAVEL.OpenControl.ResetResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.Reset
        Return MyBase.Channel.Reset(request)
    End Function
    
    ''' <summary>
    ''' Builds a ResetRequest around the body, calls the interface slot, and returns ResetR. A fault
    ''' from the service surfaces as an exception from this call rather than as a return value.
    ''' </summary>
    Public Function Reset(ByVal Reset1 As RALVAVEL.OpenControl.Reset) As RALVAVEL.OpenControl.ResetR
        Dim inValue As RALVAVEL.OpenControl.ResetRequest = New RALVAVEL.OpenControl.ResetRequest()
        inValue.Reset = Reset1
        Dim retVal As RALVAVEL.OpenControl.ResetResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).Reset(inValue)
        Return retVal.ResetR
    End Function
    
    ''' <summary>
    ''' The Async reset slot. It returns the channel's task without awaiting it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_ResetAsync(ByVal request As RALVAVEL.OpenControl.ResetRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.ResetResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.ResetAsync
        Return MyBase.Channel.ResetAsync(request)
    End Function
    
    ''' <summary>
    ''' The task result is the whole ResetResponse and is not reduced to ResetR.
    ''' </summary>
    Public Function ResetAsync(ByVal Reset As RALVAVEL.OpenControl.Reset) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.ResetResponse)
        Dim inValue As RALVAVEL.OpenControl.ResetRequest = New RALVAVEL.OpenControl.ResetRequest()
        inValue.Reset = Reset
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).ResetAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Forwards the hold request to the channel unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_Hold(ByVal request As RALVAVEL.OpenControl.HoldRequest) As RALVAVEL.OpenControl.HoldResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.Hold
        Return MyBase.Channel.Hold(request)
    End Function
    
    ''' <summary>
    ''' Trace: the body is set on a new HoldRequest, the cast routes the call to the hidden method,
    ''' the channel returns a HoldResponse, and HoldR is returned.
    ''' </summary>
    Public Function Hold(ByVal Hold1 As RALVAVEL.OpenControl.Hold) As RALVAVEL.OpenControl.HoldR
        Dim inValue As RALVAVEL.OpenControl.HoldRequest = New RALVAVEL.OpenControl.HoldRequest()
        inValue.Hold = Hold1
        Dim retVal As RALVAVEL.OpenControl.HoldResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).Hold(inValue)
        Return retVal.HoldR
    End Function
    
    ''' <summary>
    ''' The Async hold slot. It hands back the channel's task as it is.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_HoldAsync(ByVal request As RALVAVEL.OpenControl.HoldRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.HoldResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.HoldAsync
        Return MyBase.Channel.HoldAsync(request)
    End Function
    
    ''' <summary>
    ''' Builds a fresh HoldRequest and returns the task of the full HoldResponse for the caller to
    ''' unwrap.
    ''' </summary>
    Public Function HoldAsync(ByVal Hold As RALVAVEL.OpenControl.Hold) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.HoldResponse)
        Dim inValue As RALVAVEL.OpenControl.HoldRequest = New RALVAVEL.OpenControl.HoldRequest()
        inValue.Hold = Hold
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).HoldAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Sends the SetFeedManOver request straight to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_SetFeedManOver(ByVal request As RALVAVEL.OpenControl.SetFeedManOverRequest) As RALVAVEL.OpenControl.SetFeedManOverResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.SetFeedManOver
        Return MyBase.Channel.SetFeedManOver(request)
    End Function
    
    ''' <summary>
    ''' Wraps the body in a SetFeedManOverRequest, calls through the interface cast, and returns
    ''' SetFeedManOverR. The call blocks until the reply arrives or the channel throws.
    ''' </summary>
    Public Function SetFeedManOver(ByVal SetFeedManOver1 As RALVAVEL.OpenControl.SetFeedManOver) As RALVAVEL.OpenControl.SetFeedManOverR
        Dim inValue As RALVAVEL.OpenControl.SetFeedManOverRequest = New RALVAVEL.OpenControl.SetFeedManOverRequest()
        inValue.SetFeedManOver = SetFeedManOver1
        Dim retVal As RALVAVEL.OpenControl.SetFeedManOverResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).SetFeedManOver(inValue)
        Return retVal.SetFeedManOverR
    End Function
    
    ''' <summary>
    ''' The Async SetFeedManOver slot. It returns the channel's task directly.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_SetFeedManOverAsync(ByVal request As RALVAVEL.OpenControl.SetFeedManOverRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SetFeedManOverResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.SetFeedManOverAsync
        Return MyBase.Channel.SetFeedManOverAsync(request)
    End Function
    
    ''' <summary>
    ''' The task yields SetFeedManOverResponse, from which the caller reads SetFeedManOverR.
    ''' </summary>
    Public Function SetFeedManOverAsync(ByVal SetFeedManOver As RALVAVEL.OpenControl.SetFeedManOver) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SetFeedManOverResponse)
        Dim inValue As RALVAVEL.OpenControl.SetFeedManOverRequest = New RALVAVEL.OpenControl.SetFeedManOverRequest()
        inValue.SetFeedManOver = SetFeedManOver
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).SetFeedManOverAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Forwards the SetFeedRateOver request to the channel without change.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_SetFeedRateOver(ByVal request As RALVAVEL.OpenControl.SetFeedRateOverRequest) As RALVAVEL.OpenControl.SetFeedRateOverResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.SetFeedRateOver
        Return MyBase.Channel.SetFeedRateOver(request)
    End Function
    
    ''' <summary>
    ''' Trace: the body is set on a new SetFeedRateOverRequest, the interface call reaches the
    ''' hidden method, the channel returns a SetFeedRateOverResponse, and its SetFeedRateOverR
    ''' member is returned.
    ''' </summary>
    Public Function SetFeedRateOver(ByVal SetFeedRateOver1 As RALVAVEL.OpenControl.SetFeedRateOver) As RALVAVEL.OpenControl.SetFeedRateOverR
        Dim inValue As RALVAVEL.OpenControl.SetFeedRateOverRequest = New RALVAVEL.OpenControl.SetFeedRateOverRequest()
        inValue.SetFeedRateOver = SetFeedRateOver1
        Dim retVal As RALVAVEL.OpenControl.SetFeedRateOverResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).SetFeedRateOver(inValue)
        ' Only the inner result reaches the caller, and the response wrapper is discarded here.
        Return retVal.SetFeedRateOverR
    End Function
    
End Class
