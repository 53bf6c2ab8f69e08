' Provides one abstract controller interface and three implementations that read and write
' controller variables and copy part-program files to a machine controller. A caller creates a
' Fanuc, OsaiOpen or Simulated object, calls Connect with an address, then uses the typed Read and
' Write methods. Each of these returns a Boolean and leaves a text explanation in ErrMsg when it
' fails. Fanuc works through the Focas1 library with the handle that Connect stores in h_Session,
' and OsaiOpen works through the OPENcontrolPortTypeClient that Connect creates, so for both of
' them Connect must succeed before any other call. Simulated keeps every value in in-memory
' dictionaries.
Imports RALVAVEL.OpenControl
Imports System.IO
Imports System.ServiceModel

Namespace Global.RALVAVEL
''' <summary>
''' Outer container that only nests the abstract base and its three implementations; it declares no
''' members of its own, so callers reach the types as NC.Fanuc, NC.OsaiOpen and NC.Simulated.
''' </summary>
Public Class NC

    ''' <summary>
    ''' Contract that every controller backend implements. Each operation returns True or False.
    ''' Values read from the controller come back through ByRef parameters, and the reason for a
    ''' failure is written into ErrMsg rather than thrown, so callers must check the Boolean and
    ''' then read ErrMsg.
    ''' </summary>
    Public MustInherit Class NC_generic
        ''' <summary>
        ''' Set True by a successful Connect and False by Disconnect or a failed Connect; the Fanuc
        ''' Disconnect checks it to decide whether there is a handle to release.
        ''' </summary>
        Public b_nc_connected As Boolean
        Public sz_nc_name As String
        ''' <summary>
        ''' Holds the text of the last failure. The backends overwrite it on failure but do not
        ''' clear it after every success, so it is meaningful only right after a call returned
        ''' False.
        ''' </summary>
        Public ErrMsg As String

        ''' <summary>
        ''' Returns the display name that each constructor puts into sz_nc_name.
        ''' </summary>
        Public MustOverride Function Get_NC_type() As String

        Public MustOverride Function Connect(sz_config As String) As Boolean

        Public MustOverride Function Disconnect() As Boolean

        ''' <summary>
        ''' nProcess defaults to 1. The OsaiOpen overrides pass it to the server as the process
        ''' number, while Fanuc and Simulated accept it and do not use it.
        ''' </summary>
        Public MustOverride Function ReadShortVar(nAddress As Integer, ByRef n_ret As Short, Optional nProcess As Integer = 1) As Boolean
        Public MustOverride Function WriteShortVar(nAddress As Integer, nValue As Short, Optional nProcess As Integer = 1) As Boolean

        Public MustOverride Function ReadDoubleVar(nAddress As Integer, ByRef d_ret_Value As Double, Optional nProcess As Integer = 1) As Boolean
        Public MustOverride Function WriteDoubleVar(nAddress As Integer, dValue As Double, Optional nProcess As Integer = 1) As Boolean

        Public MustOverride Function ReadUserVar(nAddress As Integer, ByRef d_ret_Value As Double, Optional nProcess As Integer = 1) As Boolean
        Public MustOverride Function WriteUserVar(nAddress As Integer, dValue As Double, Optional nProcess As Integer = 1) As Boolean

        Public MustOverride Function ReadBitVar(nAddress As Integer, nbit As Integer, ByRef b_ret_Value As Boolean, Optional nProcess As Integer = 1) As Boolean
        Public MustOverride Function WriteBitVar(nAddress As Integer, nbit As Integer, b_Value As Boolean, Optional nProcess As Integer = 1) As Boolean

        ''' <summary>
        ''' nNumChar is the character count sent to the controller for the text variable at nIndex.
        ''' </summary>
        Public MustOverride Function ReadSCVar(nIndex As Integer, nNumChar As Integer, ByRef sz_ret As String, Optional nProcess As Integer = 1) As Boolean
        Public MustOverride Function WriteSCVar(nIndex As Integer, nNumChar As Integer, szText As String, Optional nProcess As Integer = 1) As Boolean

        ''' <summary>
        ''' Unlike the other readers, this one is declared to return a String, and the text itself
        ''' comes back through sz_ret.
        ''' </summary>
        Public MustOverride Function ReadLSVar(nIndex As Integer, ByRef sz_ret As String, Optional nProcess As Integer = 1) As String
        Public MustOverride Function WriteLSVar(nAddress As Integer, szText As String, Optional nProcess As Integer = 1) As Boolean

        ''' <summary>
        ''' Sends a PC file to the controller under the controller-side name given in the second
        ''' argument.
        ''' </summary>
        Public MustOverride Function CopyFileToNc(sz_PC_file As String, sz_NC_file As String) As Boolean
        'copy the file to the nc
    End Class

    ''' <summary>
    ''' Backend that reaches the controller through the Focas1 library. Connect obtains a library
    ''' handle, and the macro helpers F_Read_macro and F_Write_macro use it to turn doubles into
    ''' scaled integers and back. Program upload strips and rewrites the file with InserisciNome,
    ''' deletes the old copy, then streams the new file with the download calls.
    ''' </summary>
    Public Class Fanuc
        Inherits NC_generic

        ''' <summary>
        ''' Connection record filled by Connect and reused by Disconnect; Handle receives the
        ''' library handle written back by the allocate call.
        ''' </summary>
        Public Structure CNC_Info_Type
            Public name As String
            Public IPAddress As String
            Public Port As Int16
            Public Timeout As Integer
            Public Handle As Integer
            Public ConnectionStatus As CNC_Connection_Status_Type
            Public ConnectionType As CNC_Connection_Type
            Public Node_number As Int64    ' For HSSB connection 
        End Structure

        Public Enum CNC_Connection_Status_Type As Integer
            NOT_CONNECTED = 1
            CONNECTED = 2
        End Enum
        Public Enum CNC_Connection_Type As Integer
            HSSB = 1
            Ethernet = 2
        End Enum
        Public Enum CNCModeType As Integer
            MDI = 0
            MEM
            EDIT
            HNDL
            JOG
            REF
        End Enum
        Public Enum CNCRunStatusType As Integer
            RS_RESET = 0
            RS_STOP
            RS_HOLD
            RS_RUN
            RS_MSTR
        End Enum
        Public Enum PMCAreaType As Short

            G_AREA = 0
            F_AREA
            Y_AREA
            X_AREA
            A_AREA
            R_AREA
            T_AREA
            K_AREA
            C_AREA
            D_AREA
        End Enum
        Public Const N_BYTE_TYPE As Short = 0              ' // 1 byte
        Public Const N_INT_TYPE As Short = 1          ' // 2 byte
        Public Const N_LONG_TYPE As Short = 2             ' // 4 byte

        ''' <summary>
        ''' Compared with n_ret_code in Connect and Disconnect to detect success from the library.
        ''' </summary>
        Public Const OK As Integer = 0
        Public Const NOT_OK As Integer = -1
        Public Const BAD_RETURN As Long = -99999
        Public Const BAD_RETURN_SH As Short = -999
        ''' <summary>
        ''' Passed as the length argument to both cnc_rdmacro and cnc_wrmacro.
        ''' </summary>
        Private Const CUSTOM_MACRO_SIZE As Integer = 10
        Private Const BLOCK_SIZE = 256
        Private Const machine_in_inches As Boolean = False
        ''' <summary>
        ''' Shared result of the most recent library call; Connect, the macro helpers and F_Send_Prg
        ''' each overwrite it before reading it.
        ''' </summary>
        Private n_ret_code As Integer

        ''' <summary>
        ''' Handle that Fanuc_error_codes passes to cnc_getdtailerr when it needs detail for an
        ''' EW_DATA result; it is set in both Connect and Disconnect.
        ''' </summary>
        Private h_last_cnc_info_handle As Integer
        Private cnc_info As CNC_Info_Type
        ''' <summary>
        ''' Session handle used by every macro, delete and download call. It is only assigned in
        ''' Connect, so those calls depend on Connect having run first.
        ''' </summary>
        Private h_Session As Integer
        ''' <summary>
        ''' Last failing library code stored by F_Write_macro and F_Read_macro; it is not read
        ''' anywhere in this class.
        ''' </summary>
        Private ErrNum As Integer

        ''' <summary>
        ''' Chooses the connection path in Connect: True uses the address and TCP port, False uses
        ''' the node number.
        ''' </summary>
        Public b_ethernet_connection As Boolean = True
        ''' <summary>
        ''' Copied into the Int16 Port field on Connect, so the value must fit in -32768..32767; the
        ''' default 8193 does.
        ''' </summary>
        Public n_sz_tcp_port As Integer = 8193
        ''' <summary>
        ''' Picks the fixed-point scale in F_Write_macro: 4 decimals (×10000) when True, 3 decimals
        ''' (×1000) when False.
        ''' </summary>
        Public b_machine_in_inches As Boolean = False
        ''' <summary>
        ''' Controller folder that DirectCopyFileToNC deletes from and downloads into; F_Delete_Prg
        ''' and F_Send_Prg turn its backslashes into slashes.
        ''' </summary>
        Public sz_Default_Path_NC As String = "CNC_MEM\PATH1"
        Public b_drip_feed As Boolean = False ' used only on old controls 0i, that do not allow to send files to the control
        ''' <summary>
        ''' Folder used by the drip-feed branch of CopyFileToNc, which deletes and copies the
        ''' program here instead of sending it to the controller.
        ''' </summary>
        Public sz_drip_feed_path As String = "c:\temp\"
        Public AlarmMessage(10) As String
        Public AlarmNumber(10) As Integer
        '*******************************************************
        Const ERR_READ_MACRO_EXPON As Integer = -9000
        Const MAX_CNC_ALM_MSG As Short = 10
        Const ALL_ALARM_TYPE As Short = -1
        Public AlarmMessageCount As Short

        '***************************************************************

        Sub New()
            b_nc_connected = False
            ' *************** my stuff ******************************************
            sz_nc_name = "Fanuc NC"
            ErrMsg = ""

        End Sub

        Public Overrides Function Get_NC_type() As String
            'returns name of the actual nc
            Return sz_nc_name
        End Function

        Public Overrides Function Connect(szRemoteName As String) As Boolean
            ' The argument is stored as the IP address whatever the connection type, and the node
            ' number is fixed at 0 for the HSSB path.
            cnc_info.IPAddress = szRemoteName
            cnc_info.Node_number = 0
            cnc_info.Handle = 0
            cnc_info.ConnectionStatus = CNC_Connection_Status_Type.NOT_CONNECTED
            If b_ethernet_connection = True Then
                cnc_info.ConnectionType = CNC_Connection_Type.Ethernet
            Else
                cnc_info.ConnectionType = CNC_Connection_Type.HSSB
            End If
            ' Implicit Integer-to-Int16 narrowing: a port above 32767 would raise an
            ' OverflowException here, before the Try block.
            cnc_info.Port = n_sz_tcp_port
            b_nc_connected = False
            ' The With block refers to the cnc_info field itself, so the library calls below write
            ' the handle straight into cnc_info.Handle, and the status changes stick.
            With cnc_info
                ' EW_UNEXP stays the result if the library call throws, so the connection is then
                ' reported as failed.
                n_ret_code = Focas1.EW_UNEXP
                Try
                    If .ConnectionType = CNC_Connection_Type.HSSB Then
                        ' HSSB path: the library allocates a handle for node .Node_number and
                        ' writes it into .Handle.
                        n_ret_code = Focas1.cnc_allclibhndl2(.Node_number, .Handle)

                    Else
                        Try
                            ' Ethernet path: address, port and timeout go in, and on success the
                            ' library writes the new handle into .Handle.
                            n_ret_code = Focas1.cnc_allclibhndl3(.IPAddress, .Port, .Timeout, .Handle)
                        Catch e As Exception
                            ' n_ret_code keeps EW_UNEXP, which the failure branch below reports.
                        End Try
                    End If
                    ' Both handle fields are copied even when allocation failed, so after a failed
                    ' Connect they hold whatever value the library left in .Handle.
                    h_last_cnc_info_handle = .Handle
                    h_Session = .Handle

                Catch e As Exception
                    n_ret_code = Focas1.EW_UNEXP
                End Try

                ' Only a zero result counts as connected; any other code, including the EW_UNEXP
                ' that is kept after an exception, takes the failure branch.
                If n_ret_code = OK Then
                    .ConnectionStatus = CNC_Connection_Status_Type.CONNECTED
                    b_nc_connected = True
                    ErrMsg = ""

                Else
                    ' The failure text reads "Error n. <code> --- <text from Fanuc_error_codes>
                    ' routine : M_fanuc in Connect". The Integer code is narrowed to Short on the
                    ' way in.
                    Format_error_string("M_fanuc", "Connect", n_ret_code)
                    b_nc_connected = False
                End If
            End With
            Return b_nc_connected
        End Function


        Public Overrides Function Disconnect() As Boolean

            With cnc_info
                ' Does nothing when not connected. The handle is released only once per successful
                ' Connect, because b_nc_connected is cleared on both outcomes of the release.
                If b_nc_connected Then
                    h_last_cnc_info_handle = .Handle
                    n_ret_code = Focas1.cnc_freelibhndl(.Handle)
                    If n_ret_code = OK Then
                        .ConnectionStatus = CNC_Connection_Status_Type.NOT_CONNECTED
                        b_nc_connected = False
                    Else
                        ' A failed release still marks the object disconnected, and
                        ' ConnectionStatus stays CONNECTED; the library code is left in n_ret_code
                        ' without setting ErrMsg.
                        b_nc_connected = False
                    End If
                End If
            End With
            ' Returns True in every path, so callers cannot learn from the result whether the
            ' handle was freed.
            Return True

        End Function

        ''' <summary>
        ''' Reads the macro variable as a double through F_Read_macro and narrows it to Short. A
        ''' False from the helper keeps the helper's message 112 in ErrMsg.
        ''' </summary>
        Public Overrides Function ReadShortVar(nAddress As Integer, ByRef n_ret As Short, Optional nProcess As Integer = 1) As Boolean
            Try
                Dim dret As Double
                Dim ret As Boolean
                ret = F_Read_macro(nAddress, dret)
                If ret = True Then
                    ' Implicit Double-to-Short conversion rounds to the nearest integer, and exact
                    ' halves go to the even neighbour (12.5 gives 12, 13.5 gives 14). A value
                    ' outside -32768..32767 raises an OverflowException, which the Catch turns
                    ' into message 132.
                    n_ret = dret
                    Return True
                Else
                    Return False

                End If
            Catch e As Exception
                ErrMsg = "132 - Error on reading short variable " + nAddress.ToString + Environment.NewLine + e.Message
                Return False

            End Try
        End Function

        Public Overrides Function WriteShortVar(nAddress As Integer, nValue As Short, Optional nProcess As Integer = 1) As Boolean
            Dim retb As Boolean
            ' The Short widens to Double and is scaled by F_Write_macro, for example 5 becomes
            ' 5000 with 3 decimals on a metric setup. On failure ErrMsg keeps message 111 from the
            ' helper.
            retb = F_Write_macro(nAddress, nValue)
            If retb = False Then
                Return False
            Else

            End If
            Return True
        End Function

        Public Overrides Function ReadDoubleVar(nAddress As Integer, ByRef d_ret_Value As Double, Optional nProcess As Integer = 1) As Boolean
            Try
                Dim dret As Double
                Dim ret As Boolean
                ' Same path as ReadShortVar without the narrowing. The double comes from mcr_val
                ' and dec_val as computed in F_Read_macro.
                ret = F_Read_macro(nAddress, dret)
                If ret = True Then
                    d_ret_Value = dret
                    Return True
                Else
                    Return False
                End If
            Catch e As Exception
                ErrMsg = "135 - Error on ReadDoubleVar " + nAddress.ToString + Environment.NewLine + e.Message
                Return False
            End Try

        End Function
        Public Overrides Function WriteDoubleVar(nAddress As Integer, dValue As Double, Optional nProcess As Integer = 1) As Boolean
            Dim retb As Boolean
            retb = F_Write_macro(nAddress, dValue)
            If retb = False Then
                ' Prefixes message 136 onto the helper's message 111, so ErrMsg holds both lines,
                ' outermost first.
                ErrMsg = "136 - Error on WriteDoubleVar " + nAddress.ToString + Environment.NewLine + ErrMsg
                Return False
            Else

            End If
            Return True

        End Function

        Public Overrides Function ReadUserVar(nAddress As Integer, ByRef d_ret_Value As Double, Optional nProcess As Integer = 1) As Boolean
            ErrMsg = "function ReadUserVar not implemented yet in Fanuc NC"

            Return True

        End Function
        Public Overrides Function WriteUserVar(nAddress As Integer, dValue As Double, Optional nProcess As Integer = 1) As Boolean
            ErrMsg = "function WriteUserVar not implemented yet in Fanuc NC"
            Return True

        End Function

        Public Overrides Function ReadBitVar(nAddress As Integer, nbit As Integer, ByRef b_ret_Value As Boolean, Optional nProcess As Integer = 1) As Boolean
            ErrMsg = "function ReadBitVar not implemented yet in Fanuc NC"

            Return True

        End Function
        Public Overrides Function WriteBitVar(nAddress As Integer, nbit As Integer, b_Value As Boolean, Optional nProcess As Integer = 1) As Boolean
            ErrMsg = "function WriteBitVar not implemented yet in Fanuc NC"
            Return True

        End Function

        Public Overrides Function ReadSCVar(nIndex As Integer, nNumChar As Integer, ByRef sz_ret As String, Optional nProcess As Integer = 1) As Boolean
            ErrMsg = "function ReadSCVar not implemented yet in Fanuc NC"

            Return True

        End Function
        Public Overrides Function WriteSCVar(nIndex As Integer, nNumChar As Integer, szText As String, Optional nProcess As Integer = 1) As Boolean
            ErrMsg = "function WriteSCVar not implemented yet in Fanuc NC"
            Return True

        End Function

        Public Overrides Function ReadLSVar(nAddress As Integer, ByRef sz_ret As String, Optional nProcess As Integer = 1) As String
            ErrMsg = "function ReadLSVar not implemented yet in Fanuc NC"

            Return True

        End Function
        Public Overrides Function WriteLSVar(nAddress As Integer, szText As String, Optional nProcess As Integer = 1) As Boolean
            ErrMsg = "function WriteLSVar not implemented yet in Fanuc NC"
            Return True

        End Function

        Public Overrides Function CopyFileToNc(sz_PC_program_name As String, sz_NC_dest As String) As Boolean
            ' copy the file to the NC
            Dim retb As Boolean
            ' A missing source file is reported before either send mode is tried.
            If Not File.Exists(sz_PC_program_name) Then
                ErrMsg = " 299 - Error file not found : " + sz_PC_program_name
                Return False
            Else
                ' The direct send goes through DirectCopyFileToNC into sz_Default_Path_NC, with the
                ' header rewrite of InserisciNome.
                If b_drip_feed = False Then
                    ' Direct mode returns the combined outcome of the delete and the download; on
                    ' False, ErrMsg holds the message from whichever step failed.
                    retb = DirectCopyFileToNC(sz_Default_Path_NC, sz_PC_program_name, sz_NC_dest)
                    Return retb
                Else
                    ' do drip feed of the part program : erase the file on CNC, copy file  in memory
                    ' download with cycle start pressed
                    Try
                        ' The target is removed first because File.Copy without the overwrite flag
                        ' throws when the destination exists. File.Delete does not throw when the
                        ' file is absent, but it does throw when the folder is missing, and the
                        ' Catch reports that as message 138.
                        File.Delete(sz_drip_feed_path + "\" + sz_NC_dest)
                        File.Copy(sz_PC_program_name, sz_drip_feed_path + "\" + sz_NC_dest)
                        Return True
                    Catch e As Exception
                        ErrMsg = "138 - Error coping " + sz_NC_dest + " program" +
                            vbNewLine + e.Message + vbNewLine + " Program locked by NC controller ?"
                        Return False

                    End Try

                End If

            End If
        End Function
        ''' <summary>
        ''' Rewrites the program into a temporary file named after the controller name, deletes that
        ''' name in szDirCn, then downloads the rewritten file into szDirCn. For example,
        ''' "CNC_MEM\PATH1" and "PART1" give szNamePrg "CNC_MEM\PATH1\PART1".
        ''' </summary>
        Private Function DirectCopyFileToNC(szDirCn As String, szFileToSend As String, szNameOnNc As String) As Boolean
            Dim szNamePrg As String = szDirCn & "\" & szNameOnNc
            Dim szNewFile As String
            Dim b_ret As Boolean = False

            szNewFile = InserisciNome(szFileToSend, szNameOnNc)
            ' The download is attempted only when F_Delete_Prg returns True. That function returns
            ' False only for a protected or busy program.
            b_ret = F_Delete_Prg(szNamePrg)
            If (b_ret = True) Then
                b_ret = F_Send_Prg(szNewFile, szDirCn)
            End If
            Return b_ret
        End Function
        ''' <summary>
        ''' Copies the program into "Temp.txt" beside the source file. It writes "&lt;name&gt;" as
        ''' the first line and drops every line containing "%" or "&lt;", and every line that starts
        ''' with "O". Any line containing "M30" is replaced as a whole by "M99". For example, "%",
        ''' "O1234", "G0 X0", "M30", "%" become "&lt;PART1&gt;", "G0 X0", "M99".
        ''' </summary>
        Private Function InserisciNome(szFileName As String, NomeSend As String) As String
            Dim szRiga As String
            Dim szNewFile As String
            Dim n_handle_out As Integer
            Dim n_handle_inp As Integer
            Dim n_index As Integer

            ' InStrRev gives the 1-based position of the last backslash: "C:\jobs\p.nc" gives 8,
            ' so Mid keeps "C:\jobs\" and the output becomes "C:\jobs\Temp.txt". With no backslash
            ' the position is 0, Mid returns "", and the output is "Temp.txt" in the current
            ' directory.
            n_index = InStrRev(szFileName, "\")
            szNewFile = Mid(szFileName, 1, n_index)
            ' The same file name is reused on every send, and OpenMode.Output truncates it, so
            ' each call overwrites the previous temporary copy.
            szNewFile = szNewFile & "Temp.txt"
            n_handle_inp = FreeFile()
            ' The input file is opened before the Try, so if this open fails the exception reaches
            ' the caller with nothing to close.
            FileOpen(n_handle_inp, szFileName, OpenMode.Input)
            Try
                n_handle_out = FreeFile()
                FileOpen(n_handle_out, szNewFile, OpenMode.Output)
                ' The angle-bracket header carries the name the program takes on the controller;
                ' input lines containing "<" are skipped so that no second header follows it.
                PrintLine(n_handle_out, "<" + NomeSend + ">")
                While Not EOF(n_handle_inp)
                    szRiga = LineInput(n_handle_inp)
                    ' The checks run in order, and the first one that matches wins: a line such as
                    ' "%M30" is dropped rather than turned into "M99".
                    If InStr(szRiga, "%") > 0 Then

                    ElseIf InStr(szRiga, "<") > 0 Then

                    ElseIf Mid(szRiga, 1, 1) = "O" Then

                    Else
                        ' InStr matches anywhere in the line, so "G0 X0 M30" is replaced entirely
                        ' by "M99" and the motion on that line is lost.
                        If InStr(szRiga, "M30") > 0 Then
                            PrintLine(n_handle_out, "M99")
                        Else
                            PrintLine(n_handle_out, szRiga)
                        End If
                    End If
                End While
            Finally
                ' Both file numbers are closed whatever happens in the loop, so the rewritten file
                ' is flushed before F_Send_Prg opens it.
                FileClose(n_handle_inp)
                FileClose(n_handle_out)
            End Try

            ' Returns the path of the rewritten copy, not the original, so the download sends the
            ' modified text.
            Return szNewFile
        End Function


        ''' <summary>
        ''' Turns a Focas1 return code into a readable line for ErrMsg. Most codes map to fixed
        ''' text. For EW_DATA it makes one more library call for a detail number, and codes it does
        ''' not know come back as "??????".
        ''' </summary>
        Private Function Fanuc_error_codes(ncod As Integer) As String

            Select Case ncod
                Case Focas1.EW_PROTOCOL
                    Return "EW_PROTOCOL : protocol error (-17)"
                Case Focas1.EW_SOCKET
                    Return "EW_SOCKET : Windows socket error (-16)"
                Case Focas1.EW_NODLL 'no dll
                    Return "EW_NODLL : DLL not exist error (-15)"
                Case Focas1.EW_BUS 'bus error
                    Return "EW_BUS : bus error (-11)"
                Case Focas1.EW_SYSTEM2
                    Return "EW_SYSTEM2 : system error (-10)"
                Case Focas1.EW_HSSB 'hssb comm err
                    Return "EW_HSSB : hssb communication error (-9)"
                Case Focas1.EW_HANDLE 'handle error
                    Return "EW_HANDLE : Windows library handle error (-8)"
                Case Focas1.EW_VERSION 'version mismatch
                    Return "EW_VERSION : CNC/PMC version mismatch (-7)"
                Case Focas1.EW_UNEXP 'abnormal error
                    Return "EW_UNEXP : abnormal error (-6)"
                Case Focas1.EW_SYSTEM 'system error
                    Return "EW_SYSTEM : system error (-5)"
                Case Focas1.EW_PARITY 'shared RAM parity
                    Return "EW_PARITY : shared RAM parity error (-4)"
                Case Focas1.EW_MMCSYS 'emm386 or mmcsys error
                    Return "EW_MMCSYS : emm386 or mmcsys DRIVERS install error (-3)"
                Case Focas1.EW_RESET 'reset or stop occured
                    Return "EW_RESET : reset or stop occured error (-2)"
                Case Focas1.EW_BUSY 'cnc busy
                    Return "EW_BUSY : busy error (-1)"
                Case Focas1.EW_OK
                    Return "no problem"
                Case Focas1.EW_FUNC 'execute command prepare error
                    Return "EW_FUNC : command prepare error OR pmc not exist (1)"
                Case Focas1.EW_LENGTH  'data block length
                    Return "EW_LENGTH : data block length error (2)"
                Case Focas1.EW_NUMBER  'data number error or address is out of range
                    Return "EW_NUMBER : data number error OR address range error (3)"
                Case Focas1.EW_ATTRIB 'data attribute conflict
                    Return " : data attribute error OR data type error (4)"
                Case Focas1.EW_DATA ' illegal data
                    ' The detail query uses h_last_cnc_info_handle, so it reports on the handle
                    ' from the most recent Connect or Disconnect. err_no values 1 through 5 get
                    ' specific text, and any other value is appended to the generic EW_DATA text.
                    Dim detail_error As New Focas1.ODBERR
                    detail_error.err_dtno = ncod
                    Focas1.cnc_getdtailerr(h_last_cnc_info_handle, detail_error)
                    Select Case detail_error.err_no
                        Case 1
                            Return "EW_DATA 5-1: Illegal character in NC program"

                        Case 2
                            Return "EW_DATA 5-2: TV check, block with odd number of char"
                        Case 3
                            Return "EW_DATA 5-3: registered program count is full"
                        Case 4
                            Return "EW_DATA 5-4: program number already registered"
                        Case 5
                            Return "EW_DATA 5-5: same program selected on CNC"
                        Case Else
                            Return "EW_DATA : data error (5) - errno " + Str(detail_error.err_no)
                    End Select
                Case Focas1.EW_NOOPT 'option not present
                    Return "EW_NOOPT : no option error (6)"

                Case Focas1.EW_PROT 'write protected data
                    Return "EW_PROT : write protect error (7)"
                Case Focas1.EW_OVRFLOW 'too many data
                    Return "EW_OVRFLOW : memory overflow error (8)"
                Case Focas1.EW_PARAM  'cnc parameter is set not correct
                    Return "EW_PARAM : cnc parameter not correct error (9)"
                Case Focas1.EW_BUFFER 'buffer error
                    Return "EW_BUFFER : buffer error (10)"
                Case Focas1.EW_PATH
                    Return "EW_PATH : path error (11)"
                Case Focas1.EW_MODE
                    Return "EW_MODE : cnc mode error (12)"
                Case Focas1.EW_REJECT
                    Return "EW_REJECT : execution rejected error (13)"
                Case Focas1.EW_DTSRVR
                    Return "EW_DTSRVR : data server error (14)"
                Case Focas1.EW_ALARM
                    Return "EW_ALARM : alarm has occurred (15)"
                Case Focas1.EW_STOP
                    Return "EW_STOP : CNC is not running (16)"

                Case Focas1.EW_PASSWD
                    Return "EW_PASSWD : protection data error (17)"
                ' A custom code outside the library's set shares this mapping, so callers can pass
                ' it like any library code.
                Case ERR_READ_MACRO_EXPON
                    Return "ERR_READ_MACRO_EXPON : excess exponent in readmacro (-9000)"
                Case Else
                    Return "??????"

            End Select
        End Function

        ''' <summary>
        ''' Encodes the double as a scaled integer plus a decimal count for cnc_wrmacro. For
        ''' example, 12.3456 on a metric setup becomes 12345.6, which rounds to 12346 with ndx 3, so
        ''' the controller stores 12.346.
        ''' </summary>
        Private Function F_Write_macro(nVar As Integer, value As Double) As Boolean
            Dim nValue As Long
            Dim ndx As Short
            ' The scale follows the public field b_machine_in_inches, not the private constant.
            ' Inches keep 4 decimals, for example 1.23456 becomes 12346 with ndx 4, which is
            ' 1.2346.
            If b_machine_in_inches = True Then

                nValue = value * 10000
                ndx = 4
            Else
                nValue = value * 1000.0
                ndx = 3
            End If
            ' Uses h_Session from Connect. The library code is left in n_ret_code so that later
            ' error formatting can use it.
            n_ret_code = Focas1.cnc_wrmacro(h_Session, nVar, CUSTOM_MACRO_SIZE, nValue, ndx)
            If (n_ret_code <> Focas1.EW_OK) Then
                ErrMsg = "111 - Error writing macro " + nVar.ToString + " : " + Fanuc_error_codes(n_ret_code)
                ErrNum = n_ret_code
                Return False

            End If
            Return True

        End Function

        ''' <summary>
        ''' Reads a macro variable as an integer mantissa plus a decimal count, and rebuilds the
        ''' double from the two.
        ''' </summary>
        Private Function F_Read_macro(nVar As Integer, ByRef dValue As Double) As Boolean
            '* Read macro variable from cnc 
            Dim macro_record As New Focas1.ODBM

            ' On a non-zero code the method returns False and dValue is not assigned, so the
            ' caller's variable keeps its old value.
            n_ret_code = Focas1.cnc_rdmacro(h_Session, nVar, CUSTOM_MACRO_SIZE, macro_record)
            If (n_ret_code <> Focas1.EW_OK) Then
                ErrMsg = "112 - Error  reading macro : " + nVar.ToString + " : " + Fanuc_error_codes(n_ret_code)
                ErrNum = n_ret_code
                Return False

            Else
                ' The pair mcr_val 0 with dec_val -1 is returned as 0.0 without going through the
                ' scaling formula.
                If macro_record.mcr_val = 0 And macro_record.dec_val = -1 Then
                    dValue = 0.0
                Else
                    ' The value is mcr_val divided by ten dec_val times: 12345 with dec_val 3
                    ' gives 12.345, dec_val 0 gives 12345, and dec_val -2 gives 1234500.
                    dValue = macro_record.mcr_val * (10 ^ -macro_record.dec_val)
                End If
            End If
            Return True

        End Function
        ''' <summary>
        ''' Downloads a local text file into the controller folder szDirWork. It opens the transfer,
        ''' sends the whole text in as many chunks as the controller accepts, then closes the
        ''' transfer. A failure at any stage sets a numbered ErrMsg and returns False.
        ''' </summary>
        Private Function F_Send_Prg(szFileName As String, szDirWork As String) As Boolean
            Dim n_handle As Integer
            Dim Buf_ptr As String
            Dim ncount As Long
            Dim App_Buf As String
            Dim nend As Boolean = False
            ' apre il file da trasmettere
            szDirWork = szDirWork.Replace("\", "/")
            If System.IO.File.Exists(szFileName) Then
                ' Start transmission for NC programs
                n_ret_code = Focas1.cnc_dwnstart4(h_Session, 0, szDirWork)
                If n_ret_code = Focas1.EW_OK Then
                    n_handle = FreeFile()
                    FileOpen(n_handle, szFileName, OpenMode.Input)
                    App_Buf = ""
                    ' The whole file is built into one string, with a newline before each line.
                    ' Lines "<P1>" and "G0" give CRLF "<P1>" CRLF "G0", and the trailing newline
                    ' added below makes 12 characters in all.
                    Do While Not EOF(n_handle)
                        Buf_ptr = LineInput(n_handle)
                        App_Buf = App_Buf + vbNewLine + Buf_ptr
                    Loop

                    App_Buf = App_Buf + vbNewLine
                    ncount = Len(App_Buf)

                    FileClose(n_handle)
                    Do While ncount > 0 And Not nend
                        ' ncount goes in as the number of characters offered. After EW_OK the code
                        ' uses ncount as the count the controller took and drops that many
                        ' characters from the front.
                        n_ret_code = Focas1.cnc_download4(h_Session, ncount, App_Buf)
                        ' EW_BUFFER is cleared and the same buffer is offered again on the next
                        ' pass, with no wait and no retry limit.
                        If n_ret_code = Focas1.EW_BUFFER Then
                            n_ret_code = Focas1.EW_OK
                        Else
                            If n_ret_code = Focas1.EW_OK Then
                                ' Mid from ncount+1 keeps the unsent tail. With 12 characters
                                ' offered and 8 taken, 4 remain for the next pass; when everything
                                ' is taken the tail is "", ncount becomes 0, and the loop ends.
                                App_Buf = Mid(App_Buf, ncount + 1)
                                ncount = Len(App_Buf)

                            Else
                                ErrMsg = "128 - " + Fanuc_error_codes(n_ret_code) + "in F_send_prg - Problem ending trasmission"
                                ' Any error other than EW_BUFFER closes the transfer before
                                ' returning, so the controller is not left with an open download.
                                Focas1.cnc_dwnend4(h_Session)
                                nend = True
                                Return False

                            End If
                        End If


                    Loop
                    ' End of transmission for NC programs
                    n_ret_code = Focas1.cnc_dwnend4(h_Session)
                    If n_ret_code <> Focas1.EW_OK Then
                        ErrMsg = "131 - " + Fanuc_error_codes(n_ret_code) + "in F_send_prg - Problem ending trasmission"
                        Return False
                    End If
                Else
                    ErrMsg = "127 - " + Fanuc_error_codes(n_ret_code) + "in F_send_prg - Problem starting  trasmission"
                    Return False

                End If
            Else
                ErrMsg = "126 - Error in F_send_prg - The file : " + szFileName + "do not exist"
                Return False

            End If
            Return True

        End Function
        ''' <summary>
        ''' Deletes the named program on the controller before a new copy is sent. Only EW_PROT and
        ''' EW_BUSY return False; every other result of cnc_pdf_del, EW_OK included, returns True so
        ''' that DirectCopyFileToNC goes on to the download.
        ''' </summary>
        Private Function F_Delete_Prg(szNomePrg As String) As Boolean
            Dim nret As Integer
            szNomePrg = szNomePrg.Replace("\", "/")

            ' Cancellazione del programma sul CNC
            nret = Focas1.cnc_pdf_del(h_Session, szNomePrg)
            If nret = Focas1.EW_PROT Then
                ErrMsg = "129 - Error in F_Delete_Prg - file protected : " + szNomePrg
                Return False
            End If
            If nret = Focas1.EW_BUSY Then
                ErrMsg = "130 - Error in F_Delete_Prg - file busy : " + szNomePrg
                Return False
            End If
            Return True
        End Function


        ''' <summary>
        ''' Builds the Connect failure text from the routine names and the code. The parameter is
        ''' Short, so the Integer result is narrowed when passed in.
        ''' </summary>
        Private Sub Format_error_string(sz_routine As String, sz_calling As String, n_ret As Short)
            ErrMsg = "Error n. " + n_ret.ToString + " --- " + Fanuc_error_codes(n_ret) + " routine : " +
            sz_routine + " in " + sz_calling
        End Sub
    End Class

    ''' <summary>
    ''' Backend that talks to the controller through a web-service client. Every variable access
    ''' fills a request object with an area code, an index, a count and a process, then sends it.
    ''' retval &gt; 0 means success. Otherwise ErrClass and ErrNum are copied from the reply, and
    ''' What_happened turns them into text for ErrMsg.
    ''' </summary>
    Public Class OsaiOpen
        Inherits NC_generic
        ''' <summary>
        ''' Area and error-class codes; the code here sends PLCEclass for word and bit access and
        ''' SECEClass for SC text, and What_happened compares against CNCEclass.
        ''' </summary>
        Const IPCEclass = &H11
        Const CNSEclass = &H12
        Const EMGEclass = &H13
        Const IOEclass = &H14
        Const PLCEclass = &H15
        Const GMCEclass = &H16
        Const CNCEclass = &H17
        Const OSWEclass = &H18
        Const TBLEclass = &H19
        Const GEOEclass = &H1A
        Const SPLEclass = &H1B
        Const LODEclass = &H1F
        Const SEREclass = &H20
        Const SEROSWcls = &H21
        Const SERDSIcls = &H22
        Const SERCANcls = &H23
        Const SERSENScls = &H24
        Const SERCATcls = &H25
        Const SERMECcls = &H26
        Const MONEClass = &H30
        Const SLIEClass = &H31
        Const SECEClass = &H32
        Const SERCClass = &H33
        Const FLDBClass = &H34
        Const CANEClass = &H35
        Const ECATClass = &H36
        Const PROFIEClass = &H37
        Const XMLEClass = &H38
        Const SOCKEClass = &H39
        Const CTRLEclass = &H3A
        Const _3DEclass = &H3B
        Const RETAEclass = &H3C
        Const MECHClass = &H3D
        Const SOAPClass = &H3E
        ''' <summary>
        ''' Sentinels written into numeric out-parameters: ERRORVALUE when the server answers with a
        ''' failure, CRASHVALUE when the call throws.
        ''' </summary>
        Const ERRORVALUE = -9999
        Const CRASHVALUE = -9998


        ''' <summary>
        ''' Boot phases reported by the server; Connect treats only SYSTEM_UP_PHASE as connected.
        ''' </summary>
        Const EMERG_SWITCH_PHASE As Short = 1
        Const HW_BOOT_PHASE As Short = 2
        Const SW_BOOT_PHASE As Short = 3
        Const SYSTEM_UP_PHASE As Short = 4
        Const SERVER_MODE_PHASE As Short = 5
        Const REMOTE_SETUP_PHASE As Short = 6
        Const SERVICE_MODE_PHASE As Short = 7
        Const AX_PARAM_VERIFY_PHASE As Short = 8


        ''' <summary>
        ''' Client created fresh on each Connect; every other member calls through it, so none of
        ''' them can run before Connect.
        ''' </summary>
        Private OsaiServer As OPENcontrolPortTypeClient
        Public Const L_CODE As Integer = &H91
        Public Const LS_CODE As Integer = 18

        Const NO_ERROR As UShort = 1

        ''' <summary>
        ''' Phase written by O_BootPhaseEnquiry during Connect.
        ''' </summary>
        Private PhaseCN As Integer
        Private ProcessCN As Integer
        ''' <summary>
        ''' Error class and number copied from the last failing reply, read by What_happened to
        ''' build ErrMsg.
        ''' </summary>
        Protected ErrClass As Long
        Protected ErrNum As Long
        Protected mSessionOpened As Short

        ''' <summary>
        ''' Error-class and error-number values that What_happened matches against ErrClass and
        ''' ErrNum.
        ''' </summary>
        Const COM_error_class As Integer = 1
        Const SERVER_error_class As Integer = 3
        Const NETBIOS_class As Integer = 3
        Const Session_closed As Integer = 10
        Const No_callname_err As Integer = 20
        Const Session_ended_abnormal As Integer = 24
        Const CNC_Error_class As Integer = 4
        Const CL4_Syntax_error As Integer = 1
        Const CL4_Format_error As Integer = 8
        Const CL4_Undefined_symbol As Integer = 9
        Const CL4_Duplicated_label As Integer = 53
        Const CL4_Label_too_long As Integer = 55
        Const CL4_Sub_Table_overflow As Integer = 56
        Const CL4_Label_Table_overflow As Integer = 57
        Const CL4_Part_program_handling_error As Integer = 65
        Const CL4_Part_program_not_found As Integer = 66
        Const FILESYS_error_class As Integer = 5
        Const FILESYS_ERR_error_class As Integer = 6
        Const CNDEXLINK_DLL_class As Integer = 9
        Const CNDEX_INTERFACE_class As Integer = 10
        Const ERR_SERVER_ALREADY_CREATED As Integer = 1
        Const ERR_CREATING_SERVER_OBJECT As Integer = 2
        Const ERR_SERVER_NOT_CREATED As Integer = 3
        Const ERR_INVALID_PARAMETER As Integer = 4
        Const ERR_OPTION_NOT_ENABLED As Integer = 5

        Public Sub New()
            b_nc_connected = False
            ' *************** my stuff ******************************************
            sz_nc_name = "Osai Open NC"
            ErrMsg = ""

        End Sub

        Public Overrides Function Get_NC_type() As String
            'returns name of the actual nc
            Return sz_nc_name
        End Function

        ''' <summary>
        ''' Replaces any earlier client, then asks for the boot phase; the object counts as
        ''' connected only when the server reports SYSTEM_UP_PHASE.
        ''' </summary>
        Public Overrides Function Connect(sz_config As String) As Boolean
            b_nc_connected = False
            ' Abort rather than Close drops the previous channel at once without waiting for it,
            ' even if it is faulted.
            If OsaiServer IsNot Nothing Then OsaiServer.Abort()
            OsaiServer = New OPENcontrolPortTypeClient("OPENcontrol", "http://" & sz_config & ":8080")
            If OsaiServer.State = CommunicationState.Created Then
                Try
                    ' This first remote call is what shows whether the server is reachable.
                    ' ErrClass and ErrNum are Long but the parameters are ByRef UShort, so VB
                    ' copies the converted values back after the call. The method's own return
                    ' value is ignored.
                    O_BootPhaseEnquiry(PhaseCN, ErrClass, ErrNum)
                Catch e As Exception
                    ErrMsg = "(800) Open NC not connected !!!" & Environment.NewLine & e.Message
                    OsaiServer.Abort()
                    Return False
                End Try
                ' Any other phase leaves b_nc_connected False with the client still in place; the
                ' message shows ErrNum, not the phase number.
                If PhaseCN = SYSTEM_UP_PHASE Then
                    b_nc_connected = True
                Else
                    ErrMsg = "(801) Open NC Boot phase error : " & ErrNum
                End If
            End If
            Return b_nc_connected
        End Function

        ''' <summary>
        ''' Clears the connected flag before trying to close, so the object is marked disconnected
        ''' even when Close fails.
        ''' </summary>
        Public Overrides Function Disconnect() As Boolean
            b_nc_connected = False
            Try
                ' Close throws on a faulted channel, and calling it before any Connect throws
                ' because OsaiServer is Nothing; both cases return False with message 802.
                OsaiServer.Close()
            Catch e As Exception
                ErrMsg = "(802) Disconnect error !!!" + Environment.NewLine + e.Message
                Return False
            End Try
            Return True
        End Function

        ''' <summary>
        ''' Reads one PLC word at nAddress for process nProcess and returns it as a signed Short.
        ''' </summary>
        Public Overrides Function ReadShortVar(nAddress As Integer, ByRef n_ret As Short, Optional nProcess As Integer = 1) As Boolean

            Dim ReadPLCWord As ReadVarWord

            ReadPLCWord = New ReadVarWord
            ReadPLCWord.Code = PLCEclass
            ReadPLCWord.Index = nAddress
            ReadPLCWord.NumVar = 1
            ReadPLCWord.Process = nProcess

            Try
                Dim ReadPLCWord_ret As ReadVarWordR
                ReadPLCWord_ret = OsaiServer.ReadVarWord(ReadPLCWord)
                If ReadPLCWord_ret.retval > 0 Then
                    ' The server returns unsigned words, so values above 32767 map to negatives:
                    ' 65535 gives -1.
                    n_ret = UShortToShort(ReadPLCWord_ret.Value(0))
                    Return True
                Else
                    ErrClass = ReadPLCWord_ret.ErrClass
                    ErrNum = ReadPLCWord_ret.ErrNum
                    ErrMsg = "(803) Error on reading short variable " +
                    ReadPLCWord.Index.ToString +
                    Environment.NewLine + What_happened()
                    ' ERRORVALUE (-9999) fits in Short, so the caller receives a recognisable
                    ' value together with the False result.
                    n_ret = ERRORVALUE
                    Return False
                End If

            Catch e As Exception
                ErrMsg = "(804) Error on reading short variable " +
                    ReadPLCWord.Index.ToString +
                    Environment.NewLine + e.Message
                ' CRASHVALUE (-9998) marks a call that threw, such as a lost connection, as
                ' distinct from a refusal by the server.
                n_ret = CRASHVALUE
                Return False

            End Try
        End Function
        ''' <summary>
        ''' Writes one PLC word; the signed value is converted to the unsigned form the request
        ''' carries.
        ''' </summary>
        Public Overrides Function WriteShortVar(nAddress As Integer, nValue As Short, Optional nProcess As Integer = 1) As Boolean
            Dim nVar As Integer = 1
            ' cellule To array of ushort
            Dim l_nValueArr(0) As Short
            Dim WritePLCWord As WriteVarWord
            Dim WritePLCWordR As WriteVarWordR

            l_nValueArr(0) = nValue
            WritePLCWord = New WriteVarWord
            WritePLCWord.Code = PLCEclass
            WritePLCWord.NumVar = nVar
            WritePLCWord.Process = nProcess
            WritePLCWord.Index = nAddress

            ReDim WritePLCWord.Value(0)
            ' ShortToUShort maps negatives by adding 65536, for example -1 is sent as 65535.
            WritePLCWord.Value(0) = ShortToUShort(l_nValueArr(0))

            Try
                WritePLCWordR = OsaiServer.WriteVarWord(WritePLCWord)
                ' Zero or a negative retval counts as failure, the same test the readers use.
                If WritePLCWordR.retval <= 0 Then
                    ErrClass = WritePLCWordR.ErrClass
                    ErrNum = WritePLCWordR.ErrNum
                    ErrMsg = "(805) Error on writing short variable " +
                        WritePLCWord.Index.ToString + Environment.NewLine + What_happened()
                    Return False
                End If
            Catch e As Exception
                ErrMsg = "(806) Error on writing short variable " +
                        WritePLCWord.Index.ToString + Environment.NewLine + e.Message
                Return False
            End Try
            Return True

        End Function

        ''' <summary>
        ''' Reads one double from the area selected by code 41 at nAddress for process nProcess.
        ''' </summary>
        Public Overrides Function ReadDoubleVar(nAddress As Integer, ByRef d_ret_Value As Double, Optional nProcess As Integer = 1) As Boolean
            Dim ReadGDDoubles As ReadVarDouble

            ReadGDDoubles = New ReadVarDouble
            ReadGDDoubles.Code = 41 'code=0x29
            ReadGDDoubles.Index = nAddress
            ReadGDDoubles.NumVar = 1  'once we read only one element
            ReadGDDoubles.Process = nProcess


            Try
                ' since   ReadVarDoubleR is the same in both classes
                Dim ReadGDDoubles_ret As ReadVarDoubleR
                ReadGDDoubles_ret = OsaiServer.ReadVarDouble(ReadGDDoubles)
                ' Only Value(0) is read because NumVar is 1.
                If ReadGDDoubles_ret.retval > 0 Then
                    d_ret_Value = ReadGDDoubles_ret.Value(0)
                    Return True
                Else
                    ErrClass = ReadGDDoubles_ret.ErrClass
                    ErrNum = ReadGDDoubles_ret.ErrNum
                    ErrMsg = "(815) Error on reading GD variable " +
                        ReadGDDoubles.Index.ToString +
                        Environment.NewLine + What_happened()
                    ' On failure d_ret_Value becomes -9999, or -9998 if the call threw, so a
                    ' caller that ignores the Boolean sees these numbers.
                    d_ret_Value = ERRORVALUE
                    Return False
                End If
            Catch e As Exception
                ErrMsg = "(816) Error on reading GD variable " +
                    ReadGDDoubles.Index.ToString +
                    Environment.NewLine + e.Message
                d_ret_Value = CRASHVALUE
                Return False
            End Try
        End Function
        ''' <summary>
        ''' Writes one double to area code 41, the same area ReadDoubleVar reads, so a value written
        ''' here reads back there.
        ''' </summary>
        Public Overrides Function WriteDoubleVar(nAddress As Integer, dValue As Double, Optional nProcess As Integer = 1) As Boolean
            Dim WriteGDDoubles As WriteVarDouble

            WriteGDDoubles = New WriteVarDouble
            WriteGDDoubles.Code = 41
            WriteGDDoubles.NumVar = 1
            WriteGDDoubles.Process = nProcess
            WriteGDDoubles.Index = nAddress
            ReDim WriteGDDoubles.Value(0)
            WriteGDDoubles.Value(0) = dValue

            Try
                Dim WriteGDDoublesR As WriteVarDoubleR
                WriteGDDoublesR = OsaiServer.WriteVarDouble(WriteGDDoubles)
                If WriteGDDoublesR.retval <= 0 Then
                    ErrClass = WriteGDDoublesR.ErrClass
                    ErrNum = WriteGDDoublesR.ErrNum
                    ErrMsg = "(817) Error on writing GD variable " +
                        WriteGDDoubles.Index.ToString + Environment.NewLine + What_happened()
                    Return False
                End If
            Catch e As Exception
                ErrMsg = "(818) Error on writing GD variable " +
                        WriteGDDoubles.Index.ToString + Environment.NewLine + e.Message
                Return False
            End Try
            Return True
        End Function

        ''' <summary>
        ''' Same as ReadDoubleVar but for area code 46, with its own message numbers 807 and 808.
        ''' </summary>
        Public Overrides Function ReadUserVar(nAddress As Integer, ByRef d_ret_Value As Double, Optional nProcess As Integer = 1) As Boolean
            Dim ReadEDouble As ReadVarDouble

            ReadEDouble = New ReadVarDouble
            ReadEDouble.Code = 46  ' code=0x2E
            ReadEDouble.Index = nAddress
            ReadEDouble.NumVar = 1
            ReadEDouble.Process = nProcess

            Try
                Dim ReadEDouble_ret As ReadVarDoubleR
                ReadEDouble_ret = OsaiServer.ReadVarDouble(ReadEDouble)
                If ReadEDouble_ret.retval > 0 Then
                    d_ret_Value = ReadEDouble_ret.Value(0)
                    Return True
                Else
                    ErrClass = ReadEDouble_ret.ErrClass
                    ErrNum = ReadEDouble_ret.ErrNum
                    ErrMsg = "(807) Error on reading E variable " + ReadEDouble.Index.ToString +
                        Environment.NewLine +
                        What_happened()
                    d_ret_Value = ERRORVALUE
                    Return False
                End If
            Catch e As Exception
                ErrMsg = "(808) Error on reading E variable " + ReadEDouble.Index.ToString + Environment.NewLine + e.Message
                d_ret_Value = CRASHVALUE
                Return False
            End Try
        End Function
        ''' <summary>
        ''' Writes one double to area code 46, the area read by ReadUserVar.
        ''' </summary>
        Public Overrides Function WriteUserVar(nAddress As Integer, dValue As Double, Optional nProcess As Integer = 1) As Boolean
            Dim WriteEDouble As WriteVarDouble

            WriteEDouble = New WriteVarDouble
            WriteEDouble.Code = 46 ' code=0x2E
            WriteEDouble.NumVar = 1
            WriteEDouble.Process = nProcess
            WriteEDouble.Index = nAddress
            ReDim WriteEDouble.Value(0)
            WriteEDouble.Value(0) = dValue
            Try
                Dim WriteEDoubleR As WriteVarDoubleR
                WriteEDoubleR = OsaiServer.WriteVarDouble(WriteEDouble)
                If WriteEDoubleR.retval <= 0 Then
                    ErrClass = WriteEDoubleR.ErrClass
                    ErrNum = WriteEDoubleR.ErrNum
                    ErrMsg = "(809) Error on writing E variable " +
                        WriteEDouble.Index.ToString + Environment.NewLine + What_happened()
                    Return False
                End If
            Catch e As Exception
                ErrMsg = "(810) Error on writing E variable " + WriteEDouble.Index.ToString +
                        Environment.NewLine + e.Message
                Return False
            End Try
            Return True
        End Function

        ''' <summary>
        ''' Reads the whole PLC word at nAddress and tests bit nbit in it locally; there is no
        ''' single-bit read request.
        ''' </summary>
        Public Overrides Function ReadBitVar(nAddress As Integer, nbit As Integer, ByRef b_ret_Value As Boolean, Optional nProcess As Integer = 1) As Boolean
            Dim ReadPLCWord As ReadVarWord

            ReadPLCWord = New ReadVarWord
            ReadPLCWord.NumVar = 1
            ReadPLCWord.Process = nProcess
            ReadPLCWord.Code = PLCEclass
            ReadPLCWord.Index = nAddress

            Try
                Dim ReadPLCWordR As ReadVarWordR

                ReadPLCWordR = OsaiServer.ReadVarWord(ReadPLCWord)
                If ReadPLCWordR.retval > 0 Then
                    Dim n_word As Short
                    n_word = UShortToShort(ReadPLCWordR.Value(0))
                    ' 2 ^ nbit is a Double that VB converts to an integer for And, and any
                    ' non-zero result counts as True. Word 5 with nbit 2 gives 5 And 4 = 4, so
                    ' True; with nbit 1 it gives 0, so False. For bit 15, -32768 And 32768 is
                    ' non-zero, so the sign bit reads correctly.
                    If (n_word And (2 ^ nbit)) Then
                        b_ret_Value = True
                    Else
                        b_ret_Value = False
                    End If
                    Return True
                Else
                    ErrClass = ReadPLCWordR.ErrClass
                    ErrNum = ReadPLCWordR.ErrNum
                    ErrMsg = "(811)Error on reading G bool variable " + ReadPLCWord.Index.ToString +
                    Environment.NewLine +
                        What_happened()
                    b_ret_Value = False
                    Return False
                End If

            Catch e As Exception
                ErrMsg = "(812) Error on reading G bool  variable " + ReadPLCWord.Index.ToString +
                    Environment.NewLine + e.Message
                b_ret_Value = False
                Return False
            End Try

        End Function
        ''' <summary>
        ''' Sets or clears a single bit of a PLC word on the server side, so the other bits are not
        ''' read back and rewritten here.
        ''' </summary>
        Public Overrides Function WriteBitVar(nAddress As Integer, nbit As Integer, b_Value As Boolean, Optional nProcess As Integer = 1) As Boolean
            Dim WritePLCWord As WriteVarWordBit

            WritePLCWord = New WriteVarWordBit
            WritePLCWord.Code = PLCEclass ' PLCE class (0x15)
            WritePLCWord.Process = nProcess
            WritePLCWord.Index = nAddress  ' WORD index
            WritePLCWord.BitIndex = nbit    ' bit index inside the word (15..0)
            ' VB converts True to -1, so negating gives 1 for True and 0 for False.
            WritePLCWord.BitValue = -b_Value  ' bit value (0/1)

            Try
                Dim WritePLCWordR As WriteVarWordBitR

                WritePLCWordR = OsaiServer.WriteVarWordBit(WritePLCWord)
                If WritePLCWordR.retval <= 0 Then
                    ErrClass = WritePLCWordR.ErrClass
                    ErrNum = WritePLCWordR.ErrNum
                    ErrMsg = "(813) Error on writing bool variable " +
                        nAddress.ToString + "." + nbit.ToString +
                        Environment.NewLine +
                        What_happened()
                    Return False
                End If
            Catch e As Exception
                ErrMsg = "(814) Error on writing bool variable " +
                    nAddress.ToString + "." + nbit.ToString +
                        Environment.NewLine + e.Message
                Return False
            End Try
            Return True

        End Function

        ''' <summary>
        ''' Reads nNumChar characters of text from area SECEClass at nIndex.
        ''' </summary>
        Public Overrides Function ReadSCVar(nIndex As Integer, nNumChar As Integer, ByRef sz_ret As String, Optional nProcess As Integer = 1) As Boolean

            Dim readPMCTextL As ReadVarText


            readPMCTextL = New ReadVarText
            readPMCTextL.Code = SECEClass ' SECE  class 0x32
            readPMCTextL.Index = nIndex
            readPMCTextL.Size = nNumChar
            readPMCTextL.Process = nProcess
            ' Cleared before the call so that every failure path leaves an empty string rather
            ' than the caller's previous text.
            sz_ret = ""
            Try
                Dim readPMCTextL_ret As ReadVarTextR
                readPMCTextL_ret = OsaiServer.ReadVarText(readPMCTextL)
                If readPMCTextL_ret.retval > 0 Then
                    sz_ret = readPMCTextL_ret.Text
                    Return True
                Else
                    ErrClass = readPMCTextL_ret.ErrClass
                    ErrNum = readPMCTextL_ret.ErrNum
                    ErrMsg = "(815) Error on reading SC variable " + readPMCTextL.Index.ToString +
                        Environment.NewLine +
                        What_happened()
                    Return False
                End If
            Catch e As Exception
                ErrMsg = "(816) Error on reading SC variable " + readPMCTextL.Index.ToString +
                        Environment.NewLine + e.Message
                Return False
            End Try
        End Function
        ''' <summary>
        ''' Writes szText to area SECEClass at nIndex, declaring the length the caller passed in
        ''' nNumChar.
        ''' </summary>
        Public Overrides Function WriteSCVar(nIndex As Integer, nNumChar As Integer, szText As String, Optional nProcess As Integer = 1) As Boolean
            Dim WritePLCText As WriteVarText
            WritePLCText = New WriteVarText

            Try
                WritePLCText.Code = SECEClass ' SECE  class 0x32
                WritePLCText.Index = nIndex
                ' The declared length is taken from nNumChar as given and is not compared with the
                ' length of szText.
                WritePLCText.Len = nNumChar
                WritePLCText.Process = nProcess
                WritePLCText.Text = szText
                Dim WritePLCTextR As WriteVarTextR
                WritePLCTextR = OsaiServer.WriteVarText(WritePLCText)
                If WritePLCTextR.retval > 0 Then
                    Return True
                Else
                    ErrClass = WritePLCTextR.ErrClass
                    ErrNum = WritePLCTextR.ErrNum
                    ErrMsg = "(817)Error on writing SC variable " + WritePLCText.Index.ToString +
                        Environment.NewLine + What_happened()
                    Return False
                End If

            Catch e As Exception
                ErrMsg = "(818)Error on writing SC variable " + WritePLCText.Index.ToString +
                        Environment.NewLine + e.Message
                Return False
            End Try
        End Function
        ''' <summary>
        ''' Reads text from area LS_CODE at nIndex into sz_ret. The function is declared As String,
        ''' so the Boolean results are converted and callers receive "True" or "False".
        ''' </summary>
        Public Overrides Function ReadLSVar(nIndex As Integer, ByRef sz_ret As String, Optional nProcess As Integer = 1) As String
            Dim readPMCTextL As ReadVarText
            readPMCTextL = New ReadVarText
            sz_ret = ""
            Try
                readPMCTextL.Code = LS_CODE  'LSE  class 0x12
                readPMCTextL.Index = nIndex
                ' Fixed request size of 128 characters, whatever the caller needs.
                readPMCTextL.Size = 128
                readPMCTextL.Process = nProcess  ' Actual program
                Dim readPMCTextL_ret As ReadVarTextR
                readPMCTextL_ret = OsaiServer.ReadVarText(readPMCTextL)
                If readPMCTextL_ret.retval > 0 Then
                    sz_ret = readPMCTextL_ret.Text
                    Return True
                Else

                    ErrClass = readPMCTextL_ret.ErrClass
                    ErrNum = readPMCTextL_ret.ErrNum
                    ErrMsg = "(819) Error on reading LS string variable " + readPMCTextL.Index.ToString +
                        Environment.NewLine + What_happened()
                    Return False
                End If
            Catch e As Exception
                ErrMsg = "(820) Error on reading LS string variable " + readPMCTextL.Index.ToString +
                        Environment.NewLine + e.Message
                Return False
            End Try
        End Function
        ''' <summary>
        ''' Writes szText to area LS_CODE at nIndex.
        ''' </summary>
        Public Overrides Function WriteLSVar(nIndex As Integer, szText As String, Optional nProcess As Integer = 1) As Boolean
            Dim WritePLCText As WriteVarText
            WritePLCText = New WriteVarText
            Try
                WritePLCText.Code = LS_CODE 'LSE  class 0x12
                WritePLCText.Index = nIndex
                ' The declared length is one more than the text: "ABC" is sent with Len 4, and
                ' Nothing gives Len(Nothing) = 0, so 1.
                WritePLCText.Len = Len(szText) + 1
                WritePLCText.Process = nProcess
                WritePLCText.Text = szText
                Dim WritePLCTextR As WriteVarTextR
                WritePLCTextR = OsaiServer.WriteVarText(WritePLCText)
                If WritePLCTextR.retval > 0 Then
                    Return True
                Else

                    ErrClass = WritePLCTextR.ErrClass
                    ErrNum = WritePLCTextR.ErrNum
                    ErrMsg = "(821) Error on writing LS variable " + WritePLCText.Index.ToString +
                        Environment.NewLine + What_happened()
                    Return False
                End If
            Catch e As Exception
                ErrMsg = "(822) Error on writing LS variable " + WritePLCText.Index.ToString +
                    Environment.NewLine + e.Message
                Return False
            End Try
        End Function

        ''' <summary>
        ''' Reads the whole PC file as UTF-8 text and sends it in a single PutFile request under the
        ''' controller path sz_NC_file. A failure while reading or calling returns message 823, and
        ''' a refusal by the server returns message 820.
        ''' </summary>
        Public Overrides Function CopyFileToNc(sz_PC_file As String, sz_NC_file As String) As Boolean
            Dim put_file As PutFile
            Dim put_file_ret As PutFileR
            put_file = New PutFile
            put_file_ret = New PutFileR

            put_file.PathName = sz_NC_file
            Dim sz_file_contents As String = ""
            Try
                ' A missing or unreadable file throws here, and the Catch reports it before any
                ' request is sent.
                sz_file_contents = My.Computer.FileSystem.ReadAllText(sz_PC_file, System.Text.Encoding.UTF8)  ' read the file

                put_file.Data = sz_file_contents
                ' Size is the count of UTF-16 characters in the string, not bytes: "G0 X1" gives
                ' 5, and each non-ASCII character also counts as 1.
                put_file.Size = sz_file_contents.Length

                ' The reply is checked after the Try, because the earlier return inside the Catch
                ' means it is only reached when the call completed.
                put_file_ret = OsaiServer.PutFile(put_file)
            Catch e As Exception
                ErrMsg = "(823) Error on copying file " + sz_PC_file + " to " + sz_NC_file +
                    Environment.NewLine + e.Message
                Return False
            End Try
            'Verifico retval e mostro gli errori se ve ne sono
            If put_file_ret.retval > 0 Then


            Else
                ' A refusal is reported through What_happened with the server's error class and
                ' number.
                ErrClass = put_file_ret.ErrClass
                ErrNum = put_file_ret.ErrNum
                ErrMsg = "(820) Error on copying file " + sz_PC_file + " to " + sz_NC_file +
                Environment.NewLine + What_happened()
                Return False
            End If

            Return True
        End Function


        ''' <summary>
        ''' Sends an empty boot-phase request and copies the phase and the error pair out of the
        ''' reply. Exceptions are not caught here, so Connect's Try receives them.
        ''' </summary>
        Private Function O_BootPhaseEnquiry(ByRef Phase As Integer, ByRef nErrClass As UShort, ByRef nErrNum As UShort) As Integer
            Dim BootEnquiry As BootPhaseEnquiry
            Dim BootEnquiryR As BootPhaseEnquiryR
            BootEnquiry = New BootPhaseEnquiry

            BootEnquiryR = OsaiServer.BootPhaseEnquiry(BootEnquiry)
            nErrClass = BootEnquiryR.ErrClass
            nErrNum = BootEnquiryR.ErrNum
            Phase = BootEnquiryR.Phase
            Return BootEnquiryR.retval

        End Function

        ''' <summary>
        ''' Formats ErrClass and ErrNum as text for ErrMsg. Most classes keep a "Class/Number"
        ''' prefix and add one line. For some known class 4 and class 10 numbers the whole text is
        ''' replaced by a fixed description.
        ''' </summary>
        Public Function What_happened() As String
            Dim ret As String
            ' Str puts a leading space before a positive number and Hex gives upper-case digits:
            ' class 1, number 26 gives "Class:  1  Number: 0x1A".
            ret = "Class: " + Str(ErrClass) + "  Number: 0x" + Hex(ErrNum)
            Select Case ErrClass
                ' Class 1 keeps the prefix and adds a blank line and "COM error (class 1)".
                Case COM_error_class
                    ret = ret + Environment.NewLine + Environment.NewLine + "COM error (class 1)"
                ' SERVER_error_class and NETBIOS_class both equal 3, so class 3 takes this first
                ' matching Case and gets the SERVER line.
                Case SERVER_error_class
                    ret = ret + Environment.NewLine + Environment.NewLine + "SERVER error (class 2)"
                Case CNC_Error_class
                    ' A listed class 4 number replaces the prefix, for example number 9 gives
                    ' "Undefined symbol" and "( Class 4 err 9 )". An unlisted class 4 number keeps
                    ' only the prefix.
                    Select Case ErrNum
                        Case CL4_Syntax_error
                            ret = "Syntax error" + Environment.NewLine + Environment.NewLine + "( Class 4 err 1 )"
                        Case CL4_Format_error
                            ret = "Format error" + Environment.NewLine + Environment.NewLine + "( Class 4 err 8 )"
                        Case CL4_Undefined_symbol
                            ret = "Undefined symbol" + Environment.NewLine + Environment.NewLine + "( Class 4 err 9 )"
                        Case CL4_Duplicated_label
                            ret = "Duplicated label" + Environment.NewLine + Environment.NewLine + "( Class 4 err 53 )"
                        Case CL4_Label_too_long
                            ret = "Label too long" + Environment.NewLine + Environment.NewLine + "( Class 4 err 55 )"
                        Case CL4_Sub_Table_overflow
                            ret = "Subroutine Table overflow" + Environment.NewLine + Environment.NewLine + "( Class 4 err 56 )"
                        Case CL4_Label_Table_overflow
                            ret = "Label Table overflow" + Environment.NewLine + Environment.NewLine + "( Class 4 err 57 )"
                        Case CL4_Part_program_handling_error
                            ret = "Part_program_handling_error" + Environment.NewLine + Environment.NewLine + "( Class 4 err 65 )"
                        Case CL4_Part_program_not_found
                            ret = "Part_program_not_found" + Environment.NewLine + Environment.NewLine + "( Class 4 err 66 )"
                    End Select
                ' Classes 5, 6 and 9 have empty branches, so they return the prefix unchanged.
                Case FILESYS_error_class
                Case FILESYS_ERR_error_class
                Case CNDEXLINK_DLL_class

                Case CNDEX_INTERFACE_class
                    ' Class 10 numbers 1 to 5 replace the prefix with a fixed sentence; option
                    ' error 5 starts with a newline.
                    Select Case ErrNum
                        Case ERR_SERVER_ALREADY_CREATED
                            ret = "CNDEX server already created ( Class 10 err 1 )"

                        Case ERR_CREATING_SERVER_OBJECT
                            ret = "Error creating CNDEX server ( Class 10 err 2 )"
                        Case ERR_SERVER_NOT_CREATED
                            ret = "CNDEX server never created or already released ( Class 10 err 3 )"
                        Case ERR_INVALID_PARAMETER
                            ret = "Invalid value for one or more parameters ( Class 10 err 4 )"
                        Case ERR_OPTION_NOT_ENABLED
                            ret = Environment.NewLine + "The 'A06 CndexLink communication' option is not enabled on connected CNC ( Class 10 err 5 )"

                    End Select
                ' The CNC error class keeps the prefix and adds a tag: class 23, number 255 gives
                ' "Class:  23  Number: 0xFF - ( 0x17 CNC error class ) - ".
                Case CNCEclass
                    ret = ret & " - ( 0x17 CNC error class ) - "
            End Select


            ' Any class not listed returns just the prefix line.
            Return ret
        End Function


        ''' <summary>
        ''' Reinterprets a signed 16-bit value as unsigned. Non-negative values pass through
        ''' unchanged, and negatives have 65536 added: -1 gives 65535, -32768 gives 32768.
        ''' </summary>
        Public Function ShortToUShort(sValue As Short) As UShort
            Dim uValue As Double
            Dim nIndex = 16

            If (sValue < 0) Then
                uValue = sValue
                ' The sum is done in Double, so it cannot overflow before CUShort, and the result
                ' always lies in 32768..65535.
                uValue = uValue + 2 ^ nIndex
                ShortToUShort = CUShort(uValue)
            Else
                ShortToUShort = CUShort(sValue)
            End If

        End Function

        ''' <summary>
        ''' Reinterprets an unsigned 16-bit value as signed, the inverse of ShortToUShort: 65535
        ''' gives -1 and 40000 gives -25536, while 32767 and below pass through unchanged.
        ''' </summary>
        Public Function UShortToShort(usValue As UShort) As Short
            Dim nValue As Double
            Dim nIndex = 16

            ' if the pow value 15 of 2 (stands for 1 in the first long bit) is not in the value do nothing
            If (usValue > 2 ^ (nIndex - 1) - 1) Then
                ' Subtracting 65536 in Double brings 32768..65535 into -32768..-1, so CShort never
                ' overflows.
                nValue = usValue
                nValue = nValue - 2 ^ nIndex
                UShortToShort = CShort(nValue)
            Else
                UShortToShort = CShort(usValue)
            End If

        End Function
    End Class

    ''' <summary>
    ''' In-memory backend with no controller behind it. Each kind of variable lives in its own
    ''' dictionary keyed by address, except SC text, which is one shared string. nProcess is
    ''' ignored, so every process sees the same values, and every call returns True.
    ''' </summary>
    Public Class Simulated
        Inherits NC_generic

        ''' <summary>
        ''' Short values are stored as Integer and narrowed back when read; since only Shorts are
        ''' written, the narrowing cannot overflow.
        ''' </summary>
        Dim Sim_Short_vars As New Dictionary(Of Integer, Integer)
        Dim Sim_Double_vars As New Dictionary(Of Integer, Double)
        Dim Sim_User_vars As New Dictionary(Of Integer, Double)
        Dim Sim_Bit_vars As New Dictionary(Of Integer, Boolean)
        Dim Sim_LS_vars As New Dictionary(Of Integer, String)
        ''' <summary>
        ''' One string serves every SC index: writing index 1 and then reading index 2 returns the
        ''' text written to index 1.
        ''' </summary>
        Dim Sim_SC_string_var As String = ""

        Public Sub New()
            b_nc_connected = False
            ' *************** my stuff ******************************************
            sz_nc_name = "Simulated NC"
            ErrMsg = ""
            Sim_Short_vars.Clear()
            Sim_Double_vars.Clear()
            Sim_User_vars.Clear()
            Sim_Bit_vars.Clear()


        End Sub

        Public Overrides Function Get_NC_type() As String
            'returns name of the actual nc
            Return sz_nc_name
        End Function

        ''' <summary>
        ''' Connects without using sz_config, so the other members work whether or not Connect was
        ''' called.
        ''' </summary>
        Public Overrides Function Connect(sz_config As String) As Boolean
            b_nc_connected = True
            ErrMsg = ""
            Return b_nc_connected
        End Function

        Public Overrides Function Disconnect() As Boolean
            b_nc_connected = False

            Return True
        End Function
        ''' <summary>
        ''' An address never written reads as 0, so an unset value looks the same as a stored 0.
        ''' </summary>
        Public Overrides Function ReadShortVar(nAddress As Integer, ByRef n_ret As Short, Optional nProcess As Integer = 1) As Boolean
            Dim n_val As Integer
            If Sim_Short_vars.TryGetValue(nAddress, n_val) = True Then
                n_ret = n_val
            Else
                n_ret = 0
            End If
            Return True
        End Function
        Public Overrides Function WriteShortVar(nAddress As Integer, nValue As Short, Optional nProcess As Integer = 1) As Boolean
            ' Remove then Add replaces any earlier value, so writing 5 and then 7 at address 3
            ' reads back 7; Add alone would throw on a duplicate key.
            If Sim_Short_vars.ContainsKey(nAddress) = True Then
                Sim_Short_vars.Remove(nAddress)
            End If
            Sim_Short_vars.Add(nAddress, nValue)
            Return True
        End Function


        Public Overrides Function ReadDoubleVar(nAddress As Integer, ByRef d_ret_Value As Double, Optional nProcess As Integer = 1) As Boolean
            Dim d_val As Double
            If Sim_Double_vars.TryGetValue(nAddress, d_val) = True Then
                d_ret_Value = d_val
            Else
                d_ret_Value = 0
            End If
            Return True
        End Function
        Public Overrides Function WriteDoubleVar(nAddress As Integer, dValue As Double, Optional nProcess As Integer = 1) As Boolean
            If Sim_Double_vars.ContainsKey(nAddress) = True Then
                Sim_Double_vars.Remove(nAddress)
            End If
            Sim_Double_vars.Add(nAddress, dValue)
            Return True
        End Function
        Public Overrides Function ReadUserVar(nAddress As Integer, ByRef d_ret_Value As Double, Optional nProcess As Integer = 1) As Boolean
            Dim d_val As Double
            If Sim_User_vars.TryGetValue(nAddress, d_val) = True Then
                d_ret_Value = d_val
            Else
                d_ret_Value = 0
            End If
            Return True
        End Function
        Public Overrides Function WriteUserVar(nAddress As Integer, dValue As Double, Optional nProcess As Integer = 1) As Boolean
            If Sim_User_vars.ContainsKey(nAddress) = True Then
                Sim_User_vars.Remove(nAddress)
            End If
            Sim_User_vars.Add(nAddress, dValue)
            Return True
        End Function

        Public Overrides Function ReadBitVar(nAddress As Integer, nbit As Integer, ByRef b_ret_Value As Boolean, Optional nProcess As Integer = 1) As Boolean
            ' Address and bit share one key as address × 100 + bit: address 12, bit 3 gives 1203.
            ' Keys stay distinct only while nbit lies in 0..99, and the multiplication overflows
            ' Integer for addresses above about 21 million.
            Dim n_hash As Integer = nAddress * 100 + nbit
            Dim b_val As Boolean
            If Sim_Bit_vars.TryGetValue(n_hash, b_val) = True Then
                b_ret_Value = b_val
            Else
                b_ret_Value = False
            End If

            Return True

        End Function
        Public Overrides Function WriteBitVar(nAddress As Integer, nbit As Integer, b_Value As Boolean, Optional nProcess As Integer = 1) As Boolean
            Dim n_hash As Integer = nAddress * 100 + nbit
            If Sim_Bit_vars.ContainsKey(n_hash) Then
                Sim_Bit_vars.Remove(n_hash)
            End If
            Sim_Bit_vars.Add(n_hash, b_Value)
            Return True

        End Function

        ''' <summary>
        ''' nIndex and nNumChar are ignored; the last text passed to WriteSCVar comes back in full.
        ''' </summary>
        Public Overrides Function ReadSCVar(nIndex As Integer, nNumChar As Integer, ByRef sz_ret As String, Optional nProcess As Integer = 1) As Boolean
            sz_ret = Sim_SC_string_var

            Return True

        End Function
        Public Overrides Function WriteSCVar(nIndex As Integer, nNumChar As Integer, szText As String, Optional nProcess As Integer = 1) As Boolean
            Sim_SC_string_var = szText
            Return True

        End Function

        ''' <summary>
        ''' Returns the stored text in sz_ret, or "" for an index never written. Because the
        ''' function is declared As String, its True result reaches callers as "True".
        ''' </summary>
        Public Overrides Function ReadLSVar(nAddress As Integer, ByRef sz_ret As String, Optional nProcess As Integer = 1) As String
            Dim sz_val As String = ""
            If Sim_LS_vars.TryGetValue(nAddress, sz_val) = True Then
                sz_ret = sz_val
            Else
                sz_ret = ""
            End If
            Return True
        End Function

        Public Overrides Function WriteLSVar(nAddress As Integer, szText As String, Optional nProcess As Integer = 1) As Boolean
            If Sim_LS_vars.ContainsKey(nAddress) = True Then
                Sim_LS_vars.Remove(nAddress)
            End If
            Sim_LS_vars.Add(nAddress, szText)
            Return True
        End Function

        Public Overrides Function CopyFileToNc(sz_PC_file As String, sz_NC_file As String) As Boolean
            'copy the file to the nc
            ErrMsg = "function CopyFileToNc not implemented yet in Simulated NC"
            Return True
        End Function


    End Class

End Class
End Namespace
