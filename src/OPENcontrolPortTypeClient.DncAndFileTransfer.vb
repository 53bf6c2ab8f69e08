' Exposes each operation of the OPENcontrolPortType contract as client calls over the WCF channel
' kept by ClientBase. Each call goes one way through the class. A public method takes a bare
' payload, wraps it in a new Request object and casts Me to the contract interface, so the call
' lands on the matching explicit implementation, which forwards the Request to MyBase.Channel.
' Synchronous wrappers then unwrap the Response and return only its R member, while Async wrappers
' hand back the channel's Task of the whole Response. Every call shares the single channel owned
' by the base class, and nothing here enforces an order between operations.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.ServiceModel



Partial Public Class OPENcontrolPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of RALVAVEL.OpenControl.OPENcontrolPortType)
    Implements RALVAVEL.OpenControl.OPENcontrolPortType
    
    ''' <summary>
    ''' Wraps the caller's EseEx payload and returns the contract's Task unchanged, so the awaited
    ''' result is the full EseExResponse rather than an unwrapped payload.
    ''' </summary>
    Public Function EseExAsync(ByVal EseEx As RALVAVEL.OpenControl.EseEx) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.EseExResponse)
        ' A fresh wrapper is made on every call, so a request object is never reused between
        ' calls.
        Dim inValue As RALVAVEL.OpenControl.EseExRequest = New RALVAVEL.OpenControl.EseExRequest()
        inValue.EseEx = EseEx
        ' The cast to the contract interface makes this bind to the interface member EseExAsync
        ' that takes an EseExRequest. Called on Me without it, the name would resolve only to this
        ' public overload, which takes the bare payload and would not accept the request wrapper.
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).EseExAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Implements the contract's Exe under a different name, so it does not clash with the public
    ''' Exe overload below. The Advanced browsable state keeps it out of the editor's default member
    ''' list, steering callers to the payload-based overload.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_Exe(ByVal request As RALVAVEL.OpenControl.ExeRequest) As RALVAVEL.OpenControl.ExeResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.Exe
        ' Forwards the already-wrapped request to the channel owned by ClientBase; any fault or
        ' communication error from the service propagates from here uncaught.
        Return MyBase.Channel.Exe(request)
    End Function
    
    ''' <summary>
    ''' A synchronous round trip that hides the message contract. For a payload p it builds an
    ''' ExeRequest with Exe = p, sends it through the interface member and returns only ExeR from
    ''' the resulting ExeResponse, so the caller never handles either wrapper.
    ''' </summary>
    Public Function Exe(ByVal Exe1 As RALVAVEL.OpenControl.Exe) As RALVAVEL.OpenControl.ExeR
        Dim inValue As RALVAVEL.OpenControl.ExeRequest = New RALVAVEL.OpenControl.ExeRequest()
        inValue.Exe = Exe1
        ' Blocks the calling thread until the service replies or the binding's timeout ends the
        ' call with an exception.
        Dim retVal As RALVAVEL.OpenControl.ExeResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).Exe(inValue)
        ' ExeR is returned as it stands with no check, so whatever it holds, Nothing included,
        ' goes straight to the caller.
        Return retVal.ExeR
    End Function
    
    ''' <summary>
    ''' Returns the channel's Task without awaiting it; failures carried by that task surface only
    ''' when the caller awaits or inspects it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_ExeAsync(ByVal request As RALVAVEL.OpenControl.ExeRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.ExeResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.ExeAsync
        Return MyBase.Channel.ExeAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike Exe, this returns the whole ExeResponse inside the Task. A caller moving from the
    ''' synchronous form must read ExeR from the awaited result to get the same value.
    ''' </summary>
    Public Function ExeAsync(ByVal Exe As RALVAVEL.OpenControl.Exe) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.ExeResponse)
        Dim inValue As RALVAVEL.OpenControl.ExeRequest = New RALVAVEL.OpenControl.ExeRequest()
        inValue.Exe = Exe
        ' The interface cast routes this to OpenControl_OPENcontrolPortType_ExeAsync, the member
        ' that implements the contract's ExeAsync.
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).ExeAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Contract members in this class all forward in this way, with no per-operation logic.
    ''' Differences in behaviour between operations therefore come only from the service and the
    ''' message types.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_AxesRef(ByVal request As RALVAVEL.OpenControl.AxesRefRequest) As RALVAVEL.OpenControl.AxesRefResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.AxesRef
        Return MyBase.Channel.AxesRef(request)
    End Function
    
    ''' <summary>
    ''' Traced: an AxesRef payload p becomes AxesRefRequest with AxesRef = p, goes through the
    ''' contract's AxesRef, and of the AxesRefResponse only AxesRefR comes back.
    ''' </summary>
    Public Function AxesRef(ByVal AxesRef1 As RALVAVEL.OpenControl.AxesRef) As RALVAVEL.OpenControl.AxesRefR
        Dim inValue As RALVAVEL.OpenControl.AxesRefRequest = New RALVAVEL.OpenControl.AxesRefRequest()
        inValue.AxesRef = AxesRef1
        ' The local is typed as the full response so that its AxesRefR member can be picked out on
        ' the next line.
        Dim retVal As RALVAVEL.OpenControl.AxesRefResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).AxesRef(inValue)
        Return retVal.AxesRefR
    End Function
    
    ''' <summary>
    ''' Passes the Task straight through, so no continuation runs in this class when the reply
    ''' arrives.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_AxesRefAsync(ByVal request As RALVAVEL.OpenControl.AxesRefRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.AxesRefResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.AxesRefAsync
        Return MyBase.Channel.AxesRefAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns Task of AxesRefResponse rather than of AxesRefR, matching the shape of every other
    ''' Async wrapper here.
    ''' </summary>
    Public Function AxesRefAsync(ByVal AxesRef As RALVAVEL.OpenControl.AxesRef) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.AxesRefResponse)
        Dim inValue As RALVAVEL.OpenControl.AxesRefRequest = New RALVAVEL.OpenControl.AxesRefRequest()
        inValue.AxesRef = AxesRef
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).AxesRefAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Forwards DncInitRequest unchanged; the request's contents are built entirely by the public
    ''' wrappers or by a caller using this member directly.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_DncInit(ByVal request As RALVAVEL.OpenControl.DncInitRequest) As RALVAVEL.OpenControl.DncInitResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.DncInit
        Return MyBase.Channel.DncInit(request)
    End Function
    
    ''' <summary>
    ''' The client stores no token or state from this call on the object. Nothing here links DncInit
    ''' to later DncData, DncEof or DncStop calls, so any sequence the service expects must be kept
    ''' by the caller.
    ''' </summary>
    Public Function DncInit(ByVal DncInit1 As RALVAVEL.OpenControl.DncInit) As RALVAVEL.OpenControl.DncInitR
        Dim inValue As RALVAVEL.OpenControl.DncInitRequest = New RALVAVEL.OpenControl.DncInitRequest()
        inValue.DncInit = DncInit1
        Dim retVal As RALVAVEL.OpenControl.DncInitResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).DncInit(inValue)
        ' Only DncInitR leaves the method; the DncInitResponse wrapper is dropped here.
        Return retVal.DncInitR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_DncInitAsync(ByVal request As RALVAVEL.OpenControl.DncInitRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.DncInitResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.DncInitAsync
        ' The returned Task belongs to the channel; this member adds no timeout or cancellation of
        ' its own.
        Return MyBase.Channel.DncInitAsync(request)
    End Function
    
    ''' <summary>
    ''' Because the Async forms return at once, a caller that starts DncInitAsync and then
    ''' DncDataAsync without awaiting the first can have both in flight together; this class does
    ''' nothing to serialise them.
    ''' </summary>
    Public Function DncInitAsync(ByVal DncInit As RALVAVEL.OpenControl.DncInit) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.DncInitResponse)
        Dim inValue As RALVAVEL.OpenControl.DncInitRequest = New RALVAVEL.OpenControl.DncInitRequest()
        inValue.DncInit = DncInit
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).DncInitAsync(inValue)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_DncData(ByVal request As RALVAVEL.OpenControl.DncDataRequest) As RALVAVEL.OpenControl.DncDataResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.DncData
        ' Same forwarding as the other contract members; the request object is sent as received,
        ' with no copy made here.
        Return MyBase.Channel.DncData(request)
    End Function
    
    ''' <summary>
    ''' Each call carries one DncData payload and returns its own DncDataR. A series of DncData
    ''' calls is a series of independent round trips over the same channel, with no buffering or
    ''' batching in the client.
    ''' </summary>
    Public Function DncData(ByVal DncData1 As RALVAVEL.OpenControl.DncData) As RALVAVEL.OpenControl.DncDataR
        Dim inValue As RALVAVEL.OpenControl.DncDataRequest = New RALVAVEL.OpenControl.DncDataRequest()
        inValue.DncData = DncData1
        Dim retVal As RALVAVEL.OpenControl.DncDataResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).DncData(inValue)
        ' A DncDataR that reports a problem is returned like any other value; only faults raised
        ' by the channel turn into exceptions here.
        Return retVal.DncDataR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_DncDataAsync(ByVal request As RALVAVEL.OpenControl.DncDataRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.DncDataResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.DncDataAsync
        ' Forwards DncDataRequest to the channel's task-based member, so the caller's thread is
        ' not held while the reply is awaited.
        Return MyBase.Channel.DncDataAsync(request)
    End Function
    
    ''' <summary>
    ''' Wraps the payload exactly as DncData does; only the return shape differs, a Task of the full
    ''' DncDataResponse.
    ''' </summary>
    Public Function DncDataAsync(ByVal DncData As RALVAVEL.OpenControl.DncData) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.DncDataResponse)
        Dim inValue As RALVAVEL.OpenControl.DncDataRequest = New RALVAVEL.OpenControl.DncDataRequest()
        inValue.DncData = DncData
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).DncDataAsync(inValue)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_DncEof(ByVal request As RALVAVEL.OpenControl.DncEofRequest) As RALVAVEL.OpenControl.DncEofResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.DncEof
        ' DncEof reaches the channel by the same path as every other operation and gets no special
        ' handling on the client side.
        Return MyBase.Channel.DncEof(request)
    End Function
    
    ''' <summary>
    ''' Sends DncEof as an ordinary request and returns DncEofR. The client neither checks that a
    ''' DncInit came first nor clears anything afterward.
    ''' </summary>
    Public Function DncEof(ByVal DncEof1 As RALVAVEL.OpenControl.DncEof) As RALVAVEL.OpenControl.DncEofR
        Dim inValue As RALVAVEL.OpenControl.DncEofRequest = New RALVAVEL.OpenControl.DncEofRequest()
        inValue.DncEof = DncEof1
        Dim retVal As RALVAVEL.OpenControl.DncEofResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).DncEof(inValue)
        Return retVal.DncEofR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_DncEofAsync(ByVal request As RALVAVEL.OpenControl.DncEofRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.DncEofResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.DncEofAsync
        ' The Task is handed back unawaited, so completion order between this and earlier Async
        ' calls depends on the service and channel, not on this class.
        Return MyBase.Channel.DncEofAsync(request)
    End Function
    
    ''' <summary>
    ''' The awaited DncEofResponse must be unwrapped by the caller to reach DncEofR.
    ''' </summary>
    Public Function DncEofAsync(ByVal DncEof As RALVAVEL.OpenControl.DncEof) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.DncEofResponse)
        Dim inValue As RALVAVEL.OpenControl.DncEofRequest = New RALVAVEL.OpenControl.DncEofRequest()
        inValue.DncEof = DncEof
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).DncEofAsync(inValue)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_DncStop(ByVal request As RALVAVEL.OpenControl.DncStopRequest) As RALVAVEL.OpenControl.DncStopResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.DncStop
        ' Forwards DncStopRequest; like the other members, this neither opens nor closes the
        ' channel explicitly.
        Return MyBase.Channel.DncStop(request)
    End Function
    
    ''' <summary>
    ''' DncStop is sent like any other request. It does not close or abort the client channel, so
    ''' shutting the client down is a separate step through ClientBase.
    ''' </summary>
    Public Function DncStop(ByVal DncStop1 As RALVAVEL.OpenControl.DncStop) As RALVAVEL.OpenControl.DncStopR
        Dim inValue As RALVAVEL.OpenControl.DncStopRequest = New RALVAVEL.OpenControl.DncStopRequest()
        inValue.DncStop = DncStop1
        Dim retVal As RALVAVEL.OpenControl.DncStopResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).DncStop(inValue)
        ' DncStopR is passed back unchecked; reading what it reports is up to the caller.
        Return retVal.DncStopR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_DncStopAsync(ByVal request As RALVAVEL.OpenControl.DncStopRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.DncStopResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.DncStopAsync
        Return MyBase.Channel.DncStopAsync(request)
    End Function
    
    ''' <summary>
    ''' Asynchronous counterpart of DncStop, returning a Task of the full DncStopResponse.
    ''' </summary>
    Public Function DncStopAsync(ByVal DncStop As RALVAVEL.OpenControl.DncStop) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.DncStopResponse)
        Dim inValue As RALVAVEL.OpenControl.DncStopRequest = New RALVAVEL.OpenControl.DncStopRequest()
        inValue.DncStop = DncStop
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).DncStopAsync(inValue)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_GetAxesInfo3(ByVal request As RALVAVEL.OpenControl.GetAxesInfo3Request) As RALVAVEL.OpenControl.GetAxesInfo3Response Implements RALVAVEL.OpenControl.OPENcontrolPortType.GetAxesInfo3
        ' Forwards GetAxesInfo3Request unchanged to the channel member of the same contract name.
        Return MyBase.Channel.GetAxesInfo3(request)
    End Function
    
    ''' <summary>
    ''' The parameter name is GetAxesInfo3 with a 1 appended, the same suffix the other synchronous
    ''' wrappers use, so it is not a number 31.
    ''' </summary>
    Public Function GetAxesInfo3(ByVal GetAxesInfo31 As RALVAVEL.OpenControl.GetAxesInfo3) As RALVAVEL.OpenControl.GetAxesInfo3R
        Dim inValue As RALVAVEL.OpenControl.GetAxesInfo3Request = New RALVAVEL.OpenControl.GetAxesInfo3Request()
        inValue.GetAxesInfo3 = GetAxesInfo31
        Dim retVal As RALVAVEL.OpenControl.GetAxesInfo3Response = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).GetAxesInfo3(inValue)
        ' Only GetAxesInfo3R is returned; any other parts of the response message are not
        ' reachable through this method.
        Return retVal.GetAxesInfo3R
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_GetAxesInfo3Async(ByVal request As RALVAVEL.OpenControl.GetAxesInfo3Request) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetAxesInfo3Response) Implements RALVAVEL.OpenControl.OPENcontrolPortType.GetAxesInfo3Async
        Return MyBase.Channel.GetAxesInfo3Async(request)
    End Function
    
    ''' <summary>
    ''' The parameter has the same name as the payload type and the request property it fills; the
    ''' assignment below is unambiguous because the target is qualified by inValue.
    ''' </summary>
    Public Function GetAxesInfo3Async(ByVal GetAxesInfo3 As RALVAVEL.OpenControl.GetAxesInfo3) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetAxesInfo3Response)
        Dim inValue As RALVAVEL.OpenControl.GetAxesInfo3Request = New RALVAVEL.OpenControl.GetAxesInfo3Request()
        inValue.GetAxesInfo3 = GetAxesInfo3
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).GetAxesInfo3Async(inValue)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_GetCodeNumber(ByVal request As RALVAVEL.OpenControl.GetCodeNumberRequest) As RALVAVEL.OpenControl.GetCodeNumberResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.GetCodeNumber
        ' Forwards GetCodeNumberRequest; errors from the channel are not translated or wrapped
        ' here.
        Return MyBase.Channel.GetCodeNumber(request)
    End Function
    
    ''' <summary>
    ''' Follows the same wrap, call and unwrap steps as Exe. It adds no caching, so each call asks
    ''' the service again.
    ''' </summary>
    Public Function GetCodeNumber(ByVal GetCodeNumber1 As RALVAVEL.OpenControl.GetCodeNumber) As RALVAVEL.OpenControl.GetCodeNumberR
        Dim inValue As RALVAVEL.OpenControl.GetCodeNumberRequest = New RALVAVEL.OpenControl.GetCodeNumberRequest()
        inValue.GetCodeNumber = GetCodeNumber1
        Dim retVal As RALVAVEL.OpenControl.GetCodeNumberResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).GetCodeNumber(inValue)
        Return retVal.GetCodeNumberR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_GetCodeNumberAsync(ByVal request As RALVAVEL.OpenControl.GetCodeNumberRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetCodeNumberResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.GetCodeNumberAsync
        Return MyBase.Channel.GetCodeNumberAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns before the service replies; the Task completes with the full GetCodeNumberResponse.
    ''' </summary>
    Public Function GetCodeNumberAsync(ByVal GetCodeNumber As RALVAVEL.OpenControl.GetCodeNumber) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetCodeNumberResponse)
        Dim inValue As RALVAVEL.OpenControl.GetCodeNumberRequest = New RALVAVEL.OpenControl.GetCodeNumberRequest()
        inValue.GetCodeNumber = GetCodeNumber
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).GetCodeNumberAsync(inValue)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_GetOptions(ByVal request As RALVAVEL.OpenControl.GetOptionsRequest) As RALVAVEL.OpenControl.GetOptionsResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.GetOptions
        ' Forwards GetOptionsRequest to the channel without inspecting it.
        Return MyBase.Channel.GetOptions(request)
    End Function
    
    ''' <summary>
    ''' Each call is a fresh round trip that returns GetOptionsR; the client keeps no copy of
    ''' earlier answers.
    ''' </summary>
    Public Function GetOptions(ByVal GetOptions1 As RALVAVEL.OpenControl.GetOptions) As RALVAVEL.OpenControl.GetOptionsR
        Dim inValue As RALVAVEL.OpenControl.GetOptionsRequest = New RALVAVEL.OpenControl.GetOptionsRequest()
        inValue.GetOptions = GetOptions1
        Dim retVal As RALVAVEL.OpenControl.GetOptionsResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).GetOptions(inValue)
        Return retVal.GetOptionsR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_GetOptionsAsync(ByVal request As RALVAVEL.OpenControl.GetOptionsRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetOptionsResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.GetOptionsAsync
        Return MyBase.Channel.GetOptionsAsync(request)
    End Function
    
    ''' <summary>
    ''' The Task result must be unwrapped to GetOptionsR by the caller.
    ''' </summary>
    Public Function GetOptionsAsync(ByVal GetOptions As RALVAVEL.OpenControl.GetOptions) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetOptionsResponse)
        Dim inValue As RALVAVEL.OpenControl.GetOptionsRequest = New RALVAVEL.OpenControl.GetOptionsRequest()
        inValue.GetOptions = GetOptions
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).GetOptionsAsync(inValue)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_GetDateTime(ByVal request As RALVAVEL.OpenControl.GetDateTimeRequest) As RALVAVEL.OpenControl.GetDateTimeResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.GetDateTime
        ' Forwards GetDateTimeRequest to the channel unchanged.
        Return MyBase.Channel.GetDateTime(request)
    End Function
    
    ''' <summary>
    ''' Returns GetDateTimeR exactly as the service sent it; no conversion to the local clock or
    ''' time zone is done here.
    ''' </summary>
    Public Function GetDateTime(ByVal GetDateTime1 As RALVAVEL.OpenControl.GetDateTime) As RALVAVEL.OpenControl.GetDateTimeR
        Dim inValue As RALVAVEL.OpenControl.GetDateTimeRequest = New RALVAVEL.OpenControl.GetDateTimeRequest()
        inValue.GetDateTime = GetDateTime1
        Dim retVal As RALVAVEL.OpenControl.GetDateTimeResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).GetDateTime(inValue)
        Return retVal.GetDateTimeR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_GetDateTimeAsync(ByVal request As RALVAVEL.OpenControl.GetDateTimeRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetDateTimeResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.GetDateTimeAsync
        Return MyBase.Channel.GetDateTimeAsync(request)
    End Function
    
    ''' <summary>
    ''' Asynchronous read of the same value, with the whole GetDateTimeResponse in the Task.
    ''' </summary>
    Public Function GetDateTimeAsync(ByVal GetDateTime As RALVAVEL.OpenControl.GetDateTime) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetDateTimeResponse)
        Dim inValue As RALVAVEL.OpenControl.GetDateTimeRequest = New RALVAVEL.OpenControl.GetDateTimeRequest()
        inValue.GetDateTime = GetDateTime
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).GetDateTimeAsync(inValue)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_SetDateTime(ByVal request As RALVAVEL.OpenControl.SetDateTimeRequest) As RALVAVEL.OpenControl.SetDateTimeResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.SetDateTime
        ' Forwards SetDateTimeRequest to the channel; no validation happens between the wrapper
        ' and the wire.
        Return MyBase.Channel.SetDateTime(request)
    End Function
    
    ''' <summary>
    ''' The value sent is whatever the caller put in the SetDateTime payload. No range check,
    ''' conversion or time-zone handling happens on the client side, and the service's verdict comes
    ''' back in SetDateTimeR.
    ''' </summary>
    Public Function SetDateTime(ByVal SetDateTime1 As RALVAVEL.OpenControl.SetDateTime) As RALVAVEL.OpenControl.SetDateTimeR
        Dim inValue As RALVAVEL.OpenControl.SetDateTimeRequest = New RALVAVEL.OpenControl.SetDateTimeRequest()
        inValue.SetDateTime = SetDateTime1
        Dim retVal As RALVAVEL.OpenControl.SetDateTimeResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).SetDateTime(inValue)
        Return retVal.SetDateTimeR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_SetDateTimeAsync(ByVal request As RALVAVEL.OpenControl.SetDateTimeRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SetDateTimeResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.SetDateTimeAsync
        Return MyBase.Channel.SetDateTimeAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the channel's Task for the set call; the caller must await it to learn whether the
    ''' change was accepted.
    ''' </summary>
    Public Function SetDateTimeAsync(ByVal SetDateTime As RALVAVEL.OpenControl.SetDateTime) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SetDateTimeResponse)
        Dim inValue As RALVAVEL.OpenControl.SetDateTimeRequest = New RALVAVEL.OpenControl.SetDateTimeRequest()
        inValue.SetDateTime = SetDateTime
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).SetDateTimeAsync(inValue)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_GetSerialNumber(ByVal request As RALVAVEL.OpenControl.GetSerialNumberRequest) As RALVAVEL.OpenControl.GetSerialNumberResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.GetSerialNumber
        ' Forwards GetSerialNumberRequest to the channel unchanged.
        Return MyBase.Channel.GetSerialNumber(request)
    End Function
    
    ''' <summary>
    ''' Returns GetSerialNumberR from a single round trip; the client stores nothing between calls.
    ''' </summary>
    Public Function GetSerialNumber(ByVal GetSerialNumber1 As RALVAVEL.OpenControl.GetSerialNumber) As RALVAVEL.OpenControl.GetSerialNumberR
        Dim inValue As RALVAVEL.OpenControl.GetSerialNumberRequest = New RALVAVEL.OpenControl.GetSerialNumberRequest()
        inValue.GetSerialNumber = GetSerialNumber1
        Dim retVal As RALVAVEL.OpenControl.GetSerialNumberResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).GetSerialNumber(inValue)
        Return retVal.GetSerialNumberR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_GetSerialNumberAsync(ByVal request As RALVAVEL.OpenControl.GetSerialNumberRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetSerialNumberResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.GetSerialNumberAsync
        Return MyBase.Channel.GetSerialNumberAsync(request)
    End Function
    
    ''' <summary>
    ''' Asynchronous form; the awaited result is the whole GetSerialNumberResponse.
    ''' </summary>
    Public Function GetSerialNumberAsync(ByVal GetSerialNumber As RALVAVEL.OpenControl.GetSerialNumber) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetSerialNumberResponse)
        Dim inValue As RALVAVEL.OpenControl.GetSerialNumberRequest = New RALVAVEL.OpenControl.GetSerialNumberRequest()
        inValue.GetSerialNumber = GetSerialNumber
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).GetSerialNumberAsync(inValue)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_PutFile(ByVal request As RALVAVEL.OpenControl.PutFileRequest) As RALVAVEL.OpenControl.PutFileResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.PutFile
        ' Forwards PutFileRequest to the channel; its payload is serialised there, not in this
        ' class.
        Return MyBase.Channel.PutFile(request)
    End Function
    
    ''' <summary>
    ''' The whole PutFile payload travels in one request message, so its size is bounded by the
    ''' binding's message limits rather than by anything here.
    ''' </summary>
    Public Function PutFile(ByVal PutFile1 As RALVAVEL.OpenControl.PutFile) As RALVAVEL.OpenControl.PutFileR
        Dim inValue As RALVAVEL.OpenControl.PutFileRequest = New RALVAVEL.OpenControl.PutFileRequest()
        inValue.PutFile = PutFile1
        Dim retVal As RALVAVEL.OpenControl.PutFileResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).PutFile(inValue)
        ' PutFileR is the only outcome the caller sees; a transfer the service rejects without a
        ' fault comes back as an ordinary value.
        Return retVal.PutFileR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_PutFileAsync(ByVal request As RALVAVEL.OpenControl.PutFileRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.PutFileResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.PutFileAsync
        Return MyBase.Channel.PutFileAsync(request)
    End Function
    
    ''' <summary>
    ''' Asynchronous upload through the same single message, returning a Task of the whole
    ''' PutFileResponse.
    ''' </summary>
    Public Function PutFileAsync(ByVal PutFile As RALVAVEL.OpenControl.PutFile) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.PutFileResponse)
        Dim inValue As RALVAVEL.OpenControl.PutFileRequest = New RALVAVEL.OpenControl.PutFileRequest()
        inValue.PutFile = PutFile
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).PutFileAsync(inValue)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_GetFile(ByVal request As RALVAVEL.OpenControl.GetFileRequest) As RALVAVEL.OpenControl.GetFileResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.GetFile
        ' Forwards GetFileRequest to the channel unchanged.
        Return MyBase.Channel.GetFile(request)
    End Function
    
    ''' <summary>
    ''' The file comes back inside one response message, so the client binding's maximum received
    ''' message size caps how large GetFileR can be.
    ''' </summary>
    Public Function GetFile(ByVal GetFile1 As RALVAVEL.OpenControl.GetFile) As RALVAVEL.OpenControl.GetFileR
        Dim inValue As RALVAVEL.OpenControl.GetFileRequest = New RALVAVEL.OpenControl.GetFileRequest()
        inValue.GetFile = GetFile1
        Dim retVal As RALVAVEL.OpenControl.GetFileResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).GetFile(inValue)
        Return retVal.GetFileR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_GetFileAsync(ByVal request As RALVAVEL.OpenControl.GetFileRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetFileResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.GetFileAsync
        Return MyBase.Channel.GetFileAsync(request)
    End Function
    
    ''' <summary>
    ''' Asynchronous download; the caller unwraps GetFileR from the awaited GetFileResponse.
    ''' </summary>
    Public Function GetFileAsync(ByVal GetFile As RALVAVEL.OpenControl.GetFile) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetFileResponse)
        Dim inValue As RALVAVEL.OpenControl.GetFileRequest = New RALVAVEL.OpenControl.GetFileRequest()
        inValue.GetFile = GetFile
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).GetFileAsync(inValue)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_PutBinaryFile(ByVal request As RALVAVEL.OpenControl.PutBinaryFileRequest) As RALVAVEL.OpenControl.PutBinaryFileResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.PutBinaryFile
        ' Forwards PutBinaryFileRequest to the channel without change.
        Return MyBase.Channel.PutBinaryFile(request)
    End Function
    
    ''' <summary>
    ''' Differs from PutFile only in its message types; the wrapping, call and unwrapping steps are
    ''' the same.
    ''' </summary>
    Public Function PutBinaryFile(ByVal PutBinaryFile1 As RALVAVEL.OpenControl.PutBinaryFile) As RALVAVEL.OpenControl.PutBinaryFileR
        Dim inValue As RALVAVEL.OpenControl.PutBinaryFileRequest = New RALVAVEL.OpenControl.PutBinaryFileRequest()
        inValue.PutBinaryFile = PutBinaryFile1
        Dim retVal As RALVAVEL.OpenControl.PutBinaryFileResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).PutBinaryFile(inValue)
        Return retVal.PutBinaryFileR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_PutBinaryFileAsync(ByVal request As RALVAVEL.OpenControl.PutBinaryFileRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.PutBinaryFileResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.PutBinaryFileAsync
        Return MyBase.Channel.PutBinaryFileAsync(request)
    End Function
    
    ''' <summary>
    ''' Asynchronous form returning a Task of the whole PutBinaryFileResponse.
    ''' </summary>
    Public Function PutBinaryFileAsync(ByVal PutBinaryFile As RALVAVEL.OpenControl.PutBinaryFile) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.PutBinaryFileResponse)
        Dim inValue As RALVAVEL.OpenControl.PutBinaryFileRequest = New RALVAVEL.OpenControl.PutBinaryFileRequest()
        inValue.PutBinaryFile = PutBinaryFile
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).PutBinaryFileAsync(inValue)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_GetBinaryFile(ByVal request As RALVAVEL.OpenControl.GetBinaryFileRequest) As RALVAVEL.OpenControl.GetBinaryFileResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.GetBinaryFile
        ' Forwards GetBinaryFileRequest to the channel unchanged.
        Return MyBase.Channel.GetBinaryFile(request)
    End Function
    
    ''' <summary>
    ''' Returns GetBinaryFileR, which arrives in one response message under the same size limits as
    ''' GetFile.
    ''' </summary>
    Public Function GetBinaryFile(ByVal GetBinaryFile1 As RALVAVEL.OpenControl.GetBinaryFile) As RALVAVEL.OpenControl.GetBinaryFileR
        Dim inValue As RALVAVEL.OpenControl.GetBinaryFileRequest = New RALVAVEL.OpenControl.GetBinaryFileRequest()
        inValue.GetBinaryFile = GetBinaryFile1
        Dim retVal As RALVAVEL.OpenControl.GetBinaryFileResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).GetBinaryFile(inValue)
        Return retVal.GetBinaryFileR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_GetBinaryFileAsync(ByVal request As RALVAVEL.OpenControl.GetBinaryFileRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetBinaryFileResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.GetBinaryFileAsync
        Return MyBase.Channel.GetBinaryFileAsync(request)
    End Function
    
    ''' <summary>
    ''' Asynchronous form; the caller unwraps GetBinaryFileR from the awaited response.
    ''' </summary>
    Public Function GetBinaryFileAsync(ByVal GetBinaryFile As RALVAVEL.OpenControl.GetBinaryFile) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetBinaryFileResponse)
        Dim inValue As RALVAVEL.OpenControl.GetBinaryFileRequest = New RALVAVEL.OpenControl.GetBinaryFileRequest()
        inValue.GetBinaryFile = GetBinaryFile
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).GetBinaryFileAsync(inValue)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_LogFSSetSecurityLevel(ByVal request As RALVAVEL.OpenControl.LogFSSetSecurityLevelRequest) As RALVAVEL.OpenControl.LogFSSetSecurityLevelResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.LogFSSetSecurityLevel
        ' Forwards LogFSSetSecurityLevelRequest to the channel; nothing here checks what level is
        ' requested.
        Return MyBase.Channel.LogFSSetSecurityLevel(request)
    End Function
    
    ''' <summary>
    ''' Sends the requested level as given and returns the service's LogFSSetSecurityLevelR; the
    ''' client keeps no record of the level it set.
    ''' </summary>
    Public Function LogFSSetSecurityLevel(ByVal LogFSSetSecurityLevel1 As RALVAVEL.OpenControl.LogFSSetSecurityLevel) As RALVAVEL.OpenControl.LogFSSetSecurityLevelR
        Dim inValue As RALVAVEL.OpenControl.LogFSSetSecurityLevelRequest = New RALVAVEL.OpenControl.LogFSSetSecurityLevelRequest()
        inValue.LogFSSetSecurityLevel = LogFSSetSecurityLevel1
        Dim retVal As RALVAVEL.OpenControl.LogFSSetSecurityLevelResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).LogFSSetSecurityLevel(inValue)
        Return retVal.LogFSSetSecurityLevelR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_LogFSSetSecurityLevelAsync(ByVal request As RALVAVEL.OpenControl.LogFSSetSecurityLevelRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSSetSecurityLevelResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.LogFSSetSecurityLevelAsync
        Return MyBase.Channel.LogFSSetSecurityLevelAsync(request)
    End Function
    
    ''' <summary>
    ''' Asynchronous set; awaiting the Task is the only way to learn the service's answer.
    ''' </summary>
    Public Function LogFSSetSecurityLevelAsync(ByVal LogFSSetSecurityLevel As RALVAVEL.OpenControl.LogFSSetSecurityLevel) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSSetSecurityLevelResponse)
        Dim inValue As RALVAVEL.OpenControl.LogFSSetSecurityLevelRequest = New RALVAVEL.OpenControl.LogFSSetSecurityLevelRequest()
        inValue.LogFSSetSecurityLevel = LogFSSetSecurityLevel
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).LogFSSetSecurityLevelAsync(inValue)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_LogFSGetSecurityLevel(ByVal request As RALVAVEL.OpenControl.LogFSGetSecurityLevelRequest) As RALVAVEL.OpenControl.LogFSGetSecurityLevelResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.LogFSGetSecurityLevel
        ' Forwards LogFSGetSecurityLevelRequest to the channel unchanged.
        Return MyBase.Channel.LogFSGetSecurityLevel(request)
    End Function
    
    ''' <summary>
    ''' Reads the level with a fresh round trip each time, so a level changed by another client
    ''' shows up on the next call.
    ''' </summary>
    Public Function LogFSGetSecurityLevel(ByVal LogFSGetSecurityLevel1 As RALVAVEL.OpenControl.LogFSGetSecurityLevel) As RALVAVEL.OpenControl.LogFSGetSecurityLevelR
        Dim inValue As RALVAVEL.OpenControl.LogFSGetSecurityLevelRequest = New RALVAVEL.OpenControl.LogFSGetSecurityLevelRequest()
        inValue.LogFSGetSecurityLevel = LogFSGetSecurityLevel1
        Dim retVal As RALVAVEL.OpenControl.LogFSGetSecurityLevelResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).LogFSGetSecurityLevel(inValue)
        Return retVal.LogFSGetSecurityLevelR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_LogFSGetSecurityLevelAsync(ByVal request As RALVAVEL.OpenControl.LogFSGetSecurityLevelRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSGetSecurityLevelResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.LogFSGetSecurityLevelAsync
        Return MyBase.Channel.LogFSGetSecurityLevelAsync(request)
    End Function
    
    ''' <summary>
    ''' Asynchronous read returning a Task of the whole LogFSGetSecurityLevelResponse.
    ''' </summary>
    Public Function LogFSGetSecurityLevelAsync(ByVal LogFSGetSecurityLevel As RALVAVEL.OpenControl.LogFSGetSecurityLevel) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSGetSecurityLevelResponse)
        Dim inValue As RALVAVEL.OpenControl.LogFSGetSecurityLevelRequest = New RALVAVEL.OpenControl.LogFSGetSecurityLevelRequest()
        inValue.LogFSGetSecurityLevel = LogFSGetSecurityLevel
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).LogFSGetSecurityLevelAsync(inValue)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function OpenControl_OPENcontrolPortType_LogFSLongFileNames(ByVal request As RALVAVEL.OpenControl.LogFSLongFileNamesRequest) As RALVAVEL.OpenControl.LogFSLongFileNamesResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.LogFSLongFileNames
        ' Forwards LogFSLongFileNamesRequest to the channel like every other contract member.
        Return MyBase.Channel.LogFSLongFileNames(request)
    End Function
    
    ''' <summary>
    ''' Synchronous wrapper that builds LogFSLongFileNamesRequest from the payload, calls the
    ''' contract member through the interface cast and returns only LogFSLongFileNamesR.
    ''' </summary>
    Public Function LogFSLongFileNames(ByVal LogFSLongFileNames1 As RALVAVEL.OpenControl.LogFSLongFileNames) As RALVAVEL.OpenControl.LogFSLongFileNamesR
        Dim inValue As RALVAVEL.OpenControl.LogFSLongFileNamesRequest = New RALVAVEL.OpenControl.LogFSLongFileNamesRequest()
        inValue.LogFSLongFileNames = LogFSLongFileNames1
        Dim retVal As RALVAVEL.OpenControl.LogFSLongFileNamesResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).LogFSLongFileNames(inValue)
        Return retVal.LogFSLongFileNamesR
    End Function
    
End Class
