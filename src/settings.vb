' Saves and restores eight device register values and the other settings. saveRegVals writes the
' registers as hex text: a header, one comma-separated line, then an address and value table.
' saveSettingsToFile copies the registers into a settingsClass and binary-serializes it.
' loadSettingsFromFile deserializes through settingsBinder, then copies the stored Regs back into
' the register object. initVarSettings fills the other fields from resource defaults. Each
' register transfer first clears AutoRead or AutoWrite on the register object.
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Runtime.Serialization.Formatters.Binary

Public Module settings
    Public Sub initConstSettings(ByRef settings As settings.settingsClass)
        With settings
        End With
    End Sub

    ''' <summary>
    ''' Sets the settings that a settings file can change to the defaults in the resources.
    ''' </summary>
    Public Sub initVarSettings(ByRef settings As settings.settingsClass, ByRef dC As devConst)
        With settings
            ' Val reads the leading number in the resource text and gives 0 if there is none; the
            ' CByte conversions below throw if a resource is not a number from 0 to 255.
            .FinMHz = Val(My.Resources.FinMHz)
            .F4SelLVDS = CByte(My.Resources.F4SelLVDS)
            .OutputDsgnSel = CByte(My.Resources.OutputSel)
            ' Indexes 0 to 2 are the only valid ones, because pOUTSEL holds three bytes.
            .OUTSEL(0) = CByte(My.Resources.OUT0SEL)
            .OUTSEL(1) = CByte(My.Resources.OUT1SEL)
            .OUTSEL(2) = CByte(My.Resources.OUT2SEL)
        End With
    End Sub


    Public Function saveRegVals(ByRef form As SaveFileDialog, ByRef Regs6954 As ELLALOR) As Boolean
        Dim file As System.IO.StreamWriter = Nothing
        Dim rv As Boolean = False
        ' A lone "#" line, reused to separate the header blocks.
        Dim vString As String = "#" + vbCrLf
        Dim vString2 As String = ""
        Dim I As Short

        Form6954.Regs6954.AutoRead = False

        ' An empty file name writes nothing and returns False.
        If form.FileName <> "" Then
            Try
                ' False overwrites any existing file instead of appending to it.
                file = My.Computer.FileSystem.OpenTextFileWriter(form.FileName, False)

                vString2 = "# All values in Hexadecimal" + vbCrLf
                vString2 = vString2 + vString + "# Register values from 0x00 to " + String.Format("0x{0:x2}:", devConst.ROLLREG) + vbCrLf + "#"
                file.WriteLine(vString2)

                With Regs6954
                    .AutoRead = False

                    ' The first value has no leading comma, so the line reads "0x.., 0x.., ..."
                    ' for registers 0 to 7; x2 pads to two lowercase hex digits, so 10 becomes
                    ' 0x0a.
                    vString2 = String.Format("0x{0:x2}", .regs(0))
                    For I = 1 To 7
                        vString2 = vString2 + String.Format(", 0x{0:x2}", .regs(CByte(I)))
                    Next
                    file.WriteLine(vString2)

                    vString2 = vbCrLf + vString + "# Addr " + vbTab + "Value" + vbCrLf + "#"
                    file.WriteLine(vString2)
                    For I = 0 To 7
                        vString2 = String.Format("0x{0:x2}", I) + " " + vbTab
                        vString2 = vString2 + String.Format("0x{0:x2}", .regs(CByte(I)))
                        file.WriteLine(vString2)
                    Next
                End With
            Catch err As ArgumentException
                MsgBox("Unable to write, " + err.Message + vbCrLf + "Exiting ...")

            Finally
                ' The writer is closed whether the writes succeeded or threw.
                If file Is Nothing = False Then
                    file.Close()
                End If
            End Try
            rv = True
        End If
        Return rv
    End Function

    ''' <summary>
    ''' Load a settings class from file using
    ''' information from register values.
    ''' </summary>
    Public Sub loadSettingsFromFile(ByRef form As OpenFileDialog, _
                                    ByRef settings As settings.settingsClass, _
                                    ByRef regs6954 As ELLALOR)

        Dim binFrmt As BinaryFormatter = New BinaryFormatter
        Dim rdFile As FileStream = Nothing
        Dim I As Short

        ' The binder lets the stream resolve only to settingsClass. Any other type name throws a
        ' SerializationException, which the Catch below reports.
        binFrmt.Binder = New settingsBinder()

        If form.FileName <> "" Then
            Try
                rdFile = form.OpenFile
                ' The ByRef settings now refers to the deserialized object, so the caller's
                ' variable is replaced.
                settings = binFrmt.Deserialize(rdFile)
                With settings
                    initConstSettings(settings)
                    ''''write settings into register
                    For I = 0 To 7
                        regs6954.AutoWrite = False
                        regs6954.regs(CByte(I)) = .regs(I)
                    Next
                End With
                ' Exit Sub inside Try still runs Finally, so the stream is closed.
                Exit Sub

            Catch err As Exception
                ' Every failure gives this one message, whether it is an open error or a rejected
                ' type.
                MsgBox("Unable to open file for reading...")
                Exit Sub
            Finally
                If rdFile Is Nothing = False Then
                    rdFile.Close()
                End If

            End Try
        End If
    End Sub

    Sub saveSettingsToFile(ByRef form As SaveFileDialog, _
                           ByRef settings As settings.settingsClass, _
                           ByRef regs6954 As ELLALOR)
        Dim binFrmt As BinaryFormatter = New BinaryFormatter
        Dim wrtFile As FileStream = Nothing
        Dim I As Integer

        ' The register snapshot goes into settings before the file name is checked, so
        ' settings.Regs changes even when nothing is saved.
        For I = 0 To 7
            regs6954.AutoRead = False
            settings.Regs(I) = regs6954.regs(CByte(I))
        Next


        If form.FileName <> "" Then
            Try
                wrtFile = form.OpenFile
                If wrtFile Is Nothing = False Then
                    binFrmt.Serialize(wrtFile, settings)
                End If
            Catch err As Exception
                MsgBox("Unable to open file for writing...")
            Finally
                If wrtFile Is Nothing = False Then
                    wrtFile.Close()
                End If
            End Try
        End If

    End Sub

    Private Class settingsBinder
        Inherits SerializationBinder

        ''' <summary>
        ''' Only the full type name is compared; the assembly name is ignored.
        ''' </summary>
        Public Overrides Function BindToType(ByVal assemblyName As String, ByVal typeName As String) As Type
            If typeName = GetType(settingsClass).FullName Then
                Return GetType(settingsClass)
            End If
            Throw New SerializationException("Unexpected type in settings file.")
        End Function
    End Class

    ''' <summary>
    ''' BinaryFormatter writes every field, private ones included. Renaming or retyping a field can
    ''' stop older files from loading.
    ''' </summary>
    <Serializable()> _
    Public Class settingsClass
        Private pFinMHz As Decimal


        Public F4SelLVDS As Byte
        Public OutputDsgnSel As Byte
        Private pOUTSEL(2) As Byte
        Public LVCMS As Byte
        ''' <summary>
        ''' Regs(7) holds eight bytes, indexes 0 to 7, matching the copy loops.
        ''' </summary>
        Public Regs(7) As Byte


        ''' <summary>
        ''' Because this is the default property, settings(1) means settings.OUTSEL(1).
        ''' </summary>
        Default Public Property OUTSEL(ByVal index As Byte) As Byte
            Get
                Return pOUTSEL(index)
            End Get
            Set(ByVal value As Byte)
                pOUTSEL(index) = value
            End Set
        End Property

        Public Property FinMHz() As Decimal
            Get
                Return pFinMHz
            End Get
            Set(ByVal value As Decimal)
                ' Assigning only on change gives the same result as a plain assignment.
                If value <> pFinMHz Then
                    pFinMHz = value
                End If
            End Set
        End Property

    End Class

End Module
