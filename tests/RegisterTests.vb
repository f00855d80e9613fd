''' <summary>
''' J11: ELLALOR's transfers as its comments describe them, against the stand-in chip.
''' </summary>
<TestFixture()> Public Class RegisterTests
    ''' <summary>
    ''' Asserts status 0 for the read, then turns AutoRead off so the test sees the fetched bytes
    ''' without further transfers.
    ''' </summary>
    Private Function readChip(ByVal startReg As Byte, ByVal endReg As Byte) As ELLALOR
        Dim chip As New ELLALOR
        Assert.That(chip.readRegs(startReg, endReg, False, False), Iz.EqualTo(0))
        chip.AutoRead = False
        Return chip
    End Function

    <Test()> Public Sub WrittenRegistersReadBack()
        Dim chip As New ELLALOR
        Dim I As Byte
        For I = 0 To 6
            ' Registers 0 to 6 get 30 to 36 hex, so a misplaced byte reads back as the wrong
            ' value.
            chip.regs(I) = CByte(&H30 + I)
        Next
        Assert.That(chip.writeRegs(0, 6, False, False), Iz.EqualTo(0))
        Assert.That(chipRegs().Take(7), Iz.EqualTo({&H30, &H31, &H32, &H33, &H34, &H35, &H36}))
    End Sub

    <Test()> Public Sub BurstWrapsPastRegister7AndSkipsIt()
        setChipReg(2, &H22)
        Dim before As Byte = chipRegs()(7)
        Dim chip As New ELLALOR
        chip.regs(6) = &H16
        chip.regs(7) = CByte(before Xor &HFF)
        chip.regs(0) = &H10
        chip.regs(1) = &H11
        chip.regs(2) = &H99
        ' Range 6 to 1 wraps through 6, 7, 0 and 1. Register 7 is skipped, so the chip keeps its
        ' value, and register 2 lies past the end, so the chip keeps 22 rather than 99.
        Assert.That(chip.writeRegs(6, 1, False, False), Iz.EqualTo(0))

        Dim back As ELLALOR = readChip(6, 1)
        Assert.That({back.regs(6), back.regs(7), back.regs(0), back.regs(1), back.regs(2)}, Iz.EqualTo({&H16, before, &H10, &H11, 0}))
        Assert.That(chipRegs()(2), Iz.EqualTo(&H22))
    End Sub

    <Test()> Public Sub HiddenRegistersSingleShot()
        Dim before() As Byte = chipRegs()
        Dim chip As New ELLALOR
        chip.AutoWrite = True
        chip.IT = 5
        chip.RESET = 1
        ' Register 20 hex is written on its own, and the main registers must come out unchanged.
        chip.regs(&H20) = &H5A

        Dim back As New ELLALOR
        back.AutoRead = True
        Assert.That(back.IT, Iz.EqualTo(5))
        Assert.That(back.RESET, Iz.EqualTo(1))
        back.AutoRead = False
        Assert.That(back.readRegs(&H20, &H21, False, False), Iz.EqualTo(0))
        Assert.That({back.regs(&H20), back.regs(&H21)}, Iz.EqualTo({&H5A, &H81}))
        Assert.That(chipRegs(), Iz.EqualTo(before))
    End Sub

    <Test()> Public Sub FieldsKeepTheirNeighbours()
        Dim chip As New ELLALOR
        chip.AutoWrite = True
        chip.SYNC_EN(2) = 1
        ' DEL keeps six bits, so 70 (46 hex) masked by 3F reads back as 6, while SYNC_EN and
        ' CMSINV in the same register keep their own values.
        chip.DEL(2) = 70
        chip.CMSINV(2) = 0
        Dim back As New ELLALOR
        back.AutoRead = True
        Assert.That({back.SYNC_EN(2), back.CMSINV(2), back.DEL(2)}, Iz.EqualTo({1, 0, 6}))
    End Sub

    <Test()> Public Sub RejectedRangesAndCommunicationOffSendNothing()
        setChipReg(5, &H55)
        Dim chip As New ELLALOR
        chip.regs(5) = &HAA
        ' Each range is refused with status 0 and nothing sent: an end past the registers, a start
        ' of 8, hidden register 20 paired with a main one, and 21 down to 20.
        For Each range As Byte() In {New Byte() {5, 40}, New Byte() {8, 8}, New Byte() {&H20, 5}, New Byte() {&H21, &H20}}
            Assert.That(chip.writeRegs(range(0), range(1), False, False), Iz.EqualTo(0))
        Next
        ' With EnComm off both calls still return 0 but no transfer happens, so regs(5) keeps AA
        ' and the chip keeps 55.
        chip.EnComm = False
        Assert.That(chip.writeRegs(5, 5, False, False), Iz.EqualTo(0))
        Assert.That(chip.readRegs(0, 7, False, False), Iz.EqualTo(0))
        chip.AutoRead = False
        Assert.That(chip.regs(5), Iz.EqualTo(&HAA))
        Assert.That(chipRegs()(5), Iz.EqualTo(&H55))
    End Sub
End Class
