Option Strict On
Option Explicit On

''' <summary>
''' The OPENcontrol service contract that OPENcontrolPortTypeClient implements, with the request
''' and response messages of each operation and their bodies. A body class carries only the
''' members that NC.vb sets or reads. Both members of an operation share one Action, which is
''' how the service tells the requests apart.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="urn:OPENcontrol", ConfigurationName:="OpenControl.OPENcontrolPortType"),  _
 System.ServiceModel.XmlSerializerFormatAttribute()>  _
Public Interface OPENcontrolPortType
    
    ''' <summary>
    ''' Blocking call: it returns only after the BootPhaseEnquiryResponse arrives, and the reply
    ''' body is in its BootPhaseEnquiryR field.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/BootPhaseEnquiry", ReplyAction:="*")>  _
    Function BootPhaseEnquiry(ByVal request As RALVAVEL.OpenControl.BootPhaseEnquiryRequest) As RALVAVEL.OpenControl.BootPhaseEnquiryResponse
    
    ''' <summary>
    ''' The Async suffix pairs this with BootPhaseEnquiry as one contract operation. The Task
    ''' completes with the same response type.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/BootPhaseEnquiry", ReplyAction:="*")>  _
    Function BootPhaseEnquiryAsync(ByVal request As RALVAVEL.OpenControl.BootPhaseEnquiryRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.BootPhaseEnquiryResponse)
    
    ''' <summary>
    ''' Synchronous BootReboot: the request's BootReboot field becomes the whole SOAP body, and
    ''' ReplyAction "*" accepts the reply whatever Action it carries.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/BootReboot", ReplyAction:="*")>  _
    Function BootReboot(ByVal request As RALVAVEL.OpenControl.BootRebootRequest) As RALVAVEL.OpenControl.BootRebootResponse
    
    ''' <summary>
    ''' Non-blocking BootReboot: the returned Task carries either the BootRebootResponse or the
    ''' failure of the exchange.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/BootReboot", ReplyAction:="*")>  _
    Function BootRebootAsync(ByVal request As RALVAVEL.OpenControl.BootRebootRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.BootRebootResponse)
    
    ''' <summary>
    ''' Waits on the calling thread for the BootShutDownR reply. A SOAP fault from the service is
    ''' raised here as an exception.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/BootShutDown", ReplyAction:="*")>  _
    Function BootShutDown(ByVal request As RALVAVEL.OpenControl.BootShutDownRequest) As RALVAVEL.OpenControl.BootShutDownResponse
    
    ''' <summary>
    ''' Sends the same message as BootShutDown; await the Task instead of blocking a thread on the
    ''' reply.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/BootShutDown", ReplyAction:="*")>  _
    Function BootShutDownAsync(ByVal request As RALVAVEL.OpenControl.BootShutDownRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.BootShutDownResponse)
    
    ''' <summary>
    ''' Blocking BootMode: WCF writes request.BootMode as the only body element and returns
    ''' BootModeR inside a BootModeResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/BootMode", ReplyAction:="*")>  _
    Function BootMode(ByVal request As RALVAVEL.OpenControl.BootModeRequest) As RALVAVEL.OpenControl.BootModeResponse
    
    ''' <summary>
    ''' Task-based twin of BootMode, joined to it by the Async suffix; faults come out when the Task
    ''' is awaited.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/BootMode", ReplyAction:="*")>  _
    Function BootModeAsync(ByVal request As RALVAVEL.OpenControl.BootModeRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.BootModeResponse)
    
    ''' <summary>
    ''' Synchronous GetHWKey; the reply is read into GetHWKeyResponse.GetHWKeyR.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/GetHWKey", ReplyAction:="*")>  _
    Function GetHWKey(ByVal request As RALVAVEL.OpenControl.GetHWKeyRequest) As RALVAVEL.OpenControl.GetHWKeyResponse
    
    ''' <summary>
    ''' Returns at once with a Task of GetHWKeyResponse. Transport failures and SOAP faults surface
    ''' through that Task.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/GetHWKey", ReplyAction:="*")>  _
    Function GetHWKeyAsync(ByVal request As RALVAVEL.OpenControl.GetHWKeyRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetHWKeyResponse)
    
    ''' <summary>
    ''' Blocking read of words: the request carries Code, Index, NumVar and Process, and the reply
    ''' returns a UShort Value array after the status fields.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/ReadVarWord", ReplyAction:="*")>  _
    Function ReadVarWord(ByVal request As RALVAVEL.OpenControl.ReadVarWordRequest) As RALVAVEL.OpenControl.ReadVarWordResponse
    
    ''' <summary>
    ''' Awaitable form of ReadVarWord. The bodies are identical, only the completion is delivered
    ''' through a Task.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/ReadVarWord", ReplyAction:="*")>  _
    Function ReadVarWordAsync(ByVal request As RALVAVEL.OpenControl.ReadVarWordRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.ReadVarWordResponse)
    
    ''' <summary>
    ''' Like ReadVarWord, but the reply's Value array holds Double entries.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/ReadVarDouble", ReplyAction:="*")>  _
    Function ReadVarDouble(ByVal request As RALVAVEL.OpenControl.ReadVarDoubleRequest) As RALVAVEL.OpenControl.ReadVarDoubleResponse
    
    ''' <summary>
    ''' Task-based ReadVarDouble; the caller awaits the ReadVarDoubleResponse instead of blocking.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/ReadVarDouble", ReplyAction:="*")>  _
    Function ReadVarDoubleAsync(ByVal request As RALVAVEL.OpenControl.ReadVarDoubleRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.ReadVarDoubleResponse)
    
    ''' <summary>
    ''' Sends a UShort array at Order 4 after Code, Index, NumVar and Process. The reply holds only
    ''' retval, ErrClass and ErrNum.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/WriteVarWord", ReplyAction:="*")>  _
    Function WriteVarWord(ByVal request As RALVAVEL.OpenControl.WriteVarWordRequest) As RALVAVEL.OpenControl.WriteVarWordResponse
    
    ''' <summary>
    ''' Async pair of WriteVarWord; its Task completes with a WriteVarWordResponse that has no
    ''' payload beyond the status fields.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/WriteVarWord", ReplyAction:="*")>  _
    Function WriteVarWordAsync(ByVal request As RALVAVEL.OpenControl.WriteVarWordRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.WriteVarWordResponse)
    
    ''' <summary>
    ''' Writes a single bit of one word: the request names Code, Process, Index and BitIndex, and
    ''' sends BitValue as a Short.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/WriteVarWordBit", ReplyAction:="*")>  _
    Function WriteVarWordBit(ByVal request As RALVAVEL.OpenControl.WriteVarWordBitRequest) As RALVAVEL.OpenControl.WriteVarWordBitResponse
    
    ''' <summary>
    ''' Task form of WriteVarWordBit. Its reply carries retval, ErrClass and ErrNum, as the blocking
    ''' call's does.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/WriteVarWordBit", ReplyAction:="*")>  _
    Function WriteVarWordBitAsync(ByVal request As RALVAVEL.OpenControl.WriteVarWordBitRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.WriteVarWordBitResponse)
    
    ''' <summary>
    ''' Double counterpart of WriteVarWord; the Value array goes last in the request.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/WriteVarDouble", ReplyAction:="*")>  _
    Function WriteVarDouble(ByVal request As RALVAVEL.OpenControl.WriteVarDoubleRequest) As RALVAVEL.OpenControl.WriteVarDoubleResponse
    
    ''' <summary>
    ''' Awaitable WriteVarDouble. The Task ends with the same status-only reply.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/WriteVarDouble", ReplyAction:="*")>  _
    Function WriteVarDoubleAsync(ByVal request As RALVAVEL.OpenControl.WriteVarDoubleRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.WriteVarDoubleResponse)
    
    ''' <summary>
    ''' Blocking text read: Code, Index, Size and Process go out, and ReadVarTextR.Text comes back
    ''' as a string.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/ReadVarText", ReplyAction:="*")>  _
    Function ReadVarText(ByVal request As RALVAVEL.OpenControl.ReadVarTextRequest) As RALVAVEL.OpenControl.ReadVarTextResponse
    
    ''' <summary>
    ''' Async ReadVarText; a fault or timeout shows up on the Task rather than at the call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/ReadVarText", ReplyAction:="*")>  _
    Function ReadVarTextAsync(ByVal request As RALVAVEL.OpenControl.ReadVarTextRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.ReadVarTextResponse)
    
    ''' <summary>
    ''' Sends Text together with a separate Len. This contract does not check the two against each
    ''' other.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/WriteVarText", ReplyAction:="*")>  _
    Function WriteVarText(ByVal request As RALVAVEL.OpenControl.WriteVarTextRequest) As RALVAVEL.OpenControl.WriteVarTextResponse
    
    ''' <summary>
    ''' Task-based WriteVarText, paired with the blocking call by the Async suffix.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/WriteVarText", ReplyAction:="*")>  _
    Function WriteVarTextAsync(ByVal request As RALVAVEL.OpenControl.WriteVarTextRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.WriteVarTextResponse)
    
    ''' <summary>
    ''' Synchronous ReadWarningMsg; the answer is in ReadWarningMsgResponse.ReadWarningMsgR.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/ReadWarningMsg", ReplyAction:="*")>  _
    Function ReadWarningMsg(ByVal request As RALVAVEL.OpenControl.ReadWarningMsgRequest) As RALVAVEL.OpenControl.ReadWarningMsgResponse
    
    ''' <summary>
    ''' Non-blocking ReadWarningMsg that returns a Task of the response message.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/ReadWarningMsg", ReplyAction:="*")>  _
    Function ReadWarningMsgAsync(ByVal request As RALVAVEL.OpenControl.ReadWarningMsgRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.ReadWarningMsgResponse)
    
    ''' <summary>
    ''' Blocking ResetSingleTableII; the single request body part is request.ResetSingleTableII.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/ResetSingleTableII", ReplyAction:="*")>  _
    Function ResetSingleTableII(ByVal request As RALVAVEL.OpenControl.ResetSingleTableIIRequest) As RALVAVEL.OpenControl.ResetSingleTableIIResponse
    
    ''' <summary>
    ''' Awaitable ResetSingleTableII; the wire exchange is unchanged.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/ResetSingleTableII", ReplyAction:="*")>  _
    Function ResetSingleTableIIAsync(ByVal request As RALVAVEL.OpenControl.ResetSingleTableIIRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.ResetSingleTableIIResponse)
    
    ''' <summary>
    ''' Waits for the LockTableIIR reply before returning. A SOAP fault from the service is raised
    ''' as an exception here.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/LockTableII", ReplyAction:="*")>  _
    Function LockTableII(ByVal request As RALVAVEL.OpenControl.LockTableIIRequest) As RALVAVEL.OpenControl.LockTableIIResponse
    
    ''' <summary>
    ''' Task form of LockTableII, joined to it by the Async suffix.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/LockTableII", ReplyAction:="*")>  _
    Function LockTableIIAsync(ByVal request As RALVAVEL.OpenControl.LockTableIIRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LockTableIIResponse)
    
    ''' <summary>
    ''' Synchronous UnLockTableII; the reply body lands in UnLockTableIIResponse.UnLockTableIIR.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/UnLockTableII", ReplyAction:="*")>  _
    Function UnLockTableII(ByVal request As RALVAVEL.OpenControl.UnLockTableIIRequest) As RALVAVEL.OpenControl.UnLockTableIIResponse
    
    ''' <summary>
    ''' Returns a Task for UnLockTableII, so the calling thread is not held while the reply is
    ''' awaited.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/UnLockTableII", ReplyAction:="*")>  _
    Function UnLockTableIIAsync(ByVal request As RALVAVEL.OpenControl.UnLockTableIIRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.UnLockTableIIResponse)
    
    ''' <summary>
    ''' Blocking GetOriginTabRecordII; the request body is one GetOriginTabRecordII element.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/GetOriginTabRecordII", ReplyAction:="*")>  _
    Function GetOriginTabRecordII(ByVal request As RALVAVEL.OpenControl.GetOriginTabRecordIIRequest) As RALVAVEL.OpenControl.GetOriginTabRecordIIResponse
    
    ''' <summary>
    ''' Async GetOriginTabRecordII; its failures are delivered through the Task.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/GetOriginTabRecordII", ReplyAction:="*")>  _
    Function GetOriginTabRecordIIAsync(ByVal request As RALVAVEL.OpenControl.GetOriginTabRecordIIRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetOriginTabRecordIIResponse)
    
    ''' <summary>
    ''' Synchronous SetOriginTabRecordII; the reply is read into SetOriginTabRecordIIR.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/SetOriginTabRecordII", ReplyAction:="*")>  _
    Function SetOriginTabRecordII(ByVal request As RALVAVEL.OpenControl.SetOriginTabRecordIIRequest) As RALVAVEL.OpenControl.SetOriginTabRecordIIResponse
    
    ''' <summary>
    ''' Awaitable pair of SetOriginTabRecordII with the same request and reply types.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/SetOriginTabRecordII", ReplyAction:="*")>  _
    Function SetOriginTabRecordIIAsync(ByVal request As RALVAVEL.OpenControl.SetOriginTabRecordIIRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SetOriginTabRecordIIResponse)
    
    ''' <summary>
    ''' Blocking GetToolTabRecordII; a fault comes back as an exception on this call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/GetToolTabRecordII", ReplyAction:="*")>  _
    Function GetToolTabRecordII(ByVal request As RALVAVEL.OpenControl.GetToolTabRecordIIRequest) As RALVAVEL.OpenControl.GetToolTabRecordIIResponse
    
    ''' <summary>
    ''' Task-based GetToolTabRecordII; await it instead of blocking a thread on the reply.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/GetToolTabRecordII", ReplyAction:="*")>  _
    Function GetToolTabRecordIIAsync(ByVal request As RALVAVEL.OpenControl.GetToolTabRecordIIRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetToolTabRecordIIResponse)
    
    ''' <summary>
    ''' Synchronous SetToolTabRecordII; WCF writes request.SetToolTabRecordII as the whole body.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/SetToolTabRecordII", ReplyAction:="*")>  _
    Function SetToolTabRecordII(ByVal request As RALVAVEL.OpenControl.SetToolTabRecordIIRequest) As RALVAVEL.OpenControl.SetToolTabRecordIIResponse
    
    ''' <summary>
    ''' Non-blocking SetToolTabRecordII, paired by the Async suffix.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/SetToolTabRecordII", ReplyAction:="*")>  _
    Function SetToolTabRecordIIAsync(ByVal request As RALVAVEL.OpenControl.SetToolTabRecordIIRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SetToolTabRecordIIResponse)
    
    ''' <summary>
    ''' Blocking GetOffsetTabRecordII; the answer arrives as GetOffsetTabRecordIIR.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/GetOffsetTabRecordII", ReplyAction:="*")>  _
    Function GetOffsetTabRecordII(ByVal request As RALVAVEL.OpenControl.GetOffsetTabRecordIIRequest) As RALVAVEL.OpenControl.GetOffsetTabRecordIIResponse
    
    ''' <summary>
    ''' Async GetOffsetTabRecordII; the Task completes with the same response message.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/GetOffsetTabRecordII", ReplyAction:="*")>  _
    Function GetOffsetTabRecordIIAsync(ByVal request As RALVAVEL.OpenControl.GetOffsetTabRecordIIRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetOffsetTabRecordIIResponse)
    
    ''' <summary>
    ''' Synchronous SetOffsetTabRecordII; ReplyAction "*" lets the reply carry any Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/SetOffsetTabRecordII", ReplyAction:="*")>  _
    Function SetOffsetTabRecordII(ByVal request As RALVAVEL.OpenControl.SetOffsetTabRecordIIRequest) As RALVAVEL.OpenControl.SetOffsetTabRecordIIResponse
    
    ''' <summary>
    ''' Task form of SetOffsetTabRecordII; transport errors surface when it is awaited.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/SetOffsetTabRecordII", ReplyAction:="*")>  _
    Function SetOffsetTabRecordIIAsync(ByVal request As RALVAVEL.OpenControl.SetOffsetTabRecordIIRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SetOffsetTabRecordIIResponse)
    
    ''' <summary>
    ''' Blocking GetUserTabRecordII; the reply lands in
    ''' GetUserTabRecordIIResponse.GetUserTabRecordIIR.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/GetUserTabRecordII", ReplyAction:="*")>  _
    Function GetUserTabRecordII(ByVal request As RALVAVEL.OpenControl.GetUserTabRecordIIRequest) As RALVAVEL.OpenControl.GetUserTabRecordIIResponse
    
    ''' <summary>
    ''' Awaitable GetUserTabRecordII; the wire exchange is identical.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/GetUserTabRecordII", ReplyAction:="*")>  _
    Function GetUserTabRecordIIAsync(ByVal request As RALVAVEL.OpenControl.GetUserTabRecordIIRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetUserTabRecordIIResponse)
    
    ''' <summary>
    ''' Synchronous SetUserTabRecordII with a single-part body in urn:OPENcontrol.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/SetUserTabRecordII", ReplyAction:="*")>  _
    Function SetUserTabRecordII(ByVal request As RALVAVEL.OpenControl.SetUserTabRecordIIRequest) As RALVAVEL.OpenControl.SetUserTabRecordIIResponse
    
    ''' <summary>
    ''' Async SetUserTabRecordII; completion and faults come through the Task.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/SetUserTabRecordII", ReplyAction:="*")>  _
    Function SetUserTabRecordIIAsync(ByVal request As RALVAVEL.OpenControl.SetUserTabRecordIIRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SetUserTabRecordIIResponse)
    
    ''' <summary>
    ''' Blocking SaveTables; it returns once SaveTablesR has been read.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/SaveTables", ReplyAction:="*")>  _
    Function SaveTables(ByVal request As RALVAVEL.OpenControl.SaveTablesRequest) As RALVAVEL.OpenControl.SaveTablesResponse
    
    ''' <summary>
    ''' Task-based SaveTables, joined to the blocking call by the Async suffix.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/SaveTables", ReplyAction:="*")>  _
    Function SaveTablesAsync(ByVal request As RALVAVEL.OpenControl.SaveTablesRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SaveTablesResponse)
    
    ''' <summary>
    ''' Synchronous RestoreSingleTable; request.RestoreSingleTable is the only body element.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/RestoreSingleTable", ReplyAction:="*")>  _
    Function RestoreSingleTable(ByVal request As RALVAVEL.OpenControl.RestoreSingleTableRequest) As RALVAVEL.OpenControl.RestoreSingleTableResponse
    
    ''' <summary>
    ''' Non-blocking RestoreSingleTable that returns a Task of its response.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/RestoreSingleTable", ReplyAction:="*")>  _
    Function RestoreSingleTableAsync(ByVal request As RALVAVEL.OpenControl.RestoreSingleTableRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.RestoreSingleTableResponse)
    
    ''' <summary>
    ''' Blocking SaveSingleTable; a SOAP fault is raised as an exception here.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/SaveSingleTable", ReplyAction:="*")>  _
    Function SaveSingleTable(ByVal request As RALVAVEL.OpenControl.SaveSingleTableRequest) As RALVAVEL.OpenControl.SaveSingleTableResponse
    
    ''' <summary>
    ''' Awaitable SaveSingleTable; the request and reply are unchanged.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/SaveSingleTable", ReplyAction:="*")>  _
    Function SaveSingleTableAsync(ByVal request As RALVAVEL.OpenControl.SaveSingleTableRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SaveSingleTableResponse)
    
    ''' <summary>
    ''' Synchronous SaveBackupMemory; the reply is read into SaveBackupMemoryR.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/SaveBackupMemory", ReplyAction:="*")>  _
    Function SaveBackupMemory(ByVal request As RALVAVEL.OpenControl.SaveBackupMemoryRequest) As RALVAVEL.OpenControl.SaveBackupMemoryResponse
    
    ''' <summary>
    ''' Task form of SaveBackupMemory; await it to keep the thread free.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/SaveBackupMemory", ReplyAction:="*")>  _
    Function SaveBackupMemoryAsync(ByVal request As RALVAVEL.OpenControl.SaveBackupMemoryRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SaveBackupMemoryResponse)
    
    ''' <summary>
    ''' Blocking RestoreBackupMemory; WCF writes the RestoreBackupMemory field as the body.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/RestoreBackupMemory", ReplyAction:="*")>  _
    Function RestoreBackupMemory(ByVal request As RALVAVEL.OpenControl.RestoreBackupMemoryRequest) As RALVAVEL.OpenControl.RestoreBackupMemoryResponse
    
    ''' <summary>
    ''' Async RestoreBackupMemory, paired by the Async suffix.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/RestoreBackupMemory", ReplyAction:="*")>  _
    Function RestoreBackupMemoryAsync(ByVal request As RALVAVEL.OpenControl.RestoreBackupMemoryRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.RestoreBackupMemoryResponse)
    
    ''' <summary>
    ''' Synchronous Cycle; it returns after CycleResponse has been read.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/Cycle", ReplyAction:="*")>  _
    Function Cycle(ByVal request As RALVAVEL.OpenControl.CycleRequest) As RALVAVEL.OpenControl.CycleResponse
    
    ''' <summary>
    ''' Task-based Cycle; failures of the exchange surface through the Task.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/Cycle", ReplyAction:="*")>  _
    Function CycleAsync(ByVal request As RALVAVEL.OpenControl.CycleRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.CycleResponse)
    
    ''' <summary>
    ''' Blocking SyncroCycle; the single body part is request.SyncroCycle.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/SyncroCycle", ReplyAction:="*")>  _
    Function SyncroCycle(ByVal request As RALVAVEL.OpenControl.SyncroCycleRequest) As RALVAVEL.OpenControl.SyncroCycleResponse
    
    ''' <summary>
    ''' Awaitable SyncroCycle with the same request and response types.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/SyncroCycle", ReplyAction:="*")>  _
    Function SyncroCycleAsync(ByVal request As RALVAVEL.OpenControl.SyncroCycleRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SyncroCycleResponse)
    
    ''' <summary>
    ''' Synchronous Reset; the reply body lands in ResetResponse.ResetR.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/Reset", ReplyAction:="*")>  _
    Function Reset(ByVal request As RALVAVEL.OpenControl.ResetRequest) As RALVAVEL.OpenControl.ResetResponse
    
    ''' <summary>
    ''' Non-blocking Reset; the Task completes with ResetResponse or faults.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/Reset", ReplyAction:="*")>  _
    Function ResetAsync(ByVal request As RALVAVEL.OpenControl.ResetRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.ResetResponse)
    
    ''' <summary>
    ''' Blocking Hold; a SOAP fault from the service becomes an exception on this call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/Hold", ReplyAction:="*")>  _
    Function Hold(ByVal request As RALVAVEL.OpenControl.HoldRequest) As RALVAVEL.OpenControl.HoldResponse
    
    ''' <summary>
    ''' Task form of Hold, joined to it by the Async suffix.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/Hold", ReplyAction:="*")>  _
    Function HoldAsync(ByVal request As RALVAVEL.OpenControl.HoldRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.HoldResponse)
    
    ''' <summary>
    ''' Synchronous SetFeedManOver; ReplyAction "*" places no fixed Action on the reply.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/SetFeedManOver", ReplyAction:="*")>  _
    Function SetFeedManOver(ByVal request As RALVAVEL.OpenControl.SetFeedManOverRequest) As RALVAVEL.OpenControl.SetFeedManOverResponse
    
    ''' <summary>
    ''' Async SetFeedManOver; await it instead of blocking.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/SetFeedManOver", ReplyAction:="*")>  _
    Function SetFeedManOverAsync(ByVal request As RALVAVEL.OpenControl.SetFeedManOverRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SetFeedManOverResponse)
    
    ''' <summary>
    ''' Blocking SetFeedRateOver; the request's SetFeedRateOver field is the whole body.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/SetFeedRateOver", ReplyAction:="*")>  _
    Function SetFeedRateOver(ByVal request As RALVAVEL.OpenControl.SetFeedRateOverRequest) As RALVAVEL.OpenControl.SetFeedRateOverResponse
    
    ''' <summary>
    ''' Awaitable SetFeedRateOver; the wire messages are unchanged.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/SetFeedRateOver", ReplyAction:="*")>  _
    Function SetFeedRateOverAsync(ByVal request As RALVAVEL.OpenControl.SetFeedRateOverRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SetFeedRateOverResponse)
    
    ''' <summary>
    ''' Synchronous SetFeedRapidOver; the reply is read into SetFeedRapidOverR.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/SetFeedRapidOver", ReplyAction:="*")>  _
    Function SetFeedRapidOver(ByVal request As RALVAVEL.OpenControl.SetFeedRapidOverRequest) As RALVAVEL.OpenControl.SetFeedRapidOverResponse
    
    ''' <summary>
    ''' Task-based SetFeedRapidOver; faults come out when the Task is awaited.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/SetFeedRapidOver", ReplyAction:="*")>  _
    Function SetFeedRapidOverAsync(ByVal request As RALVAVEL.OpenControl.SetFeedRapidOverRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SetFeedRapidOverResponse)
    
    ''' <summary>
    ''' Blocking SetSpeedRateOver; it returns once SetSpeedRateOverResponse has been deserialized.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/SetSpeedRateOver", ReplyAction:="*")>  _
    Function SetSpeedRateOver(ByVal request As RALVAVEL.OpenControl.SetSpeedRateOverRequest) As RALVAVEL.OpenControl.SetSpeedRateOverResponse
    
    ''' <summary>
    ''' Non-blocking SetSpeedRateOver, paired by the Async suffix.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/SetSpeedRateOver", ReplyAction:="*")>  _
    Function SetSpeedRateOverAsync(ByVal request As RALVAVEL.OpenControl.SetSpeedRateOverRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SetSpeedRateOverResponse)
    
    ''' <summary>
    ''' Synchronous SetManMovDirection with a single-part body in urn:OPENcontrol.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/SetManMovDirection", ReplyAction:="*")>  _
    Function SetManMovDirection(ByVal request As RALVAVEL.OpenControl.SetManMovDirectionRequest) As RALVAVEL.OpenControl.SetManMovDirectionResponse
    
    ''' <summary>
    ''' Async SetManMovDirection; the Task carries the response or the failure.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/SetManMovDirection", ReplyAction:="*")>  _
    Function SetManMovDirectionAsync(ByVal request As RALVAVEL.OpenControl.SetManMovDirectionRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SetManMovDirectionResponse)
    
    ''' <summary>
    ''' Blocking GetVarJOG; the reply body lands in GetVarJOGR.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/GetVarJOG", ReplyAction:="*")>  _
    Function GetVarJOG(ByVal request As RALVAVEL.OpenControl.GetVarJOGRequest) As RALVAVEL.OpenControl.GetVarJOGResponse
    
    ''' <summary>
    ''' Awaitable GetVarJOG with the same request and reply types.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/GetVarJOG", ReplyAction:="*")>  _
    Function GetVarJOGAsync(ByVal request As RALVAVEL.OpenControl.GetVarJOGRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetVarJOGResponse)
    
    ''' <summary>
    ''' Synchronous SetVarJOG; WCF writes request.SetVarJOG as the body.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/SetVarJOG", ReplyAction:="*")>  _
    Function SetVarJOG(ByVal request As RALVAVEL.OpenControl.SetVarJOGRequest) As RALVAVEL.OpenControl.SetVarJOGResponse
    
    ''' <summary>
    ''' Task form of SetVarJOG; await it to avoid holding a thread.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/SetVarJOG", ReplyAction:="*")>  _
    Function SetVarJOGAsync(ByVal request As RALVAVEL.OpenControl.SetVarJOGRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SetVarJOGResponse)
    
    ''' <summary>
    ''' Blocking SetVarUAS; a SOAP fault is raised as an exception here.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/SetVarUAS", ReplyAction:="*")>  _
    Function SetVarUAS(ByVal request As RALVAVEL.OpenControl.SetVarUASRequest) As RALVAVEL.OpenControl.SetVarUASResponse
    
    ''' <summary>
    ''' Async SetVarUAS, joined to the blocking call by the Async suffix.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/SetVarUAS", ReplyAction:="*")>  _
    Function SetVarUASAsync(ByVal request As RALVAVEL.OpenControl.SetVarUASRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SetVarUASResponse)
    
    ''' <summary>
    ''' Synchronous GetVarRCM; the answer is in GetVarRCMResponse.GetVarRCMR.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/GetVarRCM", ReplyAction:="*")>  _
    Function GetVarRCM(ByVal request As RALVAVEL.OpenControl.GetVarRCMRequest) As RALVAVEL.OpenControl.GetVarRCMResponse
    
    ''' <summary>
    ''' Non-blocking GetVarRCM returning a Task of its response.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/GetVarRCM", ReplyAction:="*")>  _
    Function GetVarRCMAsync(ByVal request As RALVAVEL.OpenControl.GetVarRCMRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetVarRCMResponse)
    
    ''' <summary>
    ''' Blocking SetVarRCM; the request's SetVarRCM field is its only body element.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/SetVarRCM", ReplyAction:="*")>  _
    Function SetVarRCM(ByVal request As RALVAVEL.OpenControl.SetVarRCMRequest) As RALVAVEL.OpenControl.SetVarRCMResponse
    
    ''' <summary>
    ''' Awaitable SetVarRCM; the exchange is identical.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/SetVarRCM", ReplyAction:="*")>  _
    Function SetVarRCMAsync(ByVal request As RALVAVEL.OpenControl.SetVarRCMRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SetVarRCMResponse)
    
    ''' <summary>
    ''' Synchronous GetProcVarWord; it returns after GetProcVarWordR has been read.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/GetProcVarWord", ReplyAction:="*")>  _
    Function GetProcVarWord(ByVal request As RALVAVEL.OpenControl.GetProcVarWordRequest) As RALVAVEL.OpenControl.GetProcVarWordResponse
    
    ''' <summary>
    ''' Task-based GetProcVarWord; its errors surface through the Task.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/GetProcVarWord", ReplyAction:="*")>  _
    Function GetProcVarWordAsync(ByVal request As RALVAVEL.OpenControl.GetProcVarWordRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetProcVarWordResponse)
    
    ''' <summary>
    ''' Blocking SetProcVarWord; ReplyAction "*" accepts the reply whatever its Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/SetProcVarWord", ReplyAction:="*")>  _
    Function SetProcVarWord(ByVal request As RALVAVEL.OpenControl.SetProcVarWordRequest) As RALVAVEL.OpenControl.SetProcVarWordResponse
    
    ''' <summary>
    ''' Async SetProcVarWord, paired by the Async suffix.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/SetProcVarWord", ReplyAction:="*")>  _
    Function SetProcVarWordAsync(ByVal request As RALVAVEL.OpenControl.SetProcVarWordRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SetProcVarWordResponse)
    
    ''' <summary>
    ''' Synchronous GetProcVarDouble; the reply lands in GetProcVarDoubleR.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/GetProcVarDouble", ReplyAction:="*")>  _
    Function GetProcVarDouble(ByVal request As RALVAVEL.OpenControl.GetProcVarDoubleRequest) As RALVAVEL.OpenControl.GetProcVarDoubleResponse
    
    ''' <summary>
    ''' Awaitable GetProcVarDouble with the same message types.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/GetProcVarDouble", ReplyAction:="*")>  _
    Function GetProcVarDoubleAsync(ByVal request As RALVAVEL.OpenControl.GetProcVarDoubleRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetProcVarDoubleResponse)
    
    ''' <summary>
    ''' Blocking SetProcVarDouble; WCF writes request.SetProcVarDouble as the whole body.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/SetProcVarDouble", ReplyAction:="*")>  _
    Function SetProcVarDouble(ByVal request As RALVAVEL.OpenControl.SetProcVarDoubleRequest) As RALVAVEL.OpenControl.SetProcVarDoubleResponse
    
    ''' <summary>
    ''' Task form of SetProcVarDouble; await it instead of blocking.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/SetProcVarDouble", ReplyAction:="*")>  _
    Function SetProcVarDoubleAsync(ByVal request As RALVAVEL.OpenControl.SetProcVarDoubleRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SetProcVarDoubleResponse)
    
    ''' <summary>
    ''' Synchronous SetMdiString; a fault comes back as an exception on this call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/SetMdiString", ReplyAction:="*")>  _
    Function SetMdiString(ByVal request As RALVAVEL.OpenControl.SetMdiStringRequest) As RALVAVEL.OpenControl.SetMdiStringResponse
    
    ''' <summary>
    ''' Non-blocking SetMdiString, joined to it by the Async suffix.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/SetMdiString", ReplyAction:="*")>  _
    Function SetMdiStringAsync(ByVal request As RALVAVEL.OpenControl.SetMdiStringRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SetMdiStringResponse)
    
    ''' <summary>
    ''' Blocking SetProcessMode; the reply body is read into SetProcessModeR.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/SetProcessMode", ReplyAction:="*")>  _
    Function SetProcessMode(ByVal request As RALVAVEL.OpenControl.SetProcessModeRequest) As RALVAVEL.OpenControl.SetProcessModeResponse
    
    ''' <summary>
    ''' Async SetProcessMode; the Task completes with SetProcessModeResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/SetProcessMode", ReplyAction:="*")>  _
    Function SetProcessModeAsync(ByVal request As RALVAVEL.OpenControl.SetProcessModeRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SetProcessModeResponse)
    
    ''' <summary>
    ''' Synchronous SelectProcess with its single body part in urn:OPENcontrol.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/SelectProcess", ReplyAction:="*")>  _
    Function SelectProcess(ByVal request As RALVAVEL.OpenControl.SelectProcessRequest) As RALVAVEL.OpenControl.SelectProcessResponse
    
    ''' <summary>
    ''' Awaitable SelectProcess; failures are delivered through the Task.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/SelectProcess", ReplyAction:="*")>  _
    Function SelectProcessAsync(ByVal request As RALVAVEL.OpenControl.SelectProcessRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SelectProcessResponse)
    
    ''' <summary>
    ''' Blocking GetSelectedProcess; the answer arrives as GetSelectedProcessR.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/GetSelectedProcess", ReplyAction:="*")>  _
    Function GetSelectedProcess(ByVal request As RALVAVEL.OpenControl.GetSelectedProcessRequest) As RALVAVEL.OpenControl.GetSelectedProcessResponse
    
    ''' <summary>
    ''' Task-based GetSelectedProcess, paired by the Async suffix.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/GetSelectedProcess", ReplyAction:="*")>  _
    Function GetSelectedProcessAsync(ByVal request As RALVAVEL.OpenControl.GetSelectedProcessRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetSelectedProcessResponse)
    
    ''' <summary>
    ''' Synchronous SelectProcAxis; request.SelectProcAxis is the only body element.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/SelectProcAxis", ReplyAction:="*")>  _
    Function SelectProcAxis(ByVal request As RALVAVEL.OpenControl.SelectProcAxisRequest) As RALVAVEL.OpenControl.SelectProcAxisResponse
    
    ''' <summary>
    ''' Non-blocking SelectProcAxis returning a Task of its response.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/SelectProcAxis", ReplyAction:="*")>  _
    Function SelectProcAxisAsync(ByVal request As RALVAVEL.OpenControl.SelectProcAxisRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SelectProcAxisResponse)
    
    ''' <summary>
    ''' Blocking SelectPartProgram; it returns once SelectPartProgramR has been read.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/SelectPartProgram", ReplyAction:="*")>  _
    Function SelectPartProgram(ByVal request As RALVAVEL.OpenControl.SelectPartProgramRequest) As RALVAVEL.OpenControl.SelectPartProgramResponse
    
    ''' <summary>
    ''' Async SelectPartProgram; the wire exchange is unchanged.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/SelectPartProgram", ReplyAction:="*")>  _
    Function SelectPartProgramAsync(ByVal request As RALVAVEL.OpenControl.SelectPartProgramRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SelectPartProgramResponse)
    
    ''' <summary>
    ''' Synchronous SelectPartProgramFromDrive; a SOAP fault is raised as an exception here.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/SelectPartProgramFromDrive", ReplyAction:="*")>  _
    Function SelectPartProgramFromDrive(ByVal request As RALVAVEL.OpenControl.SelectPartProgramFromDriveRequest) As RALVAVEL.OpenControl.SelectPartProgramFromDriveResponse
    
    ''' <summary>
    ''' Awaitable SelectPartProgramFromDrive, joined to it by the Async suffix.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/SelectPartProgramFromDrive", ReplyAction:="*")>  _
    Function SelectPartProgramFromDriveAsync(ByVal request As RALVAVEL.OpenControl.SelectPartProgramFromDriveRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SelectPartProgramFromDriveResponse)
    
    ''' <summary>
    ''' Blocking GetActivePartProgram; the reply lands in
    ''' GetActivePartProgramResponse.GetActivePartProgramR.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/GetActivePartProgram", ReplyAction:="*")>  _
    Function GetActivePartProgram(ByVal request As RALVAVEL.OpenControl.GetActivePartProgramRequest) As RALVAVEL.OpenControl.GetActivePartProgramResponse
    
    ''' <summary>
    ''' Task form of GetActivePartProgram; await it to keep the thread free.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/GetActivePartProgram", ReplyAction:="*")>  _
    Function GetActivePartProgramAsync(ByVal request As RALVAVEL.OpenControl.GetActivePartProgramRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetActivePartProgramResponse)
    
    ''' <summary>
    ''' Synchronous GetPartProgramLines; WCF writes the GetPartProgramLines field as the body.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/GetPartProgramLines", ReplyAction:="*")>  _
    Function GetPartProgramLines(ByVal request As RALVAVEL.OpenControl.GetPartProgramLinesRequest) As RALVAVEL.OpenControl.GetPartProgramLinesResponse
    
    ''' <summary>
    ''' Async GetPartProgramLines; the Task carries the response or the fault.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/GetPartProgramLines", ReplyAction:="*")>  _
    Function GetPartProgramLinesAsync(ByVal request As RALVAVEL.OpenControl.GetPartProgramLinesRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetPartProgramLinesResponse)
    
    ''' <summary>
    ''' Blocking GetAxOriginNum; ReplyAction "*" puts no fixed Action on the reply.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/GetAxOriginNum", ReplyAction:="*")>  _
    Function GetAxOriginNum(ByVal request As RALVAVEL.OpenControl.GetAxOriginNumRequest) As RALVAVEL.OpenControl.GetAxOriginNumResponse
    
    ''' <summary>
    ''' Non-blocking GetAxOriginNum, paired by the Async suffix.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/GetAxOriginNum", ReplyAction:="*")>  _
    Function GetAxOriginNumAsync(ByVal request As RALVAVEL.OpenControl.GetAxOriginNumRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetAxOriginNumResponse)
    
    ''' <summary>
    ''' Synchronous GetAxesPosition; the answer is read into GetAxesPositionR.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/GetAxesPosition", ReplyAction:="*")>  _
    Function GetAxesPosition(ByVal request As RALVAVEL.OpenControl.GetAxesPositionRequest) As RALVAVEL.OpenControl.GetAxesPositionResponse
    
    ''' <summary>
    ''' Awaitable GetAxesPosition with the same request and reply types.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/GetAxesPosition", ReplyAction:="*")>  _
    Function GetAxesPositionAsync(ByVal request As RALVAVEL.OpenControl.GetAxesPositionRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetAxesPositionResponse)
    
    ''' <summary>
    ''' Blocking GetNcInfo1; the single body part is request.GetNcInfo1.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/GetNcInfo1", ReplyAction:="*")>  _
    Function GetNcInfo1(ByVal request As RALVAVEL.OpenControl.GetNcInfo1Request) As RALVAVEL.OpenControl.GetNcInfo1Response
    
    ''' <summary>
    ''' Task-based GetNcInfo1; transport errors surface when the Task is awaited.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/GetNcInfo1", ReplyAction:="*")>  _
    Function GetNcInfo1Async(ByVal request As RALVAVEL.OpenControl.GetNcInfo1Request) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetNcInfo1Response)
    
    ''' <summary>
    ''' Synchronous GetNcInfo2; it returns after GetNcInfo2Response has been read.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/GetNcInfo2", ReplyAction:="*")>  _
    Function GetNcInfo2(ByVal request As RALVAVEL.OpenControl.GetNcInfo2Request) As RALVAVEL.OpenControl.GetNcInfo2Response
    
    ''' <summary>
    ''' Async GetNcInfo2, joined to the blocking call by the Async suffix.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/GetNcInfo2", ReplyAction:="*")>  _
    Function GetNcInfo2Async(ByVal request As RALVAVEL.OpenControl.GetNcInfo2Request) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetNcInfo2Response)
    
    ''' <summary>
    ''' Blocking GetToolNames; a fault becomes an exception on this call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/GetToolNames", ReplyAction:="*")>  _
    Function GetToolNames(ByVal request As RALVAVEL.OpenControl.GetToolNamesRequest) As RALVAVEL.OpenControl.GetToolNamesResponse
    
    ''' <summary>
    ''' Non-blocking GetToolNames returning a Task of GetToolNamesResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/GetToolNames", ReplyAction:="*")>  _
    Function GetToolNamesAsync(ByVal request As RALVAVEL.OpenControl.GetToolNamesRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetToolNamesResponse)
    
    ''' <summary>
    ''' Synchronous GetProcessStatus; the reply body lands in GetProcessStatusR.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/GetProcessStatus", ReplyAction:="*")>  _
    Function GetProcessStatus(ByVal request As RALVAVEL.OpenControl.GetProcessStatusRequest) As RALVAVEL.OpenControl.GetProcessStatusResponse
    
    ''' <summary>
    ''' Awaitable GetProcessStatus; the exchange is identical.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/GetProcessStatus", ReplyAction:="*")>  _
    Function GetProcessStatusAsync(ByVal request As RALVAVEL.OpenControl.GetProcessStatusRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetProcessStatusResponse)
    
    ''' <summary>
    ''' Blocking GetBlkNum; WCF writes request.GetBlkNum as the whole body.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/GetBlkNum", ReplyAction:="*")>  _
    Function GetBlkNum(ByVal request As RALVAVEL.OpenControl.GetBlkNumRequest) As RALVAVEL.OpenControl.GetBlkNumResponse
    
    ''' <summary>
    ''' Task form of GetBlkNum, paired by the Async suffix.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/GetBlkNum", ReplyAction:="*")>  _
    Function GetBlkNumAsync(ByVal request As RALVAVEL.OpenControl.GetBlkNumRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetBlkNumResponse)
    
    ''' <summary>
    ''' Synchronous ReadErrMsg; the answer is in ReadErrMsgResponse.ReadErrMsgR.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/ReadErrMsg", ReplyAction:="*")>  _
    Function ReadErrMsg(ByVal request As RALVAVEL.OpenControl.ReadErrMsgRequest) As RALVAVEL.OpenControl.ReadErrMsgResponse
    
    ''' <summary>
    ''' Async ReadErrMsg; await it instead of blocking.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/ReadErrMsg", ReplyAction:="*")>  _
    Function ReadErrMsgAsync(ByVal request As RALVAVEL.OpenControl.ReadErrMsgRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.ReadErrMsgResponse)
    
    ''' <summary>
    ''' Blocking ReadPartProgramMsg with a single-part body in urn:OPENcontrol.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/ReadPartProgramMsg", ReplyAction:="*")>  _
    Function ReadPartProgramMsg(ByVal request As RALVAVEL.OpenControl.ReadPartProgramMsgRequest) As RALVAVEL.OpenControl.ReadPartProgramMsgResponse
    
    ''' <summary>
    ''' Non-blocking ReadPartProgramMsg; its faults come through the Task.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/ReadPartProgramMsg", ReplyAction:="*")>  _
    Function ReadPartProgramMsgAsync(ByVal request As RALVAVEL.OpenControl.ReadPartProgramMsgRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.ReadPartProgramMsgResponse)
    
    ''' <summary>
    ''' Synchronous GetGCode; it returns once GetGCodeR has been read.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/GetGCode", ReplyAction:="*")>  _
    Function GetGCode(ByVal request As RALVAVEL.OpenControl.GetGCodeRequest) As RALVAVEL.OpenControl.GetGCodeResponse
    
    ''' <summary>
    ''' Awaitable GetGCode, joined to it by the Async suffix.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/GetGCode", ReplyAction:="*")>  _
    Function GetGCodeAsync(ByVal request As RALVAVEL.OpenControl.GetGCodeRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetGCodeResponse)
    
    ''' <summary>
    ''' Blocking GetMCode; a SOAP fault is raised as an exception here.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/GetMCode", ReplyAction:="*")>  _
    Function GetMCode(ByVal request As RALVAVEL.OpenControl.GetMCodeRequest) As RALVAVEL.OpenControl.GetMCodeResponse
    
    ''' <summary>
    ''' Task-based GetMCode with the same message types.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/GetMCode", ReplyAction:="*")>  _
    Function GetMCodeAsync(ByVal request As RALVAVEL.OpenControl.GetMCodeRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetMCodeResponse)
    
    ''' <summary>
    ''' Synchronous SkipPProgBlock; request.SkipPProgBlock is the only body element.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/SkipPProgBlock", ReplyAction:="*")>  _
    Function SkipPProgBlock(ByVal request As RALVAVEL.OpenControl.SkipPProgBlockRequest) As RALVAVEL.OpenControl.SkipPProgBlockResponse
    
    ''' <summary>
    ''' Async SkipPProgBlock returning a Task of its response.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/SkipPProgBlock", ReplyAction:="*")>  _
    Function SkipPProgBlockAsync(ByVal request As RALVAVEL.OpenControl.SkipPProgBlockRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SkipPProgBlockResponse)
    
    ''' <summary>
    ''' Blocking Ese; the reply lands in EseResponse.EseR.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/Ese", ReplyAction:="*")>  _
    Function Ese(ByVal request As RALVAVEL.OpenControl.EseRequest) As RALVAVEL.OpenControl.EseResponse
    
    ''' <summary>
    ''' Non-blocking Ese, paired by the Async suffix.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/Ese", ReplyAction:="*")>  _
    Function EseAsync(ByVal request As RALVAVEL.OpenControl.EseRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.EseResponse)
    
    ''' <summary>
    ''' Synchronous EseEx; its request and reply types are separate from those of Ese.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/EseEx", ReplyAction:="*")>  _
    Function EseEx(ByVal request As RALVAVEL.OpenControl.EseExRequest) As RALVAVEL.OpenControl.EseExResponse
    
    ''' <summary>
    ''' Awaitable EseEx; failures surface when the Task is awaited.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/EseEx", ReplyAction:="*")>  _
    Function EseExAsync(ByVal request As RALVAVEL.OpenControl.EseExRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.EseExResponse)
    
    ''' <summary>
    ''' Blocking Exe; ReplyAction "*" accepts the reply whatever Action it carries.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/Exe", ReplyAction:="*")>  _
    Function Exe(ByVal request As RALVAVEL.OpenControl.ExeRequest) As RALVAVEL.OpenControl.ExeResponse
    
    ''' <summary>
    ''' Task form of Exe; await it to keep the thread free.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/Exe", ReplyAction:="*")>  _
    Function ExeAsync(ByVal request As RALVAVEL.OpenControl.ExeRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.ExeResponse)
    
    ''' <summary>
    ''' Synchronous AxesRef; WCF writes the AxesRef field as the whole body.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/AxesRef", ReplyAction:="*")>  _
    Function AxesRef(ByVal request As RALVAVEL.OpenControl.AxesRefRequest) As RALVAVEL.OpenControl.AxesRefResponse
    
    ''' <summary>
    ''' Async AxesRef, joined to the blocking call by the Async suffix.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/AxesRef", ReplyAction:="*")>  _
    Function AxesRefAsync(ByVal request As RALVAVEL.OpenControl.AxesRefRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.AxesRefResponse)
    
    ''' <summary>
    ''' Blocking DncInit; it returns after DncInitR has been read.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/DncInit", ReplyAction:="*")>  _
    Function DncInit(ByVal request As RALVAVEL.OpenControl.DncInitRequest) As RALVAVEL.OpenControl.DncInitResponse
    
    ''' <summary>
    ''' Non-blocking DncInit returning a Task of DncInitResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/DncInit", ReplyAction:="*")>  _
    Function DncInitAsync(ByVal request As RALVAVEL.OpenControl.DncInitRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.DncInitResponse)
    
    ''' <summary>
    ''' Synchronous DncData; a fault comes back as an exception on this call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/DncData", ReplyAction:="*")>  _
    Function DncData(ByVal request As RALVAVEL.OpenControl.DncDataRequest) As RALVAVEL.OpenControl.DncDataResponse
    
    ''' <summary>
    ''' Awaitable DncData; the wire exchange is unchanged.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/DncData", ReplyAction:="*")>  _
    Function DncDataAsync(ByVal request As RALVAVEL.OpenControl.DncDataRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.DncDataResponse)
    
    ''' <summary>
    ''' Blocking DncEof; the single body part is request.DncEof.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/DncEof", ReplyAction:="*")>  _
    Function DncEof(ByVal request As RALVAVEL.OpenControl.DncEofRequest) As RALVAVEL.OpenControl.DncEofResponse
    
    ''' <summary>
    ''' Task-based DncEof, paired by the Async suffix.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/DncEof", ReplyAction:="*")>  _
    Function DncEofAsync(ByVal request As RALVAVEL.OpenControl.DncEofRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.DncEofResponse)
    
    ''' <summary>
    ''' Synchronous DncStop; the reply is read into DncStopR.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/DncStop", ReplyAction:="*")>  _
    Function DncStop(ByVal request As RALVAVEL.OpenControl.DncStopRequest) As RALVAVEL.OpenControl.DncStopResponse
    
    ''' <summary>
    ''' Async DncStop; the Task completes with the response or faults.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/DncStop", ReplyAction:="*")>  _
    Function DncStopAsync(ByVal request As RALVAVEL.OpenControl.DncStopRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.DncStopResponse)
    
    ''' <summary>
    ''' Blocking GetAxesInfo3 with its body in urn:OPENcontrol.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/GetAxesInfo3", ReplyAction:="*")>  _
    Function GetAxesInfo3(ByVal request As RALVAVEL.OpenControl.GetAxesInfo3Request) As RALVAVEL.OpenControl.GetAxesInfo3Response
    
    ''' <summary>
    ''' Non-blocking GetAxesInfo3; await it instead of blocking.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/GetAxesInfo3", ReplyAction:="*")>  _
    Function GetAxesInfo3Async(ByVal request As RALVAVEL.OpenControl.GetAxesInfo3Request) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetAxesInfo3Response)
    
    ''' <summary>
    ''' Synchronous GetCodeNumber; the answer arrives as GetCodeNumberR.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/GetCodeNumber", ReplyAction:="*")>  _
    Function GetCodeNumber(ByVal request As RALVAVEL.OpenControl.GetCodeNumberRequest) As RALVAVEL.OpenControl.GetCodeNumberResponse
    
    ''' <summary>
    ''' Awaitable GetCodeNumber, joined to it by the Async suffix.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/GetCodeNumber", ReplyAction:="*")>  _
    Function GetCodeNumberAsync(ByVal request As RALVAVEL.OpenControl.GetCodeNumberRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetCodeNumberResponse)
    
    ''' <summary>
    ''' Blocking GetOptions; a SOAP fault is raised as an exception here.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/GetOptions", ReplyAction:="*")>  _
    Function GetOptions(ByVal request As RALVAVEL.OpenControl.GetOptionsRequest) As RALVAVEL.OpenControl.GetOptionsResponse
    
    ''' <summary>
    ''' Task form of GetOptions with the same request and reply types.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/GetOptions", ReplyAction:="*")>  _
    Function GetOptionsAsync(ByVal request As RALVAVEL.OpenControl.GetOptionsRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetOptionsResponse)
    
    ''' <summary>
    ''' Synchronous GetDateTime; request.GetDateTime is the only body element.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/GetDateTime", ReplyAction:="*")>  _
    Function GetDateTime(ByVal request As RALVAVEL.OpenControl.GetDateTimeRequest) As RALVAVEL.OpenControl.GetDateTimeResponse
    
    ''' <summary>
    ''' Async GetDateTime returning a Task of its response.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/GetDateTime", ReplyAction:="*")>  _
    Function GetDateTimeAsync(ByVal request As RALVAVEL.OpenControl.GetDateTimeRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetDateTimeResponse)
    
    ''' <summary>
    ''' Blocking SetDateTime; it returns once SetDateTimeR has been read.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/SetDateTime", ReplyAction:="*")>  _
    Function SetDateTime(ByVal request As RALVAVEL.OpenControl.SetDateTimeRequest) As RALVAVEL.OpenControl.SetDateTimeResponse
    
    ''' <summary>
    ''' Non-blocking SetDateTime, paired by the Async suffix.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/SetDateTime", ReplyAction:="*")>  _
    Function SetDateTimeAsync(ByVal request As RALVAVEL.OpenControl.SetDateTimeRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SetDateTimeResponse)
    
    ''' <summary>
    ''' Synchronous GetSerialNumber; the reply lands in GetSerialNumberResponse.GetSerialNumberR.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/GetSerialNumber", ReplyAction:="*")>  _
    Function GetSerialNumber(ByVal request As RALVAVEL.OpenControl.GetSerialNumberRequest) As RALVAVEL.OpenControl.GetSerialNumberResponse
    
    ''' <summary>
    ''' Awaitable GetSerialNumber; its failures surface through the Task.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/GetSerialNumber", ReplyAction:="*")>  _
    Function GetSerialNumberAsync(ByVal request As RALVAVEL.OpenControl.GetSerialNumberRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetSerialNumberResponse)
    
    ''' <summary>
    ''' Blocking upload: PathName, Data and Size go out in one PutFile element, and the reply holds
    ''' only retval, ErrClass and ErrNum.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/PutFile", ReplyAction:="*")>  _
    Function PutFile(ByVal request As RALVAVEL.OpenControl.PutFileRequest) As RALVAVEL.OpenControl.PutFileResponse
    
    ''' <summary>
    ''' Task-based PutFile; the whole Data string is still sent in a single message.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/PutFile", ReplyAction:="*")>  _
    Function PutFileAsync(ByVal request As RALVAVEL.OpenControl.PutFileRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.PutFileResponse)
    
    ''' <summary>
    ''' Synchronous GetFile; its request and reply types are separate from those of PutFile.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/GetFile", ReplyAction:="*")>  _
    Function GetFile(ByVal request As RALVAVEL.OpenControl.GetFileRequest) As RALVAVEL.OpenControl.GetFileResponse
    
    ''' <summary>
    ''' Async GetFile, joined to the blocking call by the Async suffix.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/GetFile", ReplyAction:="*")>  _
    Function GetFileAsync(ByVal request As RALVAVEL.OpenControl.GetFileRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetFileResponse)
    
    ''' <summary>
    ''' Blocking PutBinaryFile; WCF writes request.PutBinaryFile as the body.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/PutBinaryFile", ReplyAction:="*")>  _
    Function PutBinaryFile(ByVal request As RALVAVEL.OpenControl.PutBinaryFileRequest) As RALVAVEL.OpenControl.PutBinaryFileResponse
    
    ''' <summary>
    ''' Non-blocking PutBinaryFile returning a Task of its response.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/PutBinaryFile", ReplyAction:="*")>  _
    Function PutBinaryFileAsync(ByVal request As RALVAVEL.OpenControl.PutBinaryFileRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.PutBinaryFileResponse)
    
    ''' <summary>
    ''' Synchronous GetBinaryFile; the answer is read into GetBinaryFileR.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/GetBinaryFile", ReplyAction:="*")>  _
    Function GetBinaryFile(ByVal request As RALVAVEL.OpenControl.GetBinaryFileRequest) As RALVAVEL.OpenControl.GetBinaryFileResponse
    
    ''' <summary>
    ''' Awaitable GetBinaryFile; the exchange is identical.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/GetBinaryFile", ReplyAction:="*")>  _
    Function GetBinaryFileAsync(ByVal request As RALVAVEL.OpenControl.GetBinaryFileRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetBinaryFileResponse)
    
    ''' <summary>
    ''' Blocking LogFSSetSecurityLevel; ReplyAction "*" places no fixed Action on the reply.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/LogFSSetSecurityLevel", ReplyAction:="*")>  _
    Function LogFSSetSecurityLevel(ByVal request As RALVAVEL.OpenControl.LogFSSetSecurityLevelRequest) As RALVAVEL.OpenControl.LogFSSetSecurityLevelResponse
    
    ''' <summary>
    ''' Task form of LogFSSetSecurityLevel, paired by the Async suffix.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/LogFSSetSecurityLevel", ReplyAction:="*")>  _
    Function LogFSSetSecurityLevelAsync(ByVal request As RALVAVEL.OpenControl.LogFSSetSecurityLevelRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSSetSecurityLevelResponse)
    
    ''' <summary>
    ''' Synchronous LogFSGetSecurityLevel; a fault becomes an exception on this call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/LogFSGetSecurityLevel", ReplyAction:="*")>  _
    Function LogFSGetSecurityLevel(ByVal request As RALVAVEL.OpenControl.LogFSGetSecurityLevelRequest) As RALVAVEL.OpenControl.LogFSGetSecurityLevelResponse
    
    ''' <summary>
    ''' Async LogFSGetSecurityLevel; await it instead of blocking.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/LogFSGetSecurityLevel", ReplyAction:="*")>  _
    Function LogFSGetSecurityLevelAsync(ByVal request As RALVAVEL.OpenControl.LogFSGetSecurityLevelRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSGetSecurityLevelResponse)
    
    ''' <summary>
    ''' Blocking LogFSLongFileNames; the single body part is request.LogFSLongFileNames.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/LogFSLongFileNames", ReplyAction:="*")>  _
    Function LogFSLongFileNames(ByVal request As RALVAVEL.OpenControl.LogFSLongFileNamesRequest) As RALVAVEL.OpenControl.LogFSLongFileNamesResponse
    
    ''' <summary>
    ''' Non-blocking LogFSLongFileNames, joined to it by the Async suffix.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/LogFSLongFileNames", ReplyAction:="*")>  _
    Function LogFSLongFileNamesAsync(ByVal request As RALVAVEL.OpenControl.LogFSLongFileNamesRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSLongFileNamesResponse)
    
    ''' <summary>
    ''' Synchronous LogFSGetNumDrive; it returns after LogFSGetNumDriveR has been read.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/LogFSGetNumDrive", ReplyAction:="*")>  _
    Function LogFSGetNumDrive(ByVal request As RALVAVEL.OpenControl.LogFSGetNumDriveRequest) As RALVAVEL.OpenControl.LogFSGetNumDriveResponse
    
    ''' <summary>
    ''' Awaitable LogFSGetNumDrive with the same message types.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/LogFSGetNumDrive", ReplyAction:="*")>  _
    Function LogFSGetNumDriveAsync(ByVal request As RALVAVEL.OpenControl.LogFSGetNumDriveRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSGetNumDriveResponse)
    
    ''' <summary>
    ''' Blocking LogFSGetDriveList; the reply lands in LogFSGetDriveListR.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/LogFSGetDriveList", ReplyAction:="*")>  _
    Function LogFSGetDriveList(ByVal request As RALVAVEL.OpenControl.LogFSGetDriveListRequest) As RALVAVEL.OpenControl.LogFSGetDriveListResponse
    
    ''' <summary>
    ''' Task-based LogFSGetDriveList; faults come through the Task.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/LogFSGetDriveList", ReplyAction:="*")>  _
    Function LogFSGetDriveListAsync(ByVal request As RALVAVEL.OpenControl.LogFSGetDriveListRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSGetDriveListResponse)
    
    ''' <summary>
    ''' Synchronous LogFSGetHiddenDriveList; its request and reply types are separate from those of
    ''' LogFSGetDriveList.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/LogFSGetHiddenDriveList", ReplyAction:="*")>  _
    Function LogFSGetHiddenDriveList(ByVal request As RALVAVEL.OpenControl.LogFSGetHiddenDriveListRequest) As RALVAVEL.OpenControl.LogFSGetHiddenDriveListResponse
    
    ''' <summary>
    ''' Async LogFSGetHiddenDriveList, paired by the Async suffix.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/LogFSGetHiddenDriveList", ReplyAction:="*")>  _
    Function LogFSGetHiddenDriveListAsync(ByVal request As RALVAVEL.OpenControl.LogFSGetHiddenDriveListRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSGetHiddenDriveListResponse)
    
    ''' <summary>
    ''' Blocking LogFSGetDrivePath; WCF writes the LogFSGetDrivePath field as the whole body.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/LogFSGetDrivePath", ReplyAction:="*")>  _
    Function LogFSGetDrivePath(ByVal request As RALVAVEL.OpenControl.LogFSGetDrivePathRequest) As RALVAVEL.OpenControl.LogFSGetDrivePathResponse
    
    ''' <summary>
    ''' Non-blocking LogFSGetDrivePath returning a Task of its response.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/LogFSGetDrivePath", ReplyAction:="*")>  _
    Function LogFSGetDrivePathAsync(ByVal request As RALVAVEL.OpenControl.LogFSGetDrivePathRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSGetDrivePathResponse)
    
    ''' <summary>
    ''' Synchronous LogFSAddDrive; a SOAP fault is raised as an exception here.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/LogFSAddDrive", ReplyAction:="*")>  _
    Function LogFSAddDrive(ByVal request As RALVAVEL.OpenControl.LogFSAddDriveRequest) As RALVAVEL.OpenControl.LogFSAddDriveResponse
    
    ''' <summary>
    ''' Awaitable LogFSAddDrive; the wire exchange is unchanged.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/LogFSAddDrive", ReplyAction:="*")>  _
    Function LogFSAddDriveAsync(ByVal request As RALVAVEL.OpenControl.LogFSAddDriveRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSAddDriveResponse)
    
    ''' <summary>
    ''' Blocking LogFSRemoveDrive; the answer arrives as LogFSRemoveDriveR.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/LogFSRemoveDrive", ReplyAction:="*")>  _
    Function LogFSRemoveDrive(ByVal request As RALVAVEL.OpenControl.LogFSRemoveDriveRequest) As RALVAVEL.OpenControl.LogFSRemoveDriveResponse
    
    ''' <summary>
    ''' Task form of LogFSRemoveDrive, joined to it by the Async suffix.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/LogFSRemoveDrive", ReplyAction:="*")>  _
    Function LogFSRemoveDriveAsync(ByVal request As RALVAVEL.OpenControl.LogFSRemoveDriveRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSRemoveDriveResponse)
    
    ''' <summary>
    ''' Synchronous LogFSReloadDriveList with a single-part body in urn:OPENcontrol.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/LogFSReloadDriveList", ReplyAction:="*")>  _
    Function LogFSReloadDriveList(ByVal request As RALVAVEL.OpenControl.LogFSReloadDriveListRequest) As RALVAVEL.OpenControl.LogFSReloadDriveListResponse
    
    ''' <summary>
    ''' Async LogFSReloadDriveList; await it to keep the thread free.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/LogFSReloadDriveList", ReplyAction:="*")>  _
    Function LogFSReloadDriveListAsync(ByVal request As RALVAVEL.OpenControl.LogFSReloadDriveListRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSReloadDriveListResponse)
    
    ''' <summary>
    ''' Blocking LogFSCreateDir; it returns once LogFSCreateDirR has been read.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/LogFSCreateDir", ReplyAction:="*")>  _
    Function LogFSCreateDir(ByVal request As RALVAVEL.OpenControl.LogFSCreateDirRequest) As RALVAVEL.OpenControl.LogFSCreateDirResponse
    
    ''' <summary>
    ''' Non-blocking LogFSCreateDir, paired by the Async suffix.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/LogFSCreateDir", ReplyAction:="*")>  _
    Function LogFSCreateDirAsync(ByVal request As RALVAVEL.OpenControl.LogFSCreateDirRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSCreateDirResponse)
    
    ''' <summary>
    ''' Synchronous LogFSCreateFile; request.LogFSCreateFile is the only body element.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/LogFSCreateFile", ReplyAction:="*")>  _
    Function LogFSCreateFile(ByVal request As RALVAVEL.OpenControl.LogFSCreateFileRequest) As RALVAVEL.OpenControl.LogFSCreateFileResponse
    
    ''' <summary>
    ''' Awaitable LogFSCreateFile; failures surface when the Task is awaited.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/LogFSCreateFile", ReplyAction:="*")>  _
    Function LogFSCreateFileAsync(ByVal request As RALVAVEL.OpenControl.LogFSCreateFileRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSCreateFileResponse)
    
    ''' <summary>
    ''' Blocking LogFSGetFileSize; the reply lands in LogFSGetFileSizeResponse.LogFSGetFileSizeR.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/LogFSGetFileSize", ReplyAction:="*")>  _
    Function LogFSGetFileSize(ByVal request As RALVAVEL.OpenControl.LogFSGetFileSizeRequest) As RALVAVEL.OpenControl.LogFSGetFileSizeResponse
    
    ''' <summary>
    ''' Task-based LogFSGetFileSize with the same request and reply types.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/LogFSGetFileSize", ReplyAction:="*")>  _
    Function LogFSGetFileSizeAsync(ByVal request As RALVAVEL.OpenControl.LogFSGetFileSizeRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSGetFileSizeResponse)
    
    ''' <summary>
    ''' Synchronous LogFSGetFileAttrib; a fault comes back as an exception on this call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/LogFSGetFileAttrib", ReplyAction:="*")>  _
    Function LogFSGetFileAttrib(ByVal request As RALVAVEL.OpenControl.LogFSGetFileAttribRequest) As RALVAVEL.OpenControl.LogFSGetFileAttribResponse
    
    ''' <summary>
    ''' Async LogFSGetFileAttrib, joined to the blocking call by the Async suffix.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/LogFSGetFileAttrib", ReplyAction:="*")>  _
    Function LogFSGetFileAttribAsync(ByVal request As RALVAVEL.OpenControl.LogFSGetFileAttribRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSGetFileAttribResponse)
    
    ''' <summary>
    ''' Blocking LogFSSetFileAttrib; ReplyAction "*" accepts the reply whatever Action it carries.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/LogFSSetFileAttrib", ReplyAction:="*")>  _
    Function LogFSSetFileAttrib(ByVal request As RALVAVEL.OpenControl.LogFSSetFileAttribRequest) As RALVAVEL.OpenControl.LogFSSetFileAttribResponse
    
    ''' <summary>
    ''' Non-blocking LogFSSetFileAttrib returning a Task of its response.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/LogFSSetFileAttrib", ReplyAction:="*")>  _
    Function LogFSSetFileAttribAsync(ByVal request As RALVAVEL.OpenControl.LogFSSetFileAttribRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSSetFileAttribResponse)
    
    ''' <summary>
    ''' Synchronous LogFSChangeFileAttrib; its request and reply types are separate from those of
    ''' LogFSSetFileAttrib.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/LogFSChangeFileAttrib", ReplyAction:="*")>  _
    Function LogFSChangeFileAttrib(ByVal request As RALVAVEL.OpenControl.LogFSChangeFileAttribRequest) As RALVAVEL.OpenControl.LogFSChangeFileAttribResponse
    
    ''' <summary>
    ''' Awaitable LogFSChangeFileAttrib, paired by the Async suffix.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/LogFSChangeFileAttrib", ReplyAction:="*")>  _
    Function LogFSChangeFileAttribAsync(ByVal request As RALVAVEL.OpenControl.LogFSChangeFileAttribRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSChangeFileAttribResponse)
    
    ''' <summary>
    ''' Blocking LogFSFindFirst; the answer is read into LogFSFindFirstR.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/LogFSFindFirst", ReplyAction:="*")>  _
    Function LogFSFindFirst(ByVal request As RALVAVEL.OpenControl.LogFSFindFirstRequest) As RALVAVEL.OpenControl.LogFSFindFirstResponse
    
    ''' <summary>
    ''' Task form of LogFSFindFirst; await it instead of blocking.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/LogFSFindFirst", ReplyAction:="*")>  _
    Function LogFSFindFirstAsync(ByVal request As RALVAVEL.OpenControl.LogFSFindFirstRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSFindFirstResponse)
    
    ''' <summary>
    ''' Synchronous LogFSFindNext; WCF writes request.LogFSFindNext as the body.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/LogFSFindNext", ReplyAction:="*")>  _
    Function LogFSFindNext(ByVal request As RALVAVEL.OpenControl.LogFSFindNextRequest) As RALVAVEL.OpenControl.LogFSFindNextResponse
    
    ''' <summary>
    ''' Async LogFSFindNext; the Task carries the response or the fault.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/LogFSFindNext", ReplyAction:="*")>  _
    Function LogFSFindNextAsync(ByVal request As RALVAVEL.OpenControl.LogFSFindNextRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSFindNextResponse)
    
    ''' <summary>
    ''' Blocking LogFSFindClose; it returns after LogFSFindCloseR has been read.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/LogFSFindClose", ReplyAction:="*")>  _
    Function LogFSFindClose(ByVal request As RALVAVEL.OpenControl.LogFSFindCloseRequest) As RALVAVEL.OpenControl.LogFSFindCloseResponse
    
    ''' <summary>
    ''' Non-blocking LogFSFindClose, joined to it by the Async suffix.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/LogFSFindClose", ReplyAction:="*")>  _
    Function LogFSFindCloseAsync(ByVal request As RALVAVEL.OpenControl.LogFSFindCloseRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSFindCloseResponse)
    
    ''' <summary>
    ''' Synchronous LogFSRemoveFile; a SOAP fault is raised as an exception here.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/LogFSRemoveFile", ReplyAction:="*")>  _
    Function LogFSRemoveFile(ByVal request As RALVAVEL.OpenControl.LogFSRemoveFileRequest) As RALVAVEL.OpenControl.LogFSRemoveFileResponse
    
    ''' <summary>
    ''' Awaitable LogFSRemoveFile; the exchange is identical.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/LogFSRemoveFile", ReplyAction:="*")>  _
    Function LogFSRemoveFileAsync(ByVal request As RALVAVEL.OpenControl.LogFSRemoveFileRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSRemoveFileResponse)
    
    ''' <summary>
    ''' Blocking LogFSRemoveDir; the single body part is request.LogFSRemoveDir.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/LogFSRemoveDir", ReplyAction:="*")>  _
    Function LogFSRemoveDir(ByVal request As RALVAVEL.OpenControl.LogFSRemoveDirRequest) As RALVAVEL.OpenControl.LogFSRemoveDirResponse
    
    ''' <summary>
    ''' Task-based LogFSRemoveDir, paired by the Async suffix.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/LogFSRemoveDir", ReplyAction:="*")>  _
    Function LogFSRemoveDirAsync(ByVal request As RALVAVEL.OpenControl.LogFSRemoveDirRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSRemoveDirResponse)
    
    ''' <summary>
    ''' Synchronous LogFSRename; the reply lands in LogFSRenameR.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/LogFSRename", ReplyAction:="*")>  _
    Function LogFSRename(ByVal request As RALVAVEL.OpenControl.LogFSRenameRequest) As RALVAVEL.OpenControl.LogFSRenameResponse
    
    ''' <summary>
    ''' Async LogFSRename; its failures come through the Task.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/LogFSRename", ReplyAction:="*")>  _
    Function LogFSRenameAsync(ByVal request As RALVAVEL.OpenControl.LogFSRenameRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSRenameResponse)
    
    ''' <summary>
    ''' Blocking LogFSCopyFile with its body in urn:OPENcontrol.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/LogFSCopyFile", ReplyAction:="*")>  _
    Function LogFSCopyFile(ByVal request As RALVAVEL.OpenControl.LogFSCopyFileRequest) As RALVAVEL.OpenControl.LogFSCopyFileResponse
    
    ''' <summary>
    ''' Non-blocking LogFSCopyFile returning a Task of LogFSCopyFileResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/LogFSCopyFile", ReplyAction:="*")>  _
    Function LogFSCopyFileAsync(ByVal request As RALVAVEL.OpenControl.LogFSCopyFileRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSCopyFileResponse)
    
    ''' <summary>
    ''' Synchronous LogFSGetInfo; the answer arrives as LogFSGetInfoR.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/LogFSGetInfo", ReplyAction:="*")>  _
    Function LogFSGetInfo(ByVal request As RALVAVEL.OpenControl.LogFSGetInfoRequest) As RALVAVEL.OpenControl.LogFSGetInfoResponse
    
    ''' <summary>
    ''' Awaitable LogFSGetInfo, joined to it by the Async suffix.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/LogFSGetInfo", ReplyAction:="*")>  _
    Function LogFSGetInfoAsync(ByVal request As RALVAVEL.OpenControl.LogFSGetInfoRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSGetInfoResponse)
    
    ''' <summary>
    ''' Blocking GetAvailableCustomEvents; a fault becomes an exception on this call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/GetAvailableCustomEvents", ReplyAction:="*")>  _
    Function GetAvailableCustomEvents(ByVal request As RALVAVEL.OpenControl.GetAvailableCustomEventsRequest) As RALVAVEL.OpenControl.GetAvailableCustomEventsResponse
    
    ''' <summary>
    ''' Task form of GetAvailableCustomEvents with the same message types.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/GetAvailableCustomEvents", ReplyAction:="*")>  _
    Function GetAvailableCustomEventsAsync(ByVal request As RALVAVEL.OpenControl.GetAvailableCustomEventsRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetAvailableCustomEventsResponse)
    
    ''' <summary>
    ''' Synchronous GetSysTick; request.GetSysTick is the only body element.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/GetSysTick", ReplyAction:="*")>  _
    Function GetSysTick(ByVal request As RALVAVEL.OpenControl.GetSysTickRequest) As RALVAVEL.OpenControl.GetSysTickResponse
    
    ''' <summary>
    ''' Async GetSysTick; await it to keep the thread free.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/GetSysTick", ReplyAction:="*")>  _
    Function GetSysTickAsync(ByVal request As RALVAVEL.OpenControl.GetSysTickRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetSysTickResponse)
    
    ''' <summary>
    ''' Blocking GetProcessConfNum; it returns once GetProcessConfNumR has been read.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/GetProcessConfNum", ReplyAction:="*")>  _
    Function GetProcessConfNum(ByVal request As RALVAVEL.OpenControl.GetProcessConfNumRequest) As RALVAVEL.OpenControl.GetProcessConfNumResponse
    
    ''' <summary>
    ''' Non-blocking GetProcessConfNum, paired by the Async suffix.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/GetProcessConfNum", ReplyAction:="*")>  _
    Function GetProcessConfNumAsync(ByVal request As RALVAVEL.OpenControl.GetProcessConfNumRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetProcessConfNumResponse)
    
    ''' <summary>
    ''' Synchronous MonOpenChannel; ReplyAction "*" places no fixed Action on the reply.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/MonOpenChannel", ReplyAction:="*")>  _
    Function MonOpenChannel(ByVal request As RALVAVEL.OpenControl.MonOpenChannelRequest) As RALVAVEL.OpenControl.MonOpenChannelResponse
    
    ''' <summary>
    ''' Awaitable MonOpenChannel; failures surface when the Task is awaited.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/MonOpenChannel", ReplyAction:="*")>  _
    Function MonOpenChannelAsync(ByVal request As RALVAVEL.OpenControl.MonOpenChannelRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.MonOpenChannelResponse)
    
    ''' <summary>
    ''' Blocking MonCloseChannel; the reply lands in MonCloseChannelResponse.MonCloseChannelR.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/MonCloseChannel", ReplyAction:="*")>  _
    Function MonCloseChannel(ByVal request As RALVAVEL.OpenControl.MonCloseChannelRequest) As RALVAVEL.OpenControl.MonCloseChannelResponse
    
    ''' <summary>
    ''' Task-based MonCloseChannel, joined to the blocking call by the Async suffix.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/MonCloseChannel", ReplyAction:="*")>  _
    Function MonCloseChannelAsync(ByVal request As RALVAVEL.OpenControl.MonCloseChannelRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.MonCloseChannelResponse)
    
    ''' <summary>
    ''' Synchronous MonAddVariable; WCF writes the MonAddVariable field as the whole body.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/MonAddVariable", ReplyAction:="*")>  _
    Function MonAddVariable(ByVal request As RALVAVEL.OpenControl.MonAddVariableRequest) As RALVAVEL.OpenControl.MonAddVariableResponse
    
    ''' <summary>
    ''' Async MonAddVariable returning a Task of its response.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/MonAddVariable", ReplyAction:="*")>  _
    Function MonAddVariableAsync(ByVal request As RALVAVEL.OpenControl.MonAddVariableRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.MonAddVariableResponse)
    
    ''' <summary>
    ''' Blocking MonDeleteVariable; a SOAP fault is raised as an exception here.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/MonDeleteVariable", ReplyAction:="*")>  _
    Function MonDeleteVariable(ByVal request As RALVAVEL.OpenControl.MonDeleteVariableRequest) As RALVAVEL.OpenControl.MonDeleteVariableResponse
    
    ''' <summary>
    ''' Non-blocking MonDeleteVariable; the wire exchange is unchanged.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/MonDeleteVariable", ReplyAction:="*")>  _
    Function MonDeleteVariableAsync(ByVal request As RALVAVEL.OpenControl.MonDeleteVariableRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.MonDeleteVariableResponse)
    
    ''' <summary>
    ''' Synchronous MonStartSampling; the answer is read into MonStartSamplingR.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/MonStartSampling", ReplyAction:="*")>  _
    Function MonStartSampling(ByVal request As RALVAVEL.OpenControl.MonStartSamplingRequest) As RALVAVEL.OpenControl.MonStartSamplingResponse
    
    ''' <summary>
    ''' Awaitable MonStartSampling, paired by the Async suffix.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/MonStartSampling", ReplyAction:="*")>  _
    Function MonStartSamplingAsync(ByVal request As RALVAVEL.OpenControl.MonStartSamplingRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.MonStartSamplingResponse)
    
    ''' <summary>
    ''' Blocking MonStopSampling; the single body part is request.MonStopSampling.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/MonStopSampling", ReplyAction:="*")>  _
    Function MonStopSampling(ByVal request As RALVAVEL.OpenControl.MonStopSamplingRequest) As RALVAVEL.OpenControl.MonStopSamplingResponse
    
    ''' <summary>
    ''' Task form of MonStopSampling; await it instead of blocking.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/MonStopSampling", ReplyAction:="*")>  _
    Function MonStopSamplingAsync(ByVal request As RALVAVEL.OpenControl.MonStopSamplingRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.MonStopSamplingResponse)
    
    ''' <summary>
    ''' Synchronous MonGetVariable; it returns after MonGetVariableR has been read.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/MonGetVariable", ReplyAction:="*")>  _
    Function MonGetVariable(ByVal request As RALVAVEL.OpenControl.MonGetVariableRequest) As RALVAVEL.OpenControl.MonGetVariableResponse
    
    ''' <summary>
    ''' Async MonGetVariable; the Task completes with the response or faults.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/MonGetVariable", ReplyAction:="*")>  _
    Function MonGetVariableAsync(ByVal request As RALVAVEL.OpenControl.MonGetVariableRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.MonGetVariableResponse)
    
    ''' <summary>
    ''' Blocking CheckHistory with a single-part body in urn:OPENcontrol.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/CheckHistory", ReplyAction:="*")>  _
    Function CheckHistory(ByVal request As RALVAVEL.OpenControl.CheckHistoryRequest) As RALVAVEL.OpenControl.CheckHistoryResponse
    
    ''' <summary>
    ''' Non-blocking CheckHistory, joined to it by the Async suffix.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/CheckHistory", ReplyAction:="*")>  _
    Function CheckHistoryAsync(ByVal request As RALVAVEL.OpenControl.CheckHistoryRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.CheckHistoryResponse)
    
    ''' <summary>
    ''' Synchronous ReadHistoryEmergMsg; the reply lands in ReadHistoryEmergMsgR.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/ReadHistoryEmergMsg", ReplyAction:="*")>  _
    Function ReadHistoryEmergMsg(ByVal request As RALVAVEL.OpenControl.ReadHistoryEmergMsgRequest) As RALVAVEL.OpenControl.ReadHistoryEmergMsgResponse
    
    ''' <summary>
    ''' Awaitable ReadHistoryEmergMsg with the same request and reply types.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/ReadHistoryEmergMsg", ReplyAction:="*")>  _
    Function ReadHistoryEmergMsgAsync(ByVal request As RALVAVEL.OpenControl.ReadHistoryEmergMsgRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.ReadHistoryEmergMsgResponse)
    
    ''' <summary>
    ''' Blocking ReadHistoryErrorMsg; a fault comes back as an exception on this call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/ReadHistoryErrorMsg", ReplyAction:="*")>  _
    Function ReadHistoryErrorMsg(ByVal request As RALVAVEL.OpenControl.ReadHistoryErrorMsgRequest) As RALVAVEL.OpenControl.ReadHistoryErrorMsgResponse
    
    ''' <summary>
    ''' Task-based ReadHistoryErrorMsg, paired by the Async suffix.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/ReadHistoryErrorMsg", ReplyAction:="*")>  _
    Function ReadHistoryErrorMsgAsync(ByVal request As RALVAVEL.OpenControl.ReadHistoryErrorMsgRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.ReadHistoryErrorMsgResponse)
    
    ''' <summary>
    ''' Synchronous ReadHistoryLogMsg; request.ReadHistoryLogMsg is the only body element.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/ReadHistoryLogMsg", ReplyAction:="*")>  _
    Function ReadHistoryLogMsg(ByVal request As RALVAVEL.OpenControl.ReadHistoryLogMsgRequest) As RALVAVEL.OpenControl.ReadHistoryLogMsgResponse
    
    ''' <summary>
    ''' Async ReadHistoryLogMsg; its failures surface through the Task.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/ReadHistoryLogMsg", ReplyAction:="*")>  _
    Function ReadHistoryLogMsgAsync(ByVal request As RALVAVEL.OpenControl.ReadHistoryLogMsgRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.ReadHistoryLogMsgResponse)
    
    ''' <summary>
    ''' Blocking ReadHistoryAnomalyMsg; the answer arrives as ReadHistoryAnomalyMsgR.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/ReadHistoryAnomalyMsg", ReplyAction:="*")>  _
    Function ReadHistoryAnomalyMsg(ByVal request As RALVAVEL.OpenControl.ReadHistoryAnomalyMsgRequest) As RALVAVEL.OpenControl.ReadHistoryAnomalyMsgResponse
    
    ''' <summary>
    ''' Non-blocking ReadHistoryAnomalyMsg returning a Task of its response.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/ReadHistoryAnomalyMsg", ReplyAction:="*")>  _
    Function ReadHistoryAnomalyMsgAsync(ByVal request As RALVAVEL.OpenControl.ReadHistoryAnomalyMsgRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.ReadHistoryAnomalyMsgResponse)
    
    ''' <summary>
    ''' Synchronous ReadCurrentErrorMsg; its request and reply types are separate from those of
    ''' ReadErrMsg and ReadHistoryErrorMsg.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/ReadCurrentErrorMsg", ReplyAction:="*")>  _
    Function ReadCurrentErrorMsg(ByVal request As RALVAVEL.OpenControl.ReadCurrentErrorMsgRequest) As RALVAVEL.OpenControl.ReadCurrentErrorMsgResponse
    
    ''' <summary>
    ''' Awaitable ReadCurrentErrorMsg, joined to it by the Async suffix.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/ReadCurrentErrorMsg", ReplyAction:="*")>  _
    Function ReadCurrentErrorMsgAsync(ByVal request As RALVAVEL.OpenControl.ReadCurrentErrorMsgRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.ReadCurrentErrorMsgResponse)
    
    ''' <summary>
    ''' Blocking ReadCurrentEmergMsg; it returns once ReadCurrentEmergMsgR has been read.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/ReadCurrentEmergMsg", ReplyAction:="*")>  _
    Function ReadCurrentEmergMsg(ByVal request As RALVAVEL.OpenControl.ReadCurrentEmergMsgRequest) As RALVAVEL.OpenControl.ReadCurrentEmergMsgResponse
    
    ''' <summary>
    ''' Task form of ReadCurrentEmergMsg; await it to keep the thread free.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/ReadCurrentEmergMsg", ReplyAction:="*")>  _
    Function ReadCurrentEmergMsgAsync(ByVal request As RALVAVEL.OpenControl.ReadCurrentEmergMsgRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.ReadCurrentEmergMsgResponse)
    
    ''' <summary>
    ''' Synchronous ReadCurrentAnomalyMsg; ReplyAction "*" accepts the reply whatever Action it
    ''' carries.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/ReadCurrentAnomalyMsg", ReplyAction:="*")>  _
    Function ReadCurrentAnomalyMsg(ByVal request As RALVAVEL.OpenControl.ReadCurrentAnomalyMsgRequest) As RALVAVEL.OpenControl.ReadCurrentAnomalyMsgResponse
    
    ''' <summary>
    ''' Async ReadCurrentAnomalyMsg, paired by the Async suffix.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/ReadCurrentAnomalyMsg", ReplyAction:="*")>  _
    Function ReadCurrentAnomalyMsgAsync(ByVal request As RALVAVEL.OpenControl.ReadCurrentAnomalyMsgRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.ReadCurrentAnomalyMsgResponse)
    
    ''' <summary>
    ''' Blocking GetPTechSizes; WCF writes request.GetPTechSizes as the body.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/GetPTechSizes", ReplyAction:="*")>  _
    Function GetPTechSizes(ByVal request As RALVAVEL.OpenControl.GetPTechSizesRequest) As RALVAVEL.OpenControl.GetPTechSizesResponse
    
    ''' <summary>
    ''' Non-blocking GetPTechSizes; the exchange is identical.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/GetPTechSizes", ReplyAction:="*")>  _
    Function GetPTechSizesAsync(ByVal request As RALVAVEL.OpenControl.GetPTechSizesRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetPTechSizesResponse)
    
    ''' <summary>
    ''' Synchronous LoadPTech; a SOAP fault is raised as an exception here.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/LoadPTech", ReplyAction:="*")>  _
    Function LoadPTech(ByVal request As RALVAVEL.OpenControl.LoadPTechRequest) As RALVAVEL.OpenControl.LoadPTechResponse
    
    ''' <summary>
    ''' Awaitable LoadPTech, joined to the blocking call by the Async suffix.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/LoadPTech", ReplyAction:="*")>  _
    Function LoadPTechAsync(ByVal request As RALVAVEL.OpenControl.LoadPTechRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LoadPTechResponse)
    
    ''' <summary>
    ''' Blocking GetMarkerInfo; the reply lands in GetMarkerInfoResponse.GetMarkerInfoR.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/GetMarkerInfo", ReplyAction:="*")>  _
    Function GetMarkerInfo(ByVal request As RALVAVEL.OpenControl.GetMarkerInfoRequest) As RALVAVEL.OpenControl.GetMarkerInfoResponse
    
    ''' <summary>
    ''' Task-based GetMarkerInfo with the same message types.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/GetMarkerInfo", ReplyAction:="*")>  _
    Function GetMarkerInfoAsync(ByVal request As RALVAVEL.OpenControl.GetMarkerInfoRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetMarkerInfoResponse)
    
    ''' <summary>
    ''' Synchronous ManagePartProgram; the single body part is request.ManagePartProgram.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/ManagePartProgram", ReplyAction:="*")>  _
    Function ManagePartProgram(ByVal request As RALVAVEL.OpenControl.ManagePartProgramRequest) As RALVAVEL.OpenControl.ManagePartProgramResponse
    
    ''' <summary>
    ''' Async ManagePartProgram; await it instead of blocking.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/ManagePartProgram", ReplyAction:="*")>  _
    Function ManagePartProgramAsync(ByVal request As RALVAVEL.OpenControl.ManagePartProgramRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.ManagePartProgramResponse)
    
    ''' <summary>
    ''' Blocking LogFSOpenFile; it returns after LogFSOpenFileR has been read.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/LogFSOpenFile", ReplyAction:="*")>  _
    Function LogFSOpenFile(ByVal request As RALVAVEL.OpenControl.LogFSOpenFileRequest) As RALVAVEL.OpenControl.LogFSOpenFileResponse
    
    ''' <summary>
    ''' Non-blocking LogFSOpenFile, paired by the Async suffix.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/LogFSOpenFile", ReplyAction:="*")>  _
    Function LogFSOpenFileAsync(ByVal request As RALVAVEL.OpenControl.LogFSOpenFileRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSOpenFileResponse)
    
    ''' <summary>
    ''' Synchronous LogFSCloseFile; a fault becomes an exception on this call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/LogFSCloseFile", ReplyAction:="*")>  _
    Function LogFSCloseFile(ByVal request As RALVAVEL.OpenControl.LogFSCloseFileRequest) As RALVAVEL.OpenControl.LogFSCloseFileResponse
    
    ''' <summary>
    ''' Awaitable LogFSCloseFile; failures come through the Task.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/LogFSCloseFile", ReplyAction:="*")>  _
    Function LogFSCloseFileAsync(ByVal request As RALVAVEL.OpenControl.LogFSCloseFileRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSCloseFileResponse)
    
    ''' <summary>
    ''' Blocking LogFSWriteRecord with its body in urn:OPENcontrol.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/LogFSWriteRecord", ReplyAction:="*")>  _
    Function LogFSWriteRecord(ByVal request As RALVAVEL.OpenControl.LogFSWriteRecordRequest) As RALVAVEL.OpenControl.LogFSWriteRecordResponse
    
    ''' <summary>
    ''' Task form of LogFSWriteRecord, joined to it by the Async suffix.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/LogFSWriteRecord", ReplyAction:="*")>  _
    Function LogFSWriteRecordAsync(ByVal request As RALVAVEL.OpenControl.LogFSWriteRecordRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSWriteRecordResponse)
    
    ''' <summary>
    ''' Synchronous LogFSReadRecord; the answer is read into LogFSReadRecordR.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/LogFSReadRecord", ReplyAction:="*")>  _
    Function LogFSReadRecord(ByVal request As RALVAVEL.OpenControl.LogFSReadRecordRequest) As RALVAVEL.OpenControl.LogFSReadRecordResponse
    
    ''' <summary>
    ''' Async LogFSReadRecord returning a Task of its response.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/LogFSReadRecord", ReplyAction:="*")>  _
    Function LogFSReadRecordAsync(ByVal request As RALVAVEL.OpenControl.LogFSReadRecordRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSReadRecordResponse)
    
    ''' <summary>
    ''' Blocking ReadRemapDefinitions; request.ReadRemapDefinitions is the only body element.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/ReadRemapDefinitions", ReplyAction:="*")>  _
    Function ReadRemapDefinitions(ByVal request As RALVAVEL.OpenControl.ReadRemapDefinitionsRequest) As RALVAVEL.OpenControl.ReadRemapDefinitionsResponse
    
    ''' <summary>
    ''' Non-blocking ReadRemapDefinitions, paired by the Async suffix.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/ReadRemapDefinitions", ReplyAction:="*")>  _
    Function ReadRemapDefinitionsAsync(ByVal request As RALVAVEL.OpenControl.ReadRemapDefinitionsRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.ReadRemapDefinitionsResponse)
    
    ''' <summary>
    ''' Synchronous WriteRemapDefinitions; ReplyAction "*" places no fixed Action on the reply.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/WriteRemapDefinitions", ReplyAction:="*")>  _
    Function WriteRemapDefinitions(ByVal request As RALVAVEL.OpenControl.WriteRemapDefinitionsRequest) As RALVAVEL.OpenControl.WriteRemapDefinitionsResponse
    
    ''' <summary>
    ''' Awaitable WriteRemapDefinitions; the wire exchange is unchanged.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/WriteRemapDefinitions", ReplyAction:="*")>  _
    Function WriteRemapDefinitionsAsync(ByVal request As RALVAVEL.OpenControl.WriteRemapDefinitionsRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.WriteRemapDefinitionsResponse)
    
    ''' <summary>
    ''' Blocking GetServoPar; the reply lands in GetServoParR.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/GetServoPar", ReplyAction:="*")>  _
    Function GetServoPar(ByVal request As RALVAVEL.OpenControl.GetServoParRequest) As RALVAVEL.OpenControl.GetServoParResponse
    
    ''' <summary>
    ''' Task-based GetServoPar, joined to the blocking call by the Async suffix.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/GetServoPar", ReplyAction:="*")>  _
    Function GetServoParAsync(ByVal request As RALVAVEL.OpenControl.GetServoParRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetServoParResponse)
    
    ''' <summary>
    ''' Synchronous SetServoPar; a SOAP fault is raised as an exception here.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/SetServoPar", ReplyAction:="*")>  _
    Function SetServoPar(ByVal request As RALVAVEL.OpenControl.SetServoParRequest) As RALVAVEL.OpenControl.SetServoParResponse
    
    ''' <summary>
    ''' Async SetServoPar; await it to keep the thread free.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/SetServoPar", ReplyAction:="*")>  _
    Function SetServoParAsync(ByVal request As RALVAVEL.OpenControl.SetServoParRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SetServoParResponse)
    
    ''' <summary>
    ''' Blocking GetCNCRegKey; it returns once GetCNCRegKeyR has been read.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/GetCNCRegKey", ReplyAction:="*")>  _
    Function GetCNCRegKey(ByVal request As RALVAVEL.OpenControl.GetCNCRegKeyRequest) As RALVAVEL.OpenControl.GetCNCRegKeyResponse
    
    ''' <summary>
    ''' Non-blocking GetCNCRegKey with the same request and reply types.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/GetCNCRegKey", ReplyAction:="*")>  _
    Function GetCNCRegKeyAsync(ByVal request As RALVAVEL.OpenControl.GetCNCRegKeyRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetCNCRegKeyResponse)
    
    ''' <summary>
    ''' Synchronous SetIpAddress; WCF writes the SetIpAddress field as the whole body.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/SetIpAddress", ReplyAction:="*")>  _
    Function SetIpAddress(ByVal request As RALVAVEL.OpenControl.SetIpAddressRequest) As RALVAVEL.OpenControl.SetIpAddressResponse
    
    ''' <summary>
    ''' Awaitable SetIpAddress, paired by the Async suffix.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/SetIpAddress", ReplyAction:="*")>  _
    Function SetIpAddressAsync(ByVal request As RALVAVEL.OpenControl.SetIpAddressRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SetIpAddressResponse)
    
    ''' <summary>
    ''' Blocking GetProcInInput; the answer arrives as GetProcInInputR.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/GetProcInInput", ReplyAction:="*")>  _
    Function GetProcInInput(ByVal request As RALVAVEL.OpenControl.GetProcInInputRequest) As RALVAVEL.OpenControl.GetProcInInputResponse
    
    ''' <summary>
    ''' Task form of GetProcInInput; its failures surface when the Task is awaited.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/GetProcInInput", ReplyAction:="*")>  _
    Function GetProcInInputAsync(ByVal request As RALVAVEL.OpenControl.GetProcInInputRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.GetProcInInputResponse)
    
    ''' <summary>
    ''' Synchronous SndProcInpData; the single body part is request.SndProcInpData.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/SndProcInpData", ReplyAction:="*")>  _
    Function SndProcInpData(ByVal request As RALVAVEL.OpenControl.SndProcInpDataRequest) As RALVAVEL.OpenControl.SndProcInpDataResponse
    
    ''' <summary>
    ''' Async SndProcInpData, joined to it by the Async suffix; the Task carries the response or the
    ''' fault.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:OPENcontrol/SndProcInpData", ReplyAction:="*")>  _
    Function SndProcInpDataAsync(ByVal request As RALVAVEL.OpenControl.SndProcInpDataRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.SndProcInpDataResponse)
End Interface

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class BootPhaseEnquiryRequest
    
    ''' <summary>
    ''' The sole body part, written as a BootPhaseEnquiry element in urn:OPENcontrol. Because the
    ''' class is unwrapped, no element surrounds it inside the SOAP body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public BootPhaseEnquiry As RALVAVEL.OpenControl.BootPhaseEnquiry
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class BootPhaseEnquiryResponse
    
    ''' <summary>
    ''' Filled from the BootPhaseEnquiryR element of the reply. The field name sets the element
    ''' name, so renaming it changes what WCF looks for.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public BootPhaseEnquiryR As RALVAVEL.OpenControl.BootPhaseEnquiryR
End Class

Partial Public Class BootPhaseEnquiry
End Class

<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:OPENcontrol")>  _
Partial Public Class BootPhaseEnquiryR
    
    ''' <summary>
    ''' First reply element. As an Integer it reads as 0 when the element is absent, and the
    ''' lowercase name must match the service exactly.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property retval As Integer
    
    ''' <summary>
    ''' UShort, so only 0 to 65535 can be read; a larger or negative value makes deserialization
    ''' fail.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property ErrClass As UShort
    
    ''' <summary>
    ''' A second UShort read after ErrClass, also 0 when its element is missing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property ErrNum As UShort
    
    ''' <summary>
    ''' The payload of this reply, placed at Order 3 after the three status elements. XmlSerializer
    ''' needs an Order on every member once any member has one.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property Phase As Integer
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class BootRebootRequest
    
    ''' <summary>
    ''' Written as a BootReboot element directly under the SOAP body, qualified by urn:OPENcontrol.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public BootReboot As RALVAVEL.OpenControl.BootReboot
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class BootRebootResponse
    
    ''' <summary>
    ''' Read from BootRebootR in the reply body; Order 0 is its place among the body parts.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public BootRebootR As RALVAVEL.OpenControl.BootRebootR
End Class

Partial Public Class BootReboot
End Class

Partial Public Class BootRebootR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class BootShutDownRequest
    
    ''' <summary>
    ''' Request body part; renaming this field renames the BootShutDown element sent to the service.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public BootShutDown As RALVAVEL.OpenControl.BootShutDown
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class BootShutDownResponse
    
    ''' <summary>
    ''' Deserialized from the BootShutDownR element of the reply.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public BootShutDownR As RALVAVEL.OpenControl.BootShutDownR
End Class

Partial Public Class BootShutDown
End Class

Partial Public Class BootShutDownR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class BootModeRequest
    
    ''' <summary>
    ''' The single body element for BootMode. IsWrapped false on the class keeps it unwrapped.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public BootMode As RALVAVEL.OpenControl.BootMode
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class BootModeResponse
    
    ''' <summary>
    ''' Receives BootModeR from the reply; the element name comes from this field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public BootModeR As RALVAVEL.OpenControl.BootModeR
End Class

Partial Public Class BootMode
End Class

Partial Public Class BootModeR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetHWKeyRequest
    
    ''' <summary>
    ''' Written as GetHWKey in urn:OPENcontrol, first and only in the body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public GetHWKey As RALVAVEL.OpenControl.GetHWKey
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetHWKeyResponse
    
    ''' <summary>
    ''' Filled from the GetHWKeyR element of the reply body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public GetHWKeyR As RALVAVEL.OpenControl.GetHWKeyR
End Class

Partial Public Class GetHWKey
End Class

Partial Public Class GetHWKeyR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class ReadVarWordRequest
    
    ''' <summary>
    ''' Carries Code, Index, NumVar and Process as one ReadVarWord element in the body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public ReadVarWord As RALVAVEL.OpenControl.ReadVarWord
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class ReadVarWordResponse
    
    ''' <summary>
    ''' Holds the status fields and the Value word array read from the ReadVarWordR element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public ReadVarWordR As RALVAVEL.OpenControl.ReadVarWordR
End Class

<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:OPENcontrol")>  _
Partial Public Class ReadVarWord
    
    ''' <summary>
    ''' Written first. As a plain Integer it is always sent, so leaving it unset sends 0 rather than
    ''' leaving the element out.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property Code As Integer
    
    ''' <summary>
    ''' Second element, after Code. It is a signed Integer, so negative values go out unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property Index As Integer
    
    ''' <summary>
    ''' Sent as a plain Integer; nothing in this contract ties it to the length of the Value array
    ''' that comes back.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property NumVar As Integer
    
    ''' <summary>
    ''' Placed last here, unlike WriteVarWordBit, where Process comes second. The Order values, not
    ''' the order of the declarations, set the wire order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property Process As Integer
End Class

<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:OPENcontrol")>  _
Partial Public Class ReadVarWordR
    
    ''' <summary>
    ''' Read first from the reply, and 0 when the element is absent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property retval As Integer
    
    ''' <summary>
    ''' Unsigned 16-bit field; a value outside 0 to 65535 makes deserialization fail.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property ErrClass As UShort
    
    ''' <summary>
    ''' Read after ErrClass, with the same UShort range.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property ErrNum As UShort
    
    ''' <summary>
    ''' XmlElement on an array writes each entry as its own Value element, with no enclosing
    ''' element. A signed value such as -5 can only come back as its bit pattern, 65531.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property Value As UShort()
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class ReadVarDoubleRequest
    
    ''' <summary>
    ''' The single body element, ReadVarDouble, in urn:OPENcontrol.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public ReadVarDouble As RALVAVEL.OpenControl.ReadVarDouble
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class ReadVarDoubleResponse
    
    ''' <summary>
    ''' Receives ReadVarDoubleR, whose Value array holds Double entries.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public ReadVarDoubleR As RALVAVEL.OpenControl.ReadVarDoubleR
End Class

<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:OPENcontrol")>  _
Partial Public Class ReadVarDouble
    
    ''' <summary>
    ''' Order 0. An unset Integer still goes out, as 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property Code As Integer
    
    ''' <summary>
    ''' Follows Code at Order 1, in the same position as in ReadVarWord.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property Index As Integer
    
    ''' <summary>
    ''' Plain Integer at Order 2. The service, not this class, decides how it relates to the
    ''' returned array.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property NumVar As Integer
    
    ''' <summary>
    ''' Last request element, at Order 3.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property Process As Integer
End Class

<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:OPENcontrol")>  _
Partial Public Class ReadVarDoubleR
    
    ''' <summary>
    ''' Status element read first from the reply.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property retval As Integer
    
    ''' <summary>
    ''' UShort field at Order 1; values must fit 0 to 65535.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property ErrClass As UShort
    
    ''' <summary>
    ''' UShort at Order 2, 0 when absent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property ErrNum As UShort
    
    ''' <summary>
    ''' Repeated Value elements with no wrapper, each read as a Double.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property Value As Double()
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class WriteVarWordRequest
    
    ''' <summary>
    ''' Written as a WriteVarWord element carrying the target position and the Value words.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public WriteVarWord As RALVAVEL.OpenControl.WriteVarWord
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class WriteVarWordResponse
    
    ''' <summary>
    ''' Status-only reply, read from WriteVarWordR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public WriteVarWordR As RALVAVEL.OpenControl.WriteVarWordR
End Class

<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:OPENcontrol")>  _
Partial Public Class WriteVarWord
    
    ''' <summary>
    ''' Order 0, sent even when left at 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property Code As Integer
    
    ''' <summary>
    ''' Order 1, between Code and NumVar.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property Index As Integer
    
    ''' <summary>
    ''' Sent as given; it is not computed from the length of Value. A Value of three entries with
    ''' NumVar 1 still sends all three.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property NumVar As Integer
    
    ''' <summary>
    ''' Order 3, before the data.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property Process As Integer
    
    ''' <summary>
    ''' Each word goes out as a separate Value element in array order. A Nothing array writes no
    ''' Value elements at all.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property Value As UShort()
End Class

<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:OPENcontrol")>  _
Partial Public Class WriteVarWordR
    
    ''' <summary>
    ''' First of the three status elements in this reply.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property retval As Integer
    
    ''' <summary>
    ''' UShort read at Order 1.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property ErrClass As UShort
    
    ''' <summary>
    ''' UShort read at Order 2; this reply carries no payload after it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property ErrNum As UShort
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class WriteVarWordBitRequest
    
    ''' <summary>
    ''' Written as WriteVarWordBit, the only element in the request body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public WriteVarWordBit As RALVAVEL.OpenControl.WriteVarWordBit
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class WriteVarWordBitResponse
    
    ''' <summary>
    ''' Read from WriteVarWordBitR: retval, ErrClass and ErrNum only.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public WriteVarWordBitR As RALVAVEL.OpenControl.WriteVarWordBitR
End Class

<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:OPENcontrol")>  _
Partial Public Class WriteVarWordBit
    
    ''' <summary>
    ''' Order 0, as in the other variable requests.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property Code As Integer
    
    ''' <summary>
    ''' Process sits at Order 1 here, before Index, unlike ReadVarWord and WriteVarWord. Moving it
    ''' would change the element sequence the service receives.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property Process As Integer
    
    ''' <summary>
    ''' Index follows Process at Order 2.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property Index As Integer
    
    ''' <summary>
    ''' Integer sent at Order 3; nothing here limits it to a bit range such as 0 to 15.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property BitIndex As Integer
    
    ''' <summary>
    ''' A Short rather than a Boolean, so the bit state travels as a number and a caller holding a
    ''' Boolean must convert it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property BitValue As Short
End Class

<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:OPENcontrol")>  _
Partial Public Class WriteVarWordBitR
    
    ''' <summary>
    ''' Status element read first.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property retval As Integer
    
    ''' <summary>
    ''' UShort at Order 1.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property ErrClass As UShort
    
    ''' <summary>
    ''' UShort at Order 2; the reply ends here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property ErrNum As UShort
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class WriteVarDoubleRequest
    
    ''' <summary>
    ''' Written as WriteVarDouble, carrying the target position and the Double values.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public WriteVarDouble As RALVAVEL.OpenControl.WriteVarDouble
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class WriteVarDoubleResponse
    
    ''' <summary>
    ''' Status-only reply read from WriteVarDoubleR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public WriteVarDoubleR As RALVAVEL.OpenControl.WriteVarDoubleR
End Class

<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:OPENcontrol")>  _
Partial Public Class WriteVarDouble
    
    ''' <summary>
    ''' Order 0, sent even when it is 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property Code As Integer
    
    ''' <summary>
    ''' Order 1.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property Index As Integer
    
    ''' <summary>
    ''' Sent as given, separately from the Value length.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property NumVar As Integer
    
    ''' <summary>
    ''' Order 3, before the data array.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property Process As Integer
    
    ''' <summary>
    ''' Each Double becomes its own Value element, and a Nothing array sends none.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property Value As Double()
End Class

<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:OPENcontrol")>  _
Partial Public Class WriteVarDoubleR
    
    ''' <summary>
    ''' Status element at Order 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property retval As Integer
    
    ''' <summary>
    ''' UShort at Order 1.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property ErrClass As UShort
    
    ''' <summary>
    ''' UShort at Order 2; no payload follows.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property ErrNum As UShort
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class ReadVarTextRequest
    
    ''' <summary>
    ''' Written as a ReadVarText element with Code, Index, Size and Process.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public ReadVarText As RALVAVEL.OpenControl.ReadVarText
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class ReadVarTextResponse
    
    ''' <summary>
    ''' Receives the status fields and Text from ReadVarTextR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public ReadVarTextR As RALVAVEL.OpenControl.ReadVarTextR
End Class

<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:OPENcontrol")>  _
Partial Public Class ReadVarText
    
    ''' <summary>
    ''' Order 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property Code As Integer
    
    ''' <summary>
    ''' Order 1.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property Index As Integer
    
    ''' <summary>
    ''' Named Size here but Len in WriteVarText; each name must match its own element on the
    ''' service.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property Size As Integer
    
    ''' <summary>
    ''' Last request element, after Size.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property Process As Integer
End Class

<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:OPENcontrol")>  _
Partial Public Class ReadVarTextR
    
    ''' <summary>
    ''' Status element read first.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property retval As Integer
    
    ''' <summary>
    ''' UShort at Order 1.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property ErrClass As UShort
    
    ''' <summary>
    ''' UShort at Order 2.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property ErrNum As UShort
    
    ''' <summary>
    ''' String payload at Order 3; it stays Nothing when the reply has no Text element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property Text As String
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class WriteVarTextRequest
    
    ''' <summary>
    ''' Written as WriteVarText, the only body element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public WriteVarText As RALVAVEL.OpenControl.WriteVarText
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class WriteVarTextResponse
    
    ''' <summary>
    ''' Status-only reply from WriteVarTextR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public WriteVarTextR As RALVAVEL.OpenControl.WriteVarTextR
End Class

<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:OPENcontrol")>  _
Partial Public Class WriteVarText
    
    ''' <summary>
    ''' Order 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property Code As Integer
    
    ''' <summary>
    ''' Order 1.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property Index As Integer
    
    ''' <summary>
    ''' Sent as given and not taken from Text. For example, Len 6 with a seven-character Text still
    ''' sends both unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property Len As Integer
    
    ''' <summary>
    ''' Order 3, between Len and Text.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property Process As Integer
    
    ''' <summary>
    ''' Placed last. A Nothing string is left out of the message rather than sent as an empty
    ''' element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property Text As String
End Class

<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:OPENcontrol")>  _
Partial Public Class WriteVarTextR
    
    ''' <summary>
    ''' Status element at Order 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property retval As Integer
    
    ''' <summary>
    ''' UShort at Order 1.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property ErrClass As UShort
    
    ''' <summary>
    ''' UShort at Order 2; nothing follows.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property ErrNum As UShort
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class ReadWarningMsgRequest
    
    ''' <summary>
    ''' Written as ReadWarningMsg under the SOAP body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public ReadWarningMsg As RALVAVEL.OpenControl.ReadWarningMsg
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class ReadWarningMsgResponse
    
    ''' <summary>
    ''' Filled from ReadWarningMsgR in the reply.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public ReadWarningMsgR As RALVAVEL.OpenControl.ReadWarningMsgR
End Class

Partial Public Class ReadWarningMsg
End Class

Partial Public Class ReadWarningMsgR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class ResetSingleTableIIRequest
    
    ''' <summary>
    ''' The single body element, ResetSingleTableII.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public ResetSingleTableII As RALVAVEL.OpenControl.ResetSingleTableII
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class ResetSingleTableIIResponse
    
    ''' <summary>
    ''' Receives ResetSingleTableIIR; the element name follows this field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public ResetSingleTableIIR As RALVAVEL.OpenControl.ResetSingleTableIIR
End Class

Partial Public Class ResetSingleTableII
End Class

Partial Public Class ResetSingleTableIIR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class LockTableIIRequest
    
    ''' <summary>
    ''' Written as LockTableII in urn:OPENcontrol.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public LockTableII As RALVAVEL.OpenControl.LockTableII
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class LockTableIIResponse
    
    ''' <summary>
    ''' Read from the LockTableIIR element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public LockTableIIR As RALVAVEL.OpenControl.LockTableIIR
End Class

Partial Public Class LockTableII
End Class

Partial Public Class LockTableIIR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class UnLockTableIIRequest
    
    ''' <summary>
    ''' Request body part named UnLockTableII, with a capital L as the service expects.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public UnLockTableII As RALVAVEL.OpenControl.UnLockTableII
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class UnLockTableIIResponse
    
    ''' <summary>
    ''' Filled from UnLockTableIIR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public UnLockTableIIR As RALVAVEL.OpenControl.UnLockTableIIR
End Class

Partial Public Class UnLockTableII
End Class

Partial Public Class UnLockTableIIR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetOriginTabRecordIIRequest
    
    ''' <summary>
    ''' Written as GetOriginTabRecordII directly under the body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public GetOriginTabRecordII As RALVAVEL.OpenControl.GetOriginTabRecordII
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetOriginTabRecordIIResponse
    
    ''' <summary>
    ''' Receives GetOriginTabRecordIIR from the reply.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public GetOriginTabRecordIIR As RALVAVEL.OpenControl.GetOriginTabRecordIIR
End Class

Partial Public Class GetOriginTabRecordII
End Class

Partial Public Class GetOriginTabRecordIIR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class SetOriginTabRecordIIRequest
    
    ''' <summary>
    ''' The single body element, SetOriginTabRecordII.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public SetOriginTabRecordII As RALVAVEL.OpenControl.SetOriginTabRecordII
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class SetOriginTabRecordIIResponse
    
    ''' <summary>
    ''' Read from SetOriginTabRecordIIR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public SetOriginTabRecordIIR As RALVAVEL.OpenControl.SetOriginTabRecordIIR
End Class

Partial Public Class SetOriginTabRecordII
End Class

Partial Public Class SetOriginTabRecordIIR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetToolTabRecordIIRequest
    
    ''' <summary>
    ''' Written as GetToolTabRecordII in urn:OPENcontrol.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public GetToolTabRecordII As RALVAVEL.OpenControl.GetToolTabRecordII
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetToolTabRecordIIResponse
    
    ''' <summary>
    ''' Filled from GetToolTabRecordIIR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public GetToolTabRecordIIR As RALVAVEL.OpenControl.GetToolTabRecordIIR
End Class

Partial Public Class GetToolTabRecordII
End Class

Partial Public Class GetToolTabRecordIIR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class SetToolTabRecordIIRequest
    
    ''' <summary>
    ''' Request body part SetToolTabRecordII; renaming the field renames the element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public SetToolTabRecordII As RALVAVEL.OpenControl.SetToolTabRecordII
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class SetToolTabRecordIIResponse
    
    ''' <summary>
    ''' Receives SetToolTabRecordIIR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public SetToolTabRecordIIR As RALVAVEL.OpenControl.SetToolTabRecordIIR
End Class

Partial Public Class SetToolTabRecordII
End Class

Partial Public Class SetToolTabRecordIIR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetOffsetTabRecordIIRequest
    
    ''' <summary>
    ''' Written as GetOffsetTabRecordII, first and only in the body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public GetOffsetTabRecordII As RALVAVEL.OpenControl.GetOffsetTabRecordII
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetOffsetTabRecordIIResponse
    
    ''' <summary>
    ''' Read from GetOffsetTabRecordIIR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public GetOffsetTabRecordIIR As RALVAVEL.OpenControl.GetOffsetTabRecordIIR
End Class

Partial Public Class GetOffsetTabRecordII
End Class

Partial Public Class GetOffsetTabRecordIIR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class SetOffsetTabRecordIIRequest
    
    ''' <summary>
    ''' The single body element, SetOffsetTabRecordII.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public SetOffsetTabRecordII As RALVAVEL.OpenControl.SetOffsetTabRecordII
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class SetOffsetTabRecordIIResponse
    
    ''' <summary>
    ''' Filled from SetOffsetTabRecordIIR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public SetOffsetTabRecordIIR As RALVAVEL.OpenControl.SetOffsetTabRecordIIR
End Class

Partial Public Class SetOffsetTabRecordII
End Class

Partial Public Class SetOffsetTabRecordIIR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetUserTabRecordIIRequest
    
    ''' <summary>
    ''' Written as GetUserTabRecordII in urn:OPENcontrol.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public GetUserTabRecordII As RALVAVEL.OpenControl.GetUserTabRecordII
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetUserTabRecordIIResponse
    
    ''' <summary>
    ''' Receives GetUserTabRecordIIR from the reply.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public GetUserTabRecordIIR As RALVAVEL.OpenControl.GetUserTabRecordIIR
End Class

Partial Public Class GetUserTabRecordII
End Class

Partial Public Class GetUserTabRecordIIR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class SetUserTabRecordIIRequest
    
    ''' <summary>
    ''' Request body part SetUserTabRecordII.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public SetUserTabRecordII As RALVAVEL.OpenControl.SetUserTabRecordII
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class SetUserTabRecordIIResponse
    
    ''' <summary>
    ''' Read from SetUserTabRecordIIR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public SetUserTabRecordIIR As RALVAVEL.OpenControl.SetUserTabRecordIIR
End Class

Partial Public Class SetUserTabRecordII
End Class

Partial Public Class SetUserTabRecordIIR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class SaveTablesRequest
    
    ''' <summary>
    ''' Written as SaveTables directly under the body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public SaveTables As RALVAVEL.OpenControl.SaveTables
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class SaveTablesResponse
    
    ''' <summary>
    ''' Filled from SaveTablesR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public SaveTablesR As RALVAVEL.OpenControl.SaveTablesR
End Class

Partial Public Class SaveTables
End Class

Partial Public Class SaveTablesR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class RestoreSingleTableRequest
    
    ''' <summary>
    ''' The single body element, RestoreSingleTable.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public RestoreSingleTable As RALVAVEL.OpenControl.RestoreSingleTable
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class RestoreSingleTableResponse
    
    ''' <summary>
    ''' Receives RestoreSingleTableR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public RestoreSingleTableR As RALVAVEL.OpenControl.RestoreSingleTableR
End Class

Partial Public Class RestoreSingleTable
End Class

Partial Public Class RestoreSingleTableR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class SaveSingleTableRequest
    
    ''' <summary>
    ''' Written as SaveSingleTable in urn:OPENcontrol.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public SaveSingleTable As RALVAVEL.OpenControl.SaveSingleTable
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class SaveSingleTableResponse
    
    ''' <summary>
    ''' Read from SaveSingleTableR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public SaveSingleTableR As RALVAVEL.OpenControl.SaveSingleTableR
End Class

Partial Public Class SaveSingleTable
End Class

Partial Public Class SaveSingleTableR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class SaveBackupMemoryRequest
    
    ''' <summary>
    ''' Request body part SaveBackupMemory.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public SaveBackupMemory As RALVAVEL.OpenControl.SaveBackupMemory
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class SaveBackupMemoryResponse
    
    ''' <summary>
    ''' Filled from SaveBackupMemoryR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public SaveBackupMemoryR As RALVAVEL.OpenControl.SaveBackupMemoryR
End Class

Partial Public Class SaveBackupMemory
End Class

Partial Public Class SaveBackupMemoryR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class RestoreBackupMemoryRequest
    
    ''' <summary>
    ''' Written as RestoreBackupMemory, first and only in the body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public RestoreBackupMemory As RALVAVEL.OpenControl.RestoreBackupMemory
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class RestoreBackupMemoryResponse
    
    ''' <summary>
    ''' Receives RestoreBackupMemoryR from the reply.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public RestoreBackupMemoryR As RALVAVEL.OpenControl.RestoreBackupMemoryR
End Class

Partial Public Class RestoreBackupMemory
End Class

Partial Public Class RestoreBackupMemoryR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class CycleRequest
    
    ''' <summary>
    ''' The single body element, Cycle.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public Cycle As RALVAVEL.OpenControl.Cycle
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class CycleResponse
    
    ''' <summary>
    ''' Read from CycleR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public CycleR As RALVAVEL.OpenControl.CycleR
End Class

Partial Public Class Cycle
End Class

Partial Public Class CycleR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class SyncroCycleRequest
    
    ''' <summary>
    ''' Written as SyncroCycle in urn:OPENcontrol.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public SyncroCycle As RALVAVEL.OpenControl.SyncroCycle
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class SyncroCycleResponse
    
    ''' <summary>
    ''' Filled from SyncroCycleR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public SyncroCycleR As RALVAVEL.OpenControl.SyncroCycleR
End Class

Partial Public Class SyncroCycle
End Class

Partial Public Class SyncroCycleR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class ResetRequest
    
    ''' <summary>
    ''' Request body part Reset; it shares its name with its own type, which WCF allows.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public Reset As RALVAVEL.OpenControl.Reset
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class ResetResponse
    
    ''' <summary>
    ''' Receives ResetR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public ResetR As RALVAVEL.OpenControl.ResetR
End Class

Partial Public Class Reset
End Class

Partial Public Class ResetR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class HoldRequest
    
    ''' <summary>
    ''' Written as Hold directly under the body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public Hold As RALVAVEL.OpenControl.Hold
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class HoldResponse
    
    ''' <summary>
    ''' Read from HoldR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public HoldR As RALVAVEL.OpenControl.HoldR
End Class

Partial Public Class Hold
End Class

Partial Public Class HoldR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class SetFeedManOverRequest
    
    ''' <summary>
    ''' The single body element, SetFeedManOver.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public SetFeedManOver As RALVAVEL.OpenControl.SetFeedManOver
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class SetFeedManOverResponse
    
    ''' <summary>
    ''' Filled from SetFeedManOverR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public SetFeedManOverR As RALVAVEL.OpenControl.SetFeedManOverR
End Class

Partial Public Class SetFeedManOver
End Class

Partial Public Class SetFeedManOverR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class SetFeedRateOverRequest
    
    ''' <summary>
    ''' Written as SetFeedRateOver in urn:OPENcontrol.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public SetFeedRateOver As RALVAVEL.OpenControl.SetFeedRateOver
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class SetFeedRateOverResponse
    
    ''' <summary>
    ''' Receives SetFeedRateOverR from the reply.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public SetFeedRateOverR As RALVAVEL.OpenControl.SetFeedRateOverR
End Class

Partial Public Class SetFeedRateOver
End Class

Partial Public Class SetFeedRateOverR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class SetFeedRapidOverRequest
    
    ''' <summary>
    ''' Request body part SetFeedRapidOver.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public SetFeedRapidOver As RALVAVEL.OpenControl.SetFeedRapidOver
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class SetFeedRapidOverResponse
    
    ''' <summary>
    ''' Read from SetFeedRapidOverR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public SetFeedRapidOverR As RALVAVEL.OpenControl.SetFeedRapidOverR
End Class

Partial Public Class SetFeedRapidOver
End Class

Partial Public Class SetFeedRapidOverR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class SetSpeedRateOverRequest
    
    ''' <summary>
    ''' Written as SetSpeedRateOver, first and only in the body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public SetSpeedRateOver As RALVAVEL.OpenControl.SetSpeedRateOver
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class SetSpeedRateOverResponse
    
    ''' <summary>
    ''' Filled from SetSpeedRateOverR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public SetSpeedRateOverR As RALVAVEL.OpenControl.SetSpeedRateOverR
End Class

Partial Public Class SetSpeedRateOver
End Class

Partial Public Class SetSpeedRateOverR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class SetManMovDirectionRequest
    
    ''' <summary>
    ''' The single body element, SetManMovDirection.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public SetManMovDirection As RALVAVEL.OpenControl.SetManMovDirection
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class SetManMovDirectionResponse
    
    ''' <summary>
    ''' Receives SetManMovDirectionR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public SetManMovDirectionR As RALVAVEL.OpenControl.SetManMovDirectionR
End Class

Partial Public Class SetManMovDirection
End Class

Partial Public Class SetManMovDirectionR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetVarJOGRequest
    
    ''' <summary>
    ''' Written as GetVarJOG in urn:OPENcontrol; the element name keeps this capitalisation.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public GetVarJOG As RALVAVEL.OpenControl.GetVarJOG
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetVarJOGResponse
    
    ''' <summary>
    ''' Read from GetVarJOGR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public GetVarJOGR As RALVAVEL.OpenControl.GetVarJOGR
End Class

Partial Public Class GetVarJOG
End Class

Partial Public Class GetVarJOGR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class SetVarJOGRequest
    
    ''' <summary>
    ''' Request body part SetVarJOG.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public SetVarJOG As RALVAVEL.OpenControl.SetVarJOG
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class SetVarJOGResponse
    
    ''' <summary>
    ''' Filled from SetVarJOGR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public SetVarJOGR As RALVAVEL.OpenControl.SetVarJOGR
End Class

Partial Public Class SetVarJOG
End Class

Partial Public Class SetVarJOGR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class SetVarUASRequest
    
    ''' <summary>
    ''' Written as SetVarUAS directly under the body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public SetVarUAS As RALVAVEL.OpenControl.SetVarUAS
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class SetVarUASResponse
    
    ''' <summary>
    ''' Receives SetVarUASR from the reply.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public SetVarUASR As RALVAVEL.OpenControl.SetVarUASR
End Class

Partial Public Class SetVarUAS
End Class

Partial Public Class SetVarUASR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetVarRCMRequest
    
    ''' <summary>
    ''' The single body element, GetVarRCM.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public GetVarRCM As RALVAVEL.OpenControl.GetVarRCM
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetVarRCMResponse
    
    ''' <summary>
    ''' Read from GetVarRCMR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public GetVarRCMR As RALVAVEL.OpenControl.GetVarRCMR
End Class

Partial Public Class GetVarRCM
End Class

Partial Public Class GetVarRCMR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class SetVarRCMRequest
    
    ''' <summary>
    ''' Written as SetVarRCM in urn:OPENcontrol.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public SetVarRCM As RALVAVEL.OpenControl.SetVarRCM
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class SetVarRCMResponse
    
    ''' <summary>
    ''' Filled from SetVarRCMR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public SetVarRCMR As RALVAVEL.OpenControl.SetVarRCMR
End Class

Partial Public Class SetVarRCM
End Class

Partial Public Class SetVarRCMR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetProcVarWordRequest
    
    ''' <summary>
    ''' Request body part GetProcVarWord; its type is separate from ReadVarWord.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public GetProcVarWord As RALVAVEL.OpenControl.GetProcVarWord
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetProcVarWordResponse
    
    ''' <summary>
    ''' Receives GetProcVarWordR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public GetProcVarWordR As RALVAVEL.OpenControl.GetProcVarWordR
End Class

Partial Public Class GetProcVarWord
End Class

Partial Public Class GetProcVarWordR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class SetProcVarWordRequest
    
    ''' <summary>
    ''' Written as SetProcVarWord, first and only in the body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public SetProcVarWord As RALVAVEL.OpenControl.SetProcVarWord
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class SetProcVarWordResponse
    
    ''' <summary>
    ''' Read from SetProcVarWordR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public SetProcVarWordR As RALVAVEL.OpenControl.SetProcVarWordR
End Class

Partial Public Class SetProcVarWord
End Class

Partial Public Class SetProcVarWordR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetProcVarDoubleRequest
    
    ''' <summary>
    ''' The single body element, GetProcVarDouble.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public GetProcVarDouble As RALVAVEL.OpenControl.GetProcVarDouble
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetProcVarDoubleResponse
    
    ''' <summary>
    ''' Filled from GetProcVarDoubleR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public GetProcVarDoubleR As RALVAVEL.OpenControl.GetProcVarDoubleR
End Class

Partial Public Class GetProcVarDouble
End Class

Partial Public Class GetProcVarDoubleR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class SetProcVarDoubleRequest
    
    ''' <summary>
    ''' Written as SetProcVarDouble in urn:OPENcontrol.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public SetProcVarDouble As RALVAVEL.OpenControl.SetProcVarDouble
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class SetProcVarDoubleResponse
    
    ''' <summary>
    ''' Receives SetProcVarDoubleR from the reply.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public SetProcVarDoubleR As RALVAVEL.OpenControl.SetProcVarDoubleR
End Class

Partial Public Class SetProcVarDouble
End Class

Partial Public Class SetProcVarDoubleR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class SetMdiStringRequest
    
    ''' <summary>
    ''' Request body part SetMdiString.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public SetMdiString As RALVAVEL.OpenControl.SetMdiString
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class SetMdiStringResponse
    
    ''' <summary>
    ''' Read from SetMdiStringR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public SetMdiStringR As RALVAVEL.OpenControl.SetMdiStringR
End Class

Partial Public Class SetMdiString
End Class

Partial Public Class SetMdiStringR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class SetProcessModeRequest
    
    ''' <summary>
    ''' Written as SetProcessMode directly under the body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public SetProcessMode As RALVAVEL.OpenControl.SetProcessMode
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class SetProcessModeResponse
    
    ''' <summary>
    ''' Filled from SetProcessModeR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public SetProcessModeR As RALVAVEL.OpenControl.SetProcessModeR
End Class

Partial Public Class SetProcessMode
End Class

Partial Public Class SetProcessModeR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class SelectProcessRequest
    
    ''' <summary>
    ''' The single body element, SelectProcess.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public SelectProcess As RALVAVEL.OpenControl.SelectProcess
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class SelectProcessResponse
    
    ''' <summary>
    ''' Receives SelectProcessR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public SelectProcessR As RALVAVEL.OpenControl.SelectProcessR
End Class

Partial Public Class SelectProcess
End Class

Partial Public Class SelectProcessR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetSelectedProcessRequest
    
    ''' <summary>
    ''' Written as GetSelectedProcess in urn:OPENcontrol.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public GetSelectedProcess As RALVAVEL.OpenControl.GetSelectedProcess
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetSelectedProcessResponse
    
    ''' <summary>
    ''' Read from GetSelectedProcessR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public GetSelectedProcessR As RALVAVEL.OpenControl.GetSelectedProcessR
End Class

Partial Public Class GetSelectedProcess
End Class

Partial Public Class GetSelectedProcessR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class SelectProcAxisRequest
    
    ''' <summary>
    ''' Request body part SelectProcAxis.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public SelectProcAxis As RALVAVEL.OpenControl.SelectProcAxis
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class SelectProcAxisResponse
    
    ''' <summary>
    ''' Filled from SelectProcAxisR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public SelectProcAxisR As RALVAVEL.OpenControl.SelectProcAxisR
End Class

Partial Public Class SelectProcAxis
End Class

Partial Public Class SelectProcAxisR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class SelectPartProgramRequest
    
    ''' <summary>
    ''' Written as SelectPartProgram, first and only in the body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public SelectPartProgram As RALVAVEL.OpenControl.SelectPartProgram
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class SelectPartProgramResponse
    
    ''' <summary>
    ''' Receives SelectPartProgramR from the reply.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public SelectPartProgramR As RALVAVEL.OpenControl.SelectPartProgramR
End Class

Partial Public Class SelectPartProgram
End Class

Partial Public Class SelectPartProgramR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class SelectPartProgramFromDriveRequest
    
    ''' <summary>
    ''' The single body element, SelectPartProgramFromDrive.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public SelectPartProgramFromDrive As RALVAVEL.OpenControl.SelectPartProgramFromDrive
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class SelectPartProgramFromDriveResponse
    
    ''' <summary>
    ''' Read from SelectPartProgramFromDriveR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public SelectPartProgramFromDriveR As RALVAVEL.OpenControl.SelectPartProgramFromDriveR
End Class

Partial Public Class SelectPartProgramFromDrive
End Class

Partial Public Class SelectPartProgramFromDriveR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetActivePartProgramRequest
    
    ''' <summary>
    ''' Written as GetActivePartProgram in urn:OPENcontrol.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public GetActivePartProgram As RALVAVEL.OpenControl.GetActivePartProgram
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetActivePartProgramResponse
    
    ''' <summary>
    ''' Filled from GetActivePartProgramR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public GetActivePartProgramR As RALVAVEL.OpenControl.GetActivePartProgramR
End Class

Partial Public Class GetActivePartProgram
End Class

Partial Public Class GetActivePartProgramR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetPartProgramLinesRequest
    
    ''' <summary>
    ''' Request body part GetPartProgramLines.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public GetPartProgramLines As RALVAVEL.OpenControl.GetPartProgramLines
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetPartProgramLinesResponse
    
    ''' <summary>
    ''' Receives GetPartProgramLinesR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public GetPartProgramLinesR As RALVAVEL.OpenControl.GetPartProgramLinesR
End Class

Partial Public Class GetPartProgramLines
End Class

Partial Public Class GetPartProgramLinesR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetAxOriginNumRequest
    
    ''' <summary>
    ''' Written as GetAxOriginNum directly under the body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public GetAxOriginNum As RALVAVEL.OpenControl.GetAxOriginNum
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetAxOriginNumResponse
    
    ''' <summary>
    ''' Read from GetAxOriginNumR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public GetAxOriginNumR As RALVAVEL.OpenControl.GetAxOriginNumR
End Class

Partial Public Class GetAxOriginNum
End Class

Partial Public Class GetAxOriginNumR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetAxesPositionRequest
    
    ''' <summary>
    ''' The single body element, GetAxesPosition.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public GetAxesPosition As RALVAVEL.OpenControl.GetAxesPosition
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetAxesPositionResponse
    
    ''' <summary>
    ''' Filled from GetAxesPositionR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public GetAxesPositionR As RALVAVEL.OpenControl.GetAxesPositionR
End Class

Partial Public Class GetAxesPosition
End Class

Partial Public Class GetAxesPositionR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetNcInfo1Request
    
    ''' <summary>
    ''' Written as GetNcInfo1 in urn:OPENcontrol.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public GetNcInfo1 As RALVAVEL.OpenControl.GetNcInfo1
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetNcInfo1Response
    
    ''' <summary>
    ''' Receives GetNcInfo1R from the reply.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public GetNcInfo1R As RALVAVEL.OpenControl.GetNcInfo1R
End Class

Partial Public Class GetNcInfo1
End Class

Partial Public Class GetNcInfo1R
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetNcInfo2Request
    
    ''' <summary>
    ''' Request body part GetNcInfo2, with types separate from GetNcInfo1.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public GetNcInfo2 As RALVAVEL.OpenControl.GetNcInfo2
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetNcInfo2Response
    
    ''' <summary>
    ''' Read from GetNcInfo2R.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public GetNcInfo2R As RALVAVEL.OpenControl.GetNcInfo2R
End Class

Partial Public Class GetNcInfo2
End Class

Partial Public Class GetNcInfo2R
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetToolNamesRequest
    
    ''' <summary>
    ''' Written as GetToolNames, first and only in the body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public GetToolNames As RALVAVEL.OpenControl.GetToolNames
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetToolNamesResponse
    
    ''' <summary>
    ''' Filled from GetToolNamesR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public GetToolNamesR As RALVAVEL.OpenControl.GetToolNamesR
End Class

Partial Public Class GetToolNames
End Class

Partial Public Class GetToolNamesR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetProcessStatusRequest
    
    ''' <summary>
    ''' The single body element, GetProcessStatus.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public GetProcessStatus As RALVAVEL.OpenControl.GetProcessStatus
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetProcessStatusResponse
    
    ''' <summary>
    ''' Receives GetProcessStatusR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public GetProcessStatusR As RALVAVEL.OpenControl.GetProcessStatusR
End Class

Partial Public Class GetProcessStatus
End Class

Partial Public Class GetProcessStatusR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetBlkNumRequest
    
    ''' <summary>
    ''' Written as GetBlkNum in urn:OPENcontrol.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public GetBlkNum As RALVAVEL.OpenControl.GetBlkNum
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetBlkNumResponse
    
    ''' <summary>
    ''' Read from GetBlkNumR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public GetBlkNumR As RALVAVEL.OpenControl.GetBlkNumR
End Class

Partial Public Class GetBlkNum
End Class

Partial Public Class GetBlkNumR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class ReadErrMsgRequest
    
    ''' <summary>
    ''' Request body part ReadErrMsg.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public ReadErrMsg As RALVAVEL.OpenControl.ReadErrMsg
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class ReadErrMsgResponse
    
    ''' <summary>
    ''' Filled from ReadErrMsgR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public ReadErrMsgR As RALVAVEL.OpenControl.ReadErrMsgR
End Class

Partial Public Class ReadErrMsg
End Class

Partial Public Class ReadErrMsgR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class ReadPartProgramMsgRequest
    
    ''' <summary>
    ''' Written as ReadPartProgramMsg directly under the body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public ReadPartProgramMsg As RALVAVEL.OpenControl.ReadPartProgramMsg
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class ReadPartProgramMsgResponse
    
    ''' <summary>
    ''' Receives ReadPartProgramMsgR from the reply.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public ReadPartProgramMsgR As RALVAVEL.OpenControl.ReadPartProgramMsgR
End Class

Partial Public Class ReadPartProgramMsg
End Class

Partial Public Class ReadPartProgramMsgR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetGCodeRequest
    
    ''' <summary>
    ''' The single body element, GetGCode.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public GetGCode As RALVAVEL.OpenControl.GetGCode
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetGCodeResponse
    
    ''' <summary>
    ''' Read from GetGCodeR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public GetGCodeR As RALVAVEL.OpenControl.GetGCodeR
End Class

Partial Public Class GetGCode
End Class

Partial Public Class GetGCodeR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetMCodeRequest
    
    ''' <summary>
    ''' Written as GetMCode in urn:OPENcontrol.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public GetMCode As RALVAVEL.OpenControl.GetMCode
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetMCodeResponse
    
    ''' <summary>
    ''' Filled from GetMCodeR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public GetMCodeR As RALVAVEL.OpenControl.GetMCodeR
End Class

Partial Public Class GetMCode
End Class

Partial Public Class GetMCodeR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class SkipPProgBlockRequest
    
    ''' <summary>
    ''' Request body part SkipPProgBlock.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public SkipPProgBlock As RALVAVEL.OpenControl.SkipPProgBlock
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class SkipPProgBlockResponse
    
    ''' <summary>
    ''' Receives SkipPProgBlockR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public SkipPProgBlockR As RALVAVEL.OpenControl.SkipPProgBlockR
End Class

Partial Public Class SkipPProgBlock
End Class

Partial Public Class SkipPProgBlockR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class EseRequest
    
    ''' <summary>
    ''' Written as Ese, first and only in the body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public Ese As RALVAVEL.OpenControl.Ese
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class EseResponse
    
    ''' <summary>
    ''' Read from EseR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public EseR As RALVAVEL.OpenControl.EseR
End Class

Partial Public Class Ese
End Class

Partial Public Class EseR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class EseExRequest
    
    ''' <summary>
    ''' The single body element, EseEx.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public EseEx As RALVAVEL.OpenControl.EseEx
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class EseExResponse
    
    ''' <summary>
    ''' Filled from EseExR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public EseExR As RALVAVEL.OpenControl.EseExR
End Class

Partial Public Class EseEx
End Class

Partial Public Class EseExR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class ExeRequest
    
    ''' <summary>
    ''' Written as Exe in urn:OPENcontrol.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public Exe As RALVAVEL.OpenControl.Exe
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class ExeResponse
    
    ''' <summary>
    ''' Receives ExeR from the reply.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public ExeR As RALVAVEL.OpenControl.ExeR
End Class

Partial Public Class Exe
End Class

Partial Public Class ExeR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class AxesRefRequest
    
    ''' <summary>
    ''' Request body part AxesRef.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public AxesRef As RALVAVEL.OpenControl.AxesRef
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class AxesRefResponse
    
    ''' <summary>
    ''' Read from AxesRefR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public AxesRefR As RALVAVEL.OpenControl.AxesRefR
End Class

Partial Public Class AxesRef
End Class

Partial Public Class AxesRefR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class DncInitRequest
    
    ''' <summary>
    ''' Written as DncInit directly under the body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public DncInit As RALVAVEL.OpenControl.DncInit
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class DncInitResponse
    
    ''' <summary>
    ''' Filled from DncInitR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public DncInitR As RALVAVEL.OpenControl.DncInitR
End Class

Partial Public Class DncInit
End Class

Partial Public Class DncInitR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class DncDataRequest
    
    ''' <summary>
    ''' The single body element, DncData.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public DncData As RALVAVEL.OpenControl.DncData
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class DncDataResponse
    
    ''' <summary>
    ''' Receives DncDataR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public DncDataR As RALVAVEL.OpenControl.DncDataR
End Class

Partial Public Class DncData
End Class

Partial Public Class DncDataR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class DncEofRequest
    
    ''' <summary>
    ''' Written as DncEof in urn:OPENcontrol.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public DncEof As RALVAVEL.OpenControl.DncEof
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class DncEofResponse
    
    ''' <summary>
    ''' Read from DncEofR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public DncEofR As RALVAVEL.OpenControl.DncEofR
End Class

Partial Public Class DncEof
End Class

Partial Public Class DncEofR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class DncStopRequest
    
    ''' <summary>
    ''' Request body part DncStop.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public DncStop As RALVAVEL.OpenControl.DncStop
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class DncStopResponse
    
    ''' <summary>
    ''' Filled from DncStopR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public DncStopR As RALVAVEL.OpenControl.DncStopR
End Class

Partial Public Class DncStop
End Class

Partial Public Class DncStopR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetAxesInfo3Request
    
    ''' <summary>
    ''' Written as GetAxesInfo3, first and only in the body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public GetAxesInfo3 As RALVAVEL.OpenControl.GetAxesInfo3
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetAxesInfo3Response
    
    ''' <summary>
    ''' Receives GetAxesInfo3R from the reply.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public GetAxesInfo3R As RALVAVEL.OpenControl.GetAxesInfo3R
End Class

Partial Public Class GetAxesInfo3
End Class

Partial Public Class GetAxesInfo3R
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetCodeNumberRequest
    
    ''' <summary>
    ''' The single body element, GetCodeNumber.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public GetCodeNumber As RALVAVEL.OpenControl.GetCodeNumber
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetCodeNumberResponse
    
    ''' <summary>
    ''' Read from GetCodeNumberR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public GetCodeNumberR As RALVAVEL.OpenControl.GetCodeNumberR
End Class

Partial Public Class GetCodeNumber
End Class

Partial Public Class GetCodeNumberR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetOptionsRequest
    
    ''' <summary>
    ''' Written as GetOptions in urn:OPENcontrol.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public GetOptions As RALVAVEL.OpenControl.GetOptions
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetOptionsResponse
    
    ''' <summary>
    ''' Filled from GetOptionsR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public GetOptionsR As RALVAVEL.OpenControl.GetOptionsR
End Class

Partial Public Class GetOptions
End Class

Partial Public Class GetOptionsR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetDateTimeRequest
    
    ''' <summary>
    ''' Request body part GetDateTime.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public GetDateTime As RALVAVEL.OpenControl.GetDateTime
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetDateTimeResponse
    
    ''' <summary>
    ''' Receives GetDateTimeR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public GetDateTimeR As RALVAVEL.OpenControl.GetDateTimeR
End Class

Partial Public Class GetDateTime
End Class

Partial Public Class GetDateTimeR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class SetDateTimeRequest
    
    ''' <summary>
    ''' Written as SetDateTime directly under the body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public SetDateTime As RALVAVEL.OpenControl.SetDateTime
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class SetDateTimeResponse
    
    ''' <summary>
    ''' Read from SetDateTimeR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public SetDateTimeR As RALVAVEL.OpenControl.SetDateTimeR
End Class

Partial Public Class SetDateTime
End Class

Partial Public Class SetDateTimeR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetSerialNumberRequest
    
    ''' <summary>
    ''' The single body element, GetSerialNumber.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public GetSerialNumber As RALVAVEL.OpenControl.GetSerialNumber
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetSerialNumberResponse
    
    ''' <summary>
    ''' Filled from GetSerialNumberR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public GetSerialNumberR As RALVAVEL.OpenControl.GetSerialNumberR
End Class

Partial Public Class GetSerialNumber
End Class

Partial Public Class GetSerialNumberR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class PutFileRequest
    
    ''' <summary>
    ''' Written as a PutFile element holding PathName, Data and Size in that order.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public PutFile As RALVAVEL.OpenControl.PutFile
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class PutFileResponse
    
    ''' <summary>
    ''' Status-only reply read from PutFileR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public PutFileR As RALVAVEL.OpenControl.PutFileR
End Class

<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:OPENcontrol")>  _
Partial Public Class PutFile
    
    ''' <summary>
    ''' Order 0. A Nothing path is left out of the message rather than sent empty.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property PathName As String
    
    ''' <summary>
    ''' The file content travels as one string element, so XML escaping of characters such as &lt;
    ''' and &amp; is applied during serialization.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property Data As String
    
    ''' <summary>
    ''' Sent as set by the caller; this class does not derive it from Data, so the two have to be
    ''' kept consistent outside it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property Size As Integer
End Class

<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:OPENcontrol")>  _
Partial Public Class PutFileR
    
    ''' <summary>
    ''' Status element read first from the reply.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property retval As Integer
    
    ''' <summary>
    ''' UShort at Order 1; values must fit 0 to 65535.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property ErrClass As UShort
    
    ''' <summary>
    ''' UShort at Order 2; no payload follows.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property ErrNum As UShort
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetFileRequest
    
    ''' <summary>
    ''' Request body part GetFile.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public GetFile As RALVAVEL.OpenControl.GetFile
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetFileResponse
    
    ''' <summary>
    ''' Receives GetFileR from the reply.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public GetFileR As RALVAVEL.OpenControl.GetFileR
End Class

Partial Public Class GetFile
End Class

Partial Public Class GetFileR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class PutBinaryFileRequest
    
    ''' <summary>
    ''' Written as PutBinaryFile in urn:OPENcontrol.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public PutBinaryFile As RALVAVEL.OpenControl.PutBinaryFile
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class PutBinaryFileResponse
    
    ''' <summary>
    ''' Read from PutBinaryFileR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public PutBinaryFileR As RALVAVEL.OpenControl.PutBinaryFileR
End Class

Partial Public Class PutBinaryFile
End Class

Partial Public Class PutBinaryFileR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetBinaryFileRequest
    
    ''' <summary>
    ''' The single body element, GetBinaryFile.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public GetBinaryFile As RALVAVEL.OpenControl.GetBinaryFile
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetBinaryFileResponse
    
    ''' <summary>
    ''' Filled from GetBinaryFileR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public GetBinaryFileR As RALVAVEL.OpenControl.GetBinaryFileR
End Class

Partial Public Class GetBinaryFile
End Class

Partial Public Class GetBinaryFileR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class LogFSSetSecurityLevelRequest
    
    ''' <summary>
    ''' Written as LogFSSetSecurityLevel directly under the body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public LogFSSetSecurityLevel As RALVAVEL.OpenControl.LogFSSetSecurityLevel
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class LogFSSetSecurityLevelResponse
    
    ''' <summary>
    ''' Receives LogFSSetSecurityLevelR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public LogFSSetSecurityLevelR As RALVAVEL.OpenControl.LogFSSetSecurityLevelR
End Class

Partial Public Class LogFSSetSecurityLevel
End Class

Partial Public Class LogFSSetSecurityLevelR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class LogFSGetSecurityLevelRequest
    
    ''' <summary>
    ''' Request body part LogFSGetSecurityLevel.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public LogFSGetSecurityLevel As RALVAVEL.OpenControl.LogFSGetSecurityLevel
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class LogFSGetSecurityLevelResponse
    
    ''' <summary>
    ''' Read from LogFSGetSecurityLevelR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public LogFSGetSecurityLevelR As RALVAVEL.OpenControl.LogFSGetSecurityLevelR
End Class

Partial Public Class LogFSGetSecurityLevel
End Class

Partial Public Class LogFSGetSecurityLevelR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class LogFSLongFileNamesRequest
    
    ''' <summary>
    ''' Written as LogFSLongFileNames, first and only in the body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public LogFSLongFileNames As RALVAVEL.OpenControl.LogFSLongFileNames
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class LogFSLongFileNamesResponse
    
    ''' <summary>
    ''' Filled from LogFSLongFileNamesR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public LogFSLongFileNamesR As RALVAVEL.OpenControl.LogFSLongFileNamesR
End Class

Partial Public Class LogFSLongFileNames
End Class

Partial Public Class LogFSLongFileNamesR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class LogFSGetNumDriveRequest
    
    ''' <summary>
    ''' The single body element, LogFSGetNumDrive.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public LogFSGetNumDrive As RALVAVEL.OpenControl.LogFSGetNumDrive
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class LogFSGetNumDriveResponse
    
    ''' <summary>
    ''' Receives LogFSGetNumDriveR from the reply.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public LogFSGetNumDriveR As RALVAVEL.OpenControl.LogFSGetNumDriveR
End Class

Partial Public Class LogFSGetNumDrive
End Class

Partial Public Class LogFSGetNumDriveR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class LogFSGetDriveListRequest
    
    ''' <summary>
    ''' Written as LogFSGetDriveList in urn:OPENcontrol.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public LogFSGetDriveList As RALVAVEL.OpenControl.LogFSGetDriveList
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class LogFSGetDriveListResponse
    
    ''' <summary>
    ''' Read from LogFSGetDriveListR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public LogFSGetDriveListR As RALVAVEL.OpenControl.LogFSGetDriveListR
End Class

Partial Public Class LogFSGetDriveList
End Class

Partial Public Class LogFSGetDriveListR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class LogFSGetHiddenDriveListRequest
    
    ''' <summary>
    ''' Request body part LogFSGetHiddenDriveList.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public LogFSGetHiddenDriveList As RALVAVEL.OpenControl.LogFSGetHiddenDriveList
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class LogFSGetHiddenDriveListResponse
    
    ''' <summary>
    ''' Filled from LogFSGetHiddenDriveListR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public LogFSGetHiddenDriveListR As RALVAVEL.OpenControl.LogFSGetHiddenDriveListR
End Class

Partial Public Class LogFSGetHiddenDriveList
End Class

Partial Public Class LogFSGetHiddenDriveListR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class LogFSGetDrivePathRequest
    
    ''' <summary>
    ''' Written as LogFSGetDrivePath directly under the body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public LogFSGetDrivePath As RALVAVEL.OpenControl.LogFSGetDrivePath
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class LogFSGetDrivePathResponse
    
    ''' <summary>
    ''' Receives LogFSGetDrivePathR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public LogFSGetDrivePathR As RALVAVEL.OpenControl.LogFSGetDrivePathR
End Class

Partial Public Class LogFSGetDrivePath
End Class

Partial Public Class LogFSGetDrivePathR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class LogFSAddDriveRequest
    
    ''' <summary>
    ''' The single body element, LogFSAddDrive.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public LogFSAddDrive As RALVAVEL.OpenControl.LogFSAddDrive
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class LogFSAddDriveResponse
    
    ''' <summary>
    ''' Read from LogFSAddDriveR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public LogFSAddDriveR As RALVAVEL.OpenControl.LogFSAddDriveR
End Class

Partial Public Class LogFSAddDrive
End Class

Partial Public Class LogFSAddDriveR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class LogFSRemoveDriveRequest
    
    ''' <summary>
    ''' Written as LogFSRemoveDrive in urn:OPENcontrol.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public LogFSRemoveDrive As RALVAVEL.OpenControl.LogFSRemoveDrive
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class LogFSRemoveDriveResponse
    
    ''' <summary>
    ''' Filled from LogFSRemoveDriveR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public LogFSRemoveDriveR As RALVAVEL.OpenControl.LogFSRemoveDriveR
End Class

Partial Public Class LogFSRemoveDrive
End Class

Partial Public Class LogFSRemoveDriveR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class LogFSReloadDriveListRequest
    
    ''' <summary>
    ''' Request body part LogFSReloadDriveList.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public LogFSReloadDriveList As RALVAVEL.OpenControl.LogFSReloadDriveList
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class LogFSReloadDriveListResponse
    
    ''' <summary>
    ''' Receives LogFSReloadDriveListR from the reply.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public LogFSReloadDriveListR As RALVAVEL.OpenControl.LogFSReloadDriveListR
End Class

Partial Public Class LogFSReloadDriveList
End Class

Partial Public Class LogFSReloadDriveListR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class LogFSCreateDirRequest
    
    ''' <summary>
    ''' Written as LogFSCreateDir, first and only in the body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public LogFSCreateDir As RALVAVEL.OpenControl.LogFSCreateDir
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class LogFSCreateDirResponse
    
    ''' <summary>
    ''' Read from LogFSCreateDirR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public LogFSCreateDirR As RALVAVEL.OpenControl.LogFSCreateDirR
End Class

Partial Public Class LogFSCreateDir
End Class

Partial Public Class LogFSCreateDirR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class LogFSCreateFileRequest
    
    ''' <summary>
    ''' The single body element, LogFSCreateFile.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public LogFSCreateFile As RALVAVEL.OpenControl.LogFSCreateFile
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class LogFSCreateFileResponse
    
    ''' <summary>
    ''' Filled from LogFSCreateFileR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public LogFSCreateFileR As RALVAVEL.OpenControl.LogFSCreateFileR
End Class

Partial Public Class LogFSCreateFile
End Class

Partial Public Class LogFSCreateFileR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class LogFSGetFileSizeRequest
    
    ''' <summary>
    ''' Written as LogFSGetFileSize in urn:OPENcontrol.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public LogFSGetFileSize As RALVAVEL.OpenControl.LogFSGetFileSize
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class LogFSGetFileSizeResponse
    
    ''' <summary>
    ''' Receives LogFSGetFileSizeR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public LogFSGetFileSizeR As RALVAVEL.OpenControl.LogFSGetFileSizeR
End Class

Partial Public Class LogFSGetFileSize
End Class

Partial Public Class LogFSGetFileSizeR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class LogFSGetFileAttribRequest
    
    ''' <summary>
    ''' Request body part LogFSGetFileAttrib.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public LogFSGetFileAttrib As RALVAVEL.OpenControl.LogFSGetFileAttrib
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class LogFSGetFileAttribResponse
    
    ''' <summary>
    ''' Read from LogFSGetFileAttribR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public LogFSGetFileAttribR As RALVAVEL.OpenControl.LogFSGetFileAttribR
End Class

Partial Public Class LogFSGetFileAttrib
End Class

Partial Public Class LogFSGetFileAttribR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class LogFSSetFileAttribRequest
    
    ''' <summary>
    ''' Written as LogFSSetFileAttrib directly under the body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public LogFSSetFileAttrib As RALVAVEL.OpenControl.LogFSSetFileAttrib
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class LogFSSetFileAttribResponse
    
    ''' <summary>
    ''' Filled from LogFSSetFileAttribR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public LogFSSetFileAttribR As RALVAVEL.OpenControl.LogFSSetFileAttribR
End Class

Partial Public Class LogFSSetFileAttrib
End Class

Partial Public Class LogFSSetFileAttribR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class LogFSChangeFileAttribRequest
    
    ''' <summary>
    ''' The single body element, LogFSChangeFileAttrib.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public LogFSChangeFileAttrib As RALVAVEL.OpenControl.LogFSChangeFileAttrib
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class LogFSChangeFileAttribResponse
    
    ''' <summary>
    ''' Receives LogFSChangeFileAttribR from the reply.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public LogFSChangeFileAttribR As RALVAVEL.OpenControl.LogFSChangeFileAttribR
End Class

Partial Public Class LogFSChangeFileAttrib
End Class

Partial Public Class LogFSChangeFileAttribR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class LogFSFindFirstRequest
    
    ''' <summary>
    ''' Written as LogFSFindFirst in urn:OPENcontrol.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public LogFSFindFirst As RALVAVEL.OpenControl.LogFSFindFirst
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class LogFSFindFirstResponse
    
    ''' <summary>
    ''' Read from LogFSFindFirstR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public LogFSFindFirstR As RALVAVEL.OpenControl.LogFSFindFirstR
End Class

Partial Public Class LogFSFindFirst
End Class

Partial Public Class LogFSFindFirstR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class LogFSFindNextRequest
    
    ''' <summary>
    ''' Request body part LogFSFindNext.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public LogFSFindNext As RALVAVEL.OpenControl.LogFSFindNext
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class LogFSFindNextResponse
    
    ''' <summary>
    ''' Filled from LogFSFindNextR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public LogFSFindNextR As RALVAVEL.OpenControl.LogFSFindNextR
End Class

Partial Public Class LogFSFindNext
End Class

Partial Public Class LogFSFindNextR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class LogFSFindCloseRequest
    
    ''' <summary>
    ''' Written as LogFSFindClose, first and only in the body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public LogFSFindClose As RALVAVEL.OpenControl.LogFSFindClose
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class LogFSFindCloseResponse
    
    ''' <summary>
    ''' Receives LogFSFindCloseR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public LogFSFindCloseR As RALVAVEL.OpenControl.LogFSFindCloseR
End Class

Partial Public Class LogFSFindClose
End Class

Partial Public Class LogFSFindCloseR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class LogFSRemoveFileRequest
    
    ''' <summary>
    ''' The single body element, LogFSRemoveFile.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public LogFSRemoveFile As RALVAVEL.OpenControl.LogFSRemoveFile
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class LogFSRemoveFileResponse
    
    ''' <summary>
    ''' Read from LogFSRemoveFileR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public LogFSRemoveFileR As RALVAVEL.OpenControl.LogFSRemoveFileR
End Class

Partial Public Class LogFSRemoveFile
End Class

Partial Public Class LogFSRemoveFileR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class LogFSRemoveDirRequest
    
    ''' <summary>
    ''' Written as LogFSRemoveDir in urn:OPENcontrol.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public LogFSRemoveDir As RALVAVEL.OpenControl.LogFSRemoveDir
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class LogFSRemoveDirResponse
    
    ''' <summary>
    ''' Filled from LogFSRemoveDirR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public LogFSRemoveDirR As RALVAVEL.OpenControl.LogFSRemoveDirR
End Class

Partial Public Class LogFSRemoveDir
End Class

Partial Public Class LogFSRemoveDirR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class LogFSRenameRequest
    
    ''' <summary>
    ''' Request body part LogFSRename.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public LogFSRename As RALVAVEL.OpenControl.LogFSRename
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class LogFSRenameResponse
    
    ''' <summary>
    ''' Receives LogFSRenameR from the reply.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public LogFSRenameR As RALVAVEL.OpenControl.LogFSRenameR
End Class

Partial Public Class LogFSRename
End Class

Partial Public Class LogFSRenameR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class LogFSCopyFileRequest
    
    ''' <summary>
    ''' Written as LogFSCopyFile directly under the body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public LogFSCopyFile As RALVAVEL.OpenControl.LogFSCopyFile
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class LogFSCopyFileResponse
    
    ''' <summary>
    ''' Read from LogFSCopyFileR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public LogFSCopyFileR As RALVAVEL.OpenControl.LogFSCopyFileR
End Class

Partial Public Class LogFSCopyFile
End Class

Partial Public Class LogFSCopyFileR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class LogFSGetInfoRequest
    
    ''' <summary>
    ''' The single body element, LogFSGetInfo.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public LogFSGetInfo As RALVAVEL.OpenControl.LogFSGetInfo
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class LogFSGetInfoResponse
    
    ''' <summary>
    ''' Filled from LogFSGetInfoR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public LogFSGetInfoR As RALVAVEL.OpenControl.LogFSGetInfoR
End Class

Partial Public Class LogFSGetInfo
End Class

Partial Public Class LogFSGetInfoR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetAvailableCustomEventsRequest
    
    ''' <summary>
    ''' Written as GetAvailableCustomEvents in urn:OPENcontrol.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public GetAvailableCustomEvents As RALVAVEL.OpenControl.GetAvailableCustomEvents
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetAvailableCustomEventsResponse
    
    ''' <summary>
    ''' Receives GetAvailableCustomEventsR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public GetAvailableCustomEventsR As RALVAVEL.OpenControl.GetAvailableCustomEventsR
End Class

Partial Public Class GetAvailableCustomEvents
End Class

Partial Public Class GetAvailableCustomEventsR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetSysTickRequest
    
    ''' <summary>
    ''' Request body part GetSysTick.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public GetSysTick As RALVAVEL.OpenControl.GetSysTick
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetSysTickResponse
    
    ''' <summary>
    ''' Read from GetSysTickR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public GetSysTickR As RALVAVEL.OpenControl.GetSysTickR
End Class

Partial Public Class GetSysTick
End Class

Partial Public Class GetSysTickR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetProcessConfNumRequest
    
    ''' <summary>
    ''' Written as GetProcessConfNum, first and only in the body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public GetProcessConfNum As RALVAVEL.OpenControl.GetProcessConfNum
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetProcessConfNumResponse
    
    ''' <summary>
    ''' Filled from GetProcessConfNumR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public GetProcessConfNumR As RALVAVEL.OpenControl.GetProcessConfNumR
End Class

Partial Public Class GetProcessConfNum
End Class

Partial Public Class GetProcessConfNumR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class MonOpenChannelRequest
    
    ''' <summary>
    ''' The single body element, MonOpenChannel.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public MonOpenChannel As RALVAVEL.OpenControl.MonOpenChannel
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class MonOpenChannelResponse
    
    ''' <summary>
    ''' Receives MonOpenChannelR from the reply.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public MonOpenChannelR As RALVAVEL.OpenControl.MonOpenChannelR
End Class

Partial Public Class MonOpenChannel
End Class

Partial Public Class MonOpenChannelR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class MonCloseChannelRequest
    
    ''' <summary>
    ''' Written as MonCloseChannel in urn:OPENcontrol.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public MonCloseChannel As RALVAVEL.OpenControl.MonCloseChannel
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class MonCloseChannelResponse
    
    ''' <summary>
    ''' Read from MonCloseChannelR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public MonCloseChannelR As RALVAVEL.OpenControl.MonCloseChannelR
End Class

Partial Public Class MonCloseChannel
End Class

Partial Public Class MonCloseChannelR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class MonAddVariableRequest
    
    ''' <summary>
    ''' Request body part MonAddVariable.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public MonAddVariable As RALVAVEL.OpenControl.MonAddVariable
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class MonAddVariableResponse
    
    ''' <summary>
    ''' Filled from MonAddVariableR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public MonAddVariableR As RALVAVEL.OpenControl.MonAddVariableR
End Class

Partial Public Class MonAddVariable
End Class

Partial Public Class MonAddVariableR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class MonDeleteVariableRequest
    
    ''' <summary>
    ''' Written as MonDeleteVariable directly under the body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public MonDeleteVariable As RALVAVEL.OpenControl.MonDeleteVariable
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class MonDeleteVariableResponse
    
    ''' <summary>
    ''' Receives MonDeleteVariableR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public MonDeleteVariableR As RALVAVEL.OpenControl.MonDeleteVariableR
End Class

Partial Public Class MonDeleteVariable
End Class

Partial Public Class MonDeleteVariableR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class MonStartSamplingRequest
    
    ''' <summary>
    ''' The single body element, MonStartSampling.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public MonStartSampling As RALVAVEL.OpenControl.MonStartSampling
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class MonStartSamplingResponse
    
    ''' <summary>
    ''' Read from MonStartSamplingR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public MonStartSamplingR As RALVAVEL.OpenControl.MonStartSamplingR
End Class

Partial Public Class MonStartSampling
End Class

Partial Public Class MonStartSamplingR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class MonStopSamplingRequest
    
    ''' <summary>
    ''' Written as MonStopSampling in urn:OPENcontrol.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public MonStopSampling As RALVAVEL.OpenControl.MonStopSampling
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class MonStopSamplingResponse
    
    ''' <summary>
    ''' Filled from MonStopSamplingR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public MonStopSamplingR As RALVAVEL.OpenControl.MonStopSamplingR
End Class

Partial Public Class MonStopSampling
End Class

Partial Public Class MonStopSamplingR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class MonGetVariableRequest
    
    ''' <summary>
    ''' Request body part MonGetVariable.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public MonGetVariable As RALVAVEL.OpenControl.MonGetVariable
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class MonGetVariableResponse
    
    ''' <summary>
    ''' Receives MonGetVariableR from the reply.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public MonGetVariableR As RALVAVEL.OpenControl.MonGetVariableR
End Class

Partial Public Class MonGetVariable
End Class

Partial Public Class MonGetVariableR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class CheckHistoryRequest
    
    ''' <summary>
    ''' Written as CheckHistory, first and only in the body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public CheckHistory As RALVAVEL.OpenControl.CheckHistory
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class CheckHistoryResponse
    
    ''' <summary>
    ''' Read from CheckHistoryR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public CheckHistoryR As RALVAVEL.OpenControl.CheckHistoryR
End Class

Partial Public Class CheckHistory
End Class

Partial Public Class CheckHistoryR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class ReadHistoryEmergMsgRequest
    
    ''' <summary>
    ''' The single body element, ReadHistoryEmergMsg.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public ReadHistoryEmergMsg As RALVAVEL.OpenControl.ReadHistoryEmergMsg
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class ReadHistoryEmergMsgResponse
    
    ''' <summary>
    ''' Filled from ReadHistoryEmergMsgR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public ReadHistoryEmergMsgR As RALVAVEL.OpenControl.ReadHistoryEmergMsgR
End Class

Partial Public Class ReadHistoryEmergMsg
End Class

Partial Public Class ReadHistoryEmergMsgR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class ReadHistoryErrorMsgRequest
    
    ''' <summary>
    ''' Written as ReadHistoryErrorMsg in urn:OPENcontrol.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public ReadHistoryErrorMsg As RALVAVEL.OpenControl.ReadHistoryErrorMsg
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class ReadHistoryErrorMsgResponse
    
    ''' <summary>
    ''' Receives ReadHistoryErrorMsgR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public ReadHistoryErrorMsgR As RALVAVEL.OpenControl.ReadHistoryErrorMsgR
End Class

Partial Public Class ReadHistoryErrorMsg
End Class

Partial Public Class ReadHistoryErrorMsgR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class ReadHistoryLogMsgRequest
    
    ''' <summary>
    ''' Request body part ReadHistoryLogMsg.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public ReadHistoryLogMsg As RALVAVEL.OpenControl.ReadHistoryLogMsg
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class ReadHistoryLogMsgResponse
    
    ''' <summary>
    ''' Read from ReadHistoryLogMsgR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public ReadHistoryLogMsgR As RALVAVEL.OpenControl.ReadHistoryLogMsgR
End Class

Partial Public Class ReadHistoryLogMsg
End Class

Partial Public Class ReadHistoryLogMsgR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class ReadHistoryAnomalyMsgRequest
    
    ''' <summary>
    ''' Written as ReadHistoryAnomalyMsg directly under the body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public ReadHistoryAnomalyMsg As RALVAVEL.OpenControl.ReadHistoryAnomalyMsg
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class ReadHistoryAnomalyMsgResponse
    
    ''' <summary>
    ''' Filled from ReadHistoryAnomalyMsgR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public ReadHistoryAnomalyMsgR As RALVAVEL.OpenControl.ReadHistoryAnomalyMsgR
End Class

Partial Public Class ReadHistoryAnomalyMsg
End Class

Partial Public Class ReadHistoryAnomalyMsgR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class ReadCurrentErrorMsgRequest
    
    ''' <summary>
    ''' The single body element, ReadCurrentErrorMsg.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public ReadCurrentErrorMsg As RALVAVEL.OpenControl.ReadCurrentErrorMsg
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class ReadCurrentErrorMsgResponse
    
    ''' <summary>
    ''' Receives ReadCurrentErrorMsgR from the reply.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public ReadCurrentErrorMsgR As RALVAVEL.OpenControl.ReadCurrentErrorMsgR
End Class

Partial Public Class ReadCurrentErrorMsg
End Class

Partial Public Class ReadCurrentErrorMsgR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class ReadCurrentEmergMsgRequest
    
    ''' <summary>
    ''' Written as ReadCurrentEmergMsg in urn:OPENcontrol.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public ReadCurrentEmergMsg As RALVAVEL.OpenControl.ReadCurrentEmergMsg
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class ReadCurrentEmergMsgResponse
    
    ''' <summary>
    ''' Read from ReadCurrentEmergMsgR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public ReadCurrentEmergMsgR As RALVAVEL.OpenControl.ReadCurrentEmergMsgR
End Class

Partial Public Class ReadCurrentEmergMsg
End Class

Partial Public Class ReadCurrentEmergMsgR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class ReadCurrentAnomalyMsgRequest
    
    ''' <summary>
    ''' Request body part ReadCurrentAnomalyMsg.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public ReadCurrentAnomalyMsg As RALVAVEL.OpenControl.ReadCurrentAnomalyMsg
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class ReadCurrentAnomalyMsgResponse
    
    ''' <summary>
    ''' Filled from ReadCurrentAnomalyMsgR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public ReadCurrentAnomalyMsgR As RALVAVEL.OpenControl.ReadCurrentAnomalyMsgR
End Class

Partial Public Class ReadCurrentAnomalyMsg
End Class

Partial Public Class ReadCurrentAnomalyMsgR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetPTechSizesRequest
    
    ''' <summary>
    ''' Written as GetPTechSizes, first and only in the body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public GetPTechSizes As RALVAVEL.OpenControl.GetPTechSizes
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetPTechSizesResponse
    
    ''' <summary>
    ''' Receives GetPTechSizesR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public GetPTechSizesR As RALVAVEL.OpenControl.GetPTechSizesR
End Class

Partial Public Class GetPTechSizes
End Class

Partial Public Class GetPTechSizesR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class LoadPTechRequest
    
    ''' <summary>
    ''' The single body element, LoadPTech.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public LoadPTech As RALVAVEL.OpenControl.LoadPTech
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class LoadPTechResponse
    
    ''' <summary>
    ''' Read from LoadPTechR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public LoadPTechR As RALVAVEL.OpenControl.LoadPTechR
End Class

Partial Public Class LoadPTech
End Class

Partial Public Class LoadPTechR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetMarkerInfoRequest
    
    ''' <summary>
    ''' Written as GetMarkerInfo in urn:OPENcontrol.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public GetMarkerInfo As RALVAVEL.OpenControl.GetMarkerInfo
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetMarkerInfoResponse
    
    ''' <summary>
    ''' Filled from GetMarkerInfoR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public GetMarkerInfoR As RALVAVEL.OpenControl.GetMarkerInfoR
End Class

Partial Public Class GetMarkerInfo
End Class

Partial Public Class GetMarkerInfoR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class ManagePartProgramRequest
    
    ''' <summary>
    ''' Request body part ManagePartProgram.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public ManagePartProgram As RALVAVEL.OpenControl.ManagePartProgram
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class ManagePartProgramResponse
    
    ''' <summary>
    ''' Receives ManagePartProgramR from the reply.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public ManagePartProgramR As RALVAVEL.OpenControl.ManagePartProgramR
End Class

Partial Public Class ManagePartProgram
End Class

Partial Public Class ManagePartProgramR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class LogFSOpenFileRequest
    
    ''' <summary>
    ''' Written as LogFSOpenFile directly under the body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public LogFSOpenFile As RALVAVEL.OpenControl.LogFSOpenFile
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class LogFSOpenFileResponse
    
    ''' <summary>
    ''' Read from LogFSOpenFileR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public LogFSOpenFileR As RALVAVEL.OpenControl.LogFSOpenFileR
End Class

Partial Public Class LogFSOpenFile
End Class

Partial Public Class LogFSOpenFileR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class LogFSCloseFileRequest
    
    ''' <summary>
    ''' The single body element, LogFSCloseFile.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public LogFSCloseFile As RALVAVEL.OpenControl.LogFSCloseFile
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class LogFSCloseFileResponse
    
    ''' <summary>
    ''' Filled from LogFSCloseFileR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public LogFSCloseFileR As RALVAVEL.OpenControl.LogFSCloseFileR
End Class

Partial Public Class LogFSCloseFile
End Class

Partial Public Class LogFSCloseFileR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class LogFSWriteRecordRequest
    
    ''' <summary>
    ''' Written as LogFSWriteRecord in urn:OPENcontrol.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public LogFSWriteRecord As RALVAVEL.OpenControl.LogFSWriteRecord
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class LogFSWriteRecordResponse
    
    ''' <summary>
    ''' Receives LogFSWriteRecordR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public LogFSWriteRecordR As RALVAVEL.OpenControl.LogFSWriteRecordR
End Class

Partial Public Class LogFSWriteRecord
End Class

Partial Public Class LogFSWriteRecordR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class LogFSReadRecordRequest
    
    ''' <summary>
    ''' Request body part LogFSReadRecord.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public LogFSReadRecord As RALVAVEL.OpenControl.LogFSReadRecord
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class LogFSReadRecordResponse
    
    ''' <summary>
    ''' Read from LogFSReadRecordR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public LogFSReadRecordR As RALVAVEL.OpenControl.LogFSReadRecordR
End Class

Partial Public Class LogFSReadRecord
End Class

Partial Public Class LogFSReadRecordR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class ReadRemapDefinitionsRequest
    
    ''' <summary>
    ''' Written as ReadRemapDefinitions, first and only in the body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public ReadRemapDefinitions As RALVAVEL.OpenControl.ReadRemapDefinitions
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class ReadRemapDefinitionsResponse
    
    ''' <summary>
    ''' Filled from ReadRemapDefinitionsR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public ReadRemapDefinitionsR As RALVAVEL.OpenControl.ReadRemapDefinitionsR
End Class

Partial Public Class ReadRemapDefinitions
End Class

Partial Public Class ReadRemapDefinitionsR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class WriteRemapDefinitionsRequest
    
    ''' <summary>
    ''' The single body element, WriteRemapDefinitions.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public WriteRemapDefinitions As RALVAVEL.OpenControl.WriteRemapDefinitions
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class WriteRemapDefinitionsResponse
    
    ''' <summary>
    ''' Receives WriteRemapDefinitionsR from the reply.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public WriteRemapDefinitionsR As RALVAVEL.OpenControl.WriteRemapDefinitionsR
End Class

Partial Public Class WriteRemapDefinitions
End Class

Partial Public Class WriteRemapDefinitionsR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetServoParRequest
    
    ''' <summary>
    ''' Written as GetServoPar in urn:OPENcontrol.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public GetServoPar As RALVAVEL.OpenControl.GetServoPar
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetServoParResponse
    
    ''' <summary>
    ''' Read from GetServoParR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public GetServoParR As RALVAVEL.OpenControl.GetServoParR
End Class

Partial Public Class GetServoPar
End Class

Partial Public Class GetServoParR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class SetServoParRequest
    
    ''' <summary>
    ''' Request body part SetServoPar.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public SetServoPar As RALVAVEL.OpenControl.SetServoPar
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class SetServoParResponse
    
    ''' <summary>
    ''' Filled from SetServoParR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public SetServoParR As RALVAVEL.OpenControl.SetServoParR
End Class

Partial Public Class SetServoPar
End Class

Partial Public Class SetServoParR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetCNCRegKeyRequest
    
    ''' <summary>
    ''' Written as GetCNCRegKey directly under the body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public GetCNCRegKey As RALVAVEL.OpenControl.GetCNCRegKey
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetCNCRegKeyResponse
    
    ''' <summary>
    ''' Receives GetCNCRegKeyR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public GetCNCRegKeyR As RALVAVEL.OpenControl.GetCNCRegKeyR
End Class

Partial Public Class GetCNCRegKey
End Class

Partial Public Class GetCNCRegKeyR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class SetIpAddressRequest
    
    ''' <summary>
    ''' The single body element, SetIpAddress.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public SetIpAddress As RALVAVEL.OpenControl.SetIpAddress
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class SetIpAddressResponse
    
    ''' <summary>
    ''' Read from SetIpAddressR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public SetIpAddressR As RALVAVEL.OpenControl.SetIpAddressR
End Class

Partial Public Class SetIpAddress
End Class

Partial Public Class SetIpAddressR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetProcInInputRequest
    
    ''' <summary>
    ''' Written as GetProcInInput in urn:OPENcontrol.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public GetProcInInput As RALVAVEL.OpenControl.GetProcInInput
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class GetProcInInputResponse
    
    ''' <summary>
    ''' Filled from GetProcInInputR.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public GetProcInInputR As RALVAVEL.OpenControl.GetProcInInputR
End Class

Partial Public Class GetProcInInput
End Class

Partial Public Class GetProcInInputR
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class SndProcInpDataRequest
    
    ''' <summary>
    ''' Request body part SndProcInpData, the last operation declared in the contract.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public SndProcInpData As RALVAVEL.OpenControl.SndProcInpData
End Class

<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class SndProcInpDataResponse
    
    ''' <summary>
    ''' Receives SndProcInpDataR from the reply; renaming this field changes the element WCF reads.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0)>  _
    Public SndProcInpDataR As RALVAVEL.OpenControl.SndProcInpDataR
End Class

Partial Public Class SndProcInpData
End Class

Partial Public Class SndProcInpDataR
End Class
