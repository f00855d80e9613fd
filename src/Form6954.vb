<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form6954
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents DC590MenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DC590MenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DC590MenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OUT0SELBox As System.Windows.Forms.ComboBox
    Friend WithEvents OUT2SELBox As System.Windows.Forms.ComboBox
    Friend WithEvents OUT1SELBox As System.Windows.Forms.ComboBox
    Friend WithEvents LVCS2Box As System.Windows.Forms.ComboBox
    Friend WithEvents LVCS2Label As System.Windows.Forms.Label
    Friend WithEvents LVCS1Box As System.Windows.Forms.ComboBox
    Friend WithEvents LVCS1Label As System.Windows.Forms.Label
    Friend WithEvents Wr00Button As System.Windows.Forms.Button
    Friend WithEvents PartBox As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripPart1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripPart2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripPart3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripPart4 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Despite the Box suffix, these three are Labels, not text boxes. They show text but take no
    ''' user input, which matches the Label element type of OUTxTypeBoxes.
    ''' </summary>
    Friend WithEvents OUT2TypeBox As System.Windows.Forms.Label
    Friend WithEvents OUT1TypeBox As System.Windows.Forms.Label
    Friend WithEvents OUT0TypeBox As System.Windows.Forms.Label
    ''' <summary>
    ''' PowerPacks shapes are not controls. They draw only while hosted by a ShapeContainer, so
    ''' removing or disposing this container hides all three OvalShapes.
    ''' </summary>
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents OUT2IdcShape As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OUT1IdcShape As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OUT0IdcShape As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OUT2IdcLabel As System.Windows.Forms.Label
    Friend WithEvents OUT1IdcLabel As System.Windows.Forms.Label
    Friend WithEvents OUT0IdcLabel As System.Windows.Forms.Label
    Friend WithEvents UpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ELLALORQSGMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveFileDialog3 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents ExportRegsMenuItem As System.Windows.Forms.ToolStripMenuItem

    'Global Objects

    'Arrays of objects (Like collections or organized controls)

    ''' <summary>
    ''' Long is 64-bit in VB, and the field starts at 0.
    ''' </summary>
    Public status As Long

    'Supporting variables
    Public hexView As Boolean
    ''' <summary>
    ''' Both view flags start as False when the form is constructed, until something sets them.
    ''' </summary>
    Public hiddenHexView As Boolean
    ''' <summary>
    ''' This flag starts as False. It is a plain field with no locking, so setting it and then
    ''' reading it is only ordered within a single thread.
    ''' </summary>
    Public SuspendEvents As Boolean

    ''' <summary>
    ''' This flag starts as False when the form is constructed.
    ''' </summary>
    Public badDLL As Boolean

End Class
