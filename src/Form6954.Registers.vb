' Form6954 connects the form's register editor to Regs6954, the in-memory image of the DC590 and
' part. The constructor fills the control lists in initVars while SuspendEvents is set. It then
' probes the DC590 driver, reads registers 0 to 7 and checks the device string, reports what it
' found, and opens any file named on the command line. Register values flow from Regs6954.regs
' into the text boxes through updateRegBox, which also colours the 64 bit boxes, and back through
' writeFromRegBox, which parses each box with toDec and clamps it to a byte before writing. The
' shared status field holds the latest read or write result, and hexView records which of the Hex
' and Dec radio buttons is in force.
Partial Public Class Form6954
    Public dC As New devConst 'Information about part and demo circuit
    Public Regs6954 As New ELLALOR 'Image of DC590 and part

    'Arrays of controls help simplify the code.  See initVars subroutine
    Public regBoxes As New List(Of System.Windows.Forms.TextBox)
    ''' <summary>
    ''' Eight boxes per register in bit order, so the box for register r, bit b sits at index 8*r+b;
    ''' updateBitBox depends on this order.
    ''' </summary>
    Public bitBoxes As New List(Of System.Windows.Forms.TextBox)
    Public partMenuBoxes As New List(Of System.Windows.Forms.ToolStripMenuItem)
    Public DC590MenuBoxes As New List(Of System.Windows.Forms.ToolStripMenuItem)
    Public SyncEnBoxes As New List(Of System.Windows.Forms.CheckBox)
    Public PD_DivBoxes As New List(Of System.Windows.Forms.CheckBox)
    Public PD_OutBoxes As New List(Of System.Windows.Forms.CheckBox)
    Public CMSINVBoxes As New List(Of System.Windows.Forms.CheckBox)
    Public DELBoxes As New List(Of System.Windows.Forms.TextBox)
    Public MBoxes As New List(Of System.Windows.Forms.TextBox)

    ''' <summary>
    ''' An upper bound of 2 gives three flags, one for each entry of the three-element M and DEL box
    ''' lists.
    ''' </summary>
    Public MBoxPress(2) As Boolean
    Public DELBoxPress(2) As Boolean

    Public LVCSBoxes As New List(Of System.Windows.Forms.ComboBox)
    Public OUTSELBoxes As New List(Of System.Windows.Forms.ComboBox)

    Public FrfBoxes As New List(Of System.Windows.Forms.TextBox)

    Public OUTxIdcShapes As New List(Of Microsoft.VisualBasic.PowerPacks.OvalShape)
    Public OUTxTypeBoxes As New List(Of System.Windows.Forms.Label)
    Public OUTxIdcLabels As New List(Of System.Windows.Forms.Label)
    Public LVCSxLabels As New List(Of System.Windows.Forms.Label)

    Public settings As New Global.ELLALOR.settings.settingsClass

    Sub New()

        'Prevent signals activated during initialization from processing
        SuspendEvents = True

        ' This call is required by the designer.
        InitializeComponent()

        ToolStripStatusText.Text = "Initializing..."

        'Initialize some global variables
        initVars()

        ' Events are turned back on before the probe, so the PerformClick below runs its menu
        ' handler normally.
        SuspendEvents = False

        'Check that the DC590 is available
        badDLL = Not Regs6954.detectDLL

        ' Status -4 is set only here, for a missing driver; otherwise readRegs supplies status,
        ' and only 0 goes on to the part check.
        If (badDLL) Then
            DisableToolStripMenuItem.PerformClick()
            status = -4
        Else
            ToolStripStatusText.Text = "Reading registers..."

            'Send a few bytes to detect the DC590
            status = Regs6954.readRegs(0, 7, False, False)
        End If

        'Check that the part is present by reading the device type from the DC590
        If status = 0 Then
            ' Only a prefix match is required, so any device string beginning with ELLALOR counts
            ' as the part.
            Dim resStr As String = Regs6954.EE590(Regs6954.addr590)
            If (Strings.Left(resStr, Len("ELLALOR"))) <> "ELLALOR" Then status = -3
        End If

        'Alert user in case no DC590 or part is found
        If (status < 0) Then
            ' A negative status other than -1 to -4 shows no message and leaves the status text at
            ' "Reading registers...".
            If (status = -1) Or (status = -2) Then 'No DC590
                ToolStripStatusText.Text = "Initialized.  DC590 not found."
                MsgBox("A DC590 was not found.")
            ElseIf status = -3 Then 'No Part
                ToolStripStatusText.Text = "Initialized.  DC590 found.  ELLALOR NOT found."
                MsgBox("  A DC590 was found, but" & vbCrLf & "an ELLALOR was NOT found.")
            ElseIf status = -4 Then
                ToolStripStatusText.Text = "Initialized.  DC590 drivers not found."
                Dim msgboxStr As String = "             DC590 drivers not found." & vbCrLf & vbCrLf
                msgboxStr = msgboxStr & "Attach DC590 to complete driver installation." & vbCrLf
                msgboxStr = msgboxStr & "Re-Install ZALROLIX if still not successful."
                MsgBox(msgboxStr)
            End If
        Else
            ToolStripStatusText.Text = "Initialized.  DC590 found.  ELLALOR found."
            MsgBox("A DC590 and ELLALOR were found!")
        End If

        ' updateDC590Box runs on every path, including the failure paths.
        updateDC590Box()

        'Check the command line to see if a file was double clicked 
        readLineArgs()

    End Sub

    ''' <summary>
    ''' Only the first command-line argument is used; it is handed to OpenFileDialog1_FileOk as a
    ''' path, with Nothing for both the sender and the event args.
    ''' </summary>
    Public Sub readLineArgs()
        'Check the command line to see if a file was double clicked 
        Dim argCount As Integer = My.Application.CommandLineArgs.Count()
        If argCount > 0 Then
            Dim argStr As String = My.Application.CommandLineArgs.Item(0)
            OpenFileDialog1_FileOk(Nothing, Nothing, argStr)
        End If
    End Sub

    ''' <summary>
    ''' Each list is filled in register, bit or channel order, so an entry's index is its number;
    ''' updateRegBox and updateBitBox index regBoxes and bitBoxes that way.
    ''' </summary>
    Private Sub initVars()
        'Initialize global variables

        hexView = True
        hiddenHexView = True

        Global.ELLALOR.settings.initConstSettings(Me.settings)
        Global.ELLALOR.settings.initVarSettings(Me.settings, dC)

        With regBoxes
            .Add(Me.TBR0)
            .Add(Me.TBR1)
            .Add(Me.TBR2)
            .Add(Me.TBR3)
            .Add(Me.TBR4)
            .Add(Me.TBR5)
            .Add(Me.TBR6)
            .Add(Me.TBR7)
        End With

        With bitBoxes
            .Add(Me.BB000)
            .Add(Me.BB001)
            .Add(Me.BB002)
            .Add(Me.BB003)
            .Add(Me.BB004)
            .Add(Me.BB005)
            .Add(Me.BB006)
            .Add(Me.BB007)
            .Add(Me.BB010)
            .Add(Me.BB011)
            .Add(Me.BB012)
            .Add(Me.BB013)
            .Add(Me.BB014)
            .Add(Me.BB015)
            .Add(Me.BB016)
            .Add(Me.BB017)
            .Add(Me.BB020)
            .Add(Me.BB021)
            .Add(Me.BB022)
            .Add(Me.BB023)
            .Add(Me.BB024)
            .Add(Me.BB025)
            .Add(Me.BB026)
            .Add(Me.BB027)
            .Add(Me.BB030)
            .Add(Me.BB031)
            .Add(Me.BB032)
            .Add(Me.BB033)
            .Add(Me.BB034)
            .Add(Me.BB035)
            .Add(Me.BB036)
            .Add(Me.BB037)
            .Add(Me.BB040)
            .Add(Me.BB041)
            .Add(Me.BB042)
            .Add(Me.BB043)
            .Add(Me.BB044)
            .Add(Me.BB045)
            .Add(Me.BB046)
            .Add(Me.BB047)
            .Add(Me.BB050)
            .Add(Me.BB051)
            .Add(Me.BB052)
            .Add(Me.BB053)
            .Add(Me.BB054)
            .Add(Me.BB055)
            .Add(Me.BB056)
            .Add(Me.BB057)
            .Add(Me.BB060)
            .Add(Me.BB061)
            .Add(Me.BB062)
            .Add(Me.BB063)
            .Add(Me.BB064)
            .Add(Me.BB065)
            .Add(Me.BB066)
            .Add(Me.BB067)
            .Add(Me.BB070)
            .Add(Me.BB071)
            .Add(Me.BB072)
            .Add(Me.BB073)
            .Add(Me.BB074)
            .Add(Me.BB075)
            .Add(Me.BB076)
            .Add(Me.BB077)
        End With

        ' HiddenTabPage is taken out of the tab control, so it never shows as a tab.
        MainTabControl.TabPages.Remove(HiddenTabPage)

        With OUTSELBoxes
            .Add(Me.OUT0SELBox)
            .Add(Me.OUT1SELBox)
            .Add(Me.OUT2SELBox)
        End With

        With SyncEnBoxes
            .Add(Me.SYNC_EN0Box)
            .Add(Me.SYNC_EN1Box)
            .Add(Me.SYNC_EN2Box)
        End With

        With PD_DivBoxes
            .Add(Me.PD_DIV0Box)
            .Add(Me.PD_DIV1Box)
            .Add(Me.PD_DIV2Box)
        End With

        With PD_OutBoxes
            .Add(Me.PD_OUT0Box)
            .Add(Me.PD_OUT1Box)
            .Add(Me.PD_OUT2Box)
        End With

        With DELBoxes
            .Add(Me.DEL0Box)
            .Add(Me.DEL1Box)
            .Add(Me.DEL2Box)
        End With

        With MBoxes
            .Add(Me.M0Box)
            .Add(Me.M1Box)
            .Add(Me.M2Box)
        End With

        With CMSINVBoxes
            .Add(Me.CMSINV0Box)
            .Add(Me.CMSINV1Box)
            .Add(Me.CMSINV2Box)
        End With

        With LVCSBoxes
            .Add(Me.LVCS0Box)
            .Add(Me.LVCS1Box)
            .Add(Me.LVCS2Box)
        End With

        With LVCSxLabels
            .Add(Me.LVCS0Label)
            .Add(Me.LVCS1Label)
            .Add(Me.LVCS2Label)
        End With

        With FrfBoxes
            .Add(Me.PECL0TextBox)
            .Add(Me.PECL1TextBox)
            .Add(Me.PECL2TextBox)
        End With

        With OUTxIdcShapes
            .Add(Me.OUT0IdcShape)
            .Add(Me.OUT1IdcShape)
            .Add(Me.OUT2IdcShape)
        End With

        With OUTxTypeBoxes
            .Add(Me.OUT0TypeBox)
            .Add(Me.OUT1TypeBox)
            .Add(Me.OUT2TypeBox)
        End With

        With OUTxIdcLabels
            .Add(Me.OUT0IdcLabel)
            .Add(Me.OUT1IdcLabel)
            .Add(Me.OUT2IdcLabel)
        End With

        With partMenuBoxes
            .Add(Me.ToolStripPart1)
            .Add(Me.ToolStripPart2)
            .Add(Me.ToolStripPart3)
            .Add(Me.ToolStripPart4)
        End With

        With DC590MenuBoxes
            .Add(Me.DC590MenuItem0)
            .Add(Me.DC590MenuItem1)
            .Add(Me.DC590MenuItem2)
            .Add(Me.DC590MenuItem3)
        End With

        ' Margins are in hundredths of an inch, which gives half an inch on the left and top and a
        ' quarter inch on the right and bottom.
        PrintDocument1.DefaultPageSettings.Margins.Left = 50
        PrintDocument1.DefaultPageSettings.Margins.Right = 25
        PrintDocument1.DefaultPageSettings.Margins.Top = 50
        PrintDocument1.DefaultPageSettings.Margins.Bottom = 25
        PrintDocument1.DefaultPageSettings.Landscape = True

        ' assign the printer settings to the PrintDialog object
        PrintForm1.PrinterSettings = PrintDocument1.PrinterSettings

        ' The same margins and orientation are set on PrintForm1's default page settings, so both
        ' print routes use one layout.
        PrintForm1.PrinterSettings.DefaultPageSettings.Margins = PrintDocument1.DefaultPageSettings.Margins
        PrintForm1.PrinterSettings.DefaultPageSettings.Landscape = PrintDocument1.DefaultPageSettings.Landscape

        ' Both file dialogs start in the "Set Files" folder under the program's startup directory.
        SaveFileDialog1.InitialDirectory = Application.StartupPath & "\Set Files"
        OpenFileDialog1.InitialDirectory = Application.StartupPath & "\Set Files"

    End Sub

    'Utility functions
    Private Function toDec(ByRef hexval As String, Optional ByVal isHex As Boolean = True) As Integer
        ' Because hexval is ByRef, the caller gets back the trimmed text with any prefix removed.
        ' A leading h, x or X, or &h, &x or &X, forces hex even when isHex is False, so "x1F"
        ' becomes "1F" and gives 31. A one-character entry is never stripped.
        hexval = Trim(hexval)
        Dim temp As String
        Dim hexLen As Short = Len(hexval)
        If hexLen > 1 Then
            temp = Strings.Left(hexval, 1)
            If temp = "h" Or temp = "x" Or temp = "X" Then
                hexLen = hexLen - 1
                hexval = Strings.Right(hexval, hexLen)
                isHex = True
            Else
                temp = Strings.Left(hexval, 2)
                If temp = "&h" Or temp = "&x" Or temp = "&X" Then
                    hexLen = hexLen - 2
                    hexval = Strings.Right(hexval, hexLen)
                    isHex = True
                End If
            End If
        End If
        If isHex Then
            ' Only the last eight hex digits are kept, so "123456789" is read as "23456789".
            If hexLen > 8 Then hexval = Strings.Right(hexval, 8)
            ' As Val reads a decimal entry, an empty box gives 0 and "1G" gives 1.
            toDec = CInt(Val("&H" & hexval))
        Else
            ' The decimal path rounds down, so "12.7" gives 12.
            Dim dblval As Double = Val(hexval)
            toDec = CInt(Math.Floor(dblval))
        End If
        ' A negative result, such as decimal "-3", is returned as Int32.MaxValue, and callers then
        ' treat it like any other large value.
        If (toDec > Int32.MaxValue) Or toDec < 0 Then
            toDec = Int32.MaxValue
        End If
    End Function


    ''' <summary>
    ''' With readPart True, the part is read first for this range and status is updated; otherwise
    ''' the cached image is shown. startReg to stopReg must stay within 0 to 7, the bounds of
    ''' regBoxes, and each register's bit boxes are recoloured as well.
    ''' </summary>
    Private Sub updateRegBox(ByVal startReg As Byte, ByVal stopReg As Byte, ByVal readPart As Boolean)
        'Updates register text boxes from an database representing the ELLALOR registers
        Dim reg As Byte
        Dim val As Integer
        With Regs6954
            If readPart Then status = .readRegs(startReg, stopReg, False, True)
            updateCommBox()
            For reg = startReg To stopReg
                .AutoRead = False
                val = .regs(reg)
                If (HexButton.Checked) Then
                    regBoxes(reg).Text = Hex(val)
                Else
                    ' An empty format string gives plain decimal, so 200 shows as "200", where hex
                    ' view shows "C8".
                    regBoxes(reg).Text = Format(val, "")
                End If
                updateBitBox(reg, CByte(val))
            Next reg
        End With
    End Sub


    ''' <summary>
    ''' Each box is parsed in the current base, clamped to 0 to 255, stored in regs, and the range
    ''' is then written. The boxes are redrawn from the image without a re-read, which normalises
    ''' their text: hex "1FF" parses to 511, is clamped to 255 and reappears as "FF".
    ''' </summary>
    Private Sub writeFromRegBox(ByVal startReg As Byte, ByVal stopReg As Byte)
        'Performs conversion from text boxes to an database representing the ELLALOR registers
        Dim reg As Byte
        Dim intval As Integer
        With Regs6954
            For reg = startReg To stopReg
                .AutoWrite = False
                If (HexButton.Checked) Then
                    intval = toDec(regBoxes(reg).Text)
                Else
                    intval = toDec(regBoxes(reg).Text, False)
                End If
                ' Decimal "-5" comes back from toDec as Int32.MaxValue, so it is clamped to 255
                ' here, not to 0.
                If (intval > 255) Then
                    intval = 255
                ElseIf (intval < 0) Then
                    intval = 0
                End If
                .regs(reg) = CByte(intval)
            Next reg
            status = .writeRegs(startReg, stopReg, False, True)
            updateCommBox()
            updateRegBox(startReg, stopReg, False)
        End With
    End Sub


    ''' <summary>
    ''' Bit 0 is tested and then the byte is shifted right, so iBit runs from the least to the most
    ''' significant bit. Register 2, bit 5 maps to index 21, which is BB025. Ivory marks a 1 and
    ''' BurlyWood a 0, so 0x05 lights bits 0 and 2.
    ''' </summary>
    Private Sub updateBitBox(ByVal reg As Byte, ByVal byteVal As Byte)
        'Updates bit text boxes from an database representing the ELLALOR registers
        Dim index As Integer
        Dim onColor As Color
        Dim offColor As Color
        onColor = Color.Ivory
        offColor = Color.BurlyWood
        Dim bitmask As Byte
        Dim iBit As Byte
        Dim bitval As Byte
        bitmask = 1
        For iBit = 0 To 7
            index = 8 * reg + iBit
            bitval = byteVal And bitmask
            If bitval = 1 Then
                bitBoxes(index).BackColor = onColor
            Else
                bitBoxes(index).BackColor = offColor
            End If
            byteVal = byteVal >> 1
        Next iBit
    End Sub

    Private Sub RdAllButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RdAllButton.Click
        ' All eight registers are read from the part before the button's status text is updated.
        updateAllRegBoxes(True)
        RdButtonStatusText()
    End Sub

    ''' <summary>
    ''' The part is read once here, and updateRegBox is then called with readPart False so it is not
    ''' read twice. SuspendEvents keeps control handlers quiet while the boxes change, and
    ''' SuspendLayout batches the redraw.
    ''' </summary>
    Private Sub updateAllRegBoxes(ByVal readPart As Boolean)
        SuspendEvents = True
        Me.SuspendLayout()
        If readPart Then
            status = Regs6954.readRegs(0, 7, False, True)
            updateCommBox()
        End If
        updatePartBox(False)
        updateRegBox(0, 7, False)
        Me.ResumeLayout()
        SuspendEvents = False
    End Sub

    Private Sub WrAllButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WrAllButton.Click
        ' Only registers 0 to 6 are written; register 7 is shown but not sent by this button.
        writeFromRegBox(0, 6)
        WrButtonStatusText()
    End Sub

    Private Sub HexButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HexButton.CheckedChanged
        If SuspendEvents Then Exit Sub
        ' Switching the radio buttons raises CheckedChanged on both. Each handler acts only for
        ' the button that became checked, and only when hexView disagrees, so the boxes are
        ' redrawn once per switch.
        If HexButton.Checked And HexButton.Checked <> hexView Then
            hexView = HexButton.Checked
            updateRegBox(0, 7, False)
        End If
    End Sub

    Private Sub DecButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DecButton.CheckedChanged
        If SuspendEvents Then Exit Sub
        ' Going from hex to decimal: HexButton fires with Checked False and does nothing, then
        ' DecButton fires with Checked True while hexView is True, so hexView becomes False and
        ' the boxes are redrawn in decimal.
        If DecButton.Checked And DecButton.Checked = hexView Then
            hexView = Not DecButton.Checked
            updateRegBox(0, 7, False)
        End If
    End Sub

End Class
