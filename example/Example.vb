' Connects to the controller named on the command line, writes one variable of each kind and
' reads it back, copies a part program to the controller, and disconnects.
Module Example
    ''' <summary>
    ''' Shared by Show and Main. It stays Nothing unless args(0) matches one of the three names, and
    ''' Main checks for that before any call.
    ''' </summary>
    Private nc As RALVAVEL.NC.NC_generic

    ''' <summary>Runs one call with ErrMsg cleared, and prints its result, the value read and ErrMsg.</summary>
    Private Function Show(what As String, action As Func(Of Boolean), Optional value As Func(Of Object) = Nothing) As Boolean
        ' Cleared first, so the printed ErrMsg belongs to this call and not to an earlier one that
        ' failed.
        nc.ErrMsg = ""
        Dim ok As Boolean = action()
        ' value runs after action, so for a read it prints what the ByRef argument has just
        ' received. The widths -30, -6 and -10 left-align the name, the result and the value.
        Console.WriteLine("{0,-30} {1,-6} {2,-10} {3}", what, ok, If(value Is Nothing, "", value()), nc.ErrMsg)
        Return ok
    End Function

    Function Main(args As String()) As Integer
        ' Any count other than three, or an unknown type name, leaves nc Nothing and falls through
        ' to the usage text.
        If args.Length = 3 Then
            Select Case args(0)
                Case "Simulated" : nc = New RALVAVEL.NC.Simulated()
                Case "OsaiOpen" : nc = New RALVAVEL.NC.OsaiOpen()
                Case "Fanuc" : nc = New RALVAVEL.NC.Fanuc()
            End Select
        End If
        If nc Is Nothing Then
            Console.WriteLine("usage: example <Simulated|OsaiOpen|Fanuc> <address> <program file>")
            ' Exit code 2 means bad arguments, 1 means a failed Connect, and 0 means the run
            ' finished, even if later calls failed.
            Return 2
        End If

        Console.WriteLine(nc.Get_NC_type())
        ' Only a failed Connect ends the run. Every later call prints its result and the run goes
        ' on.
        If Not Show("Connect " & args(1), Function() nc.Connect(args(1))) Then Return 1
        ' The lambdas capture these locals, so each Read call can fill one ByRef and Show can
        ' print it afterwards.
        Dim shortValue As Short, doubleValue, userValue As Double, bitValue As Boolean, scText As String = "", lsText As String = ""
        Show("WriteShortVar 100 = -5", Function() nc.WriteShortVar(100, -5))
        Show("ReadShortVar 100", Function() nc.ReadShortVar(100, shortValue), Function() shortValue)
        Show("WriteDoubleVar 200 = 12.345", Function() nc.WriteDoubleVar(200, 12.345))
        Show("ReadDoubleVar 200", Function() nc.ReadDoubleVar(200, doubleValue), Function() doubleValue)
        Show("WriteUserVar 300 = 3.5", Function() nc.WriteUserVar(300, 3.5))
        Show("ReadUserVar 300", Function() nc.ReadUserVar(300, userValue), Function() userValue)
        Show("WriteBitVar 400.2 = True", Function() nc.WriteBitVar(400, 2, True))
        Show("ReadBitVar 400.2", Function() nc.ReadBitVar(400, 2, bitValue), Function() bitValue)
        ' Index 10 goes with a length of 6, which is the length of SAMPLE.
        Show("WriteSCVar 10 = SAMPLE", Function() nc.WriteSCVar(10, 6, "SAMPLE"))
        Show("ReadSCVar 10", Function() nc.ReadSCVar(10, 6, scText), Function() scText)
        Show("WriteLSVar 5 = PART-A", Function() nc.WriteLSVar(5, "PART-A"))
        Show("ReadLSVar 5", Function() nc.ReadLSVar(5, lsText), Function() lsText)
        ' Only the file name, without its folder, becomes the name on the controller.
        Show("CopyFileToNc " & IO.Path.GetFileName(args(2)), Function() nc.CopyFileToNc(args(2), IO.Path.GetFileName(args(2))))
        Show("Disconnect", Function() nc.Disconnect())
        Return 0
    End Function
End Module
