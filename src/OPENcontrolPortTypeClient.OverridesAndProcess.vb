
' Gives callers typed methods for each service operation, each in a blocking form and a
' Task-returning form, all sent over the channel that System.ServiceModel.ClientBase keeps for the
' OPENcontrolPortType contract. For every operation, an interface implementation hidden from
' IntelliSense passes a Request wrapper straight to MyBase.Channel. A public method builds that
' wrapper from the bare body object and calls back through the interface. The blocking public
' methods then take the single R member out of the Response, while the Task forms hand back the
' whole Response. The only state shared is the base class's channel, so once a call faults it or
' the client is closed, later calls are subject to ClientBase's own rules for closed and faulted
' channels.
Partial Public Class OPENcontrolPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of RALVAVEL.OpenControl.OPENcontrolPortType)
    Implements RALVAVEL.OpenControl.OPENcontrolPortType
    
    ''' <summary>
    ''' Satisfies the contract's SetFeedRateOverAsync member under a distinct name, so the public
    ''' SetFeedRateOverAsync below can take the bare body type instead of the wrapper. The Advanced
    ''' attribute only hides it from IntelliSense and does not change its access.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_SetFeedRateOverAsync(ByVal request As RALVAVEL.OpenControl.SetFeedRateOverRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SetFeedRateOverResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.SetFeedRateOverAsync
        ' No work is done here: the Task is the one produced by the channel, so completion and
        ' faults come from the channel alone.
        Return MyBase.Channel.SetFeedRateOverAsync(request)
    End Function
    
    ''' <summary>
    ''' Takes the unwrapped body so callers need not build the message wrapper. No check is made, so
    ''' a Nothing argument travels inside the wrapper as it is.
    ''' </summary>
    Public Function SetFeedRateOverAsync(ByVal SetFeedRateOver As RALVAVEL.OpenControl.SetFeedRateOver) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SetFeedRateOverResponse)
        Dim inValue As RALVAVEL.OpenControl.SetFeedRateOverRequest = New RALVAVEL.OpenControl.SetFeedRateOverRequest()
        inValue.SetFeedRateOver = SetFeedRateOver
        ' Casting Me to the contract reaches the hidden implementation above rather than this
        ' overload, which does not accept a Request. The awaited result is the full
        ' SetFeedRateOverResponse, whose member the caller must read.
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).SetFeedRateOverAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Blocking counterpart of the contract's SetFeedRapidOver: the caller's thread waits on the
    ''' channel until the reply arrives or the channel raises an error.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_SetFeedRapidOver(ByVal request As RALVAVEL.OpenControl.SetFeedRapidOverRequest) As RALVAVEL.OpenControl.SetFeedRapidOverResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.SetFeedRapidOver
        ' Any communication or fault exception from the channel passes up unchanged, since nothing
        ' in this class catches it.
        Return MyBase.Channel.SetFeedRapidOver(request)
    End Function
    
    ''' <summary>
    ''' The parameter carries a 1 suffix because a Visual Basic function cannot have a parameter
    ''' named like itself, the function name also serving as its implicit return variable.
    ''' </summary>
    Public Function SetFeedRapidOver(ByVal SetFeedRapidOver1 As RALVAVEL.OpenControl.SetFeedRapidOver) As RALVAVEL.OpenControl.SetFeedRapidOverR
        Dim inValue As RALVAVEL.OpenControl.SetFeedRapidOverRequest = New RALVAVEL.OpenControl.SetFeedRapidOverRequest()
        inValue.SetFeedRapidOver = SetFeedRapidOver1
        ' The call goes through the contract so that the hidden implementation performs the send;
        ' the whole Response is kept only long enough to read one member.
        Dim retVal As RALVAVEL.OpenControl.SetFeedRapidOverResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).SetFeedRapidOver(inValue)
        ' Only the SetFeedRapidOverR member is handed back, so the caller never sees the Response
        ' object; if that member is Nothing, the caller receives Nothing.
        Return retVal.SetFeedRapidOverR
    End Function
    
    ''' <summary>
    ''' Task-based hidden implementation for SetFeedRapidOver, forwarding the wrapper without
    ''' touching it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_SetFeedRapidOverAsync(ByVal request As RALVAVEL.OpenControl.SetFeedRapidOverRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SetFeedRapidOverResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.SetFeedRapidOverAsync
        Return MyBase.Channel.SetFeedRapidOverAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the blocking SetFeedRapidOver, this form does not unwrap: the Task completes with the
    ''' SetFeedRapidOverResponse, and reading SetFeedRapidOverR is left to the caller.
    ''' </summary>
    Public Function SetFeedRapidOverAsync(ByVal SetFeedRapidOver As RALVAVEL.OpenControl.SetFeedRapidOver) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SetFeedRapidOverResponse)
        Dim inValue As RALVAVEL.OpenControl.SetFeedRapidOverRequest = New RALVAVEL.OpenControl.SetFeedRapidOverRequest()
        inValue.SetFeedRapidOver = SetFeedRapidOver
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).SetFeedRapidOverAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Blocking hidden implementation for SetSpeedRateOver; it shares nothing with the feed
    ''' override methods except the base class channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_SetSpeedRateOver(ByVal request As RALVAVEL.OpenControl.SetSpeedRateOverRequest) As RALVAVEL.OpenControl.SetSpeedRateOverResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.SetSpeedRateOver
        Return MyBase.Channel.SetSpeedRateOver(request)
    End Function
    
    ''' <summary>
    ''' For example, a call with a filled-in SetSpeedRateOver body becomes one
    ''' SetSpeedRateOverRequest sent and one SetSpeedRateOverResponse received, and only the
    ''' SetSpeedRateOverR member of that reply reaches the caller.
    ''' </summary>
    Public Function SetSpeedRateOver(ByVal SetSpeedRateOver1 As RALVAVEL.OpenControl.SetSpeedRateOver) As RALVAVEL.OpenControl.SetSpeedRateOverR
        Dim inValue As RALVAVEL.OpenControl.SetSpeedRateOverRequest = New RALVAVEL.OpenControl.SetSpeedRateOverRequest()
        inValue.SetSpeedRateOver = SetSpeedRateOver1
        ' The explicit interface cast is required, because Me.SetSpeedRateOver would resolve to
        ' this public method, which takes the body type, not the Request.
        Dim retVal As RALVAVEL.OpenControl.SetSpeedRateOverResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).SetSpeedRateOver(inValue)
        Return retVal.SetSpeedRateOverR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_SetSpeedRateOverAsync(ByVal request As RALVAVEL.OpenControl.SetSpeedRateOverRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SetSpeedRateOverResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.SetSpeedRateOverAsync
        ' Returns the channel's Task directly, so awaiting it yields the SetSpeedRateOverResponse
        ' with no local processing.
        Return MyBase.Channel.SetSpeedRateOverAsync(request)
    End Function
    
    ''' <summary>
    ''' Await the returned Task and read SetSpeedRateOverR to get the value the blocking form
    ''' returns.
    ''' </summary>
    Public Function SetSpeedRateOverAsync(ByVal SetSpeedRateOver As RALVAVEL.OpenControl.SetSpeedRateOver) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SetSpeedRateOverResponse)
        Dim inValue As RALVAVEL.OpenControl.SetSpeedRateOverRequest = New RALVAVEL.OpenControl.SetSpeedRateOverRequest()
        inValue.SetSpeedRateOver = SetSpeedRateOver
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).SetSpeedRateOverAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Hidden blocking implementation for SetManMovDirection, reached only through the interface
    ''' cast in the public method below.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_SetManMovDirection(ByVal request As RALVAVEL.OpenControl.SetManMovDirectionRequest) As RALVAVEL.OpenControl.SetManMovDirectionResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.SetManMovDirection
        Return MyBase.Channel.SetManMovDirection(request)
    End Function
    
    ''' <summary>
    ''' The argument is placed into the wrapper's SetManMovDirection field; that field and the body
    ''' type share the name the parameter would otherwise take, so the parameter keeps its suffix.
    ''' </summary>
    Public Function SetManMovDirection(ByVal SetManMovDirection1 As RALVAVEL.OpenControl.SetManMovDirection) As RALVAVEL.OpenControl.SetManMovDirectionR
        Dim inValue As RALVAVEL.OpenControl.SetManMovDirectionRequest = New RALVAVEL.OpenControl.SetManMovDirectionRequest()
        inValue.SetManMovDirection = SetManMovDirection1
        Dim retVal As RALVAVEL.OpenControl.SetManMovDirectionResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).SetManMovDirection(inValue)
        ' Returns the SetManMovDirectionR member of the reply as the method's result.
        Return retVal.SetManMovDirectionR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_SetManMovDirectionAsync(ByVal request As RALVAVEL.OpenControl.SetManMovDirectionRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SetManMovDirectionResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.SetManMovDirectionAsync
        ' Task-returning hidden implementation for SetManMovDirection, again a single pass-through
        ' to the channel.
        Return MyBase.Channel.SetManMovDirectionAsync(request)
    End Function
    
    ''' <summary>
    ''' Here the parameter can share the body type's name, because the method itself ends in Async
    ''' and so no clash with the return variable arises.
    ''' </summary>
    Public Function SetManMovDirectionAsync(ByVal SetManMovDirection As RALVAVEL.OpenControl.SetManMovDirection) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SetManMovDirectionResponse)
        Dim inValue As RALVAVEL.OpenControl.SetManMovDirectionRequest = New RALVAVEL.OpenControl.SetManMovDirectionRequest()
        inValue.SetManMovDirection = SetManMovDirection
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).SetManMovDirectionAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Hidden implementation for the GetVarJOG read; like the writes, it sends a request message
    ''' and blocks for the reply.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_GetVarJOG(ByVal request As RALVAVEL.OpenControl.GetVarJOGRequest) As RALVAVEL.OpenControl.GetVarJOGResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.GetVarJOG
        Return MyBase.Channel.GetVarJOG(request)
    End Function
    
    ''' <summary>
    ''' Even a read sends a body: the GetVarJOG argument goes inside GetVarJOGRequest, and the
    ''' GetVarJOGR member of the reply is what comes back.
    ''' </summary>
    Public Function GetVarJOG(ByVal GetVarJOG1 As RALVAVEL.OpenControl.GetVarJOG) As RALVAVEL.OpenControl.GetVarJOGR
        Dim inValue As RALVAVEL.OpenControl.GetVarJOGRequest = New RALVAVEL.OpenControl.GetVarJOGRequest()
        inValue.GetVarJOG = GetVarJOG1
        ' This class caches nothing, so every GetVarJOG call costs a full round trip to the
        ' service.
        Dim retVal As RALVAVEL.OpenControl.GetVarJOGResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).GetVarJOG(inValue)
        Return retVal.GetVarJOGR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_GetVarJOGAsync(ByVal request As RALVAVEL.OpenControl.GetVarJOGRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetVarJOGResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.GetVarJOGAsync
        ' Task form of the GetVarJOG read, returned exactly as the channel produced it.
        Return MyBase.Channel.GetVarJOGAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the whole GetVarJOGResponse; callers moving from the blocking GetVarJOG must add the
    ''' step of reading GetVarJOGR themselves.
    ''' </summary>
    Public Function GetVarJOGAsync(ByVal GetVarJOG As RALVAVEL.OpenControl.GetVarJOG) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetVarJOGResponse)
        Dim inValue As RALVAVEL.OpenControl.GetVarJOGRequest = New RALVAVEL.OpenControl.GetVarJOGRequest()
        inValue.GetVarJOG = GetVarJOG
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).GetVarJOGAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Hidden blocking implementation for SetVarJOG, the write half of the GetVarJOG pair; the two
    ''' travel as separate operations with separate message types.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_SetVarJOG(ByVal request As RALVAVEL.OpenControl.SetVarJOGRequest) As RALVAVEL.OpenControl.SetVarJOGResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.SetVarJOG
        Return MyBase.Channel.SetVarJOG(request)
    End Function
    
    ''' <summary>
    ''' Wraps SetVarJOG1 in SetVarJOGRequest, sends it, and returns the SetVarJOGR member of the
    ''' reply.
    ''' </summary>
    Public Function SetVarJOG(ByVal SetVarJOG1 As RALVAVEL.OpenControl.SetVarJOG) As RALVAVEL.OpenControl.SetVarJOGR
        Dim inValue As RALVAVEL.OpenControl.SetVarJOGRequest = New RALVAVEL.OpenControl.SetVarJOGRequest()
        inValue.SetVarJOG = SetVarJOG1
        Dim retVal As RALVAVEL.OpenControl.SetVarJOGResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).SetVarJOG(inValue)
        Return retVal.SetVarJOGR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_SetVarJOGAsync(ByVal request As RALVAVEL.OpenControl.SetVarJOGRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SetVarJOGResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.SetVarJOGAsync
        ' Task form of SetVarJOG, handed through from the channel.
        Return MyBase.Channel.SetVarJOGAsync(request)
    End Function
    
    ''' <summary>
    ''' Builds a new SetVarJOGRequest on each call and returns the channel's Task of
    ''' SetVarJOGResponse without waiting on it.
    ''' </summary>
    Public Function SetVarJOGAsync(ByVal SetVarJOG As RALVAVEL.OpenControl.SetVarJOG) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SetVarJOGResponse)
        Dim inValue As RALVAVEL.OpenControl.SetVarJOGRequest = New RALVAVEL.OpenControl.SetVarJOGRequest()
        inValue.SetVarJOG = SetVarJOG
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).SetVarJOGAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Hidden blocking implementation for SetVarUAS.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_SetVarUAS(ByVal request As RALVAVEL.OpenControl.SetVarUASRequest) As RALVAVEL.OpenControl.SetVarUASResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.SetVarUAS
        Return MyBase.Channel.SetVarUAS(request)
    End Function
    
    ''' <summary>
    ''' The SetVarUAS1 body is set on a fresh SetVarUASRequest; the reply's SetVarUASR member
    ''' becomes the result.
    ''' </summary>
    Public Function SetVarUAS(ByVal SetVarUAS1 As RALVAVEL.OpenControl.SetVarUAS) As RALVAVEL.OpenControl.SetVarUASR
        Dim inValue As RALVAVEL.OpenControl.SetVarUASRequest = New RALVAVEL.OpenControl.SetVarUASRequest()
        inValue.SetVarUAS = SetVarUAS1
        ' A blocking call on a UI thread stalls that thread for the whole round trip; the
        ' SetVarUASAsync form avoids this.
        Dim retVal As RALVAVEL.OpenControl.SetVarUASResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).SetVarUAS(inValue)
        Return retVal.SetVarUASR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_SetVarUASAsync(ByVal request As RALVAVEL.OpenControl.SetVarUASRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SetVarUASResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.SetVarUASAsync
        Return MyBase.Channel.SetVarUASAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the Task of SetVarUASResponse as the channel produced it, with no unwrapping.
    ''' </summary>
    Public Function SetVarUASAsync(ByVal SetVarUAS As RALVAVEL.OpenControl.SetVarUAS) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SetVarUASResponse)
        Dim inValue As RALVAVEL.OpenControl.SetVarUASRequest = New RALVAVEL.OpenControl.SetVarUASRequest()
        inValue.SetVarUAS = SetVarUAS
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).SetVarUASAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Hidden blocking implementation for the GetVarRCM read.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_GetVarRCM(ByVal request As RALVAVEL.OpenControl.GetVarRCMRequest) As RALVAVEL.OpenControl.GetVarRCMResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.GetVarRCM
        Return MyBase.Channel.GetVarRCM(request)
    End Function
    
    ''' <summary>
    ''' Wraps GetVarRCM1, waits for the reply, and returns its GetVarRCMR member; nothing is kept
    ''' between calls.
    ''' </summary>
    Public Function GetVarRCM(ByVal GetVarRCM1 As RALVAVEL.OpenControl.GetVarRCM) As RALVAVEL.OpenControl.GetVarRCMR
        Dim inValue As RALVAVEL.OpenControl.GetVarRCMRequest = New RALVAVEL.OpenControl.GetVarRCMRequest()
        inValue.GetVarRCM = GetVarRCM1
        Dim retVal As RALVAVEL.OpenControl.GetVarRCMResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).GetVarRCM(inValue)
        Return retVal.GetVarRCMR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_GetVarRCMAsync(ByVal request As RALVAVEL.OpenControl.GetVarRCMRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetVarRCMResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.GetVarRCMAsync
        ' Task form of GetVarRCM forwarded untouched.
        Return MyBase.Channel.GetVarRCMAsync(request)
    End Function
    
    ''' <summary>
    ''' The Task completes with the whole GetVarRCMResponse; the value matching the blocking
    ''' GetVarRCM is its GetVarRCMR member.
    ''' </summary>
    Public Function GetVarRCMAsync(ByVal GetVarRCM As RALVAVEL.OpenControl.GetVarRCM) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetVarRCMResponse)
        Dim inValue As RALVAVEL.OpenControl.GetVarRCMRequest = New RALVAVEL.OpenControl.GetVarRCMRequest()
        inValue.GetVarRCM = GetVarRCM
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).GetVarRCMAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Hidden blocking implementation for SetVarRCM, the write paired with GetVarRCM.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_SetVarRCM(ByVal request As RALVAVEL.OpenControl.SetVarRCMRequest) As RALVAVEL.OpenControl.SetVarRCMResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.SetVarRCM
        Return MyBase.Channel.SetVarRCM(request)
    End Function
    
    ''' <summary>
    ''' Places SetVarRCM1 into SetVarRCMRequest and returns SetVarRCMR from the reply; reading the
    ''' value back requires a separate GetVarRCM call.
    ''' </summary>
    Public Function SetVarRCM(ByVal SetVarRCM1 As RALVAVEL.OpenControl.SetVarRCM) As RALVAVEL.OpenControl.SetVarRCMR
        Dim inValue As RALVAVEL.OpenControl.SetVarRCMRequest = New RALVAVEL.OpenControl.SetVarRCMRequest()
        inValue.SetVarRCM = SetVarRCM1
        Dim retVal As RALVAVEL.OpenControl.SetVarRCMResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).SetVarRCM(inValue)
        Return retVal.SetVarRCMR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_SetVarRCMAsync(ByVal request As RALVAVEL.OpenControl.SetVarRCMRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SetVarRCMResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.SetVarRCMAsync
        ' Task-returning SetVarRCM implementation, a direct channel hand-off.
        Return MyBase.Channel.SetVarRCMAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the SetVarRCMResponse Task without waiting; errors reach the caller through the Task
    ''' or the channel call.
    ''' </summary>
    Public Function SetVarRCMAsync(ByVal SetVarRCM As RALVAVEL.OpenControl.SetVarRCM) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SetVarRCMResponse)
        Dim inValue As RALVAVEL.OpenControl.SetVarRCMRequest = New RALVAVEL.OpenControl.SetVarRCMRequest()
        inValue.SetVarRCM = SetVarRCM
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).SetVarRCMAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Hidden blocking implementation for GetProcVarWord.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_GetProcVarWord(ByVal request As RALVAVEL.OpenControl.GetProcVarWordRequest) As RALVAVEL.OpenControl.GetProcVarWordResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.GetProcVarWord
        Return MyBase.Channel.GetProcVarWord(request)
    End Function
    
    ''' <summary>
    ''' Wraps GetProcVarWord1 in GetProcVarWordRequest and returns the reply's GetProcVarWordR
    ''' member.
    ''' </summary>
    Public Function GetProcVarWord(ByVal GetProcVarWord1 As RALVAVEL.OpenControl.GetProcVarWord) As RALVAVEL.OpenControl.GetProcVarWordR
        Dim inValue As RALVAVEL.OpenControl.GetProcVarWordRequest = New RALVAVEL.OpenControl.GetProcVarWordRequest()
        inValue.GetProcVarWord = GetProcVarWord1
        Dim retVal As RALVAVEL.OpenControl.GetProcVarWordResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).GetProcVarWord(inValue)
        Return retVal.GetProcVarWordR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_GetProcVarWordAsync(ByVal request As RALVAVEL.OpenControl.GetProcVarWordRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetProcVarWordResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.GetProcVarWordAsync
        Return MyBase.Channel.GetProcVarWordAsync(request)
    End Function
    
    ''' <summary>
    ''' Task form: the caller receives the full GetProcVarWordResponse and reads GetProcVarWordR
    ''' from it.
    ''' </summary>
    Public Function GetProcVarWordAsync(ByVal GetProcVarWord As RALVAVEL.OpenControl.GetProcVarWord) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetProcVarWordResponse)
        Dim inValue As RALVAVEL.OpenControl.GetProcVarWordRequest = New RALVAVEL.OpenControl.GetProcVarWordRequest()
        inValue.GetProcVarWord = GetProcVarWord
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).GetProcVarWordAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Hidden blocking implementation for SetProcVarWord, paired with GetProcVarWord as separate
    ''' operations.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_SetProcVarWord(ByVal request As RALVAVEL.OpenControl.SetProcVarWordRequest) As RALVAVEL.OpenControl.SetProcVarWordResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.SetProcVarWord
        Return MyBase.Channel.SetProcVarWord(request)
    End Function
    
    ''' <summary>
    ''' Returns SetProcVarWordR from the reply after sending SetProcVarWord1 inside a
    ''' SetProcVarWordRequest.
    ''' </summary>
    Public Function SetProcVarWord(ByVal SetProcVarWord1 As RALVAVEL.OpenControl.SetProcVarWord) As RALVAVEL.OpenControl.SetProcVarWordR
        Dim inValue As RALVAVEL.OpenControl.SetProcVarWordRequest = New RALVAVEL.OpenControl.SetProcVarWordRequest()
        inValue.SetProcVarWord = SetProcVarWord1
        Dim retVal As RALVAVEL.OpenControl.SetProcVarWordResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).SetProcVarWord(inValue)
        Return retVal.SetProcVarWordR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_SetProcVarWordAsync(ByVal request As RALVAVEL.OpenControl.SetProcVarWordRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SetProcVarWordResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.SetProcVarWordAsync
        Return MyBase.Channel.SetProcVarWordAsync(request)
    End Function
    
    ''' <summary>
    ''' Builds the SetProcVarWordRequest and returns the channel's Task of the whole response.
    ''' </summary>
    Public Function SetProcVarWordAsync(ByVal SetProcVarWord As RALVAVEL.OpenControl.SetProcVarWord) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SetProcVarWordResponse)
        Dim inValue As RALVAVEL.OpenControl.SetProcVarWordRequest = New RALVAVEL.OpenControl.SetProcVarWordRequest()
        inValue.SetProcVarWord = SetProcVarWord
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).SetProcVarWordAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Hidden blocking implementation for GetProcVarDouble; its message types are distinct from the
    ''' word variant's, though the call path is the same.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_GetProcVarDouble(ByVal request As RALVAVEL.OpenControl.GetProcVarDoubleRequest) As RALVAVEL.OpenControl.GetProcVarDoubleResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.GetProcVarDouble
        Return MyBase.Channel.GetProcVarDouble(request)
    End Function
    
    ''' <summary>
    ''' Wraps GetProcVarDouble1, waits for the reply, and returns the GetProcVarDoubleR member.
    ''' </summary>
    Public Function GetProcVarDouble(ByVal GetProcVarDouble1 As RALVAVEL.OpenControl.GetProcVarDouble) As RALVAVEL.OpenControl.GetProcVarDoubleR
        Dim inValue As RALVAVEL.OpenControl.GetProcVarDoubleRequest = New RALVAVEL.OpenControl.GetProcVarDoubleRequest()
        inValue.GetProcVarDouble = GetProcVarDouble1
        Dim retVal As RALVAVEL.OpenControl.GetProcVarDoubleResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).GetProcVarDouble(inValue)
        Return retVal.GetProcVarDoubleR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_GetProcVarDoubleAsync(ByVal request As RALVAVEL.OpenControl.GetProcVarDoubleRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetProcVarDoubleResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.GetProcVarDoubleAsync
        Return MyBase.Channel.GetProcVarDoubleAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the GetProcVarDoubleResponse Task as it is; GetProcVarDoubleR must be read after
    ''' awaiting.
    ''' </summary>
    Public Function GetProcVarDoubleAsync(ByVal GetProcVarDouble As RALVAVEL.OpenControl.GetProcVarDouble) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetProcVarDoubleResponse)
        Dim inValue As RALVAVEL.OpenControl.GetProcVarDoubleRequest = New RALVAVEL.OpenControl.GetProcVarDoubleRequest()
        inValue.GetProcVarDouble = GetProcVarDouble
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).GetProcVarDoubleAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Hidden blocking implementation for SetProcVarDouble.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_SetProcVarDouble(ByVal request As RALVAVEL.OpenControl.SetProcVarDoubleRequest) As RALVAVEL.OpenControl.SetProcVarDoubleResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.SetProcVarDouble
        Return MyBase.Channel.SetProcVarDouble(request)
    End Function
    
    ''' <summary>
    ''' Sends SetProcVarDouble1 inside SetProcVarDoubleRequest and returns SetProcVarDoubleR from
    ''' the reply.
    ''' </summary>
    Public Function SetProcVarDouble(ByVal SetProcVarDouble1 As RALVAVEL.OpenControl.SetProcVarDouble) As RALVAVEL.OpenControl.SetProcVarDoubleR
        Dim inValue As RALVAVEL.OpenControl.SetProcVarDoubleRequest = New RALVAVEL.OpenControl.SetProcVarDoubleRequest()
        inValue.SetProcVarDouble = SetProcVarDouble1
        Dim retVal As RALVAVEL.OpenControl.SetProcVarDoubleResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).SetProcVarDouble(inValue)
        Return retVal.SetProcVarDoubleR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_SetProcVarDoubleAsync(ByVal request As RALVAVEL.OpenControl.SetProcVarDoubleRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SetProcVarDoubleResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.SetProcVarDoubleAsync
        Return MyBase.Channel.SetProcVarDoubleAsync(request)
    End Function
    
    ''' <summary>
    ''' Task form of SetProcVarDouble, built the same way but returning the whole response.
    ''' </summary>
    Public Function SetProcVarDoubleAsync(ByVal SetProcVarDouble As RALVAVEL.OpenControl.SetProcVarDouble) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SetProcVarDoubleResponse)
        Dim inValue As RALVAVEL.OpenControl.SetProcVarDoubleRequest = New RALVAVEL.OpenControl.SetProcVarDoubleRequest()
        inValue.SetProcVarDouble = SetProcVarDouble
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).SetProcVarDoubleAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Hidden blocking implementation for SetMdiString.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_SetMdiString(ByVal request As RALVAVEL.OpenControl.SetMdiStringRequest) As RALVAVEL.OpenControl.SetMdiStringResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.SetMdiString
        Return MyBase.Channel.SetMdiString(request)
    End Function
    
    ''' <summary>
    ''' Wraps SetMdiString1 in SetMdiStringRequest; the body is passed on without any inspection of
    ''' its content, and the SetMdiStringR member of the reply is returned.
    ''' </summary>
    Public Function SetMdiString(ByVal SetMdiString1 As RALVAVEL.OpenControl.SetMdiString) As RALVAVEL.OpenControl.SetMdiStringR
        Dim inValue As RALVAVEL.OpenControl.SetMdiStringRequest = New RALVAVEL.OpenControl.SetMdiStringRequest()
        inValue.SetMdiString = SetMdiString1
        Dim retVal As RALVAVEL.OpenControl.SetMdiStringResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).SetMdiString(inValue)
        Return retVal.SetMdiStringR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_SetMdiStringAsync(ByVal request As RALVAVEL.OpenControl.SetMdiStringRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SetMdiStringResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.SetMdiStringAsync
        Return MyBase.Channel.SetMdiStringAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the channel's Task of SetMdiStringResponse; no unwrapping is done.
    ''' </summary>
    Public Function SetMdiStringAsync(ByVal SetMdiString As RALVAVEL.OpenControl.SetMdiString) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SetMdiStringResponse)
        Dim inValue As RALVAVEL.OpenControl.SetMdiStringRequest = New RALVAVEL.OpenControl.SetMdiStringRequest()
        inValue.SetMdiString = SetMdiString
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).SetMdiStringAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Hidden blocking implementation for SetProcessMode.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_SetProcessMode(ByVal request As RALVAVEL.OpenControl.SetProcessModeRequest) As RALVAVEL.OpenControl.SetProcessModeResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.SetProcessMode
        Return MyBase.Channel.SetProcessMode(request)
    End Function
    
    ''' <summary>
    ''' Sends SetProcessMode1 in a SetProcessModeRequest and returns the reply's SetProcessModeR
    ''' member.
    ''' </summary>
    Public Function SetProcessMode(ByVal SetProcessMode1 As RALVAVEL.OpenControl.SetProcessMode) As RALVAVEL.OpenControl.SetProcessModeR
        Dim inValue As RALVAVEL.OpenControl.SetProcessModeRequest = New RALVAVEL.OpenControl.SetProcessModeRequest()
        inValue.SetProcessMode = SetProcessMode1
        Dim retVal As RALVAVEL.OpenControl.SetProcessModeResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).SetProcessMode(inValue)
        Return retVal.SetProcessModeR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_SetProcessModeAsync(ByVal request As RALVAVEL.OpenControl.SetProcessModeRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SetProcessModeResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.SetProcessModeAsync
        Return MyBase.Channel.SetProcessModeAsync(request)
    End Function
    
    ''' <summary>
    ''' Task form of SetProcessMode, returning the full SetProcessModeResponse.
    ''' </summary>
    Public Function SetProcessModeAsync(ByVal SetProcessMode As RALVAVEL.OpenControl.SetProcessMode) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SetProcessModeResponse)
        Dim inValue As RALVAVEL.OpenControl.SetProcessModeRequest = New RALVAVEL.OpenControl.SetProcessModeRequest()
        inValue.SetProcessMode = SetProcessMode
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).SetProcessModeAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Hidden blocking implementation for SelectProcess.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_SelectProcess(ByVal request As RALVAVEL.OpenControl.SelectProcessRequest) As RALVAVEL.OpenControl.SelectProcessResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.SelectProcess
        Return MyBase.Channel.SelectProcess(request)
    End Function
    
    ''' <summary>
    ''' Wraps SelectProcess1 and returns SelectProcessR from the reply. This class keeps no record
    ''' of which process was selected.
    ''' </summary>
    Public Function SelectProcess(ByVal SelectProcess1 As RALVAVEL.OpenControl.SelectProcess) As RALVAVEL.OpenControl.SelectProcessR
        Dim inValue As RALVAVEL.OpenControl.SelectProcessRequest = New RALVAVEL.OpenControl.SelectProcessRequest()
        inValue.SelectProcess = SelectProcess1
        Dim retVal As RALVAVEL.OpenControl.SelectProcessResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).SelectProcess(inValue)
        Return retVal.SelectProcessR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_SelectProcessAsync(ByVal request As RALVAVEL.OpenControl.SelectProcessRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SelectProcessResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.SelectProcessAsync
        Return MyBase.Channel.SelectProcessAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the SelectProcessResponse Task without waiting for the service.
    ''' </summary>
    Public Function SelectProcessAsync(ByVal SelectProcess As RALVAVEL.OpenControl.SelectProcess) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SelectProcessResponse)
        Dim inValue As RALVAVEL.OpenControl.SelectProcessRequest = New RALVAVEL.OpenControl.SelectProcessRequest()
        inValue.SelectProcess = SelectProcess
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).SelectProcessAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Hidden blocking implementation for GetSelectedProcess.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_GetSelectedProcess(ByVal request As RALVAVEL.OpenControl.GetSelectedProcessRequest) As RALVAVEL.OpenControl.GetSelectedProcessResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.GetSelectedProcess
        Return MyBase.Channel.GetSelectedProcess(request)
    End Function
    
    ''' <summary>
    ''' Asks the service on every call, because nothing from SelectProcess is stored here, and
    ''' returns the GetSelectedProcessR member of the reply.
    ''' </summary>
    Public Function GetSelectedProcess(ByVal GetSelectedProcess1 As RALVAVEL.OpenControl.GetSelectedProcess) As RALVAVEL.OpenControl.GetSelectedProcessR
        Dim inValue As RALVAVEL.OpenControl.GetSelectedProcessRequest = New RALVAVEL.OpenControl.GetSelectedProcessRequest()
        inValue.GetSelectedProcess = GetSelectedProcess1
        Dim retVal As RALVAVEL.OpenControl.GetSelectedProcessResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).GetSelectedProcess(inValue)
        Return retVal.GetSelectedProcessR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_GetSelectedProcessAsync(ByVal request As RALVAVEL.OpenControl.GetSelectedProcessRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetSelectedProcessResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.GetSelectedProcessAsync
        Return MyBase.Channel.GetSelectedProcessAsync(request)
    End Function
    
    ''' <summary>
    ''' Task form of GetSelectedProcess; await it and read GetSelectedProcessR for the value the
    ''' blocking form gives.
    ''' </summary>
    Public Function GetSelectedProcessAsync(ByVal GetSelectedProcess As RALVAVEL.OpenControl.GetSelectedProcess) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetSelectedProcessResponse)
        Dim inValue As RALVAVEL.OpenControl.GetSelectedProcessRequest = New RALVAVEL.OpenControl.GetSelectedProcessRequest()
        inValue.GetSelectedProcess = GetSelectedProcess
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).GetSelectedProcessAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Hidden blocking implementation for SelectProcAxis, the last operation forwarded in this
    ''' class.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_SelectProcAxis(ByVal request As RALVAVEL.OpenControl.SelectProcAxisRequest) As RALVAVEL.OpenControl.SelectProcAxisResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.SelectProcAxis
        Return MyBase.Channel.SelectProcAxis(request)
    End Function
    
    ''' <summary>
    ''' Wraps SelectProcAxis1 in SelectProcAxisRequest, waits for the reply, and returns its
    ''' SelectProcAxisR member.
    ''' </summary>
    Public Function SelectProcAxis(ByVal SelectProcAxis1 As RALVAVEL.OpenControl.SelectProcAxis) As RALVAVEL.OpenControl.SelectProcAxisR
        Dim inValue As RALVAVEL.OpenControl.SelectProcAxisRequest = New RALVAVEL.OpenControl.SelectProcAxisRequest()
        inValue.SelectProcAxis = SelectProcAxis1
        Dim retVal As RALVAVEL.OpenControl.SelectProcAxisResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).SelectProcAxis(inValue)
        Return retVal.SelectProcAxisR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_SelectProcAxisAsync(ByVal request As RALVAVEL.OpenControl.SelectProcAxisRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SelectProcAxisResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.SelectProcAxisAsync
        Return MyBase.Channel.SelectProcAxisAsync(request)
    End Function
    
    ''' <summary>
    ''' Builds the SelectProcAxisRequest and returns the channel's Task of the whole
    ''' SelectProcAxisResponse, unlike the blocking SelectProcAxis, which unwraps it.
    ''' </summary>
    Public Function SelectProcAxisAsync(ByVal SelectProcAxis As RALVAVEL.OpenControl.SelectProcAxis) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SelectProcAxisResponse)
        Dim inValue As RALVAVEL.OpenControl.SelectProcAxisRequest = New RALVAVEL.OpenControl.SelectProcAxisRequest()
        inValue.SelectProcAxis = SelectProcAxis
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).SelectProcAxisAsync(inValue)
    End Function
    
End Class
