' Stand-in for the OPENcontrol SOAP service that runs on the controller. It answers, with the
' library's own message classes and Actions, the operations that NC.vb calls, and keeps the
' controller's variables in memory while it runs.

<ServiceContract([Namespace]:="urn:OPENcontrol", ConfigurationName:="OpenControl.OPENcontrolPortType"), XmlSerializerFormat()>
Public Interface IOPENcontrolService
    <OperationContract(Action:="urn:OPENcontrol/BootPhaseEnquiry")>
    Function BootPhaseEnquiry(request As BootPhaseEnquiryRequest) As BootPhaseEnquiryResponse
    <OperationContract(Action:="urn:OPENcontrol/ReadVarWord")>
    Function ReadVarWord(request As ReadVarWordRequest) As ReadVarWordResponse
    <OperationContract(Action:="urn:OPENcontrol/WriteVarWord")>
    Function WriteVarWord(request As WriteVarWordRequest) As WriteVarWordResponse
    <OperationContract(Action:="urn:OPENcontrol/WriteVarWordBit")>
    Function WriteVarWordBit(request As WriteVarWordBitRequest) As WriteVarWordBitResponse
    <OperationContract(Action:="urn:OPENcontrol/ReadVarDouble")>
    Function ReadVarDouble(request As ReadVarDoubleRequest) As ReadVarDoubleResponse
    <OperationContract(Action:="urn:OPENcontrol/WriteVarDouble")>
    Function WriteVarDouble(request As WriteVarDoubleRequest) As WriteVarDoubleResponse
    <OperationContract(Action:="urn:OPENcontrol/ReadVarText")>
    Function ReadVarText(request As ReadVarTextRequest) As ReadVarTextResponse
    <OperationContract(Action:="urn:OPENcontrol/WriteVarText")>
    Function WriteVarText(request As WriteVarTextRequest) As WriteVarTextResponse
    <OperationContract(Action:="urn:OPENcontrol/PutFile")>
    Function PutFile(request As PutFileRequest) As PutFileResponse
End Interface

''' <summary>
''' Variables are kept per Code, Process and Index; one never written reads as 0 or empty. A
''' negative Index, or a PutFile with no PathName, answers retval 0 with ErrClass 10 and ErrNum 4
''' (invalid value for one or more parameters).
''' </summary>
<ServiceBehavior(InstanceContextMode:=InstanceContextMode.Single)>
Public Class OPENcontrolService
    Implements IOPENcontrolService

    Private Const SYSTEM_UP_PHASE As Integer = 4
    Private Const CNDEX_INTERFACE_class As UShort = 10
    Private Const ERR_INVALID_PARAMETER As UShort = 4
    ' Part programs from PutFile land in this folder of the current directory.
    Public Const FILES_FOLDER As String = "OPENcontrol_files"

    Private ReadOnly Words As New Dictionary(Of String, UShort)
    Private ReadOnly Doubles As New Dictionary(Of String, Double)
    Private ReadOnly Texts As New Dictionary(Of String, String)

    Public Shared Function Open(address As String) As ServiceHost
        Dim host As New ServiceHost(New OPENcontrolService(), New Uri(address))
        host.AddServiceEndpoint(GetType(IOPENcontrolService), New BasicHttpBinding() With {.MaxReceivedMessageSize = Integer.MaxValue}, "")
        host.Open()
        Return host
    End Function

    Private Shared Function Key(code As Integer, process As Integer, index As Integer) As String
        Return code & "/" & process & "/" & index
    End Function

    Private Shared Function Read(Of T)(store As Dictionary(Of String, T), code As Integer, process As Integer, index As Integer, count As Integer) As T()
        Dim values(count - 1) As T
        For i As Integer = 0 To count - 1
            store.TryGetValue(Key(code, process, index + i), values(i))
        Next
        Return values
    End Function

    Private Shared Sub Write(Of T)(store As Dictionary(Of String, T), code As Integer, process As Integer, index As Integer, values As T())
        For i As Integer = 0 To values.Length - 1
            store(Key(code, process, index + i)) = values(i)
        Next
    End Sub

    ''' <summary>At most count characters of text; Nothing gives "".</summary>
    Private Shared Function FirstChars(text As String, count As Integer) As String
        text = If(text, "")
        Return text.Substring(0, Math.Min(text.Length, Math.Max(count, 0)))
    End Function

    ''' <summary>Sets the result fields of a reply: retval 1, or 0 with the invalid value error.</summary>
    Private Shared Function Answer(Of R)(reply As R, valid As Boolean) As R
        Dim result As Object = reply
        result.retval = If(valid, 1, 0)
        result.ErrClass = If(valid, 0US, CNDEX_INTERFACE_class)
        result.ErrNum = If(valid, 0US, ERR_INVALID_PARAMETER)
        Return reply
    End Function

    Public Function BootPhaseEnquiry(request As BootPhaseEnquiryRequest) As BootPhaseEnquiryResponse Implements IOPENcontrolService.BootPhaseEnquiry
        ' This stub always answers the fixed SYSTEM_UP_PHASE and ignores the request, whereas a
        ' real controller reports the boot phase it has actually reached.
        Return New BootPhaseEnquiryResponse With {.BootPhaseEnquiryR = Answer(New BootPhaseEnquiryR With {.Phase = SYSTEM_UP_PHASE}, True)}
    End Function

    Public Function ReadVarWord(request As ReadVarWordRequest) As ReadVarWordResponse Implements IOPENcontrolService.ReadVarWord
        Dim r As ReadVarWord = request.ReadVarWord
        Dim reply As ReadVarWordR = Answer(New ReadVarWordR, r.Index >= 0)
        If r.Index >= 0 Then reply.Value = Read(Words, r.Code, r.Process, r.Index, r.NumVar)
        Return New ReadVarWordResponse With {.ReadVarWordR = reply}
    End Function

    Public Function WriteVarWord(request As WriteVarWordRequest) As WriteVarWordResponse Implements IOPENcontrolService.WriteVarWord
        Dim r As WriteVarWord = request.WriteVarWord
        If r.Index >= 0 Then Write(Words, r.Code, r.Process, r.Index, r.Value)
        Return New WriteVarWordResponse With {.WriteVarWordR = Answer(New WriteVarWordR, r.Index >= 0)}
    End Function

    Public Function WriteVarWordBit(request As WriteVarWordBitRequest) As WriteVarWordBitResponse Implements IOPENcontrolService.WriteVarWordBit
        Dim r As WriteVarWordBit = request.WriteVarWordBit
        If r.Index >= 0 Then
            Dim word As UShort = Read(Words, r.Code, r.Process, r.Index, 1)(0)
            Dim mask As UShort = CUShort(1 << r.BitIndex)
            Words(Key(r.Code, r.Process, r.Index)) = If(r.BitValue <> 0, word Or mask, word And Not mask)
        End If
        Return New WriteVarWordBitResponse With {.WriteVarWordBitR = Answer(New WriteVarWordBitR, r.Index >= 0)}
    End Function

    Public Function ReadVarDouble(request As ReadVarDoubleRequest) As ReadVarDoubleResponse Implements IOPENcontrolService.ReadVarDouble
        Dim r As ReadVarDouble = request.ReadVarDouble
        Dim reply As ReadVarDoubleR = Answer(New ReadVarDoubleR, r.Index >= 0)
        If r.Index >= 0 Then reply.Value = Read(Doubles, r.Code, r.Process, r.Index, r.NumVar)
        Return New ReadVarDoubleResponse With {.ReadVarDoubleR = reply}
    End Function

    Public Function WriteVarDouble(request As WriteVarDoubleRequest) As WriteVarDoubleResponse Implements IOPENcontrolService.WriteVarDouble
        Dim r As WriteVarDouble = request.WriteVarDouble
        If r.Index >= 0 Then Write(Doubles, r.Code, r.Process, r.Index, r.Value)
        Return New WriteVarDoubleResponse With {.WriteVarDoubleR = Answer(New WriteVarDoubleR, r.Index >= 0)}
    End Function

    Public Function ReadVarText(request As ReadVarTextRequest) As ReadVarTextResponse Implements IOPENcontrolService.ReadVarText
        Dim r As ReadVarText = request.ReadVarText
        Dim reply As ReadVarTextR = Answer(New ReadVarTextR, r.Index >= 0)
        If r.Index >= 0 Then
            reply.Text = FirstChars(Read(Texts, r.Code, r.Process, r.Index, 1)(0), r.Size)
        End If
        Return New ReadVarTextResponse With {.ReadVarTextR = reply}
    End Function

    Public Function WriteVarText(request As WriteVarTextRequest) As WriteVarTextResponse Implements IOPENcontrolService.WriteVarText
        Dim r As WriteVarText = request.WriteVarText
        If r.Index >= 0 Then Texts(Key(r.Code, r.Process, r.Index)) = FirstChars(r.Text, r.Len)
        Return New WriteVarTextResponse With {.WriteVarTextR = Answer(New WriteVarTextR, r.Index >= 0)}
    End Function

    Public Function PutFile(request As PutFileRequest) As PutFileResponse Implements IOPENcontrolService.PutFile
        Dim r As PutFile = request.PutFile
        Dim valid As Boolean = Not String.IsNullOrEmpty(r.PathName)
        If valid Then
            Dim target As String = IO.Path.Combine(IO.Directory.GetCurrentDirectory(), FILES_FOLDER, r.PathName.TrimStart("/"c, "\"c))
            IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(target))
            IO.File.WriteAllText(target, If(r.Data, ""))
        End If
        Return New PutFileResponse With {.PutFileR = Answer(New PutFileR, valid)}
    End Function
End Class

Module Program
    Sub Main()
        Using host As ServiceHost = OPENcontrolService.Open("http://localhost:8080/")
            Console.WriteLine("OPENcontrol stand-in listening on http://localhost:8080/ until it is stopped")
            Threading.Thread.Sleep(Threading.Timeout.Infinite)
        End Using
    End Sub
End Module
