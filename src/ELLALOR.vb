Option Explicit On
''' <summary>
''' Wraps the register map of the chip: pRegs caches bytes 0 to 33, and the properties pack or
''' unpack bit fields in that cache. With AutoRead or AutoWrite set, each property access also reads
''' or writes that one register through the DC590.
''' </summary>
Public Class ELLALOR
    Private DC590 As New DC590

    Public Sub New()
        'When an object of this class is created, automatically enable communication
        DC590.EnComm = True
    End Sub

    Public Function detectDLL() As Boolean
        Return DC590.detectDLL
    End Function

    Public Function find590() As Boolean
        Return DC590.find590
    End Function

    '----496 and Emulator properties----
    Default Public ReadOnly Property EE590(ByVal address As Short) As String
        Get
            Return DC590.EE590(address)
        End Get
    End Property
    Public ReadOnly Property SN590(ByVal address As Short) As String
        Get
            Return DC590.SN590(address)
        End Get
    End Property
    Public Property addr590() As Short
        Get
            Return DC590.addr590
        End Get
        Set(ByVal Value As Short)
            DC590.addr590 = Value
        End Set
    End Property
    Public ReadOnly Property count590() As Short
        Get
            Return DC590.count590
        End Get
    End Property

    '----Autos----'
    Private pRegs(devConst.LASTREG) As Byte
    Private pAutoWrite As Boolean = False
    Private pAutoRead As Boolean = False

    ''' <summary>
    ''' Scratch fields that every property accessor overwrites; they carry nothing from one call to
    ''' the next.
    ''' </summary>
    Private pStat As Integer
    Private pMsb As Byte
    Private pLsb As Byte

    Private pAddr As Byte
    Private pBit As Byte
    '----------------------------------------------

    Private recString As String
    'This function writes the reg bytes from start reg to end regs
    Public Function writeRegs(ByVal startReg As Byte, ByVal endReg As Byte, Optional ByVal singleShot As Boolean = False, Optional ByVal showDialog As Boolean = True) As Integer
        ' Returns 0 without sending when communication is off or the range is rejected, 1 after a
        ' failed send, and 0 when no device opens.
        If DC590.EnComm = False Then
            Exit Function
        End If
        writeRegs = 0
        Dim iHandle As Integer
        Dim listenStatus As Integer
        Dim sendString As String
        Dim sendLenCtr As Byte
        Dim sendingCtr As Byte ' Used to count bytes being written to part, also used as testing variable
        Dim wrapAround As Boolean
        Dim setEndReg As Byte
        sendString = ""
        wrapAround = False
        ' Only registers 0 to 7 and the hidden registers 32 to 33 are accepted, and an end
        ' register above 33 is rejected.
        If startReg < 0 Or startReg > devConst.LASTREG Then
            Exit Function
        End If
        If (startReg > devConst.ROLLREG And startReg < HIDDENREG) Then
            Exit Function
        End If
        If (startReg <= devConst.LASTREG And endReg > devConst.LASTREG) Or (startReg >= HIDDENREG And endReg < HIDDENREG) Then
            Exit Function
        End If
        If startReg >= HIDDENREG And endReg < startReg Then
            Exit Function
        End If
        ' A transfer that starts at a hidden register may not wrap, and every register in it is
        ' addressed on its own.
        If startReg >= HIDDENREG Then 'Write only 1 byte if the start address is the hidden register
            singleShot = True 'Allowed to write it singleShot only - important check to not miss!
            sendLenCtr = endReg - startReg + 1
        ElseIf endReg < startReg Then
            ' An end below the start wraps through register 7 back to 0. For example, start 6 and
            ' end 1 covers 6, 7, 0 and 1.
            wrapAround = True
            sendLenCtr = devConst.ROLLREG - startReg + 1 + endReg + 1
        Else
            sendLenCtr = endReg - startReg + 1
        End If
        If Not singleShot Then 'If a burst write, determine start address
            ' The address byte is twice the register number with bit 0 clear for a write, so
            ' register 3 is sent as "06".
            sendString = "xS" & formatHex(startReg * 2)
        Else
            sendString = ""
        End If
        'The writing routine is different depending on not crossing over the
        'maximum address end point.
        If wrapAround Then
            setEndReg = devConst.ROLLREG
        Else
            setEndReg = endReg
        End If
        'Take care of putting in everything up to the end of the table
        For sendingCtr = startReg To setEndReg
            buildWrString(sendString, sendingCtr, singleShot)
        Next sendingCtr
        If wrapAround Then
            ' The second pass continues from register 0 so that bytes go out in the same order the
            ' wrap implies.
            For sendingCtr = 0 To endReg
                buildWrString(sendString, sendingCtr, singleShot)
            Next sendingCtr
        End If
        If Not singleShot Then
            ' A burst write is framed by the single "xS" opened above and this closing "X".
            sendString = sendString & "X"
        End If
        sendString = sendString & vbCr ' Tell DC590 we are done setting up the write string

        'Try to open the DC590 emulator
        iHandle = DC590.open590(showDialog)
        'Send everything up to the end of the table.
        If iHandle > 0 Then 'iHandle > 0 means that there is a usb Device
            'Send it
            If DC590.write590(iHandle, sendString) <> 0 Then 'This status happens if there was a COMM error to the part
                writeRegs = 1
            End If
            'Close device
            listenStatus = DC590.close590(iHandle)
            'Error handling for writing to chip
            If writeRegs = 1 Then
                If showDialog Then
                    MsgBox(" COM Error writing to part." & StrDup(2, vbCrLf) & "Is the ribbon cable connected?")
                End If
            End If
        End If
    End Function
    Private Function buildWrString(ByRef sendString As String, ByVal regAddr As Byte, ByVal singleShot As Boolean) As Integer
        buildWrString = 0
        If singleShot Then 'Sending individual bytes to non-sequential addresses
            ' Each single-shot register gets its own frame, "xS" + address + "S" + data + "X", so
            ' non-sequential addresses need no auto-increment.
            sendString = sendString & "xS" & formatHex(regAddr * 2S) & "S" & formatHex(pRegs(regAddr)) & "X" 'Always keep the same address for single shot writing
            ' The return value is the number of characters added: 8 for a framed byte, 3 for one
            ' burst byte.
            buildWrString = buildWrString + 8
        Else
            sendString = sendString & "S" & formatHex(pRegs(regAddr))
            buildWrString = buildWrString + 3
        End If
    End Function
    'This function reads the reg bytes from start reg to end regs
    Public Function readRegs(ByVal startReg As Byte, ByVal endReg As Byte, Optional ByVal singleShot As Boolean = False, Optional ByVal showDialog As Boolean = True) As Integer
        ' Returns 0 on success, on a rejected range, or when communication is off. It returns -1
        ' when no device opens and -3 on a comm error.
        If DC590.EnComm = False Then
            Exit Function
        End If
        readRegs = 0
        Dim iHandle As Integer
        Dim listenStatus As Integer
        Dim sendString As String
        Dim sendLenCtr As Integer
        Dim wrapAround As Boolean
        Dim setEndReg As Integer
        Dim expectArraySize As Integer
        Dim numRecChars As Integer
        sendString = ""
        If startReg < 0 Or startReg > devConst.LASTREG Then
            Exit Function
        End If
        If (startReg > devConst.ROLLREG And startReg < HIDDENREG) Then
            Exit Function
        End If
        If (startReg <= devConst.LASTREG And endReg > devConst.LASTREG) Or (startReg >= HIDDENREG And endReg < HIDDENREG) Then
            Exit Function
        End If
        If startReg >= HIDDENREG And endReg < startReg Then
            Exit Function
        End If
        If startReg >= HIDDENREG Then 'Read only 1 byte if the start address is the hidden register
            singleShot = True 'Allowed to read it singleShot only
            sendLenCtr = endReg - startReg + 1
        ElseIf endReg < startReg Then
            wrapAround = True
            ' Counts the bytes in a wrapped read. For start 6 and end 1 this is 7-6+1 + 1+1 = 4.
            sendLenCtr = devConst.ROLLREG - startReg + 1 + endReg + 1
        Else
            sendLenCtr = endReg - startReg + 1
        End If

        If wrapAround Then
            setEndReg = devConst.ROLLREG
        Else
            setEndReg = endReg
        End If

        'Build the send string
        If Not singleShot Then 'If a burst read, determine start address
            ' A burst read sends one read address followed by one "R" per byte.
            buildRdString(sendString, startReg, sendLenCtr)
        Else
            ' In single-shot mode every register gets its own read frame with a count of one.
            For addrSingle As Byte = startReg To setEndReg
                buildRdString(sendString, addrSingle, 1)
            Next addrSingle
            If wrapAround Then
                For addrSingle As Byte = 0 To endReg
                    buildRdString(sendString, addrSingle, 1)
                Next addrSingle
            End If
        End If 'End building send string
        ' For example, 4 registers give 8 expected reply characters.
        sendLenCtr = 2S * sendLenCtr 'For RS232 command to part, each bytes takes 2 characters
        expectArraySize = sendLenCtr 'Value used to check that returned array size matches send array size
        sendString = sendString & vbCr 'Tell DC590 we are done setting up the read string
        'Try to open the DC590 emulator
        iHandle = DC590.open590(showDialog)
        ' Data has been filled into sendString, now it can be sent to the part
        If iHandle <= 0 Then 'iHandle > 0 means that there is a usb Device
            ' Returns before close590, since no handle was opened.
            Return -1
        End If
        'Prepare for and initiate a read of data from DC590 - and from the part
        listenStatus = DC590.read590(iHandle, sendString, recString, expectArraySize, 1)
        ' Listen for end of write -retrieve data in DLL buffer
        listenStatus = DC590.close590(iHandle) Or listenStatus
        'Error handling for reading from chip. This needs to be here before the data is unpacked!
        If (listenStatus <> 0) Or (expectArraySize <> sendLenCtr) Then
            If showDialog Then
                MsgBox(" COM Error reading from part." & StrDup(2, vbCrLf) & "Is the ribbon cable connected?")
            End If
            readRegs = -3 'This status happens if there was a COMM error to the part
            Exit Function
        End If
        numRecChars = 0
        ' Unpacking must follow the same register order as the request: start to end, then 0
        ' onward after a wrap.
        For regPopCntr As Byte = startReg To setEndReg
            ' The reply holds two hex characters per byte, and Mid is 1-based. For the reply
            ' "1A3F", byte 1 comes from characters 3 to 4 ("3F"), which gives 63.
            pRegs(regPopCntr) = CByte(Val("&H" & Mid(recString, (2 * numRecChars) + 1, 2S)))
            numRecChars = numRecChars + 1
        Next regPopCntr
        If wrapAround Then
            For regPopCntr As Byte = 0 To endReg
                pRegs(regPopCntr) = CByte(Val("&H" & Mid(recString, (2 * numRecChars) + 1, 2S)))
                numRecChars = numRecChars + 1
            Next regPopCntr
        End If
    End Function
    Private Function buildRdString(ByRef sendString As String, ByVal regAddr As Byte, ByVal numBytes As Integer) As Integer
        buildRdString = 0
        ' Bit 0 set marks a read, so register 5 is sent as "0B".
        sendString = sendString & "xS" & formatHex(regAddr * 2S Or 1S)
        buildRdString = buildRdString + 4
        sendString = sendString & StrDup(numBytes, "R")
        buildRdString = buildRdString + numBytes
        sendString = sendString & "X"
        buildRdString = buildRdString + 1
    End Function
#Region "PROTECTED-helper routines"
    Private Function formatHex(ByVal iByte As Integer) As String
        ' Values are clamped to 0 to 255 and padded to two digits; for example, 10 gives "0A".
        If (iByte > 255) Then
            formatHex = "FF"
        ElseIf (iByte < 0) Then
            formatHex = "00"
        ElseIf (iByte < 16) Then
            formatHex = "0" & Hex(iByte)
        Else
            formatHex = Hex(iByte)
        End If
    End Function
#End Region
    '----------------------------------------------

#Region "Properties"
    Public Property AutoWrite() As Boolean
        Get
            Return pAutoWrite
        End Get
        Set(ByVal Value As Boolean)
            pAutoWrite = Value
        End Set
    End Property

    Public Property AutoRead() As Boolean
        Get
            Return pAutoRead
        End Get
        Set(ByVal Value As Boolean)
            pAutoRead = Value
        End Set
    End Property

    ''' <summary>
    ''' The first register of the hidden range. Transfers at or above it are always single shot.
    ''' </summary>
    Public ReadOnly Property HIDDENREG() As Byte
        Get
            Return 32
        End Get
    End Property

    Public Property ENDLYPD() As Byte
        Get
            ' Register &H21 is 33, inside the hidden range, so its AutoRead and AutoWrite calls
            ' are single-shot transfers.
            pAddr = &H21
            If AutoRead Then pStat = readRegs(pAddr, pAddr)
            ENDLYPD = getBits(pRegs(pAddr), 6, 6)
        End Get
        Set(ByVal Value As Byte)
        pAddr = &H21
        pRegs(pAddr) = putBits(pRegs(pAddr), Value, 6, 6)
        If AutoWrite Then pStat = writeRegs(pAddr, pAddr)
    End Set
End Property
Public Property INPUT_LEAK() As Byte
Get
    pAddr = &H21
    If AutoRead Then pStat = readRegs(pAddr, pAddr)
    INPUT_LEAK = getBits(pRegs(pAddr), 5, 5)
End Get
Set(ByVal Value As Byte)
    pAddr = &H21
    pRegs(pAddr) = putBits(pRegs(pAddr), Value, 5, 5)
    If AutoWrite Then pStat = writeRegs(pAddr, pAddr)
End Set
End Property
Public Property IREDUCE() As Byte
Get
    pAddr = &H21
    If AutoRead Then pStat = readRegs(pAddr, pAddr)
    IREDUCE = getBits(pRegs(pAddr), 4, 4)
End Get
Set(ByVal Value As Byte)
    pAddr = &H21
    pRegs(pAddr) = putBits(pRegs(pAddr), Value, 4, 4)
    If AutoWrite Then pStat = writeRegs(pAddr, pAddr)
End Set
End Property
Public Property IT() As Byte
Get
    pAddr = &H21
    If AutoRead Then pStat = readRegs(pAddr, pAddr)
    ' Bit 2 is stored inverted. Raw bits 011 read as 3 + 4*(1-0) = 7.
    pMsb = CByte(1 - getBits(pRegs(pAddr), 2, 2))
    IT = getBits(pRegs(pAddr), 1, 0) + 4S * pMsb
End Get
Set(ByVal Value As Byte)
    pAddr = &H21
    If Value >= 0 And Value <= 7 Then
        pMsb = CByte(1 - getBits(Value, 2, 2))
        ' Inverts bit 2 before storing. For example, 5 (101) is stored as 001, and reading that
        ' back gives 1 + 4 = 5. Values above 7 are ignored.
        Value = CByte(4S * pMsb + Value Mod 4S )
        pRegs(pAddr) = putBits(pRegs(pAddr), Value, 2, 0)
        If AutoWrite Then pStat = writeRegs(pAddr, pAddr)
    End If
End Set
End Property
Public Property ITORIDE() As Byte
Get
    pAddr = &H21
    If AutoRead Then pStat = readRegs(pAddr, pAddr)
    ITORIDE = getBits(pRegs(pAddr), 3, 3)
End Get
Set(ByVal Value As Byte)
    pAddr = &H21
    pRegs(pAddr) = putBits(pRegs(pAddr), Value, 3, 3)
    If AutoWrite Then pStat = writeRegs(pAddr, pAddr)
End Set
End Property
Public Property RESET() As Byte
Get
    pAddr = &H21
    If AutoRead Then pStat = readRegs(pAddr, pAddr)
    RESET = getBits(pRegs(pAddr), 7, 7)
End Get
Set(ByVal Value As Byte)
    pAddr = &H21
    pRegs(pAddr) = putBits(pRegs(pAddr), Value, 7, 7)
    If AutoWrite Then pStat = writeRegs(pAddr, pAddr)
End Set
End Property
Public ReadOnly Property ULOKCODE() As Byte
Get
    ULOKCODE = &H49
End Get
End Property
Public Property regs(ByVal regAddr As Byte) As Byte
Get
    If AutoRead Then pStat = readRegs(regAddr, regAddr)
    regs = pRegs(regAddr)
End Get
Set(ByVal Value As Byte)
    pRegs(regAddr) = Value
    If AutoWrite Then pStat = writeRegs(regAddr, regAddr)
End Set
End Property
Public Property CMSINV(ByVal output As Byte) As Byte
Get
    If (output <= devConst.LASTOUTPUT) Then
        ' Outputs 0, 1 and 2 use registers 1, 3 and 5. Outputs above 2 read as 0, and writes to
        ' them are ignored.
        pAddr = CByte(&H1 + (2S * output))
        If AutoRead Then pStat = readRegs(pAddr, pAddr)
        CMSINV = getBits(pRegs(pAddr), 6, 6)
    Else
        CMSINV = 0
    End If
End Get
Set(ByVal Value As Byte)
    If (output <= devConst.LASTOUTPUT) Then
        pAddr = CByte(&H1 + (2S * output))
        pRegs(pAddr) = putBits(pRegs(pAddr), Value, 6, 6)
        If AutoWrite Then pStat = writeRegs(pAddr, pAddr)
    End If
End Set
End Property
Public Property DEL(ByVal output As Byte) As Byte
Get
    If (output <= devConst.LASTOUTPUT) Then
        pAddr = CByte(&H1 + (2S * output))
        If AutoRead Then pStat = readRegs(pAddr, pAddr)
        DEL = getBits(pRegs(pAddr), 5, 0)
    Else
        DEL = 0
    End If
End Get
Set(ByVal Value As Byte)
    If (output <= devConst.LASTOUTPUT) Then
        pAddr = CByte(&H1 + (2S * output))
        pRegs(pAddr) = putBits(pRegs(pAddr), Value, 5, 0)
        If AutoWrite Then pStat = writeRegs(pAddr, pAddr)
    End If
End Set
End Property
Public Property LVCS(ByVal output As Byte) As Byte
Get
    If (output <= devConst.LASTOUTPUT) Then
        ' Outputs 0, 1 and 2 use registers 2, 4 and 6.
        pAddr = CByte(&H2 + (2S * output))
        If AutoRead Then pStat = readRegs(pAddr, pAddr)
        LVCS = getBits(pRegs(pAddr), 6, 6)
    Else
        LVCS = 0
    End If
End Get
Set(ByVal Value As Byte)
    If (output <= devConst.LASTOUTPUT) Then
        pAddr = CByte(&H2 + (2S * output))
        pRegs(pAddr) = putBits(pRegs(pAddr), Value, 6, 6)
        If AutoWrite Then pStat = writeRegs(pAddr, pAddr)
    End If
End Set
End Property
Public Property M(ByVal output As Byte) As Byte
Get
    If (output <= devConst.LASTOUTPUT) Then
        pAddr = CByte(&H2 + (2S * output))
        If AutoRead Then pStat = readRegs(pAddr, pAddr)
        M = getBits(pRegs(pAddr), 5, 0)
    Else
        M = 0
    End If
End Get
Set(ByVal Value As Byte)
    If (output <= devConst.LASTOUTPUT) Then
        pAddr = CByte(&H2 + (2S * output))
        pRegs(pAddr) = putBits(pRegs(pAddr), Value, 5, 0)
        If AutoWrite Then pStat = writeRegs(pAddr, pAddr)
    End If
End Set
End Property
Public Property PART() As Byte
Get
    pAddr = &H7
    If AutoRead Then pStat = readRegs(pAddr, pAddr)
    PART = getBits(pRegs(pAddr), 4, 0)
End Get
Set(ByVal Value As Byte)
    pAddr = &H7
    ' Changes only the cached byte, and only while communication is off. The setter never sends
    ' anything to the chip.
    If DC590.EnComm = False Then
        pRegs(pAddr) = putBits(pRegs(pAddr), Value, 4, 0)
    End If
End Set
End Property
Public Property PDALL() As Byte
Get
    pAddr = &H0
    If AutoRead Then pStat = readRegs(pAddr, pAddr)
    PDALL = getBits(pRegs(pAddr), 6, 6)
End Get
Set(ByVal Value As Byte)
    pAddr = &H0
    pRegs(pAddr) = putBits(pRegs(pAddr), Value, 6, 6)
    If AutoWrite Then pStat = writeRegs(pAddr, pAddr)
End Set
End Property
Public Property PD_DIV(ByVal output As Byte) As Byte
Get
    If (output <= devConst.LASTOUTPUT) Then
        pAddr = &H0
        ' Outputs 0, 1 and 2 use bits 0, 2 and 4 of register 0.
        pBit = CByte(2S * output)
        If AutoRead Then pStat = readRegs(pAddr, pAddr)
        PD_DIV = getBits(pRegs(pAddr), pBit, pBit)
    Else
        PD_DIV = 0
    End If
End Get
Set(ByVal Value As Byte)
    If (output <= devConst.LASTOUTPUT) Then
        pAddr = &H0
        pBit = CByte(2S * output)
        pRegs(pAddr) = putBits(pRegs(pAddr), Value, pBit, pBit)
        If AutoWrite Then pStat = writeRegs(pAddr, pAddr)
    End If
End Set
End Property
Public Property PD_OUT(ByVal output As Byte) As Byte
Get
    If (output <= devConst.LASTOUTPUT) Then
        pAddr = &H0
        ' Outputs 0, 1 and 2 use bits 1, 3 and 5 of register 0.
        pBit = CByte(2S * output + 1S)
        If AutoRead Then pStat = readRegs(pAddr, pAddr)
        PD_OUT = getBits(pRegs(pAddr), pBit, pBit)
    Else
        PD_OUT = 0
    End If
End Get
Set(ByVal Value As Byte)
    If (output <= devConst.LASTOUTPUT) Then
        pAddr = &H0
        pBit = CByte(2S * output + 1S)
        pRegs(pAddr) = putBits(pRegs(pAddr), Value, pBit, pBit)
        If AutoWrite Then pStat = writeRegs(pAddr, pAddr)
    End If
End Set
End Property
Public ReadOnly Property REV() As Byte
Get
    If AutoRead Then pStat = readRegs(&H7, &H7)
    REV = getBits(pRegs(&H7), 7, 5)
End Get
End Property
Public Property SYNC_EN(ByVal output As Byte) As Byte
Get
    If (output <= devConst.LASTOUTPUT) Then
        pAddr = CByte(&H1 + (2S * output))
        If AutoRead Then pStat = readRegs(pAddr, pAddr)
        SYNC_EN = getBits(pRegs(pAddr), 7, 7)
    Else
        SYNC_EN = 0
    End If
End Get
Set(ByVal Value As Byte)
    If (output <= devConst.LASTOUTPUT) Then
        pAddr = CByte(&H1 + (2S * output))
        pRegs(pAddr) = putBits(pRegs(pAddr), Value, 7, 7)
        If AutoWrite Then pStat = writeRegs(pAddr, pAddr)
    End If
End Set
End Property

Public Property EnComm() As Boolean
Get
    Return DC590.EnComm
End Get
Set(ByVal Value As Boolean)
    DC590.EnComm = Value
End Set
End Property
#End Region

#Region "Helper Functions"
Private Function getBits(ByVal srcByte As Byte, ByVal msb As Object, ByVal lsb As Object) As Byte
' Byte shifts drop the bits pushed out. For example, getBits(&HB4, 5, 3): 10110100 << 2 =
' 11010000, and >> 5 gives 110 = 6.
srcByte = srcByte << (7 - msb)                  ' Align msb to the left of the byte
getBits = srcByte >> ((7 - msb) + lsb)          ' Align lsb to the right of the byte
End Function
Private Function putBits(ByVal destByte As Byte, ByVal srcBits As Byte, ByVal msb As Object, ByVal lsb As Object) As Byte
Dim mask As Byte
mask = &HFFS                                    ' 11111111
' For bit 6 alone, &HFF << 1 = &HFE, and Not gives &H01. Then << 6 gives &H40, and Not gives &HBF.
mask = Not (mask << (msb - lsb + 1))            ' Ones as wide as the data field
mask = Not (mask << lsb)                        ' Align the field to the lsb location, zeros in the field
destByte = destByte And mask                    ' Zero-out bits in location of data to be added

' Bits above the field width are dropped. For example, 70 (&H46) written into bits 5..0 gives &H46
' << 2 = &H18, then >> 2 = 6.
srcBits = srcBits << (7 - msb)                  ' Align msb of data src to the left of the byte
srcBits = srcBits >> (7 - msb)                  ' Align src bits to the msb location
srcBits = srcBits << lsb                        ' Align lsb to proper location
putBits = srcBits Or destByte                   ' Combine

End Function
#End Region 'Helper Functions
End Class
