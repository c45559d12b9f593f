Partial Class frmDice2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDice2))
        Me.mnuDice = New System.Windows.Forms.MenuStrip()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DiceColorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BlackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BlueToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChaosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FireToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GreenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SnotToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.YellowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DiceQtyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1To9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem10To19 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem17 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem18 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem19 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem20To29 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem20 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem21 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem22 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem23 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem24 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem25 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem26 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem27 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem28 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem29 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem30To39 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem30 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem31 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem32 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem33 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem34 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem35 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem36 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem37 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem38 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem39 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem40 = New System.Windows.Forms.ToolStripMenuItem()
        Me.pbx1 = New System.Windows.Forms.PictureBox()
        Me.pbx2 = New System.Windows.Forms.PictureBox()
        Me.pbx3 = New System.Windows.Forms.PictureBox()
        Me.pbx4 = New System.Windows.Forms.PictureBox()
        Me.pbx5 = New System.Windows.Forms.PictureBox()
        Me.pbx6 = New System.Windows.Forms.PictureBox()
        Me.pbx7 = New System.Windows.Forms.PictureBox()
        Me.pbx8 = New System.Windows.Forms.PictureBox()
        Me.pbx9 = New System.Windows.Forms.PictureBox()
        Me.pbx10 = New System.Windows.Forms.PictureBox()
        Me.pbx11 = New System.Windows.Forms.PictureBox()
        Me.pbx12 = New System.Windows.Forms.PictureBox()
        Me.pbx13 = New System.Windows.Forms.PictureBox()
        Me.pbx14 = New System.Windows.Forms.PictureBox()
        Me.pbx15 = New System.Windows.Forms.PictureBox()
        Me.pbx16 = New System.Windows.Forms.PictureBox()
        Me.pbx17 = New System.Windows.Forms.PictureBox()
        Me.pbx18 = New System.Windows.Forms.PictureBox()
        Me.pbx19 = New System.Windows.Forms.PictureBox()
        Me.pbx20 = New System.Windows.Forms.PictureBox()
        Me.pbx21 = New System.Windows.Forms.PictureBox()
        Me.pbx22 = New System.Windows.Forms.PictureBox()
        Me.pbx23 = New System.Windows.Forms.PictureBox()
        Me.pbx24 = New System.Windows.Forms.PictureBox()
        Me.pbx25 = New System.Windows.Forms.PictureBox()
        Me.pbx26 = New System.Windows.Forms.PictureBox()
        Me.pbx27 = New System.Windows.Forms.PictureBox()
        Me.pbx28 = New System.Windows.Forms.PictureBox()
        Me.pbx29 = New System.Windows.Forms.PictureBox()
        Me.pbx30 = New System.Windows.Forms.PictureBox()
        Me.pbx31 = New System.Windows.Forms.PictureBox()
        Me.pbx32 = New System.Windows.Forms.PictureBox()
        Me.pbx33 = New System.Windows.Forms.PictureBox()
        Me.pbx34 = New System.Windows.Forms.PictureBox()
        Me.pbx35 = New System.Windows.Forms.PictureBox()
        Me.pbx36 = New System.Windows.Forms.PictureBox()
        Me.pbx37 = New System.Windows.Forms.PictureBox()
        Me.pbx38 = New System.Windows.Forms.PictureBox()
        Me.pbx39 = New System.Windows.Forms.PictureBox()
        Me.pbx40 = New System.Windows.Forms.PictureBox()
        Me.btnDiceRoll = New System.Windows.Forms.Button()
        Me.btnResetForm = New System.Windows.Forms.Button()
        Me.btnRollAgain = New System.Windows.Forms.Button()
        Me.cbx1 = New System.Windows.Forms.CheckBox()
        Me.lbl1 = New System.Windows.Forms.Label()
        Me.gbxFilterDice = New System.Windows.Forms.GroupBox()
        Me.cbx6 = New System.Windows.Forms.CheckBox()
        Me.lbl6 = New System.Windows.Forms.Label()
        Me.cbx5 = New System.Windows.Forms.CheckBox()
        Me.lbl5 = New System.Windows.Forms.Label()
        Me.cbx4 = New System.Windows.Forms.CheckBox()
        Me.lbl4 = New System.Windows.Forms.Label()
        Me.cbx3 = New System.Windows.Forms.CheckBox()
        Me.lbl3 = New System.Windows.Forms.Label()
        Me.cbx2 = New System.Windows.Forms.CheckBox()
        Me.lbl2 = New System.Windows.Forms.Label()
        Me.mnuDice.SuspendLayout()
        CType(Me.pbx1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx40, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbxFilterDice.SuspendLayout()
        Me.SuspendLayout()
        '
        'mnuDice
        '
        Me.mnuDice.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem, Me.DiceColorToolStripMenuItem, Me.DiceQtyToolStripMenuItem})
        Me.mnuDice.Location = New System.Drawing.Point(0, 0)
        Me.mnuDice.Name = "mnuDice"
        Me.mnuDice.Size = New System.Drawing.Size(738, 24)
        Me.mnuDice.TabIndex = 0
        Me.mnuDice.Text = "MenuStrip1"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'DiceColorToolStripMenuItem
        '
        Me.DiceColorToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BlackToolStripMenuItem, Me.BlueToolStripMenuItem, Me.ChaosToolStripMenuItem, Me.FireToolStripMenuItem, Me.GreenToolStripMenuItem, Me.RedToolStripMenuItem, Me.SnotToolStripMenuItem, Me.YellowToolStripMenuItem})
        Me.DiceColorToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DiceColorToolStripMenuItem.Name = "DiceColorToolStripMenuItem"
        Me.DiceColorToolStripMenuItem.Size = New System.Drawing.Size(74, 20)
        Me.DiceColorToolStripMenuItem.Text = "Dice Color"
        '
        'BlackToolStripMenuItem
        '
        Me.BlackToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BlackToolStripMenuItem.Image = CType(resources.GetObject("BlackToolStripMenuItem.Image"), System.Drawing.Image)
        Me.BlackToolStripMenuItem.Name = "BlackToolStripMenuItem"
        Me.BlackToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.BlackToolStripMenuItem.Text = "Black"
        '
        'BlueToolStripMenuItem
        '
        Me.BlueToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BlueToolStripMenuItem.Image = CType(resources.GetObject("BlueToolStripMenuItem.Image"), System.Drawing.Image)
        Me.BlueToolStripMenuItem.Name = "BlueToolStripMenuItem"
        Me.BlueToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.BlueToolStripMenuItem.Text = "Blue"
        '
        'ChaosToolStripMenuItem
        '
        Me.ChaosToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ChaosToolStripMenuItem.Image = CType(resources.GetObject("ChaosToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ChaosToolStripMenuItem.Name = "ChaosToolStripMenuItem"
        Me.ChaosToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.ChaosToolStripMenuItem.Text = "Chaos"
        '
        'FireToolStripMenuItem
        '
        Me.FireToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FireToolStripMenuItem.Image = CType(resources.GetObject("FireToolStripMenuItem.Image"), System.Drawing.Image)
        Me.FireToolStripMenuItem.Name = "FireToolStripMenuItem"
        Me.FireToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.FireToolStripMenuItem.Text = "Fire"
        '
        'GreenToolStripMenuItem
        '
        Me.GreenToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GreenToolStripMenuItem.Image = CType(resources.GetObject("GreenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.GreenToolStripMenuItem.Name = "GreenToolStripMenuItem"
        Me.GreenToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.GreenToolStripMenuItem.Text = "Green"
        '
        'RedToolStripMenuItem
        '
        Me.RedToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RedToolStripMenuItem.Image = CType(resources.GetObject("RedToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RedToolStripMenuItem.Name = "RedToolStripMenuItem"
        Me.RedToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.RedToolStripMenuItem.Text = "Red"
        '
        'SnotToolStripMenuItem
        '
        Me.SnotToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SnotToolStripMenuItem.Image = CType(resources.GetObject("SnotToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SnotToolStripMenuItem.Name = "SnotToolStripMenuItem"
        Me.SnotToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.SnotToolStripMenuItem.Text = "Snot (default)"
        '
        'YellowToolStripMenuItem
        '
        Me.YellowToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ControlText
        Me.YellowToolStripMenuItem.Image = CType(resources.GetObject("YellowToolStripMenuItem.Image"), System.Drawing.Image)
        Me.YellowToolStripMenuItem.Name = "YellowToolStripMenuItem"
        Me.YellowToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.YellowToolStripMenuItem.Text = "Yellow"
        '
        'DiceQtyToolStripMenuItem
        '
        Me.DiceQtyToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1To9, Me.ToolStripMenuItem10To19, Me.ToolStripMenuItem20To29, Me.ToolStripMenuItem30To39, Me.ToolStripMenuItem40})
        Me.DiceQtyToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DiceQtyToolStripMenuItem.Name = "DiceQtyToolStripMenuItem"
        Me.DiceQtyToolStripMenuItem.Size = New System.Drawing.Size(64, 20)
        Me.DiceQtyToolStripMenuItem.Text = "Dice Qty"
        '
        'ToolStripMenuItem1To9
        '
        Me.ToolStripMenuItem1To9.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.ToolStripMenuItem4, Me.ToolStripMenuItem5, Me.ToolStripMenuItem6, Me.ToolStripMenuItem7, Me.ToolStripMenuItem8, Me.ToolStripMenuItem9})
        Me.ToolStripMenuItem1To9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripMenuItem1To9.Name = "ToolStripMenuItem1To9"
        Me.ToolStripMenuItem1To9.Size = New System.Drawing.Size(106, 22)
        Me.ToolStripMenuItem1To9.Text = "1~9"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(80, 22)
        Me.ToolStripMenuItem1.Text = "1"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(80, 22)
        Me.ToolStripMenuItem2.Text = "2"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(80, 22)
        Me.ToolStripMenuItem3.Text = "3"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(80, 22)
        Me.ToolStripMenuItem4.Text = "4"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(80, 22)
        Me.ToolStripMenuItem5.Text = "5"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(80, 22)
        Me.ToolStripMenuItem6.Text = "6"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(80, 22)
        Me.ToolStripMenuItem7.Text = "7"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(80, 22)
        Me.ToolStripMenuItem8.Text = "8"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(80, 22)
        Me.ToolStripMenuItem9.Text = "9"
        '
        'ToolStripMenuItem10To19
        '
        Me.ToolStripMenuItem10To19.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem10, Me.ToolStripMenuItem11, Me.ToolStripMenuItem12, Me.ToolStripMenuItem13, Me.ToolStripMenuItem14, Me.ToolStripMenuItem15, Me.ToolStripMenuItem16, Me.ToolStripMenuItem17, Me.ToolStripMenuItem18, Me.ToolStripMenuItem19})
        Me.ToolStripMenuItem10To19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripMenuItem10To19.Name = "ToolStripMenuItem10To19"
        Me.ToolStripMenuItem10To19.Size = New System.Drawing.Size(106, 22)
        Me.ToolStripMenuItem10To19.Text = "10~19"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(86, 22)
        Me.ToolStripMenuItem10.Text = "10"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(86, 22)
        Me.ToolStripMenuItem11.Text = "11"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(86, 22)
        Me.ToolStripMenuItem12.Text = "12"
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(86, 22)
        Me.ToolStripMenuItem13.Text = "13"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(86, 22)
        Me.ToolStripMenuItem14.Text = "14"
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(86, 22)
        Me.ToolStripMenuItem15.Text = "15"
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(86, 22)
        Me.ToolStripMenuItem16.Text = "16"
        '
        'ToolStripMenuItem17
        '
        Me.ToolStripMenuItem17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        Me.ToolStripMenuItem17.Size = New System.Drawing.Size(86, 22)
        Me.ToolStripMenuItem17.Text = "17"
        '
        'ToolStripMenuItem18
        '
        Me.ToolStripMenuItem18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        Me.ToolStripMenuItem18.Size = New System.Drawing.Size(86, 22)
        Me.ToolStripMenuItem18.Text = "18"
        '
        'ToolStripMenuItem19
        '
        Me.ToolStripMenuItem19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripMenuItem19.Name = "ToolStripMenuItem19"
        Me.ToolStripMenuItem19.Size = New System.Drawing.Size(86, 22)
        Me.ToolStripMenuItem19.Text = "19"
        '
        'ToolStripMenuItem20To29
        '
        Me.ToolStripMenuItem20To29.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem20, Me.ToolStripMenuItem21, Me.ToolStripMenuItem22, Me.ToolStripMenuItem23, Me.ToolStripMenuItem24, Me.ToolStripMenuItem25, Me.ToolStripMenuItem26, Me.ToolStripMenuItem27, Me.ToolStripMenuItem28, Me.ToolStripMenuItem29})
        Me.ToolStripMenuItem20To29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripMenuItem20To29.Name = "ToolStripMenuItem20To29"
        Me.ToolStripMenuItem20To29.Size = New System.Drawing.Size(106, 22)
        Me.ToolStripMenuItem20To29.Text = "20~29"
        '
        'ToolStripMenuItem20
        '
        Me.ToolStripMenuItem20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripMenuItem20.Name = "ToolStripMenuItem20"
        Me.ToolStripMenuItem20.Size = New System.Drawing.Size(86, 22)
        Me.ToolStripMenuItem20.Text = "20"
        '
        'ToolStripMenuItem21
        '
        Me.ToolStripMenuItem21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripMenuItem21.Name = "ToolStripMenuItem21"
        Me.ToolStripMenuItem21.Size = New System.Drawing.Size(86, 22)
        Me.ToolStripMenuItem21.Text = "21"
        '
        'ToolStripMenuItem22
        '
        Me.ToolStripMenuItem22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripMenuItem22.Name = "ToolStripMenuItem22"
        Me.ToolStripMenuItem22.Size = New System.Drawing.Size(86, 22)
        Me.ToolStripMenuItem22.Text = "22"
        '
        'ToolStripMenuItem23
        '
        Me.ToolStripMenuItem23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripMenuItem23.Name = "ToolStripMenuItem23"
        Me.ToolStripMenuItem23.Size = New System.Drawing.Size(86, 22)
        Me.ToolStripMenuItem23.Text = "23"
        '
        'ToolStripMenuItem24
        '
        Me.ToolStripMenuItem24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripMenuItem24.Name = "ToolStripMenuItem24"
        Me.ToolStripMenuItem24.Size = New System.Drawing.Size(86, 22)
        Me.ToolStripMenuItem24.Text = "24"
        '
        'ToolStripMenuItem25
        '
        Me.ToolStripMenuItem25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripMenuItem25.Name = "ToolStripMenuItem25"
        Me.ToolStripMenuItem25.Size = New System.Drawing.Size(86, 22)
        Me.ToolStripMenuItem25.Text = "25"
        '
        'ToolStripMenuItem26
        '
        Me.ToolStripMenuItem26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripMenuItem26.Name = "ToolStripMenuItem26"
        Me.ToolStripMenuItem26.Size = New System.Drawing.Size(86, 22)
        Me.ToolStripMenuItem26.Text = "26"
        '
        'ToolStripMenuItem27
        '
        Me.ToolStripMenuItem27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripMenuItem27.Name = "ToolStripMenuItem27"
        Me.ToolStripMenuItem27.Size = New System.Drawing.Size(86, 22)
        Me.ToolStripMenuItem27.Text = "27"
        '
        'ToolStripMenuItem28
        '
        Me.ToolStripMenuItem28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripMenuItem28.Name = "ToolStripMenuItem28"
        Me.ToolStripMenuItem28.Size = New System.Drawing.Size(86, 22)
        Me.ToolStripMenuItem28.Text = "28"
        '
        'ToolStripMenuItem29
        '
        Me.ToolStripMenuItem29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripMenuItem29.Name = "ToolStripMenuItem29"
        Me.ToolStripMenuItem29.Size = New System.Drawing.Size(86, 22)
        Me.ToolStripMenuItem29.Text = "29"
        '
        'ToolStripMenuItem30To39
        '
        Me.ToolStripMenuItem30To39.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem30, Me.ToolStripMenuItem31, Me.ToolStripMenuItem32, Me.ToolStripMenuItem33, Me.ToolStripMenuItem34, Me.ToolStripMenuItem35, Me.ToolStripMenuItem36, Me.ToolStripMenuItem37, Me.ToolStripMenuItem38, Me.ToolStripMenuItem39})
        Me.ToolStripMenuItem30To39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripMenuItem30To39.Name = "ToolStripMenuItem30To39"
        Me.ToolStripMenuItem30To39.Size = New System.Drawing.Size(106, 22)
        Me.ToolStripMenuItem30To39.Text = "30~39"
        '
        'ToolStripMenuItem30
        '
        Me.ToolStripMenuItem30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripMenuItem30.Name = "ToolStripMenuItem30"
        Me.ToolStripMenuItem30.Size = New System.Drawing.Size(86, 22)
        Me.ToolStripMenuItem30.Text = "30"
        '
        'ToolStripMenuItem31
        '
        Me.ToolStripMenuItem31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripMenuItem31.Name = "ToolStripMenuItem31"
        Me.ToolStripMenuItem31.Size = New System.Drawing.Size(86, 22)
        Me.ToolStripMenuItem31.Text = "31"
        '
        'ToolStripMenuItem32
        '
        Me.ToolStripMenuItem32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripMenuItem32.Name = "ToolStripMenuItem32"
        Me.ToolStripMenuItem32.Size = New System.Drawing.Size(86, 22)
        Me.ToolStripMenuItem32.Text = "32"
        '
        'ToolStripMenuItem33
        '
        Me.ToolStripMenuItem33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripMenuItem33.Name = "ToolStripMenuItem33"
        Me.ToolStripMenuItem33.Size = New System.Drawing.Size(86, 22)
        Me.ToolStripMenuItem33.Text = "33"
        '
        'ToolStripMenuItem34
        '
        Me.ToolStripMenuItem34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripMenuItem34.Name = "ToolStripMenuItem34"
        Me.ToolStripMenuItem34.Size = New System.Drawing.Size(86, 22)
        Me.ToolStripMenuItem34.Text = "34"
        '
        'ToolStripMenuItem35
        '
        Me.ToolStripMenuItem35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripMenuItem35.Name = "ToolStripMenuItem35"
        Me.ToolStripMenuItem35.Size = New System.Drawing.Size(86, 22)
        Me.ToolStripMenuItem35.Text = "35"
        '
        'ToolStripMenuItem36
        '
        Me.ToolStripMenuItem36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripMenuItem36.Name = "ToolStripMenuItem36"
        Me.ToolStripMenuItem36.Size = New System.Drawing.Size(86, 22)
        Me.ToolStripMenuItem36.Text = "36"
        '
        'ToolStripMenuItem37
        '
        Me.ToolStripMenuItem37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripMenuItem37.Name = "ToolStripMenuItem37"
        Me.ToolStripMenuItem37.Size = New System.Drawing.Size(86, 22)
        Me.ToolStripMenuItem37.Text = "37"
        '
        'ToolStripMenuItem38
        '
        Me.ToolStripMenuItem38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripMenuItem38.Name = "ToolStripMenuItem38"
        Me.ToolStripMenuItem38.Size = New System.Drawing.Size(86, 22)
        Me.ToolStripMenuItem38.Text = "38"
        '
        'ToolStripMenuItem39
        '
        Me.ToolStripMenuItem39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripMenuItem39.Name = "ToolStripMenuItem39"
        Me.ToolStripMenuItem39.Size = New System.Drawing.Size(86, 22)
        Me.ToolStripMenuItem39.Text = "39"
        '
        'ToolStripMenuItem40
        '
        Me.ToolStripMenuItem40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripMenuItem40.Name = "ToolStripMenuItem40"
        Me.ToolStripMenuItem40.Size = New System.Drawing.Size(106, 22)
        Me.ToolStripMenuItem40.Text = "40"
        '
        'pbx1
        '
        Me.pbx1.Location = New System.Drawing.Point(20, 50)
        Me.pbx1.Name = "pbx1"
        Me.pbx1.Size = New System.Drawing.Size(50, 50)
        Me.pbx1.TabIndex = 1
        Me.pbx1.TabStop = False
        '
        'pbx2
        '
        Me.pbx2.Location = New System.Drawing.Point(92, 50)
        Me.pbx2.Name = "pbx2"
        Me.pbx2.Size = New System.Drawing.Size(50, 50)
        Me.pbx2.TabIndex = 2
        Me.pbx2.TabStop = False
        '
        'pbx3
        '
        Me.pbx3.Location = New System.Drawing.Point(164, 50)
        Me.pbx3.Name = "pbx3"
        Me.pbx3.Size = New System.Drawing.Size(50, 50)
        Me.pbx3.TabIndex = 3
        Me.pbx3.TabStop = False
        '
        'pbx4
        '
        Me.pbx4.Location = New System.Drawing.Point(236, 50)
        Me.pbx4.Name = "pbx4"
        Me.pbx4.Size = New System.Drawing.Size(50, 50)
        Me.pbx4.TabIndex = 4
        Me.pbx4.TabStop = False
        '
        'pbx5
        '
        Me.pbx5.Location = New System.Drawing.Point(308, 50)
        Me.pbx5.Name = "pbx5"
        Me.pbx5.Size = New System.Drawing.Size(50, 50)
        Me.pbx5.TabIndex = 5
        Me.pbx5.TabStop = False
        '
        'pbx6
        '
        Me.pbx6.Location = New System.Drawing.Point(380, 50)
        Me.pbx6.Name = "pbx6"
        Me.pbx6.Size = New System.Drawing.Size(50, 50)
        Me.pbx6.TabIndex = 6
        Me.pbx6.TabStop = False
        '
        'pbx7
        '
        Me.pbx7.Location = New System.Drawing.Point(452, 50)
        Me.pbx7.Name = "pbx7"
        Me.pbx7.Size = New System.Drawing.Size(50, 50)
        Me.pbx7.TabIndex = 7
        Me.pbx7.TabStop = False
        '
        'pbx8
        '
        Me.pbx8.Location = New System.Drawing.Point(524, 50)
        Me.pbx8.Name = "pbx8"
        Me.pbx8.Size = New System.Drawing.Size(50, 50)
        Me.pbx8.TabIndex = 8
        Me.pbx8.TabStop = False
        '
        'pbx9
        '
        Me.pbx9.Location = New System.Drawing.Point(596, 50)
        Me.pbx9.Name = "pbx9"
        Me.pbx9.Size = New System.Drawing.Size(50, 50)
        Me.pbx9.TabIndex = 9
        Me.pbx9.TabStop = False
        '
        'pbx10
        '
        Me.pbx10.Location = New System.Drawing.Point(668, 50)
        Me.pbx10.Name = "pbx10"
        Me.pbx10.Size = New System.Drawing.Size(50, 50)
        Me.pbx10.TabIndex = 10
        Me.pbx10.TabStop = False
        '
        'pbx11
        '
        Me.pbx11.Location = New System.Drawing.Point(20, 122)
        Me.pbx11.Name = "pbx11"
        Me.pbx11.Size = New System.Drawing.Size(50, 50)
        Me.pbx11.TabIndex = 11
        Me.pbx11.TabStop = False
        '
        'pbx12
        '
        Me.pbx12.Location = New System.Drawing.Point(92, 122)
        Me.pbx12.Name = "pbx12"
        Me.pbx12.Size = New System.Drawing.Size(50, 50)
        Me.pbx12.TabIndex = 12
        Me.pbx12.TabStop = False
        '
        'pbx13
        '
        Me.pbx13.Location = New System.Drawing.Point(164, 122)
        Me.pbx13.Name = "pbx13"
        Me.pbx13.Size = New System.Drawing.Size(50, 50)
        Me.pbx13.TabIndex = 13
        Me.pbx13.TabStop = False
        '
        'pbx14
        '
        Me.pbx14.Location = New System.Drawing.Point(236, 122)
        Me.pbx14.Name = "pbx14"
        Me.pbx14.Size = New System.Drawing.Size(50, 50)
        Me.pbx14.TabIndex = 14
        Me.pbx14.TabStop = False
        '
        'pbx15
        '
        Me.pbx15.Location = New System.Drawing.Point(308, 122)
        Me.pbx15.Name = "pbx15"
        Me.pbx15.Size = New System.Drawing.Size(50, 50)
        Me.pbx15.TabIndex = 15
        Me.pbx15.TabStop = False
        '
        'pbx16
        '
        Me.pbx16.Location = New System.Drawing.Point(380, 122)
        Me.pbx16.Name = "pbx16"
        Me.pbx16.Size = New System.Drawing.Size(50, 50)
        Me.pbx16.TabIndex = 16
        Me.pbx16.TabStop = False
        '
        'pbx17
        '
        Me.pbx17.Location = New System.Drawing.Point(452, 122)
        Me.pbx17.Name = "pbx17"
        Me.pbx17.Size = New System.Drawing.Size(50, 50)
        Me.pbx17.TabIndex = 17
        Me.pbx17.TabStop = False
        '
        'pbx18
        '
        Me.pbx18.Location = New System.Drawing.Point(524, 122)
        Me.pbx18.Name = "pbx18"
        Me.pbx18.Size = New System.Drawing.Size(50, 50)
        Me.pbx18.TabIndex = 18
        Me.pbx18.TabStop = False
        '
        'pbx19
        '
        Me.pbx19.Location = New System.Drawing.Point(596, 122)
        Me.pbx19.Name = "pbx19"
        Me.pbx19.Size = New System.Drawing.Size(50, 50)
        Me.pbx19.TabIndex = 19
        Me.pbx19.TabStop = False
        '
        'pbx20
        '
        Me.pbx20.Location = New System.Drawing.Point(668, 122)
        Me.pbx20.Name = "pbx20"
        Me.pbx20.Size = New System.Drawing.Size(50, 50)
        Me.pbx20.TabIndex = 20
        Me.pbx20.TabStop = False
        '
        'pbx21
        '
        Me.pbx21.Location = New System.Drawing.Point(20, 194)
        Me.pbx21.Name = "pbx21"
        Me.pbx21.Size = New System.Drawing.Size(50, 50)
        Me.pbx21.TabIndex = 21
        Me.pbx21.TabStop = False
        '
        'pbx22
        '
        Me.pbx22.Location = New System.Drawing.Point(92, 194)
        Me.pbx22.Name = "pbx22"
        Me.pbx22.Size = New System.Drawing.Size(50, 50)
        Me.pbx22.TabIndex = 22
        Me.pbx22.TabStop = False
        '
        'pbx23
        '
        Me.pbx23.Location = New System.Drawing.Point(164, 194)
        Me.pbx23.Name = "pbx23"
        Me.pbx23.Size = New System.Drawing.Size(50, 50)
        Me.pbx23.TabIndex = 23
        Me.pbx23.TabStop = False
        '
        'pbx24
        '
        Me.pbx24.Location = New System.Drawing.Point(236, 194)
        Me.pbx24.Name = "pbx24"
        Me.pbx24.Size = New System.Drawing.Size(50, 50)
        Me.pbx24.TabIndex = 24
        Me.pbx24.TabStop = False
        '
        'pbx25
        '
        Me.pbx25.Location = New System.Drawing.Point(308, 194)
        Me.pbx25.Name = "pbx25"
        Me.pbx25.Size = New System.Drawing.Size(50, 50)
        Me.pbx25.TabIndex = 25
        Me.pbx25.TabStop = False
        '
        'pbx26
        '
        Me.pbx26.Location = New System.Drawing.Point(380, 194)
        Me.pbx26.Name = "pbx26"
        Me.pbx26.Size = New System.Drawing.Size(50, 50)
        Me.pbx26.TabIndex = 26
        Me.pbx26.TabStop = False
        '
        'pbx27
        '
        Me.pbx27.Location = New System.Drawing.Point(452, 194)
        Me.pbx27.Name = "pbx27"
        Me.pbx27.Size = New System.Drawing.Size(50, 50)
        Me.pbx27.TabIndex = 27
        Me.pbx27.TabStop = False
        '
        'pbx28
        '
        Me.pbx28.Location = New System.Drawing.Point(524, 194)
        Me.pbx28.Name = "pbx28"
        Me.pbx28.Size = New System.Drawing.Size(50, 50)
        Me.pbx28.TabIndex = 28
        Me.pbx28.TabStop = False
        '
        'pbx29
        '
        Me.pbx29.Location = New System.Drawing.Point(596, 194)
        Me.pbx29.Name = "pbx29"
        Me.pbx29.Size = New System.Drawing.Size(50, 50)
        Me.pbx29.TabIndex = 29
        Me.pbx29.TabStop = False
        '
        'pbx30
        '
        Me.pbx30.Location = New System.Drawing.Point(668, 194)
        Me.pbx30.Name = "pbx30"
        Me.pbx30.Size = New System.Drawing.Size(50, 50)
        Me.pbx30.TabIndex = 30
        Me.pbx30.TabStop = False
        '
        'pbx31
        '
        Me.pbx31.Location = New System.Drawing.Point(20, 266)
        Me.pbx31.Name = "pbx31"
        Me.pbx31.Size = New System.Drawing.Size(50, 50)
        Me.pbx31.TabIndex = 31
        Me.pbx31.TabStop = False
        '
        'pbx32
        '
        Me.pbx32.Location = New System.Drawing.Point(92, 266)
        Me.pbx32.Name = "pbx32"
        Me.pbx32.Size = New System.Drawing.Size(50, 50)
        Me.pbx32.TabIndex = 32
        Me.pbx32.TabStop = False
        '
        'pbx33
        '
        Me.pbx33.Location = New System.Drawing.Point(164, 266)
        Me.pbx33.Name = "pbx33"
        Me.pbx33.Size = New System.Drawing.Size(50, 50)
        Me.pbx33.TabIndex = 33
        Me.pbx33.TabStop = False
        '
        'pbx34
        '
        Me.pbx34.Location = New System.Drawing.Point(236, 266)
        Me.pbx34.Name = "pbx34"
        Me.pbx34.Size = New System.Drawing.Size(50, 50)
        Me.pbx34.TabIndex = 34
        Me.pbx34.TabStop = False
        '
        'pbx35
        '
        Me.pbx35.Location = New System.Drawing.Point(308, 266)
        Me.pbx35.Name = "pbx35"
        Me.pbx35.Size = New System.Drawing.Size(50, 50)
        Me.pbx35.TabIndex = 35
        Me.pbx35.TabStop = False
        '
        'pbx36
        '
        Me.pbx36.Location = New System.Drawing.Point(380, 266)
        Me.pbx36.Name = "pbx36"
        Me.pbx36.Size = New System.Drawing.Size(50, 50)
        Me.pbx36.TabIndex = 36
        Me.pbx36.TabStop = False
        '
        'pbx37
        '
        Me.pbx37.Location = New System.Drawing.Point(452, 266)
        Me.pbx37.Name = "pbx37"
        Me.pbx37.Size = New System.Drawing.Size(50, 50)
        Me.pbx37.TabIndex = 37
        Me.pbx37.TabStop = False
        '
        'pbx38
        '
        Me.pbx38.Location = New System.Drawing.Point(524, 266)
        Me.pbx38.Name = "pbx38"
        Me.pbx38.Size = New System.Drawing.Size(50, 50)
        Me.pbx38.TabIndex = 38
        Me.pbx38.TabStop = False
        '
        'pbx39
        '
        Me.pbx39.Location = New System.Drawing.Point(596, 266)
        Me.pbx39.Name = "pbx39"
        Me.pbx39.Size = New System.Drawing.Size(50, 50)
        Me.pbx39.TabIndex = 39
        Me.pbx39.TabStop = False
        '
        'pbx40
        '
        Me.pbx40.Location = New System.Drawing.Point(668, 266)
        Me.pbx40.Name = "pbx40"
        Me.pbx40.Size = New System.Drawing.Size(50, 50)
        Me.pbx40.TabIndex = 40
        Me.pbx40.TabStop = False
        '
        'btnDiceRoll
        '
        Me.btnDiceRoll.Location = New System.Drawing.Point(20, 338)
        Me.btnDiceRoll.Name = "btnDiceRoll"
        Me.btnDiceRoll.Size = New System.Drawing.Size(80, 33)
        Me.btnDiceRoll.TabIndex = 41
        Me.btnDiceRoll.Text = "Roll"
        Me.btnDiceRoll.UseVisualStyleBackColor = True
        '
        'btnResetForm
        '
        Me.btnResetForm.Enabled = False
        Me.btnResetForm.Location = New System.Drawing.Point(638, 338)
        Me.btnResetForm.Name = "btnResetForm"
        Me.btnResetForm.Size = New System.Drawing.Size(80, 33)
        Me.btnResetForm.TabIndex = 42
        Me.btnResetForm.Text = "Reset Form"
        Me.btnResetForm.UseVisualStyleBackColor = True
        '
        'btnRollAgain
        '
        Me.btnRollAgain.Enabled = False
        Me.btnRollAgain.Location = New System.Drawing.Point(552, 338)
        Me.btnRollAgain.Name = "btnRollAgain"
        Me.btnRollAgain.Size = New System.Drawing.Size(80, 33)
        Me.btnRollAgain.TabIndex = 43
        Me.btnRollAgain.Text = "Roll Again"
        Me.btnRollAgain.UseVisualStyleBackColor = True
        '
        'cbx1
        '
        Me.cbx1.AutoSize = True
        Me.cbx1.Location = New System.Drawing.Point(22, 19)
        Me.cbx1.Name = "cbx1"
        Me.cbx1.Size = New System.Drawing.Size(15, 14)
        Me.cbx1.TabIndex = 44
        Me.cbx1.UseVisualStyleBackColor = True
        '
        'lbl1
        '
        Me.lbl1.AutoSize = True
        Me.lbl1.Location = New System.Drawing.Point(24, 36)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(13, 13)
        Me.lbl1.TabIndex = 45
        Me.lbl1.Text = "1"
        '
        'gbxFilterDice
        '
        Me.gbxFilterDice.Controls.Add(Me.cbx6)
        Me.gbxFilterDice.Controls.Add(Me.lbl6)
        Me.gbxFilterDice.Controls.Add(Me.cbx5)
        Me.gbxFilterDice.Controls.Add(Me.lbl5)
        Me.gbxFilterDice.Controls.Add(Me.cbx4)
        Me.gbxFilterDice.Controls.Add(Me.lbl4)
        Me.gbxFilterDice.Controls.Add(Me.cbx3)
        Me.gbxFilterDice.Controls.Add(Me.lbl3)
        Me.gbxFilterDice.Controls.Add(Me.cbx2)
        Me.gbxFilterDice.Controls.Add(Me.lbl2)
        Me.gbxFilterDice.Controls.Add(Me.cbx1)
        Me.gbxFilterDice.Controls.Add(Me.lbl1)
        Me.gbxFilterDice.Enabled = False
        Me.gbxFilterDice.Location = New System.Drawing.Point(380, 338)
        Me.gbxFilterDice.Name = "gbxFilterDice"
        Me.gbxFilterDice.Size = New System.Drawing.Size(157, 55)
        Me.gbxFilterDice.TabIndex = 46
        Me.gbxFilterDice.TabStop = False
        Me.gbxFilterDice.Text = "Filter Dice"
        '
        'cbx6
        '
        Me.cbx6.AutoSize = True
        Me.cbx6.Location = New System.Drawing.Point(128, 19)
        Me.cbx6.Name = "cbx6"
        Me.cbx6.Size = New System.Drawing.Size(15, 14)
        Me.cbx6.TabIndex = 54
        Me.cbx6.UseVisualStyleBackColor = True
        '
        'lbl6
        '
        Me.lbl6.AutoSize = True
        Me.lbl6.Location = New System.Drawing.Point(130, 36)
        Me.lbl6.Name = "lbl6"
        Me.lbl6.Size = New System.Drawing.Size(13, 13)
        Me.lbl6.TabIndex = 55
        Me.lbl6.Text = "6"
        '
        'cbx5
        '
        Me.cbx5.AutoSize = True
        Me.cbx5.Location = New System.Drawing.Point(107, 19)
        Me.cbx5.Name = "cbx5"
        Me.cbx5.Size = New System.Drawing.Size(15, 14)
        Me.cbx5.TabIndex = 52
        Me.cbx5.UseVisualStyleBackColor = True
        '
        'lbl5
        '
        Me.lbl5.AutoSize = True
        Me.lbl5.Location = New System.Drawing.Point(109, 36)
        Me.lbl5.Name = "lbl5"
        Me.lbl5.Size = New System.Drawing.Size(13, 13)
        Me.lbl5.TabIndex = 53
        Me.lbl5.Text = "5"
        '
        'cbx4
        '
        Me.cbx4.AutoSize = True
        Me.cbx4.Location = New System.Drawing.Point(85, 19)
        Me.cbx4.Name = "cbx4"
        Me.cbx4.Size = New System.Drawing.Size(15, 14)
        Me.cbx4.TabIndex = 50
        Me.cbx4.UseVisualStyleBackColor = True
        '
        'lbl4
        '
        Me.lbl4.AutoSize = True
        Me.lbl4.Location = New System.Drawing.Point(87, 36)
        Me.lbl4.Name = "lbl4"
        Me.lbl4.Size = New System.Drawing.Size(13, 13)
        Me.lbl4.TabIndex = 51
        Me.lbl4.Text = "4"
        '
        'cbx3
        '
        Me.cbx3.AutoSize = True
        Me.cbx3.Location = New System.Drawing.Point(64, 19)
        Me.cbx3.Name = "cbx3"
        Me.cbx3.Size = New System.Drawing.Size(15, 14)
        Me.cbx3.TabIndex = 48
        Me.cbx3.UseVisualStyleBackColor = True
        '
        'lbl3
        '
        Me.lbl3.AutoSize = True
        Me.lbl3.Location = New System.Drawing.Point(66, 36)
        Me.lbl3.Name = "lbl3"
        Me.lbl3.Size = New System.Drawing.Size(13, 13)
        Me.lbl3.TabIndex = 49
        Me.lbl3.Text = "3"
        '
        'cbx2
        '
        Me.cbx2.AutoSize = True
        Me.cbx2.Location = New System.Drawing.Point(43, 19)
        Me.cbx2.Name = "cbx2"
        Me.cbx2.Size = New System.Drawing.Size(15, 14)
        Me.cbx2.TabIndex = 46
        Me.cbx2.UseVisualStyleBackColor = True
        '
        'lbl2
        '
        Me.lbl2.AutoSize = True
        Me.lbl2.Location = New System.Drawing.Point(45, 36)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(13, 13)
        Me.lbl2.TabIndex = 47
        Me.lbl2.Text = "2"
        '
        'frmDice2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClientSize = New System.Drawing.Size(738, 404)
        Me.Controls.Add(Me.gbxFilterDice)
        Me.Controls.Add(Me.btnRollAgain)
        Me.Controls.Add(Me.btnResetForm)
        Me.Controls.Add(Me.btnDiceRoll)
        Me.Controls.Add(Me.pbx40)
        Me.Controls.Add(Me.pbx39)
        Me.Controls.Add(Me.pbx38)
        Me.Controls.Add(Me.pbx37)
        Me.Controls.Add(Me.pbx36)
        Me.Controls.Add(Me.pbx35)
        Me.Controls.Add(Me.pbx34)
        Me.Controls.Add(Me.pbx33)
        Me.Controls.Add(Me.pbx32)
        Me.Controls.Add(Me.pbx31)
        Me.Controls.Add(Me.pbx30)
        Me.Controls.Add(Me.pbx29)
        Me.Controls.Add(Me.pbx28)
        Me.Controls.Add(Me.pbx27)
        Me.Controls.Add(Me.pbx26)
        Me.Controls.Add(Me.pbx25)
        Me.Controls.Add(Me.pbx24)
        Me.Controls.Add(Me.pbx23)
        Me.Controls.Add(Me.pbx22)
        Me.Controls.Add(Me.pbx21)
        Me.Controls.Add(Me.pbx20)
        Me.Controls.Add(Me.pbx19)
        Me.Controls.Add(Me.pbx18)
        Me.Controls.Add(Me.pbx17)
        Me.Controls.Add(Me.pbx16)
        Me.Controls.Add(Me.pbx15)
        Me.Controls.Add(Me.pbx14)
        Me.Controls.Add(Me.pbx13)
        Me.Controls.Add(Me.pbx12)
        Me.Controls.Add(Me.pbx11)
        Me.Controls.Add(Me.pbx10)
        Me.Controls.Add(Me.pbx9)
        Me.Controls.Add(Me.pbx8)
        Me.Controls.Add(Me.pbx7)
        Me.Controls.Add(Me.pbx6)
        Me.Controls.Add(Me.pbx5)
        Me.Controls.Add(Me.pbx4)
        Me.Controls.Add(Me.pbx3)
        Me.Controls.Add(Me.pbx2)
        Me.Controls.Add(Me.pbx1)
        Me.Controls.Add(Me.mnuDice)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.mnuDice
        Me.Name = "frmDice2"
        Me.Text = "Dice ( 2)"
        Me.mnuDice.ResumeLayout(False)
        Me.mnuDice.PerformLayout()
        CType(Me.pbx1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx40, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbxFilterDice.ResumeLayout(False)
        Me.gbxFilterDice.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
