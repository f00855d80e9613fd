<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form6954
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every field from here down to DC590MenuItem0 is declared Friend WithEvents. Any code in the
    ''' same assembly can reach these controls. Assigning a new object to one of them moves its
    ''' Handles-clause event handlers from the old instance to the new one. DC590MenuItem1 to
    ''' DC590MenuItem3 form one numbered set with DC590MenuItem0, which is declared last.
    ''' </summary>
    Friend WithEvents DC590MenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DC590MenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DC590MenuItem3 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The three OUTnSELBox combo boxes are declared in the order 0, 2, 1. Field order has no
    ''' effect at run time, so no code should assume the digits follow declaration order. A ComboBox
    ''' raises SelectedIndexChanged when SelectedIndex is set in code as well as when the user picks
    ''' an entry.
    ''' </summary>
    Friend WithEvents OUT0SELBox As System.Windows.Forms.ComboBox
    Friend WithEvents OUT2SELBox As System.Windows.Forms.ComboBox
    Friend WithEvents OUT1SELBox As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' LVCS2Box and LVCS1Box are each declared next to a Label with the same stem. The third pair,
    ''' LVCS0Box and LVCS0Label, sits near the end of the list.
    ''' </summary>
    Friend WithEvents LVCS2Box As System.Windows.Forms.ComboBox
    Friend WithEvents LVCS2Label As System.Windows.Forms.Label
    Friend WithEvents LVCS1Box As System.Windows.Forms.ComboBox
    Friend WithEvents LVCS1Label As System.Windows.Forms.Label
    ''' <summary>
    ''' Wr00Button is declared apart from the other write buttons. Rd00Button, which shares its
    ''' digits, appears with the read buttons further down.
    ''' </summary>
    Friend WithEvents Wr00Button As System.Windows.Forms.Button
    ''' <summary>
    ''' A TextBox raises TextChanged whenever Text changes, whether the user typed it or code
    ''' assigned it. Handlers of PartBox and TextBox1 run in both cases.
    ''' </summary>
    Friend WithEvents PartBox As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' ToolStripPart1 to ToolStripPart4 are four ToolStripMenuItem fields. Each raises Click when
    ''' chosen and can show a check mark through its Checked property, independently of the other
    ''' three.
    ''' </summary>
    Friend WithEvents ToolStripPart1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripPart2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripPart3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripPart4 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Despite the Box suffix, these three are Labels, not text boxes. They show text but take no
    ''' user input, which matches the Label element type of OUTxTypeBoxes.
    ''' </summary>
    Friend WithEvents OUT2TypeBox As System.Windows.Forms.Label
    ''' <summary>
    ''' OUT1TypeBox and OUT0TypeBox complete the set of three. The digits 0, 1 and 2 recur in the
    ''' OUTnSELBox, OUTnIdcShape and OUTnIdcLabel fields.
    ''' </summary>
    Friend WithEvents OUT1TypeBox As System.Windows.Forms.Label
    Friend WithEvents OUT0TypeBox As System.Windows.Forms.Label
    ''' <summary>
    ''' PowerPacks shapes are not controls. They draw only while hosted by a ShapeContainer, so
    ''' removing or disposing this container hides all three OvalShapes.
    ''' </summary>
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    ''' <summary>
    ''' Each OvalShape is a separate instance with its own FillColor, FillStyle and BorderColor.
    ''' Changing the look of one indicator leaves the other two as they were.
    ''' </summary>
    Friend WithEvents OUT2IdcShape As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OUT1IdcShape As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OUT0IdcShape As Microsoft.VisualBasic.PowerPacks.OvalShape
    ''' <summary>
    ''' OUT2IdcLabel to OUT0IdcLabel are ordinary Label controls. Unlike the OvalShapes, they show
    ''' on the form without ShapeContainer1.
    ''' </summary>
    Friend WithEvents OUT2IdcLabel As System.Windows.Forms.Label
    Friend WithEvents OUT1IdcLabel As System.Windows.Forms.Label
    Friend WithEvents OUT0IdcLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' When a ToolStripMenuItem such as this one has Enabled set to False, it is greyed out and
    ''' choosing it raises no Click.
    ''' </summary>
    Friend WithEvents UpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ELLALORQSGMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' SaveFileDialog3 is a different instance from SaveFileDialog1. Each keeps its own FileName,
    ''' Filter and InitialDirectory between uses, so a choice made in one never shows up in the
    ''' other.
    ''' </summary>
    Friend WithEvents SaveFileDialog3 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents ExportRegsMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' RegisterTabPage, SystemTabPage and HiddenTabPage are TabPage fields of the kind a TabControl
    ''' hosts. Controls on a page that is not selected are not drawn, but they keep their values and
    ''' can still be read and set from code.
    ''' </summary>
    Friend WithEvents MainTabControl As System.Windows.Forms.TabControl
    Friend WithEvents RegisterTabPage As System.Windows.Forms.TabPage
    Friend WithEvents SystemTabPage As System.Windows.Forms.TabPage
    Friend WithEvents FinTextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A GroupBox only frames and captions its child controls and holds no value of its own.
    ''' PDALLBox, like every CheckBox here, raises CheckedChanged when Checked is set in code, not
    ''' only when it is clicked.
    ''' </summary>
    Friend WithEvents PowerGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents PDALLBox As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' RdAllSysButton and WrAllSysButton form a read-all and write-all pair. RdAllButton and
    ''' WrAllButton, and RdAllHiddenButton and WrAllHiddenButton, follow the same naming.
    ''' </summary>
    Friend WithEvents RdAllSysButton As System.Windows.Forms.Button
    Friend WithEvents WrAllSysButton As System.Windows.Forms.Button
    ''' <summary>
    ''' TBR0 to TBR7 and h00Box to h07Box share digits and are mostly declared side by side. The
    ''' exception is h01Box, which is declared further down next to ValBox.
    ''' </summary>
    Friend WithEvents TBR0 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents h00Box As System.Windows.Forms.TextBox
    Friend WithEvents h07Box As System.Windows.Forms.TextBox
    Friend WithEvents TBR7 As System.Windows.Forms.TextBox
    Friend WithEvents h06Box As System.Windows.Forms.TextBox
    Friend WithEvents TBR6 As System.Windows.Forms.TextBox
    Friend WithEvents h05Box As System.Windows.Forms.TextBox
    Friend WithEvents TBR5 As System.Windows.Forms.TextBox
    Friend WithEvents h04Box As System.Windows.Forms.TextBox
    Friend WithEvents TBR4 As System.Windows.Forms.TextBox
    Friend WithEvents h03Box As System.Windows.Forms.TextBox
    Friend WithEvents TBR3 As System.Windows.Forms.TextBox
    Friend WithEvents h02Box As System.Windows.Forms.TextBox
    Friend WithEvents TBR2 As System.Windows.Forms.TextBox
    Friend WithEvents TBR1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' GroupBox10 is declared just before WrAllButton and RdAllButton. As a GroupBox, it adds no
    ''' behaviour to any buttons placed inside it.
    ''' </summary>
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents WrAllButton As System.Windows.Forms.Button
    Friend WithEvents RdAllButton As System.Windows.Forms.Button
    ''' <summary>
    ''' With AutoCheck on, which is the default, checking a RadioButton clears every other
    ''' RadioButton that shares its parent container. CheckedChanged then fires twice: once on the
    ''' button turning on and once on the one turning off.
    ''' </summary>
    Friend WithEvents HexDecGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents DecButton As System.Windows.Forms.RadioButton
    Friend WithEvents HexButton As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' The read and write buttons are declared interleaved and in falling order, from Rd07Button
    ''' down to Rd00Button. Each Button raises Click when pressed.
    ''' </summary>
    Friend WithEvents Rd07Button As System.Windows.Forms.Button
    Friend WithEvents Wr06Button As System.Windows.Forms.Button
    Friend WithEvents Rd06Button As System.Windows.Forms.Button
    Friend WithEvents Wr05Button As System.Windows.Forms.Button
    Friend WithEvents Rd05Button As System.Windows.Forms.Button
    Friend WithEvents Wr04Button As System.Windows.Forms.Button
    Friend WithEvents Rd04Button As System.Windows.Forms.Button
    Friend WithEvents Wr03Button As System.Windows.Forms.Button
    Friend WithEvents Rd03Button As System.Windows.Forms.Button
    Friend WithEvents Wr02Button As System.Windows.Forms.Button
    Friend WithEvents Rd02Button As System.Windows.Forms.Button
    Friend WithEvents Wr01Button As System.Windows.Forms.Button
    Friend WithEvents Rd01Button As System.Windows.Forms.Button
    Friend WithEvents Rd00Button As System.Windows.Forms.Button
    ''' <summary>
    ''' ToolStripStatusText and ToolStripCommLabel are ToolStripStatusLabel items that only show
    ''' text. ToolStripPartLabel is a ToolStripDropDownButton, so it can also open a drop-down list
    ''' of items.
    ''' </summary>
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusText As System.Windows.Forms.ToolStripStatusLabel
    ''' <summary>
    ''' SYNC_EN0Box is the digit-0 member of the SYNC_ENnBox set. SYNC_EN2Box and SYNC_EN1Box are
    ''' declared further down, in that order.
    ''' </summary>
    Friend WithEvents SYNC_EN0Box As System.Windows.Forms.CheckBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    ''' <summary>
    ''' The File, Communication, Help and Options items and their sub-items are all
    ''' ToolStripMenuItem fields. Each raises its own Click when chosen.
    ''' </summary>
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveSettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LoadSettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CommunicationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnableToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DisableToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripCommLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripPartLabel As System.Windows.Forms.ToolStripDropDownButton
    ''' <summary>
    ''' Both dialogs are components, not controls. ShowDialog blocks until the dialog closes and
    ''' returns DialogResult.OK only when the user confirms a file, so FileName holds a fresh choice
    ''' only after that result.
    ''' </summary>
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    ''' <summary>
    ''' One ToolTip component can hold text for many controls through SetToolTip. ToolTip1,
    ''' ToolTipCP and ToolTipCPActive are separate instances, so each can have its own delays,
    ''' IsBalloon and Active settings.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' ValBox and h01Box are plain TextBox fields. h01Box shares its digits with TBR1 and
    ''' Rd01Button.
    ''' </summary>
    Friend WithEvents ValBox As System.Windows.Forms.TextBox
    Friend WithEvents h01Box As System.Windows.Forms.TextBox
    ''' <summary>
    ''' GroupBox12 is declared just before the BB boxes. Those names run from BB000 to BB077, with
    ''' both of the last two digits ranging over 0 to 7, which makes 64 TextBox fields. They are
    ''' declared out of order, so nothing can rely on field order to walk them.
    ''' </summary>
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents BB077 As System.Windows.Forms.TextBox
    Friend WithEvents BB076 As System.Windows.Forms.TextBox
    Friend WithEvents BB075 As System.Windows.Forms.TextBox
    Friend WithEvents BB074 As System.Windows.Forms.TextBox
    Friend WithEvents BB073 As System.Windows.Forms.TextBox
    Friend WithEvents BB072 As System.Windows.Forms.TextBox
    Friend WithEvents BB071 As System.Windows.Forms.TextBox
    Friend WithEvents BB067 As System.Windows.Forms.TextBox
    Friend WithEvents BB066 As System.Windows.Forms.TextBox
    Friend WithEvents BB065 As System.Windows.Forms.TextBox
    Friend WithEvents BB064 As System.Windows.Forms.TextBox
    Friend WithEvents BB063 As System.Windows.Forms.TextBox
    Friend WithEvents BB062 As System.Windows.Forms.TextBox
    Friend WithEvents BB061 As System.Windows.Forms.TextBox
    Friend WithEvents BB060 As System.Windows.Forms.TextBox
    Friend WithEvents BB057 As System.Windows.Forms.TextBox
    Friend WithEvents BB056 As System.Windows.Forms.TextBox
    Friend WithEvents BB055 As System.Windows.Forms.TextBox
    Friend WithEvents BB054 As System.Windows.Forms.TextBox
    Friend WithEvents BB053 As System.Windows.Forms.TextBox
    Friend WithEvents BB052 As System.Windows.Forms.TextBox
    Friend WithEvents BB051 As System.Windows.Forms.TextBox
    Friend WithEvents BB040 As System.Windows.Forms.TextBox
    Friend WithEvents BB041 As System.Windows.Forms.TextBox
    Friend WithEvents BB042 As System.Windows.Forms.TextBox
    Friend WithEvents BB043 As System.Windows.Forms.TextBox
    Friend WithEvents BB044 As System.Windows.Forms.TextBox
    Friend WithEvents BB045 As System.Windows.Forms.TextBox
    Friend WithEvents BB046 As System.Windows.Forms.TextBox
    Friend WithEvents BB047 As System.Windows.Forms.TextBox
    Friend WithEvents BB037 As System.Windows.Forms.TextBox
    Friend WithEvents BB036 As System.Windows.Forms.TextBox
    Friend WithEvents BB035 As System.Windows.Forms.TextBox
    Friend WithEvents BB034 As System.Windows.Forms.TextBox
    Friend WithEvents BB033 As System.Windows.Forms.TextBox
    Friend WithEvents BB032 As System.Windows.Forms.TextBox
    Friend WithEvents BB070 As System.Windows.Forms.TextBox
    Friend WithEvents BB050 As System.Windows.Forms.TextBox
    Friend WithEvents BB030 As System.Windows.Forms.TextBox
    Friend WithEvents BB031 As System.Windows.Forms.TextBox
    Friend WithEvents BB016 As System.Windows.Forms.TextBox
    Friend WithEvents BB017 As System.Windows.Forms.TextBox
    Friend WithEvents BB014 As System.Windows.Forms.TextBox
    Friend WithEvents BB015 As System.Windows.Forms.TextBox
    Friend WithEvents BB012 As System.Windows.Forms.TextBox
    Friend WithEvents BB013 As System.Windows.Forms.TextBox
    Friend WithEvents BB010 As System.Windows.Forms.TextBox
    Friend WithEvents BB011 As System.Windows.Forms.TextBox
    Friend WithEvents BB006 As System.Windows.Forms.TextBox
    Friend WithEvents BB007 As System.Windows.Forms.TextBox
    Friend WithEvents BB004 As System.Windows.Forms.TextBox
    Friend WithEvents BB005 As System.Windows.Forms.TextBox
    Friend WithEvents BB002 As System.Windows.Forms.TextBox
    Friend WithEvents BB003 As System.Windows.Forms.TextBox
    Friend WithEvents BB000 As System.Windows.Forms.TextBox
    Friend WithEvents BB001 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TextBox13 to TextBox26 are eight fields numbered 13, 14, 16, 18, 20, 22, 24 and 26. After
    ''' the first two, the numbers rise in steps of two.
    ''' </summary>
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents BB026 As System.Windows.Forms.TextBox
    Friend WithEvents BB027 As System.Windows.Forms.TextBox
    Friend WithEvents BB024 As System.Windows.Forms.TextBox
    Friend WithEvents BB025 As System.Windows.Forms.TextBox
    Friend WithEvents BB022 As System.Windows.Forms.TextBox
    Friend WithEvents BB023 As System.Windows.Forms.TextBox
    Friend WithEvents BB020 As System.Windows.Forms.TextBox
    Friend WithEvents BB021 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' REGBox is a single TextBox declared after the last of the BB0nn fields.
    ''' </summary>
    Friend WithEvents REGBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' HiddenTabPage is the third TabPage field, alongside RegisterTabPage and SystemTabPage.
    ''' </summary>
    Friend WithEvents HiddenTabPage As System.Windows.Forms.TabPage
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' GroupBox7 is declared just before BB200 to BB217. These are 16 TextBox fields whose middle
    ''' digit is 0 or 1 and whose last digit runs 0 to 7, again declared out of order.
    ''' </summary>
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents BB216 As System.Windows.Forms.TextBox
    Friend WithEvents BB217 As System.Windows.Forms.TextBox
    Friend WithEvents BB214 As System.Windows.Forms.TextBox
    Friend WithEvents BB215 As System.Windows.Forms.TextBox
    Friend WithEvents BB212 As System.Windows.Forms.TextBox
    Friend WithEvents BB213 As System.Windows.Forms.TextBox
    Friend WithEvents BB210 As System.Windows.Forms.TextBox
    Friend WithEvents BB211 As System.Windows.Forms.TextBox
    Friend WithEvents BB206 As System.Windows.Forms.TextBox
    Friend WithEvents BB207 As System.Windows.Forms.TextBox
    Friend WithEvents BB204 As System.Windows.Forms.TextBox
    Friend WithEvents BB205 As System.Windows.Forms.TextBox
    Friend WithEvents BB202 As System.Windows.Forms.TextBox
    Friend WithEvents BB203 As System.Windows.Forms.TextBox
    Friend WithEvents BB200 As System.Windows.Forms.TextBox
    Friend WithEvents BB201 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TextBox100 to TextBox107 are eight consecutively numbered TextBox fields, declared in rising
    ''' order.
    ''' </summary>
    Friend WithEvents TextBox100 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox101 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox102 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox103 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox104 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox105 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox106 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox107 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' WrAllHiddenButton and RdAllHiddenButton share the RdAll and WrAll naming used for the other
    ''' two button pairs.
    ''' </summary>
    Friend WithEvents WrAllHiddenButton As System.Windows.Forms.Button
    Friend WithEvents RdAllHiddenButton As System.Windows.Forms.Button
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox116 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' HiddenDecButton and HiddenHexButton behave as a mutually exclusive pair only with respect to
    ''' RadioButtons in the same parent. They clear DecButton or HexButton only if all four share
    ''' one container.
    ''' </summary>
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents HiddenDecButton As System.Windows.Forms.RadioButton
    Friend WithEvents HiddenHexButton As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox117 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TBR20 and TBR21, with Rd20Button, Wr20Button, Rd21Button and Wr21Button, carry the TBRn and
    ''' Rd/Wr naming on to two-digit numbers. TextBox138 and TextBox140 are declared among them.
    ''' </summary>
    Friend WithEvents Wr21Button As System.Windows.Forms.Button
    Friend WithEvents TextBox138 As System.Windows.Forms.TextBox
    Friend WithEvents Rd21Button As System.Windows.Forms.Button
    Friend WithEvents TBR21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox140 As System.Windows.Forms.TextBox
    Friend WithEvents TBR20 As System.Windows.Forms.TextBox
    Friend WithEvents Wr20Button As System.Windows.Forms.Button
    Friend WithEvents Rd20Button As System.Windows.Forms.Button
    ''' <summary>
    ''' HelpMenuItem and TroubleshootMenuItem are separate ToolStripMenuItem fields from
    ''' HelpToolStripMenuItem, with their own Click events.
    ''' </summary>
    Friend WithEvents HelpMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TroubleshootMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintFormToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The PowerPacks PrintForm component prints an image of the form as it appears on screen, not
    ''' the data behind it. Its PrintAction setting chooses between sending to a printer, showing a
    ''' preview or writing to a file.
    ''' </summary>
    Friend WithEvents PrintForm1 As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
    Friend WithEvents PrintOptionsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    ''' <summary>
    ''' PrintDocument raises PrintPage once per page while printing. A handler must set HasMorePages
    ''' to True to get another page, and printing stops after the current page otherwise.
    ''' </summary>
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintPreviewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' ToolTipCP and ToolTipCPActive are two separate ToolTip components. Setting Active to False
    ''' on one silences only the tips registered with that instance.
    ''' </summary>
    Friend WithEvents ToolTipCP As System.Windows.Forms.ToolTip
    Friend WithEvents ToolTipCPActive As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' MenuStrip1 is the strip type that hosts ToolStripMenuItem entries such as
    ''' FileToolStripMenuItem.
    ''' </summary>
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    ''' <summary>
    ''' M0Box, DEL0Box, PD_OUT0Box and CMSINV0Box share the digit 0. The fields with digits 2 and 1
    ''' are declared a few lines below, again in the order 2 then 1.
    ''' </summary>
    Friend WithEvents M0Box As System.Windows.Forms.TextBox
    Friend WithEvents DEL0Box As System.Windows.Forms.TextBox
    Friend WithEvents PD_OUT0Box As System.Windows.Forms.CheckBox
    Friend WithEvents CMSINV0Box As System.Windows.Forms.CheckBox
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' PECL2TextBox, PECL1TextBox and PECL0TextBox follow the same 2, 1, 0 digit scheme as the
    ''' other per-digit fields.
    ''' </summary>
    Friend WithEvents PECL2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents PECL1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents PECL0TextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' PD_DIV0Box, PD_DIV2Box and PD_DIV1Box are CheckBoxes. Like every CheckBox here, each raises
    ''' CheckedChanged on programmatic as well as user changes.
    ''' </summary>
    Friend WithEvents PD_DIV0Box As System.Windows.Forms.CheckBox
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents PD_DIV2Box As System.Windows.Forms.CheckBox
    Friend WithEvents PD_DIV1Box As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents M2Box As System.Windows.Forms.TextBox
    Friend WithEvents M1Box As System.Windows.Forms.TextBox
    Friend WithEvents DEL2Box As System.Windows.Forms.TextBox
    Friend WithEvents DEL1Box As System.Windows.Forms.TextBox
    Friend WithEvents PD_OUT2Box As System.Windows.Forms.CheckBox
    Friend WithEvents CMSINV2Box As System.Windows.Forms.CheckBox
    Friend WithEvents PD_OUT1Box As System.Windows.Forms.CheckBox
    Friend WithEvents CMSINV1Box As System.Windows.Forms.CheckBox
    Friend WithEvents SYNC_EN2Box As System.Windows.Forms.CheckBox
    Friend WithEvents SYNC_EN1Box As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' LVCS0Box and LVCS0Label complete the LVCSn set started near the top of the list.
    ''' </summary>
    Friend WithEvents LVCS0Box As System.Windows.Forms.ComboBox
    Friend WithEvents LVCS0Label As System.Windows.Forms.Label
    ''' <summary>
    ''' ToolStrip590DropDown is a ToolStripDropDownButton, the same type as ToolStripPartLabel.
    ''' DC590MenuItem0 completes the DC590MenuItem set numbered 0 to 3.
    ''' </summary>
    Friend WithEvents ToolStrip590DropDown As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents DC590MenuItem0 As System.Windows.Forms.ToolStripMenuItem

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
