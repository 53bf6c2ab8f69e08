' Wraps a set of remote LogFS operations exposed through a WCF client channel, giving most of them
' both a blocking form and a Task-based form. For each operation there are two methods. One
' implements the contract interface and hands a ready-made request wrapper straight to
' MyBase.Channel. The other is a public convenience method that builds that wrapper from a bare
' body object and calls back through the interface; in the blocking form it then returns only the
' result member of the response wrapper. The class keeps no fields of its own here, so calls share
' only the channel that ClientBase manages. Nothing links one call to the next, so any state that
' one operation needs from another has to travel in the request and response objects.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Xml.Serialization


Partial Public Class OPENcontrolPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of RALVAVEL.OpenControl.OPENcontrolPortType)
    Implements RALVAVEL.OpenControl.OPENcontrolPortType
    
    ''' <summary>
    ''' Explicit implementation of the contract's LogFSLongFileNamesAsync under a different public
    ''' name. EditorBrowsableState.Advanced hides it from default IntelliSense lists, which steers
    ''' callers to the body-only overload below. It expects an already-built request wrapper.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_LogFSLongFileNamesAsync(ByVal request As RALVAVEL.OpenControl.LogFSLongFileNamesRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSLongFileNamesResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.LogFSLongFileNamesAsync
        ' MyBase.Channel is the contract channel that ClientBase supplies. The Task is handed back
        ' without being awaited, so whoever awaits it sees the completion and any fault.
        Return MyBase.Channel.LogFSLongFileNamesAsync(request)
    End Function
    
    ''' <summary>
    ''' Convenience overload that takes only the body object. Unlike the blocking methods in this
    ''' class, it returns the whole response wrapper rather than an unwrapped result.
    ''' </summary>
    Public Function LogFSLongFileNamesAsync(ByVal LogFSLongFileNames As RALVAVEL.OpenControl.LogFSLongFileNames) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSLongFileNamesResponse)
        ' A new wrapper is built on every call, so two overlapping calls never share a request
        ' instance.
        Dim inValue As RALVAVEL.OpenControl.LogFSLongFileNamesRequest = New RALVAVEL.OpenControl.LogFSLongFileNamesRequest()
        inValue.LogFSLongFileNames = LogFSLongFileNames
        ' Casting Me to the contract interface reaches
        ' OpenControl_OPENcontrolPortType_LogFSLongFileNamesAsync through its Implements clause.
        ' If that clause were dropped or pointed elsewhere, this line would stop reaching the
        ' channel.
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).LogFSLongFileNamesAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Blocking implementation of the contract member. It holds the calling thread until the
    ''' channel yields the response wrapper or throws. No exception is caught anywhere in this
    ''' class, so channel and fault exceptions reach the original caller unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_LogFSGetNumDrive(ByVal request As RALVAVEL.OpenControl.LogFSGetNumDriveRequest) As RALVAVEL.OpenControl.LogFSGetNumDriveResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.LogFSGetNumDrive
        ' Direct pass-through: the request wrapper reaches the channel exactly as received, with
        ' no validation or copying.
        Return MyBase.Channel.LogFSGetNumDrive(request)
    End Function
    
    ''' <summary>
    ''' The parameter carries the suffix 1 because inside a VB Function the function's own name
    ''' denotes its implicit return variable. A parameter with the same name would clash with it.
    ''' The Async overloads don't need the suffix, since their names end in Async.
    ''' </summary>
    Public Function LogFSGetNumDrive(ByVal LogFSGetNumDrive1 As RALVAVEL.OpenControl.LogFSGetNumDrive) As RALVAVEL.OpenControl.LogFSGetNumDriveR
        Dim inValue As RALVAVEL.OpenControl.LogFSGetNumDriveRequest = New RALVAVEL.OpenControl.LogFSGetNumDriveRequest()
        ' The body is stored as given; a Nothing argument is forwarded, and its handling is left
        ' to serialization and the service.
        inValue.LogFSGetNumDrive = LogFSGetNumDrive1
        ' Going through the interface means this overload and external callers of the contract
        ' share one path to the channel.
        Dim retVal As RALVAVEL.OpenControl.LogFSGetNumDriveResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).LogFSGetNumDrive(inValue)
        ' Only the result member is returned and the wrapper is discarded. retVal is read without
        ' a Nothing check, so a Nothing response would raise NullReferenceException here. Example
        ' trace: body b gives inValue.LogFSGetNumDrive = b, which gives
        ' Channel.LogFSGetNumDrive(inValue), which gives the response's LogFSGetNumDriveR.
        Return retVal.LogFSGetNumDriveR
    End Function
    
    ''' <summary>
    ''' Task-returning implementation of the same operation. It is hidden from default IntelliSense
    ''' like the other interface members.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_LogFSGetNumDriveAsync(ByVal request As RALVAVEL.OpenControl.LogFSGetNumDriveRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSGetNumDriveResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.LogFSGetNumDriveAsync
        ' The channel call starts the operation; the Task carries the response wrapper once it
        ' completes.
        Return MyBase.Channel.LogFSGetNumDriveAsync(request)
    End Function
    
    ''' <summary>
    ''' No suffix is needed on the parameter here, because the method name ends in Async and differs
    ''' from the parameter name. The caller gets the full response and must read LogFSGetNumDriveR
    ''' after awaiting.
    ''' </summary>
    Public Function LogFSGetNumDriveAsync(ByVal LogFSGetNumDrive As RALVAVEL.OpenControl.LogFSGetNumDrive) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSGetNumDriveResponse)
        Dim inValue As RALVAVEL.OpenControl.LogFSGetNumDriveRequest = New RALVAVEL.OpenControl.LogFSGetNumDriveRequest()
        inValue.LogFSGetNumDrive = LogFSGetNumDrive
        ' Interface dispatch lands on OpenControl_OPENcontrolPortType_LogFSGetNumDriveAsync.
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).LogFSGetNumDriveAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Blocking contract member for LogFSGetDriveList. The request goes to the channel untouched.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_LogFSGetDriveList(ByVal request As RALVAVEL.OpenControl.LogFSGetDriveListRequest) As RALVAVEL.OpenControl.LogFSGetDriveListResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.LogFSGetDriveList
        Return MyBase.Channel.LogFSGetDriveList(request)
    End Function
    
    ''' <summary>
    ''' Builds the request wrapper from the body and returns just LogFSGetDriveListR. The list
    ''' reflects the moment of the call, because nothing here caches it.
    ''' </summary>
    Public Function LogFSGetDriveList(ByVal LogFSGetDriveList1 As RALVAVEL.OpenControl.LogFSGetDriveList) As RALVAVEL.OpenControl.LogFSGetDriveListR
        Dim inValue As RALVAVEL.OpenControl.LogFSGetDriveListRequest = New RALVAVEL.OpenControl.LogFSGetDriveListRequest()
        inValue.LogFSGetDriveList = LogFSGetDriveList1
        Dim retVal As RALVAVEL.OpenControl.LogFSGetDriveListResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).LogFSGetDriveList(inValue)
        ' Unwraps the result member; a Nothing response fails here with NullReferenceException.
        Return retVal.LogFSGetDriveListR
    End Function
    
    ''' <summary>
    ''' Async contract member; it returns the channel's Task as is.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_LogFSGetDriveListAsync(ByVal request As RALVAVEL.OpenControl.LogFSGetDriveListRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSGetDriveListResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.LogFSGetDriveListAsync
        Return MyBase.Channel.LogFSGetDriveListAsync(request)
    End Function
    
    ''' <summary>
    ''' Async overload. Callers unwrap LogFSGetDriveListR themselves after awaiting, because the
    ''' wrapper is not stripped here.
    ''' </summary>
    Public Function LogFSGetDriveListAsync(ByVal LogFSGetDriveList As RALVAVEL.OpenControl.LogFSGetDriveList) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSGetDriveListResponse)
        Dim inValue As RALVAVEL.OpenControl.LogFSGetDriveListRequest = New RALVAVEL.OpenControl.LogFSGetDriveListRequest()
        inValue.LogFSGetDriveList = LogFSGetDriveList
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).LogFSGetDriveListAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Blocking contract member for LogFSGetHiddenDriveList, with request and response types
    ''' separate from those of LogFSGetDriveList.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_LogFSGetHiddenDriveList(ByVal request As RALVAVEL.OpenControl.LogFSGetHiddenDriveListRequest) As RALVAVEL.OpenControl.LogFSGetHiddenDriveListResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.LogFSGetHiddenDriveList
        Return MyBase.Channel.LogFSGetHiddenDriveList(request)
    End Function
    
    ''' <summary>
    ''' Same shape as LogFSGetDriveList, but with its own message types. The two lists come from
    ''' separate calls, and nothing in this class merges or compares them.
    ''' </summary>
    Public Function LogFSGetHiddenDriveList(ByVal LogFSGetHiddenDriveList1 As RALVAVEL.OpenControl.LogFSGetHiddenDriveList) As RALVAVEL.OpenControl.LogFSGetHiddenDriveListR
        Dim inValue As RALVAVEL.OpenControl.LogFSGetHiddenDriveListRequest = New RALVAVEL.OpenControl.LogFSGetHiddenDriveListRequest()
        inValue.LogFSGetHiddenDriveList = LogFSGetHiddenDriveList1
        Dim retVal As RALVAVEL.OpenControl.LogFSGetHiddenDriveListResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).LogFSGetHiddenDriveList(inValue)
        ' Returns only LogFSGetHiddenDriveListR from the response wrapper.
        Return retVal.LogFSGetHiddenDriveListR
    End Function
    
    ''' <summary>
    ''' Task-returning contract member; it forwards to the channel without awaiting.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_LogFSGetHiddenDriveListAsync(ByVal request As RALVAVEL.OpenControl.LogFSGetHiddenDriveListRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSGetHiddenDriveListResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.LogFSGetHiddenDriveListAsync
        Return MyBase.Channel.LogFSGetHiddenDriveListAsync(request)
    End Function
    
    ''' <summary>
    ''' Async overload; the result member stays inside the returned response wrapper.
    ''' </summary>
    Public Function LogFSGetHiddenDriveListAsync(ByVal LogFSGetHiddenDriveList As RALVAVEL.OpenControl.LogFSGetHiddenDriveList) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSGetHiddenDriveListResponse)
        Dim inValue As RALVAVEL.OpenControl.LogFSGetHiddenDriveListRequest = New RALVAVEL.OpenControl.LogFSGetHiddenDriveListRequest()
        inValue.LogFSGetHiddenDriveList = LogFSGetHiddenDriveList
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).LogFSGetHiddenDriveListAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Blocking contract member for LogFSGetDrivePath; the request wrapper passes straight through.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_LogFSGetDrivePath(ByVal request As RALVAVEL.OpenControl.LogFSGetDrivePathRequest) As RALVAVEL.OpenControl.LogFSGetDrivePathResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.LogFSGetDrivePath
        Return MyBase.Channel.LogFSGetDrivePath(request)
    End Function
    
    ''' <summary>
    ''' Convenience form: wraps the body, calls through the interface, and unwraps
    ''' LogFSGetDrivePathR.
    ''' </summary>
    Public Function LogFSGetDrivePath(ByVal LogFSGetDrivePath1 As RALVAVEL.OpenControl.LogFSGetDrivePath) As RALVAVEL.OpenControl.LogFSGetDrivePathR
        Dim inValue As RALVAVEL.OpenControl.LogFSGetDrivePathRequest = New RALVAVEL.OpenControl.LogFSGetDrivePathRequest()
        inValue.LogFSGetDrivePath = LogFSGetDrivePath1
        Dim retVal As RALVAVEL.OpenControl.LogFSGetDrivePathResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).LogFSGetDrivePath(inValue)
        ' Only the result member survives; any other content of the response wrapper is dropped.
        Return retVal.LogFSGetDrivePathR
    End Function
    
    ''' <summary>
    ''' Async contract member for LogFSGetDrivePath.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_LogFSGetDrivePathAsync(ByVal request As RALVAVEL.OpenControl.LogFSGetDrivePathRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSGetDrivePathResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.LogFSGetDrivePathAsync
        Return MyBase.Channel.LogFSGetDrivePathAsync(request)
    End Function
    
    ''' <summary>
    ''' Async overload that returns the full response wrapper.
    ''' </summary>
    Public Function LogFSGetDrivePathAsync(ByVal LogFSGetDrivePath As RALVAVEL.OpenControl.LogFSGetDrivePath) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSGetDrivePathResponse)
        Dim inValue As RALVAVEL.OpenControl.LogFSGetDrivePathRequest = New RALVAVEL.OpenControl.LogFSGetDrivePathRequest()
        inValue.LogFSGetDrivePath = LogFSGetDrivePath
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).LogFSGetDrivePathAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Blocking contract member for LogFSAddDrive; it is hidden from default IntelliSense.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_LogFSAddDrive(ByVal request As RALVAVEL.OpenControl.LogFSAddDriveRequest) As RALVAVEL.OpenControl.LogFSAddDriveResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.LogFSAddDrive
        Return MyBase.Channel.LogFSAddDrive(request)
    End Function
    
    ''' <summary>
    ''' Wraps the body and returns LogFSAddDriveR. Nothing local is refreshed afterwards, so a list
    ''' obtained earlier from LogFSGetDriveList is not updated by this call.
    ''' </summary>
    Public Function LogFSAddDrive(ByVal LogFSAddDrive1 As RALVAVEL.OpenControl.LogFSAddDrive) As RALVAVEL.OpenControl.LogFSAddDriveR
        Dim inValue As RALVAVEL.OpenControl.LogFSAddDriveRequest = New RALVAVEL.OpenControl.LogFSAddDriveRequest()
        inValue.LogFSAddDrive = LogFSAddDrive1
        Dim retVal As RALVAVEL.OpenControl.LogFSAddDriveResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).LogFSAddDrive(inValue)
        ' The result member is the only value the caller sees from the add.
        Return retVal.LogFSAddDriveR
    End Function
    
    ''' <summary>
    ''' Async contract member for LogFSAddDrive.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_LogFSAddDriveAsync(ByVal request As RALVAVEL.OpenControl.LogFSAddDriveRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSAddDriveResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.LogFSAddDriveAsync
        Return MyBase.Channel.LogFSAddDriveAsync(request)
    End Function
    
    ''' <summary>
    ''' Async overload; it returns the whole response, so callers read LogFSAddDriveR after
    ''' awaiting.
    ''' </summary>
    Public Function LogFSAddDriveAsync(ByVal LogFSAddDrive As RALVAVEL.OpenControl.LogFSAddDrive) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSAddDriveResponse)
        Dim inValue As RALVAVEL.OpenControl.LogFSAddDriveRequest = New RALVAVEL.OpenControl.LogFSAddDriveRequest()
        inValue.LogFSAddDrive = LogFSAddDrive
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).LogFSAddDriveAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Blocking contract member for LogFSRemoveDrive.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_LogFSRemoveDrive(ByVal request As RALVAVEL.OpenControl.LogFSRemoveDriveRequest) As RALVAVEL.OpenControl.LogFSRemoveDriveResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.LogFSRemoveDrive
        Return MyBase.Channel.LogFSRemoveDrive(request)
    End Function
    
    ''' <summary>
    ''' Wraps the body and returns LogFSRemoveDriveR. Like the add, it leaves any drive list held by
    ''' the caller unchanged.
    ''' </summary>
    Public Function LogFSRemoveDrive(ByVal LogFSRemoveDrive1 As RALVAVEL.OpenControl.LogFSRemoveDrive) As RALVAVEL.OpenControl.LogFSRemoveDriveR
        Dim inValue As RALVAVEL.OpenControl.LogFSRemoveDriveRequest = New RALVAVEL.OpenControl.LogFSRemoveDriveRequest()
        inValue.LogFSRemoveDrive = LogFSRemoveDrive1
        Dim retVal As RALVAVEL.OpenControl.LogFSRemoveDriveResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).LogFSRemoveDrive(inValue)
        Return retVal.LogFSRemoveDriveR
    End Function
    
    ''' <summary>
    ''' Async contract member for LogFSRemoveDrive.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_LogFSRemoveDriveAsync(ByVal request As RALVAVEL.OpenControl.LogFSRemoveDriveRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSRemoveDriveResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.LogFSRemoveDriveAsync
        Return MyBase.Channel.LogFSRemoveDriveAsync(request)
    End Function
    
    ''' <summary>
    ''' Async overload that passes back the full response wrapper.
    ''' </summary>
    Public Function LogFSRemoveDriveAsync(ByVal LogFSRemoveDrive As RALVAVEL.OpenControl.LogFSRemoveDrive) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSRemoveDriveResponse)
        Dim inValue As RALVAVEL.OpenControl.LogFSRemoveDriveRequest = New RALVAVEL.OpenControl.LogFSRemoveDriveRequest()
        inValue.LogFSRemoveDrive = LogFSRemoveDrive
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).LogFSRemoveDriveAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Blocking contract member for LogFSReloadDriveList.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_LogFSReloadDriveList(ByVal request As RALVAVEL.OpenControl.LogFSReloadDriveListRequest) As RALVAVEL.OpenControl.LogFSReloadDriveListResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.LogFSReloadDriveList
        Return MyBase.Channel.LogFSReloadDriveList(request)
    End Function
    
    ''' <summary>
    ''' Wraps the body and returns LogFSReloadDriveListR. A caller holding an earlier drive list
    ''' must fetch it again through LogFSGetDriveList, because this client keeps none.
    ''' </summary>
    Public Function LogFSReloadDriveList(ByVal LogFSReloadDriveList1 As RALVAVEL.OpenControl.LogFSReloadDriveList) As RALVAVEL.OpenControl.LogFSReloadDriveListR
        Dim inValue As RALVAVEL.OpenControl.LogFSReloadDriveListRequest = New RALVAVEL.OpenControl.LogFSReloadDriveListRequest()
        inValue.LogFSReloadDriveList = LogFSReloadDriveList1
        Dim retVal As RALVAVEL.OpenControl.LogFSReloadDriveListResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).LogFSReloadDriveList(inValue)
        Return retVal.LogFSReloadDriveListR
    End Function
    
    ''' <summary>
    ''' Async contract member for LogFSReloadDriveList.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_LogFSReloadDriveListAsync(ByVal request As RALVAVEL.OpenControl.LogFSReloadDriveListRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSReloadDriveListResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.LogFSReloadDriveListAsync
        Return MyBase.Channel.LogFSReloadDriveListAsync(request)
    End Function
    
    ''' <summary>
    ''' Async overload; the result member stays inside the response wrapper.
    ''' </summary>
    Public Function LogFSReloadDriveListAsync(ByVal LogFSReloadDriveList As RALVAVEL.OpenControl.LogFSReloadDriveList) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSReloadDriveListResponse)
        Dim inValue As RALVAVEL.OpenControl.LogFSReloadDriveListRequest = New RALVAVEL.OpenControl.LogFSReloadDriveListRequest()
        inValue.LogFSReloadDriveList = LogFSReloadDriveList
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).LogFSReloadDriveListAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Blocking contract member for LogFSCreateDir.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_LogFSCreateDir(ByVal request As RALVAVEL.OpenControl.LogFSCreateDirRequest) As RALVAVEL.OpenControl.LogFSCreateDirResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.LogFSCreateDir
        Return MyBase.Channel.LogFSCreateDir(request)
    End Function
    
    ''' <summary>
    ''' Wraps the body and returns LogFSCreateDirR. Whatever paths or options the body holds are
    ''' passed unchanged, with no checks on this side.
    ''' </summary>
    Public Function LogFSCreateDir(ByVal LogFSCreateDir1 As RALVAVEL.OpenControl.LogFSCreateDir) As RALVAVEL.OpenControl.LogFSCreateDirR
        Dim inValue As RALVAVEL.OpenControl.LogFSCreateDirRequest = New RALVAVEL.OpenControl.LogFSCreateDirRequest()
        inValue.LogFSCreateDir = LogFSCreateDir1
        Dim retVal As RALVAVEL.OpenControl.LogFSCreateDirResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).LogFSCreateDir(inValue)
        Return retVal.LogFSCreateDirR
    End Function
    
    ''' <summary>
    ''' Async contract member for LogFSCreateDir.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_LogFSCreateDirAsync(ByVal request As RALVAVEL.OpenControl.LogFSCreateDirRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSCreateDirResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.LogFSCreateDirAsync
        Return MyBase.Channel.LogFSCreateDirAsync(request)
    End Function
    
    ''' <summary>
    ''' Async overload that returns the full response wrapper.
    ''' </summary>
    Public Function LogFSCreateDirAsync(ByVal LogFSCreateDir As RALVAVEL.OpenControl.LogFSCreateDir) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSCreateDirResponse)
        Dim inValue As RALVAVEL.OpenControl.LogFSCreateDirRequest = New RALVAVEL.OpenControl.LogFSCreateDirRequest()
        inValue.LogFSCreateDir = LogFSCreateDir
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).LogFSCreateDirAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Blocking contract member for LogFSCreateFile.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_LogFSCreateFile(ByVal request As RALVAVEL.OpenControl.LogFSCreateFileRequest) As RALVAVEL.OpenControl.LogFSCreateFileResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.LogFSCreateFile
        Return MyBase.Channel.LogFSCreateFile(request)
    End Function
    
    ''' <summary>
    ''' Wraps the body and returns LogFSCreateFileR. It has the same shape as LogFSCreateDir, with
    ''' separate message types.
    ''' </summary>
    Public Function LogFSCreateFile(ByVal LogFSCreateFile1 As RALVAVEL.OpenControl.LogFSCreateFile) As RALVAVEL.OpenControl.LogFSCreateFileR
        Dim inValue As RALVAVEL.OpenControl.LogFSCreateFileRequest = New RALVAVEL.OpenControl.LogFSCreateFileRequest()
        inValue.LogFSCreateFile = LogFSCreateFile1
        Dim retVal As RALVAVEL.OpenControl.LogFSCreateFileResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).LogFSCreateFile(inValue)
        Return retVal.LogFSCreateFileR
    End Function
    
    ''' <summary>
    ''' Async contract member for LogFSCreateFile.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_LogFSCreateFileAsync(ByVal request As RALVAVEL.OpenControl.LogFSCreateFileRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSCreateFileResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.LogFSCreateFileAsync
        Return MyBase.Channel.LogFSCreateFileAsync(request)
    End Function
    
    ''' <summary>
    ''' Async overload; callers unwrap LogFSCreateFileR after awaiting.
    ''' </summary>
    Public Function LogFSCreateFileAsync(ByVal LogFSCreateFile As RALVAVEL.OpenControl.LogFSCreateFile) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSCreateFileResponse)
        Dim inValue As RALVAVEL.OpenControl.LogFSCreateFileRequest = New RALVAVEL.OpenControl.LogFSCreateFileRequest()
        inValue.LogFSCreateFile = LogFSCreateFile
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).LogFSCreateFileAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Blocking contract member for LogFSGetFileSize.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_LogFSGetFileSize(ByVal request As RALVAVEL.OpenControl.LogFSGetFileSizeRequest) As RALVAVEL.OpenControl.LogFSGetFileSizeResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.LogFSGetFileSize
        Return MyBase.Channel.LogFSGetFileSize(request)
    End Function
    
    ''' <summary>
    ''' Wraps the body and returns LogFSGetFileSizeR. The result type is whatever the contract
    ''' defines; no conversion happens here.
    ''' </summary>
    Public Function LogFSGetFileSize(ByVal LogFSGetFileSize1 As RALVAVEL.OpenControl.LogFSGetFileSize) As RALVAVEL.OpenControl.LogFSGetFileSizeR
        Dim inValue As RALVAVEL.OpenControl.LogFSGetFileSizeRequest = New RALVAVEL.OpenControl.LogFSGetFileSizeRequest()
        inValue.LogFSGetFileSize = LogFSGetFileSize1
        Dim retVal As RALVAVEL.OpenControl.LogFSGetFileSizeResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).LogFSGetFileSize(inValue)
        ' Unwraps the result member; a Nothing response raises NullReferenceException.
        Return retVal.LogFSGetFileSizeR
    End Function
    
    ''' <summary>
    ''' Async contract member for LogFSGetFileSize.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_LogFSGetFileSizeAsync(ByVal request As RALVAVEL.OpenControl.LogFSGetFileSizeRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSGetFileSizeResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.LogFSGetFileSizeAsync
        Return MyBase.Channel.LogFSGetFileSizeAsync(request)
    End Function
    
    ''' <summary>
    ''' Async overload that returns the full response wrapper.
    ''' </summary>
    Public Function LogFSGetFileSizeAsync(ByVal LogFSGetFileSize As RALVAVEL.OpenControl.LogFSGetFileSize) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSGetFileSizeResponse)
        Dim inValue As RALVAVEL.OpenControl.LogFSGetFileSizeRequest = New RALVAVEL.OpenControl.LogFSGetFileSizeRequest()
        inValue.LogFSGetFileSize = LogFSGetFileSize
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).LogFSGetFileSizeAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Blocking contract member for LogFSGetFileAttrib.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_LogFSGetFileAttrib(ByVal request As RALVAVEL.OpenControl.LogFSGetFileAttribRequest) As RALVAVEL.OpenControl.LogFSGetFileAttribResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.LogFSGetFileAttrib
        Return MyBase.Channel.LogFSGetFileAttrib(request)
    End Function
    
    ''' <summary>
    ''' Wraps the body and returns LogFSGetFileAttribR. No attribute value is kept locally between
    ''' this call and any later set or change.
    ''' </summary>
    Public Function LogFSGetFileAttrib(ByVal LogFSGetFileAttrib1 As RALVAVEL.OpenControl.LogFSGetFileAttrib) As RALVAVEL.OpenControl.LogFSGetFileAttribR
        Dim inValue As RALVAVEL.OpenControl.LogFSGetFileAttribRequest = New RALVAVEL.OpenControl.LogFSGetFileAttribRequest()
        inValue.LogFSGetFileAttrib = LogFSGetFileAttrib1
        Dim retVal As RALVAVEL.OpenControl.LogFSGetFileAttribResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).LogFSGetFileAttrib(inValue)
        Return retVal.LogFSGetFileAttribR
    End Function
    
    ''' <summary>
    ''' Async contract member for LogFSGetFileAttrib.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_LogFSGetFileAttribAsync(ByVal request As RALVAVEL.OpenControl.LogFSGetFileAttribRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSGetFileAttribResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.LogFSGetFileAttribAsync
        Return MyBase.Channel.LogFSGetFileAttribAsync(request)
    End Function
    
    ''' <summary>
    ''' Async overload; the result member stays in the wrapper.
    ''' </summary>
    Public Function LogFSGetFileAttribAsync(ByVal LogFSGetFileAttrib As RALVAVEL.OpenControl.LogFSGetFileAttrib) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSGetFileAttribResponse)
        Dim inValue As RALVAVEL.OpenControl.LogFSGetFileAttribRequest = New RALVAVEL.OpenControl.LogFSGetFileAttribRequest()
        inValue.LogFSGetFileAttrib = LogFSGetFileAttrib
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).LogFSGetFileAttribAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Blocking contract member for LogFSSetFileAttrib.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_LogFSSetFileAttrib(ByVal request As RALVAVEL.OpenControl.LogFSSetFileAttribRequest) As RALVAVEL.OpenControl.LogFSSetFileAttribResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.LogFSSetFileAttrib
        Return MyBase.Channel.LogFSSetFileAttrib(request)
    End Function
    
    ''' <summary>
    ''' Wraps the body and returns LogFSSetFileAttribR. The body is forwarded unchanged, so any
    ''' read-modify-write sequence with LogFSGetFileAttrib is up to the caller.
    ''' </summary>
    Public Function LogFSSetFileAttrib(ByVal LogFSSetFileAttrib1 As RALVAVEL.OpenControl.LogFSSetFileAttrib) As RALVAVEL.OpenControl.LogFSSetFileAttribR
        Dim inValue As RALVAVEL.OpenControl.LogFSSetFileAttribRequest = New RALVAVEL.OpenControl.LogFSSetFileAttribRequest()
        inValue.LogFSSetFileAttrib = LogFSSetFileAttrib1
        Dim retVal As RALVAVEL.OpenControl.LogFSSetFileAttribResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).LogFSSetFileAttrib(inValue)
        Return retVal.LogFSSetFileAttribR
    End Function
    
    ''' <summary>
    ''' Async contract member for LogFSSetFileAttrib.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_LogFSSetFileAttribAsync(ByVal request As RALVAVEL.OpenControl.LogFSSetFileAttribRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSSetFileAttribResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.LogFSSetFileAttribAsync
        Return MyBase.Channel.LogFSSetFileAttribAsync(request)
    End Function
    
    ''' <summary>
    ''' Async overload that returns the full response wrapper.
    ''' </summary>
    Public Function LogFSSetFileAttribAsync(ByVal LogFSSetFileAttrib As RALVAVEL.OpenControl.LogFSSetFileAttrib) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSSetFileAttribResponse)
        Dim inValue As RALVAVEL.OpenControl.LogFSSetFileAttribRequest = New RALVAVEL.OpenControl.LogFSSetFileAttribRequest()
        inValue.LogFSSetFileAttrib = LogFSSetFileAttrib
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).LogFSSetFileAttribAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Blocking contract member for LogFSChangeFileAttrib. It is a separate contract operation from
    ''' LogFSSetFileAttrib, with its own message types.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_LogFSChangeFileAttrib(ByVal request As RALVAVEL.OpenControl.LogFSChangeFileAttribRequest) As RALVAVEL.OpenControl.LogFSChangeFileAttribResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.LogFSChangeFileAttrib
        Return MyBase.Channel.LogFSChangeFileAttrib(request)
    End Function
    
    ''' <summary>
    ''' Wraps the body and returns LogFSChangeFileAttribR. This class treats it exactly like the set
    ''' operation and forwards the body as given.
    ''' </summary>
    Public Function LogFSChangeFileAttrib(ByVal LogFSChangeFileAttrib1 As RALVAVEL.OpenControl.LogFSChangeFileAttrib) As RALVAVEL.OpenControl.LogFSChangeFileAttribR
        Dim inValue As RALVAVEL.OpenControl.LogFSChangeFileAttribRequest = New RALVAVEL.OpenControl.LogFSChangeFileAttribRequest()
        inValue.LogFSChangeFileAttrib = LogFSChangeFileAttrib1
        Dim retVal As RALVAVEL.OpenControl.LogFSChangeFileAttribResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).LogFSChangeFileAttrib(inValue)
        Return retVal.LogFSChangeFileAttribR
    End Function
    
    ''' <summary>
    ''' Async contract member for LogFSChangeFileAttrib.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_LogFSChangeFileAttribAsync(ByVal request As RALVAVEL.OpenControl.LogFSChangeFileAttribRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSChangeFileAttribResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.LogFSChangeFileAttribAsync
        Return MyBase.Channel.LogFSChangeFileAttribAsync(request)
    End Function
    
    ''' <summary>
    ''' Async overload; callers read LogFSChangeFileAttribR after awaiting.
    ''' </summary>
    Public Function LogFSChangeFileAttribAsync(ByVal LogFSChangeFileAttrib As RALVAVEL.OpenControl.LogFSChangeFileAttrib) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSChangeFileAttribResponse)
        Dim inValue As RALVAVEL.OpenControl.LogFSChangeFileAttribRequest = New RALVAVEL.OpenControl.LogFSChangeFileAttribRequest()
        inValue.LogFSChangeFileAttrib = LogFSChangeFileAttrib
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).LogFSChangeFileAttribAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Blocking contract member for LogFSFindFirst.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_LogFSFindFirst(ByVal request As RALVAVEL.OpenControl.LogFSFindFirstRequest) As RALVAVEL.OpenControl.LogFSFindFirstResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.LogFSFindFirst
        Return MyBase.Channel.LogFSFindFirst(request)
    End Function
    
    ''' <summary>
    ''' Wraps the body and returns LogFSFindFirstR. No search handle or cursor is stored in this
    ''' class, so anything a later LogFSFindNext call needs must come from this result or be held by
    ''' the service.
    ''' </summary>
    Public Function LogFSFindFirst(ByVal LogFSFindFirst1 As RALVAVEL.OpenControl.LogFSFindFirst) As RALVAVEL.OpenControl.LogFSFindFirstR
        Dim inValue As RALVAVEL.OpenControl.LogFSFindFirstRequest = New RALVAVEL.OpenControl.LogFSFindFirstRequest()
        inValue.LogFSFindFirst = LogFSFindFirst1
        Dim retVal As RALVAVEL.OpenControl.LogFSFindFirstResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).LogFSFindFirst(inValue)
        Return retVal.LogFSFindFirstR
    End Function
    
    ''' <summary>
    ''' Async contract member for LogFSFindFirst.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_LogFSFindFirstAsync(ByVal request As RALVAVEL.OpenControl.LogFSFindFirstRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSFindFirstResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.LogFSFindFirstAsync
        Return MyBase.Channel.LogFSFindFirstAsync(request)
    End Function
    
    ''' <summary>
    ''' Async overload that returns the full response wrapper, including LogFSFindFirstR.
    ''' </summary>
    Public Function LogFSFindFirstAsync(ByVal LogFSFindFirst As RALVAVEL.OpenControl.LogFSFindFirst) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSFindFirstResponse)
        Dim inValue As RALVAVEL.OpenControl.LogFSFindFirstRequest = New RALVAVEL.OpenControl.LogFSFindFirstRequest()
        inValue.LogFSFindFirst = LogFSFindFirst
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).LogFSFindFirstAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Blocking contract member for LogFSFindNext.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_LogFSFindNext(ByVal request As RALVAVEL.OpenControl.LogFSFindNextRequest) As RALVAVEL.OpenControl.LogFSFindNextResponse Implements RALVAVEL.OpenControl.OPENcontrolPortType.LogFSFindNext
        Return MyBase.Channel.LogFSFindNext(request)
    End Function
    
    ''' <summary>
    ''' Wraps the body and returns LogFSFindNextR. Each call stands alone on this side, so the
    ''' caller decides when to stop calling it.
    ''' </summary>
    Public Function LogFSFindNext(ByVal LogFSFindNext1 As RALVAVEL.OpenControl.LogFSFindNext) As RALVAVEL.OpenControl.LogFSFindNextR
        Dim inValue As RALVAVEL.OpenControl.LogFSFindNextRequest = New RALVAVEL.OpenControl.LogFSFindNextRequest()
        inValue.LogFSFindNext = LogFSFindNext1
        Dim retVal As RALVAVEL.OpenControl.LogFSFindNextResponse = CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).LogFSFindNext(inValue)
        ' Only the result member is returned to drive the caller's next step.
        Return retVal.LogFSFindNextR
    End Function
    
    ''' <summary>
    ''' Async contract member for LogFSFindNext.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function OpenControl_OPENcontrolPortType_LogFSFindNextAsync(ByVal request As RALVAVEL.OpenControl.LogFSFindNextRequest) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSFindNextResponse) Implements RALVAVEL.OpenControl.OPENcontrolPortType.LogFSFindNextAsync
        Return MyBase.Channel.LogFSFindNextAsync(request)
    End Function
    
    ''' <summary>
    ''' Async overload; overlapping calls each get their own request wrapper, but nothing here
    ''' orders them against one another.
    ''' </summary>
    Public Function LogFSFindNextAsync(ByVal LogFSFindNext As RALVAVEL.OpenControl.LogFSFindNext) As System.Threading.Tasks.Task(Of RALVAVEL.OpenControl.LogFSFindNextResponse)
        Dim inValue As RALVAVEL.OpenControl.LogFSFindNextRequest = New RALVAVEL.OpenControl.LogFSFindNextRequest()
        inValue.LogFSFindNext = LogFSFindNext
        Return CType(Me,RALVAVEL.OpenControl.OPENcontrolPortType).LogFSFindNextAsync(inValue)
    End Function
End Class
