<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TTAlloys
    Inherits System.Windows.Forms.Form

    'Le formulaire remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée en utilisant le Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PanelSMineral = New System.Windows.Forms.Panel
        Me.gboxCrystals = New System.Windows.Forms.GroupBox
        Me.CrystalList = New System.Windows.Forms.ListBox
        Me.gboxStandingSkillCrys = New System.Windows.Forms.GroupBox
        Me.Station_Standing_C = New System.Windows.Forms.NumericUpDown
        Me.SMFeeTaxBox = New System.Windows.Forms.NumericUpDown
        Me.lblFeeTax = New System.Windows.Forms.Label
        Me.SMAmount = New System.Windows.Forms.TextBox
        Me.lblUnitToReprocess = New System.Windows.Forms.Label
        Me.RefiningLvlBox_C = New System.Windows.Forms.ComboBox
        Me.RefiningEfficiencyBox_C = New System.Windows.Forms.ComboBox
        Me.ScrapSkillBox = New System.Windows.Forms.ComboBox
        Me.ResetValue = New System.Windows.Forms.Button
        Me.lblScrapMetal = New System.Windows.Forms.Label
        Me.lblRefEff = New System.Windows.Forms.Label
        Me.lblRefiningLvl = New System.Windows.Forms.Label
        Me.lblStationEquip = New System.Windows.Forms.Label
        Me.lblStationStanding = New System.Windows.Forms.Label
        Me.RefineButton_Ore = New System.Windows.Forms.Button
        Me.Station_Equipment_C = New System.Windows.Forms.ComboBox
        Me.gboxResultOre = New System.Windows.Forms.GroupBox
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.MorphIskBaseBox_C = New System.Windows.Forms.NumericUpDown
        Me.MegaIskBaseBox_C = New System.Windows.Forms.NumericUpDown
        Me.ZydIskBaseBox_C = New System.Windows.Forms.NumericUpDown
        Me.NocxIskBaseBox_C = New System.Windows.Forms.NumericUpDown
        Me.IsoIskBaseBox_C = New System.Windows.Forms.NumericUpDown
        Me.MexaIskBaseBox_C = New System.Windows.Forms.NumericUpDown
        Me.PyerIskBaseBox_C = New System.Windows.Forms.NumericUpDown
        Me.TritIskBaseBox_C = New System.Windows.Forms.NumericUpDown
        Me.MorphIskFinalBox_C = New System.Windows.Forms.TextBox
        Me.lblTotalIsk = New System.Windows.Forms.Label
        Me.MegaIskFinalBox_C = New System.Windows.Forms.TextBox
        Me.IskC = New System.Windows.Forms.TextBox
        Me.ZydIskFinalBox_C = New System.Windows.Forms.TextBox
        Me.NocxIskFinalBox_C = New System.Windows.Forms.TextBox
        Me.IsoIskFinalBox_C = New System.Windows.Forms.TextBox
        Me.MexaIskFinalBox_C = New System.Windows.Forms.TextBox
        Me.PyerIskFinalBox_C = New System.Windows.Forms.TextBox
        Me.lblTotalIskCrys = New System.Windows.Forms.Label
        Me.TritIskFinalBox_C = New System.Windows.Forms.TextBox
        Me.lblBaseIsk = New System.Windows.Forms.Label
        Me.WMorphBox_C = New System.Windows.Forms.TextBox
        Me.WMegaBox_C = New System.Windows.Forms.TextBox
        Me.WZydBox_C = New System.Windows.Forms.TextBox
        Me.WNocxBox_C = New System.Windows.Forms.TextBox
        Me.WIsoBox_C = New System.Windows.Forms.TextBox
        Me.WMexaBox_C = New System.Windows.Forms.TextBox
        Me.WPyerBox_C = New System.Windows.Forms.TextBox
        Me.WTritBox_C = New System.Windows.Forms.TextBox
        Me.lblLoss = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.lblRefinedVolume = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Ref_Volume_C = New System.Windows.Forms.TextBox
        Me.RMorphBox_C = New System.Windows.Forms.TextBox
        Me.RMegaBox_C = New System.Windows.Forms.TextBox
        Me.RZydBox_C = New System.Windows.Forms.TextBox
        Me.RNocxBox_C = New System.Windows.Forms.TextBox
        Me.RIsoBox_C = New System.Windows.Forms.TextBox
        Me.RMexaBox_C = New System.Windows.Forms.TextBox
        Me.RPyerBox_C = New System.Windows.Forms.TextBox
        Me.RTritBox_C = New System.Windows.Forms.TextBox
        Me.MenuStrip = New System.Windows.Forms.MenuStrip
        Me.FilesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LanguagesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MineralPriceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BattleclinicToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EveCentralToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MatariMineralIndexToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PhoenixIndustriesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveConfigurationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.QuitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.MMShowTT = New System.Windows.Forms.ToolStripMenuItem
        Me.MMHideTT = New System.Windows.Forms.ToolStripMenuItem
        Me.CalcToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NotepadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PanelSMineral.SuspendLayout()
        Me.gboxCrystals.SuspendLayout()
        Me.gboxStandingSkillCrys.SuspendLayout()
        CType(Me.Station_Standing_C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SMFeeTaxBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gboxResultOre.SuspendLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MorphIskBaseBox_C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MegaIskBaseBox_C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZydIskBaseBox_C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NocxIskBaseBox_C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IsoIskBaseBox_C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MexaIskBaseBox_C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PyerIskBaseBox_C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TritIskBaseBox_C, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelSMineral
        '
        Me.PanelSMineral.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PanelSMineral.Controls.Add(Me.gboxCrystals)
        Me.PanelSMineral.Controls.Add(Me.gboxStandingSkillCrys)
        Me.PanelSMineral.Controls.Add(Me.gboxResultOre)
        Me.PanelSMineral.Location = New System.Drawing.Point(2, 16)
        Me.PanelSMineral.Name = "PanelSMineral"
        Me.PanelSMineral.Size = New System.Drawing.Size(933, 535)
        Me.PanelSMineral.TabIndex = 1
        '
        'gboxCrystals
        '
        Me.gboxCrystals.BackColor = System.Drawing.Color.Transparent
        Me.gboxCrystals.Controls.Add(Me.CrystalList)
        Me.gboxCrystals.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gboxCrystals.ForeColor = System.Drawing.Color.Black
        Me.gboxCrystals.Location = New System.Drawing.Point(10, 10)
        Me.gboxCrystals.Name = "gboxCrystals"
        Me.gboxCrystals.Size = New System.Drawing.Size(199, 518)
        Me.gboxCrystals.TabIndex = 12
        Me.gboxCrystals.TabStop = False
        Me.gboxCrystals.Text = "Alloys and Compounds"
        '
        'CrystalList
        '
        Me.CrystalList.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CrystalList.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CrystalList.Location = New System.Drawing.Point(8, 24)
        Me.CrystalList.Name = "CrystalList"
        Me.CrystalList.Size = New System.Drawing.Size(185, 472)
        Me.CrystalList.TabIndex = 0
        '
        'gboxStandingSkillCrys
        '
        Me.gboxStandingSkillCrys.BackColor = System.Drawing.Color.Transparent
        Me.gboxStandingSkillCrys.Controls.Add(Me.Station_Standing_C)
        Me.gboxStandingSkillCrys.Controls.Add(Me.SMFeeTaxBox)
        Me.gboxStandingSkillCrys.Controls.Add(Me.lblFeeTax)
        Me.gboxStandingSkillCrys.Controls.Add(Me.SMAmount)
        Me.gboxStandingSkillCrys.Controls.Add(Me.lblUnitToReprocess)
        Me.gboxStandingSkillCrys.Controls.Add(Me.RefiningLvlBox_C)
        Me.gboxStandingSkillCrys.Controls.Add(Me.RefiningEfficiencyBox_C)
        Me.gboxStandingSkillCrys.Controls.Add(Me.ScrapSkillBox)
        Me.gboxStandingSkillCrys.Controls.Add(Me.ResetValue)
        Me.gboxStandingSkillCrys.Controls.Add(Me.lblScrapMetal)
        Me.gboxStandingSkillCrys.Controls.Add(Me.lblRefEff)
        Me.gboxStandingSkillCrys.Controls.Add(Me.lblRefiningLvl)
        Me.gboxStandingSkillCrys.Controls.Add(Me.lblStationEquip)
        Me.gboxStandingSkillCrys.Controls.Add(Me.lblStationStanding)
        Me.gboxStandingSkillCrys.Controls.Add(Me.RefineButton_Ore)
        Me.gboxStandingSkillCrys.Controls.Add(Me.Station_Equipment_C)
        Me.gboxStandingSkillCrys.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gboxStandingSkillCrys.ForeColor = System.Drawing.Color.Black
        Me.gboxStandingSkillCrys.Location = New System.Drawing.Point(215, 10)
        Me.gboxStandingSkillCrys.Name = "gboxStandingSkillCrys"
        Me.gboxStandingSkillCrys.Size = New System.Drawing.Size(196, 518)
        Me.gboxStandingSkillCrys.TabIndex = 13
        Me.gboxStandingSkillCrys.TabStop = False
        Me.gboxStandingSkillCrys.Text = "Standing / Skills"
        '
        'Station_Standing_C
        '
        Me.Station_Standing_C.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.Station_Standing_C.Location = New System.Drawing.Point(124, 196)
        Me.Station_Standing_C.Name = "Station_Standing_C"
        Me.Station_Standing_C.Size = New System.Drawing.Size(57, 20)
        Me.Station_Standing_C.TabIndex = 28
        '
        'SMFeeTaxBox
        '
        Me.SMFeeTaxBox.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.SMFeeTaxBox.Location = New System.Drawing.Point(124, 317)
        Me.SMFeeTaxBox.Name = "SMFeeTaxBox"
        Me.SMFeeTaxBox.Size = New System.Drawing.Size(57, 20)
        Me.SMFeeTaxBox.TabIndex = 27
        '
        'lblFeeTax
        '
        Me.lblFeeTax.AutoSize = True
        Me.lblFeeTax.Location = New System.Drawing.Point(60, 319)
        Me.lblFeeTax.Name = "lblFeeTax"
        Me.lblFeeTax.Size = New System.Drawing.Size(57, 13)
        Me.lblFeeTax.TabIndex = 25
        Me.lblFeeTax.Text = "Fee Tax %"
        Me.lblFeeTax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SMAmount
        '
        Me.SMAmount.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SMAmount.Location = New System.Drawing.Point(36, 45)
        Me.SMAmount.Name = "SMAmount"
        Me.SMAmount.Size = New System.Drawing.Size(132, 20)
        Me.SMAmount.TabIndex = 24
        '
        'lblUnitToReprocess
        '
        Me.lblUnitToReprocess.Location = New System.Drawing.Point(36, 29)
        Me.lblUnitToReprocess.Name = "lblUnitToReprocess"
        Me.lblUnitToReprocess.Size = New System.Drawing.Size(132, 13)
        Me.lblUnitToReprocess.TabIndex = 23
        Me.lblUnitToReprocess.Text = "Units To Reprocess"
        '
        'RefiningLvlBox_C
        '
        Me.RefiningLvlBox_C.Location = New System.Drawing.Point(124, 244)
        Me.RefiningLvlBox_C.Name = "RefiningLvlBox_C"
        Me.RefiningLvlBox_C.Size = New System.Drawing.Size(57, 21)
        Me.RefiningLvlBox_C.TabIndex = 19
        Me.RefiningLvlBox_C.Text = "0"
        '
        'RefiningEfficiencyBox_C
        '
        Me.RefiningEfficiencyBox_C.Enabled = False
        Me.RefiningEfficiencyBox_C.Location = New System.Drawing.Point(124, 268)
        Me.RefiningEfficiencyBox_C.Name = "RefiningEfficiencyBox_C"
        Me.RefiningEfficiencyBox_C.Size = New System.Drawing.Size(57, 21)
        Me.RefiningEfficiencyBox_C.TabIndex = 18
        Me.RefiningEfficiencyBox_C.Text = "0"
        '
        'ScrapSkillBox
        '
        Me.ScrapSkillBox.Location = New System.Drawing.Point(124, 292)
        Me.ScrapSkillBox.Name = "ScrapSkillBox"
        Me.ScrapSkillBox.Size = New System.Drawing.Size(57, 21)
        Me.ScrapSkillBox.TabIndex = 17
        Me.ScrapSkillBox.Text = "0"
        '
        'ResetValue
        '
        Me.ResetValue.BackColor = System.Drawing.Color.Transparent
        Me.ResetValue.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ResetValue.Location = New System.Drawing.Point(63, 82)
        Me.ResetValue.Name = "ResetValue"
        Me.ResetValue.Size = New System.Drawing.Size(80, 23)
        Me.ResetValue.TabIndex = 15
        Me.ResetValue.Text = "Reset Values"
        Me.ResetValue.UseVisualStyleBackColor = False
        '
        'lblScrapMetal
        '
        Me.lblScrapMetal.Location = New System.Drawing.Point(20, 292)
        Me.lblScrapMetal.Name = "lblScrapMetal"
        Me.lblScrapMetal.Size = New System.Drawing.Size(98, 16)
        Me.lblScrapMetal.TabIndex = 14
        Me.lblScrapMetal.Text = "Scrap Metal Skill"
        Me.lblScrapMetal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRefEff
        '
        Me.lblRefEff.Location = New System.Drawing.Point(4, 268)
        Me.lblRefEff.Name = "lblRefEff"
        Me.lblRefEff.Size = New System.Drawing.Size(114, 16)
        Me.lblRefEff.TabIndex = 13
        Me.lblRefEff.Text = "Refining Efficiency"
        Me.lblRefEff.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRefiningLvl
        '
        Me.lblRefiningLvl.Location = New System.Drawing.Point(20, 244)
        Me.lblRefiningLvl.Name = "lblRefiningLvl"
        Me.lblRefiningLvl.Size = New System.Drawing.Size(98, 16)
        Me.lblRefiningLvl.TabIndex = 12
        Me.lblRefiningLvl.Text = "Refining Level"
        Me.lblRefiningLvl.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblStationEquip
        '
        Me.lblStationEquip.Location = New System.Drawing.Point(7, 220)
        Me.lblStationEquip.Name = "lblStationEquip"
        Me.lblStationEquip.Size = New System.Drawing.Size(111, 16)
        Me.lblStationEquip.TabIndex = 11
        Me.lblStationEquip.Text = "Station Equipment %"
        Me.lblStationEquip.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblStationStanding
        '
        Me.lblStationStanding.Location = New System.Drawing.Point(20, 196)
        Me.lblStationStanding.Name = "lblStationStanding"
        Me.lblStationStanding.Size = New System.Drawing.Size(98, 16)
        Me.lblStationStanding.TabIndex = 10
        Me.lblStationStanding.Text = "Station Standing"
        Me.lblStationStanding.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RefineButton_Ore
        '
        Me.RefineButton_Ore.BackColor = System.Drawing.Color.Transparent
        Me.RefineButton_Ore.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RefineButton_Ore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RefineButton_Ore.Image = My.Resources.Resources.refine
        Me.RefineButton_Ore.Location = New System.Drawing.Point(63, 399)
        Me.RefineButton_Ore.Name = "RefineButton_Ore"
        Me.RefineButton_Ore.Size = New System.Drawing.Size(105, 64)
        Me.RefineButton_Ore.TabIndex = 7
        Me.RefineButton_Ore.Text = "Reprocess"
        Me.RefineButton_Ore.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.RefineButton_Ore.UseVisualStyleBackColor = False
        '
        'Station_Equipment_C
        '
        Me.Station_Equipment_C.Location = New System.Drawing.Point(124, 220)
        Me.Station_Equipment_C.Name = "Station_Equipment_C"
        Me.Station_Equipment_C.Size = New System.Drawing.Size(57, 21)
        Me.Station_Equipment_C.TabIndex = 1
        Me.Station_Equipment_C.Text = "50"
        '
        'gboxResultOre
        '
        Me.gboxResultOre.BackColor = System.Drawing.Color.Transparent
        Me.gboxResultOre.Controls.Add(Me.PictureBox10)
        Me.gboxResultOre.Controls.Add(Me.PictureBox8)
        Me.gboxResultOre.Controls.Add(Me.PictureBox7)
        Me.gboxResultOre.Controls.Add(Me.PictureBox6)
        Me.gboxResultOre.Controls.Add(Me.PictureBox5)
        Me.gboxResultOre.Controls.Add(Me.PictureBox4)
        Me.gboxResultOre.Controls.Add(Me.PictureBox3)
        Me.gboxResultOre.Controls.Add(Me.PictureBox2)
        Me.gboxResultOre.Controls.Add(Me.PictureBox1)
        Me.gboxResultOre.Controls.Add(Me.MorphIskBaseBox_C)
        Me.gboxResultOre.Controls.Add(Me.MegaIskBaseBox_C)
        Me.gboxResultOre.Controls.Add(Me.ZydIskBaseBox_C)
        Me.gboxResultOre.Controls.Add(Me.NocxIskBaseBox_C)
        Me.gboxResultOre.Controls.Add(Me.IsoIskBaseBox_C)
        Me.gboxResultOre.Controls.Add(Me.MexaIskBaseBox_C)
        Me.gboxResultOre.Controls.Add(Me.PyerIskBaseBox_C)
        Me.gboxResultOre.Controls.Add(Me.TritIskBaseBox_C)
        Me.gboxResultOre.Controls.Add(Me.MorphIskFinalBox_C)
        Me.gboxResultOre.Controls.Add(Me.lblTotalIsk)
        Me.gboxResultOre.Controls.Add(Me.MegaIskFinalBox_C)
        Me.gboxResultOre.Controls.Add(Me.IskC)
        Me.gboxResultOre.Controls.Add(Me.ZydIskFinalBox_C)
        Me.gboxResultOre.Controls.Add(Me.NocxIskFinalBox_C)
        Me.gboxResultOre.Controls.Add(Me.IsoIskFinalBox_C)
        Me.gboxResultOre.Controls.Add(Me.MexaIskFinalBox_C)
        Me.gboxResultOre.Controls.Add(Me.PyerIskFinalBox_C)
        Me.gboxResultOre.Controls.Add(Me.lblTotalIskCrys)
        Me.gboxResultOre.Controls.Add(Me.TritIskFinalBox_C)
        Me.gboxResultOre.Controls.Add(Me.lblBaseIsk)
        Me.gboxResultOre.Controls.Add(Me.WMorphBox_C)
        Me.gboxResultOre.Controls.Add(Me.WMegaBox_C)
        Me.gboxResultOre.Controls.Add(Me.WZydBox_C)
        Me.gboxResultOre.Controls.Add(Me.WNocxBox_C)
        Me.gboxResultOre.Controls.Add(Me.WIsoBox_C)
        Me.gboxResultOre.Controls.Add(Me.WMexaBox_C)
        Me.gboxResultOre.Controls.Add(Me.WPyerBox_C)
        Me.gboxResultOre.Controls.Add(Me.WTritBox_C)
        Me.gboxResultOre.Controls.Add(Me.lblLoss)
        Me.gboxResultOre.Controls.Add(Me.Label34)
        Me.gboxResultOre.Controls.Add(Me.lblRefinedVolume)
        Me.gboxResultOre.Controls.Add(Me.Label15)
        Me.gboxResultOre.Controls.Add(Me.Label14)
        Me.gboxResultOre.Controls.Add(Me.Label13)
        Me.gboxResultOre.Controls.Add(Me.Label12)
        Me.gboxResultOre.Controls.Add(Me.Label11)
        Me.gboxResultOre.Controls.Add(Me.Label10)
        Me.gboxResultOre.Controls.Add(Me.Label9)
        Me.gboxResultOre.Controls.Add(Me.Ref_Volume_C)
        Me.gboxResultOre.Controls.Add(Me.RMorphBox_C)
        Me.gboxResultOre.Controls.Add(Me.RMegaBox_C)
        Me.gboxResultOre.Controls.Add(Me.RZydBox_C)
        Me.gboxResultOre.Controls.Add(Me.RNocxBox_C)
        Me.gboxResultOre.Controls.Add(Me.RIsoBox_C)
        Me.gboxResultOre.Controls.Add(Me.RMexaBox_C)
        Me.gboxResultOre.Controls.Add(Me.RPyerBox_C)
        Me.gboxResultOre.Controls.Add(Me.RTritBox_C)
        Me.gboxResultOre.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gboxResultOre.ForeColor = System.Drawing.Color.Black
        Me.gboxResultOre.Location = New System.Drawing.Point(417, 10)
        Me.gboxResultOre.Name = "gboxResultOre"
        Me.gboxResultOre.Size = New System.Drawing.Size(506, 518)
        Me.gboxResultOre.TabIndex = 14
        Me.gboxResultOre.TabStop = False
        Me.gboxResultOre.Text = "Results"
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = My.Resources.Resources.volume_mini1
        Me.PictureBox10.Location = New System.Drawing.Point(31, 411)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox10.TabIndex = 121
        Me.PictureBox10.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = My.Resources.Resources.morphite_mini
        Me.PictureBox8.Location = New System.Drawing.Point(33, 339)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox8.TabIndex = 120
        Me.PictureBox8.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = My.Resources.Resources.megacyte_mini
        Me.PictureBox7.Location = New System.Drawing.Point(33, 299)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox7.TabIndex = 119
        Me.PictureBox7.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = My.Resources.Resources.zydrine_mini
        Me.PictureBox6.Location = New System.Drawing.Point(33, 259)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox6.TabIndex = 118
        Me.PictureBox6.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = My.Resources.Resources.nocxium_mini
        Me.PictureBox5.Location = New System.Drawing.Point(33, 219)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox5.TabIndex = 117
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resources.isogen_mini
        Me.PictureBox4.Location = New System.Drawing.Point(33, 179)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox4.TabIndex = 116
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.mexallon_mini
        Me.PictureBox3.Location = New System.Drawing.Point(33, 139)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox3.TabIndex = 115
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.pyerite_mini
        Me.PictureBox2.Location = New System.Drawing.Point(33, 99)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox2.TabIndex = 114
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.tritanium_mini
        Me.PictureBox1.Location = New System.Drawing.Point(33, 59)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox1.TabIndex = 113
        Me.PictureBox1.TabStop = False
        '
        'MorphIskBaseBox_C
        '
        Me.MorphIskBaseBox_C.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MorphIskBaseBox_C.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MorphIskBaseBox_C.DecimalPlaces = 2
        Me.MorphIskBaseBox_C.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.MorphIskBaseBox_C.Location = New System.Drawing.Point(301, 349)
        Me.MorphIskBaseBox_C.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.MorphIskBaseBox_C.Name = "MorphIskBaseBox_C"
        Me.MorphIskBaseBox_C.Size = New System.Drawing.Size(78, 20)
        Me.MorphIskBaseBox_C.TabIndex = 67
        Me.MorphIskBaseBox_C.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MorphIskBaseBox_C.ThousandsSeparator = True
        Me.MorphIskBaseBox_C.Value = New Decimal(New Integer() {1482304, 0, 0, 131072})
        '
        'MegaIskBaseBox_C
        '
        Me.MegaIskBaseBox_C.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MegaIskBaseBox_C.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MegaIskBaseBox_C.DecimalPlaces = 2
        Me.MegaIskBaseBox_C.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.MegaIskBaseBox_C.Location = New System.Drawing.Point(301, 309)
        Me.MegaIskBaseBox_C.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.MegaIskBaseBox_C.Name = "MegaIskBaseBox_C"
        Me.MegaIskBaseBox_C.Size = New System.Drawing.Size(76, 20)
        Me.MegaIskBaseBox_C.TabIndex = 66
        Me.MegaIskBaseBox_C.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MegaIskBaseBox_C.ThousandsSeparator = True
        Me.MegaIskBaseBox_C.Value = New Decimal(New Integer() {459111, 0, 0, 131072})
        '
        'ZydIskBaseBox_C
        '
        Me.ZydIskBaseBox_C.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ZydIskBaseBox_C.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ZydIskBaseBox_C.DecimalPlaces = 2
        Me.ZydIskBaseBox_C.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ZydIskBaseBox_C.Location = New System.Drawing.Point(301, 269)
        Me.ZydIskBaseBox_C.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.ZydIskBaseBox_C.Name = "ZydIskBaseBox_C"
        Me.ZydIskBaseBox_C.Size = New System.Drawing.Size(78, 20)
        Me.ZydIskBaseBox_C.TabIndex = 65
        Me.ZydIskBaseBox_C.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ZydIskBaseBox_C.ThousandsSeparator = True
        Me.ZydIskBaseBox_C.Value = New Decimal(New Integer() {392008, 0, 0, 131072})
        '
        'NocxIskBaseBox_C
        '
        Me.NocxIskBaseBox_C.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.NocxIskBaseBox_C.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NocxIskBaseBox_C.DecimalPlaces = 2
        Me.NocxIskBaseBox_C.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NocxIskBaseBox_C.Location = New System.Drawing.Point(301, 229)
        Me.NocxIskBaseBox_C.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.NocxIskBaseBox_C.Name = "NocxIskBaseBox_C"
        Me.NocxIskBaseBox_C.Size = New System.Drawing.Size(76, 20)
        Me.NocxIskBaseBox_C.TabIndex = 64
        Me.NocxIskBaseBox_C.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NocxIskBaseBox_C.ThousandsSeparator = True
        Me.NocxIskBaseBox_C.Value = New Decimal(New Integer() {38331, 0, 0, 131072})
        '
        'IsoIskBaseBox_C
        '
        Me.IsoIskBaseBox_C.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.IsoIskBaseBox_C.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IsoIskBaseBox_C.DecimalPlaces = 2
        Me.IsoIskBaseBox_C.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.IsoIskBaseBox_C.Location = New System.Drawing.Point(301, 189)
        Me.IsoIskBaseBox_C.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.IsoIskBaseBox_C.Name = "IsoIskBaseBox_C"
        Me.IsoIskBaseBox_C.Size = New System.Drawing.Size(78, 20)
        Me.IsoIskBaseBox_C.TabIndex = 63
        Me.IsoIskBaseBox_C.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.IsoIskBaseBox_C.ThousandsSeparator = True
        Me.IsoIskBaseBox_C.Value = New Decimal(New Integer() {11431, 0, 0, 131072})
        '
        'MexaIskBaseBox_C
        '
        Me.MexaIskBaseBox_C.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MexaIskBaseBox_C.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MexaIskBaseBox_C.DecimalPlaces = 2
        Me.MexaIskBaseBox_C.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.MexaIskBaseBox_C.Location = New System.Drawing.Point(301, 149)
        Me.MexaIskBaseBox_C.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.MexaIskBaseBox_C.Name = "MexaIskBaseBox_C"
        Me.MexaIskBaseBox_C.Size = New System.Drawing.Size(76, 20)
        Me.MexaIskBaseBox_C.TabIndex = 62
        Me.MexaIskBaseBox_C.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MexaIskBaseBox_C.ThousandsSeparator = True
        Me.MexaIskBaseBox_C.Value = New Decimal(New Integer() {793, 0, 0, 131072})
        '
        'PyerIskBaseBox_C
        '
        Me.PyerIskBaseBox_C.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PyerIskBaseBox_C.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PyerIskBaseBox_C.DecimalPlaces = 2
        Me.PyerIskBaseBox_C.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.PyerIskBaseBox_C.Location = New System.Drawing.Point(301, 109)
        Me.PyerIskBaseBox_C.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.PyerIskBaseBox_C.Name = "PyerIskBaseBox_C"
        Me.PyerIskBaseBox_C.Size = New System.Drawing.Size(76, 20)
        Me.PyerIskBaseBox_C.TabIndex = 61
        Me.PyerIskBaseBox_C.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PyerIskBaseBox_C.ThousandsSeparator = True
        Me.PyerIskBaseBox_C.Value = New Decimal(New Integer() {381, 0, 0, 131072})
        '
        'TritIskBaseBox_C
        '
        Me.TritIskBaseBox_C.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TritIskBaseBox_C.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TritIskBaseBox_C.DecimalPlaces = 2
        Me.TritIskBaseBox_C.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.TritIskBaseBox_C.Location = New System.Drawing.Point(301, 69)
        Me.TritIskBaseBox_C.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.TritIskBaseBox_C.Name = "TritIskBaseBox_C"
        Me.TritIskBaseBox_C.Size = New System.Drawing.Size(76, 20)
        Me.TritIskBaseBox_C.TabIndex = 52
        Me.TritIskBaseBox_C.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TritIskBaseBox_C.ThousandsSeparator = True
        Me.TritIskBaseBox_C.Value = New Decimal(New Integer() {178, 0, 0, 131072})
        '
        'MorphIskFinalBox_C
        '
        Me.MorphIskFinalBox_C.Location = New System.Drawing.Point(385, 349)
        Me.MorphIskFinalBox_C.Name = "MorphIskFinalBox_C"
        Me.MorphIskFinalBox_C.Size = New System.Drawing.Size(105, 20)
        Me.MorphIskFinalBox_C.TabIndex = 46
        Me.MorphIskFinalBox_C.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTotalIsk
        '
        Me.lblTotalIsk.Location = New System.Drawing.Point(353, 407)
        Me.lblTotalIsk.Name = "lblTotalIsk"
        Me.lblTotalIsk.Size = New System.Drawing.Size(137, 13)
        Me.lblTotalIsk.TabIndex = 21
        Me.lblTotalIsk.Text = "Total Isk Addition"
        Me.lblTotalIsk.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MegaIskFinalBox_C
        '
        Me.MegaIskFinalBox_C.Location = New System.Drawing.Point(385, 309)
        Me.MegaIskFinalBox_C.Name = "MegaIskFinalBox_C"
        Me.MegaIskFinalBox_C.Size = New System.Drawing.Size(105, 20)
        Me.MegaIskFinalBox_C.TabIndex = 45
        Me.MegaIskFinalBox_C.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'IskC
        '
        Me.IskC.BackColor = System.Drawing.Color.White
        Me.IskC.Location = New System.Drawing.Point(353, 423)
        Me.IskC.Name = "IskC"
        Me.IskC.ReadOnly = True
        Me.IskC.Size = New System.Drawing.Size(137, 20)
        Me.IskC.TabIndex = 20
        Me.IskC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ZydIskFinalBox_C
        '
        Me.ZydIskFinalBox_C.Location = New System.Drawing.Point(385, 269)
        Me.ZydIskFinalBox_C.Name = "ZydIskFinalBox_C"
        Me.ZydIskFinalBox_C.Size = New System.Drawing.Size(105, 20)
        Me.ZydIskFinalBox_C.TabIndex = 44
        Me.ZydIskFinalBox_C.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NocxIskFinalBox_C
        '
        Me.NocxIskFinalBox_C.Location = New System.Drawing.Point(385, 229)
        Me.NocxIskFinalBox_C.Name = "NocxIskFinalBox_C"
        Me.NocxIskFinalBox_C.Size = New System.Drawing.Size(105, 20)
        Me.NocxIskFinalBox_C.TabIndex = 43
        Me.NocxIskFinalBox_C.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'IsoIskFinalBox_C
        '
        Me.IsoIskFinalBox_C.Location = New System.Drawing.Point(385, 189)
        Me.IsoIskFinalBox_C.Name = "IsoIskFinalBox_C"
        Me.IsoIskFinalBox_C.Size = New System.Drawing.Size(105, 20)
        Me.IsoIskFinalBox_C.TabIndex = 42
        Me.IsoIskFinalBox_C.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MexaIskFinalBox_C
        '
        Me.MexaIskFinalBox_C.Location = New System.Drawing.Point(385, 149)
        Me.MexaIskFinalBox_C.Name = "MexaIskFinalBox_C"
        Me.MexaIskFinalBox_C.Size = New System.Drawing.Size(105, 20)
        Me.MexaIskFinalBox_C.TabIndex = 41
        Me.MexaIskFinalBox_C.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PyerIskFinalBox_C
        '
        Me.PyerIskFinalBox_C.Location = New System.Drawing.Point(385, 109)
        Me.PyerIskFinalBox_C.Name = "PyerIskFinalBox_C"
        Me.PyerIskFinalBox_C.Size = New System.Drawing.Size(105, 20)
        Me.PyerIskFinalBox_C.TabIndex = 40
        Me.PyerIskFinalBox_C.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTotalIskCrys
        '
        Me.lblTotalIskCrys.Location = New System.Drawing.Point(385, 53)
        Me.lblTotalIskCrys.Name = "lblTotalIskCrys"
        Me.lblTotalIskCrys.Size = New System.Drawing.Size(105, 16)
        Me.lblTotalIskCrys.TabIndex = 33
        Me.lblTotalIskCrys.Text = "Total Isk"
        '
        'TritIskFinalBox_C
        '
        Me.TritIskFinalBox_C.Location = New System.Drawing.Point(385, 69)
        Me.TritIskFinalBox_C.Name = "TritIskFinalBox_C"
        Me.TritIskFinalBox_C.Size = New System.Drawing.Size(105, 20)
        Me.TritIskFinalBox_C.TabIndex = 32
        Me.TritIskFinalBox_C.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblBaseIsk
        '
        Me.lblBaseIsk.Location = New System.Drawing.Point(296, 53)
        Me.lblBaseIsk.Name = "lblBaseIsk"
        Me.lblBaseIsk.Size = New System.Drawing.Size(83, 16)
        Me.lblBaseIsk.TabIndex = 31
        Me.lblBaseIsk.Text = "Base Isk"
        '
        'WMorphBox_C
        '
        Me.WMorphBox_C.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.WMorphBox_C.Location = New System.Drawing.Point(192, 349)
        Me.WMorphBox_C.Name = "WMorphBox_C"
        Me.WMorphBox_C.ReadOnly = True
        Me.WMorphBox_C.Size = New System.Drawing.Size(80, 20)
        Me.WMorphBox_C.TabIndex = 28
        Me.WMorphBox_C.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WMegaBox_C
        '
        Me.WMegaBox_C.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.WMegaBox_C.Location = New System.Drawing.Point(192, 309)
        Me.WMegaBox_C.Name = "WMegaBox_C"
        Me.WMegaBox_C.ReadOnly = True
        Me.WMegaBox_C.Size = New System.Drawing.Size(80, 20)
        Me.WMegaBox_C.TabIndex = 27
        Me.WMegaBox_C.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WZydBox_C
        '
        Me.WZydBox_C.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.WZydBox_C.Location = New System.Drawing.Point(192, 269)
        Me.WZydBox_C.Name = "WZydBox_C"
        Me.WZydBox_C.ReadOnly = True
        Me.WZydBox_C.Size = New System.Drawing.Size(80, 20)
        Me.WZydBox_C.TabIndex = 26
        Me.WZydBox_C.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WNocxBox_C
        '
        Me.WNocxBox_C.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.WNocxBox_C.Location = New System.Drawing.Point(192, 229)
        Me.WNocxBox_C.Name = "WNocxBox_C"
        Me.WNocxBox_C.ReadOnly = True
        Me.WNocxBox_C.Size = New System.Drawing.Size(80, 20)
        Me.WNocxBox_C.TabIndex = 25
        Me.WNocxBox_C.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WIsoBox_C
        '
        Me.WIsoBox_C.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.WIsoBox_C.Location = New System.Drawing.Point(192, 189)
        Me.WIsoBox_C.Name = "WIsoBox_C"
        Me.WIsoBox_C.ReadOnly = True
        Me.WIsoBox_C.Size = New System.Drawing.Size(80, 20)
        Me.WIsoBox_C.TabIndex = 24
        Me.WIsoBox_C.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WMexaBox_C
        '
        Me.WMexaBox_C.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.WMexaBox_C.Location = New System.Drawing.Point(192, 149)
        Me.WMexaBox_C.Name = "WMexaBox_C"
        Me.WMexaBox_C.ReadOnly = True
        Me.WMexaBox_C.Size = New System.Drawing.Size(80, 20)
        Me.WMexaBox_C.TabIndex = 23
        Me.WMexaBox_C.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WPyerBox_C
        '
        Me.WPyerBox_C.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.WPyerBox_C.Location = New System.Drawing.Point(192, 109)
        Me.WPyerBox_C.Name = "WPyerBox_C"
        Me.WPyerBox_C.ReadOnly = True
        Me.WPyerBox_C.Size = New System.Drawing.Size(80, 20)
        Me.WPyerBox_C.TabIndex = 22
        Me.WPyerBox_C.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WTritBox_C
        '
        Me.WTritBox_C.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.WTritBox_C.Location = New System.Drawing.Point(192, 69)
        Me.WTritBox_C.Name = "WTritBox_C"
        Me.WTritBox_C.ReadOnly = True
        Me.WTritBox_C.Size = New System.Drawing.Size(80, 20)
        Me.WTritBox_C.TabIndex = 21
        Me.WTritBox_C.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblLoss
        '
        Me.lblLoss.Location = New System.Drawing.Point(192, 53)
        Me.lblLoss.Name = "lblLoss"
        Me.lblLoss.Size = New System.Drawing.Size(72, 16)
        Me.lblLoss.TabIndex = 20
        Me.lblLoss.Text = "Loss"
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(69, 53)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(66, 16)
        Me.Label34.TabIndex = 18
        Me.Label34.Text = "Tritanium"
        '
        'lblRefinedVolume
        '
        Me.lblRefinedVolume.Location = New System.Drawing.Point(69, 407)
        Me.lblRefinedVolume.Name = "lblRefinedVolume"
        Me.lblRefinedVolume.Size = New System.Drawing.Size(112, 16)
        Me.lblRefinedVolume.TabIndex = 17
        Me.lblRefinedVolume.Text = "Refined Volume"
        Me.lblRefinedVolume.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(69, 333)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(66, 16)
        Me.Label15.TabIndex = 16
        Me.Label15.Text = "Morphite"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(69, 293)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(66, 16)
        Me.Label14.TabIndex = 15
        Me.Label14.Text = "Megacyte"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(69, 253)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(66, 16)
        Me.Label13.TabIndex = 14
        Me.Label13.Text = "Zydrine"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(69, 213)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(66, 16)
        Me.Label12.TabIndex = 13
        Me.Label12.Text = "Nocxium"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(69, 173)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(66, 16)
        Me.Label11.TabIndex = 12
        Me.Label11.Text = "Isogen"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(69, 133)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(66, 16)
        Me.Label10.TabIndex = 11
        Me.Label10.Text = "Mexallon"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(69, 93)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(66, 16)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "Pyerite"
        '
        'Ref_Volume_C
        '
        Me.Ref_Volume_C.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ref_Volume_C.Location = New System.Drawing.Point(69, 423)
        Me.Ref_Volume_C.Name = "Ref_Volume_C"
        Me.Ref_Volume_C.ReadOnly = True
        Me.Ref_Volume_C.Size = New System.Drawing.Size(117, 20)
        Me.Ref_Volume_C.TabIndex = 8
        Me.Ref_Volume_C.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RMorphBox_C
        '
        Me.RMorphBox_C.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RMorphBox_C.Location = New System.Drawing.Point(69, 349)
        Me.RMorphBox_C.Name = "RMorphBox_C"
        Me.RMorphBox_C.Size = New System.Drawing.Size(117, 20)
        Me.RMorphBox_C.TabIndex = 7
        Me.RMorphBox_C.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RMegaBox_C
        '
        Me.RMegaBox_C.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RMegaBox_C.Location = New System.Drawing.Point(69, 309)
        Me.RMegaBox_C.Name = "RMegaBox_C"
        Me.RMegaBox_C.Size = New System.Drawing.Size(117, 20)
        Me.RMegaBox_C.TabIndex = 6
        Me.RMegaBox_C.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RZydBox_C
        '
        Me.RZydBox_C.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RZydBox_C.Location = New System.Drawing.Point(69, 269)
        Me.RZydBox_C.Name = "RZydBox_C"
        Me.RZydBox_C.Size = New System.Drawing.Size(117, 20)
        Me.RZydBox_C.TabIndex = 5
        Me.RZydBox_C.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RNocxBox_C
        '
        Me.RNocxBox_C.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RNocxBox_C.Location = New System.Drawing.Point(69, 229)
        Me.RNocxBox_C.Name = "RNocxBox_C"
        Me.RNocxBox_C.Size = New System.Drawing.Size(117, 20)
        Me.RNocxBox_C.TabIndex = 4
        Me.RNocxBox_C.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RIsoBox_C
        '
        Me.RIsoBox_C.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RIsoBox_C.Location = New System.Drawing.Point(69, 189)
        Me.RIsoBox_C.Name = "RIsoBox_C"
        Me.RIsoBox_C.Size = New System.Drawing.Size(117, 20)
        Me.RIsoBox_C.TabIndex = 3
        Me.RIsoBox_C.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RMexaBox_C
        '
        Me.RMexaBox_C.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RMexaBox_C.Location = New System.Drawing.Point(69, 149)
        Me.RMexaBox_C.Name = "RMexaBox_C"
        Me.RMexaBox_C.Size = New System.Drawing.Size(117, 20)
        Me.RMexaBox_C.TabIndex = 2
        Me.RMexaBox_C.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RPyerBox_C
        '
        Me.RPyerBox_C.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RPyerBox_C.Location = New System.Drawing.Point(69, 109)
        Me.RPyerBox_C.Name = "RPyerBox_C"
        Me.RPyerBox_C.Size = New System.Drawing.Size(117, 20)
        Me.RPyerBox_C.TabIndex = 1
        Me.RPyerBox_C.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RTritBox_C
        '
        Me.RTritBox_C.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RTritBox_C.Location = New System.Drawing.Point(69, 69)
        Me.RTritBox_C.Name = "RTritBox_C"
        Me.RTritBox_C.Size = New System.Drawing.Size(117, 20)
        Me.RTritBox_C.TabIndex = 0
        Me.RTritBox_C.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MenuStrip
        '
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FilesToolStripMenuItem, Me.OptionsToolStripMenuItem})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(937, 24)
        Me.MenuStrip.TabIndex = 3
        Me.MenuStrip.Text = "MMMenuStrip"
        Me.MenuStrip.Visible = False
        '
        'FilesToolStripMenuItem
        '
        Me.FilesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LanguagesToolStripMenuItem, Me.MineralPriceToolStripMenuItem, Me.SaveConfigurationToolStripMenuItem, Me.ToolStripSeparator1, Me.QuitToolStripMenuItem})
        Me.FilesToolStripMenuItem.Image = My.Resources.Resources.Alloys
        Me.FilesToolStripMenuItem.MergeAction = System.Windows.Forms.MergeAction.Replace
        Me.FilesToolStripMenuItem.MergeIndex = 0
        Me.FilesToolStripMenuItem.Name = "FilesToolStripMenuItem"
        Me.FilesToolStripMenuItem.Size = New System.Drawing.Size(51, 20)
        Me.FilesToolStripMenuItem.Text = "File"
        '
        'LanguagesToolStripMenuItem
        '
        Me.LanguagesToolStripMenuItem.Enabled = False
        Me.LanguagesToolStripMenuItem.Image = My.Resources.Resources.opendoc
        Me.LanguagesToolStripMenuItem.Name = "LanguagesToolStripMenuItem"
        Me.LanguagesToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.LanguagesToolStripMenuItem.Text = "Language"
        Me.LanguagesToolStripMenuItem.Visible = False
        '
        'MineralPriceToolStripMenuItem
        '
        Me.MineralPriceToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BattleclinicToolStripMenuItem, Me.EveCentralToolStripMenuItem, Me.MatariMineralIndexToolStripMenuItem, Me.PhoenixIndustriesToolStripMenuItem})
        Me.MineralPriceToolStripMenuItem.Image = My.Resources.Resources.isk_mini
        Me.MineralPriceToolStripMenuItem.Name = "MineralPriceToolStripMenuItem"
        Me.MineralPriceToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.MineralPriceToolStripMenuItem.Text = "Update Mineral Price"
        '
        'BattleclinicToolStripMenuItem
        '
        Me.BattleclinicToolStripMenuItem.Image = My.Resources.Resources.getnet
        Me.BattleclinicToolStripMenuItem.Name = "BattleclinicToolStripMenuItem"
        Me.BattleclinicToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.BattleclinicToolStripMenuItem.Text = "Battleclinic"
        Me.BattleclinicToolStripMenuItem.Visible = False
        '
        'EveCentralToolStripMenuItem
        '
        Me.EveCentralToolStripMenuItem.Image = My.Resources.Resources.getnet
        Me.EveCentralToolStripMenuItem.Name = "EveCentralToolStripMenuItem"
        Me.EveCentralToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.EveCentralToolStripMenuItem.Text = "Eve-Central"
        '
        'MatariMineralIndexToolStripMenuItem
        '
        Me.MatariMineralIndexToolStripMenuItem.Image = My.Resources.Resources.getnet
        Me.MatariMineralIndexToolStripMenuItem.Name = "MatariMineralIndexToolStripMenuItem"
        Me.MatariMineralIndexToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.MatariMineralIndexToolStripMenuItem.Text = "Matari Mineral Index"
        Me.MatariMineralIndexToolStripMenuItem.Visible = False
        '
        'PhoenixIndustriesToolStripMenuItem
        '
        Me.PhoenixIndustriesToolStripMenuItem.Image = My.Resources.Resources.getnet
        Me.PhoenixIndustriesToolStripMenuItem.Name = "PhoenixIndustriesToolStripMenuItem"
        Me.PhoenixIndustriesToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.PhoenixIndustriesToolStripMenuItem.Text = "Phoenix Industries"
        '
        'SaveConfigurationToolStripMenuItem
        '
        Me.SaveConfigurationToolStripMenuItem.Image = My.Resources.Resources.saveall
        Me.SaveConfigurationToolStripMenuItem.Name = "SaveConfigurationToolStripMenuItem"
        Me.SaveConfigurationToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.SaveConfigurationToolStripMenuItem.Text = "Save All"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(180, 6)
        '
        'QuitToolStripMenuItem
        '
        Me.QuitToolStripMenuItem.Image = My.Resources.Resources.delete
        Me.QuitToolStripMenuItem.Name = "QuitToolStripMenuItem"
        Me.QuitToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.QuitToolStripMenuItem.Text = "Close"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.CalcToolStripMenuItem, Me.NotepadToolStripMenuItem})
        Me.OptionsToolStripMenuItem.MergeAction = System.Windows.Forms.MergeAction.MatchOnly
        Me.OptionsToolStripMenuItem.MergeIndex = 1
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.OptionsToolStripMenuItem.Text = "Tools"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MMShowTT, Me.MMHideTT})
        Me.ToolStripMenuItem1.Image = My.Resources.Resources.balloon
        Me.ToolStripMenuItem1.MergeIndex = 11
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem1.Text = "Tooltips"
        '
        'MMShowTT
        '
        Me.MMShowTT.Checked = True
        Me.MMShowTT.CheckOnClick = True
        Me.MMShowTT.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MMShowTT.Name = "MMShowTT"
        Me.MMShowTT.Size = New System.Drawing.Size(111, 22)
        Me.MMShowTT.Text = "Show"
        '
        'MMHideTT
        '
        Me.MMHideTT.CheckOnClick = True
        Me.MMHideTT.Name = "MMHideTT"
        Me.MMHideTT.Size = New System.Drawing.Size(111, 22)
        Me.MMHideTT.Text = "Hide"
        '
        'CalcToolStripMenuItem
        '
        Me.CalcToolStripMenuItem.Image = My.Resources.Resources.calculator
        Me.CalcToolStripMenuItem.MergeIndex = 12
        Me.CalcToolStripMenuItem.Name = "CalcToolStripMenuItem"
        Me.CalcToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.CalcToolStripMenuItem.Text = "Calc"
        '
        'NotepadToolStripMenuItem
        '
        Me.NotepadToolStripMenuItem.Image = My.Resources.Resources.notepad
        Me.NotepadToolStripMenuItem.MergeIndex = 13
        Me.NotepadToolStripMenuItem.Name = "NotepadToolStripMenuItem"
        Me.NotepadToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.NotepadToolStripMenuItem.Text = "Notepad"
        '
        'TTAlloys
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(937, 556)
        Me.Controls.Add(Me.MenuStrip)
        Me.Controls.Add(Me.PanelSMineral)
        Me.Name = "TTAlloys"
        Me.Text = "Alloys and Compounds Reprocess Version 0.0.1.1 - Beta"
        Me.PanelSMineral.ResumeLayout(False)
        Me.gboxCrystals.ResumeLayout(False)
        Me.gboxStandingSkillCrys.ResumeLayout(False)
        Me.gboxStandingSkillCrys.PerformLayout()
        CType(Me.Station_Standing_C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SMFeeTaxBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gboxResultOre.ResumeLayout(False)
        Me.gboxResultOre.PerformLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MorphIskBaseBox_C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MegaIskBaseBox_C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZydIskBaseBox_C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NocxIskBaseBox_C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IsoIskBaseBox_C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MexaIskBaseBox_C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PyerIskBaseBox_C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TritIskBaseBox_C, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PanelSMineral As System.Windows.Forms.Panel
    Friend WithEvents gboxCrystals As System.Windows.Forms.GroupBox
    Public WithEvents CrystalList As System.Windows.Forms.ListBox
    Friend WithEvents gboxStandingSkillCrys As System.Windows.Forms.GroupBox
    Friend WithEvents Station_Standing_C As System.Windows.Forms.NumericUpDown
    Friend WithEvents SMFeeTaxBox As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblFeeTax As System.Windows.Forms.Label
    Friend WithEvents SMAmount As System.Windows.Forms.TextBox
    Friend WithEvents lblUnitToReprocess As System.Windows.Forms.Label
    Friend WithEvents RefiningLvlBox_C As System.Windows.Forms.ComboBox
    Friend WithEvents RefiningEfficiencyBox_C As System.Windows.Forms.ComboBox
    Friend WithEvents ScrapSkillBox As System.Windows.Forms.ComboBox
    Friend WithEvents ResetValue As System.Windows.Forms.Button
    Friend WithEvents lblScrapMetal As System.Windows.Forms.Label
    Friend WithEvents lblRefEff As System.Windows.Forms.Label
    Friend WithEvents lblRefiningLvl As System.Windows.Forms.Label
    Friend WithEvents lblStationEquip As System.Windows.Forms.Label
    Friend WithEvents lblStationStanding As System.Windows.Forms.Label
    Public WithEvents RefineButton_Ore As System.Windows.Forms.Button
    Public WithEvents Station_Equipment_C As System.Windows.Forms.ComboBox
    Friend WithEvents gboxResultOre As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents MorphIskBaseBox_C As System.Windows.Forms.NumericUpDown
    Friend WithEvents MegaIskBaseBox_C As System.Windows.Forms.NumericUpDown
    Friend WithEvents ZydIskBaseBox_C As System.Windows.Forms.NumericUpDown
    Friend WithEvents NocxIskBaseBox_C As System.Windows.Forms.NumericUpDown
    Friend WithEvents IsoIskBaseBox_C As System.Windows.Forms.NumericUpDown
    Friend WithEvents MexaIskBaseBox_C As System.Windows.Forms.NumericUpDown
    Friend WithEvents PyerIskBaseBox_C As System.Windows.Forms.NumericUpDown
    Friend WithEvents TritIskBaseBox_C As System.Windows.Forms.NumericUpDown
    Friend WithEvents MorphIskFinalBox_C As System.Windows.Forms.TextBox
    Friend WithEvents lblTotalIsk As System.Windows.Forms.Label
    Friend WithEvents MegaIskFinalBox_C As System.Windows.Forms.TextBox
    Friend WithEvents IskC As System.Windows.Forms.TextBox
    Friend WithEvents ZydIskFinalBox_C As System.Windows.Forms.TextBox
    Friend WithEvents NocxIskFinalBox_C As System.Windows.Forms.TextBox
    Friend WithEvents IsoIskFinalBox_C As System.Windows.Forms.TextBox
    Friend WithEvents MexaIskFinalBox_C As System.Windows.Forms.TextBox
    Friend WithEvents PyerIskFinalBox_C As System.Windows.Forms.TextBox
    Friend WithEvents lblTotalIskCrys As System.Windows.Forms.Label
    Friend WithEvents TritIskFinalBox_C As System.Windows.Forms.TextBox
    Friend WithEvents lblBaseIsk As System.Windows.Forms.Label
    Friend WithEvents WMorphBox_C As System.Windows.Forms.TextBox
    Friend WithEvents WMegaBox_C As System.Windows.Forms.TextBox
    Friend WithEvents WZydBox_C As System.Windows.Forms.TextBox
    Friend WithEvents WNocxBox_C As System.Windows.Forms.TextBox
    Friend WithEvents WIsoBox_C As System.Windows.Forms.TextBox
    Friend WithEvents WMexaBox_C As System.Windows.Forms.TextBox
    Friend WithEvents WPyerBox_C As System.Windows.Forms.TextBox
    Friend WithEvents WTritBox_C As System.Windows.Forms.TextBox
    Friend WithEvents lblLoss As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents lblRefinedVolume As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Ref_Volume_C As System.Windows.Forms.TextBox
    Public WithEvents RMorphBox_C As System.Windows.Forms.TextBox
    Public WithEvents RMegaBox_C As System.Windows.Forms.TextBox
    Public WithEvents RZydBox_C As System.Windows.Forms.TextBox
    Public WithEvents RNocxBox_C As System.Windows.Forms.TextBox
    Public WithEvents RIsoBox_C As System.Windows.Forms.TextBox
    Public WithEvents RMexaBox_C As System.Windows.Forms.TextBox
    Public WithEvents RPyerBox_C As System.Windows.Forms.TextBox
    Public WithEvents RTritBox_C As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents FilesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LanguagesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MineralPriceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BattleclinicToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EveCentralToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MatariMineralIndexToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PhoenixIndustriesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveConfigurationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents QuitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MMShowTT As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MMHideTT As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CalcToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NotepadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
