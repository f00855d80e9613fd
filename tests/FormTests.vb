''' <summary>
''' J2-J6, J9, J10 through Form6954 as the program builds it, against the ftd2xx stand-in with two
''' boards (FTD2XX_STUB_BOARDS=2) carrying ELLALOR-1.
''' </summary>
<TestFixture()> Public Class FormTests
    ''' <summary>
    ''' Each test builds a fresh form in SetUp and disposes it in TearDown, so menu checks and typed
    ''' values don't carry over between tests.
    ''' </summary>
    Private form As Form6954

    <SetUp()> Public Sub openForm()
        form = startForm()
    End Sub

    <TearDown()> Public Sub closeForm()
        form.Dispose()
    End Sub

    Private Sub click(ByVal name As String)
        CType(ctl(form, name), Button).PerformClick()
    End Sub

    Private Sub showTab(ByVal index As Integer)
        CType(ctl(form, "MainTabControl"), TabControl).SelectedIndex = index
        ' DoEvents lets the tab-change handlers and painting run before the test reads or clicks
        ' controls on the page just shown.
        Application.DoEvents()
    End Sub

    Private Function text(ByVal name As String) As String
        Return ctl(form, name).Text
    End Function

    Private Function checkedItem(ByVal name As String) As Boolean
        Return CType(item(form, name), ToolStripMenuItem).Checked
    End Function

    <Test()> Public Sub CommunicationOffSendsNothing()
        showTab(1)
        ' XOR with FF flips every bit (12 becomes ED), so the typed value differs from the chip's
        ' everywhere and any stray write would show.
        Dim before As Byte = chipRegs()(3)
        item(form, "DisableToolStripMenuItem").PerformClick()
        Assert.That(checkedItem("DisableToolStripMenuItem") And Not checkedItem("EnableToolStripMenuItem"))
        Assert.That(item(form, "ToolStripCommLabel").Text, Iz.EqualTo("Comm Off"))
        ctl(form, "TBR3").Text = Hex(before Xor &HFF)
        click("Wr03Button")
        ' With communication off, the write must leave the chip as it was and the status bar must
        ' report why.
        Assert.That(chipRegs()(3), Iz.EqualTo(before))
        Assert.That(item(form, "ToolStripStatusText").Text, Does.StartWith("Communication disabled"))

        ' Clicking the comm label turns communication back on, as the asserts check, and the same
        ' write must then reach the chip.
        item(form, "ToolStripCommLabel").PerformClick()
        Assert.That(form.Regs6954.EnComm And checkedItem("EnableToolStripMenuItem"))
        Assert.That(item(form, "ToolStripCommLabel").Text, Iz.EqualTo("Comm On"))
        click("Wr03Button")
        Assert.That(chipRegs()(3), Iz.EqualTo(before Xor &HFF))
    End Sub

    <Test()> Public Sub SecondBoardTakesLaterWrites()
        ' Two boards are attached, so only the first two board entries are available and each
        ' names a different board.
        Assert.That(item(form, "DC590MenuItem1").Available And Not item(form, "DC590MenuItem2").Available)
        Assert.That(item(form, "DC590MenuItem1").Text, Iz.Not.EqualTo(item(form, "DC590MenuItem0").Text))
        Assert.That(checkedItem("DC590MenuItem0"))
        item(form, "DC590MenuItem1").PerformClick()
        Assert.That(checkedItem("DC590MenuItem1") And Not checkedItem("DC590MenuItem0"))
        Assert.That(item(form, "ToolStrip590DropDown").Text, Does.Contain(item(form, "DC590MenuItem1").Text))

        showTab(1)
        ' chipRegs(0) and chipRegs(1) read the first and second boards; once the second is chosen,
        ' the write to register 5 must land there and leave the first board's register unchanged.
        Dim first As Byte = chipRegs(0)(5)
        ctl(form, "TBR5").Text = Hex(first Xor &H3C)
        click("Wr05Button")
        Assert.That(chipRegs(1)(5), Iz.EqualTo(first Xor &H3C))
        Assert.That(chipRegs(0)(5), Iz.EqualTo(first))
    End Sub

    <Test()> Public Sub PartChosenWhileCommunicationOff()
        ' While communication is on, the part box keeps ELLALOR-1 even after part 3 is chosen,
        ' because the part is taken from register 7.
        item(form, "ToolStripPart3").PerformClick()
        Assert.That(text("PartBox"), Iz.EqualTo("ELLALOR-1"), "the part follows register 7 while communication is on")

        ' Once communication is off, the choice stands: the label and box show part 3, its menu
        ' item is the only one checked, and output 0 reads PECL while output 1 does not.
        item(form, "DisableToolStripMenuItem").PerformClick()
        item(form, "ToolStripPart3").PerformClick()
        Assert.That(item(form, "ToolStripPartLabel").Text, Iz.EqualTo("ELLALOR-3"))
        Assert.That(text("PartBox"), Iz.EqualTo("ELLALOR-3"))
        Assert.That(checkedItem("ToolStripPart3") And Not checkedItem("ToolStripPart1"))
        Assert.That(text("OUT0TypeBox"), Iz.EqualTo("PECL"))
        Assert.That(text("OUT1TypeBox"), Iz.Not.EqualTo("PECL"))
    End Sub

    <Test()> Public Sub RegisterWriteReadAndBitClick()
        showTab(1)
        ctl(form, "TBR3").Text = "2A"
        click("Wr03Button")
        Assert.That(chipRegs()(3), Iz.EqualTo(&H2A))

        ' Clicking BB031 clears bit 1 of register 3, so 2A (0010 1010) becomes 28. The new value
        ' is written and shown, the cleared bit's button turns BurlyWood, and set bit 3 stays
        ' Ivory.
        raise(ctl(form, "BB031"), "Click")
        Assert.That(chipRegs()(3), Iz.EqualTo(&H28))
        Assert.That(text("TBR3"), Iz.EqualTo("28"))
        Assert.That(ctl(form, "BB031").BackColor, Iz.EqualTo(Drawing.Color.BurlyWood))
        Assert.That(ctl(form, "BB033").BackColor, Iz.EqualTo(Drawing.Color.Ivory))

        ' The value is set in the chip directly, so the box can show 15 only if Rd04Button really
        ' reads register 4.
        setChipReg(4, &H15)
        click("Rd04Button")
        Assert.That(text("TBR4"), Iz.EqualTo("15"))
        Assert.That(item(form, "ToolStripStatusText").Text, Iz.EqualTo("Values Read..."))
    End Sub

    <Test()> Public Sub WriteAllSendsTypedValues()
        showTab(1)
        ' Focus moves from TBR3 to the Write All button as it would for a user, so the box's leave
        ' handling runs before the click.
        ctl(form, "TBR3").Select()
        ctl(form, "TBR3").Text = "5A"
        ctl(form, "TBR4").Text = ""
        ' The boxes hold hex, so "5A" and "x17" are written as 5A and 17, and the empty TBR4 is
        ' written as 0.
        ctl(form, "TBR5").Text = "x17"
        ctl(form, "WrAllButton").Select()
        click("WrAllButton")
        Assert.That(chipRegs()(3), Iz.EqualTo(&H5A))
        Assert.That(chipRegs()(4), Iz.EqualTo(0), "an empty box is written as 0, as in decimal")
        Assert.That(chipRegs()(5), Iz.EqualTo(&H17))
    End Sub

    <Test()> Public Sub MEntryWritesAndShowsFrequency()
        ' Leaving M1Box writes M into the low six bits of register 4 (mask 3F), and the output
        ' then shows 200 MHz for M=5.
        ctl(form, "M1Box").Text = "5"
        raise(ctl(form, "M1Box"), "Leave")
        Assert.That(chipRegs()(4) And &H3F, Iz.EqualTo(5))
        Assert.That(text("PECL1TextBox"), Iz.EqualTo("200 MHz"))

        ' 64 is past 3F (63), the largest six-bit value, so the entry is refused: the box goes
        ' back to 5 and the register is left alone.
        ctl(form, "M1Box").Text = "64"
        raise(ctl(form, "M1Box"), "Leave")
        Assert.That(text("M1Box"), Iz.EqualTo("5"))
        Assert.That(chipRegs()(4) And &H3F, Iz.EqualTo(5))

        ' With 40 in register 0, Read All Sys must check PDALL and leave PD_DIV0 clear.
        setChipReg(0, &H40)
        click("RdAllSysButton")
        Assert.That(CType(ctl(form, "PDALLBox"), CheckBox).Checked And Not CType(ctl(form, "PD_DIV0Box"), CheckBox).Checked)
    End Sub

    <Test()> Public Sub ControlsWriteTheirFields()
        ' Registers 0, 1 and 4 start from known values; the 1 in register 4 must survive in the
        ' expected result, showing that each control writes only its own bits.
        setChipReg(0, 0)
        setChipReg(1, 0)
        setChipReg(4, 1)
        CType(ctl(form, "RdAllSysButton"), Button).PerformClick()
        CType(ctl(form, "SYNC_EN0Box"), CheckBox).Checked = True
        CType(ctl(form, "CMSINV0Box"), CheckBox).Checked = True
        CType(ctl(form, "PD_DIV1Box"), CheckBox).Checked = True
        CType(ctl(form, "PD_OUT2Box"), CheckBox).Checked = True
        CType(ctl(form, "PDALLBox"), CheckBox).Checked = True
        CType(ctl(form, "LVCS1Box"), ComboBox).SelectedIndex = 1
        ctl(form, "DEL0Box").Text = "33"
        raise(ctl(form, "DEL0Box"), "Leave")
        Dim regs() As Byte = chipRegs()
        Assert.That(regs(0), Iz.EqualTo(&H40 Or &H20 Or &H4))
        Assert.That(regs(1), Iz.EqualTo(&H80 Or &H40 Or 33))
        Assert.That(regs(4), Iz.EqualTo(&H40 Or 1))
    End Sub

    <Test()> Public Sub WriteAllSendsEveryControl()
        setChipReg(2, 1)
        setChipReg(3, 0)
        click("RdAllSysButton")
        ' Changes made while communication is off reach only the form. Re-enabling sends nothing
        ' by itself, so register 3 stays 0. Write All Sys then sends every control, giving 80 in
        ' register 3 and M0's 7 in register 2's low six bits.
        item(form, "DisableToolStripMenuItem").PerformClick()
        CType(ctl(form, "SYNC_EN1Box"), CheckBox).Checked = True
        ctl(form, "M0Box").Text = "7"
        item(form, "EnableToolStripMenuItem").PerformClick()
        Assert.That(chipRegs()(3), Iz.EqualTo(0))
        click("WrAllSysButton")
        Assert.That(chipRegs()(3), Iz.EqualTo(&H80))
        Assert.That(chipRegs()(2) And &H3F, Iz.EqualTo(7))
    End Sub

    <Test()> Public Sub OutputTypesFollowPartAndLVCS()
        ' Communication is off so the part choice sticks. For part 2, outputs 0 and 1 are PECL and
        ' output 2 is LVDS with LVCS2 at index 0, and only output 2's LVCS box is shown.
        item(form, "DisableToolStripMenuItem").PerformClick()
        CType(ctl(form, "LVCS2Box"), ComboBox).SelectedIndex = 0
        item(form, "ToolStripPart2").PerformClick()
        Assert.That({text("OUT0TypeBox"), text("OUT1TypeBox"), text("OUT2TypeBox")}, Iz.EqualTo({"PECL", "PECL", "LVDS"}))
        Assert.That(ctl(form, "LVCS2Box").Visible And Not ctl(form, "LVCS1Box").Visible)
        Assert.That(ctl(form, "CMSINV2Box").Visible, Iz.False)

        ' LVCS2 at index 1 makes output 2 CMOS and shows its CMSINV box.
        CType(ctl(form, "LVCS2Box"), ComboBox).SelectedIndex = 1
        Assert.That(text("OUT2TypeBox"), Iz.EqualTo("CMOS"))
        Assert.That(ctl(form, "CMSINV2Box").Visible)

        item(form, "ToolStripPart4").PerformClick()
        Assert.That(text("OUT0TypeBox"), Iz.EqualTo("LVDS"))
    End Sub

    <Test()> Public Sub EntriesOutsideLimitsRefused()
        ' With M0 at 4 and an input of 1 MHz, output 0 shows 250 kHz (1 MHz divided by 4).
        ctl(form, "M0Box").Text = "4"
        raise(ctl(form, "M0Box"), "Leave")
        ctl(form, "FinTextBox").Text = "1"
        raise(ctl(form, "FinTextBox"), "Leave")
        Assert.That(text("PECL0TextBox"), Iz.EqualTo("250 kHz"))
        ' 99999 is out of range and refused, so both the box and settings.FinMHz keep 1.
        ctl(form, "FinTextBox").Text = "99999"
        raise(ctl(form, "FinTextBox"), "Leave")
        Assert.That(text("FinTextBox"), Iz.EqualTo("1"))
        Assert.That(form.settings.FinMHz, Iz.EqualTo(1))

        ctl(form, "DEL2Box").Text = "12"
        raise(ctl(form, "DEL2Box"), "Leave")
        ' 64 is refused as it was for M, so the box and the low six bits of register 5 keep 12.
        ctl(form, "DEL2Box").Text = "64"
        raise(ctl(form, "DEL2Box"), "Leave")
        Assert.That(text("DEL2Box"), Iz.EqualTo("12"))
        Assert.That(chipRegs()(5) And &H3F, Iz.EqualTo(12))
    End Sub

    <Test()> Public Sub PrintPreviewShowsTheWindow()
        ' The last dialog recorded must be the preview window, which shows that the preview path
        ' of printing was taken rather than the printer.
        item(form, "PrintPreviewToolStripMenuItem").PerformClick()
        Assert.That(closedBoxes.Last, Does.StartWith("PrintPreviewDialog"))
    End Sub

    <Test()> Public Sub AboutShowsAssemblyText()
        item(form, "AboutToolStripMenuItem").PerformClick()
        Dim about As Form = Application.OpenForms("AboutBox1")
        Assert.That(about.Text, Iz.EqualTo("About ELLALOR"))
        Assert.That(ctl(about, "LabelVersion").Text, Iz.EqualTo("Version 1.0.0.0"))
        Assert.That(ctl(about, "TextBoxDescription").Text, Does.Contain("DC590"))
        ' Closing the About box keeps it from staying open into later tests.
        about.Close()
    End Sub
End Class
