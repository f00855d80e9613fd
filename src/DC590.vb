Option Explicit On

Public Class DC590
#Region "Component Descriptions"
    '-----------------------------------------------------------------------------------------
    ' Control of the DC590B demo board is very specific in this GUI!
    '-----------------------------------------------------------------------------------------
#End Region
#Region "Member Variables"
    '------------------------------------------------------------------------------------------
    ' Member Variables
    '------------------------------------------------------------------------------------------
    Private pEnComm As Boolean
    Private p590Devices As Short
    ''' <summary>
    ''' This is the index into p590Info of the selected board, or -1 when none is selected.
    ''' </summary>
    Private p590Pointer As Short
    ''' <summary>
    ''' This is the serial number of the selected board, used to find it again after re-enumeration
    ''' changes positions.
    ''' </summary>
    Private p590SN As String

    ' various, temporary strings
    Private recString As String

#End Region
#Region "Constants and Private Types"
    '------------------------------------------------------------------------------------------
    ' Constants and Private Types
    '------------------------------------------------------------------------------------------

    ' There can be no more than 8 devices.
    Private Const MAXFTDIDEVICES As Integer = 8

    ' collection of all of the 500 series demo devices
    Private p590Info(MAXFTDIDEVICES - 1) As infoFTDI

    ' infoFTDI holds all important FTDI identifiers about a particular piece of FTDI hardware.
    '   Other essentials should be obtained by FTDI.INI. The generic DEFAULT0.ini will do
    '   just fine.
    ' 
    Private Structure infoFTDI
        ' these three items are unique to a particular piece of hardware. 
        '   (After altering, MTP memory can alter SN, for instance.)
        Public found590 As Boolean
        ''' <summary>
        ''' This is the driver list index at enumeration time, not an index into p590Info.
        ''' </summary>
        Public deviceNum As Integer
        ''' <summary>
        ''' Filled by openSN during get590info. Later access reopens the board by SN instead of
        ''' using this value.
        ''' </summary>
        Public ftHandle As Integer
        ' "SN" of 500-series dev board for this work.
        '   will be needed as an open/write/close parameter rather than finding and attaching
        '   a static ftHandle memeber variable.
        Public SN As String
        Public EE As String
    End Structure

    ' FT_OpenEx / FT_ListDevices flags
    Private Const FT_OPEN_BY_SERIAL_NUMBER As Integer = 1
    Private Const FT_OPEN_BY_DESCRIPTION As Integer = 2
    Private Const FT_OPEN_BY_LOCATION As Integer = 4
    ''' <summary>
    ''' &amp;H80000000 does not fit a positive Integer and becomes its negative value; the bit
    ''' pattern is what the driver reads.
    ''' </summary>
    Private Const FT_LIST_NUMBER_ONLY As Integer = &H80000000
    Private Const FT_LIST_BY_INDEX As Integer = &H40000000
    Private Const FT_LIST_ALL As Integer = &H20000000

    ' Return codes
    Public Const FT_OK As Integer = 0
    Private Const FT_INVALID_HANDLE As Integer = 1
    Private Const FT_DEVICE_NOT_FOUND As Integer = 2
    Private Const FT_DEVICE_NOT_OPENED As Integer = 3
    Private Const FT_IO_ERROR As Integer = 4
    Private Const FT_INSUFFICIENT_RESOURCES As Integer = 5
    Private Const FT_INVALID_PARAMETER As Integer = 6
    Private Const FT_INVALID_BAUD_RATE As Integer = 7
    Private Const FT_DEVICE_NOT_OPENED_FOR_ERASE As Integer = 8
    Private Const FT_DEVICE_NOT_OPENED_FOR_WRITE As Integer = 9
    Private Const FT_FAILED_TO_WRITE_DEVICE As Integer = 10
    Private Const FT_EEPROM_READ_FAILED As Integer = 11
    Private Const FT_EEPROM_WRITE_FAILED As Integer = 12
    Private Const FT_EEPROM_ERASE_FAILED As Integer = 13
    Private Const FT_EEPROM_NOT_PRESENT As Integer = 14
    Private Const FT_EEPROM_NOT_PROGRAMMED As Integer = 15
    Private Const FT_INVALID_ARGS As Integer = 16
    Private Const FT_OTHER_ERROR As Integer = 17

    ' Buffer sizes
    Private Const FT_In_Buffer_Size As Integer = &H100000
    Private Const FT_In_Buffer_Index As Integer = &HFFFFF
    Private Const FT_Out_Buffer_Size As Integer = &H10000
    Private Const FT_Out_Buffer_Index As Integer = &HFFFF

    ' Baud rates
    Private Const FT_BAUD_300 As Integer = 300
    Private Const FT_BAUD_600 As Integer = 600
    Private Const FT_BAUD_1200 As Integer = 1200
    Private Const FT_BAUD_2400 As Integer = 2400
    Private Const FT_BAUD_4800 As Integer = 4800
    Private Const FT_BAUD_9600 As Integer = 9600
    Private Const FT_BAUD_14400 As Integer = 14400
    Private Const FT_BAUD_19200 As Integer = 19200
    Private Const FT_BAUD_38400 As Integer = 38400
    Private Const FT_BAUD_57600 As Integer = 57600
    Private Const FT_BAUD_115200 As Integer = 115200
    Private Const FT_BAUD_230400 As Integer = 230400
    Private Const FT_BAUD_460800 As Integer = 460800
    Private Const FT_BAUD_921600 As Integer = 921600

    ' Word lengths
    Private Const FT_DATA_BITS_7 As Integer = 7
    Private Const FT_DATA_BITS_8 As Integer = 8

    ' Stop bits
    Private Const FT_STOP_BITS_1 As Integer = 0
    ''' <summary>
    ''' These are driver codes, not bit counts: 1 stop bit is 0 and 2 stop bits is 2.
    ''' </summary>
    Private Const FT_STOP_BITS_2 As Integer = 2

    ' Parity
    Private Const FT_PARITY_NONE As Integer = 0
    Private Const FT_PARITY_ODD As Integer = 1
    Private Const FT_PARITY_EVEN As Integer = 2
    Private Const FT_PARITY_MARK As Integer = 3
    Private Const FT_PARITY_SPACE As Integer = 4

    ' Flow control
    Private Const FT_FLOW_NONE As Integer = &H0
    Private Const FT_FLOW_RTS_CTS As Integer = &H100
    Private Const FT_FLOW_DTR_DSR As Integer = &H200
    Private Const FT_FLOW_XON_XOFF As Integer = &H400

    ' Modem status
    Private Const FT_MODEM_STATUS_CTS As Integer = &H10
    Private Const FT_MODEM_STATUS_DSR As Integer = &H20
    Private Const FT_MODEM_STATUS_RI As Integer = &H40
    Private Const FT_MODEM_STATUS_DCD As Integer = &H80

    ' Purge rx and tx buffers
    Private Const FT_PURGE_RX As Integer = 1
    Private Const FT_PURGE_TX As Integer = 2

    ' DLL CALLS

    ' Added Private to the declarations, since VS2010 gives a warning otherwise
    Private Declare Function FT_CreateDeviceInfoList Lib "ftd2xx.dll" (ByRef lpdwNumDevs As Integer) As Integer
    Declare Function FT_OpenByIndex Lib "ftd2xx.dll" Alias "FT_Open" (ByVal intDeviceNumber As Integer, ByRef lngHandle As Integer) As Integer
    ''' <summary>
    ''' Both aliases call FT_OpenEx. The flag argument, not the declaration name, decides whether
    ''' the string is read as a serial number or a description.
    ''' </summary>
    Declare Function FT_OpenBySerialNumber Lib "ftd2xx.dll" Alias "FT_OpenEx" (ByVal SerialNumber As String, ByVal lngFlags As Integer, ByRef lngHandle As Integer) As Integer
    Declare Function FT_OpenByDescription Lib "ftd2xx.dll" Alias "FT_OpenEx" (ByVal Description As String, ByVal lngFlags As Integer, ByRef lngHandle As Integer) As Integer
    Private Declare Function FT_OpenEx Lib "ftd2xx.dll" (ByVal pvArg1 As String, ByVal dwFlags As Integer, ByRef ftHandle As Integer) As Integer
    Private Declare Function FT_Close Lib "ftd2xx.dll" (ByVal ftHandle As Integer) As Integer
    Private Declare Function FT_ListDevicesNum Lib "ftd2xx.dll" Alias "FT_ListDevices" (ByRef pvArg1 As Integer, ByVal pvArg2 As VariantType, ByVal dwFlags As Integer) As Integer
    ''' <summary>
    ''' The ByVal String is passed as a buffer that the driver writes into, so callers must presize
    ''' it.
    ''' </summary>
    Private Declare Function FT_ListDevicesDescription Lib "ftd2xx.dll" Alias "FT_ListDevices" (ByVal pvArg1 As Integer, ByVal pvArg2 As String, ByVal dwFlags As Integer) As Integer
    Private Declare Function FT_Rescan Lib "ftd2xx.dll" () As Integer
    Private Declare Function FT_Reload Lib "ftd2xx.dll" (ByVal wVID As Integer, ByVal wPID As Integer) As Integer
    Declare Function FT_Write Lib "ftd2xx.dll" (ByVal ftHandle As Integer, ByVal lpBuffer As String, ByVal dwBytesToWrite As Integer, ByRef lpdwBytesWritten As Integer) As Integer
    ''' <summary>
    ''' lpBuffer must already hold at least dwBytesToRead characters, since the driver writes into
    ''' it.
    ''' </summary>
    Private Declare Function FT_Read Lib "ftd2xx.dll" (ByVal ftHandle As Integer, ByVal lpBuffer As String, ByVal dwBytesToRead As Integer, ByRef lpdwBytesReturned As Integer) As Integer
    Private Declare Function FT_SetBaudRate Lib "ftd2xx.dll" (ByVal lngHandle As Integer, ByVal lngBaudRate As Integer) As Integer
    Private Declare Function FT_SetDivisor Lib "ftd2xx.dll" (ByVal lngHandle As Integer, ByVal intDivisor As Integer) As Integer
    Private Declare Function FT_SetDataCharacteristics Lib "ftd2xx.dll" (ByVal lngHandle As Integer, ByVal byWordLength As Byte, ByVal byStopBits As Byte, ByVal byParity As Byte) As Integer
    Private Declare Function FT_SetFlowControl Lib "ftd2xx.dll" (ByVal lngHandle As Integer, ByVal intFlowControl As Integer, ByVal byXonChar As Byte, ByVal byXoffChar As Byte) As Integer
    Private Declare Function FT_ResetDevice Lib "ftd2xx.dll" (ByVal lngHandle As Integer) As Integer
    Private Declare Function FT_SetDtr Lib "ftd2xx.dll" (ByVal lngHandle As Integer) As Integer
    Private Declare Function FT_ClrDtr Lib "ftd2xx.dll" (ByVal lngHandle As Integer) As Integer
    Private Declare Function FT_SetRts Lib "ftd2xx.dll" (ByVal lngHandle As Integer) As Integer
    Private Declare Function FT_ClrRts Lib "ftd2xx.dll" (ByVal lngHandle As Integer) As Integer
    Private Declare Function FT_GetModemStatus Lib "ftd2xx.dll" (ByVal lngHandle As Integer, ByRef lngModemStatus As Integer) As Integer
    Private Declare Function FT_SetChars Lib "ftd2xx.dll" (ByVal lngHandle As Integer, ByVal byEventChar As Byte, ByVal byEventCharEnabled As Byte, ByVal byErrorChar As Byte, ByVal byErrorCharEnabled As Byte) As Integer
    Private Declare Function FT_Purge Lib "ftd2xx.dll" (ByVal lngHandle As Integer, ByVal lngMask As Integer) As Integer
    Private Declare Function FT_SetTimeouts Lib "ftd2xx.dll" (ByVal lngHandle As Integer, ByVal lngReadTimeout As Integer, ByVal lngWriteTimeout As Integer) As Integer
    Private Declare Function FT_GetQueueStatus Lib "ftd2xx.dll" (ByVal lngHandle As Integer, ByRef lngRxBytes As Integer) As Integer
    Private Declare Function FT_GetLatencyTimer Lib "ftd2xx.dll" (ByVal lngHandle As Integer, ByRef ucTimer As Byte) As Integer
    Private Declare Function FT_SetLatencyTimer Lib "ftd2xx.dll" (ByVal lngHandle As Integer, ByVal ucTimer As Byte) As Integer
    Private Declare Function FT_GetBitMode Lib "ftd2xx.dll" (ByVal lngHandle As Integer, ByRef ucMode As Byte) As Integer
    Private Declare Function FT_SetBitMode Lib "ftd2xx.dll" (ByVal lngHandle As Integer, ByVal ucMask As Byte, ByVal ucEnable As Byte) As Integer
    Private Declare Function FT_SetUSBParameters Lib "ftd2xx.dll" (ByVal lngHandle As Integer, ByVal lngInTransferSize As Integer, ByVal lngOutTransferSize As Integer) As Integer
    Private Declare Function FT_SetBreakOn Lib "ftd2xx.dll" (ByVal lngHandle As Integer) As Integer
    Private Declare Function FT_SetBreakOff Lib "ftd2xx.dll" (ByVal lngHandle As Integer) As Integer
    Private Declare Function FT_GetStatus Lib "ftd2xx.dll" (ByVal lngHandle As Integer, ByRef lngamountInRxQueue As Integer, ByRef lngAmountInTxQueue As Integer, ByRef lngEventStatus As Integer) As Integer
    Private Declare Function FT_SetEventNotification Lib "ftd2xx.dll" (ByVal lngHandle As Integer, ByVal lngEventMask As Integer, ByVal lngEvent As Integer) As Integer
    ' Need FT_Program to alter FTDI serial number. Use caution with this function.
    ' special, specific EEPROM programming and reading calls. This feature should NOT be used on clients machines. A specific FT_Prog program exists for production. Should be locked down by FTDI.
    Private Declare Function FT_EraseEE Lib "ftd2xx.dll" (ByVal lngHandle As Integer) As Integer
    Private Declare Function FT_EE_ReadEx Lib "ftd2xx.dll" (ByVal lngHandle As Integer, ByRef lpData As FT_PROGRAM_DATA, ByVal pucManufacturer As String, ByVal pucManufacturerID As String, ByVal pucDescription As String, ByVal pucSerialNumber As String) As Integer
    Private Declare Function FT_EE_ProgramEx Lib "ftd2xx.dll" (ByVal lngHandle As Integer, ByRef lpData As FT_PROGRAM_DATA, ByVal pucManufacturer As String, ByVal pucManufacturerID As String, ByVal pucDescription As String, ByVal pucSerialNumber As String) As Integer
    Private Declare Function FT_EE_UASize Lib "ftd2xx.dll" (ByVal lngHandle As Integer, ByRef lpdwSize As Integer) As Integer
    Private Declare Function FT_EE_UARead Lib "ftd2xx.dll" (ByVal lngHandle As Integer, ByRef pucData As Byte, ByVal dwDataLen As Integer, ByRef lpdwBytesRead As Integer) As Integer
    Private Declare Function FT_EE_UAWrite Lib "ftd2xx.dll" (ByVal lngHandle As Integer, ByRef pucData As Byte, ByVal dwDataLen As Integer) As Integer

    Private Const FT_RESET_BITMODE As Integer = &H0
    Private Const FT_ASYNCHRONOUS_BIT_BANG As Integer = &H1
    Private Const FT_MPSSE As Integer = &H2
    Private Const FT_SYNCHRONOUS_BIT_BANG As Integer = &H4
    Private Const FT_MCU_HOST As Integer = &H8
    Private Const FT_OPTO_ISOLATE As Integer = &H10
    Private Const FT_EVENT_RXCHAR As Integer = 1
    Private Const FT_EVENT_MODEM_STATUS As Integer = 2
    ' WAIT ERROR CODES
    Private Const WAIT_ABANDONED As Integer = &H80
    Private Const WAIT_OBJECT_0 As Integer = &H0
    Private Const WAIT_TIMEOUT As Integer = &H102
    Private Const INFINITE As Integer = -1

#End Region

    '------------------------------------------------------------------------------------------
    ' Begin FT_Program-related code. Use with caution, only on your own hardware.
    '------------------------------------------------------------------------------------------
#Region "EEPROM Programming Constants and structures and Funcs"

    ' see remarks above
    Private Structure FT_PROGRAM_DATA
        ''' <summary>
        ''' This structure is passed ByRef to FT_EE_ReadEx and FT_EE_ProgramEx, so field order and
        ''' sizes must match the driver's layout. Reordering or retyping a field shifts every field
        ''' after it.
        ''' </summary>
        Dim Signature1 As Integer
        Dim Signature2 As Integer
        Dim Version As Integer
        Dim VendorID As Short
        Dim ProductID As Short
        Dim Manufacturer As Integer
        Dim ManufacturerID As Integer
        Dim Description As Integer
        Dim SerialNumber As Integer
        Dim MaxPower As Short
        Dim PnP As Short
        Dim SelfPowered As Short
        Dim RemoteWakeup As Short
        Dim Rev4 As Byte
        Dim IsoIn As Byte
        Dim IsoOut As Byte
        Dim PullDownEnable As Byte
        Dim SerNumEnable As Byte
        Dim USBVersionEnable As Byte
        Dim USBVersion As Short
        Dim Rev5 As Byte
        Dim IsoInA As Byte
        Dim IsoInB As Byte
        Dim IsoOutA As Byte
        Dim IsoOutB As Byte
        Dim PullDownEnable5 As Byte
        Dim SerNumEnable5 As Byte
        Dim USBVersionEnable5 As Byte
        Dim USBVersion5 As Short
        Dim AIsHighCurrent As Byte
        Dim BIsHighCurrent As Byte
        Dim IFAIsFifo As Byte
        Dim IFAIsFifoTar As Byte
        Dim IFAIsFastSer As Byte
        Dim AIsVCP As Byte
        Dim IFBIsFifo As Byte
        Dim IFBIsFifoTar As Byte
        Dim IFBIsFastSer As Byte
        Dim BIsVCP As Byte
    End Structure


#End Region
#Region "Public Methods"
    '------------------------------------------------------------------------------------------
    ' Constructor
    '------------------------------------------------------------------------------------------
    Public Sub New()
        ' default communication to enabled
        pEnComm = True
        ' The pointer starts at 0 even though no devices are listed yet; find590 sets the real
        ' value.
        p590Pointer = 0
        p590Devices = 0
        p590SN = ""
        Dim boardIndex As Integer = 0
        For boardIndex = 0 To MAXFTDIDEVICES - 1
            p590Info(boardIndex) = New infoFTDI
        Next
    End Sub

    '------------------------------------------------------------------------------------------
    ' Check DLL Exists
    '------------------------------------------------------------------------------------------
    Function detectDLL() As Boolean
        ' not OpenScript code--no data or data conversion issues. 
        Dim dllExists As Boolean = True
        Try
            ' The return code is ignored. Only whether the call throws, as when ftd2xx.dll cannot
            ' be loaded, decides the result.
            FT_ListDevicesNum(0, VariantType.Null, FT_LIST_NUMBER_ONLY)
        Catch ex As Exception
            dllExists = False
        End Try
        detectDLL = dllExists
    End Function

    '------------------------------------------------------------------------------------------
    ' Reset / ReOpen COM and Read xIDN
    '------------------------------------------------------------------------------------------
    Private Function reset590(ByVal ftHandlei As Integer) As Integer
        Dim ftres As Integer
        ftres = FT_ResetDevice(ftHandlei)
        ' The thread pauses 300 ms after the reset.
        System.Threading.Thread.Sleep(300)
        reset590 = ftres
    End Function

    '------------------------------------------------------------------------------------------
    ' OpenSN590 initializes COM port and returns a working 590 handle
    '------------------------------------------------------------------------------------------
    Private Function openSN(ByRef SN As String, ByRef ftHandle As Integer, Optional ByVal timeout As Integer = 50) As Integer
        ' The port is set to 115200 baud, 8 data bits, 1 stop bit, no parity and no flow control,
        ' with read and write timeouts of timeout ms. Each setting call overwrites ftres, so only
        ' an FT_OpenEx failure or the flow-control result reaches the caller.
        Dim ftres As Integer
        ftres = FT_OpenEx(SN, FT_OPEN_BY_SERIAL_NUMBER, ftHandle)
        If ftres = FT_OK Then
            ' Purging first drops bytes left in the driver queues from earlier sessions.
            ftres = FT_Purge(ftHandle, FT_PURGE_RX Or FT_PURGE_TX)
            ftres = FT_SetTimeouts(ftHandle, timeout, timeout)
            ftres = FT_SetBaudRate(ftHandle, FT_BAUD_115200)
            ftres = FT_SetDataCharacteristics(ftHandle, FT_DATA_BITS_8, FT_STOP_BITS_1, FT_PARITY_NONE)
            ftres = FT_SetFlowControl(ftHandle, FT_FLOW_NONE, 0, 0)
        End If
        openSN = ftres
    End Function

    '------------------------------------------------------------------------------------------
    ' Write and Read 590
    '------------------------------------------------------------------------------------------
    Public Function write590(ByVal ftHandlei As Integer, ByRef sendString As String) As Integer
        Dim ftres As Integer
        Dim LS1 As Integer
        Dim bytesWritten As Integer
        'Send the string to the 590  
        LS1 = sendString.Length
        ftres = FT_Write(ftHandlei, sendString, LS1, bytesWritten)
        If LS1 <> bytesWritten Or ftres <> FT_OK Then
            write590 = -1
            Exit Function
        End If
        write590 = 0
    End Function

    ''' <summary>
    ''' recBytes is both input and output: on entry it is the byte count to wait for, and on return
    ''' it is the count actually read. An empty sendString skips the write and leaves ftres at 0, so
    ''' the call only reads. The result is -1 when the write fails or is short, otherwise the
    ''' FT_Read or FT_GetQueueStatus result.
    ''' </summary>
    Public Function read590(ByVal ftHandlei As Integer, ByRef sendString As String, ByRef recString As String, ByRef recBytes As Integer, Optional ByVal sleepTime As Integer = 1) As Integer
        Dim ftres As Integer, LS1 As Integer, bytesWritten As Integer
        Dim i As Integer
        LS1 = sendString.Length
        If LS1 > 0 Then
            ftres = FT_Write(ftHandlei, sendString, LS1, bytesWritten)
        Else
            bytesWritten = 0
        End If
        'Send the string to the 590
        If ftres = FT_OK And bytesWritten = LS1 Then
            'Check the read string until it's at least the size of recbytes (maybeneeded)
            For i = 1 To 25
                System.Threading.Thread.Sleep(sleepTime)    ' wait a couple ms
                ' bytesWritten is reused here to hold the number of bytes waiting in the receive
                ' queue.
                ftres = FT_GetQueueStatus(ftHandlei, bytesWritten)
                If ftres <> FT_OK Then
                    bytesWritten = 0
                    Exit For
                End If
                If bytesWritten >= recBytes Then
                    LS1 = bytesWritten
                    Exit For
                End If
            Next i
            If bytesWritten > 0 Then
                LS1 = bytesWritten
                System.Threading.Thread.Sleep(sleepTime)    ' wait a couple ms
                ' FT_Read fills the passed string in place, so the buffer is presized with spaces,
                ' one longer than the byte count requested.
                recString = Space(LS1 + 1)
                ftres = FT_Read(ftHandlei, recString, LS1, bytesWritten)
                recBytes = bytesWritten
            Else
                recString = ""
                recBytes = 0
            End If
            read590 = ftres
            Exit Function
        End If
        read590 = -1
    End Function

    '------------------------------------------------------------------------------------------
    ' Get 590 info
    '------------------------------------------------------------------------------------------
    Private Sub get590info(ByRef deviceInfo As infoFTDI)
        Dim ftres As Integer
        Dim recBytes As Integer
        Dim recString As String
        Dim sendString As String
        ' Split replaces this array with a new one, so the declared size only matters if no split
        ' runs.
        Dim IDNparams(16) As String
        deviceInfo.SN = ""
        deviceInfo.EE = ""
        deviceInfo.found590 = False
        ' This presizes a 32-character buffer of null characters. The driver writes into the
        ' passed buffer, so the buffer must exist and be long enough before the call.
        recString = StrDup(32, vbNullChar)
        ' FT_LIST_BY_INDEX combined with FT_OPEN_BY_DESCRIPTION asks for the description string of
        ' the device at deviceNum, which is the driver's list index.
        ftres = FT_ListDevicesDescription(deviceInfo.deviceNum, recString, FT_LIST_BY_INDEX Or FT_OPEN_BY_DESCRIPTION)
        ' Only devices whose description equals one of these two texts, ignoring case, are opened
        ' and queried. Every other device is left with an empty SN and found590 False.
        If StrComp(recString, "USB <-> Serial", CompareMethod.Text) = 0 Or StrComp(recString, "USB SERIAL CONTROLLER", CompareMethod.Text) = 0 Then
            ' This is the same 32-character presized buffer, here filled with the serial number of
            ' the device at this index.
            deviceInfo.SN = StrDup(32, vbNullChar)
            ftres = FT_ListDevicesDescription(deviceInfo.deviceNum, deviceInfo.SN, FT_LIST_BY_INDEX Or FT_OPEN_BY_SERIAL_NUMBER)
            If ftres = FT_OK Then
                ' The structure is reused from board to board: a board that does not open leaves no
                ' earlier board's handle behind, and is neither queried nor closed.
                deviceInfo.ftHandle = 0
                ftres = openSN(deviceInfo.SN, deviceInfo.ftHandle)
                'Request ID string (?DC590), and read it.
                sendString = "i" & Chr(13)
                ' The literal 50 is passed where recBytes is ByRef, so the count read back is
                ' discarded and only recString is used.
                If ftres = FT_OK Then ftres = read590(deviceInfo.ftHandle, sendString, recString, 50, 1)
                'Check recString contains "DC590" returns handle of device.
                If ftres = FT_OK And recString <> "" Then
                    'Read 590 id parameters.
                    IDNparams = Split(recString, ",", 16, CompareMethod.Binary)
                    If IDNparams.Length < 6 Then
                        deviceInfo.found590 = False
                    ElseIf IDNparams(5) = "DC590" Then
                        deviceInfo.found590 = True
                        sendString = "I" & Chr(13)
                        recBytes = 50
                        ftres = read590(deviceInfo.ftHandle, sendString, recString, recBytes, 2)
                        If ftres = FT_OK And recString <> "" Then
                            ' When the reply starts with ÿ, EE is recorded as "<unknown>" and the
                            ' rest of the reply is drained.
                            If Left(recString, 1) = "ÿ" Then
                                deviceInfo.EE = "<unknown>"
                                sendString = ""
                                ' This waits for the remainder so the two reads together reach 510
                                ' bytes. For example, with 50 bytes already read it waits for 460
                                ' more.
                                If recBytes < 510 Then
                                    ftres = read590(deviceInfo.ftHandle, sendString, recString, 510 - recBytes, 5)
                                End If
                            Else
                                IDNparams = Split(recString, ",", 16, CompareMethod.Binary)
                                ' EE is the text before the first comma of the "I" reply.
                                deviceInfo.EE = IDNparams(0)
                            End If
                            ' Anything still queued in either direction is discarded, so the probe
                            ' leaves no bytes behind for the next open.
                            ftres = FT_Purge(deviceInfo.ftHandle, FT_PURGE_RX Or FT_PURGE_TX)
                            System.Threading.Thread.Sleep(1)
                        ElseIf ftres = FT_OK And recString = "" Then
                            deviceInfo.EE = "<unknown>"
                        End If
                    Else
                        deviceInfo.found590 = False
                    End If
                Else
                    deviceInfo.found590 = False
                End If
                ' The probe's handle is closed here; later use reopens the board by serial number
                ' through openSN.
                If deviceInfo.ftHandle <> 0 Then FT_Close(deviceInfo.ftHandle)
            End If
        Else
            deviceInfo.SN = ""
        End If

    End Sub

    '------------------------------------------------------------------------------------------
    ' Find all 590 attached
    '------------------------------------------------------------------------------------------
    Public Function find590() As Boolean
        Dim ftres As Integer, boardIndex As Integer
        Dim numFound As Short
        Dim boardInfo As infoFTDI
        boardInfo = New infoFTDI
        find590 = False
        p590Devices = 0
        'Set up device data structure
        ftres = FT_ListDevicesNum(numFound, VariantType.Null, FT_LIST_NUMBER_ONLY)
        ' When no devices are found, or the count fails, p590Pointer becomes -1, and p590Info
        ' keeps whatever earlier scans stored.
        If ftres <> FT_OK Or numFound = 0 Then
            p590Pointer = -1
            find590 = False
        Else
            'Prevent total numfound from exceeding maximum
            If numFound > MAXFTDIDEVICES Then
                ' The count is capped at 8 so that p590Info, which has 8 slots, cannot overflow.
                numFound = MAXFTDIDEVICES
            End If
            For boardIndex = 0 To numFound - 1
                boardInfo.deviceNum = boardIndex
                get590info(boardInfo)
                If boardInfo.found590 = True Then
                    ' p590Info holds only the boards that answered as DC590, packed from index 0,
                    ' so its indices differ from the driver's list indices.
                    p590Info(p590Devices) = boardInfo
                    p590Devices = p590Devices + 1S
                End If
            Next boardIndex
            If p590Devices > 0 Then
                'This is true if one or more 590s is found.
                find590 = True
                ' keep track of the address that was previously being used. This is the current 590 SN stored in memory and used by the CLUSTER
                '   if the address has changed now (ie it existed previously, then reappeared, new address, try to find if with p590 SN
                If p590SN = "" Then
                    'set default address to the first device
                    addr590 = 0S
                    ' otherwise, look for the last SN used.
                Else
                    ' This looks for the remembered SN in the new list; if the SN is gone, the
                    ' pointer becomes -1.
                    set590pointer()
                End If
                ' A -1 from the lookup falls back to the first device.
                If p590Pointer > p590Devices Or p590Pointer < 0 Then
                    addr590 = 0S
                End If
            End If
        End If
    End Function


    Public Function open590(Optional ByVal showDialog As Boolean = True) As Integer

        ' Open DC590 communications

        Dim ftHandle As Integer, ftres As Integer, bytesWritten As Integer

        ' With communication disabled, nothing is opened and 0 is returned.
        If pEnComm = False Then Exit Function

        'initializes the 590 array 
        If p590Devices = 0 Then find590()

        ' tries to set the 590 back to the previously-used Serial Number (addr590)
        If p590Devices = 0 Then
            If showDialog = True AndAlso MsgBox("Can't find DC590." & StrDup(2, vbCrLf) & "Disable Communication?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                ' default to disabled if yes
                pEnComm = False
            End If
            ' The return codes are -1 when no board is found or the init write fails, and -2 when
            ' the board cannot be opened.
            Return -1
        End If

        ' This method uses the best COM comm with timeout control etc.
        ftres = openSN(p590Info(p590Pointer).SN, ftHandle, 50)

        If ftres <> FT_OK Then
            If ftHandle <> 0 Then
                ftres = close590(ftHandle)
            End If
            ' try to reopen
            find590() ' check if 590 has changed .SN, if so, change .addr590
            If p590Devices <> 0 Then
                ftres = openSN(p590Info(p590Pointer).SN, ftHandle)
            End If

            If ftres <> FT_OK Then
                If showDialog = True AndAlso MsgBox("Can't open DC590." & StrDup(2, vbCrLf) & "Disable Communication?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    pEnComm = False
                End If
                If ftHandle <> 0 Then ftres = FT_Close(ftHandle)
                Return -2
            End If
        End If

        ' Success is judged only by all 4 bytes being written; the FT_Write return code is not
        ' checked.
        ftres = FT_Write(ftHandle, "MSX" & Chr(13), 4, bytesWritten)

        If bytesWritten <> 4 Then
            ' error
            ftres = FT_Close(ftHandle)
            If showDialog = True Then
                MsgBox("COM Error initializing 590.")
            End If
            Return -1
        End If

        ' success! The caller owns this handle and must release it with close590.
        Return ftHandle

    End Function

    '------------------------------------------------------------------------------------------
    ' Close 590
    '------------------------------------------------------------------------------------------
    Public Function close590(ByVal ftHandle As Integer) As Integer
        ' The result is 1 when FT_Close reports an error and 0 otherwise.
        If FT_Close(ftHandle) <> 0 Then
            close590 = 1
        End If
    End Function


#End Region
#Region "Properties"

    '------------------------------------------------------------------------------------------
    ' Properties
    '------------------------------------------------------------------------------------------

    Default Public ReadOnly Property EE590(ByVal address As Short) As String
        Get
            ' There is no bounds check: an address outside 0 to 7 throws, and slots at or above
            ' count590 may hold data from an earlier scan.
            Return p590Info(address).EE
        End Get
    End Property

    ' why are these neccessary? both have been added since the best way to access the SN and device numbers is the same way as with FTDI 232 tools (ftHandle, deviceNum)
    Public ReadOnly Property SN590(ByVal address As Short) As String
        Get
            Return p590Info(address).SN
        End Get
    End Property

    ''' <summary>
    ''' Reading this property is not passive: it re-runs the SN lookup and can set p590Pointer to
    ''' -1.
    ''' </summary>
    Public Property addr590() As Short
        ' 590 variables
        Get
            ' find all 590 and set up the array of 590
            ' The addr590 property is the same as the current serial numbers
            ' When addr590 is changed, it is essential that, instead of keeping the same POINTER value (the previous th 590 in the array)
            '   that we look for specific Serial Number. this is 99% of cases unless the 590 is misread by CLUSTER (which then uses an address)
            ' find the index using SN 
            Return set590pointer()
        End Get
        Set(ByVal Value As Short)
            ' Out-of-range values are ignored and leave the current selection unchanged.
            If Value < p590Devices And Value >= 0 Then
                p590Pointer = Value
                p590SN = p590Info(Value).SN
            End If
        End Set
    End Property

    Private Function set590pointer() As Short
        Dim deviceIndex As Short
        ' -1 is returned when no entry matches p590SN, including when no devices are listed.
        Dim deviceNum As Short = -1
        ' address is not found yet
        For deviceIndex = 0S To p590Devices - 1S
            ' returns when the .SN (SERIAL NUMBER) is first found to be the same as the Stored p590 SN.
            If p590Info(deviceIndex).SN = p590SN Then
                deviceNum = deviceIndex
                Exit For
            End If
        Next
        p590Pointer = deviceNum
        Return p590Pointer
    End Function

    Public ReadOnly Property count590() As Short
        Get
            Return p590Devices
        End Get
    End Property

    Public Property EnComm() As Boolean
        Get
            Return pEnComm
        End Get
        Set(ByVal value As Boolean)
            pEnComm = value
        End Set
    End Property

#End Region

End Class
