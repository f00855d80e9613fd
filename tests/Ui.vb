Imports System.Reflection

<Assembly: Apartment(Threading.ApartmentState.STA)>

''' <summary>
''' Helpers for driving Form6954 as the program builds it, and for reading the stand-in chip through
''' a fresh ELLALOR.
''' </summary>
Public Module Ui
    ''' <summary>
    ''' Captions and types of the modal boxes closed so far, newest last.
    ''' </summary>
    Public closedBoxes As New List(Of String)

    <ThreadStatic()> Private closer As Timer

    ''' <summary>
    ''' Closes every modal box (message boxes, dialogs) as soon as it opens, from a timer that the
    ''' box's own message loop runs.
    ''' </summary>
    Public Sub closeBoxes()
        If closer IsNot Nothing Then Exit Sub
        closer = New Timer With {.Interval = 100}
        AddHandler closer.Tick, Sub()
                                    For Each box As Form In Application.OpenForms.Cast(Of Form).ToList
                                        If box.Modal Then
                                            closedBoxes.Add(box.GetType.Name & ": " & box.Text)
                                            box.Close()
                                        End If
                                    Next
                                End Sub
        closer.Start()
    End Sub

    Public Function startForm() As Form6954
        closeBoxes()
        Dim form As New Form6954
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    Public Function ctl(ByVal form As Form, ByVal name As String) As Control
        Return form.Controls.Find(name, True)(0)
    End Function

    ''' <summary>
    ''' A menu or status strip item by name, searched through the drop-downs.
    ''' </summary>
    Public Function item(ByVal form As Form, ByVal name As String) As ToolStripItem
        Return findItem(form.MainMenuStrip.Items.Cast(Of ToolStripItem).Concat(CType(ctl(form, "StatusStrip1"), ToolStrip).Items.Cast(Of ToolStripItem)), name)
    End Function

    Private Function findItem(ByVal items As IEnumerable(Of ToolStripItem), ByVal name As String) As ToolStripItem
        For Each stripItem As ToolStripItem In items
            If stripItem.Name = name Then Return stripItem
            Dim dropDown = TryCast(stripItem, ToolStripDropDownItem)
            If dropDown IsNot Nothing Then
                Dim found As ToolStripItem = findItem(dropDown.DropDownItems.Cast(Of ToolStripItem), name)
                If found IsNot Nothing Then Return found
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Raises an event of a control as the user would, e.g. raise(box, "Leave").
    ''' </summary>
    Public Sub raise(ByVal control As Control, ByVal eventName As String)
        GetType(Control).GetMethod("On" & eventName, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

    Private Function chipOn(ByVal board As Short) As ELLALOR
        chipOn = New ELLALOR
        chipOn.find590()
        chipOn.addr590 = board
    End Function

    ''' <summary>
    ''' Registers 0-7 of the chip on a board, read through a new ELLALOR.
    ''' </summary>
    Public Function chipRegs(Optional ByVal board As Short = 0) As Byte()
        Dim chip As ELLALOR = chipOn(board)
        Assert.That(chip.readRegs(0, 7, False, False), Iz.EqualTo(0))
        chip.AutoRead = False
        Return Enumerable.Range(0, 8).Select(Function(reg) chip.regs(CByte(reg))).ToArray
    End Function

    Public Sub setChipReg(ByVal reg As Byte, ByVal value As Byte, Optional ByVal board As Short = 0)
        Dim chip As ELLALOR = chipOn(board)
        chip.regs(reg) = value
        Assert.That(chip.writeRegs(reg, reg, False, False), Iz.EqualTo(0))
    End Sub
End Module
