Partial Public Class Form6954
#Region "Status strip"
    ''' <summary>
    ''' Shows whether communication is on, and a failed last transfer (status below 0).
    ''' </summary>
    Private Sub updateCommBox()
        With Regs6954
            ' EnComm is checked before status, so with communication off the label reads Comm Off
            ' even when the last transfer left a negative status.
            If Not .EnComm Then
                ToolStripCommLabel.Text = "Comm Off"
                ToolStripCommLabel.ForeColor = Color.Gray
            ElseIf status < 0 Then
                ToolStripCommLabel.Text = "Comm Error"
                ToolStripCommLabel.ForeColor = Color.Red
            Else
                ToolStripCommLabel.Text = "Comm On"
                ToolStripCommLabel.ForeColor = Color.Green
            End If
        End With
    End Sub

    ''' <summary>
    ''' One menu item per board found, named by its serial number; the board in use is checked.
    ''' </summary>
    Private Sub updateDC590Box()
        Dim board As Short
        With Regs6954
            ' Items at or past count590 are hidden. For example, with count590 = 2 only items 0
            ' and 1 show, and the one whose index equals addr590 is checked.
            For board = 0 To DC590MenuBoxes.Count - 1
                DC590MenuBoxes(board).Visible = (board < .count590)
                If board < .count590 Then
                    DC590MenuBoxes(board).Text = .SN590(board)
                    DC590MenuBoxes(board).Checked = (board = .addr590)
                End If
            Next
            ' The drop-down names a board only when boards were found and one is selected (addr590
            ' of 0 or more); otherwise it reads No DC590.
            If .count590 > 0 And .addr590 >= 0 Then
                ToolStrip590DropDown.Text = "DC590 " & .SN590(.addr590)
            Else
                ToolStrip590DropDown.Text = "No DC590"
            End If
        End With
    End Sub

    Private Sub RdButtonStatusText()
        ' transferStatusText lowers this word for the disabled message, so a read with
        ' communication off shows "Nothing read."
        transferStatusText("Read")
    End Sub

    Private Sub WrButtonStatusText()
        transferStatusText("Written")
    End Sub

    ''' <summary>
    ''' readRegs answers below 0 and writeRegs answers 1 on a failed transfer, so any status but 0
    ''' is a failure.
    ''' </summary>
    Private Sub transferStatusText(ByVal doneStr As String)
        ' Disabled communication is tested first, so an earlier failed status is not reported when
        ' nothing was transferred.
        If Not Regs6954.EnComm Then
            ToolStripStatusText.Text = "Communication disabled.  Nothing " & LCase(doneStr) & "."
        ElseIf status <> 0 Then
            ToolStripStatusText.Text = "Values NOT " & doneStr & "!"
        Else
            ToolStripStatusText.Text = "Values " & doneStr & "..."
        End If
    End Sub

    ''' <summary>
    ''' Shows PART (register 7) by name; a PART above MAXPART shows as unknown (index 4).
    ''' </summary>
    Private Sub updatePartBox(ByVal readPart As Boolean)
        Dim partNum As Integer
        With Regs6954
            If readPart Then
                ' Only register 7 is read, and its result goes into status so the comm box below
                ' reflects this read.
                status = .readRegs(7, 7, False, True)
                updateCommBox()
            End If
            ' AutoRead is cleared before PART is taken from Regs6954, as each method here does
            ' before reading values from it.
            .AutoRead = False
            partNum = .PART
        End With
        ' Val turns the resource text into a number. For example, if MAXPART were 3, a PART of 5
        ' would become 4 and show the unknown PARTID entry.
        If partNum > Val(My.Resources.MAXPART) Then partNum = 4
        PartBox.Text = dC.PARTID(partNum)
        ToolStripPartLabel.Text = dC.PARTID(partNum)
        ' The four part items take indexes 0 to 3, so with partNum 4 none of them is checked.
        For Each partItem As ToolStripMenuItem In partMenuBoxes
            partItem.Checked = (partMenuBoxes.IndexOf(partItem) = partNum)
        Next
    End Sub

    Private Sub DC590MenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DC590MenuItem0.Click, DC590MenuItem1.Click, DC590MenuItem2.Click, DC590MenuItem3.Click
        ' IndexOf gives 0 to 3 from the list order set in initVars. The box is then rebuilt so the
        ' check mark and the drop-down text move to the chosen board.
        Regs6954.addr590 = DC590MenuBoxes.IndexOf(sender)
        updateDC590Box()
    End Sub
#End Region

#Region "Registers tab"
    ' The register number is in the button's name: Rd05Button reads register 5.
    Private Sub RdButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rd00Button.Click, Rd01Button.Click, Rd02Button.Click, Rd03Button.Click, Rd04Button.Click, Rd05Button.Click, Rd06Button.Click, Rd07Button.Click
        ' Mid takes two characters from position 3, the digits after "Rd". For example,
        ' "Rd05Button" gives "05", which CByte turns into 5.
        Dim reg As Byte = CByte(Mid(CType(sender, Button).Name, 3, 2))
        ' readPart True reads this one register from the board before it is shown.
        updateRegBox(reg, reg, True)
        RdButtonStatusText()
    End Sub

    Private Sub WrButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Wr00Button.Click, Wr01Button.Click, Wr02Button.Click, Wr03Button.Click, Wr04Button.Click, Wr05Button.Click, Wr06Button.Click
        ' The handled buttons cover registers 0 to 6 only. For example, "Wr03Button" gives 3, and
        ' the text of box 3 is parsed, clamped and written.
        Dim reg As Byte = CByte(Mid(CType(sender, Button).Name, 3, 2))
        writeFromRegBox(reg, reg)
        WrButtonStatusText()
    End Sub

    ''' <summary>
    ''' Flips the clicked bit (bitBoxes index 8*register + bit) and writes its register.
    ''' </summary>
    Private Sub BitBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        BB000.Click, BB001.Click, BB002.Click, BB003.Click, BB004.Click, BB005.Click, BB006.Click, BB007.Click, _
        BB010.Click, BB011.Click, BB012.Click, BB013.Click, BB014.Click, BB015.Click, BB016.Click, BB017.Click, _
        BB020.Click, BB021.Click, BB022.Click, BB023.Click, BB024.Click, BB025.Click, BB026.Click, BB027.Click, _
        BB030.Click, BB031.Click, BB032.Click, BB033.Click, BB034.Click, BB035.Click, BB036.Click, BB037.Click, _
        BB040.Click, BB041.Click, BB042.Click, BB043.Click, BB044.Click, BB045.Click, BB046.Click, BB047.Click, _
        BB050.Click, BB051.Click, BB052.Click, BB053.Click, BB054.Click, BB055.Click, BB056.Click, BB057.Click, _
        BB060.Click, BB061.Click, BB062.Click, BB063.Click, BB064.Click, BB065.Click, BB066.Click, BB067.Click
        ' The index comes from the list built in initVars. For example, BB023 sits at index 19, so
        ' reg is 19 \ 8 = 2 and the mask 1 << 3 = 8 flips bit 3.
        Dim index As Integer = bitBoxes.IndexOf(sender)
        Dim reg As Byte = CByte(index \ 8)
        With Regs6954
            ' Both flags are cleared so the Xor below changes only the image, and the single
            ' writeRegs call sends the register.
            .AutoRead = False
            .AutoWrite = False
            .regs(reg) = .regs(reg) Xor (1 << (index Mod 8))
            status = .writeRegs(reg, reg, False, True)
        End With
        updateCommBox()
        ' The register is redrawn from the image without reading it back, so the boxes show the
        ' value just written.
        updateRegBox(reg, reg, False)
    End Sub
#End Region

#Region "System tab"
    ''' <summary>
    ''' Like updateAllRegBoxes, for the System tab: every control is set from Regs6954 with events
    ''' suspended.
    ''' </summary>
    Private Sub updateAllSysBoxes(ByVal readPart As Boolean)
        Dim output As Short
        ' This is set first so the change handlers of the controls filled below return at once and
        ' write nothing back.
        SuspendEvents = True
        Me.SuspendLayout()
        With Regs6954
            If readPart Then
                ' All eight registers are read so every field shown below comes from the board.
                status = .readRegs(0, 7, False, True)
                updateCommBox()
            End If
            .AutoRead = False
            For output = 0 To devConst.LASTOUTPUT
                SyncEnBoxes(output).Checked = (.SYNC_EN(output) = 1)
                PD_DivBoxes(output).Checked = (.PD_DIV(output) = 1)
                PD_OutBoxes(output).Checked = (.PD_OUT(output) = 1)
                CMSINVBoxes(output).Checked = (.CMSINV(output) = 1)
                LVCSBoxes(output).SelectedIndex = .LVCS(output)
                ' OUTSEL comes from settings, not from the register image.
                OUTSELBoxes(output).SelectedIndex = settings.OUTSEL(output)
                MBoxes(output).Text = .M(output)
                DELBoxes(output).Text = .DEL(output)
                ' Type and frequency are derived from values already in Regs6954, so they are
                ' refreshed in the same pass after the boxes are set.
                updateOutputType(output)
                updateFreqBox(output)
            Next
            PDALLBox.Checked = (.PDALL = 1)
        End With
        FinTextBox.Text = settings.FinMHz
        ' False is passed because register 7 was already read above when readPart was True.
        updatePartBox(False)
        Me.ResumeLayout()
        SuspendEvents = False
    End Sub

    ''' <summary>
    ''' Output x is PECL when x is below 3 - PART, else LVDS or CMOS as its LVCS bit says. The LVCS
    ''' list applies to LVDS and CMOS outputs, CMSINV to CMOS outputs only.
    ''' </summary>
    Private Sub updateOutputType(ByVal output As Short)
        Dim oType As devConst.eOTYPE
        With Regs6954
            .AutoRead = False
            ' PART 0 makes all three outputs PECL, PART 1 makes outputs 0 and 1 PECL, and PART 3
            ' makes none PECL.
            If output < 3 - CInt(.PART) Then
                oType = devConst.eOTYPE.PECL
            ElseIf .LVCS(output) = 0 Then
                oType = devConst.eOTYPE.LVDS
            Else
                oType = devConst.eOTYPE.CMOS
            End If
        End With
        OUTxTypeBoxes(output).Text = oType.ToString
        ' A PECL output's type does not depend on LVCS, so its list and label are hidden.
        LVCSBoxes(output).Visible = (oType <> devConst.eOTYPE.PECL)
        LVCSxLabels(output).Visible = (oType <> devConst.eOTYPE.PECL)
        CMSINVBoxes(output).Visible = (oType = devConst.eOTYPE.CMOS)
    End Sub

    ''' <summary>
    ''' Shows Fin / M with its unit; an M of 0 divides by nothing, so the box stays empty.
    ''' </summary>
    Private Sub updateFreqBox(ByVal output As Short)
        Dim unitStr As String = ""
        Dim divider As Byte
        Regs6954.AutoRead = False
        divider = Regs6954.M(output)
        If divider = 0 Then
            FrfBoxes(output).Text = ""
        Else
            ' For example, FinMHz 100 with M 4 shows 25 MHz, while M 400 gives 0.25, which
            ' selectUnits shows as 250 kHz.
            FrfBoxes(output).Text = selectUnits(settings.FinMHz / divider, 3, unitStr) & " " & unitStr
        End If
    End Sub

    ''' <summary>
    ''' The rounded text of value. Every caller passes False for the three flags; they change
    ''' nothing.
    ''' </summary>
    Private Function stringRound(ByVal value As Decimal, ByVal digits As Short, ByVal flag1 As Boolean, ByVal flag2 As Boolean, ByVal flag3 As Boolean) As String
        ' Rounding is done on the Decimal, with ties going away from zero, so 2.0005 to 3 digits
        ' gives 2.001. The CDbl step drops trailing zeros, so 25.000 prints as 25.
        stringRound = CStr(CDbl(Math.Round(value, digits, MidpointRounding.AwayFromZero)))
    End Function

    Private Function inLimits(ByVal value As Double, ByVal minStr As String, ByVal maxStr As String) As Boolean
        ' Both ends are inclusive, and Val turns limit text that is not a number into 0.
        inLimits = (value >= Val(minStr) And value <= Val(maxStr))
    End Function

    ''' <summary>
    ''' Takes M of one output from its box (fromBox) or from mVal. A value outside Mmin to Mmax is
    ''' refused and the box shows the stored M again.
    ''' </summary>
    Private Sub updateMBox(ByVal fromBox As Boolean, ByVal writeReg As Boolean, ByVal output As Short, ByVal mVal As Double)
        ' Val reads the leading number, so an empty box gives 0 and "12x" gives 12 before the
        ' limit test.
        If fromBox Then mVal = Val(MBoxes(output).Text)
        With Regs6954
            .AutoRead = False
            If inLimits(mVal, My.Resources.Mmin, My.Resources.Mmax) Then
                ' AutoWrite is on only around this assignment, so writeReg True sends this field
                ' at once, and later assignments stay in the image.
                .AutoWrite = writeReg
                .M(output) = mVal
                .AutoWrite = False
            End If
            MBoxes(output).Text = .M(output)
        End With
        ' The frequency depends on M, so it is redrawn even when the entry was refused.
        updateFreqBox(output)
        updateCommBox()
    End Sub

    ''' <summary>
    ''' As updateMBox, for DEL within DELmin to DELmax.
    ''' </summary>
    Private Sub updateDELBox(ByVal fromBox As Boolean, ByVal writeReg As Boolean, ByVal output As Short, ByVal delVal As Double)
        If fromBox Then delVal = Val(DELBoxes(output).Text)
        With Regs6954
            .AutoRead = False
            If inLimits(delVal, My.Resources.DELmin, My.Resources.DELmax) Then
                .AutoWrite = writeReg
                .DEL(output) = delVal
                .AutoWrite = False
            End If
            DELBoxes(output).Text = .DEL(output)
        End With
        ' DEL does not enter the frequency, so only the comm box is refreshed.
        updateCommBox()
    End Sub

    Private Sub MxBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M0Box.Leave, M1Box.Leave, M2Box.Leave
        ' fromBox True makes the mVal argument unused, and writeReg True sends the new M when
        ' focus leaves the box.
        updateMBox(True, True, MBoxes.IndexOf(sender), 0)
    End Sub

    Private Sub DELxBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DEL0Box.Leave, DEL1Box.Leave, DEL2Box.Leave
        updateDELBox(True, True, DELBoxes.IndexOf(sender), 0)
    End Sub

    Private Sub FinTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FinTextBox.Leave
        Dim finVal As Double = Val(FinTextBox.Text)
        Dim output As Short
        ' A refused value leaves FinMHz unchanged, and the box below shows the kept value again.
        If inLimits(finVal, My.Resources.FinMin, My.Resources.FinMax) Then settings.FinMHz = finVal
        FinTextBox.Text = settings.FinMHz
        ' Every output's frequency uses Fin, so all of them are redrawn. Nothing is written to the
        ' board, because Fin lives only in settings.
        For output = 0 To devConst.LASTOUTPUT
            updateFreqBox(output)
        Next
    End Sub

    ' The handlers below take the output from the sender's place in its list; WrAllSysButton
    ' calls them with no sender, writeReg False and the output.
    Private Sub SYNC_ENxBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs, Optional ByVal writeReg As Boolean = True, Optional ByVal output As Short = 0) Handles SYNC_EN0Box.CheckedChanged, SYNC_EN1Box.CheckedChanged, SYNC_EN2Box.CheckedChanged
        ' This guard keeps updateAllSysBoxes from writing back the values it is loading into the
        ' controls.
        If SuspendEvents Then Exit Sub
        If sender IsNot Nothing Then output = SyncEnBoxes.IndexOf(sender)
        With Regs6954
            ' With writeReg False only the image changes, which leaves WrAllSysButton to send
            ' registers 0 to 6 in one write.
            .AutoWrite = writeReg
            .SYNC_EN(output) = If(SyncEnBoxes(output).Checked, 1, 0)
            .AutoWrite = False
        End With
        updateCommBox()
    End Sub

    Private Sub PD_DIVxBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs, Optional ByVal writeReg As Boolean = True, Optional ByVal output As Short = 0) Handles PD_DIV0Box.CheckedChanged, PD_DIV1Box.CheckedChanged, PD_DIV2Box.CheckedChanged
        If SuspendEvents Then Exit Sub
        If sender IsNot Nothing Then output = PD_DivBoxes.IndexOf(sender)
        With Regs6954
            ' This follows the same pattern as SYNC_EN: the board is written at once only when
            ' writeReg is True.
            .AutoWrite = writeReg
            .PD_DIV(output) = If(PD_DivBoxes(output).Checked, 1, 0)
            .AutoWrite = False
        End With
        updateCommBox()
    End Sub

    Private Sub PD_OUTxBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs, Optional ByVal writeReg As Boolean = True, Optional ByVal output As Short = 0) Handles PD_OUT0Box.CheckedChanged, PD_OUT1Box.CheckedChanged, PD_OUT2Box.CheckedChanged
        If SuspendEvents Then Exit Sub
        If sender IsNot Nothing Then output = PD_OutBoxes.IndexOf(sender)
        With Regs6954
            .AutoWrite = writeReg
            ' The check state maps to 1 or 0 in the image. AutoWrite is cleared again so that
            ' later changes are not sent.
            .PD_OUT(output) = If(PD_OutBoxes(output).Checked, 1, 0)
            .AutoWrite = False
        End With
        updateCommBox()
    End Sub

    Private Sub CMSINVxBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs, Optional ByVal writeReg As Boolean = True, Optional ByVal output As Short = 0) Handles CMSINV0Box.CheckedChanged, CMSINV1Box.CheckedChanged, CMSINV2Box.CheckedChanged
        If SuspendEvents Then Exit Sub
        If sender IsNot Nothing Then output = CMSINVBoxes.IndexOf(sender)
        With Regs6954
            .AutoWrite = writeReg
            ' CMSINV is stored for every output, even one whose box is hidden because its type is
            ' not CMOS.
            .CMSINV(output) = If(CMSINVBoxes(output).Checked, 1, 0)
            .AutoWrite = False
        End With
        updateCommBox()
    End Sub

    ''' <summary>
    ''' LVDS is item 0 and CMOS item 1, the value of the LVCS bit; the output type follows it.
    ''' </summary>
    Private Sub LVCSxBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs, Optional ByVal writeReg As Boolean = True, Optional ByVal output As Short = 0) Handles LVCS0Box.SelectedIndexChanged, LVCS1Box.SelectedIndexChanged, LVCS2Box.SelectedIndexChanged
        If SuspendEvents Then Exit Sub
        If sender IsNot Nothing Then output = LVCSBoxes.IndexOf(sender)
        With Regs6954
            .AutoWrite = writeReg
            ' SelectedIndex is stored directly as the bit value, so the list order must stay LVDS
            ' first, then CMOS.
            .LVCS(output) = LVCSBoxes(output).SelectedIndex
            .AutoWrite = False
        End With
        ' The type is recomputed here so the CMSINV box appears or hides as soon as the choice
        ' changes.
        updateOutputType(output)
        updateCommBox()
    End Sub

    ''' <summary>
    ''' This handler takes no output argument because PDALL is a single flag.
    ''' </summary>
    Private Sub PDALLBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs, Optional ByVal writeReg As Boolean = True) Handles PDALLBox.CheckedChanged
        If SuspendEvents Then Exit Sub
        With Regs6954
            .AutoWrite = writeReg
            .PDALL = If(PDALLBox.Checked, 1, 0)
            .AutoWrite = False
        End With
        updateCommBox()
    End Sub

    ' The choice is kept in settings, so it goes into settings files.
    Private Sub OUTxSELBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OUT0SELBox.SelectedIndexChanged, OUT1SELBox.SelectedIndexChanged, OUT2SELBox.SelectedIndexChanged
        If SuspendEvents Then Exit Sub
        ' Only settings change here; nothing is written to the board.
        settings.OUTSEL(OUTSELBoxes.IndexOf(sender)) = CType(sender, ComboBox).SelectedIndex
    End Sub

    Private Sub RdAllSysButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RdAllSysButton.Click
        ' True makes the refresh read all eight registers before filling the tab.
        updateAllSysBoxes(True)
        RdButtonStatusText()
    End Sub
#End Region

End Class
