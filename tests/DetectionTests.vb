''' <summary>
''' J1: what startup reports. The stand-in's settings are read when it loads, so each case but the
''' first runs in its own process (see tests/run): NoBoard with FTD2XX_STUB_BOARDS=0, NoPart with
''' FTD2XX_STUB_PART=0, NoDriver without the stand-in on the library path.
''' </summary>
<TestFixture()> Public Class DetectionTests
    Private Function startupText() As String
        Dim form As Form6954 = startForm()
        Try
            Return item(form, "ToolStripStatusText").Text
        Finally
            form.Dispose()
        End Try
    End Function

    <Test()> Public Sub StartupFindsBoardAndPart()
        Assert.That(startupText, Iz.EqualTo("Initialized.  DC590 found.  ELLALOR found."))
    End Sub

    <Test(), Category("NoBoard")> Public Sub StartupWithoutBoard()
        Assert.That(startupText, Iz.EqualTo("Initialized.  DC590 not found."))
        Assert.That(New ELLALOR().readRegs(0, 7, False, False), Iz.EqualTo(-1))
    End Sub

    <Test(), Category("NoPart")> Public Sub StartupWithoutPart()
        Assert.That(startupText, Iz.EqualTo("Initialized.  DC590 found.  ELLALOR NOT found."))
    End Sub

    <Test(), Category("NoDriver")> Public Sub StartupWithoutDriver()
        Dim form As Form6954 = startForm()
        Assert.That(item(form, "ToolStripStatusText").Text, Iz.EqualTo("Initialized.  DC590 drivers not found."))
        Assert.That(form.Regs6954.EnComm, Iz.False)
        Assert.That(item(form, "ToolStripCommLabel").Text, Iz.EqualTo("Comm Off"))
        form.Dispose()
    End Sub
End Class
