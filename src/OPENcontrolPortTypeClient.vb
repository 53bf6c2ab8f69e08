' Gives calling code typed access to a remote SOAP service by building on a WCF ClientBase over
' the OPENcontrolPortType contract. Most remote operations appear in four forms: an explicit
' interface implementation that hands a request message to the channel, a convenience method that
' wraps one body value into that message and unwraps the reply body, and the asynchronous
' counterparts of both. Every convenience method reaches the channel the same way: it casts itself
' to the interface, which lands in the explicit implementation, which calls the shared channel
' owned by the base class. The only state is that channel and its endpoint settings, fixed by
' whichever constructor built the instance. The channel opens on first use, so no explicit Open
' call is needed before invoking an operation.
Option Strict On
Option Explicit On



<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Partial Public Class OPENcontrolPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of RALVAVEL.OpenControl.OPENcontrolPortType)
    Implements RALVAVEL.OpenControl.OPENcontrolPortType
    
    ''' <summary>
    ''' Reads binding and address from the application configuration; ClientBase expects exactly one
    ''' endpoint for this contract there and fails with InvalidOperationException when it finds none
    ''' or several.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Selects a named endpoint element from configuration, which is how a caller chooses among
    ''' several configured endpoints for the same contract.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Keeps the binding of the named configuration but replaces its address with this string,
    ''' which the base class turns into an EndpointAddress and so must parse as an absolute URI.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Same as the string overload, but the caller supplies a ready EndpointAddress, which can also
    ''' carry identity and address headers.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Builds the client entirely from code with no configuration lookup; if binding and address do
    ''' not match what the service exposes, the failure appears on the first operation call, not
    ''' here.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Marked Advanced so editors tend to hide it in favour of the overload below; because its name
    ''' differs from the interface member it implements, code normally reaches it through an
    ''' OPENcontrolPortType reference.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_BootPhaseEnquiry(ByVal request As RALVAVEL.OpenControl.BootPhaseEnquiryRequest) As RALVAVEL.OpenControl.BootPhaseEnquiryResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.BootPhaseEnquiry
        ' Channel is the proxy held by the base class and shared by every operation on this
        ' instance. The call blocks until the reply arrives or the binding's send timeout expires;
        ' transport and SOAP faults surface as exceptions, and once the channel has faulted this
        ' instance cannot be reused and has to be aborted and replaced.
        Return MyBase.Channel.BootPhaseEnquiry(request)
    End Function
    
    ''' <summary>
    ''' The parameter carries a 1 suffix because in Visual Basic a parameter cannot share the name
    ''' of its enclosing function, which doubles as the return variable. The caller passes only the
    ''' body value and gets only the reply body, so the Request and Response wrappers never appear
    ''' in calling code.
    ''' </summary>
    Public Function BootPhaseEnquiry(ByVal BootPhaseEnquiry1 As RALVAVEL.OpenControl.BootPhaseEnquiry) As RALVAVEL.OpenControl.BootPhaseEnquiryR
        ' A new wrapper is built on every call, so repeated calls never share request objects on
        ' this side.
        Dim inValue As RALVAVEL.OpenControl.BootPhaseEnquiryRequest = New RALVAVEL.OpenControl.BootPhaseEnquiryRequest()
        ' The argument is stored without any check; a Nothing value goes on to serialization as it
        ' is.
        inValue.BootPhaseEnquiry = BootPhaseEnquiry1
        ' The cast matters: on the class, the name BootPhaseEnquiry means this overload, while the
        ' interface member of that name maps to the explicit implementation above, so the cast
        ' routes the call to the channel instead of back here.
        Dim retVal As RALVAVEL.OpenControl.BootPhaseEnquiryResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).BootPhaseEnquiry(inValue)
        ' Only the BootPhaseEnquiryR member of the reply reaches the caller.
        Return retVal.BootPhaseEnquiryR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_BootPhaseEnquiryAsync(ByVal request As RALVAVEL.OpenControl.BootPhaseEnquiryRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.BootPhaseEnquiryResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.BootPhaseEnquiryAsync
        ' The channel's task is returned without awaiting it; it completes when the reply arrives,
        ' and awaiting it rethrows any communication or SOAP fault raised by the call.
        Return MyBase.Channel.BootPhaseEnquiryAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous convenience method, this returns the whole BootPhaseEnquiryResponse,
    ''' so the caller reads BootPhaseEnquiryR from the awaited result. No CancellationToken is
    ''' accepted, so an in-flight call can only be ended by the binding's timeouts or by aborting
    ''' the client.
    ''' </summary>
    Public Function BootPhaseEnquiryAsync(ByVal BootPhaseEnquiry As RALVAVEL.OpenControl.BootPhaseEnquiry) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.BootPhaseEnquiryResponse)
        Dim inValue As RALVAVEL.OpenControl.BootPhaseEnquiryRequest = New RALVAVEL.OpenControl.BootPhaseEnquiryRequest()
        ' Types are written fully qualified, so a parameter named like the BootPhaseEnquiry method
        ' and type causes no ambiguity inside this body.
        inValue.BootPhaseEnquiry = BootPhaseEnquiry
        ' The same interface cast as the synchronous form, here resolving to the Async explicit
        ' implementation rather than to this method.
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).BootPhaseEnquiryAsync(inValue)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_BootReboot(ByVal request As RALVAVEL.OpenControl.BootRebootRequest) As RALVAVEL.OpenControl.BootRebootResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.BootReboot
        ' Sync and async operations can be mixed on one instance because both kinds go through the
        ' same Channel.
        Return MyBase.Channel.BootReboot(request)
    End Function
    
    ''' <summary>
    ''' Example of the shared pattern: BootReboot(x) builds a BootRebootRequest whose BootReboot is
    ''' x, sends it through Channel.BootReboot, and returns response.BootRebootR.
    ''' </summary>
    Public Function BootReboot(ByVal BootReboot1 As RALVAVEL.OpenControl.BootReboot) As RALVAVEL.OpenControl.BootRebootR
        Dim inValue As RALVAVEL.OpenControl.BootRebootRequest = New RALVAVEL.OpenControl.BootRebootRequest()
        inValue.BootReboot = BootReboot1
        ' The reply is read only after the blocking call returns; an exception from the channel
        ' skips the Return, so the caller never sees a partial BootRebootR.
        Dim retVal As RALVAVEL.OpenControl.BootRebootResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).BootReboot(inValue)
        Return retVal.BootRebootR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_BootRebootAsync(ByVal request As RALVAVEL.OpenControl.BootRebootRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.BootRebootResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.BootRebootAsync
        ' Like the other async implementations, this passes the request object through untouched;
        ' the wrapping happens only in the convenience overload.
        Return MyBase.Channel.BootRebootAsync(request)
    End Function
    
    ''' <summary>
    ''' The caller awaits the result and reads BootRebootR itself, for example Dim r = (Await
    ''' client.BootRebootAsync(x)).BootRebootR.
    ''' </summary>
    Public Function BootRebootAsync(ByVal BootReboot As RALVAVEL.OpenControl.BootReboot) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.BootRebootResponse)
        Dim inValue As RALVAVEL.OpenControl.BootRebootRequest = New RALVAVEL.OpenControl.BootRebootRequest()
        inValue.BootReboot = BootReboot
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).BootRebootAsync(inValue)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_BootShutDown(ByVal request As RALVAVEL.OpenControl.BootShutDownRequest) As RALVAVEL.OpenControl.BootShutDownResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.BootShutDown
        ' The DebuggerStepThrough attribute on the class makes the debugger step over these
        ' one-line forwards rather than into them.
        Return MyBase.Channel.BootShutDown(request)
    End Function
    
    ''' <summary>
    ''' Nothing in this client orders operations: BootShutDown, BootReboot and BootMode can be
    ''' called in any sequence, and any ordering rule is enforced only by the service.
    ''' </summary>
    Public Function BootShutDown(ByVal BootShutDown1 As RALVAVEL.OpenControl.BootShutDown) As RALVAVEL.OpenControl.BootShutDownR
        Dim inValue As RALVAVEL.OpenControl.BootShutDownRequest = New RALVAVEL.OpenControl.BootShutDownRequest()
        inValue.BootShutDown = BootShutDown1
        Dim retVal As RALVAVEL.OpenControl.BootShutDownResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).BootShutDown(inValue)
        ' Whatever BootShutDownR the service sends is returned as is; no result field is inspected
        ' on this side.
        Return retVal.BootShutDownR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_BootShutDownAsync(ByVal request As RALVAVEL.OpenControl.BootShutDownRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.BootShutDownResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.BootShutDownAsync
        Return MyBase.Channel.BootShutDownAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns a Task(Of BootShutDownResponse), not the unwrapped BootShutDownR, matching every
    ''' other async convenience method here.
    ''' </summary>
    Public Function BootShutDownAsync(ByVal BootShutDown As RALVAVEL.OpenControl.BootShutDown) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.BootShutDownResponse)
        Dim inValue As RALVAVEL.OpenControl.BootShutDownRequest = New RALVAVEL.OpenControl.BootShutDownRequest()
        inValue.BootShutDown = BootShutDown
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).BootShutDownAsync(inValue)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_BootMode(ByVal request As RALVAVEL.OpenControl.BootModeRequest) As RALVAVEL.OpenControl.BootModeResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.BootMode
        Return MyBase.Channel.BootMode(request)
    End Function
    
    ''' <summary>
    ''' BootMode1 is wrapped and sent exactly like the boot operations above; the only difference is
    ''' the message types involved.
    ''' </summary>
    Public Function BootMode(ByVal BootMode1 As RALVAVEL.OpenControl.BootMode) As RALVAVEL.OpenControl.BootModeR
        Dim inValue As RALVAVEL.OpenControl.BootModeRequest = New RALVAVEL.OpenControl.BootModeRequest()
        inValue.BootMode = BootMode1
        Dim retVal As RALVAVEL.OpenControl.BootModeResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).BootMode(inValue)
        Return retVal.BootModeR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_BootModeAsync(ByVal request As RALVAVEL.OpenControl.BootModeRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.BootModeResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.BootModeAsync
        Return MyBase.Channel.BootModeAsync(request)
    End Function
    
    ''' <summary>
    ''' The parameter hides the BootMode method inside this body; the cast on the last line reaches
    ''' the interface member by name, so the hiding has no effect on dispatch.
    ''' </summary>
    Public Function BootModeAsync(ByVal BootMode As RALVAVEL.OpenControl.BootMode) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.BootModeResponse)
        Dim inValue As RALVAVEL.OpenControl.BootModeRequest = New RALVAVEL.OpenControl.BootModeRequest()
        inValue.BootMode = BootMode
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).BootModeAsync(inValue)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_GetHWKey(ByVal request As RALVAVEL.OpenControl.GetHWKeyRequest) As RALVAVEL.OpenControl.GetHWKeyResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.GetHWKey
        ' GetHWKey follows the same request and response wrapping as the other operations; nothing
        ' here caches its reply, so each call goes to the service.
        Return MyBase.Channel.GetHWKey(request)
    End Function
    
    ''' <summary>
    ''' The reply body is returned exactly as received.
    ''' </summary>
    Public Function GetHWKey(ByVal GetHWKey1 As RALVAVEL.OpenControl.GetHWKey) As RALVAVEL.OpenControl.GetHWKeyR
        Dim inValue As RALVAVEL.OpenControl.GetHWKeyRequest = New RALVAVEL.OpenControl.GetHWKeyRequest()
        inValue.GetHWKey = GetHWKey1
        Dim retVal As RALVAVEL.OpenControl.GetHWKeyResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).GetHWKey(inValue)
        Return retVal.GetHWKeyR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_GetHWKeyAsync(ByVal request As RALVAVEL.OpenControl.GetHWKeyRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetHWKeyResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.GetHWKeyAsync
        Return MyBase.Channel.GetHWKeyAsync(request)
    End Function
    
    ''' <summary>
    ''' No argument validation happens before the request is queued on the channel.
    ''' </summary>
    Public Function GetHWKeyAsync(ByVal GetHWKey As RALVAVEL.OpenControl.GetHWKey) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetHWKeyResponse)
        Dim inValue As RALVAVEL.OpenControl.GetHWKeyRequest = New RALVAVEL.OpenControl.GetHWKeyRequest()
        inValue.GetHWKey = GetHWKey
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).GetHWKeyAsync(inValue)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_ReadVarWord(ByVal request As RALVAVEL.OpenControl.ReadVarWordRequest) As RALVAVEL.OpenControl.ReadVarWordResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.ReadVarWord
        ' ReadVarWord, ReadVarDouble and ReadVarText differ here only in their message types; how
        ' a variable is identified lives entirely inside the body classes passed in.
        Return MyBase.Channel.ReadVarWord(request)
    End Function
    
    ''' <summary>
    ''' Blocks until the service answers; for several reads, the async overloads let the calls
    ''' overlap on the same channel.
    ''' </summary>
    Public Function ReadVarWord(ByVal ReadVarWord1 As RALVAVEL.OpenControl.ReadVarWord) As RALVAVEL.OpenControl.ReadVarWordR
        Dim inValue As RALVAVEL.OpenControl.ReadVarWordRequest = New RALVAVEL.OpenControl.ReadVarWordRequest()
        inValue.ReadVarWord = ReadVarWord1
        Dim retVal As RALVAVEL.OpenControl.ReadVarWordResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).ReadVarWord(inValue)
        Return retVal.ReadVarWordR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_ReadVarWordAsync(ByVal request As RALVAVEL.OpenControl.ReadVarWordRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.ReadVarWordResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.ReadVarWordAsync
        Return MyBase.Channel.ReadVarWordAsync(request)
    End Function
    
    ''' <summary>
    ''' The awaited result still wraps the value, which sits in ReadVarWordR.
    ''' </summary>
    Public Function ReadVarWordAsync(ByVal ReadVarWord As RALVAVEL.OpenControl.ReadVarWord) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.ReadVarWordResponse)
        Dim inValue As RALVAVEL.OpenControl.ReadVarWordRequest = New RALVAVEL.OpenControl.ReadVarWordRequest()
        inValue.ReadVarWord = ReadVarWord
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).ReadVarWordAsync(inValue)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_ReadVarDouble(ByVal request As RALVAVEL.OpenControl.ReadVarDoubleRequest) As RALVAVEL.OpenControl.ReadVarDoubleResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.ReadVarDouble
        Return MyBase.Channel.ReadVarDouble(request)
    End Function
    
    ''' <summary>
    ''' A double counterpart of ReadVarWord with identical wrapping and unwrapping steps.
    ''' </summary>
    Public Function ReadVarDouble(ByVal ReadVarDouble1 As RALVAVEL.OpenControl.ReadVarDouble) As RALVAVEL.OpenControl.ReadVarDoubleR
        Dim inValue As RALVAVEL.OpenControl.ReadVarDoubleRequest = New RALVAVEL.OpenControl.ReadVarDoubleRequest()
        inValue.ReadVarDouble = ReadVarDouble1
        Dim retVal As RALVAVEL.OpenControl.ReadVarDoubleResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).ReadVarDouble(inValue)
        Return retVal.ReadVarDoubleR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_ReadVarDoubleAsync(ByVal request As RALVAVEL.OpenControl.ReadVarDoubleRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.ReadVarDoubleResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.ReadVarDoubleAsync
        Return MyBase.Channel.ReadVarDoubleAsync(request)
    End Function
    
    ''' <summary>
    ''' The returned task's result is a ReadVarDoubleResponse; read ReadVarDoubleR from it.
    ''' </summary>
    Public Function ReadVarDoubleAsync(ByVal ReadVarDouble As RALVAVEL.OpenControl.ReadVarDouble) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.ReadVarDoubleResponse)
        Dim inValue As RALVAVEL.OpenControl.ReadVarDoubleRequest = New RALVAVEL.OpenControl.ReadVarDoubleRequest()
        inValue.ReadVarDouble = ReadVarDouble
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).ReadVarDoubleAsync(inValue)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_WriteVarWord(ByVal request As RALVAVEL.OpenControl.WriteVarWordRequest) As RALVAVEL.OpenControl.WriteVarWordResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.WriteVarWord
        Return MyBase.Channel.WriteVarWord(request)
    End Function
    
    ''' <summary>
    ''' Sends a write and returns the service's WriteVarWordR; the client makes no read-back
    ''' comparison of its own.
    ''' </summary>
    Public Function WriteVarWord(ByVal WriteVarWord1 As RALVAVEL.OpenControl.WriteVarWord) As RALVAVEL.OpenControl.WriteVarWordR
        Dim inValue As RALVAVEL.OpenControl.WriteVarWordRequest = New RALVAVEL.OpenControl.WriteVarWordRequest()
        inValue.WriteVarWord = WriteVarWord1
        Dim retVal As RALVAVEL.OpenControl.WriteVarWordResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).WriteVarWord(inValue)
        Return retVal.WriteVarWordR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_WriteVarWordAsync(ByVal request As RALVAVEL.OpenControl.WriteVarWordRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.WriteVarWordResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.WriteVarWordAsync
        Return MyBase.Channel.WriteVarWordAsync(request)
    End Function
    
    ''' <summary>
    ''' The write leaves when the channel starts the task; awaiting it is the only way to learn
    ''' whether the service accepted it.
    ''' </summary>
    Public Function WriteVarWordAsync(ByVal WriteVarWord As RALVAVEL.OpenControl.WriteVarWord) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.WriteVarWordResponse)
        Dim inValue As RALVAVEL.OpenControl.WriteVarWordRequest = New RALVAVEL.OpenControl.WriteVarWordRequest()
        inValue.WriteVarWord = WriteVarWord
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).WriteVarWordAsync(inValue)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_WriteVarWordBit(ByVal request As RALVAVEL.OpenControl.WriteVarWordBitRequest) As RALVAVEL.OpenControl.WriteVarWordBitResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.WriteVarWordBit
        Return MyBase.Channel.WriteVarWordBit(request)
    End Function
    
    ''' <summary>
    ''' WriteVarWordBit uses its own message types, so a bit-level write is a separate round trip
    ''' rather than a read of the word followed by a WriteVarWord.
    ''' </summary>
    Public Function WriteVarWordBit(ByVal WriteVarWordBit1 As RALVAVEL.OpenControl.WriteVarWordBit) As RALVAVEL.OpenControl.WriteVarWordBitR
        Dim inValue As RALVAVEL.OpenControl.WriteVarWordBitRequest = New RALVAVEL.OpenControl.WriteVarWordBitRequest()
        inValue.WriteVarWordBit = WriteVarWordBit1
        Dim retVal As RALVAVEL.OpenControl.WriteVarWordBitResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).WriteVarWordBit(inValue)
        ' Only WriteVarWordBitR from the reply is passed back.
        Return retVal.WriteVarWordBitR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_WriteVarWordBitAsync(ByVal request As RALVAVEL.OpenControl.WriteVarWordBitRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.WriteVarWordBitResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.WriteVarWordBitAsync
        Return MyBase.Channel.WriteVarWordBitAsync(request)
    End Function
    
    ''' <summary>
    ''' The parameter shares its name with the method and type; the fully qualified types keep the
    ''' declarations unambiguous.
    ''' </summary>
    Public Function WriteVarWordBitAsync(ByVal WriteVarWordBit As RALVAVEL.OpenControl.WriteVarWordBit) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.WriteVarWordBitResponse)
        Dim inValue As RALVAVEL.OpenControl.WriteVarWordBitRequest = New RALVAVEL.OpenControl.WriteVarWordBitRequest()
        inValue.WriteVarWordBit = WriteVarWordBit
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).WriteVarWordBitAsync(inValue)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_WriteVarDouble(ByVal request As RALVAVEL.OpenControl.WriteVarDoubleRequest) As RALVAVEL.OpenControl.WriteVarDoubleResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.WriteVarDouble
        Return MyBase.Channel.WriteVarDouble(request)
    End Function
    
    ''' <summary>
    ''' Same single-round-trip write as WriteVarWord, carrying a WriteVarDouble body instead.
    ''' </summary>
    Public Function WriteVarDouble(ByVal WriteVarDouble1 As RALVAVEL.OpenControl.WriteVarDouble) As RALVAVEL.OpenControl.WriteVarDoubleR
        Dim inValue As RALVAVEL.OpenControl.WriteVarDoubleRequest = New RALVAVEL.OpenControl.WriteVarDoubleRequest()
        inValue.WriteVarDouble = WriteVarDouble1
        Dim retVal As RALVAVEL.OpenControl.WriteVarDoubleResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).WriteVarDouble(inValue)
        Return retVal.WriteVarDoubleR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_WriteVarDoubleAsync(ByVal request As RALVAVEL.OpenControl.WriteVarDoubleRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.WriteVarDoubleResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.WriteVarDoubleAsync
        Return MyBase.Channel.WriteVarDoubleAsync(request)
    End Function
    
    ''' <summary>
    ''' The async result holds WriteVarDoubleR inside the response wrapper.
    ''' </summary>
    Public Function WriteVarDoubleAsync(ByVal WriteVarDouble As RALVAVEL.OpenControl.WriteVarDouble) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.WriteVarDoubleResponse)
        Dim inValue As RALVAVEL.OpenControl.WriteVarDoubleRequest = New RALVAVEL.OpenControl.WriteVarDoubleRequest()
        inValue.WriteVarDouble = WriteVarDouble
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).WriteVarDoubleAsync(inValue)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_ReadVarText(ByVal request As RALVAVEL.OpenControl.ReadVarTextRequest) As RALVAVEL.OpenControl.ReadVarTextResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.ReadVarText
        Return MyBase.Channel.ReadVarText(request)
    End Function
    
    ''' <summary>
    ''' Text reads go through the same channel and pattern; any length or encoding limits come from
    ''' the binding, not from this method.
    ''' </summary>
    Public Function ReadVarText(ByVal ReadVarText1 As RALVAVEL.OpenControl.ReadVarText) As RALVAVEL.OpenControl.ReadVarTextR
        Dim inValue As RALVAVEL.OpenControl.ReadVarTextRequest = New RALVAVEL.OpenControl.ReadVarTextRequest()
        inValue.ReadVarText = ReadVarText1
        Dim retVal As RALVAVEL.OpenControl.ReadVarTextResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).ReadVarText(inValue)
        Return retVal.ReadVarTextR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_ReadVarTextAsync(ByVal request As RALVAVEL.OpenControl.ReadVarTextRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.ReadVarTextResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.ReadVarTextAsync
        Return MyBase.Channel.ReadVarTextAsync(request)
    End Function
    
    ''' <summary>
    ''' Faults from the text read appear when the returned task is awaited.
    ''' </summary>
    Public Function ReadVarTextAsync(ByVal ReadVarText As RALVAVEL.OpenControl.ReadVarText) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.ReadVarTextResponse)
        Dim inValue As RALVAVEL.OpenControl.ReadVarTextRequest = New RALVAVEL.OpenControl.ReadVarTextRequest()
        inValue.ReadVarText = ReadVarText
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).ReadVarTextAsync(inValue)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_WriteVarText(ByVal request As RALVAVEL.OpenControl.WriteVarTextRequest) As RALVAVEL.OpenControl.WriteVarTextResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.WriteVarText
        Return MyBase.Channel.WriteVarText(request)
    End Function
    
    ''' <summary>
    ''' The WriteVarText1 value is placed in the request without trimming or length checks.
    ''' </summary>
    Public Function WriteVarText(ByVal WriteVarText1 As RALVAVEL.OpenControl.WriteVarText) As RALVAVEL.OpenControl.WriteVarTextR
        Dim inValue As RALVAVEL.OpenControl.WriteVarTextRequest = New RALVAVEL.OpenControl.WriteVarTextRequest()
        inValue.WriteVarText = WriteVarText1
        Dim retVal As RALVAVEL.OpenControl.WriteVarTextResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).WriteVarText(inValue)
        Return retVal.WriteVarTextR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_WriteVarTextAsync(ByVal request As RALVAVEL.OpenControl.WriteVarTextRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.WriteVarTextResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.WriteVarTextAsync
        Return MyBase.Channel.WriteVarTextAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the full WriteVarTextResponse task; the unwrapped result is WriteVarTextR.
    ''' </summary>
    Public Function WriteVarTextAsync(ByVal WriteVarText As RALVAVEL.OpenControl.WriteVarText) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.WriteVarTextResponse)
        Dim inValue As RALVAVEL.OpenControl.WriteVarTextRequest = New RALVAVEL.OpenControl.WriteVarTextRequest()
        inValue.WriteVarText = WriteVarText
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).WriteVarTextAsync(inValue)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_ReadWarningMsg(ByVal request As RALVAVEL.OpenControl.ReadWarningMsgRequest) As RALVAVEL.OpenControl.ReadWarningMsgResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.ReadWarningMsg
        Return MyBase.Channel.ReadWarningMsg(request)
    End Function
    
    ''' <summary>
    ''' ReadWarningMsg is wrapped and sent like every other operation; the reply body comes back as
    ''' ReadWarningMsgR.
    ''' </summary>
    Public Function ReadWarningMsg(ByVal ReadWarningMsg1 As RALVAVEL.OpenControl.ReadWarningMsg) As RALVAVEL.OpenControl.ReadWarningMsgR
        Dim inValue As RALVAVEL.OpenControl.ReadWarningMsgRequest = New RALVAVEL.OpenControl.ReadWarningMsgRequest()
        inValue.ReadWarningMsg = ReadWarningMsg1
        Dim retVal As RALVAVEL.OpenControl.ReadWarningMsgResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).ReadWarningMsg(inValue)
        Return retVal.ReadWarningMsgR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_ReadWarningMsgAsync(ByVal request As RALVAVEL.OpenControl.ReadWarningMsgRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.ReadWarningMsgResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.ReadWarningMsgAsync
        Return MyBase.Channel.ReadWarningMsgAsync(request)
    End Function
    
    ''' <summary>
    ''' Each call creates its own request, so overlapping async calls do not share request state on
    ''' this side.
    ''' </summary>
    Public Function ReadWarningMsgAsync(ByVal ReadWarningMsg As RALVAVEL.OpenControl.ReadWarningMsg) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.ReadWarningMsgResponse)
        Dim inValue As RALVAVEL.OpenControl.ReadWarningMsgRequest = New RALVAVEL.OpenControl.ReadWarningMsgRequest()
        inValue.ReadWarningMsg = ReadWarningMsg
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).ReadWarningMsgAsync(inValue)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_ResetSingleTableII(ByVal request As RALVAVEL.OpenControl.ResetSingleTableIIRequest) As RALVAVEL.OpenControl.ResetSingleTableIIResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.ResetSingleTableII
        Return MyBase.Channel.ResetSingleTableII(request)
    End Function
    
    ''' <summary>
    ''' ResetSingleTableII takes one body value and returns one reply body; any parameters of the
    ''' reset live inside that body class.
    ''' </summary>
    Public Function ResetSingleTableII(ByVal ResetSingleTableII1 As RALVAVEL.OpenControl.ResetSingleTableII) As RALVAVEL.OpenControl.ResetSingleTableIIR
        Dim inValue As RALVAVEL.OpenControl.ResetSingleTableIIRequest = New RALVAVEL.OpenControl.ResetSingleTableIIRequest()
        inValue.ResetSingleTableII = ResetSingleTableII1
        Dim retVal As RALVAVEL.OpenControl.ResetSingleTableIIResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).ResetSingleTableII(inValue)
        Return retVal.ResetSingleTableIIR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_ResetSingleTableIIAsync(ByVal request As RALVAVEL.OpenControl.ResetSingleTableIIRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.ResetSingleTableIIResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.ResetSingleTableIIAsync
        Return MyBase.Channel.ResetSingleTableIIAsync(request)
    End Function
    
    ''' <summary>
    ''' The async form is awaited for ResetSingleTableIIResponse, from which ResetSingleTableIIR is
    ''' read.
    ''' </summary>
    Public Function ResetSingleTableIIAsync(ByVal ResetSingleTableII As RALVAVEL.OpenControl.ResetSingleTableII) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.ResetSingleTableIIResponse)
        Dim inValue As RALVAVEL.OpenControl.ResetSingleTableIIRequest = New RALVAVEL.OpenControl.ResetSingleTableIIRequest()
        inValue.ResetSingleTableII = ResetSingleTableII
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).ResetSingleTableIIAsync(inValue)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_LockTableII(ByVal request As RALVAVEL.OpenControl.LockTableIIRequest) As RALVAVEL.OpenControl.LockTableIIResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.LockTableII
        Return MyBase.Channel.LockTableII(request)
    End Function
    
    ''' <summary>
    ''' Nothing here ties LockTableII to UnLockTableII; pairing the two, and releasing after an
    ''' exception, is left to the caller.
    ''' </summary>
    Public Function LockTableII(ByVal LockTableII1 As RALVAVEL.OpenControl.LockTableII) As RALVAVEL.OpenControl.LockTableIIR
        Dim inValue As RALVAVEL.OpenControl.LockTableIIRequest = New RALVAVEL.OpenControl.LockTableIIRequest()
        inValue.LockTableII = LockTableII1
        Dim retVal As RALVAVEL.OpenControl.LockTableIIResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).LockTableII(inValue)
        Return retVal.LockTableIIR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_LockTableIIAsync(ByVal request As RALVAVEL.OpenControl.LockTableIIRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LockTableIIResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.LockTableIIAsync
        Return MyBase.Channel.LockTableIIAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the LockTableIIResponse task; the lock result is read from its LockTableIIR after
    ''' awaiting.
    ''' </summary>
    Public Function LockTableIIAsync(ByVal LockTableII As RALVAVEL.OpenControl.LockTableII) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LockTableIIResponse)
        Dim inValue As RALVAVEL.OpenControl.LockTableIIRequest = New RALVAVEL.OpenControl.LockTableIIRequest()
        inValue.LockTableII = LockTableII
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).LockTableIIAsync(inValue)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_UnLockTableII(ByVal request As RALVAVEL.OpenControl.UnLockTableIIRequest) As RALVAVEL.OpenControl.UnLockTableIIResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.UnLockTableII
        Return MyBase.Channel.UnLockTableII(request)
    End Function
    
    ''' <summary>
    ''' Forwards through the interface exactly like LockTableII; the client keeps no record of locks
    ''' it has taken.
    ''' </summary>
    Public Function UnLockTableII(ByVal UnLockTableII1 As RALVAVEL.OpenControl.UnLockTableII) As RALVAVEL.OpenControl.UnLockTableIIR
        Dim inValue As RALVAVEL.OpenControl.UnLockTableIIRequest = New RALVAVEL.OpenControl.UnLockTableIIRequest()
        inValue.UnLockTableII = UnLockTableII1
        Dim retVal As RALVAVEL.OpenControl.UnLockTableIIResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).UnLockTableII(inValue)
        Return retVal.UnLockTableIIR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_UnLockTableIIAsync(ByVal request As RALVAVEL.OpenControl.UnLockTableIIRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.UnLockTableIIResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.UnLockTableIIAsync
        Return MyBase.Channel.UnLockTableIIAsync(request)
    End Function
    
    ''' <summary>
    ''' Awaiting the returned task yields UnLockTableIIResponse; UnLockTableIIR holds the service's
    ''' answer.
    ''' </summary>
    Public Function UnLockTableIIAsync(ByVal UnLockTableII As RALVAVEL.OpenControl.UnLockTableII) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.UnLockTableIIResponse)
        Dim inValue As RALVAVEL.OpenControl.UnLockTableIIRequest = New RALVAVEL.OpenControl.UnLockTableIIRequest()
        inValue.UnLockTableII = UnLockTableII
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).UnLockTableIIAsync(inValue)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_GetOriginTabRecordII(ByVal request As RALVAVEL.OpenControl.GetOriginTabRecordIIRequest) As RALVAVEL.OpenControl.GetOriginTabRecordIIResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.GetOriginTabRecordII
        Return MyBase.Channel.GetOriginTabRecordII(request)
    End Function
    
    ''' <summary>
    ''' GetOriginTabRecordII returns one reply body per call; repeated reads make repeated round
    ''' trips.
    ''' </summary>
    Public Function GetOriginTabRecordII(ByVal GetOriginTabRecordII1 As RALVAVEL.OpenControl.GetOriginTabRecordII) As RALVAVEL.OpenControl.GetOriginTabRecordIIR
        Dim inValue As RALVAVEL.OpenControl.GetOriginTabRecordIIRequest = New RALVAVEL.OpenControl.GetOriginTabRecordIIRequest()
        inValue.GetOriginTabRecordII = GetOriginTabRecordII1
        Dim retVal As RALVAVEL.OpenControl.GetOriginTabRecordIIResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).GetOriginTabRecordII(inValue)
        Return retVal.GetOriginTabRecordIIR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_GetOriginTabRecordIIAsync(ByVal request As RALVAVEL.OpenControl.GetOriginTabRecordIIRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetOriginTabRecordIIResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.GetOriginTabRecordIIAsync
        Return MyBase.Channel.GetOriginTabRecordIIAsync(request)
    End Function
    
    ''' <summary>
    ''' The awaited response wraps the record in GetOriginTabRecordIIR.
    ''' </summary>
    Public Function GetOriginTabRecordIIAsync(ByVal GetOriginTabRecordII As RALVAVEL.OpenControl.GetOriginTabRecordII) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetOriginTabRecordIIResponse)
        Dim inValue As RALVAVEL.OpenControl.GetOriginTabRecordIIRequest = New RALVAVEL.OpenControl.GetOriginTabRecordIIRequest()
        inValue.GetOriginTabRecordII = GetOriginTabRecordII
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).GetOriginTabRecordIIAsync(inValue)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_SetOriginTabRecordII(ByVal request As RALVAVEL.OpenControl.SetOriginTabRecordIIRequest) As RALVAVEL.OpenControl.SetOriginTabRecordIIResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.SetOriginTabRecordII
        ' The explicit implementation passes the whole SetOriginTabRecordIIRequest to the channel
        ' unchanged.
        Return MyBase.Channel.SetOriginTabRecordII(request)
    End Function
    
    ''' <summary>
    ''' Example: SetOriginTabRecordII(rec) builds a SetOriginTabRecordIIRequest with
    ''' SetOriginTabRecordII = rec, sends it through the interface, and returns
    ''' response.SetOriginTabRecordIIR.
    ''' </summary>
    Public Function SetOriginTabRecordII(ByVal SetOriginTabRecordII1 As RALVAVEL.OpenControl.SetOriginTabRecordII) As RALVAVEL.OpenControl.SetOriginTabRecordIIR
        Dim inValue As RALVAVEL.OpenControl.SetOriginTabRecordIIRequest = New RALVAVEL.OpenControl.SetOriginTabRecordIIRequest()
        inValue.SetOriginTabRecordII = SetOriginTabRecordII1
        Dim retVal As RALVAVEL.OpenControl.SetOriginTabRecordIIResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).SetOriginTabRecordII(inValue)
        ' As in the other synchronous convenience methods, only the R member of the reply wrapper
        ' is returned.
        Return retVal.SetOriginTabRecordIIR
    End Function
    
End Class
