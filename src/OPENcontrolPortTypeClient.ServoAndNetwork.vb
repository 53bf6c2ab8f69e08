' Wraps remote operations of the OPENcontrolPortType service contract (remap definitions, servo
' parameters, a CNC registry key, an IP address and process input data) so callers can pass a bare
' message body instead of a request wrapper. Each operation has two public members. One is an
' interface implementation, hidden from IntelliSense, that hands the request wrapper unchanged to
' the WCF channel supplied by ClientBase. The other is a convenience method that builds a fresh
' wrapper, casts Me to the contract interface to reach that implementation and, when synchronous,
' returns only the response field whose name ends in R. The only state the calls share is the base
' class channel.
Option Strict On
Option Explicit On



Partial Public Class OPENcontrolPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of RALVAVEL.OpenControl.OPENcontrolPortType)
    Implements RALVAVEL.OpenControl.OPENcontrolPortType
    
    ''' <summary>
    ''' Asynchronous convenience wrapper that puts the body into a new ReadRemapDefinitionsRequest
    ''' and dispatches it through the contract interface. Unlike the synchronous wrappers, the
    ''' returned task yields the whole response object, so the caller must read the result field
    ''' itself after awaiting.
    ''' </summary>
    Public Function ReadRemapDefinitionsAsync(ByVal ReadRemapDefinitions As RALVAVEL.OpenControl.ReadRemapDefinitions) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.ReadRemapDefinitionsResponse)
        Dim inValue As RALVAVEL.OpenControl.ReadRemapDefinitionsRequest = New RALVAVEL.OpenControl.ReadRemapDefinitionsRequest()
        inValue.ReadRemapDefinitions = ReadRemapDefinitions
        ' The interface cast is needed because the implementing members carry longer public names.
        ' Without the cast, this call would bind to the body-typed overload, which Option Strict
        ' rejects for a request-wrapper argument.
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).ReadRemapDefinitionsAsync(inValue)
    End Function
    
    ''' <summary>
    ''' The Advanced editor state hides this member from default IntelliSense. It is the contract
    ''' member that takes the full request wrapper, and the channel serializes it and makes the
    ''' blocking call.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_WriteRemapDefinitions(ByVal request As RALVAVEL.OpenControl.WriteRemapDefinitionsRequest) As RALVAVEL.OpenControl.WriteRemapDefinitionsResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.WriteRemapDefinitions
        ' MyBase.Channel is the proxy ClientBase builds from the endpoint and binding. Service
        ' faults and communication failures surface here as exceptions and propagate unchanged
        ' through the wrapper above.
        Return MyBase.Channel.WriteRemapDefinitions(request)
    End Function
    
    ''' <summary>
    ''' Synchronous wrapper. The parameter needs the 1 suffix because inside a VB Function the
    ''' function's own name denotes its return variable.
    ''' </summary>
    Public Function WriteRemapDefinitions(ByVal WriteRemapDefinitions1 As RALVAVEL.OpenControl.WriteRemapDefinitions) As RALVAVEL.OpenControl.WriteRemapDefinitionsR
        ' A new request object is made per call, so concurrent calls never share a wrapper.
        Dim inValue As RALVAVEL.OpenControl.WriteRemapDefinitionsRequest = New RALVAVEL.OpenControl.WriteRemapDefinitionsRequest()
        inValue.WriteRemapDefinitions = WriteRemapDefinitions1
        Dim retVal As RALVAVEL.OpenControl.WriteRemapDefinitionsResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).WriteRemapDefinitions(inValue)
        ' Reading the field assumes retVal is not Nothing. A Nothing response would raise
        ' NullReferenceException here instead of returning Nothing.
        Return retVal.WriteRemapDefinitionsR
    End Function
    
    ''' <summary>
    ''' Task-returning contract member. The task completes with the response wrapper or faults with
    ''' the communication error, so failures show up only when it is awaited.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_WriteRemapDefinitionsAsync(ByVal request As RALVAVEL.OpenControl.WriteRemapDefinitionsRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.WriteRemapDefinitionsResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.WriteRemapDefinitionsAsync
        Return MyBase.Channel.WriteRemapDefinitionsAsync(request)
    End Function
    
    ''' <summary>
    ''' Builds the request exactly as the synchronous wrapper does, but leaves unwrapping of
    ''' WriteRemapDefinitionsR to whoever awaits the task.
    ''' </summary>
    Public Function WriteRemapDefinitionsAsync(ByVal WriteRemapDefinitions As RALVAVEL.OpenControl.WriteRemapDefinitions) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.WriteRemapDefinitionsResponse)
        Dim inValue As RALVAVEL.OpenControl.WriteRemapDefinitionsRequest = New RALVAVEL.OpenControl.WriteRemapDefinitionsRequest()
        inValue.WriteRemapDefinitions = WriteRemapDefinitions
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).WriteRemapDefinitionsAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Contract implementation for reading servo parameters, forwarding the wrapper to the channel
    ''' as is.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_GetServoPar(ByVal request As RALVAVEL.OpenControl.GetServoParRequest) As RALVAVEL.OpenControl.GetServoParResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.GetServoPar
        Return MyBase.Channel.GetServoPar(request)
    End Function
    
    ''' <summary>
    ''' Trace for an argument x: inValue.GetServoPar becomes x, then the interface call runs
    ''' OpenControl_OPENcontrolPortType_GetServoPar, which calls Channel.GetServoPar. Only the
    ''' GetServoParR field of the response is returned.
    ''' </summary>
    Public Function GetServoPar(ByVal GetServoPar1 As RALVAVEL.OpenControl.GetServoPar) As RALVAVEL.OpenControl.GetServoParR
        Dim inValue As RALVAVEL.OpenControl.GetServoParRequest = New RALVAVEL.OpenControl.GetServoParRequest()
        inValue.GetServoPar = GetServoPar1
        Dim retVal As RALVAVEL.OpenControl.GetServoParResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).GetServoPar(inValue)
        ' Only the unwrapped result leaves this method; the response wrapper itself is discarded.
        Return retVal.GetServoParR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_GetServoParAsync(ByVal request As RALVAVEL.OpenControl.GetServoParRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetServoParResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.GetServoParAsync
        Return MyBase.Channel.GetServoParAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the task of the whole GetServoParResponse, so awaiting code must take GetServoParR
    ''' itself to match the synchronous result.
    ''' </summary>
    Public Function GetServoParAsync(ByVal GetServoPar As RALVAVEL.OpenControl.GetServoPar) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetServoParResponse)
        Dim inValue As RALVAVEL.OpenControl.GetServoParRequest = New RALVAVEL.OpenControl.GetServoParRequest()
        inValue.GetServoPar = GetServoPar
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).GetServoParAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Contract implementation for writing servo parameters; it adds no validation, so whatever the
    ''' body holds is sent as is.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_SetServoPar(ByVal request As RALVAVEL.OpenControl.SetServoParRequest) As RALVAVEL.OpenControl.SetServoParResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.SetServoPar
        Return MyBase.Channel.SetServoPar(request)
    End Function
    
    ''' <summary>
    ''' Same flow as GetServoPar: wrap the body, dispatch through the interface, then return
    ''' SetServoParR.
    ''' </summary>
    Public Function SetServoPar(ByVal SetServoPar1 As RALVAVEL.OpenControl.SetServoPar) As RALVAVEL.OpenControl.SetServoParR
        Dim inValue As RALVAVEL.OpenControl.SetServoParRequest = New RALVAVEL.OpenControl.SetServoParRequest()
        inValue.SetServoPar = SetServoPar1
        Dim retVal As RALVAVEL.OpenControl.SetServoParResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).SetServoPar(inValue)
        Return retVal.SetServoParR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_SetServoParAsync(ByVal request As RALVAVEL.OpenControl.SetServoParRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SetServoParResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.SetServoParAsync
        Return MyBase.Channel.SetServoParAsync(request)
    End Function
    
    ''' <summary>
    ''' Asynchronous counterpart that returns the full response task instead of SetServoParR.
    ''' </summary>
    Public Function SetServoParAsync(ByVal SetServoPar As RALVAVEL.OpenControl.SetServoPar) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SetServoParResponse)
        Dim inValue As RALVAVEL.OpenControl.SetServoParRequest = New RALVAVEL.OpenControl.SetServoParRequest()
        inValue.SetServoPar = SetServoPar
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).SetServoParAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Contract implementation for the CNC registry key query, passing the request wrapper straight
    ''' to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_GetCNCRegKey(ByVal request As RALVAVEL.OpenControl.GetCNCRegKeyRequest) As RALVAVEL.OpenControl.GetCNCRegKeyResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.GetCNCRegKey
        Return MyBase.Channel.GetCNCRegKey(request)
    End Function
    
    ''' <summary>
    ''' Wraps the body in a GetCNCRegKeyRequest and returns GetCNCRegKeyR from the channel's
    ''' response.
    ''' </summary>
    Public Function GetCNCRegKey(ByVal GetCNCRegKey1 As RALVAVEL.OpenControl.GetCNCRegKey) As RALVAVEL.OpenControl.GetCNCRegKeyR
        Dim inValue As RALVAVEL.OpenControl.GetCNCRegKeyRequest = New RALVAVEL.OpenControl.GetCNCRegKeyRequest()
        inValue.GetCNCRegKey = GetCNCRegKey1
        Dim retVal As RALVAVEL.OpenControl.GetCNCRegKeyResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).GetCNCRegKey(inValue)
        ' Any exception from the channel skips this line, so the method either returns the field
        ' or throws.
        Return retVal.GetCNCRegKeyR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_GetCNCRegKeyAsync(ByVal request As RALVAVEL.OpenControl.GetCNCRegKeyRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetCNCRegKeyResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.GetCNCRegKeyAsync
        Return MyBase.Channel.GetCNCRegKeyAsync(request)
    End Function
    
    ''' <summary>
    ''' Asynchronous form; the task carries the whole GetCNCRegKeyResponse.
    ''' </summary>
    Public Function GetCNCRegKeyAsync(ByVal GetCNCRegKey As RALVAVEL.OpenControl.GetCNCRegKey) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetCNCRegKeyResponse)
        Dim inValue As RALVAVEL.OpenControl.GetCNCRegKeyRequest = New RALVAVEL.OpenControl.GetCNCRegKeyRequest()
        inValue.GetCNCRegKey = GetCNCRegKey
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).GetCNCRegKeyAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Contract implementation for changing the IP address, handing the wrapper to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_SetIpAddress(ByVal request As RALVAVEL.OpenControl.SetIpAddressRequest) As RALVAVEL.OpenControl.SetIpAddressResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.SetIpAddress
        Return MyBase.Channel.SetIpAddress(request)
    End Function
    
    ''' <summary>
    ''' Wraps the body and returns only SetIpAddressR. Nothing in this class reconnects or changes
    ''' the endpoint after the call.
    ''' </summary>
    Public Function SetIpAddress(ByVal SetIpAddress1 As RALVAVEL.OpenControl.SetIpAddress) As RALVAVEL.OpenControl.SetIpAddressR
        Dim inValue As RALVAVEL.OpenControl.SetIpAddressRequest = New RALVAVEL.OpenControl.SetIpAddressRequest()
        inValue.SetIpAddress = SetIpAddress1
        Dim retVal As RALVAVEL.OpenControl.SetIpAddressResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).SetIpAddress(inValue)
        Return retVal.SetIpAddressR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_SetIpAddressAsync(ByVal request As RALVAVEL.OpenControl.SetIpAddressRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SetIpAddressResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.SetIpAddressAsync
        Return MyBase.Channel.SetIpAddressAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the full SetIpAddressResponse task; the caller unwraps SetIpAddressR after awaiting.
    ''' </summary>
    Public Function SetIpAddressAsync(ByVal SetIpAddress As RALVAVEL.OpenControl.SetIpAddress) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SetIpAddressResponse)
        Dim inValue As RALVAVEL.OpenControl.SetIpAddressRequest = New RALVAVEL.OpenControl.SetIpAddressRequest()
        inValue.SetIpAddress = SetIpAddress
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).SetIpAddressAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Contract implementation for the process input query, forwarding the wrapper to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_GetProcInInput(ByVal request As RALVAVEL.OpenControl.GetProcInInputRequest) As RALVAVEL.OpenControl.GetProcInInputResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.GetProcInInput
        Return MyBase.Channel.GetProcInInput(request)
    End Function
    
    ''' <summary>
    ''' Wraps the body in a GetProcInInputRequest, dispatches it through the interface and returns
    ''' GetProcInInputR.
    ''' </summary>
    Public Function GetProcInInput(ByVal GetProcInInput1 As RALVAVEL.OpenControl.GetProcInInput) As RALVAVEL.OpenControl.GetProcInInputR
        Dim inValue As RALVAVEL.OpenControl.GetProcInInputRequest = New RALVAVEL.OpenControl.GetProcInInputRequest()
        inValue.GetProcInInput = GetProcInInput1
        Dim retVal As RALVAVEL.OpenControl.GetProcInInputResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).GetProcInInput(inValue)
        Return retVal.GetProcInInputR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_GetProcInInputAsync(ByVal request As RALVAVEL.OpenControl.GetProcInInputRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetProcInInputResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.GetProcInInputAsync
        Return MyBase.Channel.GetProcInInputAsync(request)
    End Function
    
    ''' <summary>
    ''' Asynchronous wrapper whose task yields the whole GetProcInInputResponse, not the R field.
    ''' </summary>
    Public Function GetProcInInputAsync(ByVal GetProcInInput As RALVAVEL.OpenControl.GetProcInInput) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetProcInInputResponse)
        Dim inValue As RALVAVEL.OpenControl.GetProcInInputRequest = New RALVAVEL.OpenControl.GetProcInInputRequest()
        inValue.GetProcInInput = GetProcInInput
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).GetProcInInputAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Contract implementation for sending process input data, passing the wrapper to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_SndProcInpData(ByVal request As RALVAVEL.OpenControl.SndProcInpDataRequest) As RALVAVEL.OpenControl.SndProcInpDataResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.SndProcInpData
        Return MyBase.Channel.SndProcInpData(request)
    End Function
    
    ''' <summary>
    ''' Synchronous send. It wraps the body, calls the interface member and returns SndProcInpDataR
    ''' from the response.
    ''' </summary>
    Public Function SndProcInpData(ByVal SndProcInpData1 As RALVAVEL.OpenControl.SndProcInpData) As RALVAVEL.OpenControl.SndProcInpDataR
        Dim inValue As RALVAVEL.OpenControl.SndProcInpDataRequest = New RALVAVEL.OpenControl.SndProcInpDataRequest()
        inValue.SndProcInpData = SndProcInpData1
        Dim retVal As RALVAVEL.OpenControl.SndProcInpDataResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).SndProcInpData(inValue)
        Return retVal.SndProcInpDataR
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_SndProcInpDataAsync(ByVal request As RALVAVEL.OpenControl.SndProcInpDataRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SndProcInpDataResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.SndProcInpDataAsync
        Return MyBase.Channel.SndProcInpDataAsync(request)
    End Function
    
    ''' <summary>
    ''' Asynchronous send. The body goes into a new request and the task of the full
    ''' SndProcInpDataResponse is returned; exceptions appear only when the task is awaited.
    ''' </summary>
    Public Function SndProcInpDataAsync(ByVal SndProcInpData As RALVAVEL.OpenControl.SndProcInpData) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SndProcInpDataResponse)
        Dim inValue As RALVAVEL.OpenControl.SndProcInpDataRequest = New RALVAVEL.OpenControl.SndProcInpDataRequest()
        inValue.SndProcInpData = SndProcInpData
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).SndProcInpDataAsync(inValue)
    End Function
End Class
