' Stand-in for the Focas1 controller library, which wraps a Windows DLL that talks to a Fanuc
' controller on the network. It holds only the members that NC.vb calls, and plays the
' controller in memory: handles, custom macro variables, and part programs kept as files under
' the current directory.
Public Class Focas1
    Public Const EW_PROTOCOL As Short = -17
    Public Const EW_SOCKET As Short = -16
    Public Const EW_NODLL As Short = -15
    Public Const EW_BUS As Short = -11
    Public Const EW_SYSTEM2 As Short = -10
    Public Const EW_HSSB As Short = -9
    Public Const EW_HANDLE As Short = -8
    Public Const EW_VERSION As Short = -7
    Public Const EW_UNEXP As Short = -6
    Public Const EW_SYSTEM As Short = -5
    Public Const EW_PARITY As Short = -4
    Public Const EW_MMCSYS As Short = -3
    Public Const EW_RESET As Short = -2
    Public Const EW_BUSY As Short = -1
    Public Const EW_OK As Short = 0
    Public Const EW_FUNC As Short = 1
    Public Const EW_LENGTH As Short = 2
    Public Const EW_NUMBER As Short = 3
    Public Const EW_ATTRIB As Short = 4
    Public Const EW_DATA As Short = 5
    Public Const EW_NOOPT As Short = 6
    Public Const EW_PROT As Short = 7
    Public Const EW_OVRFLOW As Short = 8
    Public Const EW_PARAM As Short = 9
    Public Const EW_BUFFER As Short = 10
    Public Const EW_PATH As Short = 11
    Public Const EW_MODE As Short = 12
    Public Const EW_REJECT As Short = 13
    Public Const EW_DTSRVR As Short = 14
    Public Const EW_ALARM As Short = 15
    Public Const EW_STOP As Short = 16
    Public Const EW_PASSWD As Short = 17

    Public Class ODBM
        Public mcr_val As Integer
        Public dec_val As Short
    End Class

    Public Class ODBERR
        Public err_no As Short
        Public err_dtno As Short
    End Class

    Private Class Download
        Public Folder As String
        Public Text As New System.Text.StringBuilder
    End Class

    Private Shared ReadOnly Lock As New Object
    Private Shared LastHandle As Integer
    ' Open handles, each with the download it has under way, or Nothing.
    Private Shared ReadOnly OpenHandles As New Dictionary(Of Integer, Download)
    ' Macro variables as written: the scaled value and its decimal count.
    Private Shared ReadOnly Macros As New Dictionary(Of Integer, KeyValuePair(Of Integer, Short))

    Private Shared Function NewHandle(ByRef FlibHndl As Integer) As Short
        SyncLock Lock
            LastHandle += 1
            FlibHndl = LastHandle
            OpenHandles.Add(FlibHndl, Nothing)
        End SyncLock
        Return EW_OK
    End Function

    Public Shared Function cnc_allclibhndl2(node As Long, ByRef FlibHndl As Integer) As Short
        ' The node argument is ignored and a handle is always granted; the real library fails when
        ' no controller answers on that node.
        Return NewHandle(FlibHndl)
    End Function

    Public Shared Function cnc_allclibhndl3(ipaddr As String, port As Short, timeout As Integer, ByRef FlibHndl As Integer) As Short
        Try
            ' Only a name lookup is tried here, and port and timeout are ignored with no socket
            ' opened, unlike the real library, which connects to the controller.
            If String.IsNullOrEmpty(ipaddr) OrElse System.Net.Dns.GetHostAddresses(ipaddr).Length = 0 Then Return EW_SOCKET
        Catch e As System.Net.Sockets.SocketException
            Return EW_SOCKET
        End Try
        Return NewHandle(FlibHndl)
    End Function

    Public Shared Function cnc_freelibhndl(FlibHndl As Integer) As Short
        SyncLock Lock
            Return If(OpenHandles.Remove(FlibHndl), EW_OK, EW_HANDLE)
        End SyncLock
    End Function

    Public Shared Function cnc_rdmacro(FlibHndl As Integer, number As Short, length As Short, ByRef macro As ODBM) As Short
        SyncLock Lock
            If Not OpenHandles.ContainsKey(FlibHndl) Then Return EW_HANDLE
            Dim stored As KeyValuePair(Of Integer, Short)
            If Not Macros.TryGetValue(number, stored) Then stored = New KeyValuePair(Of Integer, Short)(0, -1)
            macro.mcr_val = stored.Key
            macro.dec_val = stored.Value
        End SyncLock
        Return EW_OK
    End Function

    Public Shared Function cnc_wrmacro(FlibHndl As Integer, number As Short, length As Short, mcr_val As Integer, dec_val As Short) As Short
        SyncLock Lock
            If Not OpenHandles.ContainsKey(FlibHndl) Then Return EW_HANDLE
            ' Any variable number is accepted here, whereas the real library rejects unknown
            ' numbers with EW_NUMBER.
            Macros(number) = New KeyValuePair(Of Integer, Short)(mcr_val, dec_val)
        End SyncLock
        Return EW_OK
    End Function

    Public Shared Function cnc_dwnstart4(FlibHndl As Integer, type As Short, path As String) As Short
        SyncLock Lock
            If Not OpenHandles.ContainsKey(FlibHndl) Then Return EW_HANDLE
            OpenHandles(FlibHndl) = New Download With {.Folder = path}
        End SyncLock
        Return EW_OK
    End Function

    ''' <summary>Takes all the characters offered, and sets length to that count.</summary>
    Public Shared Function cnc_download4(FlibHndl As Integer, ByRef length As Integer, data As String) As Short
        SyncLock Lock
            Dim current As Download = Nothing
            If Not OpenHandles.TryGetValue(FlibHndl, current) Then Return EW_HANDLE
            If current Is Nothing Then Return EW_FUNC
            length = Math.Min(length, data.Length)
            ' Unlike the real library, this never returns EW_BUFFER to ask the caller to retry
            ' later.
            current.Text.Append(data, 0, length)
        End SyncLock
        Return EW_OK
    End Function

    ''' <summary>Stores the program under the folder of cnc_dwnstart4, named by its &lt;NAME&gt; line.</summary>
    Public Shared Function cnc_dwnend4(FlibHndl As Integer) As Short
        Dim current As Download = Nothing
        SyncLock Lock
            If Not OpenHandles.TryGetValue(FlibHndl, current) Then Return EW_HANDLE
            If current Is Nothing Then Return EW_FUNC
            OpenHandles(FlibHndl) = Nothing
        End SyncLock
        Dim text As String = current.Text.ToString()
        Dim header As String = text.TrimStart().Split({vbCr, vbLf}, StringSplitOptions.None)(0)
        If Not (header.StartsWith("<") AndAlso header.EndsWith(">") AndAlso header.Length > 2) Then Return EW_DATA
        System.IO.Directory.CreateDirectory(current.Folder)
        System.IO.File.WriteAllText(System.IO.Path.Combine(current.Folder, header.Substring(1, header.Length - 2)), text)
        Return EW_OK
    End Function

    Public Shared Function cnc_pdf_del(FlibHndl As Integer, name As String) As Short
        SyncLock Lock
            If Not OpenHandles.ContainsKey(FlibHndl) Then Return EW_HANDLE
        End SyncLock
        If Not System.IO.File.Exists(name) Then Return EW_DATA
        System.IO.File.Delete(name)
        Return EW_OK
    End Function

    Public Shared Function cnc_getdtailerr(FlibHndl As Integer, ByRef err As ODBERR) As Short
        SyncLock Lock
            If Not OpenHandles.ContainsKey(FlibHndl) Then Return EW_HANDLE
        End SyncLock
        ' err_no is always zero here, whereas the real library reports details of the last failed
        ' call.
        err.err_no = 0
        Return EW_OK
    End Function
End Class
