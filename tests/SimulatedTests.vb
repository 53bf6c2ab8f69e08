''' <summary>
''' Checks NC.Simulated, whose Connect accepts any address and whose stores give back each kind of
''' value written to them. Short, double, user, bit, SC text and LS text values are each read back,
''' and unwritten ones read as zero, False or empty. xUnit makes a fresh instance per test. Only the
''' first test calls Connect, so the rest show that reads and writes succeed without a connection.
''' </summary>
Public Class SimulatedTests
    Private ReadOnly nc As New NC.Simulated()

    <Fact>
    Public Sub ConnectNamesAndDisconnects()
        Assert.True(nc.Connect("anything"))
        Assert.True(nc.b_nc_connected)
        Assert.Equal("Simulated NC", nc.Get_NC_type())
        Assert.True(nc.Disconnect())
        Assert.False(nc.b_nc_connected)
    End Sub

    <Fact>
    Public Sub ShortVariableReadsBackAndUnwrittenReadsZero()
        Dim value As Short = 99
        Assert.True(nc.WriteShortVar(7, -12))
        ' The second write replaces the first, so 34 is read back.
        Assert.True(nc.WriteShortVar(7, 34))
        Assert.True(nc.ReadShortVar(7, value))
        Assert.Equal(34S, value)
        Assert.True(nc.ReadShortVar(8, value))
        Assert.Equal(0S, value)
    End Sub

    <Fact>
    Public Sub DoubleVariableReadsBack()
        Dim value As Double
        Assert.True(nc.WriteDoubleVar(3, 1.25))
        Assert.True(nc.ReadDoubleVar(3, value))
        Assert.Equal(1.25, value)
    End Sub

    <Fact>
    Public Sub UserVariableIsKeptApartFromDoubles()
        Dim value As Double
        Assert.True(nc.WriteUserVar(3, -4.5))
        ' The double at address 3 does not disturb the user variable at address 3.
        Assert.True(nc.WriteDoubleVar(3, 1.25))
        Assert.True(nc.ReadUserVar(3, value))
        Assert.Equal(-4.5, value)
    End Sub

    <Fact>
    Public Sub BitVariableIsKeptPerAddressAndBit()
        Dim value As Boolean
        Assert.True(nc.WriteBitVar(12, 3, True))
        Assert.True(nc.ReadBitVar(12, 3, value))
        Assert.True(value)
        Assert.True(nc.ReadBitVar(12, 2, value))
        Assert.False(value)
        Assert.True(nc.WriteBitVar(12, 3, False))
        Assert.True(nc.ReadBitVar(12, 3, value))
        Assert.False(value)
    End Sub

    <Fact>
    Public Sub SCTextReadsBack()
        Dim text As String = Nothing
        Assert.True(nc.WriteSCVar(1, 5, "HELLO"))
        Assert.True(nc.ReadSCVar(1, 5, text))
        Assert.Equal("HELLO", text)
    End Sub

    <Fact>
    Public Sub LSTextIsKeptPerAddress()
        Dim text As String = Nothing
        Assert.True(nc.WriteLSVar(4, "PART-A"))
        ' ReadLSVar reports success as the string "True", not as a Boolean.
        Assert.Equal("True", nc.ReadLSVar(4, text))
        Assert.Equal("PART-A", text)
        nc.ReadLSVar(5, text)
        Assert.Equal("", text)
    End Sub
End Class
