' Handles the form's menu, toolbar and tab-page actions, and most of them route through the shared
' Regs6954 object. The Write All button rebuilds every output's settings from the controls and
' then writes registers 0 to 6 to the board. Communication is switched on and off through
' Regs6954.EnComm, and after each change the menu check marks and the comm box are brought back in
' line with it. Part selection changes Regs6954.PART only while communication is off, and then
' refreshes whichever tab is showing. Loading settings writes the loaded values straight to the
' board, while saving, exporting, printing and the document and updater launchers each go through
' their dialog or a file in the startup folder.
Imports Microsoft.VisualBasic.PowerPacks

Partial Public Class Form6954
    ''' <summary>
    ''' Runs each option handler again for outputs 0 to 2 so every setting is rebuilt from the
    ''' controls, then sends registers 0 to 6 to the board in one write.
    ''' </summary>
    Private Sub WrAllSysButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WrAllSysButton.Click
        Dim output As Short
        ' Layout is held off while the handlers below run for every output, so the form is redrawn
        ' once at the end instead of after each control update.
        Me.SuspendLayout()
        For output = 0 To devConst.LASTOUTPUT
            ' The handlers are called for each output in this order, so each output's setting is
            ' rebuilt from its control before the single register write that follows the loop.
            Me.SYNC_ENxBox_CheckedChanged(Nothing, Nothing, False, output)
            Me.PD_DIVxBox_CheckedChanged(Nothing, Nothing, False, output)
            Me.PD_OUTxBox_CheckedChanged(Nothing, Nothing, False, output)
            Me.updateMBox(True, False, output, 0)
            Me.updateDELBox(True, False, output, 0)
            Me.CMSINVxBox_CheckedChanged(Nothing, Nothing, False, output)
            Me.LVCSxBox_SelectedIndexChanged(Nothing, Nothing, False, output)
        Next
        ' The power-down-all option is not tied to one output, so it is rebuilt once after the
        ' loop.
        Me.PDALLBox_CheckedChanged(Nothing, Nothing, False)
        With Regs6954
            .writeRegs(0, 6, False, True)
        End With
        Me.updateCommBox()
        Me.ResumeLayout()
        ' SuspendEvents is always False when this handler finishes, whatever it was before.
        Me.SuspendEvents = False
        Me.ToolStripStatusText.Text = "Values Written..."
    End Sub

    ''' <summary>
    ''' The tab page whose Enter handler ran last. Mono raises a page's Enter again while focus
    ''' stays inside it; the handlers act only when their page is newly entered.
    ''' </summary>
    Private enteredPage As TabPage

    ''' <summary>
    ''' Refreshes the register boxes with True, whereas a part change refreshes them with False
    ''' through updatePartChange.
    ''' </summary>
    Private Sub RegisterTabPage_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegisterTabPage.Enter
        If enteredPage Is RegisterTabPage Then Exit Sub
        enteredPage = RegisterTabPage
        Me.updateAllRegBoxes(True)
    End Sub
    Private Sub SystemTabPage_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SystemTabPage.Enter
        If enteredPage Is SystemTabPage Then Exit Sub
        enteredPage = SystemTabPage
        Me.updateAllSysBoxes(True)
        'bring form to front if any other apps open. Otherwise print uses the wrong app for print
        If ActiveForm Is Nothing Then Me.Activate()
    End Sub

    ''' <summary>
    ''' Shifting left by 7 minus bit pushes every higher bit out of the Byte, and shifting right by
    ''' 7 leaves only the wanted bit. For example, with srcByte 44 (00101100) and bit 3, the left
    ''' shift gives 11000000, the right shift gives 1, and the result is True. The bit argument is
    ''' expected to be in the range 0 to 7.
    ''' </summary>
    Private Function getBit(ByVal srcByte As Byte, ByVal bit As Byte) As Boolean
        srcByte = srcByte << (7 - bit)
        srcByte = srcByte >> 7
        getBit = (srcByte = 1)
    End Function
#Region "Menu"
    ''' <summary>
    ''' The status-bar label flips communication on or off, while the menu items below set it to a
    ''' fixed state. All three then resync the check marks and the comm box.
    ''' </summary>
    Private Sub ToolStripCommLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripCommLabel.Click
        With Regs6954
            .EnComm = Not .EnComm
            updateEnCommMenu()
            updateCommBox()
        End With
    End Sub
    Private Sub EnableToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnableToolStripMenuItem.Click
        With Regs6954
            .EnComm = True
            updateEnCommMenu()
            updateCommBox()
        End With
    End Sub

    Private Sub DisableToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DisableToolStripMenuItem.Click
        With Regs6954
            .EnComm = False
            updateEnCommMenu()
            updateCommBox()
        End With
    End Sub

    ''' <summary>
    ''' Keeps Enable and Disable mutually exclusive, so exactly one of them is checked to match
    ''' EnComm.
    ''' </summary>
    Private Sub updateEnCommMenu()
        With Regs6954
            EnableToolStripMenuItem.Checked = .EnComm
            DisableToolStripMenuItem.Checked = Not .EnComm
        End With
    End Sub

    ''' <summary>
    ''' Resyncs the check marks when the menu is clicked, so they reflect any EnComm change made
    ''' elsewhere, such as through the status-bar label.
    ''' </summary>
    Private Sub CommunicationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommunicationToolStripMenuItem.Click
        updateEnCommMenu()
    End Sub

    Private Sub ToolStripPart1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripPart1.Click
        With Regs6954
            ' EnComm is compared to 0, which is true only when communication is off. While it is
            ' on, the part cannot be changed.
            If .EnComm = 0 Then
                .PART = 0
                Me.updatePartChange()
            End If
        End With
    End Sub

    Private Sub ToolStripPart2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripPart2.Click
        With Regs6954
            If .EnComm = 0 Then
                .PART = 1
                Me.updatePartChange()
            End If
        End With
    End Sub
    Private Sub ToolStripPart3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripPart3.Click

        With Regs6954
            If .EnComm = 0 Then
                .PART = 2
                Me.updatePartChange()
            End If
        End With
    End Sub
    Private Sub ToolStripPart4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripPart4.Click
        With Regs6954
            If .EnComm = 0 Then
                .PART = 3
                Me.updatePartChange()
            End If
        End With
    End Sub

    ''' <summary>
    ''' Only the selected tab is refreshed: index 0 is the system page and index 1 is the register
    ''' page. Any other tab is left alone, and it is refreshed the next time its page is entered.
    ''' </summary>
    Private Sub updatePartChange()
        Select Case MainTabControl.SelectedIndex
            Case 0
                Me.updateAllSysBoxes(False)
            Case 1
                Me.updateAllRegBoxes(False)
        End Select
    End Sub
    Private Sub SaveFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog1.FileOk
        ' Runs only after the user confirms a file in the dialog opened by
        ' SaveSettingsToolStripMenuItem_Click.
        Global.ELLALOR.settings.saveSettingsToFile(SaveFileDialog1, Me.settings, Regs6954)
    End Sub

    ''' <summary>
    ''' The parameters are optional so other code can call this routine directly with a file name. A
    ''' non-empty fileNameStr replaces the dialog's file name before loading, and an empty one uses
    ''' whatever the dialog already holds.
    ''' </summary>
    Overloads Sub OpenFileDialog1_FileOk(Optional ByVal sender As System.Object = Nothing, Optional ByVal e As System.ComponentModel.CancelEventArgs = Nothing, Optional ByVal fileNameStr As String = "") Handles OpenFileDialog1.FileOk
        If fileNameStr <> "" Then OpenFileDialog1.FileName = fileNameStr
        Global.ELLALOR.settings.loadSettingsFromFile(OpenFileDialog1, Me.settings, Regs6954)
        ' The visible tab is refreshed from the loaded values first, and then registers 0 to 6 are
        ' written so the board matches the file.
        Me.updatePartChange()
        With Regs6954
            .writeRegs(0, 6, False, True)
            Me.updateCommBox()
        End With
    End Sub
    Private Sub SaveSettingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveSettingsToolStripMenuItem.Click
        ' The return value is ignored here. Saving happens only in the FileOk handler above, which
        ' does not run if the user cancels.
        SaveFileDialog1.ShowDialog()
    End Sub
    Private Sub LoadSettingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadSettingsToolStripMenuItem.Click
        OpenFileDialog1.ShowDialog()
    End Sub

    Private Sub ExportRegsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportRegsMenuItem.Click
        If SaveFileDialog3.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Register values are exported only when the user confirms with OK.
            Global.ELLALOR.settings.saveRegVals(SaveFileDialog3, Regs6954)
        End If
    End Sub

    Private Sub PrintOptionsMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintOptionsMenuItem.Click
        If PageSetupDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Copies the printer, the margins and the orientation from PrintDocument1 into
            ' PrintForm1, so later previews and prints use the page setup the user just chose.
            PrintForm1.PrinterSettings = PrintDocument1.PrinterSettings()
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins = PrintDocument1.DefaultPageSettings.Margins()
            PrintForm1.PrinterSettings.DefaultPageSettings.Landscape = PrintDocument1.DefaultPageSettings.Landscape
        End If
    End Sub

    Private Sub PrintPreviewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintPreviewToolStripMenuItem.Click
        ' Repaints the form before the client area is captured, so the output shows the controls'
        ' current values.
        Me.Refresh()
        Me.PrintForm1.PrintAction = Drawing.Printing.PrintAction.PrintToPreview
        Me.PrintForm1.Print(Me, PowerPacks.Printing.PrintForm.PrintOption.CompatibleModeClientAreaOnly)
    End Sub

    Private Sub PrintFormToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintFormToolStripMenuItem.Click
        If PrintDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Me.Refresh()
            Me.PrintForm1.PrintAction = Drawing.Printing.PrintAction.PrintToPrinter
            Me.PrintForm1.Print(Me, PowerPacks.Printing.PrintForm.PrintOption.CompatibleModeClientAreaOnly)
        End If
    End Sub


    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        AboutBox1.Show()
    End Sub
    ''' <summary>
    ''' Values below 1 MHz are shown in kHz by scaling them by 1000. For example, 0.25 becomes 250
    ''' with the label "kHz", while 2.5 stays 2.5 with the label "MHz". The chosen unit is returned
    ''' through labelStr, and the scaled number is rounded to displayDigits by stringRound.
    ''' </summary>
    Private Function selectUnits(byVal freqMHz as Decimal, byVal displayDigits as Short,ByRef labelStr as string) As String
        Dim multFactor As decimal
        If freqMHz < 1.0 Then
            'use kHz
            labelStr = "kHz"
            multFactor = 1000
        Else
            labelStr = "MHz"
            multFactor = 1
        End If
        selectUnits = stringRound(freqMHz * multFactor, displayDigits, False, False, False)
    End Function
    Private Sub HelpMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpMenuItem.Click

    End Sub

    Private Sub TroubleshootMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TroubleshootMenuItem.Click

    End Sub
    Private Sub ELLALORQSGMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ELLALORQSGMenuItem.Click
        Dim fileNameStr As String = "dc1954.pdf"
        Dim pathStr As String
        ' The document is looked for only in the folder the application started from.
        pathStr = My.Computer.FileSystem.CombinePath(Application.StartupPath, fileNameStr)

        If My.Computer.FileSystem.FileExists(pathStr) Then
            ' Opens the file with whatever program the shell associates with it. If the file is
            ' missing, a message shows the full path that was checked.
            Process.Start(pathStr)
        Else
            MsgBox(fileNameStr & " not found in" & vbCrLf & pathStr, MsgBoxStyle.Exclamation)
        End If
    End Sub

    Private Sub UpdateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateToolStripMenuItem.Click
        Dim fileNameStr As String = "ZALROLIXUpdater.exe"
        Dim pathStr As String
        ' Like the document link, the updater is looked for only in the startup folder. If it is
        ' found it is started as a separate process, and otherwise the path that was checked is
        ' reported.
        pathStr = My.Computer.FileSystem.CombinePath(Application.StartupPath, fileNameStr)
        If My.Computer.FileSystem.FileExists(pathStr) Then
            Process.Start(pathStr)
        Else
            MsgBox(fileNameStr & " not found in" & vbCrLf & pathStr, MsgBoxStyle.Exclamation)
        End If
    End Sub
#End Region
End Class
