Partial Class Form6954
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form6954))
        Me.MainTabControl = New System.Windows.Forms.TabControl
        Me.SystemTabPage = New System.Windows.Forms.TabPage
        Me.OUT2IdcLabel = New System.Windows.Forms.Label
        Me.OUT1IdcLabel = New System.Windows.Forms.Label
        Me.OUT0IdcLabel = New System.Windows.Forms.Label
        Me.LVCS2Box = New System.Windows.Forms.ComboBox
        Me.LVCS2Label = New System.Windows.Forms.Label
        Me.CMSINV2Box = New System.Windows.Forms.CheckBox
        Me.PD_OUT2Box = New System.Windows.Forms.CheckBox
        Me.LVCS1Box = New System.Windows.Forms.ComboBox
        Me.LVCS1Label = New System.Windows.Forms.Label
        Me.CMSINV1Box = New System.Windows.Forms.CheckBox
        Me.PD_OUT1Box = New System.Windows.Forms.CheckBox
        Me.LVCS0Box = New System.Windows.Forms.ComboBox
        Me.LVCS0Label = New System.Windows.Forms.Label
        Me.CMSINV0Box = New System.Windows.Forms.CheckBox
        Me.PD_OUT0Box = New System.Windows.Forms.CheckBox
        Me.SYNC_EN2Box = New System.Windows.Forms.CheckBox
        Me.SYNC_EN1Box = New System.Windows.Forms.CheckBox
        Me.SYNC_EN0Box = New System.Windows.Forms.CheckBox
        Me.OUT2SELBox = New System.Windows.Forms.ComboBox
        Me.OUT2TypeBox = New System.Windows.Forms.Label
        Me.OUT1TypeBox = New System.Windows.Forms.Label
        Me.OUT0TypeBox = New System.Windows.Forms.Label
        Me.OUT1SELBox = New System.Windows.Forms.ComboBox
        Me.OUT0SELBox = New System.Windows.Forms.ComboBox
        Me.PD_DIV2Box = New System.Windows.Forms.CheckBox
        Me.PD_DIV1Box = New System.Windows.Forms.CheckBox
        Me.PD_DIV0Box = New System.Windows.Forms.CheckBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label92 = New System.Windows.Forms.Label
        Me.M2Box = New System.Windows.Forms.TextBox
        Me.M1Box = New System.Windows.Forms.TextBox
        Me.M0Box = New System.Windows.Forms.TextBox
        Me.DEL2Box = New System.Windows.Forms.TextBox
        Me.DEL1Box = New System.Windows.Forms.TextBox
        Me.DEL0Box = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.WrAllSysButton = New System.Windows.Forms.Button
        Me.RdAllSysButton = New System.Windows.Forms.Button
        Me.PowerGroupBox = New System.Windows.Forms.GroupBox
        Me.PDALLBox = New System.Windows.Forms.CheckBox
        Me.PECL2TextBox = New System.Windows.Forms.TextBox
        Me.PECL1TextBox = New System.Windows.Forms.TextBox
        Me.PECL0TextBox = New System.Windows.Forms.TextBox
        Me.FinTextBox = New System.Windows.Forms.TextBox
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.OUT1IdcShape = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.OUT0IdcShape = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.OUT2IdcShape = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.RegisterTabPage = New System.Windows.Forms.TabPage
        Me.Label14 = New System.Windows.Forms.Label
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.PartBox = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.BB077 = New System.Windows.Forms.TextBox
        Me.BB076 = New System.Windows.Forms.TextBox
        Me.BB075 = New System.Windows.Forms.TextBox
        Me.BB074 = New System.Windows.Forms.TextBox
        Me.BB073 = New System.Windows.Forms.TextBox
        Me.BB072 = New System.Windows.Forms.TextBox
        Me.BB071 = New System.Windows.Forms.TextBox
        Me.BB067 = New System.Windows.Forms.TextBox
        Me.BB066 = New System.Windows.Forms.TextBox
        Me.BB065 = New System.Windows.Forms.TextBox
        Me.BB064 = New System.Windows.Forms.TextBox
        Me.BB063 = New System.Windows.Forms.TextBox
        Me.BB062 = New System.Windows.Forms.TextBox
        Me.BB061 = New System.Windows.Forms.TextBox
        Me.BB060 = New System.Windows.Forms.TextBox
        Me.BB057 = New System.Windows.Forms.TextBox
        Me.BB056 = New System.Windows.Forms.TextBox
        Me.BB055 = New System.Windows.Forms.TextBox
        Me.BB054 = New System.Windows.Forms.TextBox
        Me.BB053 = New System.Windows.Forms.TextBox
        Me.BB052 = New System.Windows.Forms.TextBox
        Me.BB051 = New System.Windows.Forms.TextBox
        Me.BB040 = New System.Windows.Forms.TextBox
        Me.BB041 = New System.Windows.Forms.TextBox
        Me.BB042 = New System.Windows.Forms.TextBox
        Me.BB043 = New System.Windows.Forms.TextBox
        Me.BB044 = New System.Windows.Forms.TextBox
        Me.BB045 = New System.Windows.Forms.TextBox
        Me.BB046 = New System.Windows.Forms.TextBox
        Me.BB047 = New System.Windows.Forms.TextBox
        Me.BB037 = New System.Windows.Forms.TextBox
        Me.BB036 = New System.Windows.Forms.TextBox
        Me.BB035 = New System.Windows.Forms.TextBox
        Me.BB034 = New System.Windows.Forms.TextBox
        Me.BB033 = New System.Windows.Forms.TextBox
        Me.BB032 = New System.Windows.Forms.TextBox
        Me.BB070 = New System.Windows.Forms.TextBox
        Me.BB050 = New System.Windows.Forms.TextBox
        Me.BB030 = New System.Windows.Forms.TextBox
        Me.BB031 = New System.Windows.Forms.TextBox
        Me.BB016 = New System.Windows.Forms.TextBox
        Me.BB017 = New System.Windows.Forms.TextBox
        Me.BB014 = New System.Windows.Forms.TextBox
        Me.BB015 = New System.Windows.Forms.TextBox
        Me.BB012 = New System.Windows.Forms.TextBox
        Me.BB013 = New System.Windows.Forms.TextBox
        Me.BB010 = New System.Windows.Forms.TextBox
        Me.BB011 = New System.Windows.Forms.TextBox
        Me.BB006 = New System.Windows.Forms.TextBox
        Me.BB007 = New System.Windows.Forms.TextBox
        Me.BB004 = New System.Windows.Forms.TextBox
        Me.BB005 = New System.Windows.Forms.TextBox
        Me.BB002 = New System.Windows.Forms.TextBox
        Me.BB003 = New System.Windows.Forms.TextBox
        Me.BB000 = New System.Windows.Forms.TextBox
        Me.BB001 = New System.Windows.Forms.TextBox
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.TextBox26 = New System.Windows.Forms.TextBox
        Me.BB026 = New System.Windows.Forms.TextBox
        Me.BB027 = New System.Windows.Forms.TextBox
        Me.BB024 = New System.Windows.Forms.TextBox
        Me.BB025 = New System.Windows.Forms.TextBox
        Me.BB022 = New System.Windows.Forms.TextBox
        Me.BB023 = New System.Windows.Forms.TextBox
        Me.BB020 = New System.Windows.Forms.TextBox
        Me.BB021 = New System.Windows.Forms.TextBox
        Me.WrAllButton = New System.Windows.Forms.Button
        Me.RdAllButton = New System.Windows.Forms.Button
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.ValBox = New System.Windows.Forms.TextBox
        Me.HexDecGroupBox = New System.Windows.Forms.GroupBox
        Me.DecButton = New System.Windows.Forms.RadioButton
        Me.HexButton = New System.Windows.Forms.RadioButton
        Me.REGBox = New System.Windows.Forms.TextBox
        Me.h07Box = New System.Windows.Forms.TextBox
        Me.Rd07Button = New System.Windows.Forms.Button
        Me.TBR7 = New System.Windows.Forms.TextBox
        Me.Wr06Button = New System.Windows.Forms.Button
        Me.h06Box = New System.Windows.Forms.TextBox
        Me.Rd06Button = New System.Windows.Forms.Button
        Me.TBR6 = New System.Windows.Forms.TextBox
        Me.Wr05Button = New System.Windows.Forms.Button
        Me.h05Box = New System.Windows.Forms.TextBox
        Me.Rd05Button = New System.Windows.Forms.Button
        Me.TBR5 = New System.Windows.Forms.TextBox
        Me.Wr04Button = New System.Windows.Forms.Button
        Me.h04Box = New System.Windows.Forms.TextBox
        Me.Rd04Button = New System.Windows.Forms.Button
        Me.TBR4 = New System.Windows.Forms.TextBox
        Me.Wr03Button = New System.Windows.Forms.Button
        Me.h03Box = New System.Windows.Forms.TextBox
        Me.Rd03Button = New System.Windows.Forms.Button
        Me.TBR3 = New System.Windows.Forms.TextBox
        Me.Wr02Button = New System.Windows.Forms.Button
        Me.h02Box = New System.Windows.Forms.TextBox
        Me.Rd02Button = New System.Windows.Forms.Button
        Me.TBR2 = New System.Windows.Forms.TextBox
        Me.Wr00Button = New System.Windows.Forms.Button
        Me.Wr01Button = New System.Windows.Forms.Button
        Me.h01Box = New System.Windows.Forms.TextBox
        Me.Rd01Button = New System.Windows.Forms.Button
        Me.TBR1 = New System.Windows.Forms.TextBox
        Me.Rd00Button = New System.Windows.Forms.Button
        Me.h00Box = New System.Windows.Forms.TextBox
        Me.TBR0 = New System.Windows.Forms.TextBox
        Me.HiddenTabPage = New System.Windows.Forms.TabPage
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.BB216 = New System.Windows.Forms.TextBox
        Me.BB217 = New System.Windows.Forms.TextBox
        Me.BB214 = New System.Windows.Forms.TextBox
        Me.BB215 = New System.Windows.Forms.TextBox
        Me.BB212 = New System.Windows.Forms.TextBox
        Me.BB213 = New System.Windows.Forms.TextBox
        Me.BB210 = New System.Windows.Forms.TextBox
        Me.BB211 = New System.Windows.Forms.TextBox
        Me.BB206 = New System.Windows.Forms.TextBox
        Me.BB207 = New System.Windows.Forms.TextBox
        Me.BB204 = New System.Windows.Forms.TextBox
        Me.BB205 = New System.Windows.Forms.TextBox
        Me.BB202 = New System.Windows.Forms.TextBox
        Me.BB203 = New System.Windows.Forms.TextBox
        Me.BB200 = New System.Windows.Forms.TextBox
        Me.BB201 = New System.Windows.Forms.TextBox
        Me.TextBox100 = New System.Windows.Forms.TextBox
        Me.TextBox101 = New System.Windows.Forms.TextBox
        Me.TextBox102 = New System.Windows.Forms.TextBox
        Me.TextBox103 = New System.Windows.Forms.TextBox
        Me.TextBox104 = New System.Windows.Forms.TextBox
        Me.TextBox105 = New System.Windows.Forms.TextBox
        Me.TextBox106 = New System.Windows.Forms.TextBox
        Me.TextBox107 = New System.Windows.Forms.TextBox
        Me.WrAllHiddenButton = New System.Windows.Forms.Button
        Me.RdAllHiddenButton = New System.Windows.Forms.Button
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Wr20Button = New System.Windows.Forms.Button
        Me.Rd20Button = New System.Windows.Forms.Button
        Me.TBR20 = New System.Windows.Forms.TextBox
        Me.TextBox116 = New System.Windows.Forms.TextBox
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.HiddenDecButton = New System.Windows.Forms.RadioButton
        Me.HiddenHexButton = New System.Windows.Forms.RadioButton
        Me.TextBox117 = New System.Windows.Forms.TextBox
        Me.Wr21Button = New System.Windows.Forms.Button
        Me.TextBox138 = New System.Windows.Forms.TextBox
        Me.Rd21Button = New System.Windows.Forms.Button
        Me.TBR21 = New System.Windows.Forms.TextBox
        Me.TextBox140 = New System.Windows.Forms.TextBox
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripPartLabel = New System.Windows.Forms.ToolStripDropDownButton
        Me.ToolStripPart1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripPart2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripPart3 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripPart4 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripCommLabel = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStrip590DropDown = New System.Windows.Forms.ToolStripDropDownButton
        Me.DC590MenuItem0 = New System.Windows.Forms.ToolStripMenuItem
        Me.DC590MenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.DC590MenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.DC590MenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripStatusText = New System.Windows.Forms.ToolStripStatusLabel
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LoadSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExportRegsMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintOptionsMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintPreviewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintFormToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CommunicationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EnableToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DisableToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TroubleshootMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ELLALORQSGMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PrintForm1 = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.ToolTipCP = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTipCPActive = New System.Windows.Forms.ToolTip(Me.components)
        Me.SaveFileDialog3 = New System.Windows.Forms.SaveFileDialog
        Me.MainTabControl.SuspendLayout()
        Me.SystemTabPage.SuspendLayout()
        Me.PowerGroupBox.SuspendLayout()
        Me.RegisterTabPage.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.HexDecGroupBox.SuspendLayout()
        Me.HiddenTabPage.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainTabControl
        '
        Me.MainTabControl.Controls.Add(Me.SystemTabPage)
        Me.MainTabControl.Controls.Add(Me.RegisterTabPage)
        Me.MainTabControl.Controls.Add(Me.HiddenTabPage)
        resources.ApplyResources(Me.MainTabControl, "MainTabControl")
        Me.MainTabControl.HotTrack = True
        Me.MainTabControl.Name = "MainTabControl"
        Me.MainTabControl.SelectedIndex = 0
        Me.MainTabControl.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.MainTabControl.TabStop = False
        '
        'SystemTabPage
        '
        Me.SystemTabPage.BackColor = System.Drawing.Color.Transparent
        Me.SystemTabPage.BackgroundImage = My.Resources.Resources.ELLALOR_diag_wizard
        resources.ApplyResources(Me.SystemTabPage, "SystemTabPage")
        Me.SystemTabPage.Controls.Add(Me.OUT2IdcLabel)
        Me.SystemTabPage.Controls.Add(Me.OUT1IdcLabel)
        Me.SystemTabPage.Controls.Add(Me.OUT0IdcLabel)
        Me.SystemTabPage.Controls.Add(Me.LVCS2Box)
        Me.SystemTabPage.Controls.Add(Me.LVCS2Label)
        Me.SystemTabPage.Controls.Add(Me.CMSINV2Box)
        Me.SystemTabPage.Controls.Add(Me.PD_OUT2Box)
        Me.SystemTabPage.Controls.Add(Me.LVCS1Box)
        Me.SystemTabPage.Controls.Add(Me.LVCS1Label)
        Me.SystemTabPage.Controls.Add(Me.CMSINV1Box)
        Me.SystemTabPage.Controls.Add(Me.PD_OUT1Box)
        Me.SystemTabPage.Controls.Add(Me.LVCS0Box)
        Me.SystemTabPage.Controls.Add(Me.LVCS0Label)
        Me.SystemTabPage.Controls.Add(Me.CMSINV0Box)
        Me.SystemTabPage.Controls.Add(Me.PD_OUT0Box)
        Me.SystemTabPage.Controls.Add(Me.SYNC_EN2Box)
        Me.SystemTabPage.Controls.Add(Me.SYNC_EN1Box)
        Me.SystemTabPage.Controls.Add(Me.SYNC_EN0Box)
        Me.SystemTabPage.Controls.Add(Me.OUT2SELBox)
        Me.SystemTabPage.Controls.Add(Me.OUT2TypeBox)
        Me.SystemTabPage.Controls.Add(Me.OUT1TypeBox)
        Me.SystemTabPage.Controls.Add(Me.OUT0TypeBox)
        Me.SystemTabPage.Controls.Add(Me.OUT1SELBox)
        Me.SystemTabPage.Controls.Add(Me.OUT0SELBox)
        Me.SystemTabPage.Controls.Add(Me.PD_DIV2Box)
        Me.SystemTabPage.Controls.Add(Me.PD_DIV1Box)
        Me.SystemTabPage.Controls.Add(Me.PD_DIV0Box)
        Me.SystemTabPage.Controls.Add(Me.Label4)
        Me.SystemTabPage.Controls.Add(Me.Label3)
        Me.SystemTabPage.Controls.Add(Me.Label92)
        Me.SystemTabPage.Controls.Add(Me.M2Box)
        Me.SystemTabPage.Controls.Add(Me.M1Box)
        Me.SystemTabPage.Controls.Add(Me.M0Box)
        Me.SystemTabPage.Controls.Add(Me.DEL2Box)
        Me.SystemTabPage.Controls.Add(Me.DEL1Box)
        Me.SystemTabPage.Controls.Add(Me.DEL0Box)
        Me.SystemTabPage.Controls.Add(Me.Label11)
        Me.SystemTabPage.Controls.Add(Me.Label72)
        Me.SystemTabPage.Controls.Add(Me.Label81)
        Me.SystemTabPage.Controls.Add(Me.Label1)
        Me.SystemTabPage.Controls.Add(Me.Label8)
        Me.SystemTabPage.Controls.Add(Me.WrAllSysButton)
        Me.SystemTabPage.Controls.Add(Me.RdAllSysButton)
        Me.SystemTabPage.Controls.Add(Me.PowerGroupBox)
        Me.SystemTabPage.Controls.Add(Me.PECL2TextBox)
        Me.SystemTabPage.Controls.Add(Me.PECL1TextBox)
        Me.SystemTabPage.Controls.Add(Me.PECL0TextBox)
        Me.SystemTabPage.Controls.Add(Me.FinTextBox)
        Me.SystemTabPage.Controls.Add(Me.ShapeContainer1)
        Me.SystemTabPage.Name = "SystemTabPage"
        Me.SystemTabPage.UseVisualStyleBackColor = True
        '
        'OUT2IdcLabel
        '
        Me.OUT2IdcLabel.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.OUT2IdcLabel, "OUT2IdcLabel")
        Me.OUT2IdcLabel.ForeColor = System.Drawing.Color.Firebrick
        Me.OUT2IdcLabel.Name = "OUT2IdcLabel"
        '
        'OUT1IdcLabel
        '
        Me.OUT1IdcLabel.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.OUT1IdcLabel, "OUT1IdcLabel")
        Me.OUT1IdcLabel.ForeColor = System.Drawing.Color.Firebrick
        Me.OUT1IdcLabel.Name = "OUT1IdcLabel"
        '
        'OUT0IdcLabel
        '
        Me.OUT0IdcLabel.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.OUT0IdcLabel, "OUT0IdcLabel")
        Me.OUT0IdcLabel.ForeColor = System.Drawing.Color.Firebrick
        Me.OUT0IdcLabel.Name = "OUT0IdcLabel"
        '
        'LVCS2Box
        '
        Me.LVCS2Box.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LVCS2Box, "LVCS2Box")
        Me.LVCS2Box.FormattingEnabled = True
        Me.LVCS2Box.Items.AddRange(New Object() {resources.GetString("LVCS2Box.Items"), resources.GetString("LVCS2Box.Items1")})
        Me.LVCS2Box.Name = "LVCS2Box"
        Me.ToolTip1.SetToolTip(Me.LVCS2Box, resources.GetString("LVCS2Box.ToolTip"))
        '
        'LVCS2Label
        '
        Me.LVCS2Label.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.LVCS2Label, "LVCS2Label")
        Me.LVCS2Label.Name = "LVCS2Label"
        '
        'CMSINV2Box
        '
        resources.ApplyResources(Me.CMSINV2Box, "CMSINV2Box")
        Me.CMSINV2Box.BackColor = System.Drawing.Color.Transparent
        Me.CMSINV2Box.Name = "CMSINV2Box"
        Me.ToolTip1.SetToolTip(Me.CMSINV2Box, resources.GetString("CMSINV2Box.ToolTip"))
        Me.CMSINV2Box.UseVisualStyleBackColor = False
        '
        'PD_OUT2Box
        '
        resources.ApplyResources(Me.PD_OUT2Box, "PD_OUT2Box")
        Me.PD_OUT2Box.BackColor = System.Drawing.Color.Transparent
        Me.PD_OUT2Box.Name = "PD_OUT2Box"
        Me.ToolTip1.SetToolTip(Me.PD_OUT2Box, resources.GetString("PD_OUT2Box.ToolTip"))
        Me.PD_OUT2Box.UseVisualStyleBackColor = False
        '
        'LVCS1Box
        '
        Me.LVCS1Box.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LVCS1Box, "LVCS1Box")
        Me.LVCS1Box.FormattingEnabled = True
        Me.LVCS1Box.Items.AddRange(New Object() {resources.GetString("LVCS1Box.Items"), resources.GetString("LVCS1Box.Items1")})
        Me.LVCS1Box.Name = "LVCS1Box"
        Me.ToolTip1.SetToolTip(Me.LVCS1Box, resources.GetString("LVCS1Box.ToolTip"))
        '
        'LVCS1Label
        '
        Me.LVCS1Label.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.LVCS1Label, "LVCS1Label")
        Me.LVCS1Label.Name = "LVCS1Label"
        '
        'CMSINV1Box
        '
        resources.ApplyResources(Me.CMSINV1Box, "CMSINV1Box")
        Me.CMSINV1Box.BackColor = System.Drawing.Color.Transparent
        Me.CMSINV1Box.Name = "CMSINV1Box"
        Me.ToolTip1.SetToolTip(Me.CMSINV1Box, resources.GetString("CMSINV1Box.ToolTip"))
        Me.CMSINV1Box.UseVisualStyleBackColor = False
        '
        'PD_OUT1Box
        '
        resources.ApplyResources(Me.PD_OUT1Box, "PD_OUT1Box")
        Me.PD_OUT1Box.BackColor = System.Drawing.Color.Transparent
        Me.PD_OUT1Box.Name = "PD_OUT1Box"
        Me.ToolTip1.SetToolTip(Me.PD_OUT1Box, resources.GetString("PD_OUT1Box.ToolTip"))
        Me.PD_OUT1Box.UseVisualStyleBackColor = False
        '
        'LVCS0Box
        '
        Me.LVCS0Box.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.LVCS0Box, "LVCS0Box")
        Me.LVCS0Box.FormattingEnabled = True
        Me.LVCS0Box.Items.AddRange(New Object() {resources.GetString("LVCS0Box.Items"), resources.GetString("LVCS0Box.Items1")})
        Me.LVCS0Box.Name = "LVCS0Box"
        Me.ToolTip1.SetToolTip(Me.LVCS0Box, resources.GetString("LVCS0Box.ToolTip"))
        '
        'LVCS0Label
        '
        Me.LVCS0Label.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.LVCS0Label, "LVCS0Label")
        Me.LVCS0Label.Name = "LVCS0Label"
        '
        'CMSINV0Box
        '
        resources.ApplyResources(Me.CMSINV0Box, "CMSINV0Box")
        Me.CMSINV0Box.BackColor = System.Drawing.Color.Transparent
        Me.CMSINV0Box.Name = "CMSINV0Box"
        Me.ToolTip1.SetToolTip(Me.CMSINV0Box, resources.GetString("CMSINV0Box.ToolTip"))
        Me.CMSINV0Box.UseVisualStyleBackColor = False
        '
        'PD_OUT0Box
        '
        resources.ApplyResources(Me.PD_OUT0Box, "PD_OUT0Box")
        Me.PD_OUT0Box.BackColor = System.Drawing.Color.Transparent
        Me.PD_OUT0Box.Name = "PD_OUT0Box"
        Me.ToolTip1.SetToolTip(Me.PD_OUT0Box, resources.GetString("PD_OUT0Box.ToolTip"))
        Me.PD_OUT0Box.UseVisualStyleBackColor = False
        '
        'SYNC_EN2Box
        '
        resources.ApplyResources(Me.SYNC_EN2Box, "SYNC_EN2Box")
        Me.SYNC_EN2Box.BackColor = System.Drawing.Color.Transparent
        Me.SYNC_EN2Box.Name = "SYNC_EN2Box"
        Me.ToolTip1.SetToolTip(Me.SYNC_EN2Box, resources.GetString("SYNC_EN2Box.ToolTip"))
        Me.SYNC_EN2Box.UseVisualStyleBackColor = False
        '
        'SYNC_EN1Box
        '
        resources.ApplyResources(Me.SYNC_EN1Box, "SYNC_EN1Box")
        Me.SYNC_EN1Box.BackColor = System.Drawing.Color.Transparent
        Me.SYNC_EN1Box.Name = "SYNC_EN1Box"
        Me.ToolTip1.SetToolTip(Me.SYNC_EN1Box, resources.GetString("SYNC_EN1Box.ToolTip"))
        Me.SYNC_EN1Box.UseVisualStyleBackColor = False
        '
        'SYNC_EN0Box
        '
        resources.ApplyResources(Me.SYNC_EN0Box, "SYNC_EN0Box")
        Me.SYNC_EN0Box.BackColor = System.Drawing.Color.Transparent
        Me.SYNC_EN0Box.Name = "SYNC_EN0Box"
        Me.ToolTip1.SetToolTip(Me.SYNC_EN0Box, resources.GetString("SYNC_EN0Box.ToolTip"))
        Me.SYNC_EN0Box.UseVisualStyleBackColor = False
        '
        'OUT2SELBox
        '
        Me.OUT2SELBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.OUT2SELBox, "OUT2SELBox")
        Me.OUT2SELBox.FormattingEnabled = True
        Me.OUT2SELBox.Items.AddRange(New Object() {resources.GetString("OUT2SELBox.Items"), resources.GetString("OUT2SELBox.Items1")})
        Me.OUT2SELBox.Name = "OUT2SELBox"
        Me.ToolTip1.SetToolTip(Me.OUT2SELBox, resources.GetString("OUT2SELBox.ToolTip"))
        '
        'OUT2TypeBox
        '
        Me.OUT2TypeBox.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.OUT2TypeBox, "OUT2TypeBox")
        Me.OUT2TypeBox.Name = "OUT2TypeBox"
        '
        'OUT1TypeBox
        '
        Me.OUT1TypeBox.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.OUT1TypeBox, "OUT1TypeBox")
        Me.OUT1TypeBox.Name = "OUT1TypeBox"
        '
        'OUT0TypeBox
        '
        Me.OUT0TypeBox.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.OUT0TypeBox, "OUT0TypeBox")
        Me.OUT0TypeBox.Name = "OUT0TypeBox"
        '
        'OUT1SELBox
        '
        Me.OUT1SELBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.OUT1SELBox, "OUT1SELBox")
        Me.OUT1SELBox.FormattingEnabled = True
        Me.OUT1SELBox.Items.AddRange(New Object() {resources.GetString("OUT1SELBox.Items"), resources.GetString("OUT1SELBox.Items1")})
        Me.OUT1SELBox.Name = "OUT1SELBox"
        Me.ToolTip1.SetToolTip(Me.OUT1SELBox, resources.GetString("OUT1SELBox.ToolTip"))
        '
        'OUT0SELBox
        '
        Me.OUT0SELBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.OUT0SELBox, "OUT0SELBox")
        Me.OUT0SELBox.FormattingEnabled = True
        Me.OUT0SELBox.Items.AddRange(New Object() {resources.GetString("OUT0SELBox.Items"), resources.GetString("OUT0SELBox.Items1")})
        Me.OUT0SELBox.Name = "OUT0SELBox"
        Me.ToolTip1.SetToolTip(Me.OUT0SELBox, resources.GetString("OUT0SELBox.ToolTip"))
        '
        'PD_DIV2Box
        '
        Me.PD_DIV2Box.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PD_DIV2Box, "PD_DIV2Box")
        Me.PD_DIV2Box.Name = "PD_DIV2Box"
        Me.ToolTip1.SetToolTip(Me.PD_DIV2Box, resources.GetString("PD_DIV2Box.ToolTip"))
        Me.PD_DIV2Box.UseVisualStyleBackColor = False
        '
        'PD_DIV1Box
        '
        Me.PD_DIV1Box.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PD_DIV1Box, "PD_DIV1Box")
        Me.PD_DIV1Box.Name = "PD_DIV1Box"
        Me.ToolTip1.SetToolTip(Me.PD_DIV1Box, resources.GetString("PD_DIV1Box.ToolTip"))
        Me.PD_DIV1Box.UseVisualStyleBackColor = False
        '
        'PD_DIV0Box
        '
        Me.PD_DIV0Box.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PD_DIV0Box, "PD_DIV0Box")
        Me.PD_DIV0Box.Name = "PD_DIV0Box"
        Me.ToolTip1.SetToolTip(Me.PD_DIV0Box, resources.GetString("PD_DIV0Box.ToolTip"))
        Me.PD_DIV0Box.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'Label92
        '
        Me.Label92.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Label92, "Label92")
        Me.Label92.Name = "Label92"
        '
        'M2Box
        '
        resources.ApplyResources(Me.M2Box, "M2Box")
        Me.M2Box.Name = "M2Box"
        Me.ToolTip1.SetToolTip(Me.M2Box, resources.GetString("M2Box.ToolTip"))
        '
        'M1Box
        '
        resources.ApplyResources(Me.M1Box, "M1Box")
        Me.M1Box.Name = "M1Box"
        Me.ToolTip1.SetToolTip(Me.M1Box, resources.GetString("M1Box.ToolTip"))
        '
        'M0Box
        '
        resources.ApplyResources(Me.M0Box, "M0Box")
        Me.M0Box.Name = "M0Box"
        Me.ToolTip1.SetToolTip(Me.M0Box, resources.GetString("M0Box.ToolTip"))
        '
        'DEL2Box
        '
        resources.ApplyResources(Me.DEL2Box, "DEL2Box")
        Me.DEL2Box.Name = "DEL2Box"
        Me.ToolTip1.SetToolTip(Me.DEL2Box, resources.GetString("DEL2Box.ToolTip"))
        '
        'DEL1Box
        '
        resources.ApplyResources(Me.DEL1Box, "DEL1Box")
        Me.DEL1Box.Name = "DEL1Box"
        Me.ToolTip1.SetToolTip(Me.DEL1Box, resources.GetString("DEL1Box.ToolTip"))
        '
        'DEL0Box
        '
        resources.ApplyResources(Me.DEL0Box, "DEL0Box")
        Me.DEL0Box.Name = "DEL0Box"
        Me.ToolTip1.SetToolTip(Me.DEL0Box, resources.GetString("DEL0Box.ToolTip"))
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        Me.ToolTip1.SetToolTip(Me.Label11, resources.GetString("Label11.ToolTip"))
        '
        'Label72
        '
        Me.Label72.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Label72, "Label72")
        Me.Label72.Name = "Label72"
        '
        'Label81
        '
        Me.Label81.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Label81, "Label81")
        Me.Label81.Name = "Label81"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'WrAllSysButton
        '
        Me.WrAllSysButton.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.WrAllSysButton, "WrAllSysButton")
        Me.WrAllSysButton.Image = My.Resources.Resources.write_chip
        Me.WrAllSysButton.Name = "WrAllSysButton"
        Me.ToolTip1.SetToolTip(Me.WrAllSysButton, resources.GetString("WrAllSysButton.ToolTip"))
        Me.WrAllSysButton.UseVisualStyleBackColor = False
        '
        'RdAllSysButton
        '
        Me.RdAllSysButton.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.RdAllSysButton, "RdAllSysButton")
        Me.RdAllSysButton.Image = My.Resources.Resources.read_chip
        Me.RdAllSysButton.Name = "RdAllSysButton"
        Me.ToolTip1.SetToolTip(Me.RdAllSysButton, resources.GetString("RdAllSysButton.ToolTip"))
        Me.RdAllSysButton.UseVisualStyleBackColor = False
        '
        'PowerGroupBox
        '
        Me.PowerGroupBox.BackColor = System.Drawing.Color.White
        Me.PowerGroupBox.Controls.Add(Me.PDALLBox)
        resources.ApplyResources(Me.PowerGroupBox, "PowerGroupBox")
        Me.PowerGroupBox.Name = "PowerGroupBox"
        Me.PowerGroupBox.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PowerGroupBox, resources.GetString("PowerGroupBox.ToolTip"))
        Me.ToolTipCP.SetToolTip(Me.PowerGroupBox, resources.GetString("PowerGroupBox.ToolTip1"))
        '
        'PDALLBox
        '
        resources.ApplyResources(Me.PDALLBox, "PDALLBox")
        Me.PDALLBox.BackColor = System.Drawing.Color.Transparent
        Me.PDALLBox.Name = "PDALLBox"
        Me.ToolTipCP.SetToolTip(Me.PDALLBox, resources.GetString("PDALLBox.ToolTip"))
        Me.ToolTip1.SetToolTip(Me.PDALLBox, resources.GetString("PDALLBox.ToolTip1"))
        Me.PDALLBox.UseVisualStyleBackColor = False
        '
        'PECL2TextBox
        '
        Me.PECL2TextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.PECL2TextBox.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.PECL2TextBox, "PECL2TextBox")
        Me.PECL2TextBox.Name = "PECL2TextBox"
        Me.PECL2TextBox.ReadOnly = True
        Me.PECL2TextBox.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PECL2TextBox, resources.GetString("PECL2TextBox.ToolTip"))
        '
        'PECL1TextBox
        '
        Me.PECL1TextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.PECL1TextBox.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.PECL1TextBox, "PECL1TextBox")
        Me.PECL1TextBox.Name = "PECL1TextBox"
        Me.PECL1TextBox.ReadOnly = True
        Me.PECL1TextBox.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PECL1TextBox, resources.GetString("PECL1TextBox.ToolTip"))
        '
        'PECL0TextBox
        '
        Me.PECL0TextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.PECL0TextBox.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.PECL0TextBox, "PECL0TextBox")
        Me.PECL0TextBox.Name = "PECL0TextBox"
        Me.PECL0TextBox.ReadOnly = True
        Me.PECL0TextBox.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PECL0TextBox, resources.GetString("PECL0TextBox.ToolTip"))
        '
        'FinTextBox
        '
        resources.ApplyResources(Me.FinTextBox, "FinTextBox")
        Me.FinTextBox.Name = "FinTextBox"
        Me.ToolTip1.SetToolTip(Me.FinTextBox, resources.GetString("FinTextBox.ToolTip"))
        '
        'ShapeContainer1
        '
        resources.ApplyResources(Me.ShapeContainer1, "ShapeContainer1")
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.OUT1IdcShape, Me.OUT0IdcShape, Me.OUT2IdcShape})
        Me.ShapeContainer1.TabStop = False
        '
        'OUT1IdcShape
        '
        Me.OUT1IdcShape.BackgroundImage = My.Resources.Resources.ELLALOR_diag_wizard_Idc
        resources.ApplyResources(Me.OUT1IdcShape, "OUT1IdcShape")
        Me.OUT1IdcShape.Name = "OUT1IdcShape"
        '
        'OUT0IdcShape
        '
        Me.OUT0IdcShape.BackgroundImage = My.Resources.Resources.ELLALOR_diag_wizard_Idc
        resources.ApplyResources(Me.OUT0IdcShape, "OUT0IdcShape")
        Me.OUT0IdcShape.Name = "OUT0IdcShape"
        '
        'OUT2IdcShape
        '
        Me.OUT2IdcShape.BackgroundImage = My.Resources.Resources.ELLALOR_diag_wizard_Idc
        resources.ApplyResources(Me.OUT2IdcShape, "OUT2IdcShape")
        Me.OUT2IdcShape.Name = "OUT2IdcShape"
        '
        'RegisterTabPage
        '
        Me.RegisterTabPage.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RegisterTabPage.Controls.Add(Me.Label14)
        Me.RegisterTabPage.Controls.Add(Me.GroupBox12)
        Me.RegisterTabPage.Controls.Add(Me.WrAllButton)
        Me.RegisterTabPage.Controls.Add(Me.RdAllButton)
        Me.RegisterTabPage.Controls.Add(Me.GroupBox10)
        resources.ApplyResources(Me.RegisterTabPage, "RegisterTabPage")
        Me.RegisterTabPage.Name = "RegisterTabPage"
        Me.RegisterTabPage.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Name = "Label14"
        '
        'GroupBox12
        '
        Me.GroupBox12.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox12.Controls.Add(Me.PartBox)
        Me.GroupBox12.Controls.Add(Me.TextBox1)
        Me.GroupBox12.Controls.Add(Me.BB077)
        Me.GroupBox12.Controls.Add(Me.BB076)
        Me.GroupBox12.Controls.Add(Me.BB075)
        Me.GroupBox12.Controls.Add(Me.BB074)
        Me.GroupBox12.Controls.Add(Me.BB073)
        Me.GroupBox12.Controls.Add(Me.BB072)
        Me.GroupBox12.Controls.Add(Me.BB071)
        Me.GroupBox12.Controls.Add(Me.BB067)
        Me.GroupBox12.Controls.Add(Me.BB066)
        Me.GroupBox12.Controls.Add(Me.BB065)
        Me.GroupBox12.Controls.Add(Me.BB064)
        Me.GroupBox12.Controls.Add(Me.BB063)
        Me.GroupBox12.Controls.Add(Me.BB062)
        Me.GroupBox12.Controls.Add(Me.BB061)
        Me.GroupBox12.Controls.Add(Me.BB060)
        Me.GroupBox12.Controls.Add(Me.BB057)
        Me.GroupBox12.Controls.Add(Me.BB056)
        Me.GroupBox12.Controls.Add(Me.BB055)
        Me.GroupBox12.Controls.Add(Me.BB054)
        Me.GroupBox12.Controls.Add(Me.BB053)
        Me.GroupBox12.Controls.Add(Me.BB052)
        Me.GroupBox12.Controls.Add(Me.BB051)
        Me.GroupBox12.Controls.Add(Me.BB040)
        Me.GroupBox12.Controls.Add(Me.BB041)
        Me.GroupBox12.Controls.Add(Me.BB042)
        Me.GroupBox12.Controls.Add(Me.BB043)
        Me.GroupBox12.Controls.Add(Me.BB044)
        Me.GroupBox12.Controls.Add(Me.BB045)
        Me.GroupBox12.Controls.Add(Me.BB046)
        Me.GroupBox12.Controls.Add(Me.BB047)
        Me.GroupBox12.Controls.Add(Me.BB037)
        Me.GroupBox12.Controls.Add(Me.BB036)
        Me.GroupBox12.Controls.Add(Me.BB035)
        Me.GroupBox12.Controls.Add(Me.BB034)
        Me.GroupBox12.Controls.Add(Me.BB033)
        Me.GroupBox12.Controls.Add(Me.BB032)
        Me.GroupBox12.Controls.Add(Me.BB070)
        Me.GroupBox12.Controls.Add(Me.BB050)
        Me.GroupBox12.Controls.Add(Me.BB030)
        Me.GroupBox12.Controls.Add(Me.BB031)
        Me.GroupBox12.Controls.Add(Me.BB016)
        Me.GroupBox12.Controls.Add(Me.BB017)
        Me.GroupBox12.Controls.Add(Me.BB014)
        Me.GroupBox12.Controls.Add(Me.BB015)
        Me.GroupBox12.Controls.Add(Me.BB012)
        Me.GroupBox12.Controls.Add(Me.BB013)
        Me.GroupBox12.Controls.Add(Me.BB010)
        Me.GroupBox12.Controls.Add(Me.BB011)
        Me.GroupBox12.Controls.Add(Me.BB006)
        Me.GroupBox12.Controls.Add(Me.BB007)
        Me.GroupBox12.Controls.Add(Me.BB004)
        Me.GroupBox12.Controls.Add(Me.BB005)
        Me.GroupBox12.Controls.Add(Me.BB002)
        Me.GroupBox12.Controls.Add(Me.BB003)
        Me.GroupBox12.Controls.Add(Me.BB000)
        Me.GroupBox12.Controls.Add(Me.BB001)
        Me.GroupBox12.Controls.Add(Me.TextBox13)
        Me.GroupBox12.Controls.Add(Me.TextBox14)
        Me.GroupBox12.Controls.Add(Me.TextBox16)
        Me.GroupBox12.Controls.Add(Me.TextBox18)
        Me.GroupBox12.Controls.Add(Me.TextBox20)
        Me.GroupBox12.Controls.Add(Me.TextBox22)
        Me.GroupBox12.Controls.Add(Me.TextBox24)
        Me.GroupBox12.Controls.Add(Me.TextBox26)
        Me.GroupBox12.Controls.Add(Me.BB026)
        Me.GroupBox12.Controls.Add(Me.BB027)
        Me.GroupBox12.Controls.Add(Me.BB024)
        Me.GroupBox12.Controls.Add(Me.BB025)
        Me.GroupBox12.Controls.Add(Me.BB022)
        Me.GroupBox12.Controls.Add(Me.BB023)
        Me.GroupBox12.Controls.Add(Me.BB020)
        Me.GroupBox12.Controls.Add(Me.BB021)
        resources.ApplyResources(Me.GroupBox12, "GroupBox12")
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.TabStop = False
        '
        'PartBox
        '
        Me.PartBox.BackColor = System.Drawing.SystemColors.Control
        Me.PartBox.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.PartBox, "PartBox")
        Me.PartBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PartBox.Name = "PartBox"
        Me.PartBox.ReadOnly = True
        Me.PartBox.TabStop = False
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.TabStop = False
        '
        'BB077
        '
        Me.BB077.BackColor = System.Drawing.SystemColors.Control
        Me.BB077.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB077.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB077, "BB077")
        Me.BB077.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB077.Name = "BB077"
        Me.BB077.ReadOnly = True
        Me.BB077.TabStop = False
        Me.ToolTipCPActive.SetToolTip(Me.BB077, resources.GetString("BB077.ToolTip"))
        Me.ToolTip1.SetToolTip(Me.BB077, resources.GetString("BB077.ToolTip1"))
        '
        'BB076
        '
        Me.BB076.BackColor = System.Drawing.SystemColors.Control
        Me.BB076.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB076.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB076, "BB076")
        Me.BB076.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB076.Name = "BB076"
        Me.BB076.ReadOnly = True
        Me.BB076.TabStop = False
        Me.ToolTipCP.SetToolTip(Me.BB076, resources.GetString("BB076.ToolTip"))
        Me.ToolTip1.SetToolTip(Me.BB076, resources.GetString("BB076.ToolTip1"))
        '
        'BB075
        '
        Me.BB075.BackColor = System.Drawing.SystemColors.Control
        Me.BB075.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB075.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB075, "BB075")
        Me.BB075.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB075.Name = "BB075"
        Me.BB075.ReadOnly = True
        Me.BB075.TabStop = False
        Me.ToolTipCP.SetToolTip(Me.BB075, resources.GetString("BB075.ToolTip"))
        Me.ToolTip1.SetToolTip(Me.BB075, resources.GetString("BB075.ToolTip1"))
        '
        'BB074
        '
        Me.BB074.BackColor = System.Drawing.SystemColors.Control
        Me.BB074.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB074.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB074, "BB074")
        Me.BB074.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB074.Name = "BB074"
        Me.BB074.ReadOnly = True
        Me.BB074.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BB074, resources.GetString("BB074.ToolTip"))
        '
        'BB073
        '
        Me.BB073.BackColor = System.Drawing.SystemColors.Control
        Me.BB073.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB073.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB073, "BB073")
        Me.BB073.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB073.Name = "BB073"
        Me.BB073.ReadOnly = True
        Me.BB073.TabStop = False
        Me.BB073.Tag = "ENABS"
        Me.ToolTip1.SetToolTip(Me.BB073, resources.GetString("BB073.ToolTip"))
        '
        'BB072
        '
        Me.BB072.BackColor = System.Drawing.SystemColors.Control
        Me.BB072.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB072.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB072, "BB072")
        Me.BB072.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB072.Name = "BB072"
        Me.BB072.ReadOnly = True
        Me.BB072.TabStop = False
        Me.BB072.Tag = "ENVCO"
        Me.ToolTip1.SetToolTip(Me.BB072, resources.GetString("BB072.ToolTip"))
        '
        'BB071
        '
        Me.BB071.BackColor = System.Drawing.SystemColors.Control
        Me.BB071.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB071.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB071, "BB071")
        Me.BB071.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB071.Name = "BB071"
        Me.BB071.ReadOnly = True
        Me.BB071.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BB071, resources.GetString("BB071.ToolTip"))
        '
        'BB067
        '
        Me.BB067.BackColor = System.Drawing.SystemColors.Control
        Me.BB067.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB067.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB067, "BB067")
        Me.BB067.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB067.Name = "BB067"
        Me.BB067.ReadOnly = True
        Me.BB067.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BB067, resources.GetString("BB067.ToolTip"))
        '
        'BB066
        '
        Me.BB066.BackColor = System.Drawing.SystemColors.Control
        Me.BB066.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB066.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB066, "BB066")
        Me.BB066.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB066.Name = "BB066"
        Me.BB066.ReadOnly = True
        Me.BB066.TabStop = False
        Me.ToolTipCPActive.SetToolTip(Me.BB066, resources.GetString("BB066.ToolTip"))
        Me.ToolTip1.SetToolTip(Me.BB066, resources.GetString("BB066.ToolTip1"))
        '
        'BB065
        '
        Me.BB065.BackColor = System.Drawing.SystemColors.Control
        Me.BB065.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB065.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB065, "BB065")
        Me.BB065.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB065.Name = "BB065"
        Me.BB065.ReadOnly = True
        Me.BB065.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BB065, resources.GetString("BB065.ToolTip"))
        '
        'BB064
        '
        Me.BB064.BackColor = System.Drawing.SystemColors.Control
        Me.BB064.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB064.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB064, "BB064")
        Me.BB064.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB064.Name = "BB064"
        Me.BB064.ReadOnly = True
        Me.BB064.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BB064, resources.GetString("BB064.ToolTip"))
        '
        'BB063
        '
        Me.BB063.BackColor = System.Drawing.SystemColors.Control
        Me.BB063.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB063.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB063, "BB063")
        Me.BB063.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB063.Name = "BB063"
        Me.BB063.ReadOnly = True
        Me.BB063.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BB063, resources.GetString("BB063.ToolTip"))
        '
        'BB062
        '
        Me.BB062.BackColor = System.Drawing.SystemColors.Control
        Me.BB062.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB062.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB062, "BB062")
        Me.BB062.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB062.Name = "BB062"
        Me.BB062.ReadOnly = True
        Me.BB062.TabStop = False
        Me.ToolTipCPActive.SetToolTip(Me.BB062, resources.GetString("BB062.ToolTip"))
        Me.ToolTip1.SetToolTip(Me.BB062, resources.GetString("BB062.ToolTip1"))
        '
        'BB061
        '
        Me.BB061.BackColor = System.Drawing.SystemColors.Control
        Me.BB061.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB061.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB061, "BB061")
        Me.BB061.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB061.Name = "BB061"
        Me.BB061.ReadOnly = True
        Me.BB061.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BB061, resources.GetString("BB061.ToolTip"))
        '
        'BB060
        '
        Me.BB060.BackColor = System.Drawing.SystemColors.Control
        Me.BB060.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB060.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB060, "BB060")
        Me.BB060.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB060.Name = "BB060"
        Me.BB060.ReadOnly = True
        Me.BB060.TabStop = False
        Me.ToolTipCPActive.SetToolTip(Me.BB060, resources.GetString("BB060.ToolTip"))
        Me.ToolTip1.SetToolTip(Me.BB060, resources.GetString("BB060.ToolTip1"))
        '
        'BB057
        '
        Me.BB057.BackColor = System.Drawing.SystemColors.Control
        Me.BB057.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB057.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB057, "BB057")
        Me.BB057.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB057.Name = "BB057"
        Me.BB057.ReadOnly = True
        Me.BB057.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BB057, resources.GetString("BB057.ToolTip"))
        '
        'BB056
        '
        Me.BB056.BackColor = System.Drawing.SystemColors.Control
        Me.BB056.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB056.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB056, "BB056")
        Me.BB056.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB056.Name = "BB056"
        Me.BB056.ReadOnly = True
        Me.BB056.TabStop = False
        Me.ToolTipCPActive.SetToolTip(Me.BB056, resources.GetString("BB056.ToolTip"))
        Me.ToolTip1.SetToolTip(Me.BB056, resources.GetString("BB056.ToolTip1"))
        '
        'BB055
        '
        Me.BB055.BackColor = System.Drawing.SystemColors.Control
        Me.BB055.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB055.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB055, "BB055")
        Me.BB055.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB055.Name = "BB055"
        Me.BB055.ReadOnly = True
        Me.BB055.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BB055, resources.GetString("BB055.ToolTip"))
        '
        'BB054
        '
        Me.BB054.BackColor = System.Drawing.SystemColors.Control
        Me.BB054.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB054.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB054, "BB054")
        Me.BB054.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB054.Name = "BB054"
        Me.BB054.ReadOnly = True
        Me.BB054.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BB054, resources.GetString("BB054.ToolTip"))
        '
        'BB053
        '
        Me.BB053.BackColor = System.Drawing.SystemColors.Control
        Me.BB053.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB053.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB053, "BB053")
        Me.BB053.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB053.Name = "BB053"
        Me.BB053.ReadOnly = True
        Me.BB053.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BB053, resources.GetString("BB053.ToolTip"))
        '
        'BB052
        '
        Me.BB052.BackColor = System.Drawing.SystemColors.Control
        Me.BB052.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB052.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB052, "BB052")
        Me.BB052.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB052.Name = "BB052"
        Me.BB052.ReadOnly = True
        Me.BB052.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BB052, resources.GetString("BB052.ToolTip"))
        '
        'BB051
        '
        Me.BB051.BackColor = System.Drawing.SystemColors.Control
        Me.BB051.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB051.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB051, "BB051")
        Me.BB051.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB051.Name = "BB051"
        Me.BB051.ReadOnly = True
        Me.BB051.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BB051, resources.GetString("BB051.ToolTip"))
        '
        'BB040
        '
        Me.BB040.BackColor = System.Drawing.SystemColors.Control
        Me.BB040.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB040.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB040, "BB040")
        Me.BB040.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB040.Name = "BB040"
        Me.BB040.ReadOnly = True
        Me.BB040.TabStop = False
        Me.ToolTipCP.SetToolTip(Me.BB040, resources.GetString("BB040.ToolTip"))
        Me.ToolTip1.SetToolTip(Me.BB040, resources.GetString("BB040.ToolTip1"))
        '
        'BB041
        '
        Me.BB041.BackColor = System.Drawing.SystemColors.Control
        Me.BB041.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB041.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB041, "BB041")
        Me.BB041.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB041.Name = "BB041"
        Me.BB041.ReadOnly = True
        Me.BB041.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BB041, resources.GetString("BB041.ToolTip"))
        '
        'BB042
        '
        Me.BB042.BackColor = System.Drawing.SystemColors.Control
        Me.BB042.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB042.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB042, "BB042")
        Me.BB042.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB042.Name = "BB042"
        Me.BB042.ReadOnly = True
        Me.BB042.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BB042, resources.GetString("BB042.ToolTip"))
        '
        'BB043
        '
        Me.BB043.BackColor = System.Drawing.SystemColors.Control
        Me.BB043.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB043.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB043, "BB043")
        Me.BB043.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB043.Name = "BB043"
        Me.BB043.ReadOnly = True
        Me.BB043.TabStop = False
        Me.ToolTipCPActive.SetToolTip(Me.BB043, resources.GetString("BB043.ToolTip"))
        Me.ToolTip1.SetToolTip(Me.BB043, resources.GetString("BB043.ToolTip1"))
        '
        'BB044
        '
        Me.BB044.BackColor = System.Drawing.SystemColors.Control
        Me.BB044.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB044.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB044, "BB044")
        Me.BB044.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB044.Name = "BB044"
        Me.BB044.ReadOnly = True
        Me.BB044.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BB044, resources.GetString("BB044.ToolTip"))
        '
        'BB045
        '
        Me.BB045.BackColor = System.Drawing.SystemColors.Control
        Me.BB045.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB045.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB045, "BB045")
        Me.BB045.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB045.Name = "BB045"
        Me.BB045.ReadOnly = True
        Me.BB045.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BB045, resources.GetString("BB045.ToolTip"))
        '
        'BB046
        '
        Me.BB046.BackColor = System.Drawing.SystemColors.Control
        Me.BB046.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB046.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB046, "BB046")
        Me.BB046.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB046.Name = "BB046"
        Me.BB046.ReadOnly = True
        Me.BB046.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BB046, resources.GetString("BB046.ToolTip"))
        '
        'BB047
        '
        Me.BB047.BackColor = System.Drawing.SystemColors.Control
        Me.BB047.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB047.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB047, "BB047")
        Me.BB047.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB047.Name = "BB047"
        Me.BB047.ReadOnly = True
        Me.BB047.TabStop = False
        Me.ToolTipCPActive.SetToolTip(Me.BB047, resources.GetString("BB047.ToolTip"))
        Me.ToolTip1.SetToolTip(Me.BB047, resources.GetString("BB047.ToolTip1"))
        '
        'BB037
        '
        Me.BB037.BackColor = System.Drawing.SystemColors.Control
        Me.BB037.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB037.CausesValidation = False
        Me.BB037.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB037, "BB037")
        Me.BB037.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB037.Name = "BB037"
        Me.BB037.ReadOnly = True
        Me.BB037.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BB037, resources.GetString("BB037.ToolTip"))
        '
        'BB036
        '
        Me.BB036.BackColor = System.Drawing.SystemColors.Control
        Me.BB036.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB036.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB036, "BB036")
        Me.BB036.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB036.Name = "BB036"
        Me.BB036.ReadOnly = True
        Me.BB036.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BB036, resources.GetString("BB036.ToolTip"))
        '
        'BB035
        '
        Me.BB035.BackColor = System.Drawing.SystemColors.Control
        Me.BB035.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB035.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB035, "BB035")
        Me.BB035.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB035.Name = "BB035"
        Me.BB035.ReadOnly = True
        Me.BB035.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BB035, resources.GetString("BB035.ToolTip"))
        '
        'BB034
        '
        Me.BB034.BackColor = System.Drawing.SystemColors.Control
        Me.BB034.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB034.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB034, "BB034")
        Me.BB034.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB034.Name = "BB034"
        Me.BB034.ReadOnly = True
        Me.BB034.TabStop = False
        Me.ToolTipCP.SetToolTip(Me.BB034, resources.GetString("BB034.ToolTip"))
        Me.ToolTip1.SetToolTip(Me.BB034, resources.GetString("BB034.ToolTip1"))
        '
        'BB033
        '
        Me.BB033.BackColor = System.Drawing.SystemColors.Control
        Me.BB033.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB033.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB033, "BB033")
        Me.BB033.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB033.Name = "BB033"
        Me.BB033.ReadOnly = True
        Me.BB033.TabStop = False
        Me.ToolTipCPActive.SetToolTip(Me.BB033, resources.GetString("BB033.ToolTip"))
        Me.ToolTip1.SetToolTip(Me.BB033, resources.GetString("BB033.ToolTip1"))
        '
        'BB032
        '
        Me.BB032.BackColor = System.Drawing.SystemColors.Control
        Me.BB032.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB032.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB032, "BB032")
        Me.BB032.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB032.Name = "BB032"
        Me.BB032.ReadOnly = True
        Me.BB032.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BB032, resources.GetString("BB032.ToolTip"))
        '
        'BB070
        '
        Me.BB070.BackColor = System.Drawing.SystemColors.Control
        Me.BB070.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB070.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB070, "BB070")
        Me.BB070.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB070.Name = "BB070"
        Me.BB070.ReadOnly = True
        Me.BB070.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BB070, resources.GetString("BB070.ToolTip"))
        '
        'BB050
        '
        Me.BB050.BackColor = System.Drawing.SystemColors.Control
        Me.BB050.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB050.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB050, "BB050")
        Me.BB050.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB050.Name = "BB050"
        Me.BB050.ReadOnly = True
        Me.BB050.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BB050, resources.GetString("BB050.ToolTip"))
        '
        'BB030
        '
        Me.BB030.BackColor = System.Drawing.SystemColors.Control
        Me.BB030.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB030.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB030, "BB030")
        Me.BB030.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB030.Name = "BB030"
        Me.BB030.ReadOnly = True
        Me.BB030.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BB030, resources.GetString("BB030.ToolTip"))
        '
        'BB031
        '
        Me.BB031.BackColor = System.Drawing.SystemColors.Control
        Me.BB031.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB031.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB031, "BB031")
        Me.BB031.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB031.Name = "BB031"
        Me.BB031.ReadOnly = True
        Me.BB031.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BB031, resources.GetString("BB031.ToolTip"))
        '
        'BB016
        '
        Me.BB016.BackColor = System.Drawing.SystemColors.Control
        Me.BB016.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB016.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB016, "BB016")
        Me.BB016.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB016.Name = "BB016"
        Me.BB016.ReadOnly = True
        Me.BB016.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BB016, resources.GetString("BB016.ToolTip"))
        '
        'BB017
        '
        Me.BB017.BackColor = System.Drawing.SystemColors.Control
        Me.BB017.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB017.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB017, "BB017")
        Me.BB017.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB017.Name = "BB017"
        Me.BB017.ReadOnly = True
        Me.BB017.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BB017, resources.GetString("BB017.ToolTip"))
        '
        'BB014
        '
        Me.BB014.BackColor = System.Drawing.SystemColors.Control
        Me.BB014.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB014.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB014, "BB014")
        Me.BB014.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB014.Name = "BB014"
        Me.BB014.ReadOnly = True
        Me.BB014.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BB014, resources.GetString("BB014.ToolTip"))
        '
        'BB015
        '
        Me.BB015.BackColor = System.Drawing.SystemColors.Control
        Me.BB015.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB015.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB015, "BB015")
        Me.BB015.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB015.Name = "BB015"
        Me.BB015.ReadOnly = True
        Me.BB015.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BB015, resources.GetString("BB015.ToolTip"))
        '
        'BB012
        '
        Me.BB012.BackColor = System.Drawing.SystemColors.Control
        Me.BB012.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB012.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB012, "BB012")
        Me.BB012.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB012.Name = "BB012"
        Me.BB012.ReadOnly = True
        Me.BB012.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BB012, resources.GetString("BB012.ToolTip"))
        '
        'BB013
        '
        Me.BB013.BackColor = System.Drawing.SystemColors.Control
        Me.BB013.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB013.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB013, "BB013")
        Me.BB013.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB013.Name = "BB013"
        Me.BB013.ReadOnly = True
        Me.BB013.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BB013, resources.GetString("BB013.ToolTip"))
        '
        'BB010
        '
        Me.BB010.BackColor = System.Drawing.SystemColors.Control
        Me.BB010.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB010.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB010, "BB010")
        Me.BB010.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB010.Name = "BB010"
        Me.BB010.ReadOnly = True
        Me.BB010.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BB010, resources.GetString("BB010.ToolTip"))
        '
        'BB011
        '
        Me.BB011.BackColor = System.Drawing.SystemColors.Control
        Me.BB011.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB011.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB011, "BB011")
        Me.BB011.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB011.Name = "BB011"
        Me.BB011.ReadOnly = True
        Me.BB011.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BB011, resources.GetString("BB011.ToolTip"))
        '
        'BB006
        '
        Me.BB006.BackColor = System.Drawing.SystemColors.Control
        Me.BB006.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB006.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB006, "BB006")
        Me.BB006.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB006.Name = "BB006"
        Me.BB006.ReadOnly = True
        Me.BB006.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BB006, resources.GetString("BB006.ToolTip"))
        '
        'BB007
        '
        Me.BB007.BackColor = System.Drawing.SystemColors.Control
        Me.BB007.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB007.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB007, "BB007")
        Me.BB007.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB007.Name = "BB007"
        Me.BB007.ReadOnly = True
        Me.BB007.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BB007, resources.GetString("BB007.ToolTip"))
        '
        'BB004
        '
        Me.BB004.BackColor = System.Drawing.SystemColors.Control
        Me.BB004.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB004.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB004, "BB004")
        Me.BB004.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB004.Name = "BB004"
        Me.BB004.ReadOnly = True
        Me.BB004.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BB004, resources.GetString("BB004.ToolTip"))
        '
        'BB005
        '
        Me.BB005.BackColor = System.Drawing.SystemColors.Control
        Me.BB005.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB005.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB005, "BB005")
        Me.BB005.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB005.Name = "BB005"
        Me.BB005.ReadOnly = True
        Me.BB005.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BB005, resources.GetString("BB005.ToolTip"))
        '
        'BB002
        '
        Me.BB002.BackColor = System.Drawing.SystemColors.Control
        Me.BB002.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB002.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB002, "BB002")
        Me.BB002.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB002.Name = "BB002"
        Me.BB002.ReadOnly = True
        Me.BB002.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BB002, resources.GetString("BB002.ToolTip"))
        '
        'BB003
        '
        Me.BB003.BackColor = System.Drawing.SystemColors.Control
        Me.BB003.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB003.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB003, "BB003")
        Me.BB003.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB003.Name = "BB003"
        Me.BB003.ReadOnly = True
        Me.BB003.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BB003, resources.GetString("BB003.ToolTip"))
        '
        'BB000
        '
        Me.BB000.BackColor = System.Drawing.SystemColors.Control
        Me.BB000.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB000.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB000, "BB000")
        Me.BB000.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB000.Name = "BB000"
        Me.BB000.ReadOnly = True
        Me.BB000.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BB000, resources.GetString("BB000.ToolTip"))
        '
        'BB001
        '
        Me.BB001.BackColor = System.Drawing.SystemColors.Control
        Me.BB001.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB001.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB001, "BB001")
        Me.BB001.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB001.Name = "BB001"
        Me.BB001.ReadOnly = True
        Me.BB001.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BB001, resources.GetString("BB001.ToolTip"))
        '
        'TextBox13
        '
        Me.TextBox13.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox13.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.TextBox13, "TextBox13")
        Me.TextBox13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.ReadOnly = True
        Me.TextBox13.TabStop = False
        '
        'TextBox14
        '
        Me.TextBox14.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox14.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.TextBox14, "TextBox14")
        Me.TextBox14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.ReadOnly = True
        Me.TextBox14.TabStop = False
        '
        'TextBox16
        '
        Me.TextBox16.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox16.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.TextBox16, "TextBox16")
        Me.TextBox16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.ReadOnly = True
        Me.TextBox16.TabStop = False
        '
        'TextBox18
        '
        Me.TextBox18.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox18.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.TextBox18, "TextBox18")
        Me.TextBox18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.ReadOnly = True
        Me.TextBox18.TabStop = False
        '
        'TextBox20
        '
        Me.TextBox20.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox20.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.TextBox20, "TextBox20")
        Me.TextBox20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.ReadOnly = True
        Me.TextBox20.TabStop = False
        '
        'TextBox22
        '
        Me.TextBox22.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox22.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.TextBox22, "TextBox22")
        Me.TextBox22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.ReadOnly = True
        Me.TextBox22.TabStop = False
        '
        'TextBox24
        '
        Me.TextBox24.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox24.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.TextBox24, "TextBox24")
        Me.TextBox24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.ReadOnly = True
        Me.TextBox24.TabStop = False
        '
        'TextBox26
        '
        Me.TextBox26.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox26.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.TextBox26, "TextBox26")
        Me.TextBox26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.ReadOnly = True
        Me.TextBox26.TabStop = False
        '
        'BB026
        '
        Me.BB026.BackColor = System.Drawing.SystemColors.Control
        Me.BB026.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB026.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB026, "BB026")
        Me.BB026.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB026.Name = "BB026"
        Me.BB026.ReadOnly = True
        Me.BB026.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BB026, resources.GetString("BB026.ToolTip"))
        '
        'BB027
        '
        Me.BB027.BackColor = System.Drawing.SystemColors.Control
        Me.BB027.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB027.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB027, "BB027")
        Me.BB027.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB027.Name = "BB027"
        Me.BB027.ReadOnly = True
        Me.BB027.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BB027, resources.GetString("BB027.ToolTip"))
        '
        'BB024
        '
        Me.BB024.BackColor = System.Drawing.SystemColors.Control
        Me.BB024.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB024.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB024, "BB024")
        Me.BB024.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB024.Name = "BB024"
        Me.BB024.ReadOnly = True
        Me.BB024.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BB024, resources.GetString("BB024.ToolTip"))
        '
        'BB025
        '
        Me.BB025.BackColor = System.Drawing.SystemColors.Control
        Me.BB025.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB025.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB025, "BB025")
        Me.BB025.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB025.Name = "BB025"
        Me.BB025.ReadOnly = True
        Me.BB025.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BB025, resources.GetString("BB025.ToolTip"))
        '
        'BB022
        '
        Me.BB022.BackColor = System.Drawing.SystemColors.Control
        Me.BB022.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB022.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB022, "BB022")
        Me.BB022.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB022.Name = "BB022"
        Me.BB022.ReadOnly = True
        Me.BB022.TabStop = False
        Me.ToolTipCP.SetToolTip(Me.BB022, resources.GetString("BB022.ToolTip"))
        Me.ToolTip1.SetToolTip(Me.BB022, resources.GetString("BB022.ToolTip1"))
        '
        'BB023
        '
        Me.BB023.BackColor = System.Drawing.SystemColors.Control
        Me.BB023.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB023.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB023, "BB023")
        Me.BB023.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB023.Name = "BB023"
        Me.BB023.ReadOnly = True
        Me.BB023.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BB023, resources.GetString("BB023.ToolTip"))
        '
        'BB020
        '
        Me.BB020.BackColor = System.Drawing.SystemColors.Control
        Me.BB020.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB020.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB020, "BB020")
        Me.BB020.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB020.Name = "BB020"
        Me.BB020.ReadOnly = True
        Me.BB020.TabStop = False
        Me.ToolTipCP.SetToolTip(Me.BB020, resources.GetString("BB020.ToolTip"))
        Me.ToolTip1.SetToolTip(Me.BB020, resources.GetString("BB020.ToolTip1"))
        '
        'BB021
        '
        Me.BB021.BackColor = System.Drawing.SystemColors.Control
        Me.BB021.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB021.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB021, "BB021")
        Me.BB021.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB021.Name = "BB021"
        Me.BB021.ReadOnly = True
        Me.BB021.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BB021, resources.GetString("BB021.ToolTip"))
        '
        'WrAllButton
        '
        resources.ApplyResources(Me.WrAllButton, "WrAllButton")
        Me.WrAllButton.Image = My.Resources.Resources.write_chip
        Me.WrAllButton.Name = "WrAllButton"
        Me.ToolTip1.SetToolTip(Me.WrAllButton, resources.GetString("WrAllButton.ToolTip"))
        Me.WrAllButton.UseVisualStyleBackColor = True
        '
        'RdAllButton
        '
        resources.ApplyResources(Me.RdAllButton, "RdAllButton")
        Me.RdAllButton.Image = My.Resources.Resources.read_chip
        Me.RdAllButton.Name = "RdAllButton"
        Me.ToolTip1.SetToolTip(Me.RdAllButton, resources.GetString("RdAllButton.ToolTip"))
        Me.RdAllButton.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox10.Controls.Add(Me.ValBox)
        Me.GroupBox10.Controls.Add(Me.HexDecGroupBox)
        Me.GroupBox10.Controls.Add(Me.REGBox)
        Me.GroupBox10.Controls.Add(Me.h07Box)
        Me.GroupBox10.Controls.Add(Me.Rd07Button)
        Me.GroupBox10.Controls.Add(Me.TBR7)
        Me.GroupBox10.Controls.Add(Me.Wr06Button)
        Me.GroupBox10.Controls.Add(Me.h06Box)
        Me.GroupBox10.Controls.Add(Me.Rd06Button)
        Me.GroupBox10.Controls.Add(Me.TBR6)
        Me.GroupBox10.Controls.Add(Me.Wr05Button)
        Me.GroupBox10.Controls.Add(Me.h05Box)
        Me.GroupBox10.Controls.Add(Me.Rd05Button)
        Me.GroupBox10.Controls.Add(Me.TBR5)
        Me.GroupBox10.Controls.Add(Me.Wr04Button)
        Me.GroupBox10.Controls.Add(Me.h04Box)
        Me.GroupBox10.Controls.Add(Me.Rd04Button)
        Me.GroupBox10.Controls.Add(Me.TBR4)
        Me.GroupBox10.Controls.Add(Me.Wr03Button)
        Me.GroupBox10.Controls.Add(Me.h03Box)
        Me.GroupBox10.Controls.Add(Me.Rd03Button)
        Me.GroupBox10.Controls.Add(Me.TBR3)
        Me.GroupBox10.Controls.Add(Me.Wr02Button)
        Me.GroupBox10.Controls.Add(Me.h02Box)
        Me.GroupBox10.Controls.Add(Me.Rd02Button)
        Me.GroupBox10.Controls.Add(Me.TBR2)
        Me.GroupBox10.Controls.Add(Me.Wr00Button)
        Me.GroupBox10.Controls.Add(Me.Wr01Button)
        Me.GroupBox10.Controls.Add(Me.h01Box)
        Me.GroupBox10.Controls.Add(Me.Rd01Button)
        Me.GroupBox10.Controls.Add(Me.TBR1)
        Me.GroupBox10.Controls.Add(Me.Rd00Button)
        Me.GroupBox10.Controls.Add(Me.h00Box)
        Me.GroupBox10.Controls.Add(Me.TBR0)
        resources.ApplyResources(Me.GroupBox10, "GroupBox10")
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.TabStop = False
        '
        'ValBox
        '
        Me.ValBox.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.ValBox, "ValBox")
        Me.ValBox.Name = "ValBox"
        Me.ValBox.ReadOnly = True
        Me.ValBox.TabStop = False
        '
        'HexDecGroupBox
        '
        Me.HexDecGroupBox.BackColor = System.Drawing.Color.Transparent
        Me.HexDecGroupBox.Controls.Add(Me.DecButton)
        Me.HexDecGroupBox.Controls.Add(Me.HexButton)
        resources.ApplyResources(Me.HexDecGroupBox, "HexDecGroupBox")
        Me.HexDecGroupBox.Name = "HexDecGroupBox"
        Me.HexDecGroupBox.TabStop = False
        '
        'DecButton
        '
        resources.ApplyResources(Me.DecButton, "DecButton")
        Me.DecButton.Name = "DecButton"
        Me.DecButton.TabStop = True
        Me.ToolTip1.SetToolTip(Me.DecButton, resources.GetString("DecButton.ToolTip"))
        Me.DecButton.UseVisualStyleBackColor = True
        '
        'HexButton
        '
        resources.ApplyResources(Me.HexButton, "HexButton")
        Me.HexButton.Checked = True
        Me.HexButton.Name = "HexButton"
        Me.HexButton.TabStop = True
        Me.ToolTip1.SetToolTip(Me.HexButton, resources.GetString("HexButton.ToolTip"))
        Me.HexButton.UseVisualStyleBackColor = True
        '
        'REGBox
        '
        Me.REGBox.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.REGBox, "REGBox")
        Me.REGBox.Name = "REGBox"
        Me.REGBox.ReadOnly = True
        Me.REGBox.TabStop = False
        '
        'h07Box
        '
        Me.h07Box.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.h07Box, "h07Box")
        Me.h07Box.Name = "h07Box"
        Me.h07Box.ReadOnly = True
        Me.h07Box.TabStop = False
        '
        'Rd07Button
        '
        resources.ApplyResources(Me.Rd07Button, "Rd07Button")
        Me.Rd07Button.Name = "Rd07Button"
        Me.Rd07Button.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Rd07Button, resources.GetString("Rd07Button.ToolTip"))
        Me.Rd07Button.UseVisualStyleBackColor = True
        '
        'TBR7
        '
        resources.ApplyResources(Me.TBR7, "TBR7")
        Me.TBR7.Name = "TBR7"
        Me.ToolTipCP.SetToolTip(Me.TBR7, resources.GetString("TBR7.ToolTip"))
        '
        'Wr06Button
        '
        resources.ApplyResources(Me.Wr06Button, "Wr06Button")
        Me.Wr06Button.Name = "Wr06Button"
        Me.Wr06Button.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Wr06Button, resources.GetString("Wr06Button.ToolTip"))
        Me.Wr06Button.UseVisualStyleBackColor = True
        '
        'h06Box
        '
        Me.h06Box.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.h06Box, "h06Box")
        Me.h06Box.Name = "h06Box"
        Me.h06Box.ReadOnly = True
        Me.h06Box.TabStop = False
        '
        'Rd06Button
        '
        resources.ApplyResources(Me.Rd06Button, "Rd06Button")
        Me.Rd06Button.Name = "Rd06Button"
        Me.Rd06Button.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Rd06Button, resources.GetString("Rd06Button.ToolTip"))
        Me.Rd06Button.UseVisualStyleBackColor = True
        '
        'TBR6
        '
        resources.ApplyResources(Me.TBR6, "TBR6")
        Me.TBR6.Name = "TBR6"
        Me.ToolTip1.SetToolTip(Me.TBR6, resources.GetString("TBR6.ToolTip"))
        '
        'Wr05Button
        '
        resources.ApplyResources(Me.Wr05Button, "Wr05Button")
        Me.Wr05Button.Name = "Wr05Button"
        Me.Wr05Button.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Wr05Button, resources.GetString("Wr05Button.ToolTip"))
        Me.Wr05Button.UseVisualStyleBackColor = True
        '
        'h05Box
        '
        Me.h05Box.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.h05Box, "h05Box")
        Me.h05Box.Name = "h05Box"
        Me.h05Box.ReadOnly = True
        Me.h05Box.TabStop = False
        '
        'Rd05Button
        '
        resources.ApplyResources(Me.Rd05Button, "Rd05Button")
        Me.Rd05Button.Name = "Rd05Button"
        Me.Rd05Button.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Rd05Button, resources.GetString("Rd05Button.ToolTip"))
        Me.Rd05Button.UseVisualStyleBackColor = True
        '
        'TBR5
        '
        resources.ApplyResources(Me.TBR5, "TBR5")
        Me.TBR5.Name = "TBR5"
        Me.ToolTip1.SetToolTip(Me.TBR5, resources.GetString("TBR5.ToolTip"))
        '
        'Wr04Button
        '
        resources.ApplyResources(Me.Wr04Button, "Wr04Button")
        Me.Wr04Button.Name = "Wr04Button"
        Me.Wr04Button.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Wr04Button, resources.GetString("Wr04Button.ToolTip"))
        Me.Wr04Button.UseVisualStyleBackColor = True
        '
        'h04Box
        '
        Me.h04Box.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.h04Box, "h04Box")
        Me.h04Box.Name = "h04Box"
        Me.h04Box.ReadOnly = True
        Me.h04Box.TabStop = False
        '
        'Rd04Button
        '
        resources.ApplyResources(Me.Rd04Button, "Rd04Button")
        Me.Rd04Button.Name = "Rd04Button"
        Me.Rd04Button.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Rd04Button, resources.GetString("Rd04Button.ToolTip"))
        Me.Rd04Button.UseVisualStyleBackColor = True
        '
        'TBR4
        '
        resources.ApplyResources(Me.TBR4, "TBR4")
        Me.TBR4.Name = "TBR4"
        Me.ToolTip1.SetToolTip(Me.TBR4, resources.GetString("TBR4.ToolTip"))
        '
        'Wr03Button
        '
        resources.ApplyResources(Me.Wr03Button, "Wr03Button")
        Me.Wr03Button.Name = "Wr03Button"
        Me.Wr03Button.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Wr03Button, resources.GetString("Wr03Button.ToolTip"))
        Me.Wr03Button.UseVisualStyleBackColor = True
        '
        'h03Box
        '
        Me.h03Box.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.h03Box, "h03Box")
        Me.h03Box.Name = "h03Box"
        Me.h03Box.ReadOnly = True
        Me.h03Box.TabStop = False
        '
        'Rd03Button
        '
        resources.ApplyResources(Me.Rd03Button, "Rd03Button")
        Me.Rd03Button.Name = "Rd03Button"
        Me.Rd03Button.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Rd03Button, resources.GetString("Rd03Button.ToolTip"))
        Me.Rd03Button.UseVisualStyleBackColor = True
        '
        'TBR3
        '
        resources.ApplyResources(Me.TBR3, "TBR3")
        Me.TBR3.Name = "TBR3"
        Me.ToolTip1.SetToolTip(Me.TBR3, resources.GetString("TBR3.ToolTip"))
        '
        'Wr02Button
        '
        resources.ApplyResources(Me.Wr02Button, "Wr02Button")
        Me.Wr02Button.Name = "Wr02Button"
        Me.Wr02Button.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Wr02Button, resources.GetString("Wr02Button.ToolTip"))
        Me.Wr02Button.UseVisualStyleBackColor = True
        '
        'h02Box
        '
        Me.h02Box.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.h02Box, "h02Box")
        Me.h02Box.Name = "h02Box"
        Me.h02Box.ReadOnly = True
        Me.h02Box.TabStop = False
        '
        'Rd02Button
        '
        resources.ApplyResources(Me.Rd02Button, "Rd02Button")
        Me.Rd02Button.Name = "Rd02Button"
        Me.Rd02Button.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Rd02Button, resources.GetString("Rd02Button.ToolTip"))
        Me.Rd02Button.UseVisualStyleBackColor = True
        '
        'TBR2
        '
        resources.ApplyResources(Me.TBR2, "TBR2")
        Me.TBR2.Name = "TBR2"
        Me.ToolTip1.SetToolTip(Me.TBR2, resources.GetString("TBR2.ToolTip"))
        '
        'Wr00Button
        '
        resources.ApplyResources(Me.Wr00Button, "Wr00Button")
        Me.Wr00Button.Name = "Wr00Button"
        Me.Wr00Button.TabStop = False
        Me.Wr00Button.UseVisualStyleBackColor = True
        '
        'Wr01Button
        '
        resources.ApplyResources(Me.Wr01Button, "Wr01Button")
        Me.Wr01Button.Name = "Wr01Button"
        Me.Wr01Button.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Wr01Button, resources.GetString("Wr01Button.ToolTip"))
        Me.Wr01Button.UseVisualStyleBackColor = True
        '
        'h01Box
        '
        Me.h01Box.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.h01Box, "h01Box")
        Me.h01Box.Name = "h01Box"
        Me.h01Box.ReadOnly = True
        Me.h01Box.TabStop = False
        '
        'Rd01Button
        '
        resources.ApplyResources(Me.Rd01Button, "Rd01Button")
        Me.Rd01Button.Name = "Rd01Button"
        Me.Rd01Button.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Rd01Button, resources.GetString("Rd01Button.ToolTip"))
        Me.Rd01Button.UseVisualStyleBackColor = True
        '
        'TBR1
        '
        resources.ApplyResources(Me.TBR1, "TBR1")
        Me.TBR1.Name = "TBR1"
        Me.ToolTip1.SetToolTip(Me.TBR1, resources.GetString("TBR1.ToolTip"))
        '
        'Rd00Button
        '
        resources.ApplyResources(Me.Rd00Button, "Rd00Button")
        Me.Rd00Button.Name = "Rd00Button"
        Me.Rd00Button.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Rd00Button, resources.GetString("Rd00Button.ToolTip"))
        Me.Rd00Button.UseVisualStyleBackColor = True
        '
        'h00Box
        '
        Me.h00Box.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.h00Box, "h00Box")
        Me.h00Box.Name = "h00Box"
        Me.h00Box.ReadOnly = True
        Me.h00Box.TabStop = False
        '
        'TBR0
        '
        Me.TBR0.BackColor = System.Drawing.SystemColors.Window
        Me.TBR0.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.TBR0, "TBR0")
        Me.TBR0.Name = "TBR0"
        Me.TBR0.ReadOnly = True
        Me.TBR0.TabStop = False
        Me.ToolTip1.SetToolTip(Me.TBR0, resources.GetString("TBR0.ToolTip"))
        '
        'HiddenTabPage
        '
        Me.HiddenTabPage.BackColor = System.Drawing.Color.WhiteSmoke
        Me.HiddenTabPage.Controls.Add(Me.Label2)
        Me.HiddenTabPage.Controls.Add(Me.GroupBox7)
        Me.HiddenTabPage.Controls.Add(Me.WrAllHiddenButton)
        Me.HiddenTabPage.Controls.Add(Me.RdAllHiddenButton)
        Me.HiddenTabPage.Controls.Add(Me.GroupBox8)
        resources.ApplyResources(Me.HiddenTabPage, "HiddenTabPage")
        Me.HiddenTabPage.Name = "HiddenTabPage"
        Me.HiddenTabPage.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Name = "Label2"
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox7.Controls.Add(Me.BB216)
        Me.GroupBox7.Controls.Add(Me.BB217)
        Me.GroupBox7.Controls.Add(Me.BB214)
        Me.GroupBox7.Controls.Add(Me.BB215)
        Me.GroupBox7.Controls.Add(Me.BB212)
        Me.GroupBox7.Controls.Add(Me.BB213)
        Me.GroupBox7.Controls.Add(Me.BB210)
        Me.GroupBox7.Controls.Add(Me.BB211)
        Me.GroupBox7.Controls.Add(Me.BB206)
        Me.GroupBox7.Controls.Add(Me.BB207)
        Me.GroupBox7.Controls.Add(Me.BB204)
        Me.GroupBox7.Controls.Add(Me.BB205)
        Me.GroupBox7.Controls.Add(Me.BB202)
        Me.GroupBox7.Controls.Add(Me.BB203)
        Me.GroupBox7.Controls.Add(Me.BB200)
        Me.GroupBox7.Controls.Add(Me.BB201)
        Me.GroupBox7.Controls.Add(Me.TextBox100)
        Me.GroupBox7.Controls.Add(Me.TextBox101)
        Me.GroupBox7.Controls.Add(Me.TextBox102)
        Me.GroupBox7.Controls.Add(Me.TextBox103)
        Me.GroupBox7.Controls.Add(Me.TextBox104)
        Me.GroupBox7.Controls.Add(Me.TextBox105)
        Me.GroupBox7.Controls.Add(Me.TextBox106)
        Me.GroupBox7.Controls.Add(Me.TextBox107)
        resources.ApplyResources(Me.GroupBox7, "GroupBox7")
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.TabStop = False
        '
        'BB216
        '
        Me.BB216.BackColor = System.Drawing.SystemColors.Control
        Me.BB216.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB216.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB216, "BB216")
        Me.BB216.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB216.Name = "BB216"
        Me.BB216.ReadOnly = True
        Me.BB216.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BB216, resources.GetString("BB216.ToolTip"))
        '
        'BB217
        '
        Me.BB217.BackColor = System.Drawing.SystemColors.Control
        Me.BB217.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB217.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB217, "BB217")
        Me.BB217.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB217.Name = "BB217"
        Me.BB217.ReadOnly = True
        Me.BB217.TabStop = False
        Me.ToolTipCP.SetToolTip(Me.BB217, resources.GetString("BB217.ToolTip"))
        Me.ToolTip1.SetToolTip(Me.BB217, resources.GetString("BB217.ToolTip1"))
        '
        'BB214
        '
        Me.BB214.BackColor = System.Drawing.SystemColors.Control
        Me.BB214.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB214.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB214, "BB214")
        Me.BB214.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB214.Name = "BB214"
        Me.BB214.ReadOnly = True
        Me.BB214.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BB214, resources.GetString("BB214.ToolTip"))
        '
        'BB215
        '
        Me.BB215.BackColor = System.Drawing.SystemColors.Control
        Me.BB215.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB215.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB215, "BB215")
        Me.BB215.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB215.Name = "BB215"
        Me.BB215.ReadOnly = True
        Me.BB215.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BB215, resources.GetString("BB215.ToolTip"))
        '
        'BB212
        '
        Me.BB212.BackColor = System.Drawing.SystemColors.Control
        Me.BB212.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB212.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB212, "BB212")
        Me.BB212.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB212.Name = "BB212"
        Me.BB212.ReadOnly = True
        Me.BB212.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BB212, resources.GetString("BB212.ToolTip"))
        '
        'BB213
        '
        Me.BB213.BackColor = System.Drawing.SystemColors.Control
        Me.BB213.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB213.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB213, "BB213")
        Me.BB213.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB213.Name = "BB213"
        Me.BB213.ReadOnly = True
        Me.BB213.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BB213, resources.GetString("BB213.ToolTip"))
        '
        'BB210
        '
        Me.BB210.BackColor = System.Drawing.SystemColors.Control
        Me.BB210.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB210.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB210, "BB210")
        Me.BB210.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB210.Name = "BB210"
        Me.BB210.ReadOnly = True
        Me.BB210.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BB210, resources.GetString("BB210.ToolTip"))
        '
        'BB211
        '
        Me.BB211.BackColor = System.Drawing.SystemColors.Control
        Me.BB211.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB211.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB211, "BB211")
        Me.BB211.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB211.Name = "BB211"
        Me.BB211.ReadOnly = True
        Me.BB211.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BB211, resources.GetString("BB211.ToolTip"))
        '
        'BB206
        '
        Me.BB206.BackColor = System.Drawing.SystemColors.Control
        Me.BB206.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB206.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB206, "BB206")
        Me.BB206.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB206.Name = "BB206"
        Me.BB206.ReadOnly = True
        Me.BB206.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BB206, resources.GetString("BB206.ToolTip"))
        '
        'BB207
        '
        Me.BB207.BackColor = System.Drawing.SystemColors.Control
        Me.BB207.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB207.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB207, "BB207")
        Me.BB207.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB207.Name = "BB207"
        Me.BB207.ReadOnly = True
        Me.BB207.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BB207, resources.GetString("BB207.ToolTip"))
        '
        'BB204
        '
        Me.BB204.BackColor = System.Drawing.SystemColors.Control
        Me.BB204.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB204.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB204, "BB204")
        Me.BB204.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB204.Name = "BB204"
        Me.BB204.ReadOnly = True
        Me.BB204.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BB204, resources.GetString("BB204.ToolTip"))
        '
        'BB205
        '
        Me.BB205.BackColor = System.Drawing.SystemColors.Control
        Me.BB205.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB205.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB205, "BB205")
        Me.BB205.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB205.Name = "BB205"
        Me.BB205.ReadOnly = True
        Me.BB205.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BB205, resources.GetString("BB205.ToolTip"))
        '
        'BB202
        '
        Me.BB202.BackColor = System.Drawing.SystemColors.Control
        Me.BB202.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB202.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB202, "BB202")
        Me.BB202.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB202.Name = "BB202"
        Me.BB202.ReadOnly = True
        Me.BB202.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BB202, resources.GetString("BB202.ToolTip"))
        '
        'BB203
        '
        Me.BB203.BackColor = System.Drawing.SystemColors.Control
        Me.BB203.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB203.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB203, "BB203")
        Me.BB203.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB203.Name = "BB203"
        Me.BB203.ReadOnly = True
        Me.BB203.TabStop = False
        Me.ToolTipCPActive.SetToolTip(Me.BB203, resources.GetString("BB203.ToolTip"))
        Me.ToolTip1.SetToolTip(Me.BB203, resources.GetString("BB203.ToolTip1"))
        '
        'BB200
        '
        Me.BB200.BackColor = System.Drawing.SystemColors.Control
        Me.BB200.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB200.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB200, "BB200")
        Me.BB200.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB200.Name = "BB200"
        Me.BB200.ReadOnly = True
        Me.BB200.TabStop = False
        Me.ToolTipCP.SetToolTip(Me.BB200, resources.GetString("BB200.ToolTip"))
        Me.ToolTip1.SetToolTip(Me.BB200, resources.GetString("BB200.ToolTip1"))
        '
        'BB201
        '
        Me.BB201.BackColor = System.Drawing.SystemColors.Control
        Me.BB201.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BB201.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BB201, "BB201")
        Me.BB201.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BB201.Name = "BB201"
        Me.BB201.ReadOnly = True
        Me.BB201.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BB201, resources.GetString("BB201.ToolTip"))
        '
        'TextBox100
        '
        Me.TextBox100.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox100.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.TextBox100, "TextBox100")
        Me.TextBox100.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.ReadOnly = True
        Me.TextBox100.TabStop = False
        '
        'TextBox101
        '
        Me.TextBox101.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox101.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.TextBox101, "TextBox101")
        Me.TextBox101.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.ReadOnly = True
        Me.TextBox101.TabStop = False
        '
        'TextBox102
        '
        Me.TextBox102.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox102.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.TextBox102, "TextBox102")
        Me.TextBox102.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.ReadOnly = True
        Me.TextBox102.TabStop = False
        '
        'TextBox103
        '
        Me.TextBox103.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox103.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.TextBox103, "TextBox103")
        Me.TextBox103.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.ReadOnly = True
        Me.TextBox103.TabStop = False
        '
        'TextBox104
        '
        Me.TextBox104.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox104.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox104.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.TextBox104, "TextBox104")
        Me.TextBox104.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.ReadOnly = True
        Me.TextBox104.TabStop = False
        '
        'TextBox105
        '
        Me.TextBox105.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox105.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox105.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.TextBox105, "TextBox105")
        Me.TextBox105.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.ReadOnly = True
        Me.TextBox105.TabStop = False
        '
        'TextBox106
        '
        Me.TextBox106.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox106.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.TextBox106, "TextBox106")
        Me.TextBox106.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.ReadOnly = True
        Me.TextBox106.TabStop = False
        '
        'TextBox107
        '
        Me.TextBox107.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox107.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.TextBox107, "TextBox107")
        Me.TextBox107.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.ReadOnly = True
        Me.TextBox107.TabStop = False
        '
        'WrAllHiddenButton
        '
        resources.ApplyResources(Me.WrAllHiddenButton, "WrAllHiddenButton")
        Me.WrAllHiddenButton.Image = My.Resources.Resources.write_chip
        Me.WrAllHiddenButton.Name = "WrAllHiddenButton"
        Me.ToolTip1.SetToolTip(Me.WrAllHiddenButton, resources.GetString("WrAllHiddenButton.ToolTip"))
        Me.WrAllHiddenButton.UseVisualStyleBackColor = True
        '
        'RdAllHiddenButton
        '
        resources.ApplyResources(Me.RdAllHiddenButton, "RdAllHiddenButton")
        Me.RdAllHiddenButton.Image = My.Resources.Resources.read_chip
        Me.RdAllHiddenButton.Name = "RdAllHiddenButton"
        Me.ToolTip1.SetToolTip(Me.RdAllHiddenButton, resources.GetString("RdAllHiddenButton.ToolTip"))
        Me.RdAllHiddenButton.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox8.Controls.Add(Me.Wr20Button)
        Me.GroupBox8.Controls.Add(Me.Rd20Button)
        Me.GroupBox8.Controls.Add(Me.TBR20)
        Me.GroupBox8.Controls.Add(Me.TextBox116)
        Me.GroupBox8.Controls.Add(Me.GroupBox9)
        Me.GroupBox8.Controls.Add(Me.TextBox117)
        Me.GroupBox8.Controls.Add(Me.Wr21Button)
        Me.GroupBox8.Controls.Add(Me.TextBox138)
        Me.GroupBox8.Controls.Add(Me.Rd21Button)
        Me.GroupBox8.Controls.Add(Me.TBR21)
        Me.GroupBox8.Controls.Add(Me.TextBox140)
        resources.ApplyResources(Me.GroupBox8, "GroupBox8")
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.TabStop = False
        '
        'Wr20Button
        '
        resources.ApplyResources(Me.Wr20Button, "Wr20Button")
        Me.Wr20Button.Name = "Wr20Button"
        Me.Wr20Button.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Wr20Button, resources.GetString("Wr20Button.ToolTip"))
        Me.Wr20Button.UseVisualStyleBackColor = True
        '
        'Rd20Button
        '
        resources.ApplyResources(Me.Rd20Button, "Rd20Button")
        Me.Rd20Button.Name = "Rd20Button"
        Me.Rd20Button.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Rd20Button, resources.GetString("Rd20Button.ToolTip"))
        Me.Rd20Button.UseVisualStyleBackColor = True
        '
        'TBR20
        '
        resources.ApplyResources(Me.TBR20, "TBR20")
        Me.TBR20.Name = "TBR20"
        Me.ToolTip1.SetToolTip(Me.TBR20, resources.GetString("TBR20.ToolTip"))
        '
        'TextBox116
        '
        Me.TextBox116.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.TextBox116, "TextBox116")
        Me.TextBox116.Name = "TextBox116"
        Me.TextBox116.ReadOnly = True
        Me.TextBox116.TabStop = False
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.HiddenDecButton)
        Me.GroupBox9.Controls.Add(Me.HiddenHexButton)
        resources.ApplyResources(Me.GroupBox9, "GroupBox9")
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.TabStop = False
        '
        'HiddenDecButton
        '
        resources.ApplyResources(Me.HiddenDecButton, "HiddenDecButton")
        Me.HiddenDecButton.Name = "HiddenDecButton"
        Me.HiddenDecButton.TabStop = True
        Me.ToolTip1.SetToolTip(Me.HiddenDecButton, resources.GetString("HiddenDecButton.ToolTip"))
        Me.HiddenDecButton.UseVisualStyleBackColor = True
        '
        'HiddenHexButton
        '
        resources.ApplyResources(Me.HiddenHexButton, "HiddenHexButton")
        Me.HiddenHexButton.Checked = True
        Me.HiddenHexButton.Name = "HiddenHexButton"
        Me.HiddenHexButton.TabStop = True
        Me.ToolTip1.SetToolTip(Me.HiddenHexButton, resources.GetString("HiddenHexButton.ToolTip"))
        Me.HiddenHexButton.UseVisualStyleBackColor = True
        '
        'TextBox117
        '
        Me.TextBox117.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.TextBox117, "TextBox117")
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox117.ReadOnly = True
        Me.TextBox117.TabStop = False
        '
        'Wr21Button
        '
        resources.ApplyResources(Me.Wr21Button, "Wr21Button")
        Me.Wr21Button.Name = "Wr21Button"
        Me.Wr21Button.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Wr21Button, resources.GetString("Wr21Button.ToolTip"))
        Me.Wr21Button.UseVisualStyleBackColor = True
        '
        'TextBox138
        '
        Me.TextBox138.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.TextBox138, "TextBox138")
        Me.TextBox138.Name = "TextBox138"
        Me.TextBox138.ReadOnly = True
        Me.TextBox138.TabStop = False
        '
        'Rd21Button
        '
        resources.ApplyResources(Me.Rd21Button, "Rd21Button")
        Me.Rd21Button.Name = "Rd21Button"
        Me.Rd21Button.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Rd21Button, resources.GetString("Rd21Button.ToolTip"))
        Me.Rd21Button.UseVisualStyleBackColor = True
        '
        'TBR21
        '
        resources.ApplyResources(Me.TBR21, "TBR21")
        Me.TBR21.Name = "TBR21"
        Me.ToolTip1.SetToolTip(Me.TBR21, resources.GetString("TBR21.ToolTip"))
        '
        'TextBox140
        '
        Me.TextBox140.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.TextBox140, "TextBox140")
        Me.TextBox140.Name = "TextBox140"
        Me.TextBox140.ReadOnly = True
        Me.TextBox140.TabStop = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripPartLabel, Me.ToolStripCommLabel, Me.ToolStrip590DropDown, Me.ToolStripStatusText})
        resources.ApplyResources(Me.StatusStrip1, "StatusStrip1")
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.ShowItemToolTips = True
        Me.StatusStrip1.SizingGrip = False
        '
        'ToolStripPartLabel
        '
        Me.ToolStripPartLabel.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripPart1, Me.ToolStripPart2, Me.ToolStripPart3, Me.ToolStripPart4})
        Me.ToolStripPartLabel.Name = "ToolStripPartLabel"
        resources.ApplyResources(Me.ToolStripPartLabel, "ToolStripPartLabel")
        '
        'ToolStripPart1
        '
        Me.ToolStripPart1.Name = "ToolStripPart1"
        resources.ApplyResources(Me.ToolStripPart1, "ToolStripPart1")
        '
        'ToolStripPart2
        '
        Me.ToolStripPart2.Name = "ToolStripPart2"
        resources.ApplyResources(Me.ToolStripPart2, "ToolStripPart2")
        '
        'ToolStripPart3
        '
        Me.ToolStripPart3.Name = "ToolStripPart3"
        resources.ApplyResources(Me.ToolStripPart3, "ToolStripPart3")
        '
        'ToolStripPart4
        '
        Me.ToolStripPart4.Name = "ToolStripPart4"
        resources.ApplyResources(Me.ToolStripPart4, "ToolStripPart4")
        '
        'ToolStripCommLabel
        '
        Me.ToolStripCommLabel.BorderSides = CType((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        resources.ApplyResources(Me.ToolStripCommLabel, "ToolStripCommLabel")
        Me.ToolStripCommLabel.Name = "ToolStripCommLabel"
        '
        'ToolStrip590DropDown
        '
        Me.ToolStrip590DropDown.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip590DropDown.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStrip590DropDown.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DC590MenuItem0, Me.DC590MenuItem1, Me.DC590MenuItem2, Me.DC590MenuItem3})
        resources.ApplyResources(Me.ToolStrip590DropDown, "ToolStrip590DropDown")
        Me.ToolStrip590DropDown.Name = "ToolStrip590DropDown"
        '
        'DC590MenuItem0
        '
        Me.DC590MenuItem0.Name = "DC590MenuItem0"
        resources.ApplyResources(Me.DC590MenuItem0, "DC590MenuItem0")
        '
        'DC590MenuItem1
        '
        Me.DC590MenuItem1.Name = "DC590MenuItem1"
        resources.ApplyResources(Me.DC590MenuItem1, "DC590MenuItem1")
        '
        'DC590MenuItem2
        '
        Me.DC590MenuItem2.Name = "DC590MenuItem2"
        resources.ApplyResources(Me.DC590MenuItem2, "DC590MenuItem2")
        '
        'DC590MenuItem3
        '
        Me.DC590MenuItem3.Name = "DC590MenuItem3"
        resources.ApplyResources(Me.DC590MenuItem3, "DC590MenuItem3")
        '
        'ToolStripStatusText
        '
        Me.ToolStripStatusText.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Left
        Me.ToolStripStatusText.Name = "ToolStripStatusText"
        resources.ApplyResources(Me.ToolStripStatusText, "ToolStripStatusText")
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.CommunicationToolStripMenuItem, Me.OptionsToolStripMenuItem, Me.HelpToolStripMenuItem})
        resources.ApplyResources(Me.MenuStrip1, "MenuStrip1")
        Me.MenuStrip1.Name = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SaveSettingsToolStripMenuItem, Me.LoadSettingsToolStripMenuItem, Me.ExportRegsMenuItem, Me.PrintOptionsMenuItem, Me.PrintPreviewToolStripMenuItem, Me.PrintFormToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        resources.ApplyResources(Me.FileToolStripMenuItem, "FileToolStripMenuItem")
        '
        'SaveSettingsToolStripMenuItem
        '
        resources.ApplyResources(Me.SaveSettingsToolStripMenuItem, "SaveSettingsToolStripMenuItem")
        Me.SaveSettingsToolStripMenuItem.Image = My.Resources.Resources.disk
        Me.SaveSettingsToolStripMenuItem.Name = "SaveSettingsToolStripMenuItem"
        '
        'LoadSettingsToolStripMenuItem
        '
        Me.LoadSettingsToolStripMenuItem.Image = My.Resources.Resources.folder
        Me.LoadSettingsToolStripMenuItem.Name = "LoadSettingsToolStripMenuItem"
        resources.ApplyResources(Me.LoadSettingsToolStripMenuItem, "LoadSettingsToolStripMenuItem")
        '
        'ExportRegsMenuItem
        '
        resources.ApplyResources(Me.ExportRegsMenuItem, "ExportRegsMenuItem")
        Me.ExportRegsMenuItem.Image = My.Resources.Resources.wrtregs
        Me.ExportRegsMenuItem.Name = "ExportRegsMenuItem"
        '
        'PrintOptionsMenuItem
        '
        Me.PrintOptionsMenuItem.Image = My.Resources.Resources.shape_ungroup
        Me.PrintOptionsMenuItem.Name = "PrintOptionsMenuItem"
        resources.ApplyResources(Me.PrintOptionsMenuItem, "PrintOptionsMenuItem")
        '
        'PrintPreviewToolStripMenuItem
        '
        Me.PrintPreviewToolStripMenuItem.Image = My.Resources.Resources.picture
        Me.PrintPreviewToolStripMenuItem.Name = "PrintPreviewToolStripMenuItem"
        resources.ApplyResources(Me.PrintPreviewToolStripMenuItem, "PrintPreviewToolStripMenuItem")
        '
        'PrintFormToolStripMenuItem
        '
        Me.PrintFormToolStripMenuItem.Image = My.Resources.Resources.printer
        Me.PrintFormToolStripMenuItem.Name = "PrintFormToolStripMenuItem"
        resources.ApplyResources(Me.PrintFormToolStripMenuItem, "PrintFormToolStripMenuItem")
        '
        'CommunicationToolStripMenuItem
        '
        Me.CommunicationToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EnableToolStripMenuItem, Me.DisableToolStripMenuItem})
        Me.CommunicationToolStripMenuItem.Name = "CommunicationToolStripMenuItem"
        resources.ApplyResources(Me.CommunicationToolStripMenuItem, "CommunicationToolStripMenuItem")
        '
        'EnableToolStripMenuItem
        '
        Me.EnableToolStripMenuItem.Checked = True
        Me.EnableToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.EnableToolStripMenuItem.Name = "EnableToolStripMenuItem"
        resources.ApplyResources(Me.EnableToolStripMenuItem, "EnableToolStripMenuItem")
        '
        'DisableToolStripMenuItem
        '
        Me.DisableToolStripMenuItem.Name = "DisableToolStripMenuItem"
        resources.ApplyResources(Me.DisableToolStripMenuItem, "DisableToolStripMenuItem")
        '
        'OptionsToolStripMenuItem
        '
        resources.ApplyResources(Me.OptionsToolStripMenuItem, "OptionsToolStripMenuItem")
        Me.OptionsToolStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TroubleshootMenuItem, Me.HelpMenuItem, Me.ELLALORQSGMenuItem, Me.UpdateToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        resources.ApplyResources(Me.HelpToolStripMenuItem, "HelpToolStripMenuItem")
        '
        'TroubleshootMenuItem
        '
        Me.TroubleshootMenuItem.Image = My.Resources.Resources.wand
        Me.TroubleshootMenuItem.Name = "TroubleshootMenuItem"
        resources.ApplyResources(Me.TroubleshootMenuItem, "TroubleshootMenuItem")
        '
        'HelpMenuItem
        '
        Me.HelpMenuItem.Image = My.Resources.Resources.help
        Me.HelpMenuItem.Name = "HelpMenuItem"
        resources.ApplyResources(Me.HelpMenuItem, "HelpMenuItem")
        '
        'ELLALORQSGMenuItem
        '
        Me.ELLALORQSGMenuItem.Image = My.Resources.Resources.linear
        Me.ELLALORQSGMenuItem.Name = "ELLALORQSGMenuItem"
        resources.ApplyResources(Me.ELLALORQSGMenuItem, "ELLALORQSGMenuItem")
        '
        'UpdateToolStripMenuItem
        '
        Me.UpdateToolStripMenuItem.Image = My.Resources.Resources.web
        Me.UpdateToolStripMenuItem.Name = "UpdateToolStripMenuItem"
        resources.ApplyResources(Me.UpdateToolStripMenuItem, "UpdateToolStripMenuItem")
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Image = My.Resources.Resources.information
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        resources.ApplyResources(Me.AboutToolStripMenuItem, "AboutToolStripMenuItem")
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.FileName = "design1"
        resources.ApplyResources(Me.SaveFileDialog1, "SaveFileDialog1")
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "design1"
        resources.ApplyResources(Me.OpenFileDialog1, "OpenFileDialog1")
        '
        'ToolTip1
        '
        Me.ToolTip1.AutomaticDelay = 1000
        Me.ToolTip1.AutoPopDelay = 8500
        Me.ToolTip1.InitialDelay = 600
        Me.ToolTip1.ReshowDelay = 300
        Me.ToolTip1.StripAmpersands = True
        Me.ToolTip1.UseFading = False
        '
        'PrintForm1
        '
        Me.PrintForm1.DocumentName = "ELLALORImage"
        Me.PrintForm1.Form = Me
        Me.PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPreview
        Me.PrintForm1.PrinterSettings = CType(resources.GetObject("PrintForm1.PrinterSettings"), System.Drawing.Printing.PrinterSettings)
        Me.PrintForm1.PrintFileName = Nothing
        '
        'PageSetupDialog1
        '
        Me.PageSetupDialog1.Document = Me.PrintDocument1
        '
        'PrintDialog1
        '
        Me.PrintDialog1.Document = Me.PrintDocument1
        Me.PrintDialog1.UseEXDialog = True
        '
        'ToolTipCP
        '
        Me.ToolTipCP.Active = False
        Me.ToolTipCP.AutomaticDelay = 100000
        Me.ToolTipCP.AutoPopDelay = 100000
        Me.ToolTipCP.InitialDelay = 100000
        Me.ToolTipCP.IsBalloon = True
        Me.ToolTipCP.ReshowDelay = 100000
        Me.ToolTipCP.ToolTipTitle = "ALERT!"
        Me.ToolTipCP.UseAnimation = False
        Me.ToolTipCP.UseFading = False
        '
        'ToolTipCPActive
        '
        Me.ToolTipCPActive.Active = False
        Me.ToolTipCPActive.AutomaticDelay = 100
        Me.ToolTipCPActive.AutoPopDelay = 4000
        Me.ToolTipCPActive.ForeColor = System.Drawing.Color.Maroon
        Me.ToolTipCPActive.InitialDelay = 500
        Me.ToolTipCPActive.IsBalloon = True
        Me.ToolTipCPActive.ReshowDelay = 200
        Me.ToolTipCPActive.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Warning
        Me.ToolTipCPActive.ToolTipTitle = " ALERT!"
        Me.ToolTipCPActive.UseAnimation = False
        Me.ToolTipCPActive.UseFading = False
        '
        'SaveFileDialog3
        '
        Me.SaveFileDialog3.FileName = "regVals"
        resources.ApplyResources(Me.SaveFileDialog3, "SaveFileDialog3")
        Me.SaveFileDialog3.SupportMultiDottedExtensions = True
        '
        'Form6954
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        resources.ApplyResources(Me, "$this")
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MainTabControl)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form6954"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.MainTabControl.ResumeLayout(False)
        Me.SystemTabPage.ResumeLayout(False)
        Me.SystemTabPage.PerformLayout()
        Me.PowerGroupBox.ResumeLayout(False)
        Me.PowerGroupBox.PerformLayout()
        Me.RegisterTabPage.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.HexDecGroupBox.ResumeLayout(False)
        Me.HexDecGroupBox.PerformLayout()
        Me.HiddenTabPage.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
