' The Fanuc controller is played by the Focas1 stand-in in stubs/, which keeps part programs
' under the current directory.
Public Class FanucTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new FanucTests for each test, so each test gets its own NC.Fanuc. The
    ''' constructor connects it, and Dispose disconnects it again.
    ''' </summary>
    Private ReadOnly nc As New NC.Fanuc()
    ''' <summary>
    ''' Each instance gets its own temporary folder for source programs. Dispose deletes the folder
    ''' with everything in it.
    ''' </summary>
    Private ReadOnly folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName

    Public Sub New()
        Assert.True(nc.Connect("localhost"))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        nc.Disconnect()
        Directory.Delete(folder, True)
    End Sub

    Private Function Program(name As String) As String
        Dim file As String = Path.Combine(folder, name)
        ' Writes a program framed by % lines, with its name line, a comment line and an N90 M30
        ' ending, so the direct-copy test can see what the copy keeps, renames and drops.
        IO.File.WriteAllLines(file, {"%", name, "G0 X0 Y0", "(<comment>)", "N90 M30", "%"})
        Return file
    End Function

    <Fact>
    Public Sub ConnectNamesAndDisconnects()
        Assert.True(nc.b_nc_connected)
        Assert.Equal("Fanuc NC", nc.Get_NC_type())
        Assert.True(nc.Disconnect())
        Assert.False(nc.b_nc_connected)
        Dim value As Double
        ' Once disconnected, reads fail instead of returning a value.
        Assert.False(nc.ReadDoubleVar(500, value))
    End Sub

    <Fact>
    Public Sub ConnectToAnUnknownAddressFails()
        Dim other As New NC.Fanuc()
        Assert.False(other.Connect(""))
        Assert.False(other.b_nc_connected)
    End Sub

    <Fact>
    Public Sub ReadBeforeConnectReportsTheHandleError()
        Dim other As New NC.Fanuc()
        Dim value As Short
        Assert.False(other.ReadShortVar(500, value))
        ' Errors are reported as "number - text". Reading on a handle that was never opened gives
        ' 112 and the EW_HANDLE text with code -8.
        Assert.StartsWith("112 - ", other.ErrMsg)
        Assert.Contains("EW_HANDLE : Windows library handle error (-8)", other.ErrMsg)
    End Sub

    <Fact>
    Public Sub ShortVariableReadsBackAndUnwrittenReadsZero()
        Dim value As Short = 99
        Assert.True(nc.WriteShortVar(501, -5))
        Assert.True(nc.ReadShortVar(501, value))
        Assert.Equal(-5S, value)
        ' Variable 599 was never written, yet the read succeeds and overwrites the 99 with 0.
        Assert.True(nc.ReadShortVar(599, value))
        Assert.Equal(0S, value)
    End Sub

    <Fact>
    Public Sub DoubleVariableIsScaledToThreeDecimals()
        Dim value As Double
        Assert.True(nc.WriteDoubleVar(502, 12.3456))
        Assert.True(nc.ReadDoubleVar(502, value))
        ' 12.3456 is scaled to three decimals, so 12.346 comes back rounded, not truncated.
        Assert.Equal(12.346, value, 9)
    End Sub

    <Fact>
    Public Sub DoubleVariableIsScaledToFourDecimalsInInches()
        Dim value As Double
        nc.b_machine_in_inches = True
        Assert.True(nc.WriteDoubleVar(503, 1.23456))
        Assert.True(nc.ReadDoubleVar(503, value))
        ' With inches on, the value keeps four decimals: 1.23456 comes back as 1.2346.
        Assert.Equal(1.2346, value, 9)
    End Sub

    <Fact>
    Public Sub CopyOfAMissingFileFails()
        Assert.False(nc.CopyFileToNc(Path.Combine(folder, "none"), "O1"))
        Assert.Contains("299 - Error file not found", nc.ErrMsg)
    End Sub

    <Fact>
    Public Sub ProgramSentDirectlyIsRenamedAndEndsInM99()
        Assert.True(nc.CopyFileToNc(Program("O7001"), "O7002"))
        Dim stored As String = Path.Combine("CNC_MEM", "PATH1", "O7002")
        Dim lines As String() = IO.File.ReadAllLines(stored)
        ' The % lines and the comment are dropped, the name line becomes <O7002>, and N90 M30 is
        ' replaced by M99.
        Assert.Equal({"", "<O7002>", "G0 X0 Y0", "M99"}, lines)
        Assert.True(nc.CopyFileToNc(Program("O7001"), "O7002"))
        ' A second copy under the same name succeeds and leaves identical content, so an existing
        ' program is replaced.
        Assert.Equal(lines, IO.File.ReadAllLines(stored))
        Assert.False(nc.CopyFileToNc(Program("O7001"), ""))
        ' An empty target name is rejected with error 131, EW_DATA.
        Assert.StartsWith("131 - EW_DATA", nc.ErrMsg)
    End Sub

    <Fact>
    Public Sub ProgramSentByDripFeedIsCopiedUnchanged()
        nc.b_drip_feed = True
        nc.sz_drip_feed_path = folder
        Dim source As String = Program("O7003")
        Assert.True(nc.CopyFileToNc(source, "O7004"))
        Assert.True(nc.CopyFileToNc(source, "O7004"))
        ' With drip feed, the copy goes to sz_drip_feed_path under the target name, byte for byte.
        ' Repeating it also succeeds.
        Assert.Equal(IO.File.ReadAllText(source), IO.File.ReadAllText(Path.Combine(folder, "O7004")))
    End Sub
End Class
