<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TTMineralsI
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TTMineralsI))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ResultWindowice = New System.Windows.Forms.GroupBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.HydroIsoIskBaseBox_Ice = New System.Windows.Forms.NumericUpDown()
        Me.ButonCalculIsk_Ice = New System.Windows.Forms.Button()
        Me.NitroIsoIskBaseBox_Ice = New System.Windows.Forms.NumericUpDown()
        Me.lblTotalIsk = New System.Windows.Forms.Label()
        Me.HelISoIskBaseBox_Ice = New System.Windows.Forms.NumericUpDown()
        Me.lblBaseIsk = New System.Windows.Forms.Label()
        Me.OxyIsoIskBaseBox_Ice = New System.Windows.Forms.NumericUpDown()
        Me.lblLoss = New System.Windows.Forms.Label()
        Me.StrontIskBaseBox_Ice = New System.Windows.Forms.NumericUpDown()
        Me.lblTotalIskAdd = New System.Windows.Forms.Label()
        Me.LiOzoneIskBaseBox_Ice = New System.Windows.Forms.NumericUpDown()
        Me.TotalIskValueBox_Ice = New System.Windows.Forms.TextBox()
        Me.HWaterIskBaseBox_Ice = New System.Windows.Forms.NumericUpDown()
        Me.NitroIsoIskFinalBox_Ice = New System.Windows.Forms.TextBox()
        Me.HelIsoIskFinalBox_Ice = New System.Windows.Forms.TextBox()
        Me.OxyIsoIskFinalBox_Ice = New System.Windows.Forms.TextBox()
        Me.StrontIskFinalBox_Ice = New System.Windows.Forms.TextBox()
        Me.LiOzoneIskFinalBox_Ice = New System.Windows.Forms.TextBox()
        Me.HWaterIskFinalBox_Ice = New System.Windows.Forms.TextBox()
        Me.HydroIsoIskFinalBox_Ice = New System.Windows.Forms.TextBox()
        Me.WHydroIsoBox_Ice = New System.Windows.Forms.TextBox()
        Me.WNitroIsoBox_Ice = New System.Windows.Forms.TextBox()
        Me.WHelIsoBox_Ice = New System.Windows.Forms.TextBox()
        Me.WOxyIsoBox_Ice = New System.Windows.Forms.TextBox()
        Me.WStrontBox_Ice = New System.Windows.Forms.TextBox()
        Me.WLiOzoneBox_Ice = New System.Windows.Forms.TextBox()
        Me.WHWaterBox_Ice = New System.Windows.Forms.TextBox()
        Me.lblRefinedVolume = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Ref_Volume_Ice = New System.Windows.Forms.TextBox()
        Me.HydroIsoBox_Ice = New System.Windows.Forms.TextBox()
        Me.NitroIsoBox_Ice = New System.Windows.Forms.TextBox()
        Me.HelIsoBox_Ice = New System.Windows.Forms.TextBox()
        Me.OxyIsoBox_Ice = New System.Windows.Forms.TextBox()
        Me.StrontBox_Ice = New System.Windows.Forms.TextBox()
        Me.LiOzoneBox_Ice = New System.Windows.Forms.TextBox()
        Me.HWaterBox_Ice = New System.Windows.Forms.TextBox()
        Me.gboxStandingSkill = New System.Windows.Forms.GroupBox()
        Me.Station_Standing_Ice = New System.Windows.Forms.NumericUpDown()
        Me.SIFeeTaxBox = New System.Windows.Forms.NumericUpDown()
        Me.lblFeeTax = New System.Windows.Forms.Label()
        Me.IceSkillBox = New System.Windows.Forms.ComboBox()
        Me.RefiningEfficiencyBox_Ice = New System.Windows.Forms.ComboBox()
        Me.RefiningLvlBox_Ice = New System.Windows.Forms.ComboBox()
        Me.Reset_Value_Ice = New System.Windows.Forms.Button()
        Me.lblIceSkill = New System.Windows.Forms.Label()
        Me.lblRefEff = New System.Windows.Forms.Label()
        Me.lblStatEquip = New System.Windows.Forms.Label()
        Me.lblStatStanding = New System.Windows.Forms.Label()
        Me.lblRefLvl = New System.Windows.Forms.Label()
        Me.lblUnitToRefine = New System.Windows.Forms.Label()
        Me.RefineButton_Ice = New System.Windows.Forms.Button()
        Me.MontantIce = New System.Windows.Forms.TextBox()
        Me.Station_Equipment_Ice = New System.Windows.Forms.ComboBox()
        Me.gboxIce = New System.Windows.Forms.GroupBox()
        Me.IceList = New System.Windows.Forms.ListBox()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.MenuStrip = New System.Windows.Forms.MenuStrip()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SIShowTT = New System.Windows.Forms.ToolStripMenuItem()
        Me.SIHideTT = New System.Windows.Forms.ToolStripMenuItem()
        Me.LanguagesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveConfigurationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel1.SuspendLayout()
        Me.ResultWindowice.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HydroIsoIskBaseBox_Ice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NitroIsoIskBaseBox_Ice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HelISoIskBaseBox_Ice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OxyIsoIskBaseBox_Ice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StrontIskBaseBox_Ice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LiOzoneIskBaseBox_Ice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HWaterIskBaseBox_Ice, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gboxStandingSkill.SuspendLayout()
        CType(Me.Station_Standing_Ice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SIFeeTaxBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gboxIce.SuspendLayout()
        Me.MenuStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel1.Controls.Add(Me.ResultWindowice)
        Me.Panel1.Controls.Add(Me.gboxStandingSkill)
        Me.Panel1.Controls.Add(Me.gboxIce)
        Me.Panel1.Location = New System.Drawing.Point(3, -4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(878, 567)
        Me.Panel1.TabIndex = 0
        '
        'ResultWindowice
        '
        Me.ResultWindowice.BackColor = System.Drawing.Color.Transparent
        Me.ResultWindowice.Controls.Add(Me.PictureBox7)
        Me.ResultWindowice.Controls.Add(Me.PictureBox6)
        Me.ResultWindowice.Controls.Add(Me.PictureBox5)
        Me.ResultWindowice.Controls.Add(Me.PictureBox4)
        Me.ResultWindowice.Controls.Add(Me.PictureBox3)
        Me.ResultWindowice.Controls.Add(Me.PictureBox2)
        Me.ResultWindowice.Controls.Add(Me.PictureBox1)
        Me.ResultWindowice.Controls.Add(Me.PictureBox9)
        Me.ResultWindowice.Controls.Add(Me.PictureBox11)
        Me.ResultWindowice.Controls.Add(Me.HydroIsoIskBaseBox_Ice)
        Me.ResultWindowice.Controls.Add(Me.ButonCalculIsk_Ice)
        Me.ResultWindowice.Controls.Add(Me.NitroIsoIskBaseBox_Ice)
        Me.ResultWindowice.Controls.Add(Me.lblTotalIsk)
        Me.ResultWindowice.Controls.Add(Me.HelISoIskBaseBox_Ice)
        Me.ResultWindowice.Controls.Add(Me.lblBaseIsk)
        Me.ResultWindowice.Controls.Add(Me.OxyIsoIskBaseBox_Ice)
        Me.ResultWindowice.Controls.Add(Me.lblLoss)
        Me.ResultWindowice.Controls.Add(Me.StrontIskBaseBox_Ice)
        Me.ResultWindowice.Controls.Add(Me.lblTotalIskAdd)
        Me.ResultWindowice.Controls.Add(Me.LiOzoneIskBaseBox_Ice)
        Me.ResultWindowice.Controls.Add(Me.TotalIskValueBox_Ice)
        Me.ResultWindowice.Controls.Add(Me.HWaterIskBaseBox_Ice)
        Me.ResultWindowice.Controls.Add(Me.NitroIsoIskFinalBox_Ice)
        Me.ResultWindowice.Controls.Add(Me.HelIsoIskFinalBox_Ice)
        Me.ResultWindowice.Controls.Add(Me.OxyIsoIskFinalBox_Ice)
        Me.ResultWindowice.Controls.Add(Me.StrontIskFinalBox_Ice)
        Me.ResultWindowice.Controls.Add(Me.LiOzoneIskFinalBox_Ice)
        Me.ResultWindowice.Controls.Add(Me.HWaterIskFinalBox_Ice)
        Me.ResultWindowice.Controls.Add(Me.HydroIsoIskFinalBox_Ice)
        Me.ResultWindowice.Controls.Add(Me.WHydroIsoBox_Ice)
        Me.ResultWindowice.Controls.Add(Me.WNitroIsoBox_Ice)
        Me.ResultWindowice.Controls.Add(Me.WHelIsoBox_Ice)
        Me.ResultWindowice.Controls.Add(Me.WOxyIsoBox_Ice)
        Me.ResultWindowice.Controls.Add(Me.WStrontBox_Ice)
        Me.ResultWindowice.Controls.Add(Me.WLiOzoneBox_Ice)
        Me.ResultWindowice.Controls.Add(Me.WHWaterBox_Ice)
        Me.ResultWindowice.Controls.Add(Me.lblRefinedVolume)
        Me.ResultWindowice.Controls.Add(Me.Label29)
        Me.ResultWindowice.Controls.Add(Me.Label28)
        Me.ResultWindowice.Controls.Add(Me.Label27)
        Me.ResultWindowice.Controls.Add(Me.Label26)
        Me.ResultWindowice.Controls.Add(Me.Label25)
        Me.ResultWindowice.Controls.Add(Me.Label24)
        Me.ResultWindowice.Controls.Add(Me.Label23)
        Me.ResultWindowice.Controls.Add(Me.Ref_Volume_Ice)
        Me.ResultWindowice.Controls.Add(Me.HydroIsoBox_Ice)
        Me.ResultWindowice.Controls.Add(Me.NitroIsoBox_Ice)
        Me.ResultWindowice.Controls.Add(Me.HelIsoBox_Ice)
        Me.ResultWindowice.Controls.Add(Me.OxyIsoBox_Ice)
        Me.ResultWindowice.Controls.Add(Me.StrontBox_Ice)
        Me.ResultWindowice.Controls.Add(Me.LiOzoneBox_Ice)
        Me.ResultWindowice.Controls.Add(Me.HWaterBox_Ice)
        Me.ResultWindowice.ForeColor = System.Drawing.Color.Black
        Me.ResultWindowice.Location = New System.Drawing.Point(421, 10)
        Me.ResultWindowice.Name = "ResultWindowice"
        Me.ResultWindowice.Size = New System.Drawing.Size(449, 548)
        Me.ResultWindowice.TabIndex = 8
        Me.ResultWindowice.TabStop = False
        Me.ResultWindowice.Text = "Results"
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = My.Resources.Resources.hi_mini
        Me.PictureBox7.Location = New System.Drawing.Point(16, 342)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox7.TabIndex = 124
        Me.PictureBox7.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = My.Resources.Resources.ni_mini
        Me.PictureBox6.Location = New System.Drawing.Point(16, 302)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox6.TabIndex = 123
        Me.PictureBox6.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = My.Resources.Resources.hei_mini
        Me.PictureBox5.Location = New System.Drawing.Point(16, 262)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox5.TabIndex = 122
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resources.oi_mini
        Me.PictureBox4.Location = New System.Drawing.Point(16, 222)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox4.TabIndex = 121
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.sc_mini
        Me.PictureBox3.Location = New System.Drawing.Point(16, 182)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox3.TabIndex = 120
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.lo_mini
        Me.PictureBox2.Location = New System.Drawing.Point(16, 142)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox2.TabIndex = 119
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.hw_mini
        Me.PictureBox1.Location = New System.Drawing.Point(16, 102)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox1.TabIndex = 118
        Me.PictureBox1.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = My.Resources.Resources.isk_mini
        Me.PictureBox9.Location = New System.Drawing.Point(236, 464)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox9.TabIndex = 117
        Me.PictureBox9.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = My.Resources.Resources.volume_mini1
        Me.PictureBox11.Location = New System.Drawing.Point(46, 464)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox11.TabIndex = 116
        Me.PictureBox11.TabStop = False
        '
        'HydroIsoIskBaseBox_Ice
        '
        Me.HydroIsoIskBaseBox_Ice.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HydroIsoIskBaseBox_Ice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HydroIsoIskBaseBox_Ice.DecimalPlaces = 2
        Me.HydroIsoIskBaseBox_Ice.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.HydroIsoIskBaseBox_Ice.Location = New System.Drawing.Point(234, 352)
        Me.HydroIsoIskBaseBox_Ice.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.HydroIsoIskBaseBox_Ice.Name = "HydroIsoIskBaseBox_Ice"
        Me.HydroIsoIskBaseBox_Ice.Size = New System.Drawing.Size(76, 20)
        Me.HydroIsoIskBaseBox_Ice.TabIndex = 73
        Me.HydroIsoIskBaseBox_Ice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.HydroIsoIskBaseBox_Ice.ThousandsSeparator = True
        Me.HydroIsoIskBaseBox_Ice.Value = New Decimal(New Integer() {350, 0, 0, 0})
        '
        'ButonCalculIsk_Ice
        '
        Me.ButonCalculIsk_Ice.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButonCalculIsk_Ice.Location = New System.Drawing.Point(288, 502)
        Me.ButonCalculIsk_Ice.Name = "ButonCalculIsk_Ice"
        Me.ButonCalculIsk_Ice.Size = New System.Drawing.Size(114, 23)
        Me.ButonCalculIsk_Ice.TabIndex = 43
        Me.ButonCalculIsk_Ice.Text = "Calculate ISK"
        Me.ButonCalculIsk_Ice.UseVisualStyleBackColor = True
        '
        'NitroIsoIskBaseBox_Ice
        '
        Me.NitroIsoIskBaseBox_Ice.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.NitroIsoIskBaseBox_Ice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NitroIsoIskBaseBox_Ice.DecimalPlaces = 2
        Me.NitroIsoIskBaseBox_Ice.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NitroIsoIskBaseBox_Ice.Location = New System.Drawing.Point(232, 312)
        Me.NitroIsoIskBaseBox_Ice.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.NitroIsoIskBaseBox_Ice.Name = "NitroIsoIskBaseBox_Ice"
        Me.NitroIsoIskBaseBox_Ice.Size = New System.Drawing.Size(78, 20)
        Me.NitroIsoIskBaseBox_Ice.TabIndex = 72
        Me.NitroIsoIskBaseBox_Ice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NitroIsoIskBaseBox_Ice.ThousandsSeparator = True
        Me.NitroIsoIskBaseBox_Ice.Value = New Decimal(New Integer() {270, 0, 0, 0})
        '
        'lblTotalIsk
        '
        Me.lblTotalIsk.Location = New System.Drawing.Point(316, 96)
        Me.lblTotalIsk.Name = "lblTotalIsk"
        Me.lblTotalIsk.Size = New System.Drawing.Size(102, 16)
        Me.lblTotalIsk.TabIndex = 42
        Me.lblTotalIsk.Text = "Total"
        '
        'HelISoIskBaseBox_Ice
        '
        Me.HelISoIskBaseBox_Ice.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HelISoIskBaseBox_Ice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HelISoIskBaseBox_Ice.DecimalPlaces = 2
        Me.HelISoIskBaseBox_Ice.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.HelISoIskBaseBox_Ice.Location = New System.Drawing.Point(234, 272)
        Me.HelISoIskBaseBox_Ice.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.HelISoIskBaseBox_Ice.Name = "HelISoIskBaseBox_Ice"
        Me.HelISoIskBaseBox_Ice.Size = New System.Drawing.Size(76, 20)
        Me.HelISoIskBaseBox_Ice.TabIndex = 71
        Me.HelISoIskBaseBox_Ice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.HelISoIskBaseBox_Ice.ThousandsSeparator = True
        Me.HelISoIskBaseBox_Ice.Value = New Decimal(New Integer() {275, 0, 0, 0})
        '
        'lblBaseIsk
        '
        Me.lblBaseIsk.Location = New System.Drawing.Point(234, 96)
        Me.lblBaseIsk.Name = "lblBaseIsk"
        Me.lblBaseIsk.Size = New System.Drawing.Size(74, 16)
        Me.lblBaseIsk.TabIndex = 41
        Me.lblBaseIsk.Text = "Base Price"
        '
        'OxyIsoIskBaseBox_Ice
        '
        Me.OxyIsoIskBaseBox_Ice.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OxyIsoIskBaseBox_Ice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OxyIsoIskBaseBox_Ice.DecimalPlaces = 2
        Me.OxyIsoIskBaseBox_Ice.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.OxyIsoIskBaseBox_Ice.Location = New System.Drawing.Point(232, 232)
        Me.OxyIsoIskBaseBox_Ice.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.OxyIsoIskBaseBox_Ice.Name = "OxyIsoIskBaseBox_Ice"
        Me.OxyIsoIskBaseBox_Ice.Size = New System.Drawing.Size(78, 20)
        Me.OxyIsoIskBaseBox_Ice.TabIndex = 70
        Me.OxyIsoIskBaseBox_Ice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OxyIsoIskBaseBox_Ice.ThousandsSeparator = True
        Me.OxyIsoIskBaseBox_Ice.Value = New Decimal(New Integer() {350, 0, 0, 0})
        '
        'lblLoss
        '
        Me.lblLoss.Location = New System.Drawing.Point(156, 96)
        Me.lblLoss.Name = "lblLoss"
        Me.lblLoss.Size = New System.Drawing.Size(48, 16)
        Me.lblLoss.TabIndex = 40
        Me.lblLoss.Text = "Loss"
        '
        'StrontIskBaseBox_Ice
        '
        Me.StrontIskBaseBox_Ice.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.StrontIskBaseBox_Ice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StrontIskBaseBox_Ice.DecimalPlaces = 2
        Me.StrontIskBaseBox_Ice.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.StrontIskBaseBox_Ice.Location = New System.Drawing.Point(234, 192)
        Me.StrontIskBaseBox_Ice.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.StrontIskBaseBox_Ice.Name = "StrontIskBaseBox_Ice"
        Me.StrontIskBaseBox_Ice.Size = New System.Drawing.Size(76, 20)
        Me.StrontIskBaseBox_Ice.TabIndex = 69
        Me.StrontIskBaseBox_Ice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.StrontIskBaseBox_Ice.ThousandsSeparator = True
        Me.StrontIskBaseBox_Ice.Value = New Decimal(New Integer() {1500, 0, 0, 0})
        '
        'lblTotalIskAdd
        '
        Me.lblTotalIskAdd.Location = New System.Drawing.Point(271, 457)
        Me.lblTotalIskAdd.Name = "lblTotalIskAdd"
        Me.lblTotalIskAdd.Size = New System.Drawing.Size(147, 13)
        Me.lblTotalIskAdd.TabIndex = 39
        Me.lblTotalIskAdd.Text = "Total Isk"
        '
        'LiOzoneIskBaseBox_Ice
        '
        Me.LiOzoneIskBaseBox_Ice.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LiOzoneIskBaseBox_Ice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LiOzoneIskBaseBox_Ice.DecimalPlaces = 2
        Me.LiOzoneIskBaseBox_Ice.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.LiOzoneIskBaseBox_Ice.Location = New System.Drawing.Point(234, 152)
        Me.LiOzoneIskBaseBox_Ice.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.LiOzoneIskBaseBox_Ice.Name = "LiOzoneIskBaseBox_Ice"
        Me.LiOzoneIskBaseBox_Ice.Size = New System.Drawing.Size(76, 20)
        Me.LiOzoneIskBaseBox_Ice.TabIndex = 68
        Me.LiOzoneIskBaseBox_Ice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.LiOzoneIskBaseBox_Ice.ThousandsSeparator = True
        Me.LiOzoneIskBaseBox_Ice.Value = New Decimal(New Integer() {580, 0, 0, 0})
        '
        'TotalIskValueBox_Ice
        '
        Me.TotalIskValueBox_Ice.Location = New System.Drawing.Point(274, 476)
        Me.TotalIskValueBox_Ice.Name = "TotalIskValueBox_Ice"
        Me.TotalIskValueBox_Ice.Size = New System.Drawing.Size(144, 20)
        Me.TotalIskValueBox_Ice.TabIndex = 38
        Me.TotalIskValueBox_Ice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'HWaterIskBaseBox_Ice
        '
        Me.HWaterIskBaseBox_Ice.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HWaterIskBaseBox_Ice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HWaterIskBaseBox_Ice.DecimalPlaces = 2
        Me.HWaterIskBaseBox_Ice.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.HWaterIskBaseBox_Ice.Location = New System.Drawing.Point(234, 112)
        Me.HWaterIskBaseBox_Ice.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.HWaterIskBaseBox_Ice.Name = "HWaterIskBaseBox_Ice"
        Me.HWaterIskBaseBox_Ice.Size = New System.Drawing.Size(76, 20)
        Me.HWaterIskBaseBox_Ice.TabIndex = 67
        Me.HWaterIskBaseBox_Ice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.HWaterIskBaseBox_Ice.ThousandsSeparator = True
        Me.HWaterIskBaseBox_Ice.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NitroIsoIskFinalBox_Ice
        '
        Me.NitroIsoIskFinalBox_Ice.Location = New System.Drawing.Point(314, 312)
        Me.NitroIsoIskFinalBox_Ice.Name = "NitroIsoIskFinalBox_Ice"
        Me.NitroIsoIskFinalBox_Ice.Size = New System.Drawing.Size(104, 20)
        Me.NitroIsoIskFinalBox_Ice.TabIndex = 36
        Me.NitroIsoIskFinalBox_Ice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'HelIsoIskFinalBox_Ice
        '
        Me.HelIsoIskFinalBox_Ice.Location = New System.Drawing.Point(314, 272)
        Me.HelIsoIskFinalBox_Ice.Name = "HelIsoIskFinalBox_Ice"
        Me.HelIsoIskFinalBox_Ice.Size = New System.Drawing.Size(104, 20)
        Me.HelIsoIskFinalBox_Ice.TabIndex = 29
        Me.HelIsoIskFinalBox_Ice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OxyIsoIskFinalBox_Ice
        '
        Me.OxyIsoIskFinalBox_Ice.Location = New System.Drawing.Point(314, 232)
        Me.OxyIsoIskFinalBox_Ice.Name = "OxyIsoIskFinalBox_Ice"
        Me.OxyIsoIskFinalBox_Ice.Size = New System.Drawing.Size(104, 20)
        Me.OxyIsoIskFinalBox_Ice.TabIndex = 28
        Me.OxyIsoIskFinalBox_Ice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'StrontIskFinalBox_Ice
        '
        Me.StrontIskFinalBox_Ice.Location = New System.Drawing.Point(314, 192)
        Me.StrontIskFinalBox_Ice.Name = "StrontIskFinalBox_Ice"
        Me.StrontIskFinalBox_Ice.Size = New System.Drawing.Size(104, 20)
        Me.StrontIskFinalBox_Ice.TabIndex = 27
        Me.StrontIskFinalBox_Ice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LiOzoneIskFinalBox_Ice
        '
        Me.LiOzoneIskFinalBox_Ice.Location = New System.Drawing.Point(314, 152)
        Me.LiOzoneIskFinalBox_Ice.Name = "LiOzoneIskFinalBox_Ice"
        Me.LiOzoneIskFinalBox_Ice.Size = New System.Drawing.Size(104, 20)
        Me.LiOzoneIskFinalBox_Ice.TabIndex = 26
        Me.LiOzoneIskFinalBox_Ice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'HWaterIskFinalBox_Ice
        '
        Me.HWaterIskFinalBox_Ice.Location = New System.Drawing.Point(314, 112)
        Me.HWaterIskFinalBox_Ice.Name = "HWaterIskFinalBox_Ice"
        Me.HWaterIskFinalBox_Ice.Size = New System.Drawing.Size(104, 20)
        Me.HWaterIskFinalBox_Ice.TabIndex = 25
        Me.HWaterIskFinalBox_Ice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'HydroIsoIskFinalBox_Ice
        '
        Me.HydroIsoIskFinalBox_Ice.Location = New System.Drawing.Point(314, 352)
        Me.HydroIsoIskFinalBox_Ice.Name = "HydroIsoIskFinalBox_Ice"
        Me.HydroIsoIskFinalBox_Ice.Size = New System.Drawing.Size(104, 20)
        Me.HydroIsoIskFinalBox_Ice.TabIndex = 24
        Me.HydroIsoIskFinalBox_Ice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WHydroIsoBox_Ice
        '
        Me.WHydroIsoBox_Ice.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.WHydroIsoBox_Ice.Location = New System.Drawing.Point(156, 352)
        Me.WHydroIsoBox_Ice.Name = "WHydroIsoBox_Ice"
        Me.WHydroIsoBox_Ice.Size = New System.Drawing.Size(72, 20)
        Me.WHydroIsoBox_Ice.TabIndex = 23
        Me.WHydroIsoBox_Ice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WNitroIsoBox_Ice
        '
        Me.WNitroIsoBox_Ice.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.WNitroIsoBox_Ice.Location = New System.Drawing.Point(156, 312)
        Me.WNitroIsoBox_Ice.Name = "WNitroIsoBox_Ice"
        Me.WNitroIsoBox_Ice.Size = New System.Drawing.Size(72, 20)
        Me.WNitroIsoBox_Ice.TabIndex = 22
        Me.WNitroIsoBox_Ice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WHelIsoBox_Ice
        '
        Me.WHelIsoBox_Ice.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.WHelIsoBox_Ice.Location = New System.Drawing.Point(156, 272)
        Me.WHelIsoBox_Ice.Name = "WHelIsoBox_Ice"
        Me.WHelIsoBox_Ice.Size = New System.Drawing.Size(72, 20)
        Me.WHelIsoBox_Ice.TabIndex = 21
        Me.WHelIsoBox_Ice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WOxyIsoBox_Ice
        '
        Me.WOxyIsoBox_Ice.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.WOxyIsoBox_Ice.Location = New System.Drawing.Point(156, 232)
        Me.WOxyIsoBox_Ice.Name = "WOxyIsoBox_Ice"
        Me.WOxyIsoBox_Ice.Size = New System.Drawing.Size(72, 20)
        Me.WOxyIsoBox_Ice.TabIndex = 20
        Me.WOxyIsoBox_Ice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WStrontBox_Ice
        '
        Me.WStrontBox_Ice.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.WStrontBox_Ice.Location = New System.Drawing.Point(156, 192)
        Me.WStrontBox_Ice.Name = "WStrontBox_Ice"
        Me.WStrontBox_Ice.Size = New System.Drawing.Size(72, 20)
        Me.WStrontBox_Ice.TabIndex = 19
        Me.WStrontBox_Ice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WLiOzoneBox_Ice
        '
        Me.WLiOzoneBox_Ice.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.WLiOzoneBox_Ice.Location = New System.Drawing.Point(156, 152)
        Me.WLiOzoneBox_Ice.Name = "WLiOzoneBox_Ice"
        Me.WLiOzoneBox_Ice.Size = New System.Drawing.Size(72, 20)
        Me.WLiOzoneBox_Ice.TabIndex = 18
        Me.WLiOzoneBox_Ice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WHWaterBox_Ice
        '
        Me.WHWaterBox_Ice.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.WHWaterBox_Ice.Location = New System.Drawing.Point(156, 112)
        Me.WHWaterBox_Ice.Name = "WHWaterBox_Ice"
        Me.WHWaterBox_Ice.Size = New System.Drawing.Size(72, 20)
        Me.WHWaterBox_Ice.TabIndex = 17
        Me.WHWaterBox_Ice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblRefinedVolume
        '
        Me.lblRefinedVolume.Location = New System.Drawing.Point(81, 457)
        Me.lblRefinedVolume.Name = "lblRefinedVolume"
        Me.lblRefinedVolume.Size = New System.Drawing.Size(120, 16)
        Me.lblRefinedVolume.TabIndex = 16
        Me.lblRefinedVolume.Text = "Refined Volume (m³)"
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(52, 336)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(104, 16)
        Me.Label29.TabIndex = 15
        Me.Label29.Text = "Hydrogen Isotopes"
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(52, 296)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(104, 16)
        Me.Label28.TabIndex = 14
        Me.Label28.Text = "Nitrogen Isotopes"
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(52, 256)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(104, 16)
        Me.Label27.TabIndex = 13
        Me.Label27.Text = "Helium Isotopes"
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(52, 216)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(104, 16)
        Me.Label26.TabIndex = 12
        Me.Label26.Text = "Oxygen Isotopes"
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(52, 176)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(112, 16)
        Me.Label25.TabIndex = 11
        Me.Label25.Text = "Strontium Clarthrates"
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(52, 136)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(104, 16)
        Me.Label24.TabIndex = 10
        Me.Label24.Text = "Liquid Ozone"
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(52, 96)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(104, 16)
        Me.Label23.TabIndex = 9
        Me.Label23.Text = "Heavy Water"
        '
        'Ref_Volume_Ice
        '
        Me.Ref_Volume_Ice.Location = New System.Drawing.Point(84, 476)
        Me.Ref_Volume_Ice.Name = "Ref_Volume_Ice"
        Me.Ref_Volume_Ice.Size = New System.Drawing.Size(120, 20)
        Me.Ref_Volume_Ice.TabIndex = 8
        Me.Ref_Volume_Ice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'HydroIsoBox_Ice
        '
        Me.HydroIsoBox_Ice.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.HydroIsoBox_Ice.Location = New System.Drawing.Point(52, 352)
        Me.HydroIsoBox_Ice.Name = "HydroIsoBox_Ice"
        Me.HydroIsoBox_Ice.Size = New System.Drawing.Size(96, 20)
        Me.HydroIsoBox_Ice.TabIndex = 7
        Me.HydroIsoBox_Ice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NitroIsoBox_Ice
        '
        Me.NitroIsoBox_Ice.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.NitroIsoBox_Ice.Location = New System.Drawing.Point(52, 312)
        Me.NitroIsoBox_Ice.Name = "NitroIsoBox_Ice"
        Me.NitroIsoBox_Ice.Size = New System.Drawing.Size(96, 20)
        Me.NitroIsoBox_Ice.TabIndex = 6
        Me.NitroIsoBox_Ice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'HelIsoBox_Ice
        '
        Me.HelIsoBox_Ice.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.HelIsoBox_Ice.Location = New System.Drawing.Point(52, 272)
        Me.HelIsoBox_Ice.Name = "HelIsoBox_Ice"
        Me.HelIsoBox_Ice.Size = New System.Drawing.Size(96, 20)
        Me.HelIsoBox_Ice.TabIndex = 5
        Me.HelIsoBox_Ice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OxyIsoBox_Ice
        '
        Me.OxyIsoBox_Ice.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.OxyIsoBox_Ice.Location = New System.Drawing.Point(52, 232)
        Me.OxyIsoBox_Ice.Name = "OxyIsoBox_Ice"
        Me.OxyIsoBox_Ice.Size = New System.Drawing.Size(96, 20)
        Me.OxyIsoBox_Ice.TabIndex = 3
        Me.OxyIsoBox_Ice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'StrontBox_Ice
        '
        Me.StrontBox_Ice.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.StrontBox_Ice.Location = New System.Drawing.Point(52, 192)
        Me.StrontBox_Ice.Name = "StrontBox_Ice"
        Me.StrontBox_Ice.Size = New System.Drawing.Size(96, 20)
        Me.StrontBox_Ice.TabIndex = 2
        Me.StrontBox_Ice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LiOzoneBox_Ice
        '
        Me.LiOzoneBox_Ice.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LiOzoneBox_Ice.Location = New System.Drawing.Point(52, 152)
        Me.LiOzoneBox_Ice.Name = "LiOzoneBox_Ice"
        Me.LiOzoneBox_Ice.Size = New System.Drawing.Size(96, 20)
        Me.LiOzoneBox_Ice.TabIndex = 1
        Me.LiOzoneBox_Ice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'HWaterBox_Ice
        '
        Me.HWaterBox_Ice.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.HWaterBox_Ice.Location = New System.Drawing.Point(52, 112)
        Me.HWaterBox_Ice.Name = "HWaterBox_Ice"
        Me.HWaterBox_Ice.Size = New System.Drawing.Size(96, 20)
        Me.HWaterBox_Ice.TabIndex = 0
        Me.HWaterBox_Ice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gboxStandingSkill
        '
        Me.gboxStandingSkill.BackColor = System.Drawing.Color.Transparent
        Me.gboxStandingSkill.Controls.Add(Me.Station_Standing_Ice)
        Me.gboxStandingSkill.Controls.Add(Me.SIFeeTaxBox)
        Me.gboxStandingSkill.Controls.Add(Me.lblFeeTax)
        Me.gboxStandingSkill.Controls.Add(Me.IceSkillBox)
        Me.gboxStandingSkill.Controls.Add(Me.RefiningEfficiencyBox_Ice)
        Me.gboxStandingSkill.Controls.Add(Me.RefiningLvlBox_Ice)
        Me.gboxStandingSkill.Controls.Add(Me.Reset_Value_Ice)
        Me.gboxStandingSkill.Controls.Add(Me.lblIceSkill)
        Me.gboxStandingSkill.Controls.Add(Me.lblRefEff)
        Me.gboxStandingSkill.Controls.Add(Me.lblStatEquip)
        Me.gboxStandingSkill.Controls.Add(Me.lblStatStanding)
        Me.gboxStandingSkill.Controls.Add(Me.lblRefLvl)
        Me.gboxStandingSkill.Controls.Add(Me.lblUnitToRefine)
        Me.gboxStandingSkill.Controls.Add(Me.RefineButton_Ice)
        Me.gboxStandingSkill.Controls.Add(Me.MontantIce)
        Me.gboxStandingSkill.Controls.Add(Me.Station_Equipment_Ice)
        Me.gboxStandingSkill.ForeColor = System.Drawing.Color.Black
        Me.gboxStandingSkill.Location = New System.Drawing.Point(219, 10)
        Me.gboxStandingSkill.Name = "gboxStandingSkill"
        Me.gboxStandingSkill.Size = New System.Drawing.Size(196, 548)
        Me.gboxStandingSkill.TabIndex = 7
        Me.gboxStandingSkill.TabStop = False
        Me.gboxStandingSkill.Text = "Standing / Skills"
        '
        'Station_Standing_Ice
        '
        Me.Station_Standing_Ice.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.Station_Standing_Ice.Location = New System.Drawing.Point(120, 208)
        Me.Station_Standing_Ice.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Station_Standing_Ice.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.Station_Standing_Ice.Name = "Station_Standing_Ice"
        Me.Station_Standing_Ice.Size = New System.Drawing.Size(58, 20)
        Me.Station_Standing_Ice.TabIndex = 29
        '
        'SIFeeTaxBox
        '
        Me.SIFeeTaxBox.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.SIFeeTaxBox.Location = New System.Drawing.Point(120, 232)
        Me.SIFeeTaxBox.Name = "SIFeeTaxBox"
        Me.SIFeeTaxBox.Size = New System.Drawing.Size(58, 20)
        Me.SIFeeTaxBox.TabIndex = 28
        '
        'lblFeeTax
        '
        Me.lblFeeTax.Location = New System.Drawing.Point(57, 235)
        Me.lblFeeTax.Name = "lblFeeTax"
        Me.lblFeeTax.Size = New System.Drawing.Size(57, 13)
        Me.lblFeeTax.TabIndex = 20
        Me.lblFeeTax.Text = "Fee Tax"
        Me.lblFeeTax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'IceSkillBox
        '
        Me.IceSkillBox.Location = New System.Drawing.Point(120, 329)
        Me.IceSkillBox.Name = "IceSkillBox"
        Me.IceSkillBox.Size = New System.Drawing.Size(58, 21)
        Me.IceSkillBox.TabIndex = 17
        Me.IceSkillBox.Text = "0"
        '
        'RefiningEfficiencyBox_Ice
        '
        Me.RefiningEfficiencyBox_Ice.Enabled = False
        Me.RefiningEfficiencyBox_Ice.Location = New System.Drawing.Point(120, 305)
        Me.RefiningEfficiencyBox_Ice.Name = "RefiningEfficiencyBox_Ice"
        Me.RefiningEfficiencyBox_Ice.Size = New System.Drawing.Size(58, 21)
        Me.RefiningEfficiencyBox_Ice.TabIndex = 16
        Me.RefiningEfficiencyBox_Ice.Text = "0"
        '
        'RefiningLvlBox_Ice
        '
        Me.RefiningLvlBox_Ice.Location = New System.Drawing.Point(120, 281)
        Me.RefiningLvlBox_Ice.Name = "RefiningLvlBox_Ice"
        Me.RefiningLvlBox_Ice.Size = New System.Drawing.Size(58, 21)
        Me.RefiningLvlBox_Ice.TabIndex = 15
        Me.RefiningLvlBox_Ice.Text = "0"
        '
        'Reset_Value_Ice
        '
        Me.Reset_Value_Ice.BackColor = System.Drawing.Color.Transparent
        Me.Reset_Value_Ice.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Reset_Value_Ice.Location = New System.Drawing.Point(47, 87)
        Me.Reset_Value_Ice.Name = "Reset_Value_Ice"
        Me.Reset_Value_Ice.Size = New System.Drawing.Size(88, 23)
        Me.Reset_Value_Ice.TabIndex = 14
        Me.Reset_Value_Ice.Text = "Reset Values"
        Me.Reset_Value_Ice.UseVisualStyleBackColor = False
        '
        'lblIceSkill
        '
        Me.lblIceSkill.Location = New System.Drawing.Point(24, 329)
        Me.lblIceSkill.Name = "lblIceSkill"
        Me.lblIceSkill.Size = New System.Drawing.Size(88, 16)
        Me.lblIceSkill.TabIndex = 13
        Me.lblIceSkill.Text = "Ice Skill"
        Me.lblIceSkill.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRefEff
        '
        Me.lblRefEff.Location = New System.Drawing.Point(8, 305)
        Me.lblRefEff.Name = "lblRefEff"
        Me.lblRefEff.Size = New System.Drawing.Size(104, 16)
        Me.lblRefEff.TabIndex = 12
        Me.lblRefEff.Text = "Refining Efficiency"
        Me.lblRefEff.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblStatEquip
        '
        Me.lblStatEquip.Location = New System.Drawing.Point(8, 257)
        Me.lblStatEquip.Name = "lblStatEquip"
        Me.lblStatEquip.Size = New System.Drawing.Size(104, 16)
        Me.lblStatEquip.TabIndex = 11
        Me.lblStatEquip.Text = "Station Equipment %"
        Me.lblStatEquip.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblStatStanding
        '
        Me.lblStatStanding.Location = New System.Drawing.Point(18, 208)
        Me.lblStatStanding.Name = "lblStatStanding"
        Me.lblStatStanding.Size = New System.Drawing.Size(96, 16)
        Me.lblStatStanding.TabIndex = 10
        Me.lblStatStanding.Text = "Standing"
        Me.lblStatStanding.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRefLvl
        '
        Me.lblRefLvl.Location = New System.Drawing.Point(16, 281)
        Me.lblRefLvl.Name = "lblRefLvl"
        Me.lblRefLvl.Size = New System.Drawing.Size(96, 16)
        Me.lblRefLvl.TabIndex = 9
        Me.lblRefLvl.Text = "Refining Level"
        Me.lblRefLvl.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUnitToRefine
        '
        Me.lblUnitToRefine.Location = New System.Drawing.Point(29, 36)
        Me.lblUnitToRefine.Name = "lblUnitToRefine"
        Me.lblUnitToRefine.Size = New System.Drawing.Size(128, 16)
        Me.lblUnitToRefine.TabIndex = 8
        Me.lblUnitToRefine.Text = "Units to refine"
        '
        'RefineButton_Ice
        '
        Me.RefineButton_Ice.BackColor = System.Drawing.Color.Transparent
        Me.RefineButton_Ice.BackgroundImage = My.Resources.Resources.refine
        Me.RefineButton_Ice.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RefineButton_Ice.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RefineButton_Ice.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RefineButton_Ice.Location = New System.Drawing.Point(47, 460)
        Me.RefineButton_Ice.Name = "RefineButton_Ice"
        Me.RefineButton_Ice.Size = New System.Drawing.Size(103, 64)
        Me.RefineButton_Ice.TabIndex = 7
        Me.RefineButton_Ice.Text = "Refine"
        Me.RefineButton_Ice.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.RefineButton_Ice.UseVisualStyleBackColor = False
        '
        'MontantIce
        '
        Me.MontantIce.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MontantIce.Location = New System.Drawing.Point(29, 52)
        Me.MontantIce.Name = "MontantIce"
        Me.MontantIce.Size = New System.Drawing.Size(128, 20)
        Me.MontantIce.TabIndex = 2
        '
        'Station_Equipment_Ice
        '
        Me.Station_Equipment_Ice.Location = New System.Drawing.Point(120, 256)
        Me.Station_Equipment_Ice.Name = "Station_Equipment_Ice"
        Me.Station_Equipment_Ice.Size = New System.Drawing.Size(58, 21)
        Me.Station_Equipment_Ice.TabIndex = 1
        Me.Station_Equipment_Ice.Text = "50"
        '
        'gboxIce
        '
        Me.gboxIce.BackColor = System.Drawing.Color.Transparent
        Me.gboxIce.Controls.Add(Me.IceList)
        Me.gboxIce.ForeColor = System.Drawing.Color.Black
        Me.gboxIce.Location = New System.Drawing.Point(9, 10)
        Me.gboxIce.Name = "gboxIce"
        Me.gboxIce.Size = New System.Drawing.Size(204, 548)
        Me.gboxIce.TabIndex = 6
        Me.gboxIce.TabStop = False
        Me.gboxIce.Text = "Ice"
        '
        'IceList
        '
        Me.IceList.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.IceList.Cursor = System.Windows.Forms.Cursors.Hand
        Me.IceList.Location = New System.Drawing.Point(6, 19)
        Me.IceList.Name = "IceList"
        Me.IceList.Size = New System.Drawing.Size(192, 511)
        Me.IceList.TabIndex = 0
        '
        'ToolTip
        '
        Me.ToolTip.IsBalloon = True
        '
        'MenuStrip
        '
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OptionsToolStripMenuItem})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(865, 24)
        Me.MenuStrip.TabIndex = 2
        Me.MenuStrip.Text = "SIMenuStrip"
        Me.MenuStrip.Visible = False
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.LanguagesToolStripMenuItem, Me.SaveConfigurationToolStripMenuItem})
        Me.OptionsToolStripMenuItem.Image = My.Resources.Resources.SIIcon
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(132, 20)
        Me.OptionsToolStripMenuItem.Text = "Ice Refining Options"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SIShowTT, Me.SIHideTT})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(137, 22)
        Me.ToolStripMenuItem1.Text = "Tooltip"
        '
        'SIShowTT
        '
        Me.SIShowTT.Name = "SIShowTT"
        Me.SIShowTT.Size = New System.Drawing.Size(111, 22)
        Me.SIShowTT.Text = "Show"
        '
        'SIHideTT
        '
        Me.SIHideTT.Checked = True
        Me.SIHideTT.CheckOnClick = True
        Me.SIHideTT.CheckState = System.Windows.Forms.CheckState.Checked
        Me.SIHideTT.Name = "SIHideTT"
        Me.SIHideTT.Size = New System.Drawing.Size(111, 22)
        Me.SIHideTT.Text = "Hide"
        '
        'LanguagesToolStripMenuItem
        '
        Me.LanguagesToolStripMenuItem.Name = "LanguagesToolStripMenuItem"
        Me.LanguagesToolStripMenuItem.Size = New System.Drawing.Size(137, 22)
        Me.LanguagesToolStripMenuItem.Text = "Languages"
        '
        'SaveConfigurationToolStripMenuItem
        '
        Me.SaveConfigurationToolStripMenuItem.Name = "SaveConfigurationToolStripMenuItem"
        Me.SaveConfigurationToolStripMenuItem.Size = New System.Drawing.Size(137, 22)
        Me.SaveConfigurationToolStripMenuItem.Text = "Save All"
        '
        'TTMineralsI
        '
        Me.AllowDrop = True
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(884, 557)
        Me.Controls.Add(Me.MenuStrip)
        Me.Controls.Add(Me.Panel1)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip
        Me.MaximizeBox = False
        Me.Name = "TTMineralsI"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Ice Refining 1.2.0.2"
        Me.Panel1.ResumeLayout(False)
        Me.ResultWindowice.ResumeLayout(False)
        Me.ResultWindowice.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HydroIsoIskBaseBox_Ice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NitroIsoIskBaseBox_Ice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HelISoIskBaseBox_Ice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OxyIsoIskBaseBox_Ice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StrontIskBaseBox_Ice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LiOzoneIskBaseBox_Ice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HWaterIskBaseBox_Ice, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gboxStandingSkill.ResumeLayout(False)
        Me.gboxStandingSkill.PerformLayout()
        CType(Me.Station_Standing_Ice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SIFeeTaxBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gboxIce.ResumeLayout(False)
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ResultWindowice As System.Windows.Forms.GroupBox
    Friend WithEvents ButonCalculIsk_Ice As System.Windows.Forms.Button
    Friend WithEvents lblTotalIsk As System.Windows.Forms.Label
    Friend WithEvents lblBaseIsk As System.Windows.Forms.Label
    Friend WithEvents lblLoss As System.Windows.Forms.Label
    Friend WithEvents lblTotalIskAdd As System.Windows.Forms.Label
    Friend WithEvents TotalIskValueBox_Ice As System.Windows.Forms.TextBox
    Friend WithEvents NitroIsoIskFinalBox_Ice As System.Windows.Forms.TextBox
    Friend WithEvents HelIsoIskFinalBox_Ice As System.Windows.Forms.TextBox
    Friend WithEvents OxyIsoIskFinalBox_Ice As System.Windows.Forms.TextBox
    Friend WithEvents StrontIskFinalBox_Ice As System.Windows.Forms.TextBox
    Friend WithEvents LiOzoneIskFinalBox_Ice As System.Windows.Forms.TextBox
    Friend WithEvents HWaterIskFinalBox_Ice As System.Windows.Forms.TextBox
    Friend WithEvents HydroIsoIskFinalBox_Ice As System.Windows.Forms.TextBox
    Public WithEvents WHydroIsoBox_Ice As System.Windows.Forms.TextBox
    Public WithEvents WNitroIsoBox_Ice As System.Windows.Forms.TextBox
    Public WithEvents WHelIsoBox_Ice As System.Windows.Forms.TextBox
    Public WithEvents WOxyIsoBox_Ice As System.Windows.Forms.TextBox
    Public WithEvents WStrontBox_Ice As System.Windows.Forms.TextBox
    Public WithEvents WLiOzoneBox_Ice As System.Windows.Forms.TextBox
    Public WithEvents WHWaterBox_Ice As System.Windows.Forms.TextBox
    Friend WithEvents lblRefinedVolume As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Ref_Volume_Ice As System.Windows.Forms.TextBox
    Friend WithEvents HydroIsoBox_Ice As System.Windows.Forms.TextBox
    Friend WithEvents NitroIsoBox_Ice As System.Windows.Forms.TextBox
    Friend WithEvents HelIsoBox_Ice As System.Windows.Forms.TextBox
    Friend WithEvents OxyIsoBox_Ice As System.Windows.Forms.TextBox
    Friend WithEvents StrontBox_Ice As System.Windows.Forms.TextBox
    Friend WithEvents LiOzoneBox_Ice As System.Windows.Forms.TextBox
    Public WithEvents HWaterBox_Ice As System.Windows.Forms.TextBox
    Friend WithEvents gboxStandingSkill As System.Windows.Forms.GroupBox
    Friend WithEvents IceSkillBox As System.Windows.Forms.ComboBox
    Friend WithEvents RefiningEfficiencyBox_Ice As System.Windows.Forms.ComboBox
    Friend WithEvents RefiningLvlBox_Ice As System.Windows.Forms.ComboBox
    Friend WithEvents Reset_Value_Ice As System.Windows.Forms.Button
    Friend WithEvents lblIceSkill As System.Windows.Forms.Label
    Friend WithEvents lblRefEff As System.Windows.Forms.Label
    Friend WithEvents lblStatEquip As System.Windows.Forms.Label
    Friend WithEvents lblStatStanding As System.Windows.Forms.Label
    Friend WithEvents lblRefLvl As System.Windows.Forms.Label
    Friend WithEvents lblUnitToRefine As System.Windows.Forms.Label
    Friend WithEvents RefineButton_Ice As System.Windows.Forms.Button
    Friend WithEvents MontantIce As System.Windows.Forms.TextBox
    Friend WithEvents Station_Equipment_Ice As System.Windows.Forms.ComboBox
    Friend WithEvents gboxIce As System.Windows.Forms.GroupBox
    Friend WithEvents IceList As System.Windows.Forms.ListBox
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SIShowTT As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SIHideTT As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LanguagesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblFeeTax As System.Windows.Forms.Label
    Friend WithEvents SIFeeTaxBox As System.Windows.Forms.NumericUpDown
    Friend WithEvents HydroIsoIskBaseBox_Ice As System.Windows.Forms.NumericUpDown
    Friend WithEvents NitroIsoIskBaseBox_Ice As System.Windows.Forms.NumericUpDown
    Friend WithEvents HelISoIskBaseBox_Ice As System.Windows.Forms.NumericUpDown
    Friend WithEvents OxyIsoIskBaseBox_Ice As System.Windows.Forms.NumericUpDown
    Friend WithEvents StrontIskBaseBox_Ice As System.Windows.Forms.NumericUpDown
    Friend WithEvents LiOzoneIskBaseBox_Ice As System.Windows.Forms.NumericUpDown
    Friend WithEvents HWaterIskBaseBox_Ice As System.Windows.Forms.NumericUpDown
    Friend WithEvents Station_Standing_Ice As System.Windows.Forms.NumericUpDown
    Friend WithEvents SaveConfigurationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
