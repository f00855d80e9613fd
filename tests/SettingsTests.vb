Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary

''' <summary>
''' J7 settings files and J8 export of register values.
''' </summary>
<TestFixture()> Public Class SettingsTests
    ''' <summary>
    ''' One temp file path serves every test in this fixture, and the TearDown below deletes it
    ''' after each test.
    ''' </summary>
    Private path As String = IO.Path.GetTempFileName()

    <TearDown()> Public Sub removeFile()
        File.Delete(path)
    End Sub

    <Test()> Public Sub SavedSettingsLoadBackAndReachTheChip()
        Dim form As Form6954 = startForm()
        Dim I As Byte
        For I = 0 To 6
            ' I*9+1 gives 1, 10, 19 … 55, the row asserted after loading.
            form.Regs6954.regs(I) = CByte(I * 9 + 1)
        Next
        form.settings.FinMHz = 123
        form.settings.OUTSEL(1) = 1
        Global.ELLALOR.settings.saveSettingsToFile(New SaveFileDialog With {.FileName = path}, form.settings, form.Regs6954)

        ' Registers and settings are changed after saving, so the asserts can only pass if the
        ' values come back from the file.
        For I = 0 To 6
            form.Regs6954.regs(I) = 0
        Next
        form.settings.FinMHz = 5
        form.settings.OUTSEL(1) = 0
        ' The handler is called with the path directly, so no dialog opens.
        form.OpenFileDialog1_FileOk(Nothing, Nothing, path)
        Assert.That(form.settings.FinMHz, Iz.EqualTo(123))
        Assert.That(form.settings.OUTSEL(1), Iz.EqualTo(1))
        ' chipRegs reads through a fresh ELLALOR, so this checks the loaded values were written to
        ' the chip, not just stored in the form.
        Assert.That(chipRegs().Take(7), Iz.EqualTo({1, 10, 19, 28, 37, 46, 55}))
        form.Dispose()
    End Sub

    <Test()> Public Sub FileOfAnotherTypeRefused()
        ' A file holding a serialized List(Of Byte) is a valid binary stream but not a settings
        ' object.
        Using stream As FileStream = File.Create(path)
            Dim binFrmt As New BinaryFormatter
            binFrmt.Serialize(stream, New List(Of Byte) From {1, 2, 3})
        End Using
        Dim form As Form6954 = startForm()
        Dim before As Global.ELLALOR.settings.settingsClass = form.settings
        ' Cleared so the count reflects only boxes opened while loading.
        closedBoxes.Clear()
        form.OpenFileDialog1_FileOk(Nothing, Nothing, path)
        Assert.That(form.settings, Iz.SameAs(before))
        Assert.That(closedBoxes, Has.Count.EqualTo(1))
        form.Dispose()
    End Sub

    <Test()> Public Sub ExportHoldsHeaderAndBothTables()
        ' No form is started here, so the closer timer is started directly.
        closeBoxes()
        Dim regs As New ELLALOR
        Dim I As Byte
        For I = 0 To 7
            regs.regs(I) = CByte(I * 17)
        Next
        Assert.That(Global.ELLALOR.settings.saveRegVals(New SaveFileDialog With {.FileName = path}, regs))
        Dim expected As New List(Of String) From {"# All values in Hexadecimal", "#", "# Register values from 0x00 to 0x07:", "#",
            "0x00, 0x11, 0x22, 0x33, 0x44, 0x55, 0x66, 0x77", "", "#", "# Addr " & vbTab & "Value", "#"}
        For I = 0 To 7
            ' For example, I=3 gives "0x03 " & tab & "0x33".
            expected.Add(String.Format("0x{0:x2} " & vbTab & "0x{1:x2}", I, I * 17))
        Next
        Assert.That(File.ReadAllLines(path), Iz.EqualTo(expected))
    End Sub
End Class
