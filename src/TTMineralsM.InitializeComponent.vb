Partial Public Class TTMineralsM
    Inherits System.Windows.Forms.Form


#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TTMineralsM))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.saveButt = New System.Windows.Forms.Button
        Me.deleteButt = New System.Windows.Forms.Button
        Me.modifButt = New System.Windows.Forms.Button
        Me.OK_Button = New System.Windows.Forms.Button
        Me.prevButt = New System.Windows.Forms.Button
        Me.nextButt = New System.Windows.Forms.Button
        Me.label4 = New System.Windows.Forms.Label
        Me.nickBox = New System.Windows.Forms.TextBox
        Me.gboxOutput = New System.Windows.Forms.GroupBox
        Me.ParticipantsBox = New System.Windows.Forms.NumericUpDown
        Me.CorpTakeBox = New System.Windows.Forms.NumericUpDown
        Me.ShareBool = New System.Windows.Forms.CheckBox
        Me.BuildOutput = New System.Windows.Forms.Button
        Me.lblSelOutput = New System.Windows.Forms.Label
        Me.OutputSel = New System.Windows.Forms.ComboBox
        Me.lblMembers = New System.Windows.Forms.Label
        Me.lblCorpTake = New System.Windows.Forms.Label
        Me.gboxStandingSkill = New System.Windows.Forms.GroupBox
        Me.MRefineButton = New System.Windows.Forms.Button
        Me.MStationStandingBox = New System.Windows.Forms.NumericUpDown
        Me.MMFeeTaxBox = New System.Windows.Forms.NumericUpDown
        Me.lblFeeTax = New System.Windows.Forms.Label
        Me.lblStatStanding = New System.Windows.Forms.Label
        Me.lblRefEff = New System.Windows.Forms.Label
        Me.MStationEquipBox = New System.Windows.Forms.ComboBox
        Me.MRefEffBox = New System.Windows.Forms.ComboBox
        Me.MRefLvlBox = New System.Windows.Forms.ComboBox
        Me.lblStatEquip = New System.Windows.Forms.Label
        Me.lblRefLvl = New System.Windows.Forms.Label
        Me.gboxResultWindowM = New System.Windows.Forms.GroupBox
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.MResetButton = New System.Windows.Forms.Button
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.VolTotalBox = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.VolMorphBox = New System.Windows.Forms.TextBox
        Me.VolMegaBox = New System.Windows.Forms.TextBox
        Me.VolZydBox = New System.Windows.Forms.TextBox
        Me.VolNocxBox = New System.Windows.Forms.TextBox
        Me.VolIsoBox = New System.Windows.Forms.TextBox
        Me.VolMexaBox = New System.Windows.Forms.TextBox
        Me.VolPyerBox = New System.Windows.Forms.TextBox
        Me.VolTritBox = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ButonCalculIsk = New System.Windows.Forms.Button
        Me.MorphIskBaseBoxM = New System.Windows.Forms.NumericUpDown
        Me.TritIskBaseBoxM = New System.Windows.Forms.NumericUpDown
        Me.MegaIskBaseBoxM = New System.Windows.Forms.NumericUpDown
        Me.ZydIskBaseBoxM = New System.Windows.Forms.NumericUpDown
        Me.NocxIskBaseBoxM = New System.Windows.Forms.NumericUpDown
        Me.IsoIskBaseBoxM = New System.Windows.Forms.NumericUpDown
        Me.lblTotalIskAdd = New System.Windows.Forms.Label
        Me.MexaIskBaseBoxM = New System.Windows.Forms.NumericUpDown
        Me.TotalIskValueBoxM = New System.Windows.Forms.TextBox
        Me.PyerIskBaseBoxM = New System.Windows.Forms.NumericUpDown
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Mexallon = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.lblTotalIsk = New System.Windows.Forms.Label
        Me.lblBaseIsk = New System.Windows.Forms.Label
        Me.lblLoss = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.MorphIskFinalBoxM = New System.Windows.Forms.TextBox
        Me.MegaIskFinalBoxM = New System.Windows.Forms.TextBox
        Me.ZydIskFinalBoxM = New System.Windows.Forms.TextBox
        Me.NocxIskFinalBoxM = New System.Windows.Forms.TextBox
        Me.IsoIskFinalBoxM = New System.Windows.Forms.TextBox
        Me.MexaIskFinalBoxM = New System.Windows.Forms.TextBox
        Me.PyerIskFinalBoxM = New System.Windows.Forms.TextBox
        Me.MWMorphBox = New System.Windows.Forms.TextBox
        Me.MWMegaBox = New System.Windows.Forms.TextBox
        Me.MWZydBox = New System.Windows.Forms.TextBox
        Me.MWNocxBox = New System.Windows.Forms.TextBox
        Me.MWIsoBox = New System.Windows.Forms.TextBox
        Me.MWMexaBox = New System.Windows.Forms.TextBox
        Me.MWPyerBox = New System.Windows.Forms.TextBox
        Me.MRMorphBox = New System.Windows.Forms.TextBox
        Me.MRMegaBox = New System.Windows.Forms.TextBox
        Me.MRZydBox = New System.Windows.Forms.TextBox
        Me.MRNocxBox = New System.Windows.Forms.TextBox
        Me.MRIsoBox = New System.Windows.Forms.TextBox
        Me.MRMexaBox = New System.Windows.Forms.TextBox
        Me.MRPyerBox = New System.Windows.Forms.TextBox
        Me.TritIskFinalBoxM = New System.Windows.Forms.TextBox
        Me.MWTritBox = New System.Windows.Forms.TextBox
        Me.MRTritBox = New System.Windows.Forms.TextBox
        Me.gboxMinerals = New System.Windows.Forms.GroupBox
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.VolTotalBrutBox = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblMineralSkill = New System.Windows.Forms.Label
        Me.MMercoSkillBox = New System.Windows.Forms.ComboBox
        Me.MArkoSkillBox = New System.Windows.Forms.ComboBox
        Me.MBistotSkillBox = New System.Windows.Forms.ComboBox
        Me.MCrokSkillBox = New System.Windows.Forms.ComboBox
        Me.MSpodSkillBox = New System.Windows.Forms.ComboBox
        Me.MOchreSkillBox = New System.Windows.Forms.ComboBox
        Me.MGneissSkillBox = New System.Windows.Forms.ComboBox
        Me.MHedbeSkillBox = New System.Windows.Forms.ComboBox
        Me.MHemoSkillBox = New System.Windows.Forms.ComboBox
        Me.MJaspetSkillBox = New System.Windows.Forms.ComboBox
        Me.MOmberSkillBox = New System.Windows.Forms.ComboBox
        Me.MKernSkillBox = New System.Windows.Forms.ComboBox
        Me.MPlagioSkillBox = New System.Windows.Forms.ComboBox
        Me.MPyroSkillBox = New System.Windows.Forms.ComboBox
        Me.MScorSkillBox = New System.Windows.Forms.ComboBox
        Me.MVeldSkillBox = New System.Windows.Forms.ComboBox
        Me.lblYield10 = New System.Windows.Forms.Label
        Me.lblYield5 = New System.Windows.Forms.Label
        Me.lblYield0 = New System.Windows.Forms.Label
        Me.MMerco10Box = New System.Windows.Forms.TextBox
        Me.MArko10Box = New System.Windows.Forms.TextBox
        Me.MBistot10Box = New System.Windows.Forms.TextBox
        Me.MCrok10Box = New System.Windows.Forms.TextBox
        Me.MSpod10Box = New System.Windows.Forms.TextBox
        Me.MOchre10Box = New System.Windows.Forms.TextBox
        Me.MGneiss10Box = New System.Windows.Forms.TextBox
        Me.MHedbe10Box = New System.Windows.Forms.TextBox
        Me.MHemo10Box = New System.Windows.Forms.TextBox
        Me.MJaspet10Box = New System.Windows.Forms.TextBox
        Me.MOmber10Box = New System.Windows.Forms.TextBox
        Me.MKern10Box = New System.Windows.Forms.TextBox
        Me.MPlagio10Box = New System.Windows.Forms.TextBox
        Me.MPyro10Box = New System.Windows.Forms.TextBox
        Me.MScor10Box = New System.Windows.Forms.TextBox
        Me.MVeld10Box = New System.Windows.Forms.TextBox
        Me.MMerco5Box = New System.Windows.Forms.TextBox
        Me.MArko5Box = New System.Windows.Forms.TextBox
        Me.MBistot5Box = New System.Windows.Forms.TextBox
        Me.MCrok5Box = New System.Windows.Forms.TextBox
        Me.MSpod5Box = New System.Windows.Forms.TextBox
        Me.MOchre5Box = New System.Windows.Forms.TextBox
        Me.MGneiss5Box = New System.Windows.Forms.TextBox
        Me.MHedbe5Box = New System.Windows.Forms.TextBox
        Me.MHemo5Box = New System.Windows.Forms.TextBox
        Me.MJaspet5Box = New System.Windows.Forms.TextBox
        Me.MOmber5Box = New System.Windows.Forms.TextBox
        Me.MKern5Box = New System.Windows.Forms.TextBox
        Me.MPlagio5Box = New System.Windows.Forms.TextBox
        Me.MPyro5Box = New System.Windows.Forms.TextBox
        Me.MScor5Box = New System.Windows.Forms.TextBox
        Me.MVeld5Box = New System.Windows.Forms.TextBox
        Me.MMerco0Box = New System.Windows.Forms.TextBox
        Me.MArko0Box = New System.Windows.Forms.TextBox
        Me.MBistot0Box = New System.Windows.Forms.TextBox
        Me.MCrok0Box = New System.Windows.Forms.TextBox
        Me.MSpod0Box = New System.Windows.Forms.TextBox
        Me.MOchre0Box = New System.Windows.Forms.TextBox
        Me.MGneiss0Box = New System.Windows.Forms.TextBox
        Me.MHedbe0Box = New System.Windows.Forms.TextBox
        Me.MHemo0Box = New System.Windows.Forms.TextBox
        Me.MJaspet0Box = New System.Windows.Forms.TextBox
        Me.MOmber0Box = New System.Windows.Forms.TextBox
        Me.MKern0Box = New System.Windows.Forms.TextBox
        Me.MPlagio0Box = New System.Windows.Forms.TextBox
        Me.MPyro0Box = New System.Windows.Forms.TextBox
        Me.MScor0Box = New System.Windows.Forms.TextBox
        Me.MVeld0Box = New System.Windows.Forms.TextBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.MenuStrip = New System.Windows.Forms.MenuStrip
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.MMShowTT = New System.Windows.Forms.ToolStripMenuItem
        Me.MMHideTT = New System.Windows.Forms.ToolStripMenuItem
        Me.LanguagesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveConfigurationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GroupBox1.SuspendLayout()
        Me.gboxOutput.SuspendLayout()
        CType(Me.ParticipantsBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CorpTakeBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gboxStandingSkill.SuspendLayout()
        CType(Me.MStationStandingBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MMFeeTaxBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gboxResultWindowM.SuspendLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MorphIskBaseBoxM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TritIskBaseBoxM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MegaIskBaseBoxM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZydIskBaseBoxM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NocxIskBaseBoxM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IsoIskBaseBoxM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MexaIskBaseBoxM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PyerIskBaseBoxM, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gboxMinerals.SuspendLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.saveButt)
        Me.GroupBox1.Controls.Add(Me.deleteButt)
        Me.GroupBox1.Controls.Add(Me.modifButt)
        Me.GroupBox1.Controls.Add(Me.OK_Button)
        Me.GroupBox1.Controls.Add(Me.prevButt)
        Me.GroupBox1.Controls.Add(Me.nextButt)
        Me.GroupBox1.Controls.Add(Me.label4)
        Me.GroupBox1.Controls.Add(Me.nickBox)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(393, 86)
        Me.GroupBox1.TabIndex = 12
        Me.GroupBox1.TabStop = False
        '
        'saveButt
        '
        Me.saveButt.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.saveButt.Location = New System.Drawing.Point(298, 16)
        Me.saveButt.Name = "saveButt"
        Me.saveButt.Size = New System.Drawing.Size(60, 23)
        Me.saveButt.TabIndex = 125
        Me.saveButt.Text = "Save"
        Me.saveButt.UseVisualStyleBackColor = True
        '
        'deleteButt
        '
        Me.deleteButt.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.deleteButt.Location = New System.Drawing.Point(232, 16)
        Me.deleteButt.Name = "deleteButt"
        Me.deleteButt.Size = New System.Drawing.Size(60, 23)
        Me.deleteButt.TabIndex = 124
        Me.deleteButt.Text = "Delete"
        Me.deleteButt.UseVisualStyleBackColor = True
        '
        'modifButt
        '
        Me.modifButt.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.modifButt.Location = New System.Drawing.Point(166, 16)
        Me.modifButt.Name = "modifButt"
        Me.modifButt.Size = New System.Drawing.Size(60, 23)
        Me.modifButt.TabIndex = 123
        Me.modifButt.Text = "Modify"
        Me.modifButt.UseVisualStyleBackColor = True
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.OK_Button.Location = New System.Drawing.Point(100, 16)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(60, 23)
        Me.OK_Button.TabIndex = 120
        Me.OK_Button.Text = "Add"
        '
        'prevButt
        '
        Me.prevButt.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.prevButt.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.prevButt.Location = New System.Drawing.Point(28, 16)
        Me.prevButt.Name = "prevButt"
        Me.prevButt.Size = New System.Drawing.Size(31, 23)
        Me.prevButt.TabIndex = 122
        Me.prevButt.Text = "<<"
        Me.prevButt.UseVisualStyleBackColor = True
        '
        'nextButt
        '
        Me.nextButt.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.nextButt.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.nextButt.Location = New System.Drawing.Point(64, 16)
        Me.nextButt.Name = "nextButt"
        Me.nextButt.Size = New System.Drawing.Size(30, 23)
        Me.nextButt.TabIndex = 121
        Me.nextButt.Text = ">>"
        Me.nextButt.UseVisualStyleBackColor = True
        '
        'label4
        '
        Me.label4.AutoSize = True
        Me.label4.Location = New System.Drawing.Point(24, 54)
        Me.label4.Name = "label4"
        Me.label4.Size = New System.Drawing.Size(84, 13)
        Me.label4.TabIndex = 119
        Me.label4.Text = "Character Name"
        Me.label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'nickBox
        '
        Me.nickBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.nickBox.Location = New System.Drawing.Point(114, 50)
        Me.nickBox.Name = "nickBox"
        Me.nickBox.Size = New System.Drawing.Size(234, 20)
        Me.nickBox.TabIndex = 117
        '
        'gboxOutput
        '
        Me.gboxOutput.Controls.Add(Me.ParticipantsBox)
        Me.gboxOutput.Controls.Add(Me.CorpTakeBox)
        Me.gboxOutput.Controls.Add(Me.ShareBool)
        Me.gboxOutput.Controls.Add(Me.BuildOutput)
        Me.gboxOutput.Controls.Add(Me.lblSelOutput)
        Me.gboxOutput.Controls.Add(Me.OutputSel)
        Me.gboxOutput.Controls.Add(Me.lblMembers)
        Me.gboxOutput.Controls.Add(Me.lblCorpTake)
        Me.gboxOutput.Location = New System.Drawing.Point(697, 3)
        Me.gboxOutput.Name = "gboxOutput"
        Me.gboxOutput.Size = New System.Drawing.Size(251, 152)
        Me.gboxOutput.TabIndex = 11
        Me.gboxOutput.TabStop = False
        '
        'ParticipantsBox
        '
        Me.ParticipantsBox.Enabled = False
        Me.ParticipantsBox.Location = New System.Drawing.Point(140, 86)
        Me.ParticipantsBox.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.ParticipantsBox.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.ParticipantsBox.Name = "ParticipantsBox"
        Me.ParticipantsBox.Size = New System.Drawing.Size(70, 20)
        Me.ParticipantsBox.TabIndex = 59
        Me.ParticipantsBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.ParticipantsBox, "Enter the number of participants, including Haulers and the Escort ")
        Me.ParticipantsBox.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'CorpTakeBox
        '
        Me.CorpTakeBox.DecimalPlaces = 1
        Me.CorpTakeBox.Enabled = False
        Me.CorpTakeBox.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.CorpTakeBox.Location = New System.Drawing.Point(140, 65)
        Me.CorpTakeBox.Name = "CorpTakeBox"
        Me.CorpTakeBox.Size = New System.Drawing.Size(70, 20)
        Me.CorpTakeBox.TabIndex = 58
        Me.CorpTakeBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.CorpTakeBox, "The corporation will take a percentage of the total amount of mineral")
        '
        'ShareBool
        '
        Me.ShareBool.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ShareBool.Location = New System.Drawing.Point(6, 45)
        Me.ShareBool.Name = "ShareBool"
        Me.ShareBool.Size = New System.Drawing.Size(148, 17)
        Me.ShareBool.TabIndex = 57
        Me.ShareBool.Text = "Include Sharing ? "
        Me.ShareBool.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip.SetToolTip(Me.ShareBool, "Check this  box if you want to share the amount of mineral between each participa" & _
                "nts")
        Me.ShareBool.UseVisualStyleBackColor = True
        '
        'BuildOutput
        '
        Me.BuildOutput.Location = New System.Drawing.Point(96, 120)
        Me.BuildOutput.Name = "BuildOutput"
        Me.BuildOutput.Size = New System.Drawing.Size(84, 23)
        Me.BuildOutput.TabIndex = 56
        Me.BuildOutput.Text = "Build Output"
        Me.BuildOutput.UseVisualStyleBackColor = True
        '
        'lblSelOutput
        '
        Me.lblSelOutput.Location = New System.Drawing.Point(6, 21)
        Me.lblSelOutput.Name = "lblSelOutput"
        Me.lblSelOutput.Size = New System.Drawing.Size(128, 13)
        Me.lblSelOutput.TabIndex = 53
        Me.lblSelOutput.Text = "Select Output"
        Me.lblSelOutput.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'OutputSel
        '
        Me.OutputSel.FormattingEnabled = True
        Me.OutputSel.Items.AddRange(New Object() {"Text", "BBCode"})
        Me.OutputSel.Location = New System.Drawing.Point(140, 18)
        Me.OutputSel.Name = "OutputSel"
        Me.OutputSel.Size = New System.Drawing.Size(70, 21)
        Me.OutputSel.TabIndex = 52
        Me.OutputSel.Text = "Text"
        '
        'lblMembers
        '
        Me.lblMembers.Enabled = False
        Me.lblMembers.Location = New System.Drawing.Point(9, 89)
        Me.lblMembers.Name = "lblMembers"
        Me.lblMembers.Size = New System.Drawing.Size(125, 13)
        Me.lblMembers.TabIndex = 51
        Me.lblMembers.Text = "Members"
        Me.lblMembers.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCorpTake
        '
        Me.lblCorpTake.Enabled = False
        Me.lblCorpTake.Location = New System.Drawing.Point(6, 71)
        Me.lblCorpTake.Name = "lblCorpTake"
        Me.lblCorpTake.Size = New System.Drawing.Size(128, 13)
        Me.lblCorpTake.TabIndex = 50
        Me.lblCorpTake.Text = "Corp. Take (%)"
        Me.lblCorpTake.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'gboxStandingSkill
        '
        Me.gboxStandingSkill.Controls.Add(Me.MRefineButton)
        Me.gboxStandingSkill.Controls.Add(Me.MStationStandingBox)
        Me.gboxStandingSkill.Controls.Add(Me.MMFeeTaxBox)
        Me.gboxStandingSkill.Controls.Add(Me.lblFeeTax)
        Me.gboxStandingSkill.Controls.Add(Me.lblStatStanding)
        Me.gboxStandingSkill.Controls.Add(Me.lblRefEff)
        Me.gboxStandingSkill.Controls.Add(Me.MStationEquipBox)
        Me.gboxStandingSkill.Controls.Add(Me.MRefEffBox)
        Me.gboxStandingSkill.Controls.Add(Me.MRefLvlBox)
        Me.gboxStandingSkill.Controls.Add(Me.lblStatEquip)
        Me.gboxStandingSkill.Controls.Add(Me.lblRefLvl)
        Me.gboxStandingSkill.ForeColor = System.Drawing.Color.Black
        Me.gboxStandingSkill.Location = New System.Drawing.Point(399, 3)
        Me.gboxStandingSkill.Name = "gboxStandingSkill"
        Me.gboxStandingSkill.Size = New System.Drawing.Size(293, 152)
        Me.gboxStandingSkill.TabIndex = 10
        Me.gboxStandingSkill.TabStop = False
        Me.gboxStandingSkill.Text = "Standing / Skills"
        '
        'MRefineButton
        '
        Me.MRefineButton.BackColor = System.Drawing.Color.Transparent
        Me.MRefineButton.BackgroundImage = My.Resources.Resources.refine
        Me.MRefineButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MRefineButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MRefineButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MRefineButton.ForeColor = System.Drawing.Color.Black
        Me.MRefineButton.Location = New System.Drawing.Point(194, 27)
        Me.MRefineButton.Name = "MRefineButton"
        Me.MRefineButton.Size = New System.Drawing.Size(86, 64)
        Me.MRefineButton.TabIndex = 10
        Me.MRefineButton.Text = "Refine"
        Me.MRefineButton.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.MRefineButton.UseVisualStyleBackColor = False
        '
        'MStationStandingBox
        '
        Me.MStationStandingBox.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.MStationStandingBox.Location = New System.Drawing.Point(119, 21)
        Me.MStationStandingBox.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.MStationStandingBox.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.MStationStandingBox.Name = "MStationStandingBox"
        Me.MStationStandingBox.Size = New System.Drawing.Size(57, 20)
        Me.MStationStandingBox.TabIndex = 30
        '
        'MMFeeTaxBox
        '
        Me.MMFeeTaxBox.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.MMFeeTaxBox.Location = New System.Drawing.Point(119, 45)
        Me.MMFeeTaxBox.Name = "MMFeeTaxBox"
        Me.MMFeeTaxBox.Size = New System.Drawing.Size(57, 20)
        Me.MMFeeTaxBox.TabIndex = 28
        '
        'lblFeeTax
        '
        Me.lblFeeTax.Location = New System.Drawing.Point(13, 49)
        Me.lblFeeTax.Name = "lblFeeTax"
        Me.lblFeeTax.Size = New System.Drawing.Size(100, 12)
        Me.lblFeeTax.TabIndex = 12
        Me.lblFeeTax.Text = "Fee Tax"
        Me.lblFeeTax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblStatStanding
        '
        Me.lblStatStanding.Location = New System.Drawing.Point(64, 23)
        Me.lblStatStanding.Name = "lblStatStanding"
        Me.lblStatStanding.Size = New System.Drawing.Size(49, 13)
        Me.lblStatStanding.TabIndex = 5
        Me.lblStatStanding.Text = "Standing"
        Me.lblStatStanding.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRefEff
        '
        Me.lblRefEff.Location = New System.Drawing.Point(18, 125)
        Me.lblRefEff.Name = "lblRefEff"
        Me.lblRefEff.Size = New System.Drawing.Size(95, 13)
        Me.lblRefEff.TabIndex = 7
        Me.lblRefEff.Text = "Refinery Efficiency"
        Me.lblRefEff.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MStationEquipBox
        '
        Me.MStationEquipBox.FormattingEnabled = True
        Me.MStationEquipBox.Location = New System.Drawing.Point(119, 70)
        Me.MStationEquipBox.Name = "MStationEquipBox"
        Me.MStationEquipBox.Size = New System.Drawing.Size(57, 21)
        Me.MStationEquipBox.TabIndex = 3
        Me.MStationEquipBox.Text = "50"
        '
        'MRefEffBox
        '
        Me.MRefEffBox.Enabled = False
        Me.MRefEffBox.FormattingEnabled = True
        Me.MRefEffBox.Location = New System.Drawing.Point(119, 122)
        Me.MRefEffBox.Name = "MRefEffBox"
        Me.MRefEffBox.Size = New System.Drawing.Size(57, 21)
        Me.MRefEffBox.TabIndex = 2
        Me.MRefEffBox.Text = "0"
        '
        'MRefLvlBox
        '
        Me.MRefLvlBox.FormattingEnabled = True
        Me.MRefLvlBox.Location = New System.Drawing.Point(119, 96)
        Me.MRefLvlBox.Name = "MRefLvlBox"
        Me.MRefLvlBox.Size = New System.Drawing.Size(57, 21)
        Me.MRefLvlBox.TabIndex = 1
        Me.MRefLvlBox.Text = "0"
        '
        'lblStatEquip
        '
        Me.lblStatEquip.Location = New System.Drawing.Point(10, 73)
        Me.lblStatEquip.Name = "lblStatEquip"
        Me.lblStatEquip.Size = New System.Drawing.Size(104, 13)
        Me.lblStatEquip.TabIndex = 8
        Me.lblStatEquip.Text = "Station Equipment %"
        Me.lblStatEquip.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRefLvl
        '
        Me.lblRefLvl.Location = New System.Drawing.Point(38, 99)
        Me.lblRefLvl.Name = "lblRefLvl"
        Me.lblRefLvl.Size = New System.Drawing.Size(75, 13)
        Me.lblRefLvl.TabIndex = 6
        Me.lblRefLvl.Text = "Refining Level"
        Me.lblRefLvl.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'gboxResultWindowM
        '
        Me.gboxResultWindowM.Controls.Add(Me.PictureBox10)
        Me.gboxResultWindowM.Controls.Add(Me.PictureBox9)
        Me.gboxResultWindowM.Controls.Add(Me.PictureBox8)
        Me.gboxResultWindowM.Controls.Add(Me.PictureBox7)
        Me.gboxResultWindowM.Controls.Add(Me.MResetButton)
        Me.gboxResultWindowM.Controls.Add(Me.PictureBox6)
        Me.gboxResultWindowM.Controls.Add(Me.PictureBox5)
        Me.gboxResultWindowM.Controls.Add(Me.PictureBox4)
        Me.gboxResultWindowM.Controls.Add(Me.PictureBox3)
        Me.gboxResultWindowM.Controls.Add(Me.PictureBox2)
        Me.gboxResultWindowM.Controls.Add(Me.PictureBox1)
        Me.gboxResultWindowM.Controls.Add(Me.VolTotalBox)
        Me.gboxResultWindowM.Controls.Add(Me.Label2)
        Me.gboxResultWindowM.Controls.Add(Me.VolMorphBox)
        Me.gboxResultWindowM.Controls.Add(Me.VolMegaBox)
        Me.gboxResultWindowM.Controls.Add(Me.VolZydBox)
        Me.gboxResultWindowM.Controls.Add(Me.VolNocxBox)
        Me.gboxResultWindowM.Controls.Add(Me.VolIsoBox)
        Me.gboxResultWindowM.Controls.Add(Me.VolMexaBox)
        Me.gboxResultWindowM.Controls.Add(Me.VolPyerBox)
        Me.gboxResultWindowM.Controls.Add(Me.VolTritBox)
        Me.gboxResultWindowM.Controls.Add(Me.Label1)
        Me.gboxResultWindowM.Controls.Add(Me.ButonCalculIsk)
        Me.gboxResultWindowM.Controls.Add(Me.MorphIskBaseBoxM)
        Me.gboxResultWindowM.Controls.Add(Me.TritIskBaseBoxM)
        Me.gboxResultWindowM.Controls.Add(Me.MegaIskBaseBoxM)
        Me.gboxResultWindowM.Controls.Add(Me.ZydIskBaseBoxM)
        Me.gboxResultWindowM.Controls.Add(Me.NocxIskBaseBoxM)
        Me.gboxResultWindowM.Controls.Add(Me.IsoIskBaseBoxM)
        Me.gboxResultWindowM.Controls.Add(Me.lblTotalIskAdd)
        Me.gboxResultWindowM.Controls.Add(Me.MexaIskBaseBoxM)
        Me.gboxResultWindowM.Controls.Add(Me.TotalIskValueBoxM)
        Me.gboxResultWindowM.Controls.Add(Me.PyerIskBaseBoxM)
        Me.gboxResultWindowM.Controls.Add(Me.Label73)
        Me.gboxResultWindowM.Controls.Add(Me.Label72)
        Me.gboxResultWindowM.Controls.Add(Me.Label71)
        Me.gboxResultWindowM.Controls.Add(Me.Label70)
        Me.gboxResultWindowM.Controls.Add(Me.Label69)
        Me.gboxResultWindowM.Controls.Add(Me.Mexallon)
        Me.gboxResultWindowM.Controls.Add(Me.Label67)
        Me.gboxResultWindowM.Controls.Add(Me.lblTotalIsk)
        Me.gboxResultWindowM.Controls.Add(Me.lblBaseIsk)
        Me.gboxResultWindowM.Controls.Add(Me.lblLoss)
        Me.gboxResultWindowM.Controls.Add(Me.Label63)
        Me.gboxResultWindowM.Controls.Add(Me.MorphIskFinalBoxM)
        Me.gboxResultWindowM.Controls.Add(Me.MegaIskFinalBoxM)
        Me.gboxResultWindowM.Controls.Add(Me.ZydIskFinalBoxM)
        Me.gboxResultWindowM.Controls.Add(Me.NocxIskFinalBoxM)
        Me.gboxResultWindowM.Controls.Add(Me.IsoIskFinalBoxM)
        Me.gboxResultWindowM.Controls.Add(Me.MexaIskFinalBoxM)
        Me.gboxResultWindowM.Controls.Add(Me.PyerIskFinalBoxM)
        Me.gboxResultWindowM.Controls.Add(Me.MWMorphBox)
        Me.gboxResultWindowM.Controls.Add(Me.MWMegaBox)
        Me.gboxResultWindowM.Controls.Add(Me.MWZydBox)
        Me.gboxResultWindowM.Controls.Add(Me.MWNocxBox)
        Me.gboxResultWindowM.Controls.Add(Me.MWIsoBox)
        Me.gboxResultWindowM.Controls.Add(Me.MWMexaBox)
        Me.gboxResultWindowM.Controls.Add(Me.MWPyerBox)
        Me.gboxResultWindowM.Controls.Add(Me.MRMorphBox)
        Me.gboxResultWindowM.Controls.Add(Me.MRMegaBox)
        Me.gboxResultWindowM.Controls.Add(Me.MRZydBox)
        Me.gboxResultWindowM.Controls.Add(Me.MRNocxBox)
        Me.gboxResultWindowM.Controls.Add(Me.MRIsoBox)
        Me.gboxResultWindowM.Controls.Add(Me.MRMexaBox)
        Me.gboxResultWindowM.Controls.Add(Me.MRPyerBox)
        Me.gboxResultWindowM.Controls.Add(Me.TritIskFinalBoxM)
        Me.gboxResultWindowM.Controls.Add(Me.MWTritBox)
        Me.gboxResultWindowM.Controls.Add(Me.MRTritBox)
        Me.gboxResultWindowM.ForeColor = System.Drawing.Color.Black
        Me.gboxResultWindowM.Location = New System.Drawing.Point(399, 156)
        Me.gboxResultWindowM.Name = "gboxResultWindowM"
        Me.gboxResultWindowM.Size = New System.Drawing.Size(549, 435)
        Me.gboxResultWindowM.TabIndex = 9
        Me.gboxResultWindowM.TabStop = False
        Me.gboxResultWindowM.Text = "Results"
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = My.Resources.Resources.volume_mini1
        Me.PictureBox10.Location = New System.Drawing.Point(204, 347)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox10.TabIndex = 114
        Me.PictureBox10.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = My.Resources.Resources.isk_mini
        Me.PictureBox9.Location = New System.Drawing.Point(367, 347)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox9.TabIndex = 113
        Me.PictureBox9.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = My.Resources.Resources.morphite_mini
        Me.PictureBox8.Location = New System.Drawing.Point(5, 295)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox8.TabIndex = 112
        Me.PictureBox8.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = My.Resources.Resources.megacyte_mini
        Me.PictureBox7.Location = New System.Drawing.Point(5, 258)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox7.TabIndex = 111
        Me.PictureBox7.TabStop = False
        '
        'MResetButton
        '
        Me.MResetButton.BackColor = System.Drawing.Color.Transparent
        Me.MResetButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MResetButton.Location = New System.Drawing.Point(41, 356)
        Me.MResetButton.Name = "MResetButton"
        Me.MResetButton.Size = New System.Drawing.Size(86, 23)
        Me.MResetButton.TabIndex = 84
        Me.MResetButton.Text = "Reset Values"
        Me.MResetButton.UseVisualStyleBackColor = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = My.Resources.Resources.zydrine_mini
        Me.PictureBox6.Location = New System.Drawing.Point(5, 219)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox6.TabIndex = 110
        Me.PictureBox6.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = My.Resources.Resources.nocxium_mini
        Me.PictureBox5.Location = New System.Drawing.Point(5, 180)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox5.TabIndex = 109
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resources.isogen_mini
        Me.PictureBox4.Location = New System.Drawing.Point(5, 141)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox4.TabIndex = 108
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.mexallon_mini
        Me.PictureBox3.Location = New System.Drawing.Point(5, 102)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox3.TabIndex = 107
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.pyerite_mini
        Me.PictureBox2.Location = New System.Drawing.Point(5, 63)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox2.TabIndex = 106
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.tritanium_mini
        Me.PictureBox1.Location = New System.Drawing.Point(5, 24)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox1.TabIndex = 105
        Me.PictureBox1.TabStop = False
        '
        'VolTotalBox
        '
        Me.VolTotalBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VolTotalBox.Location = New System.Drawing.Point(242, 359)
        Me.VolTotalBox.Name = "VolTotalBox"
        Me.VolTotalBox.Size = New System.Drawing.Size(90, 20)
        Me.VolTotalBox.TabIndex = 104
        Me.VolTotalBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(239, 341)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(94, 13)
        Me.Label2.TabIndex = 103
        Me.Label2.Text = "Total Volume"
        '
        'VolMorphBox
        '
        Me.VolMorphBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VolMorphBox.Location = New System.Drawing.Point(242, 304)
        Me.VolMorphBox.Name = "VolMorphBox"
        Me.VolMorphBox.Size = New System.Drawing.Size(90, 20)
        Me.VolMorphBox.TabIndex = 102
        Me.VolMorphBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VolMegaBox
        '
        Me.VolMegaBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VolMegaBox.Location = New System.Drawing.Point(242, 265)
        Me.VolMegaBox.Name = "VolMegaBox"
        Me.VolMegaBox.Size = New System.Drawing.Size(90, 20)
        Me.VolMegaBox.TabIndex = 101
        Me.VolMegaBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VolZydBox
        '
        Me.VolZydBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VolZydBox.Location = New System.Drawing.Point(242, 226)
        Me.VolZydBox.Name = "VolZydBox"
        Me.VolZydBox.Size = New System.Drawing.Size(90, 20)
        Me.VolZydBox.TabIndex = 100
        Me.VolZydBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VolNocxBox
        '
        Me.VolNocxBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VolNocxBox.Location = New System.Drawing.Point(242, 187)
        Me.VolNocxBox.Name = "VolNocxBox"
        Me.VolNocxBox.Size = New System.Drawing.Size(90, 20)
        Me.VolNocxBox.TabIndex = 99
        Me.VolNocxBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VolIsoBox
        '
        Me.VolIsoBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VolIsoBox.Location = New System.Drawing.Point(242, 148)
        Me.VolIsoBox.Name = "VolIsoBox"
        Me.VolIsoBox.Size = New System.Drawing.Size(90, 20)
        Me.VolIsoBox.TabIndex = 98
        Me.VolIsoBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VolMexaBox
        '
        Me.VolMexaBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VolMexaBox.Location = New System.Drawing.Point(242, 109)
        Me.VolMexaBox.Name = "VolMexaBox"
        Me.VolMexaBox.Size = New System.Drawing.Size(90, 20)
        Me.VolMexaBox.TabIndex = 97
        Me.VolMexaBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VolPyerBox
        '
        Me.VolPyerBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VolPyerBox.Location = New System.Drawing.Point(242, 70)
        Me.VolPyerBox.Name = "VolPyerBox"
        Me.VolPyerBox.Size = New System.Drawing.Size(90, 20)
        Me.VolPyerBox.TabIndex = 96
        Me.VolPyerBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VolTritBox
        '
        Me.VolTritBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VolTritBox.Location = New System.Drawing.Point(242, 31)
        Me.VolTritBox.Name = "VolTritBox"
        Me.VolTritBox.Size = New System.Drawing.Size(90, 20)
        Me.VolTritBox.TabIndex = 95
        Me.VolTritBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(239, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(62, 13)
        Me.Label1.TabIndex = 94
        Me.Label1.Text = "Volume (m³)"
        '
        'ButonCalculIsk
        '
        Me.ButonCalculIsk.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButonCalculIsk.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ButonCalculIsk.Location = New System.Drawing.Point(405, 385)
        Me.ButonCalculIsk.Name = "ButonCalculIsk"
        Me.ButonCalculIsk.Size = New System.Drawing.Size(138, 23)
        Me.ButonCalculIsk.TabIndex = 92
        Me.ButonCalculIsk.Text = "Calculate ISK"
        Me.ButonCalculIsk.UseVisualStyleBackColor = True
        '
        'MorphIskBaseBoxM
        '
        Me.MorphIskBaseBoxM.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MorphIskBaseBoxM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MorphIskBaseBoxM.DecimalPlaces = 2
        Me.MorphIskBaseBoxM.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.MorphIskBaseBoxM.Location = New System.Drawing.Point(340, 305)
        Me.MorphIskBaseBoxM.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.MorphIskBaseBoxM.Name = "MorphIskBaseBoxM"
        Me.MorphIskBaseBoxM.Size = New System.Drawing.Size(78, 20)
        Me.MorphIskBaseBoxM.TabIndex = 91
        Me.MorphIskBaseBoxM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MorphIskBaseBoxM.ThousandsSeparator = True
        Me.MorphIskBaseBoxM.Value = New Decimal(New Integer() {1482304, 0, 0, 131072})
        '
        'TritIskBaseBoxM
        '
        Me.TritIskBaseBoxM.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TritIskBaseBoxM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TritIskBaseBoxM.DecimalPlaces = 2
        Me.TritIskBaseBoxM.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.TritIskBaseBoxM.Location = New System.Drawing.Point(340, 31)
        Me.TritIskBaseBoxM.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.TritIskBaseBoxM.Name = "TritIskBaseBoxM"
        Me.TritIskBaseBoxM.Size = New System.Drawing.Size(78, 20)
        Me.TritIskBaseBoxM.TabIndex = 53
        Me.TritIskBaseBoxM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TritIskBaseBoxM.ThousandsSeparator = True
        Me.TritIskBaseBoxM.Value = New Decimal(New Integer() {178, 0, 0, 131072})
        '
        'MegaIskBaseBoxM
        '
        Me.MegaIskBaseBoxM.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MegaIskBaseBoxM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MegaIskBaseBoxM.DecimalPlaces = 2
        Me.MegaIskBaseBoxM.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.MegaIskBaseBoxM.Location = New System.Drawing.Point(340, 265)
        Me.MegaIskBaseBoxM.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.MegaIskBaseBoxM.Name = "MegaIskBaseBoxM"
        Me.MegaIskBaseBoxM.Size = New System.Drawing.Size(78, 20)
        Me.MegaIskBaseBoxM.TabIndex = 90
        Me.MegaIskBaseBoxM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MegaIskBaseBoxM.ThousandsSeparator = True
        Me.MegaIskBaseBoxM.Value = New Decimal(New Integer() {459111, 0, 0, 131072})
        '
        'ZydIskBaseBoxM
        '
        Me.ZydIskBaseBoxM.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ZydIskBaseBoxM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ZydIskBaseBoxM.DecimalPlaces = 2
        Me.ZydIskBaseBoxM.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ZydIskBaseBoxM.Location = New System.Drawing.Point(340, 227)
        Me.ZydIskBaseBoxM.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.ZydIskBaseBoxM.Name = "ZydIskBaseBoxM"
        Me.ZydIskBaseBoxM.Size = New System.Drawing.Size(78, 20)
        Me.ZydIskBaseBoxM.TabIndex = 89
        Me.ZydIskBaseBoxM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ZydIskBaseBoxM.ThousandsSeparator = True
        Me.ZydIskBaseBoxM.Value = New Decimal(New Integer() {392008, 0, 0, 131072})
        '
        'NocxIskBaseBoxM
        '
        Me.NocxIskBaseBoxM.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.NocxIskBaseBoxM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NocxIskBaseBoxM.DecimalPlaces = 2
        Me.NocxIskBaseBoxM.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NocxIskBaseBoxM.Location = New System.Drawing.Point(340, 187)
        Me.NocxIskBaseBoxM.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.NocxIskBaseBoxM.Name = "NocxIskBaseBoxM"
        Me.NocxIskBaseBoxM.Size = New System.Drawing.Size(78, 20)
        Me.NocxIskBaseBoxM.TabIndex = 88
        Me.NocxIskBaseBoxM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NocxIskBaseBoxM.ThousandsSeparator = True
        Me.NocxIskBaseBoxM.Value = New Decimal(New Integer() {38331, 0, 0, 131072})
        '
        'IsoIskBaseBoxM
        '
        Me.IsoIskBaseBoxM.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.IsoIskBaseBoxM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IsoIskBaseBoxM.DecimalPlaces = 2
        Me.IsoIskBaseBoxM.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.IsoIskBaseBoxM.Location = New System.Drawing.Point(340, 148)
        Me.IsoIskBaseBoxM.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.IsoIskBaseBoxM.Name = "IsoIskBaseBoxM"
        Me.IsoIskBaseBoxM.Size = New System.Drawing.Size(78, 20)
        Me.IsoIskBaseBoxM.TabIndex = 87
        Me.IsoIskBaseBoxM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.IsoIskBaseBoxM.ThousandsSeparator = True
        Me.IsoIskBaseBoxM.Value = New Decimal(New Integer() {11431, 0, 0, 131072})
        '
        'lblTotalIskAdd
        '
        Me.lblTotalIskAdd.Location = New System.Drawing.Point(402, 341)
        Me.lblTotalIskAdd.Name = "lblTotalIskAdd"
        Me.lblTotalIskAdd.Size = New System.Drawing.Size(141, 13)
        Me.lblTotalIskAdd.TabIndex = 44
        Me.lblTotalIskAdd.Text = "Total Isk"
        '
        'MexaIskBaseBoxM
        '
        Me.MexaIskBaseBoxM.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MexaIskBaseBoxM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MexaIskBaseBoxM.DecimalPlaces = 2
        Me.MexaIskBaseBoxM.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.MexaIskBaseBoxM.Location = New System.Drawing.Point(340, 109)
        Me.MexaIskBaseBoxM.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.MexaIskBaseBoxM.Name = "MexaIskBaseBoxM"
        Me.MexaIskBaseBoxM.Size = New System.Drawing.Size(78, 20)
        Me.MexaIskBaseBoxM.TabIndex = 86
        Me.MexaIskBaseBoxM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MexaIskBaseBoxM.ThousandsSeparator = True
        Me.MexaIskBaseBoxM.Value = New Decimal(New Integer() {793, 0, 0, 131072})
        '
        'TotalIskValueBoxM
        '
        Me.TotalIskValueBoxM.BackColor = System.Drawing.Color.White
        Me.TotalIskValueBoxM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalIskValueBoxM.Location = New System.Drawing.Point(405, 359)
        Me.TotalIskValueBoxM.Name = "TotalIskValueBoxM"
        Me.TotalIskValueBoxM.ReadOnly = True
        Me.TotalIskValueBoxM.Size = New System.Drawing.Size(138, 20)
        Me.TotalIskValueBoxM.TabIndex = 43
        Me.TotalIskValueBoxM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PyerIskBaseBoxM
        '
        Me.PyerIskBaseBoxM.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PyerIskBaseBoxM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PyerIskBaseBoxM.DecimalPlaces = 2
        Me.PyerIskBaseBoxM.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.PyerIskBaseBoxM.Location = New System.Drawing.Point(340, 71)
        Me.PyerIskBaseBoxM.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.PyerIskBaseBoxM.Name = "PyerIskBaseBoxM"
        Me.PyerIskBaseBoxM.Size = New System.Drawing.Size(78, 20)
        Me.PyerIskBaseBoxM.TabIndex = 85
        Me.PyerIskBaseBoxM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PyerIskBaseBoxM.ThousandsSeparator = True
        Me.PyerIskBaseBoxM.Value = New Decimal(New Integer() {381, 0, 0, 131072})
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(41, 288)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(48, 13)
        Me.Label73.TabIndex = 42
        Me.Label73.Text = "Morphite"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(41, 249)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(54, 13)
        Me.Label72.TabIndex = 41
        Me.Label72.Text = "Megacyte"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(41, 210)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(42, 13)
        Me.Label71.TabIndex = 40
        Me.Label71.Text = "Zydrine"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(41, 171)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(48, 13)
        Me.Label70.TabIndex = 39
        Me.Label70.Text = "Nocxium"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(41, 132)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(39, 13)
        Me.Label69.TabIndex = 38
        Me.Label69.Text = "Isogen"
        '
        'Mexallon
        '
        Me.Mexallon.AutoSize = True
        Me.Mexallon.Location = New System.Drawing.Point(41, 93)
        Me.Mexallon.Name = "Mexallon"
        Me.Mexallon.Size = New System.Drawing.Size(49, 13)
        Me.Mexallon.TabIndex = 37
        Me.Mexallon.Text = "Mexallon"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(41, 54)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(39, 13)
        Me.Label67.TabIndex = 36
        Me.Label67.Text = "Pyerite"
        '
        'lblTotalIsk
        '
        Me.lblTotalIsk.AutoSize = True
        Me.lblTotalIsk.Location = New System.Drawing.Point(424, 15)
        Me.lblTotalIsk.Name = "lblTotalIsk"
        Me.lblTotalIsk.Size = New System.Drawing.Size(31, 13)
        Me.lblTotalIsk.TabIndex = 35
        Me.lblTotalIsk.Text = "Total"
        '
        'lblBaseIsk
        '
        Me.lblBaseIsk.AutoSize = True
        Me.lblBaseIsk.Location = New System.Drawing.Point(337, 15)
        Me.lblBaseIsk.Name = "lblBaseIsk"
        Me.lblBaseIsk.Size = New System.Drawing.Size(58, 13)
        Me.lblBaseIsk.TabIndex = 34
        Me.lblBaseIsk.Text = "Base Price"
        '
        'lblLoss
        '
        Me.lblLoss.AutoSize = True
        Me.lblLoss.Location = New System.Drawing.Point(156, 15)
        Me.lblLoss.Name = "lblLoss"
        Me.lblLoss.Size = New System.Drawing.Size(29, 13)
        Me.lblLoss.TabIndex = 33
        Me.lblLoss.Text = "Loss"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(41, 15)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(50, 13)
        Me.Label63.TabIndex = 32
        Me.Label63.Text = "Tritanium"
        '
        'MorphIskFinalBoxM
        '
        Me.MorphIskFinalBoxM.BackColor = System.Drawing.Color.White
        Me.MorphIskFinalBoxM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MorphIskFinalBoxM.Location = New System.Drawing.Point(424, 304)
        Me.MorphIskFinalBoxM.Name = "MorphIskFinalBoxM"
        Me.MorphIskFinalBoxM.ReadOnly = True
        Me.MorphIskFinalBoxM.Size = New System.Drawing.Size(119, 20)
        Me.MorphIskFinalBoxM.TabIndex = 31
        Me.MorphIskFinalBoxM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MegaIskFinalBoxM
        '
        Me.MegaIskFinalBoxM.BackColor = System.Drawing.Color.White
        Me.MegaIskFinalBoxM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MegaIskFinalBoxM.Location = New System.Drawing.Point(424, 265)
        Me.MegaIskFinalBoxM.Name = "MegaIskFinalBoxM"
        Me.MegaIskFinalBoxM.ReadOnly = True
        Me.MegaIskFinalBoxM.Size = New System.Drawing.Size(119, 20)
        Me.MegaIskFinalBoxM.TabIndex = 30
        Me.MegaIskFinalBoxM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ZydIskFinalBoxM
        '
        Me.ZydIskFinalBoxM.BackColor = System.Drawing.Color.White
        Me.ZydIskFinalBoxM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ZydIskFinalBoxM.Location = New System.Drawing.Point(424, 226)
        Me.ZydIskFinalBoxM.Name = "ZydIskFinalBoxM"
        Me.ZydIskFinalBoxM.ReadOnly = True
        Me.ZydIskFinalBoxM.Size = New System.Drawing.Size(119, 20)
        Me.ZydIskFinalBoxM.TabIndex = 29
        Me.ZydIskFinalBoxM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NocxIskFinalBoxM
        '
        Me.NocxIskFinalBoxM.BackColor = System.Drawing.Color.White
        Me.NocxIskFinalBoxM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NocxIskFinalBoxM.Location = New System.Drawing.Point(424, 187)
        Me.NocxIskFinalBoxM.Name = "NocxIskFinalBoxM"
        Me.NocxIskFinalBoxM.ReadOnly = True
        Me.NocxIskFinalBoxM.Size = New System.Drawing.Size(119, 20)
        Me.NocxIskFinalBoxM.TabIndex = 28
        Me.NocxIskFinalBoxM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'IsoIskFinalBoxM
        '
        Me.IsoIskFinalBoxM.BackColor = System.Drawing.Color.White
        Me.IsoIskFinalBoxM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IsoIskFinalBoxM.Location = New System.Drawing.Point(424, 148)
        Me.IsoIskFinalBoxM.Name = "IsoIskFinalBoxM"
        Me.IsoIskFinalBoxM.ReadOnly = True
        Me.IsoIskFinalBoxM.Size = New System.Drawing.Size(119, 20)
        Me.IsoIskFinalBoxM.TabIndex = 27
        Me.IsoIskFinalBoxM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MexaIskFinalBoxM
        '
        Me.MexaIskFinalBoxM.BackColor = System.Drawing.Color.White
        Me.MexaIskFinalBoxM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MexaIskFinalBoxM.Location = New System.Drawing.Point(424, 109)
        Me.MexaIskFinalBoxM.Name = "MexaIskFinalBoxM"
        Me.MexaIskFinalBoxM.ReadOnly = True
        Me.MexaIskFinalBoxM.Size = New System.Drawing.Size(119, 20)
        Me.MexaIskFinalBoxM.TabIndex = 26
        Me.MexaIskFinalBoxM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PyerIskFinalBoxM
        '
        Me.PyerIskFinalBoxM.BackColor = System.Drawing.Color.White
        Me.PyerIskFinalBoxM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PyerIskFinalBoxM.Location = New System.Drawing.Point(424, 70)
        Me.PyerIskFinalBoxM.Name = "PyerIskFinalBoxM"
        Me.PyerIskFinalBoxM.ReadOnly = True
        Me.PyerIskFinalBoxM.Size = New System.Drawing.Size(119, 20)
        Me.PyerIskFinalBoxM.TabIndex = 25
        Me.PyerIskFinalBoxM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MWMorphBox
        '
        Me.MWMorphBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MWMorphBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MWMorphBox.Location = New System.Drawing.Point(159, 304)
        Me.MWMorphBox.Name = "MWMorphBox"
        Me.MWMorphBox.ReadOnly = True
        Me.MWMorphBox.Size = New System.Drawing.Size(75, 20)
        Me.MWMorphBox.TabIndex = 17
        Me.MWMorphBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MWMegaBox
        '
        Me.MWMegaBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MWMegaBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MWMegaBox.Location = New System.Drawing.Point(159, 265)
        Me.MWMegaBox.Name = "MWMegaBox"
        Me.MWMegaBox.ReadOnly = True
        Me.MWMegaBox.Size = New System.Drawing.Size(75, 20)
        Me.MWMegaBox.TabIndex = 16
        Me.MWMegaBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MWZydBox
        '
        Me.MWZydBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MWZydBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MWZydBox.Location = New System.Drawing.Point(159, 226)
        Me.MWZydBox.Name = "MWZydBox"
        Me.MWZydBox.ReadOnly = True
        Me.MWZydBox.Size = New System.Drawing.Size(75, 20)
        Me.MWZydBox.TabIndex = 15
        Me.MWZydBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MWNocxBox
        '
        Me.MWNocxBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MWNocxBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MWNocxBox.Location = New System.Drawing.Point(159, 187)
        Me.MWNocxBox.Name = "MWNocxBox"
        Me.MWNocxBox.ReadOnly = True
        Me.MWNocxBox.Size = New System.Drawing.Size(75, 20)
        Me.MWNocxBox.TabIndex = 14
        Me.MWNocxBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MWIsoBox
        '
        Me.MWIsoBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MWIsoBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MWIsoBox.Location = New System.Drawing.Point(159, 148)
        Me.MWIsoBox.Name = "MWIsoBox"
        Me.MWIsoBox.ReadOnly = True
        Me.MWIsoBox.Size = New System.Drawing.Size(75, 20)
        Me.MWIsoBox.TabIndex = 13
        Me.MWIsoBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MWMexaBox
        '
        Me.MWMexaBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MWMexaBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MWMexaBox.Location = New System.Drawing.Point(159, 109)
        Me.MWMexaBox.Name = "MWMexaBox"
        Me.MWMexaBox.ReadOnly = True
        Me.MWMexaBox.Size = New System.Drawing.Size(75, 20)
        Me.MWMexaBox.TabIndex = 12
        Me.MWMexaBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MWPyerBox
        '
        Me.MWPyerBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MWPyerBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MWPyerBox.Location = New System.Drawing.Point(159, 70)
        Me.MWPyerBox.Name = "MWPyerBox"
        Me.MWPyerBox.ReadOnly = True
        Me.MWPyerBox.Size = New System.Drawing.Size(75, 20)
        Me.MWPyerBox.TabIndex = 11
        Me.MWPyerBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MRMorphBox
        '
        Me.MRMorphBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MRMorphBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MRMorphBox.Location = New System.Drawing.Point(41, 304)
        Me.MRMorphBox.Name = "MRMorphBox"
        Me.MRMorphBox.Size = New System.Drawing.Size(112, 20)
        Me.MRMorphBox.TabIndex = 10
        Me.MRMorphBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MRMegaBox
        '
        Me.MRMegaBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MRMegaBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MRMegaBox.Location = New System.Drawing.Point(41, 265)
        Me.MRMegaBox.Name = "MRMegaBox"
        Me.MRMegaBox.Size = New System.Drawing.Size(112, 20)
        Me.MRMegaBox.TabIndex = 9
        Me.MRMegaBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MRZydBox
        '
        Me.MRZydBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MRZydBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MRZydBox.Location = New System.Drawing.Point(41, 226)
        Me.MRZydBox.Name = "MRZydBox"
        Me.MRZydBox.Size = New System.Drawing.Size(112, 20)
        Me.MRZydBox.TabIndex = 8
        Me.MRZydBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MRNocxBox
        '
        Me.MRNocxBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MRNocxBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MRNocxBox.Location = New System.Drawing.Point(41, 187)
        Me.MRNocxBox.Name = "MRNocxBox"
        Me.MRNocxBox.Size = New System.Drawing.Size(112, 20)
        Me.MRNocxBox.TabIndex = 7
        Me.MRNocxBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MRIsoBox
        '
        Me.MRIsoBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MRIsoBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MRIsoBox.Location = New System.Drawing.Point(41, 148)
        Me.MRIsoBox.Name = "MRIsoBox"
        Me.MRIsoBox.Size = New System.Drawing.Size(112, 20)
        Me.MRIsoBox.TabIndex = 6
        Me.MRIsoBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MRMexaBox
        '
        Me.MRMexaBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MRMexaBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MRMexaBox.Location = New System.Drawing.Point(41, 109)
        Me.MRMexaBox.Name = "MRMexaBox"
        Me.MRMexaBox.Size = New System.Drawing.Size(112, 20)
        Me.MRMexaBox.TabIndex = 5
        Me.MRMexaBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MRPyerBox
        '
        Me.MRPyerBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MRPyerBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MRPyerBox.Location = New System.Drawing.Point(41, 70)
        Me.MRPyerBox.Name = "MRPyerBox"
        Me.MRPyerBox.Size = New System.Drawing.Size(112, 20)
        Me.MRPyerBox.TabIndex = 4
        Me.MRPyerBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TritIskFinalBoxM
        '
        Me.TritIskFinalBoxM.BackColor = System.Drawing.Color.White
        Me.TritIskFinalBoxM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TritIskFinalBoxM.Location = New System.Drawing.Point(424, 31)
        Me.TritIskFinalBoxM.Name = "TritIskFinalBoxM"
        Me.TritIskFinalBoxM.ReadOnly = True
        Me.TritIskFinalBoxM.Size = New System.Drawing.Size(119, 20)
        Me.TritIskFinalBoxM.TabIndex = 3
        Me.TritIskFinalBoxM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MWTritBox
        '
        Me.MWTritBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MWTritBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MWTritBox.Location = New System.Drawing.Point(159, 31)
        Me.MWTritBox.Name = "MWTritBox"
        Me.MWTritBox.ReadOnly = True
        Me.MWTritBox.Size = New System.Drawing.Size(75, 20)
        Me.MWTritBox.TabIndex = 1
        Me.MWTritBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MRTritBox
        '
        Me.MRTritBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MRTritBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MRTritBox.Location = New System.Drawing.Point(41, 31)
        Me.MRTritBox.Name = "MRTritBox"
        Me.MRTritBox.Size = New System.Drawing.Size(112, 20)
        Me.MRTritBox.TabIndex = 0
        Me.MRTritBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gboxMinerals
        '
        Me.gboxMinerals.Controls.Add(Me.PictureBox11)
        Me.gboxMinerals.Controls.Add(Me.VolTotalBrutBox)
        Me.gboxMinerals.Controls.Add(Me.Label3)
        Me.gboxMinerals.Controls.Add(Me.lblMineralSkill)
        Me.gboxMinerals.Controls.Add(Me.MMercoSkillBox)
        Me.gboxMinerals.Controls.Add(Me.MArkoSkillBox)
        Me.gboxMinerals.Controls.Add(Me.MBistotSkillBox)
        Me.gboxMinerals.Controls.Add(Me.MCrokSkillBox)
        Me.gboxMinerals.Controls.Add(Me.MSpodSkillBox)
        Me.gboxMinerals.Controls.Add(Me.MOchreSkillBox)
        Me.gboxMinerals.Controls.Add(Me.MGneissSkillBox)
        Me.gboxMinerals.Controls.Add(Me.MHedbeSkillBox)
        Me.gboxMinerals.Controls.Add(Me.MHemoSkillBox)
        Me.gboxMinerals.Controls.Add(Me.MJaspetSkillBox)
        Me.gboxMinerals.Controls.Add(Me.MOmberSkillBox)
        Me.gboxMinerals.Controls.Add(Me.MKernSkillBox)
        Me.gboxMinerals.Controls.Add(Me.MPlagioSkillBox)
        Me.gboxMinerals.Controls.Add(Me.MPyroSkillBox)
        Me.gboxMinerals.Controls.Add(Me.MScorSkillBox)
        Me.gboxMinerals.Controls.Add(Me.MVeldSkillBox)
        Me.gboxMinerals.Controls.Add(Me.lblYield10)
        Me.gboxMinerals.Controls.Add(Me.lblYield5)
        Me.gboxMinerals.Controls.Add(Me.lblYield0)
        Me.gboxMinerals.Controls.Add(Me.MMerco10Box)
        Me.gboxMinerals.Controls.Add(Me.MArko10Box)
        Me.gboxMinerals.Controls.Add(Me.MBistot10Box)
        Me.gboxMinerals.Controls.Add(Me.MCrok10Box)
        Me.gboxMinerals.Controls.Add(Me.MSpod10Box)
        Me.gboxMinerals.Controls.Add(Me.MOchre10Box)
        Me.gboxMinerals.Controls.Add(Me.MGneiss10Box)
        Me.gboxMinerals.Controls.Add(Me.MHedbe10Box)
        Me.gboxMinerals.Controls.Add(Me.MHemo10Box)
        Me.gboxMinerals.Controls.Add(Me.MJaspet10Box)
        Me.gboxMinerals.Controls.Add(Me.MOmber10Box)
        Me.gboxMinerals.Controls.Add(Me.MKern10Box)
        Me.gboxMinerals.Controls.Add(Me.MPlagio10Box)
        Me.gboxMinerals.Controls.Add(Me.MPyro10Box)
        Me.gboxMinerals.Controls.Add(Me.MScor10Box)
        Me.gboxMinerals.Controls.Add(Me.MVeld10Box)
        Me.gboxMinerals.Controls.Add(Me.MMerco5Box)
        Me.gboxMinerals.Controls.Add(Me.MArko5Box)
        Me.gboxMinerals.Controls.Add(Me.MBistot5Box)
        Me.gboxMinerals.Controls.Add(Me.MCrok5Box)
        Me.gboxMinerals.Controls.Add(Me.MSpod5Box)
        Me.gboxMinerals.Controls.Add(Me.MOchre5Box)
        Me.gboxMinerals.Controls.Add(Me.MGneiss5Box)
        Me.gboxMinerals.Controls.Add(Me.MHedbe5Box)
        Me.gboxMinerals.Controls.Add(Me.MHemo5Box)
        Me.gboxMinerals.Controls.Add(Me.MJaspet5Box)
        Me.gboxMinerals.Controls.Add(Me.MOmber5Box)
        Me.gboxMinerals.Controls.Add(Me.MKern5Box)
        Me.gboxMinerals.Controls.Add(Me.MPlagio5Box)
        Me.gboxMinerals.Controls.Add(Me.MPyro5Box)
        Me.gboxMinerals.Controls.Add(Me.MScor5Box)
        Me.gboxMinerals.Controls.Add(Me.MVeld5Box)
        Me.gboxMinerals.Controls.Add(Me.MMerco0Box)
        Me.gboxMinerals.Controls.Add(Me.MArko0Box)
        Me.gboxMinerals.Controls.Add(Me.MBistot0Box)
        Me.gboxMinerals.Controls.Add(Me.MCrok0Box)
        Me.gboxMinerals.Controls.Add(Me.MSpod0Box)
        Me.gboxMinerals.Controls.Add(Me.MOchre0Box)
        Me.gboxMinerals.Controls.Add(Me.MGneiss0Box)
        Me.gboxMinerals.Controls.Add(Me.MHedbe0Box)
        Me.gboxMinerals.Controls.Add(Me.MHemo0Box)
        Me.gboxMinerals.Controls.Add(Me.MJaspet0Box)
        Me.gboxMinerals.Controls.Add(Me.MOmber0Box)
        Me.gboxMinerals.Controls.Add(Me.MKern0Box)
        Me.gboxMinerals.Controls.Add(Me.MPlagio0Box)
        Me.gboxMinerals.Controls.Add(Me.MPyro0Box)
        Me.gboxMinerals.Controls.Add(Me.MScor0Box)
        Me.gboxMinerals.Controls.Add(Me.MVeld0Box)
        Me.gboxMinerals.Controls.Add(Me.Label54)
        Me.gboxMinerals.Controls.Add(Me.Label53)
        Me.gboxMinerals.Controls.Add(Me.Label52)
        Me.gboxMinerals.Controls.Add(Me.Label51)
        Me.gboxMinerals.Controls.Add(Me.Label50)
        Me.gboxMinerals.Controls.Add(Me.Label49)
        Me.gboxMinerals.Controls.Add(Me.Label48)
        Me.gboxMinerals.Controls.Add(Me.Label47)
        Me.gboxMinerals.Controls.Add(Me.Label46)
        Me.gboxMinerals.Controls.Add(Me.Label45)
        Me.gboxMinerals.Controls.Add(Me.Label44)
        Me.gboxMinerals.Controls.Add(Me.Label43)
        Me.gboxMinerals.Controls.Add(Me.Label42)
        Me.gboxMinerals.Controls.Add(Me.Label41)
        Me.gboxMinerals.Controls.Add(Me.Label35)
        Me.gboxMinerals.Controls.Add(Me.Label33)
        Me.gboxMinerals.ForeColor = System.Drawing.Color.Black
        Me.gboxMinerals.Location = New System.Drawing.Point(3, 89)
        Me.gboxMinerals.Name = "gboxMinerals"
        Me.gboxMinerals.Size = New System.Drawing.Size(393, 502)
        Me.gboxMinerals.TabIndex = 8
        Me.gboxMinerals.TabStop = False
        Me.gboxMinerals.Text = "Minerals"
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = My.Resources.Resources.volume_mini1
        Me.PictureBox11.Location = New System.Drawing.Point(94, 461)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox11.TabIndex = 115
        Me.PictureBox11.TabStop = False
        '
        'VolTotalBrutBox
        '
        Me.VolTotalBrutBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VolTotalBrutBox.Location = New System.Drawing.Point(132, 468)
        Me.VolTotalBrutBox.Name = "VolTotalBrutBox"
        Me.VolTotalBrutBox.Size = New System.Drawing.Size(148, 20)
        Me.VolTotalBrutBox.TabIndex = 86
        Me.VolTotalBrutBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(132, 452)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(82, 13)
        Me.Label3.TabIndex = 85
        Me.Label3.Text = "Total Volume"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMineralSkill
        '
        Me.lblMineralSkill.Location = New System.Drawing.Point(316, 21)
        Me.lblMineralSkill.Name = "lblMineralSkill"
        Me.lblMineralSkill.Size = New System.Drawing.Size(72, 14)
        Me.lblMineralSkill.TabIndex = 83
        Me.lblMineralSkill.Text = "Mineral Skills"
        '
        'MMercoSkillBox
        '
        Me.MMercoSkillBox.FormattingEnabled = True
        Me.MMercoSkillBox.Location = New System.Drawing.Point(330, 426)
        Me.MMercoSkillBox.Name = "MMercoSkillBox"
        Me.MMercoSkillBox.Size = New System.Drawing.Size(38, 21)
        Me.MMercoSkillBox.TabIndex = 82
        Me.MMercoSkillBox.Text = "0"
        '
        'MArkoSkillBox
        '
        Me.MArkoSkillBox.FormattingEnabled = True
        Me.MArkoSkillBox.Location = New System.Drawing.Point(330, 400)
        Me.MArkoSkillBox.Name = "MArkoSkillBox"
        Me.MArkoSkillBox.Size = New System.Drawing.Size(38, 21)
        Me.MArkoSkillBox.TabIndex = 81
        Me.MArkoSkillBox.Text = "0"
        '
        'MBistotSkillBox
        '
        Me.MBistotSkillBox.FormattingEnabled = True
        Me.MBistotSkillBox.Location = New System.Drawing.Point(330, 374)
        Me.MBistotSkillBox.Name = "MBistotSkillBox"
        Me.MBistotSkillBox.Size = New System.Drawing.Size(38, 21)
        Me.MBistotSkillBox.TabIndex = 80
        Me.MBistotSkillBox.Text = "0"
        '
        'MCrokSkillBox
        '
        Me.MCrokSkillBox.FormattingEnabled = True
        Me.MCrokSkillBox.Location = New System.Drawing.Point(330, 348)
        Me.MCrokSkillBox.Name = "MCrokSkillBox"
        Me.MCrokSkillBox.Size = New System.Drawing.Size(38, 21)
        Me.MCrokSkillBox.TabIndex = 79
        Me.MCrokSkillBox.Text = "0"
        '
        'MSpodSkillBox
        '
        Me.MSpodSkillBox.FormattingEnabled = True
        Me.MSpodSkillBox.Location = New System.Drawing.Point(330, 322)
        Me.MSpodSkillBox.Name = "MSpodSkillBox"
        Me.MSpodSkillBox.Size = New System.Drawing.Size(38, 21)
        Me.MSpodSkillBox.TabIndex = 78
        Me.MSpodSkillBox.Text = "0"
        '
        'MOchreSkillBox
        '
        Me.MOchreSkillBox.FormattingEnabled = True
        Me.MOchreSkillBox.Location = New System.Drawing.Point(330, 296)
        Me.MOchreSkillBox.Name = "MOchreSkillBox"
        Me.MOchreSkillBox.Size = New System.Drawing.Size(38, 21)
        Me.MOchreSkillBox.TabIndex = 77
        Me.MOchreSkillBox.Text = "0"
        '
        'MGneissSkillBox
        '
        Me.MGneissSkillBox.FormattingEnabled = True
        Me.MGneissSkillBox.Location = New System.Drawing.Point(330, 270)
        Me.MGneissSkillBox.Name = "MGneissSkillBox"
        Me.MGneissSkillBox.Size = New System.Drawing.Size(38, 21)
        Me.MGneissSkillBox.TabIndex = 76
        Me.MGneissSkillBox.Text = "0"
        '
        'MHedbeSkillBox
        '
        Me.MHedbeSkillBox.FormattingEnabled = True
        Me.MHedbeSkillBox.Location = New System.Drawing.Point(330, 244)
        Me.MHedbeSkillBox.Name = "MHedbeSkillBox"
        Me.MHedbeSkillBox.Size = New System.Drawing.Size(38, 21)
        Me.MHedbeSkillBox.TabIndex = 75
        Me.MHedbeSkillBox.Text = "0"
        '
        'MHemoSkillBox
        '
        Me.MHemoSkillBox.FormattingEnabled = True
        Me.MHemoSkillBox.Location = New System.Drawing.Point(330, 218)
        Me.MHemoSkillBox.Name = "MHemoSkillBox"
        Me.MHemoSkillBox.Size = New System.Drawing.Size(38, 21)
        Me.MHemoSkillBox.TabIndex = 74
        Me.MHemoSkillBox.Text = "0"
        '
        'MJaspetSkillBox
        '
        Me.MJaspetSkillBox.FormattingEnabled = True
        Me.MJaspetSkillBox.Location = New System.Drawing.Point(330, 192)
        Me.MJaspetSkillBox.Name = "MJaspetSkillBox"
        Me.MJaspetSkillBox.Size = New System.Drawing.Size(38, 21)
        Me.MJaspetSkillBox.TabIndex = 73
        Me.MJaspetSkillBox.Text = "0"
        '
        'MOmberSkillBox
        '
        Me.MOmberSkillBox.FormattingEnabled = True
        Me.MOmberSkillBox.Location = New System.Drawing.Point(330, 166)
        Me.MOmberSkillBox.Name = "MOmberSkillBox"
        Me.MOmberSkillBox.Size = New System.Drawing.Size(38, 21)
        Me.MOmberSkillBox.TabIndex = 72
        Me.MOmberSkillBox.Text = "0"
        '
        'MKernSkillBox
        '
        Me.MKernSkillBox.FormattingEnabled = True
        Me.MKernSkillBox.Location = New System.Drawing.Point(330, 140)
        Me.MKernSkillBox.Name = "MKernSkillBox"
        Me.MKernSkillBox.Size = New System.Drawing.Size(38, 21)
        Me.MKernSkillBox.TabIndex = 71
        Me.MKernSkillBox.Text = "0"
        '
        'MPlagioSkillBox
        '
        Me.MPlagioSkillBox.FormattingEnabled = True
        Me.MPlagioSkillBox.Location = New System.Drawing.Point(330, 114)
        Me.MPlagioSkillBox.Name = "MPlagioSkillBox"
        Me.MPlagioSkillBox.Size = New System.Drawing.Size(38, 21)
        Me.MPlagioSkillBox.TabIndex = 70
        Me.MPlagioSkillBox.Text = "0"
        '
        'MPyroSkillBox
        '
        Me.MPyroSkillBox.FormattingEnabled = True
        Me.MPyroSkillBox.Location = New System.Drawing.Point(330, 88)
        Me.MPyroSkillBox.Name = "MPyroSkillBox"
        Me.MPyroSkillBox.Size = New System.Drawing.Size(38, 21)
        Me.MPyroSkillBox.TabIndex = 69
        Me.MPyroSkillBox.Text = "0"
        '
        'MScorSkillBox
        '
        Me.MScorSkillBox.FormattingEnabled = True
        Me.MScorSkillBox.Location = New System.Drawing.Point(330, 62)
        Me.MScorSkillBox.Name = "MScorSkillBox"
        Me.MScorSkillBox.Size = New System.Drawing.Size(38, 21)
        Me.MScorSkillBox.TabIndex = 68
        Me.MScorSkillBox.Text = "0"
        '
        'MVeldSkillBox
        '
        Me.MVeldSkillBox.FormattingEnabled = True
        Me.MVeldSkillBox.Location = New System.Drawing.Point(330, 36)
        Me.MVeldSkillBox.Name = "MVeldSkillBox"
        Me.MVeldSkillBox.Size = New System.Drawing.Size(38, 21)
        Me.MVeldSkillBox.TabIndex = 67
        Me.MVeldSkillBox.Text = "0"
        '
        'lblYield10
        '
        Me.lblYield10.Location = New System.Drawing.Point(245, 21)
        Me.lblYield10.Name = "lblYield10"
        Me.lblYield10.Size = New System.Drawing.Size(79, 13)
        Me.lblYield10.TabIndex = 66
        Me.lblYield10.Text = "Yield +10%"
        '
        'lblYield5
        '
        Me.lblYield5.Location = New System.Drawing.Point(157, 21)
        Me.lblYield5.Name = "lblYield5"
        Me.lblYield5.Size = New System.Drawing.Size(82, 13)
        Me.lblYield5.TabIndex = 65
        Me.lblYield5.Text = "Yield +5%"
        '
        'lblYield0
        '
        Me.lblYield0.Location = New System.Drawing.Point(75, 21)
        Me.lblYield0.Name = "lblYield0"
        Me.lblYield0.Size = New System.Drawing.Size(79, 13)
        Me.lblYield0.TabIndex = 64
        Me.lblYield0.Text = "Yield 0%"
        '
        'MMerco10Box
        '
        Me.MMerco10Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MMerco10Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MMerco10Box.Location = New System.Drawing.Point(245, 426)
        Me.MMerco10Box.Name = "MMerco10Box"
        Me.MMerco10Box.Size = New System.Drawing.Size(79, 20)
        Me.MMerco10Box.TabIndex = 63
        Me.MMerco10Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MArko10Box
        '
        Me.MArko10Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MArko10Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MArko10Box.Location = New System.Drawing.Point(245, 401)
        Me.MArko10Box.Name = "MArko10Box"
        Me.MArko10Box.Size = New System.Drawing.Size(79, 20)
        Me.MArko10Box.TabIndex = 62
        Me.MArko10Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MBistot10Box
        '
        Me.MBistot10Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MBistot10Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MBistot10Box.Location = New System.Drawing.Point(245, 375)
        Me.MBistot10Box.Name = "MBistot10Box"
        Me.MBistot10Box.Size = New System.Drawing.Size(79, 20)
        Me.MBistot10Box.TabIndex = 61
        Me.MBistot10Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MCrok10Box
        '
        Me.MCrok10Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MCrok10Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MCrok10Box.Location = New System.Drawing.Point(245, 349)
        Me.MCrok10Box.Name = "MCrok10Box"
        Me.MCrok10Box.Size = New System.Drawing.Size(79, 20)
        Me.MCrok10Box.TabIndex = 60
        Me.MCrok10Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MSpod10Box
        '
        Me.MSpod10Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MSpod10Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MSpod10Box.Location = New System.Drawing.Point(245, 323)
        Me.MSpod10Box.Name = "MSpod10Box"
        Me.MSpod10Box.Size = New System.Drawing.Size(79, 20)
        Me.MSpod10Box.TabIndex = 59
        Me.MSpod10Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MOchre10Box
        '
        Me.MOchre10Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MOchre10Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MOchre10Box.Location = New System.Drawing.Point(245, 297)
        Me.MOchre10Box.Name = "MOchre10Box"
        Me.MOchre10Box.Size = New System.Drawing.Size(79, 20)
        Me.MOchre10Box.TabIndex = 58
        Me.MOchre10Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MGneiss10Box
        '
        Me.MGneiss10Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MGneiss10Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MGneiss10Box.Location = New System.Drawing.Point(245, 271)
        Me.MGneiss10Box.Name = "MGneiss10Box"
        Me.MGneiss10Box.Size = New System.Drawing.Size(79, 20)
        Me.MGneiss10Box.TabIndex = 57
        Me.MGneiss10Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MHedbe10Box
        '
        Me.MHedbe10Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MHedbe10Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MHedbe10Box.Location = New System.Drawing.Point(245, 245)
        Me.MHedbe10Box.Name = "MHedbe10Box"
        Me.MHedbe10Box.Size = New System.Drawing.Size(79, 20)
        Me.MHedbe10Box.TabIndex = 56
        Me.MHedbe10Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MHemo10Box
        '
        Me.MHemo10Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MHemo10Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MHemo10Box.Location = New System.Drawing.Point(245, 219)
        Me.MHemo10Box.Name = "MHemo10Box"
        Me.MHemo10Box.Size = New System.Drawing.Size(79, 20)
        Me.MHemo10Box.TabIndex = 55
        Me.MHemo10Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MJaspet10Box
        '
        Me.MJaspet10Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MJaspet10Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MJaspet10Box.Location = New System.Drawing.Point(245, 193)
        Me.MJaspet10Box.Name = "MJaspet10Box"
        Me.MJaspet10Box.Size = New System.Drawing.Size(79, 20)
        Me.MJaspet10Box.TabIndex = 54
        Me.MJaspet10Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MOmber10Box
        '
        Me.MOmber10Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MOmber10Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MOmber10Box.Location = New System.Drawing.Point(245, 167)
        Me.MOmber10Box.Name = "MOmber10Box"
        Me.MOmber10Box.Size = New System.Drawing.Size(79, 20)
        Me.MOmber10Box.TabIndex = 53
        Me.MOmber10Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MKern10Box
        '
        Me.MKern10Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MKern10Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MKern10Box.Location = New System.Drawing.Point(245, 141)
        Me.MKern10Box.Name = "MKern10Box"
        Me.MKern10Box.Size = New System.Drawing.Size(79, 20)
        Me.MKern10Box.TabIndex = 52
        Me.MKern10Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MPlagio10Box
        '
        Me.MPlagio10Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MPlagio10Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MPlagio10Box.Location = New System.Drawing.Point(245, 115)
        Me.MPlagio10Box.Name = "MPlagio10Box"
        Me.MPlagio10Box.Size = New System.Drawing.Size(79, 20)
        Me.MPlagio10Box.TabIndex = 51
        Me.MPlagio10Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MPyro10Box
        '
        Me.MPyro10Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MPyro10Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MPyro10Box.Location = New System.Drawing.Point(245, 89)
        Me.MPyro10Box.Name = "MPyro10Box"
        Me.MPyro10Box.Size = New System.Drawing.Size(79, 20)
        Me.MPyro10Box.TabIndex = 50
        Me.MPyro10Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MScor10Box
        '
        Me.MScor10Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MScor10Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MScor10Box.Location = New System.Drawing.Point(245, 63)
        Me.MScor10Box.Name = "MScor10Box"
        Me.MScor10Box.Size = New System.Drawing.Size(79, 20)
        Me.MScor10Box.TabIndex = 49
        Me.MScor10Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MVeld10Box
        '
        Me.MVeld10Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MVeld10Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MVeld10Box.Location = New System.Drawing.Point(245, 37)
        Me.MVeld10Box.Name = "MVeld10Box"
        Me.MVeld10Box.Size = New System.Drawing.Size(79, 20)
        Me.MVeld10Box.TabIndex = 48
        Me.MVeld10Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MMerco5Box
        '
        Me.MMerco5Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MMerco5Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MMerco5Box.Location = New System.Drawing.Point(160, 426)
        Me.MMerco5Box.Name = "MMerco5Box"
        Me.MMerco5Box.Size = New System.Drawing.Size(79, 20)
        Me.MMerco5Box.TabIndex = 47
        Me.MMerco5Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MArko5Box
        '
        Me.MArko5Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MArko5Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MArko5Box.Location = New System.Drawing.Point(160, 401)
        Me.MArko5Box.Name = "MArko5Box"
        Me.MArko5Box.Size = New System.Drawing.Size(79, 20)
        Me.MArko5Box.TabIndex = 46
        Me.MArko5Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MBistot5Box
        '
        Me.MBistot5Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MBistot5Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MBistot5Box.Location = New System.Drawing.Point(160, 375)
        Me.MBistot5Box.Name = "MBistot5Box"
        Me.MBistot5Box.Size = New System.Drawing.Size(79, 20)
        Me.MBistot5Box.TabIndex = 45
        Me.MBistot5Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MCrok5Box
        '
        Me.MCrok5Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MCrok5Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MCrok5Box.Location = New System.Drawing.Point(160, 349)
        Me.MCrok5Box.Name = "MCrok5Box"
        Me.MCrok5Box.Size = New System.Drawing.Size(79, 20)
        Me.MCrok5Box.TabIndex = 44
        Me.MCrok5Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MSpod5Box
        '
        Me.MSpod5Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MSpod5Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MSpod5Box.Location = New System.Drawing.Point(160, 323)
        Me.MSpod5Box.Name = "MSpod5Box"
        Me.MSpod5Box.Size = New System.Drawing.Size(79, 20)
        Me.MSpod5Box.TabIndex = 43
        Me.MSpod5Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MOchre5Box
        '
        Me.MOchre5Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MOchre5Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MOchre5Box.Location = New System.Drawing.Point(160, 297)
        Me.MOchre5Box.Name = "MOchre5Box"
        Me.MOchre5Box.Size = New System.Drawing.Size(79, 20)
        Me.MOchre5Box.TabIndex = 42
        Me.MOchre5Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MGneiss5Box
        '
        Me.MGneiss5Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MGneiss5Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MGneiss5Box.Location = New System.Drawing.Point(160, 271)
        Me.MGneiss5Box.Name = "MGneiss5Box"
        Me.MGneiss5Box.Size = New System.Drawing.Size(79, 20)
        Me.MGneiss5Box.TabIndex = 41
        Me.MGneiss5Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MHedbe5Box
        '
        Me.MHedbe5Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MHedbe5Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MHedbe5Box.Location = New System.Drawing.Point(160, 245)
        Me.MHedbe5Box.Name = "MHedbe5Box"
        Me.MHedbe5Box.Size = New System.Drawing.Size(79, 20)
        Me.MHedbe5Box.TabIndex = 40
        Me.MHedbe5Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MHemo5Box
        '
        Me.MHemo5Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MHemo5Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MHemo5Box.Location = New System.Drawing.Point(160, 219)
        Me.MHemo5Box.Name = "MHemo5Box"
        Me.MHemo5Box.Size = New System.Drawing.Size(79, 20)
        Me.MHemo5Box.TabIndex = 39
        Me.MHemo5Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MJaspet5Box
        '
        Me.MJaspet5Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MJaspet5Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MJaspet5Box.Location = New System.Drawing.Point(160, 193)
        Me.MJaspet5Box.Name = "MJaspet5Box"
        Me.MJaspet5Box.Size = New System.Drawing.Size(79, 20)
        Me.MJaspet5Box.TabIndex = 38
        Me.MJaspet5Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MOmber5Box
        '
        Me.MOmber5Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MOmber5Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MOmber5Box.Location = New System.Drawing.Point(160, 167)
        Me.MOmber5Box.Name = "MOmber5Box"
        Me.MOmber5Box.Size = New System.Drawing.Size(79, 20)
        Me.MOmber5Box.TabIndex = 37
        Me.MOmber5Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MKern5Box
        '
        Me.MKern5Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MKern5Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MKern5Box.Location = New System.Drawing.Point(160, 141)
        Me.MKern5Box.Name = "MKern5Box"
        Me.MKern5Box.Size = New System.Drawing.Size(79, 20)
        Me.MKern5Box.TabIndex = 36
        Me.MKern5Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MPlagio5Box
        '
        Me.MPlagio5Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MPlagio5Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MPlagio5Box.Location = New System.Drawing.Point(160, 115)
        Me.MPlagio5Box.Name = "MPlagio5Box"
        Me.MPlagio5Box.Size = New System.Drawing.Size(79, 20)
        Me.MPlagio5Box.TabIndex = 35
        Me.MPlagio5Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MPyro5Box
        '
        Me.MPyro5Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MPyro5Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MPyro5Box.Location = New System.Drawing.Point(160, 89)
        Me.MPyro5Box.Name = "MPyro5Box"
        Me.MPyro5Box.Size = New System.Drawing.Size(79, 20)
        Me.MPyro5Box.TabIndex = 34
        Me.MPyro5Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MScor5Box
        '
        Me.MScor5Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MScor5Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MScor5Box.Location = New System.Drawing.Point(160, 63)
        Me.MScor5Box.Name = "MScor5Box"
        Me.MScor5Box.Size = New System.Drawing.Size(79, 20)
        Me.MScor5Box.TabIndex = 33
        Me.MScor5Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MVeld5Box
        '
        Me.MVeld5Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MVeld5Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MVeld5Box.Location = New System.Drawing.Point(160, 37)
        Me.MVeld5Box.Name = "MVeld5Box"
        Me.MVeld5Box.Size = New System.Drawing.Size(79, 20)
        Me.MVeld5Box.TabIndex = 32
        Me.MVeld5Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MMerco0Box
        '
        Me.MMerco0Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MMerco0Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MMerco0Box.Location = New System.Drawing.Point(75, 426)
        Me.MMerco0Box.Name = "MMerco0Box"
        Me.MMerco0Box.Size = New System.Drawing.Size(79, 20)
        Me.MMerco0Box.TabIndex = 31
        Me.MMerco0Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MArko0Box
        '
        Me.MArko0Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MArko0Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MArko0Box.Location = New System.Drawing.Point(75, 401)
        Me.MArko0Box.Name = "MArko0Box"
        Me.MArko0Box.Size = New System.Drawing.Size(79, 20)
        Me.MArko0Box.TabIndex = 30
        Me.MArko0Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MBistot0Box
        '
        Me.MBistot0Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MBistot0Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MBistot0Box.Location = New System.Drawing.Point(75, 375)
        Me.MBistot0Box.Name = "MBistot0Box"
        Me.MBistot0Box.Size = New System.Drawing.Size(79, 20)
        Me.MBistot0Box.TabIndex = 29
        Me.MBistot0Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MCrok0Box
        '
        Me.MCrok0Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MCrok0Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MCrok0Box.Location = New System.Drawing.Point(75, 349)
        Me.MCrok0Box.Name = "MCrok0Box"
        Me.MCrok0Box.Size = New System.Drawing.Size(79, 20)
        Me.MCrok0Box.TabIndex = 28
        Me.MCrok0Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MSpod0Box
        '
        Me.MSpod0Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MSpod0Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MSpod0Box.Location = New System.Drawing.Point(75, 323)
        Me.MSpod0Box.Name = "MSpod0Box"
        Me.MSpod0Box.Size = New System.Drawing.Size(79, 20)
        Me.MSpod0Box.TabIndex = 27
        Me.MSpod0Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MOchre0Box
        '
        Me.MOchre0Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MOchre0Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MOchre0Box.Location = New System.Drawing.Point(75, 297)
        Me.MOchre0Box.Name = "MOchre0Box"
        Me.MOchre0Box.Size = New System.Drawing.Size(79, 20)
        Me.MOchre0Box.TabIndex = 26
        Me.MOchre0Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MGneiss0Box
        '
        Me.MGneiss0Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MGneiss0Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MGneiss0Box.Location = New System.Drawing.Point(75, 271)
        Me.MGneiss0Box.Name = "MGneiss0Box"
        Me.MGneiss0Box.Size = New System.Drawing.Size(79, 20)
        Me.MGneiss0Box.TabIndex = 25
        Me.MGneiss0Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MHedbe0Box
        '
        Me.MHedbe0Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MHedbe0Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MHedbe0Box.Location = New System.Drawing.Point(75, 245)
        Me.MHedbe0Box.Name = "MHedbe0Box"
        Me.MHedbe0Box.Size = New System.Drawing.Size(79, 20)
        Me.MHedbe0Box.TabIndex = 24
        Me.MHedbe0Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MHemo0Box
        '
        Me.MHemo0Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MHemo0Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MHemo0Box.Location = New System.Drawing.Point(75, 219)
        Me.MHemo0Box.Name = "MHemo0Box"
        Me.MHemo0Box.Size = New System.Drawing.Size(79, 20)
        Me.MHemo0Box.TabIndex = 23
        Me.MHemo0Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MJaspet0Box
        '
        Me.MJaspet0Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MJaspet0Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MJaspet0Box.Location = New System.Drawing.Point(75, 193)
        Me.MJaspet0Box.Name = "MJaspet0Box"
        Me.MJaspet0Box.Size = New System.Drawing.Size(79, 20)
        Me.MJaspet0Box.TabIndex = 22
        Me.MJaspet0Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MOmber0Box
        '
        Me.MOmber0Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MOmber0Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MOmber0Box.Location = New System.Drawing.Point(75, 167)
        Me.MOmber0Box.Name = "MOmber0Box"
        Me.MOmber0Box.Size = New System.Drawing.Size(79, 20)
        Me.MOmber0Box.TabIndex = 21
        Me.MOmber0Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MKern0Box
        '
        Me.MKern0Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MKern0Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MKern0Box.Location = New System.Drawing.Point(75, 141)
        Me.MKern0Box.Name = "MKern0Box"
        Me.MKern0Box.Size = New System.Drawing.Size(79, 20)
        Me.MKern0Box.TabIndex = 20
        Me.MKern0Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MPlagio0Box
        '
        Me.MPlagio0Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MPlagio0Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MPlagio0Box.Location = New System.Drawing.Point(75, 115)
        Me.MPlagio0Box.Name = "MPlagio0Box"
        Me.MPlagio0Box.Size = New System.Drawing.Size(79, 20)
        Me.MPlagio0Box.TabIndex = 19
        Me.MPlagio0Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MPyro0Box
        '
        Me.MPyro0Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MPyro0Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MPyro0Box.Location = New System.Drawing.Point(75, 89)
        Me.MPyro0Box.Name = "MPyro0Box"
        Me.MPyro0Box.Size = New System.Drawing.Size(79, 20)
        Me.MPyro0Box.TabIndex = 18
        Me.MPyro0Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MScor0Box
        '
        Me.MScor0Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MScor0Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MScor0Box.Location = New System.Drawing.Point(75, 63)
        Me.MScor0Box.Name = "MScor0Box"
        Me.MScor0Box.Size = New System.Drawing.Size(79, 20)
        Me.MScor0Box.TabIndex = 17
        Me.MScor0Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MVeld0Box
        '
        Me.MVeld0Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MVeld0Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MVeld0Box.Location = New System.Drawing.Point(75, 37)
        Me.MVeld0Box.Name = "MVeld0Box"
        Me.MVeld0Box.Size = New System.Drawing.Size(79, 20)
        Me.MVeld0Box.TabIndex = 16
        Me.MVeld0Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(21, 429)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(47, 13)
        Me.Label54.TabIndex = 15
        Me.Label54.Text = "Mercoxit"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(25, 404)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(44, 13)
        Me.Label53.TabIndex = 14
        Me.Label53.Text = "Arkonor"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(36, 378)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(33, 13)
        Me.Label52.TabIndex = 13
        Me.Label52.Text = "Bistot"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(29, 352)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(40, 13)
        Me.Label51.TabIndex = 12
        Me.Label51.Text = "Crokite"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(9, 326)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(60, 13)
        Me.Label50.TabIndex = 11
        Me.Label50.Text = "Spodumain"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(7, 300)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(62, 13)
        Me.Label49.TabIndex = 10
        Me.Label49.Text = "Dark Ochre"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(30, 274)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(39, 13)
        Me.Label48.TabIndex = 9
        Me.Label48.Text = "Gneiss"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(10, 248)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(59, 13)
        Me.Label47.TabIndex = 8
        Me.Label47.Text = "Hedbergite"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(9, 222)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(61, 13)
        Me.Label46.TabIndex = 7
        Me.Label46.Text = "Hemorphite"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(31, 196)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(38, 13)
        Me.Label45.TabIndex = 6
        Me.Label45.Text = "Jaspet"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(31, 170)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(38, 13)
        Me.Label44.TabIndex = 5
        Me.Label44.Text = "Omber"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(29, 144)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(40, 13)
        Me.Label43.TabIndex = 4
        Me.Label43.Text = "Kernite"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(8, 118)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(61, 13)
        Me.Label42.TabIndex = 3
        Me.Label42.Text = "Plagioclase"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(16, 92)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(53, 13)
        Me.Label41.TabIndex = 2
        Me.Label41.Text = "Pyroxeres"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(23, 66)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(46, 13)
        Me.Label35.TabIndex = 1
        Me.Label35.Text = "Scordite"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(21, 40)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(48, 13)
        Me.Label33.TabIndex = 0
        Me.Label33.Text = "Veldspar"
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
        Me.MenuStrip.Size = New System.Drawing.Size(1004, 24)
        Me.MenuStrip.TabIndex = 2
        Me.MenuStrip.Text = "MMMenuStrip"
        Me.MenuStrip.Visible = False
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.LanguagesToolStripMenuItem, Me.SaveConfigurationToolStripMenuItem})
        Me.OptionsToolStripMenuItem.Image = My.Resources.Resources.MMIcon
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(219, 20)
        Me.OptionsToolStripMenuItem.Text = "Multiple Minerals Refining Options"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MMShowTT, Me.MMHideTT})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(131, 22)
        Me.ToolStripMenuItem1.Text = "Tooltip"
        '
        'MMShowTT
        '
        Me.MMShowTT.Checked = True
        Me.MMShowTT.CheckOnClick = True
        Me.MMShowTT.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MMShowTT.Name = "MMShowTT"
        Me.MMShowTT.Size = New System.Drawing.Size(103, 22)
        Me.MMShowTT.Text = "Show"
        '
        'MMHideTT
        '
        Me.MMHideTT.CheckOnClick = True
        Me.MMHideTT.Name = "MMHideTT"
        Me.MMHideTT.Size = New System.Drawing.Size(103, 22)
        Me.MMHideTT.Text = "Hide"
        '
        'LanguagesToolStripMenuItem
        '
        Me.LanguagesToolStripMenuItem.Name = "LanguagesToolStripMenuItem"
        Me.LanguagesToolStripMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.LanguagesToolStripMenuItem.Text = "Languages"
        '
        'SaveConfigurationToolStripMenuItem
        '
        Me.SaveConfigurationToolStripMenuItem.Name = "SaveConfigurationToolStripMenuItem"
        Me.SaveConfigurationToolStripMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.SaveConfigurationToolStripMenuItem.Text = "Save All"
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.gboxOutput)
        Me.Panel1.Controls.Add(Me.gboxMinerals)
        Me.Panel1.Controls.Add(Me.gboxResultWindowM)
        Me.Panel1.Controls.Add(Me.gboxStandingSkill)
        Me.Panel1.Location = New System.Drawing.Point(3, -4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(956, 597)
        Me.Panel1.TabIndex = 13
        '
        'TTMineralsM
        '
        Me.AllowDrop = True
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(958, 595)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MenuStrip)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(-1, -1)
        Me.MainMenuStrip = Me.MenuStrip
        Me.MaximizeBox = False
        Me.Name = "TTMineralsM"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Minerals  Refining 1.4.0.5"
        Me.TransparencyKey = System.Drawing.Color.White
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.gboxOutput.ResumeLayout(False)
        CType(Me.ParticipantsBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CorpTakeBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gboxStandingSkill.ResumeLayout(False)
        CType(Me.MStationStandingBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MMFeeTaxBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gboxResultWindowM.ResumeLayout(False)
        Me.gboxResultWindowM.PerformLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MorphIskBaseBoxM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TritIskBaseBoxM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MegaIskBaseBoxM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZydIskBaseBoxM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NocxIskBaseBoxM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IsoIskBaseBoxM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MexaIskBaseBoxM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PyerIskBaseBoxM, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gboxMinerals.ResumeLayout(False)
        Me.gboxMinerals.PerformLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region
End Class
