<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TTMineralsO
   Inherits System.Windows.Forms.Form

   'Form overrides dispose to clean up the component list.
   <System.Diagnostics.DebuggerNonUserCode()> _
   Protected Overrides Sub Dispose(ByVal disposing As Boolean)
      Try
         If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
         End If
      Finally
         MyBase.Dispose(disposing)
      End Try
   End Sub

   'Required by the Windows Form Designer
   Private components As System.ComponentModel.IContainer

   'NOTE: The following procedure is required by the Windows Form Designer
   'It can be modified using the Windows Form Designer.  
   'Do not modify it using the code editor.
   <System.Diagnostics.DebuggerStepThrough()> _
   Private Sub InitializeComponent()
      Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TTMineralsO))
      Me.PictureBox8 = New System.Windows.Forms.PictureBox()
      Me.PictureBox7 = New System.Windows.Forms.PictureBox()
      Me.PictureBox6 = New System.Windows.Forms.PictureBox()
      Me.PictureBox5 = New System.Windows.Forms.PictureBox()
      Me.PictureBox4 = New System.Windows.Forms.PictureBox()
      Me.PictureBox3 = New System.Windows.Forms.PictureBox()
      Me.PictureBox2 = New System.Windows.Forms.PictureBox()
      Me.PictureBox1 = New System.Windows.Forms.PictureBox()
      Me.Label73 = New System.Windows.Forms.Label()
      Me.Label72 = New System.Windows.Forms.Label()
      Me.Label71 = New System.Windows.Forms.Label()
      Me.Label70 = New System.Windows.Forms.Label()
      Me.Label69 = New System.Windows.Forms.Label()
      Me.Mexallon = New System.Windows.Forms.Label()
      Me.Label67 = New System.Windows.Forms.Label()
      Me.Label63 = New System.Windows.Forms.Label()
      Me.MRMorphBox = New System.Windows.Forms.TextBox()
      Me.MRMegaBox = New System.Windows.Forms.TextBox()
      Me.MRZydBox = New System.Windows.Forms.TextBox()
      Me.MRNocxBox = New System.Windows.Forms.TextBox()
      Me.MRIsoBox = New System.Windows.Forms.TextBox()
      Me.MRMexaBox = New System.Windows.Forms.TextBox()
      Me.MRPyerBox = New System.Windows.Forms.TextBox()
      Me.MRTritBox = New System.Windows.Forms.TextBox()
      Me.GroupBox1 = New System.Windows.Forms.GroupBox()
      Me.MProcessButton = New System.Windows.Forms.Button()
      Me.MBeanBox = New System.Windows.Forms.TextBox()
      Me.lblBeanBox = New System.Windows.Forms.Label()
      Me.MStationStandingBox = New System.Windows.Forms.NumericUpDown()
      Me.MMFeeTaxBox = New System.Windows.Forms.NumericUpDown()
      Me.lblFeeTax = New System.Windows.Forms.Label()
      Me.lblStatStanding = New System.Windows.Forms.Label()
      Me.lblRefEff = New System.Windows.Forms.Label()
      Me.MStationEquipBox = New System.Windows.Forms.ComboBox()
      Me.MRefEffBox = New System.Windows.Forms.ComboBox()
      Me.MRefLvlBox = New System.Windows.Forms.ComboBox()
      Me.lblStatEquip = New System.Windows.Forms.Label()
      Me.lblRefLvl = New System.Windows.Forms.Label()
      Me.GroupBox2 = New System.Windows.Forms.GroupBox()
      Me.CheckBox19 = New System.Windows.Forms.CheckBox()
      Me.CheckBox16 = New System.Windows.Forms.CheckBox()
      Me.CheckBox18 = New System.Windows.Forms.CheckBox()
      Me.CheckBox12 = New System.Windows.Forms.CheckBox()
      Me.CheckBox17 = New System.Windows.Forms.CheckBox()
      Me.CheckBox15 = New System.Windows.Forms.CheckBox()
      Me.CheckBox5 = New System.Windows.Forms.CheckBox()
      Me.CheckBox14 = New System.Windows.Forms.CheckBox()
      Me.CheckBox11 = New System.Windows.Forms.CheckBox()
      Me.CheckBox13 = New System.Windows.Forms.CheckBox()
      Me.CheckBox1 = New System.Windows.Forms.CheckBox()
      Me.CheckBox10 = New System.Windows.Forms.CheckBox()
      Me.CheckBox4 = New System.Windows.Forms.CheckBox()
      Me.CheckBox9 = New System.Windows.Forms.CheckBox()
      Me.CheckBox8 = New System.Windows.Forms.CheckBox()
      Me.CheckBox3 = New System.Windows.Forms.CheckBox()
      Me.CheckBox7 = New System.Windows.Forms.CheckBox()
      Me.CheckBox6 = New System.Windows.Forms.CheckBox()
      Me.CheckBox2 = New System.Windows.Forms.CheckBox()
      Me.lblMineralSkill = New System.Windows.Forms.Label()
      Me.MMercoSkillBox = New System.Windows.Forms.ComboBox()
      Me.MArkoSkillBox = New System.Windows.Forms.ComboBox()
      Me.MBistotSkillBox = New System.Windows.Forms.ComboBox()
      Me.MCrokSkillBox = New System.Windows.Forms.ComboBox()
      Me.MSpodSkillBox = New System.Windows.Forms.ComboBox()
      Me.MOchreSkillBox = New System.Windows.Forms.ComboBox()
      Me.MGneissSkillBox = New System.Windows.Forms.ComboBox()
      Me.MHedbeSkillBox = New System.Windows.Forms.ComboBox()
      Me.MHemoSkillBox = New System.Windows.Forms.ComboBox()
      Me.MJaspetSkillBox = New System.Windows.Forms.ComboBox()
      Me.MOmberSkillBox = New System.Windows.Forms.ComboBox()
      Me.MKernSkillBox = New System.Windows.Forms.ComboBox()
      Me.MPlagioSkillBox = New System.Windows.Forms.ComboBox()
      Me.MPyroSkillBox = New System.Windows.Forms.ComboBox()
      Me.MScorSkillBox = New System.Windows.Forms.ComboBox()
      Me.MVeldSkillBox = New System.Windows.Forms.ComboBox()
      Me.MMerco10Box = New System.Windows.Forms.TextBox()
      Me.MArko10Box = New System.Windows.Forms.TextBox()
      Me.MBistot10Box = New System.Windows.Forms.TextBox()
      Me.MCrok10Box = New System.Windows.Forms.TextBox()
      Me.MSpod10Box = New System.Windows.Forms.TextBox()
      Me.MOchre10Box = New System.Windows.Forms.TextBox()
      Me.MGneiss10Box = New System.Windows.Forms.TextBox()
      Me.MHedbe10Box = New System.Windows.Forms.TextBox()
      Me.MHemo10Box = New System.Windows.Forms.TextBox()
      Me.MJaspet10Box = New System.Windows.Forms.TextBox()
      Me.MOmber10Box = New System.Windows.Forms.TextBox()
      Me.MKern10Box = New System.Windows.Forms.TextBox()
      Me.MPlagio10Box = New System.Windows.Forms.TextBox()
      Me.MPyro10Box = New System.Windows.Forms.TextBox()
      Me.MScor10Box = New System.Windows.Forms.TextBox()
      Me.MVeld10Box = New System.Windows.Forms.TextBox()
      Me.MMerco5Box = New System.Windows.Forms.TextBox()
      Me.MArko5Box = New System.Windows.Forms.TextBox()
      Me.MBistot5Box = New System.Windows.Forms.TextBox()
      Me.MCrok5Box = New System.Windows.Forms.TextBox()
      Me.MSpod5Box = New System.Windows.Forms.TextBox()
      Me.MOchre5Box = New System.Windows.Forms.TextBox()
      Me.MGneiss5Box = New System.Windows.Forms.TextBox()
      Me.MHedbe5Box = New System.Windows.Forms.TextBox()
      Me.MHemo5Box = New System.Windows.Forms.TextBox()
      Me.MJaspet5Box = New System.Windows.Forms.TextBox()
      Me.MOmber5Box = New System.Windows.Forms.TextBox()
      Me.MKern5Box = New System.Windows.Forms.TextBox()
      Me.MPlagio5Box = New System.Windows.Forms.TextBox()
      Me.MVeld0Box = New System.Windows.Forms.TextBox()
      Me.MPyro5Box = New System.Windows.Forms.TextBox()
      Me.MScor5Box = New System.Windows.Forms.TextBox()
      Me.MVeld5Box = New System.Windows.Forms.TextBox()
      Me.MMerco0Box = New System.Windows.Forms.TextBox()
      Me.MArko0Box = New System.Windows.Forms.TextBox()
      Me.MBistot0Box = New System.Windows.Forms.TextBox()
      Me.MCrok0Box = New System.Windows.Forms.TextBox()
      Me.MSpod0Box = New System.Windows.Forms.TextBox()
      Me.MOchre0Box = New System.Windows.Forms.TextBox()
      Me.MGneiss0Box = New System.Windows.Forms.TextBox()
      Me.MHedbe0Box = New System.Windows.Forms.TextBox()
      Me.MHemo0Box = New System.Windows.Forms.TextBox()
      Me.MJaspet0Box = New System.Windows.Forms.TextBox()
      Me.MOmber0Box = New System.Windows.Forms.TextBox()
      Me.MKern0Box = New System.Windows.Forms.TextBox()
      Me.MPlagio0Box = New System.Windows.Forms.TextBox()
      Me.MPyro0Box = New System.Windows.Forms.TextBox()
      Me.MScor0Box = New System.Windows.Forms.TextBox()
      Me.Panel1 = New System.Windows.Forms.Panel()
      CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
      Me.GroupBox1.SuspendLayout()
      CType(Me.MStationStandingBox, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.MMFeeTaxBox, System.ComponentModel.ISupportInitialize).BeginInit()
      Me.GroupBox2.SuspendLayout()
      Me.Panel1.SuspendLayout()
      Me.SuspendLayout()
      '
      'PictureBox8
      '
      Me.PictureBox8.Image = Global.EveMinerTool.My.Resources.Resources.morphite_mini
      Me.PictureBox8.Location = New System.Drawing.Point(25, 347)
      Me.PictureBox8.Name = "PictureBox8"
      Me.PictureBox8.Size = New System.Drawing.Size(30, 30)
      Me.PictureBox8.TabIndex = 136
      Me.PictureBox8.TabStop = False
      '
      'PictureBox7
      '
      Me.PictureBox7.Image = Global.EveMinerTool.My.Resources.Resources.megacyte_mini
      Me.PictureBox7.Location = New System.Drawing.Point(25, 310)
      Me.PictureBox7.Name = "PictureBox7"
      Me.PictureBox7.Size = New System.Drawing.Size(30, 30)
      Me.PictureBox7.TabIndex = 135
      Me.PictureBox7.TabStop = False
      '
      'PictureBox6
      '
      Me.PictureBox6.Image = Global.EveMinerTool.My.Resources.Resources.zydrine_mini
      Me.PictureBox6.Location = New System.Drawing.Point(25, 271)
      Me.PictureBox6.Name = "PictureBox6"
      Me.PictureBox6.Size = New System.Drawing.Size(30, 30)
      Me.PictureBox6.TabIndex = 134
      Me.PictureBox6.TabStop = False
      '
      'PictureBox5
      '
      Me.PictureBox5.Image = Global.EveMinerTool.My.Resources.Resources.nocxium_mini
      Me.PictureBox5.Location = New System.Drawing.Point(25, 232)
      Me.PictureBox5.Name = "PictureBox5"
      Me.PictureBox5.Size = New System.Drawing.Size(30, 30)
      Me.PictureBox5.TabIndex = 133
      Me.PictureBox5.TabStop = False
      '
      'PictureBox4
      '
      Me.PictureBox4.Image = Global.EveMinerTool.My.Resources.Resources.isogen_mini
      Me.PictureBox4.Location = New System.Drawing.Point(25, 193)
      Me.PictureBox4.Name = "PictureBox4"
      Me.PictureBox4.Size = New System.Drawing.Size(30, 30)
      Me.PictureBox4.TabIndex = 132
      Me.PictureBox4.TabStop = False
      '
      'PictureBox3
      '
      Me.PictureBox3.Image = Global.EveMinerTool.My.Resources.Resources.mexallon_mini
      Me.PictureBox3.Location = New System.Drawing.Point(25, 154)
      Me.PictureBox3.Name = "PictureBox3"
      Me.PictureBox3.Size = New System.Drawing.Size(30, 30)
      Me.PictureBox3.TabIndex = 131
      Me.PictureBox3.TabStop = False
      '
      'PictureBox2
      '
      Me.PictureBox2.Image = Global.EveMinerTool.My.Resources.Resources.pyerite_mini
      Me.PictureBox2.Location = New System.Drawing.Point(25, 115)
      Me.PictureBox2.Name = "PictureBox2"
      Me.PictureBox2.Size = New System.Drawing.Size(30, 30)
      Me.PictureBox2.TabIndex = 130
      Me.PictureBox2.TabStop = False
      '
      'PictureBox1
      '
      Me.PictureBox1.Image = Global.EveMinerTool.My.Resources.Resources.tritanium_mini
      Me.PictureBox1.Location = New System.Drawing.Point(25, 76)
      Me.PictureBox1.Name = "PictureBox1"
      Me.PictureBox1.Size = New System.Drawing.Size(30, 30)
      Me.PictureBox1.TabIndex = 129
      Me.PictureBox1.TabStop = False
      '
      'Label73
      '
      Me.Label73.AutoSize = True
      Me.Label73.Location = New System.Drawing.Point(61, 340)
      Me.Label73.Name = "Label73"
      Me.Label73.Size = New System.Drawing.Size(48, 13)
      Me.Label73.TabIndex = 120
      Me.Label73.Text = "Morphite"
      '
      'Label72
      '
      Me.Label72.AutoSize = True
      Me.Label72.Location = New System.Drawing.Point(61, 301)
      Me.Label72.Name = "Label72"
      Me.Label72.Size = New System.Drawing.Size(54, 13)
      Me.Label72.TabIndex = 119
      Me.Label72.Text = "Megacyte"
      '
      'Label71
      '
      Me.Label71.AutoSize = True
      Me.Label71.Location = New System.Drawing.Point(61, 262)
      Me.Label71.Name = "Label71"
      Me.Label71.Size = New System.Drawing.Size(42, 13)
      Me.Label71.TabIndex = 118
      Me.Label71.Text = "Zydrine"
      '
      'Label70
      '
      Me.Label70.AutoSize = True
      Me.Label70.Location = New System.Drawing.Point(61, 223)
      Me.Label70.Name = "Label70"
      Me.Label70.Size = New System.Drawing.Size(48, 13)
      Me.Label70.TabIndex = 117
      Me.Label70.Text = "Nocxium"
      '
      'Label69
      '
      Me.Label69.AutoSize = True
      Me.Label69.Location = New System.Drawing.Point(61, 184)
      Me.Label69.Name = "Label69"
      Me.Label69.Size = New System.Drawing.Size(39, 13)
      Me.Label69.TabIndex = 116
      Me.Label69.Text = "Isogen"
      '
      'Mexallon
      '
      Me.Mexallon.AutoSize = True
      Me.Mexallon.Location = New System.Drawing.Point(61, 145)
      Me.Mexallon.Name = "Mexallon"
      Me.Mexallon.Size = New System.Drawing.Size(49, 13)
      Me.Mexallon.TabIndex = 115
      Me.Mexallon.Text = "Mexallon"
      '
      'Label67
      '
      Me.Label67.AutoSize = True
      Me.Label67.Location = New System.Drawing.Point(61, 106)
      Me.Label67.Name = "Label67"
      Me.Label67.Size = New System.Drawing.Size(39, 13)
      Me.Label67.TabIndex = 114
      Me.Label67.Text = "Pyerite"
      '
      'Label63
      '
      Me.Label63.AutoSize = True
      Me.Label63.Location = New System.Drawing.Point(61, 67)
      Me.Label63.Name = "Label63"
      Me.Label63.Size = New System.Drawing.Size(50, 13)
      Me.Label63.TabIndex = 113
      Me.Label63.Text = "Tritanium"
      '
      'MRMorphBox
      '
      Me.MRMorphBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.MRMorphBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.MRMorphBox.Location = New System.Drawing.Point(61, 356)
      Me.MRMorphBox.Name = "MRMorphBox"
      Me.MRMorphBox.Size = New System.Drawing.Size(112, 20)
      Me.MRMorphBox.TabIndex = 128
      Me.MRMorphBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
      '
      'MRMegaBox
      '
      Me.MRMegaBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.MRMegaBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.MRMegaBox.Location = New System.Drawing.Point(61, 317)
      Me.MRMegaBox.Name = "MRMegaBox"
      Me.MRMegaBox.Size = New System.Drawing.Size(112, 20)
      Me.MRMegaBox.TabIndex = 127
      Me.MRMegaBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
      '
      'MRZydBox
      '
      Me.MRZydBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.MRZydBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.MRZydBox.Location = New System.Drawing.Point(61, 278)
      Me.MRZydBox.Name = "MRZydBox"
      Me.MRZydBox.Size = New System.Drawing.Size(112, 20)
      Me.MRZydBox.TabIndex = 126
      Me.MRZydBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
      '
      'MRNocxBox
      '
      Me.MRNocxBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.MRNocxBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.MRNocxBox.Location = New System.Drawing.Point(61, 239)
      Me.MRNocxBox.Name = "MRNocxBox"
      Me.MRNocxBox.Size = New System.Drawing.Size(112, 20)
      Me.MRNocxBox.TabIndex = 125
      Me.MRNocxBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
      '
      'MRIsoBox
      '
      Me.MRIsoBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.MRIsoBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.MRIsoBox.Location = New System.Drawing.Point(61, 200)
      Me.MRIsoBox.Name = "MRIsoBox"
      Me.MRIsoBox.Size = New System.Drawing.Size(112, 20)
      Me.MRIsoBox.TabIndex = 124
      Me.MRIsoBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
      '
      'MRMexaBox
      '
      Me.MRMexaBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.MRMexaBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.MRMexaBox.Location = New System.Drawing.Point(61, 161)
      Me.MRMexaBox.Name = "MRMexaBox"
      Me.MRMexaBox.Size = New System.Drawing.Size(112, 20)
      Me.MRMexaBox.TabIndex = 123
      Me.MRMexaBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
      '
      'MRPyerBox
      '
      Me.MRPyerBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.MRPyerBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.MRPyerBox.Location = New System.Drawing.Point(61, 122)
      Me.MRPyerBox.Name = "MRPyerBox"
      Me.MRPyerBox.Size = New System.Drawing.Size(112, 20)
      Me.MRPyerBox.TabIndex = 122
      Me.MRPyerBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
      '
      'MRTritBox
      '
      Me.MRTritBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.MRTritBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.MRTritBox.Location = New System.Drawing.Point(61, 83)
      Me.MRTritBox.Name = "MRTritBox"
      Me.MRTritBox.Size = New System.Drawing.Size(112, 20)
      Me.MRTritBox.TabIndex = 121
      Me.MRTritBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
      '
      'GroupBox1
      '
      Me.GroupBox1.Controls.Add(Me.MProcessButton)
      Me.GroupBox1.Controls.Add(Me.MBeanBox)
      Me.GroupBox1.Controls.Add(Me.lblBeanBox)
      Me.GroupBox1.Controls.Add(Me.MStationStandingBox)
      Me.GroupBox1.Controls.Add(Me.MMFeeTaxBox)
      Me.GroupBox1.Controls.Add(Me.lblFeeTax)
      Me.GroupBox1.Controls.Add(Me.lblStatStanding)
      Me.GroupBox1.Controls.Add(Me.lblRefEff)
      Me.GroupBox1.Controls.Add(Me.MStationEquipBox)
      Me.GroupBox1.Controls.Add(Me.MRefEffBox)
      Me.GroupBox1.Controls.Add(Me.MRefLvlBox)
      Me.GroupBox1.Controls.Add(Me.lblStatEquip)
      Me.GroupBox1.Controls.Add(Me.lblRefLvl)
      Me.GroupBox1.Controls.Add(Me.MRTritBox)
      Me.GroupBox1.Controls.Add(Me.PictureBox8)
      Me.GroupBox1.Controls.Add(Me.MRPyerBox)
      Me.GroupBox1.Controls.Add(Me.PictureBox7)
      Me.GroupBox1.Controls.Add(Me.MRMexaBox)
      Me.GroupBox1.Controls.Add(Me.PictureBox6)
      Me.GroupBox1.Controls.Add(Me.MRIsoBox)
      Me.GroupBox1.Controls.Add(Me.PictureBox5)
      Me.GroupBox1.Controls.Add(Me.MRNocxBox)
      Me.GroupBox1.Controls.Add(Me.PictureBox4)
      Me.GroupBox1.Controls.Add(Me.MRZydBox)
      Me.GroupBox1.Controls.Add(Me.PictureBox3)
      Me.GroupBox1.Controls.Add(Me.MRMegaBox)
      Me.GroupBox1.Controls.Add(Me.PictureBox2)
      Me.GroupBox1.Controls.Add(Me.MRMorphBox)
      Me.GroupBox1.Controls.Add(Me.PictureBox1)
      Me.GroupBox1.Controls.Add(Me.Label63)
      Me.GroupBox1.Controls.Add(Me.Label73)
      Me.GroupBox1.Controls.Add(Me.Label67)
      Me.GroupBox1.Controls.Add(Me.Label72)
      Me.GroupBox1.Controls.Add(Me.Mexallon)
      Me.GroupBox1.Controls.Add(Me.Label71)
      Me.GroupBox1.Controls.Add(Me.Label69)
      Me.GroupBox1.Controls.Add(Me.Label70)
      Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
      Me.GroupBox1.Name = "GroupBox1"
      Me.GroupBox1.Size = New System.Drawing.Size(398, 496)
      Me.GroupBox1.TabIndex = 137
      Me.GroupBox1.TabStop = False
      Me.GroupBox1.Text = "Minerals"
      '
      'MProcessButton
      '
      Me.MProcessButton.BackColor = System.Drawing.Color.Transparent
      Me.MProcessButton.BackgroundImage = Global.EveMinerTool.My.Resources.Resources.refine
      Me.MProcessButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
      Me.MProcessButton.Cursor = System.Windows.Forms.Cursors.Hand
      Me.MProcessButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.MProcessButton.ForeColor = System.Drawing.Color.Black
      Me.MProcessButton.Location = New System.Drawing.Point(288, 310)
      Me.MProcessButton.Name = "MProcessButton"
      Me.MProcessButton.Size = New System.Drawing.Size(86, 64)
      Me.MProcessButton.TabIndex = 150
      Me.MProcessButton.Text = "Process"
      Me.MProcessButton.TextAlign = System.Drawing.ContentAlignment.BottomRight
      Me.MProcessButton.UseVisualStyleBackColor = False
      '
      'MBeanBox
      '
      Me.MBeanBox.Location = New System.Drawing.Point(317, 211)
      Me.MBeanBox.Name = "MBeanBox"
      Me.MBeanBox.Size = New System.Drawing.Size(57, 20)
      Me.MBeanBox.TabIndex = 149
      Me.MBeanBox.Text = "0"
      '
      'lblBeanBox
      '
      Me.lblBeanBox.Location = New System.Drawing.Point(212, 212)
      Me.lblBeanBox.Name = "lblBeanBox"
      Me.lblBeanBox.Size = New System.Drawing.Size(100, 16)
      Me.lblBeanBox.TabIndex = 148
      Me.lblBeanBox.Text = "Implants %"
      Me.lblBeanBox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
      '
      'MStationStandingBox
      '
      Me.MStationStandingBox.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
      Me.MStationStandingBox.Location = New System.Drawing.Point(317, 83)
      Me.MStationStandingBox.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
      Me.MStationStandingBox.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
      Me.MStationStandingBox.Name = "MStationStandingBox"
      Me.MStationStandingBox.Size = New System.Drawing.Size(57, 20)
      Me.MStationStandingBox.TabIndex = 143
      '
      'MMFeeTaxBox
      '
      Me.MMFeeTaxBox.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
      Me.MMFeeTaxBox.Location = New System.Drawing.Point(317, 107)
      Me.MMFeeTaxBox.Name = "MMFeeTaxBox"
      Me.MMFeeTaxBox.Size = New System.Drawing.Size(57, 20)
      Me.MMFeeTaxBox.TabIndex = 144
      '
      'lblFeeTax
      '
      Me.lblFeeTax.Location = New System.Drawing.Point(211, 111)
      Me.lblFeeTax.Name = "lblFeeTax"
      Me.lblFeeTax.Size = New System.Drawing.Size(100, 12)
      Me.lblFeeTax.TabIndex = 142
      Me.lblFeeTax.Text = "Fee Tax"
      Me.lblFeeTax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
      '
      'lblStatStanding
      '
      Me.lblStatStanding.Location = New System.Drawing.Point(262, 85)
      Me.lblStatStanding.Name = "lblStatStanding"
      Me.lblStatStanding.Size = New System.Drawing.Size(49, 13)
      Me.lblStatStanding.TabIndex = 138
      Me.lblStatStanding.Text = "Standing"
      Me.lblStatStanding.TextAlign = System.Drawing.ContentAlignment.MiddleRight
      '
      'lblRefEff
      '
      Me.lblRefEff.Location = New System.Drawing.Point(216, 187)
      Me.lblRefEff.Name = "lblRefEff"
      Me.lblRefEff.Size = New System.Drawing.Size(95, 13)
      Me.lblRefEff.TabIndex = 140
      Me.lblRefEff.Text = "Refinery Efficiency"
      Me.lblRefEff.TextAlign = System.Drawing.ContentAlignment.MiddleRight
      '
      'MStationEquipBox
      '
      Me.MStationEquipBox.FormattingEnabled = True
      Me.MStationEquipBox.Location = New System.Drawing.Point(317, 132)
      Me.MStationEquipBox.Name = "MStationEquipBox"
      Me.MStationEquipBox.Size = New System.Drawing.Size(57, 21)
      Me.MStationEquipBox.TabIndex = 145
      Me.MStationEquipBox.Text = "50"
      '
      'MRefEffBox
      '
      Me.MRefEffBox.Enabled = False
      Me.MRefEffBox.FormattingEnabled = True
      Me.MRefEffBox.Location = New System.Drawing.Point(317, 184)
      Me.MRefEffBox.Name = "MRefEffBox"
      Me.MRefEffBox.Size = New System.Drawing.Size(57, 21)
      Me.MRefEffBox.TabIndex = 147
      Me.MRefEffBox.Text = "0"
      '
      'MRefLvlBox
      '
      Me.MRefLvlBox.FormattingEnabled = True
      Me.MRefLvlBox.Location = New System.Drawing.Point(317, 158)
      Me.MRefLvlBox.Name = "MRefLvlBox"
      Me.MRefLvlBox.Size = New System.Drawing.Size(57, 21)
      Me.MRefLvlBox.TabIndex = 146
      Me.MRefLvlBox.Text = "0"
      '
      'lblStatEquip
      '
      Me.lblStatEquip.Location = New System.Drawing.Point(208, 135)
      Me.lblStatEquip.Name = "lblStatEquip"
      Me.lblStatEquip.Size = New System.Drawing.Size(104, 13)
      Me.lblStatEquip.TabIndex = 141
      Me.lblStatEquip.Text = "Station Equipment %"
      Me.lblStatEquip.TextAlign = System.Drawing.ContentAlignment.MiddleRight
      '
      'lblRefLvl
      '
      Me.lblRefLvl.Location = New System.Drawing.Point(236, 161)
      Me.lblRefLvl.Name = "lblRefLvl"
      Me.lblRefLvl.Size = New System.Drawing.Size(75, 13)
      Me.lblRefLvl.TabIndex = 139
      Me.lblRefLvl.Text = "Refining Level"
      Me.lblRefLvl.TextAlign = System.Drawing.ContentAlignment.MiddleRight
      '
      'GroupBox2
      '
      Me.GroupBox2.Controls.Add(Me.CheckBox19)
      Me.GroupBox2.Controls.Add(Me.CheckBox16)
      Me.GroupBox2.Controls.Add(Me.CheckBox18)
      Me.GroupBox2.Controls.Add(Me.CheckBox12)
      Me.GroupBox2.Controls.Add(Me.CheckBox17)
      Me.GroupBox2.Controls.Add(Me.CheckBox15)
      Me.GroupBox2.Controls.Add(Me.CheckBox5)
      Me.GroupBox2.Controls.Add(Me.CheckBox14)
      Me.GroupBox2.Controls.Add(Me.CheckBox11)
      Me.GroupBox2.Controls.Add(Me.CheckBox13)
      Me.GroupBox2.Controls.Add(Me.CheckBox1)
      Me.GroupBox2.Controls.Add(Me.CheckBox10)
      Me.GroupBox2.Controls.Add(Me.CheckBox4)
      Me.GroupBox2.Controls.Add(Me.CheckBox9)
      Me.GroupBox2.Controls.Add(Me.CheckBox8)
      Me.GroupBox2.Controls.Add(Me.CheckBox3)
      Me.GroupBox2.Controls.Add(Me.CheckBox7)
      Me.GroupBox2.Controls.Add(Me.CheckBox6)
      Me.GroupBox2.Controls.Add(Me.CheckBox2)
      Me.GroupBox2.Controls.Add(Me.lblMineralSkill)
      Me.GroupBox2.Controls.Add(Me.MMercoSkillBox)
      Me.GroupBox2.Controls.Add(Me.MArkoSkillBox)
      Me.GroupBox2.Controls.Add(Me.MBistotSkillBox)
      Me.GroupBox2.Controls.Add(Me.MCrokSkillBox)
      Me.GroupBox2.Controls.Add(Me.MSpodSkillBox)
      Me.GroupBox2.Controls.Add(Me.MOchreSkillBox)
      Me.GroupBox2.Controls.Add(Me.MGneissSkillBox)
      Me.GroupBox2.Controls.Add(Me.MHedbeSkillBox)
      Me.GroupBox2.Controls.Add(Me.MHemoSkillBox)
      Me.GroupBox2.Controls.Add(Me.MJaspetSkillBox)
      Me.GroupBox2.Controls.Add(Me.MOmberSkillBox)
      Me.GroupBox2.Controls.Add(Me.MKernSkillBox)
      Me.GroupBox2.Controls.Add(Me.MPlagioSkillBox)
      Me.GroupBox2.Controls.Add(Me.MPyroSkillBox)
      Me.GroupBox2.Controls.Add(Me.MScorSkillBox)
      Me.GroupBox2.Controls.Add(Me.MVeldSkillBox)
      Me.GroupBox2.Controls.Add(Me.MMerco10Box)
      Me.GroupBox2.Controls.Add(Me.MArko10Box)
      Me.GroupBox2.Controls.Add(Me.MBistot10Box)
      Me.GroupBox2.Controls.Add(Me.MCrok10Box)
      Me.GroupBox2.Controls.Add(Me.MSpod10Box)
      Me.GroupBox2.Controls.Add(Me.MOchre10Box)
      Me.GroupBox2.Controls.Add(Me.MGneiss10Box)
      Me.GroupBox2.Controls.Add(Me.MHedbe10Box)
      Me.GroupBox2.Controls.Add(Me.MHemo10Box)
      Me.GroupBox2.Controls.Add(Me.MJaspet10Box)
      Me.GroupBox2.Controls.Add(Me.MOmber10Box)
      Me.GroupBox2.Controls.Add(Me.MKern10Box)
      Me.GroupBox2.Controls.Add(Me.MPlagio10Box)
      Me.GroupBox2.Controls.Add(Me.MPyro10Box)
      Me.GroupBox2.Controls.Add(Me.MScor10Box)
      Me.GroupBox2.Controls.Add(Me.MVeld10Box)
      Me.GroupBox2.Controls.Add(Me.MMerco5Box)
      Me.GroupBox2.Controls.Add(Me.MArko5Box)
      Me.GroupBox2.Controls.Add(Me.MBistot5Box)
      Me.GroupBox2.Controls.Add(Me.MCrok5Box)
      Me.GroupBox2.Controls.Add(Me.MSpod5Box)
      Me.GroupBox2.Controls.Add(Me.MOchre5Box)
      Me.GroupBox2.Controls.Add(Me.MGneiss5Box)
      Me.GroupBox2.Controls.Add(Me.MHedbe5Box)
      Me.GroupBox2.Controls.Add(Me.MHemo5Box)
      Me.GroupBox2.Controls.Add(Me.MJaspet5Box)
      Me.GroupBox2.Controls.Add(Me.MOmber5Box)
      Me.GroupBox2.Controls.Add(Me.MKern5Box)
      Me.GroupBox2.Controls.Add(Me.MPlagio5Box)
      Me.GroupBox2.Controls.Add(Me.MVeld0Box)
      Me.GroupBox2.Controls.Add(Me.MPyro5Box)
      Me.GroupBox2.Controls.Add(Me.MScor5Box)
      Me.GroupBox2.Controls.Add(Me.MVeld5Box)
      Me.GroupBox2.Controls.Add(Me.MMerco0Box)
      Me.GroupBox2.Controls.Add(Me.MArko0Box)
      Me.GroupBox2.Controls.Add(Me.MBistot0Box)
      Me.GroupBox2.Controls.Add(Me.MCrok0Box)
      Me.GroupBox2.Controls.Add(Me.MSpod0Box)
      Me.GroupBox2.Controls.Add(Me.MOchre0Box)
      Me.GroupBox2.Controls.Add(Me.MGneiss0Box)
      Me.GroupBox2.Controls.Add(Me.MHedbe0Box)
      Me.GroupBox2.Controls.Add(Me.MHemo0Box)
      Me.GroupBox2.Controls.Add(Me.MJaspet0Box)
      Me.GroupBox2.Controls.Add(Me.MOmber0Box)
      Me.GroupBox2.Controls.Add(Me.MKern0Box)
      Me.GroupBox2.Controls.Add(Me.MPlagio0Box)
      Me.GroupBox2.Controls.Add(Me.MPyro0Box)
      Me.GroupBox2.Controls.Add(Me.MScor0Box)
      Me.GroupBox2.Location = New System.Drawing.Point(416, 12)
      Me.GroupBox2.Name = "GroupBox2"
      Me.GroupBox2.Size = New System.Drawing.Size(434, 496)
      Me.GroupBox2.TabIndex = 138
      Me.GroupBox2.TabStop = False
      Me.GroupBox2.Text = "Ore Need"
      '
      'CheckBox19
      '
      Me.CheckBox19.Location = New System.Drawing.Point(278, 33)
      Me.CheckBox19.Name = "CheckBox19"
      Me.CheckBox19.Size = New System.Drawing.Size(79, 20)
      Me.CheckBox19.TabIndex = 141
      Me.CheckBox19.Text = "Yield 10%"
      Me.CheckBox19.UseVisualStyleBackColor = True
      '
      'CheckBox16
      '
      Me.CheckBox16.Location = New System.Drawing.Point(23, 444)
      Me.CheckBox16.Name = "CheckBox16"
      Me.CheckBox16.Size = New System.Drawing.Size(80, 20)
      Me.CheckBox16.TabIndex = 142
      Me.CheckBox16.Text = "Mercoxit"
      Me.CheckBox16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
      Me.CheckBox16.UseVisualStyleBackColor = True
      '
      'CheckBox18
      '
      Me.CheckBox18.Location = New System.Drawing.Point(193, 33)
      Me.CheckBox18.Name = "CheckBox18"
      Me.CheckBox18.Size = New System.Drawing.Size(79, 20)
      Me.CheckBox18.TabIndex = 140
      Me.CheckBox18.Text = "Yield 5%"
      Me.CheckBox18.UseVisualStyleBackColor = True
      '
      'CheckBox12
      '
      Me.CheckBox12.Location = New System.Drawing.Point(23, 342)
      Me.CheckBox12.Name = "CheckBox12"
      Me.CheckBox12.Size = New System.Drawing.Size(80, 20)
      Me.CheckBox12.TabIndex = 145
      Me.CheckBox12.Text = "Spodumain"
      Me.CheckBox12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
      Me.CheckBox12.UseVisualStyleBackColor = True
      '
      'CheckBox17
      '
      Me.CheckBox17.Location = New System.Drawing.Point(108, 33)
      Me.CheckBox17.Name = "CheckBox17"
      Me.CheckBox17.Size = New System.Drawing.Size(79, 20)
      Me.CheckBox17.TabIndex = 139
      Me.CheckBox17.Text = "Yield 0%"
      Me.CheckBox17.UseVisualStyleBackColor = True
      '
      'CheckBox15
      '
      Me.CheckBox15.Location = New System.Drawing.Point(23, 420)
      Me.CheckBox15.Name = "CheckBox15"
      Me.CheckBox15.Size = New System.Drawing.Size(80, 20)
      Me.CheckBox15.TabIndex = 141
      Me.CheckBox15.Text = "Arkonor"
      Me.CheckBox15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
      Me.CheckBox15.UseVisualStyleBackColor = True
      '
      'CheckBox5
      '
      Me.CheckBox5.Location = New System.Drawing.Point(23, 160)
      Me.CheckBox5.Name = "CheckBox5"
      Me.CheckBox5.Size = New System.Drawing.Size(80, 20)
      Me.CheckBox5.TabIndex = 142
      Me.CheckBox5.Text = "Kernite"
      Me.CheckBox5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
      Me.CheckBox5.UseVisualStyleBackColor = True
      '
      'CheckBox14
      '
      Me.CheckBox14.Location = New System.Drawing.Point(23, 394)
      Me.CheckBox14.Name = "CheckBox14"
      Me.CheckBox14.Size = New System.Drawing.Size(80, 20)
      Me.CheckBox14.TabIndex = 140
      Me.CheckBox14.Text = "Bistot"
      Me.CheckBox14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
      Me.CheckBox14.UseVisualStyleBackColor = True
      '
      'CheckBox11
      '
      Me.CheckBox11.Location = New System.Drawing.Point(23, 316)
      Me.CheckBox11.Name = "CheckBox11"
      Me.CheckBox11.Size = New System.Drawing.Size(80, 20)
      Me.CheckBox11.TabIndex = 144
      Me.CheckBox11.Text = "Dark Ochre"
      Me.CheckBox11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
      Me.CheckBox11.UseVisualStyleBackColor = True
      '
      'CheckBox13
      '
      Me.CheckBox13.Location = New System.Drawing.Point(23, 368)
      Me.CheckBox13.Name = "CheckBox13"
      Me.CheckBox13.Size = New System.Drawing.Size(80, 20)
      Me.CheckBox13.TabIndex = 139
      Me.CheckBox13.Text = "Crokite"
      Me.CheckBox13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
      Me.CheckBox13.UseVisualStyleBackColor = True
      '
      'CheckBox1
      '
      Me.CheckBox1.Location = New System.Drawing.Point(23, 56)
      Me.CheckBox1.Name = "CheckBox1"
      Me.CheckBox1.Size = New System.Drawing.Size(80, 20)
      Me.CheckBox1.TabIndex = 326
      Me.CheckBox1.Text = "Veldspar"
      Me.CheckBox1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
      Me.CheckBox1.UseVisualStyleBackColor = True
      '
      'CheckBox10
      '
      Me.CheckBox10.Location = New System.Drawing.Point(23, 290)
      Me.CheckBox10.Name = "CheckBox10"
      Me.CheckBox10.Size = New System.Drawing.Size(80, 20)
      Me.CheckBox10.TabIndex = 143
      Me.CheckBox10.Text = "Gneiss"
      Me.CheckBox10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
      Me.CheckBox10.UseVisualStyleBackColor = True
      '
      'CheckBox4
      '
      Me.CheckBox4.Location = New System.Drawing.Point(23, 134)
      Me.CheckBox4.Name = "CheckBox4"
      Me.CheckBox4.Size = New System.Drawing.Size(80, 20)
      Me.CheckBox4.TabIndex = 141
      Me.CheckBox4.Text = "Plagioclase"
      Me.CheckBox4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
      Me.CheckBox4.UseVisualStyleBackColor = True
      '
      'CheckBox9
      '
      Me.CheckBox9.Location = New System.Drawing.Point(23, 264)
      Me.CheckBox9.Name = "CheckBox9"
      Me.CheckBox9.Size = New System.Drawing.Size(80, 20)
      Me.CheckBox9.TabIndex = 142
      Me.CheckBox9.Text = "Hedbergite"
      Me.CheckBox9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
      Me.CheckBox9.UseVisualStyleBackColor = True
      '
      'CheckBox8
      '
      Me.CheckBox8.Location = New System.Drawing.Point(23, 238)
      Me.CheckBox8.Name = "CheckBox8"
      Me.CheckBox8.Size = New System.Drawing.Size(80, 20)
      Me.CheckBox8.TabIndex = 141
      Me.CheckBox8.Text = "Hemorphite"
      Me.CheckBox8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
      Me.CheckBox8.UseVisualStyleBackColor = True
      '
      'CheckBox3
      '
      Me.CheckBox3.Location = New System.Drawing.Point(23, 108)
      Me.CheckBox3.Name = "CheckBox3"
      Me.CheckBox3.Size = New System.Drawing.Size(80, 20)
      Me.CheckBox3.TabIndex = 140
      Me.CheckBox3.Text = "Pyroxeres"
      Me.CheckBox3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
      Me.CheckBox3.UseVisualStyleBackColor = True
      '
      'CheckBox7
      '
      Me.CheckBox7.Location = New System.Drawing.Point(23, 212)
      Me.CheckBox7.Name = "CheckBox7"
      Me.CheckBox7.Size = New System.Drawing.Size(80, 20)
      Me.CheckBox7.TabIndex = 140
      Me.CheckBox7.Text = "Jaspet"
      Me.CheckBox7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
      Me.CheckBox7.UseVisualStyleBackColor = True
      '
      'CheckBox6
      '
      Me.CheckBox6.Location = New System.Drawing.Point(23, 186)
      Me.CheckBox6.Name = "CheckBox6"
      Me.CheckBox6.Size = New System.Drawing.Size(80, 20)
      Me.CheckBox6.TabIndex = 139
      Me.CheckBox6.Text = "Omber"
      Me.CheckBox6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
      Me.CheckBox6.UseVisualStyleBackColor = True
      '
      'CheckBox2
      '
      Me.CheckBox2.Location = New System.Drawing.Point(23, 82)
      Me.CheckBox2.Name = "CheckBox2"
      Me.CheckBox2.Size = New System.Drawing.Size(80, 20)
      Me.CheckBox2.TabIndex = 139
      Me.CheckBox2.Text = "Scordite"
      Me.CheckBox2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
      Me.CheckBox2.UseVisualStyleBackColor = True
      '
      'lblMineralSkill
      '
      Me.lblMineralSkill.Location = New System.Drawing.Point(359, 37)
      Me.lblMineralSkill.Name = "lblMineralSkill"
      Me.lblMineralSkill.Size = New System.Drawing.Size(72, 14)
      Me.lblMineralSkill.TabIndex = 310
      Me.lblMineralSkill.Text = "Mineral Skills"
      '
      'MMercoSkillBox
      '
      Me.MMercoSkillBox.FormattingEnabled = True
      Me.MMercoSkillBox.Location = New System.Drawing.Point(372, 445)
      Me.MMercoSkillBox.Name = "MMercoSkillBox"
      Me.MMercoSkillBox.Size = New System.Drawing.Size(38, 21)
      Me.MMercoSkillBox.TabIndex = 309
      Me.MMercoSkillBox.Text = "0"
      '
      'MArkoSkillBox
      '
      Me.MArkoSkillBox.FormattingEnabled = True
      Me.MArkoSkillBox.Location = New System.Drawing.Point(372, 419)
      Me.MArkoSkillBox.Name = "MArkoSkillBox"
      Me.MArkoSkillBox.Size = New System.Drawing.Size(38, 21)
      Me.MArkoSkillBox.TabIndex = 308
      Me.MArkoSkillBox.Text = "0"
      '
      'MBistotSkillBox
      '
      Me.MBistotSkillBox.FormattingEnabled = True
      Me.MBistotSkillBox.Location = New System.Drawing.Point(372, 393)
      Me.MBistotSkillBox.Name = "MBistotSkillBox"
      Me.MBistotSkillBox.Size = New System.Drawing.Size(38, 21)
      Me.MBistotSkillBox.TabIndex = 307
      Me.MBistotSkillBox.Text = "0"
      '
      'MCrokSkillBox
      '
      Me.MCrokSkillBox.FormattingEnabled = True
      Me.MCrokSkillBox.Location = New System.Drawing.Point(372, 367)
      Me.MCrokSkillBox.Name = "MCrokSkillBox"
      Me.MCrokSkillBox.Size = New System.Drawing.Size(38, 21)
      Me.MCrokSkillBox.TabIndex = 306
      Me.MCrokSkillBox.Text = "0"
      '
      'MSpodSkillBox
      '
      Me.MSpodSkillBox.FormattingEnabled = True
      Me.MSpodSkillBox.Location = New System.Drawing.Point(372, 341)
      Me.MSpodSkillBox.Name = "MSpodSkillBox"
      Me.MSpodSkillBox.Size = New System.Drawing.Size(38, 21)
      Me.MSpodSkillBox.TabIndex = 305
      Me.MSpodSkillBox.Text = "0"
      '
      'MOchreSkillBox
      '
      Me.MOchreSkillBox.FormattingEnabled = True
      Me.MOchreSkillBox.Location = New System.Drawing.Point(372, 315)
      Me.MOchreSkillBox.Name = "MOchreSkillBox"
      Me.MOchreSkillBox.Size = New System.Drawing.Size(38, 21)
      Me.MOchreSkillBox.TabIndex = 304
      Me.MOchreSkillBox.Text = "0"
      '
      'MGneissSkillBox
      '
      Me.MGneissSkillBox.FormattingEnabled = True
      Me.MGneissSkillBox.Location = New System.Drawing.Point(372, 289)
      Me.MGneissSkillBox.Name = "MGneissSkillBox"
      Me.MGneissSkillBox.Size = New System.Drawing.Size(38, 21)
      Me.MGneissSkillBox.TabIndex = 301
      Me.MGneissSkillBox.Text = "0"
      '
      'MHedbeSkillBox
      '
      Me.MHedbeSkillBox.FormattingEnabled = True
      Me.MHedbeSkillBox.Location = New System.Drawing.Point(372, 263)
      Me.MHedbeSkillBox.Name = "MHedbeSkillBox"
      Me.MHedbeSkillBox.Size = New System.Drawing.Size(38, 21)
      Me.MHedbeSkillBox.TabIndex = 300
      Me.MHedbeSkillBox.Text = "0"
      '
      'MHemoSkillBox
      '
      Me.MHemoSkillBox.FormattingEnabled = True
      Me.MHemoSkillBox.Location = New System.Drawing.Point(372, 237)
      Me.MHemoSkillBox.Name = "MHemoSkillBox"
      Me.MHemoSkillBox.Size = New System.Drawing.Size(38, 21)
      Me.MHemoSkillBox.TabIndex = 298
      Me.MHemoSkillBox.Text = "0"
      '
      'MJaspetSkillBox
      '
      Me.MJaspetSkillBox.FormattingEnabled = True
      Me.MJaspetSkillBox.Location = New System.Drawing.Point(372, 211)
      Me.MJaspetSkillBox.Name = "MJaspetSkillBox"
      Me.MJaspetSkillBox.Size = New System.Drawing.Size(38, 21)
      Me.MJaspetSkillBox.TabIndex = 297
      Me.MJaspetSkillBox.Text = "0"
      '
      'MOmberSkillBox
      '
      Me.MOmberSkillBox.FormattingEnabled = True
      Me.MOmberSkillBox.Location = New System.Drawing.Point(372, 185)
      Me.MOmberSkillBox.Name = "MOmberSkillBox"
      Me.MOmberSkillBox.Size = New System.Drawing.Size(38, 21)
      Me.MOmberSkillBox.TabIndex = 296
      Me.MOmberSkillBox.Text = "0"
      '
      'MKernSkillBox
      '
      Me.MKernSkillBox.FormattingEnabled = True
      Me.MKernSkillBox.Location = New System.Drawing.Point(372, 159)
      Me.MKernSkillBox.Name = "MKernSkillBox"
      Me.MKernSkillBox.Size = New System.Drawing.Size(38, 21)
      Me.MKernSkillBox.TabIndex = 295
      Me.MKernSkillBox.Text = "0"
      '
      'MPlagioSkillBox
      '
      Me.MPlagioSkillBox.FormattingEnabled = True
      Me.MPlagioSkillBox.Location = New System.Drawing.Point(372, 133)
      Me.MPlagioSkillBox.Name = "MPlagioSkillBox"
      Me.MPlagioSkillBox.Size = New System.Drawing.Size(38, 21)
      Me.MPlagioSkillBox.TabIndex = 294
      Me.MPlagioSkillBox.Text = "0"
      '
      'MPyroSkillBox
      '
      Me.MPyroSkillBox.FormattingEnabled = True
      Me.MPyroSkillBox.Location = New System.Drawing.Point(372, 107)
      Me.MPyroSkillBox.Name = "MPyroSkillBox"
      Me.MPyroSkillBox.Size = New System.Drawing.Size(38, 21)
      Me.MPyroSkillBox.TabIndex = 293
      Me.MPyroSkillBox.Text = "0"
      '
      'MScorSkillBox
      '
      Me.MScorSkillBox.FormattingEnabled = True
      Me.MScorSkillBox.Location = New System.Drawing.Point(372, 81)
      Me.MScorSkillBox.Name = "MScorSkillBox"
      Me.MScorSkillBox.Size = New System.Drawing.Size(38, 21)
      Me.MScorSkillBox.TabIndex = 292
      Me.MScorSkillBox.Text = "0"
      '
      'MVeldSkillBox
      '
      Me.MVeldSkillBox.FormattingEnabled = True
      Me.MVeldSkillBox.Location = New System.Drawing.Point(372, 55)
      Me.MVeldSkillBox.Name = "MVeldSkillBox"
      Me.MVeldSkillBox.Size = New System.Drawing.Size(38, 21)
      Me.MVeldSkillBox.TabIndex = 291
      Me.MVeldSkillBox.Text = "0"
      '
      'MMerco10Box
      '
      Me.MMerco10Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
      Me.MMerco10Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.MMerco10Box.Location = New System.Drawing.Point(278, 444)
      Me.MMerco10Box.Name = "MMerco10Box"
      Me.MMerco10Box.Size = New System.Drawing.Size(79, 20)
      Me.MMerco10Box.TabIndex = 290
      Me.MMerco10Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
      '
      'MArko10Box
      '
      Me.MArko10Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
      Me.MArko10Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.MArko10Box.Location = New System.Drawing.Point(278, 419)
      Me.MArko10Box.Name = "MArko10Box"
      Me.MArko10Box.Size = New System.Drawing.Size(79, 20)
      Me.MArko10Box.TabIndex = 287
      Me.MArko10Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
      '
      'MBistot10Box
      '
      Me.MBistot10Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
      Me.MBistot10Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.MBistot10Box.Location = New System.Drawing.Point(278, 393)
      Me.MBistot10Box.Name = "MBistot10Box"
      Me.MBistot10Box.Size = New System.Drawing.Size(79, 20)
      Me.MBistot10Box.TabIndex = 284
      Me.MBistot10Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
      '
      'MCrok10Box
      '
      Me.MCrok10Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
      Me.MCrok10Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.MCrok10Box.Location = New System.Drawing.Point(278, 367)
      Me.MCrok10Box.Name = "MCrok10Box"
      Me.MCrok10Box.Size = New System.Drawing.Size(79, 20)
      Me.MCrok10Box.TabIndex = 281
      Me.MCrok10Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
      '
      'MSpod10Box
      '
      Me.MSpod10Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
      Me.MSpod10Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.MSpod10Box.Location = New System.Drawing.Point(278, 341)
      Me.MSpod10Box.Name = "MSpod10Box"
      Me.MSpod10Box.Size = New System.Drawing.Size(79, 20)
      Me.MSpod10Box.TabIndex = 278
      Me.MSpod10Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
      '
      'MOchre10Box
      '
      Me.MOchre10Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
      Me.MOchre10Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.MOchre10Box.Location = New System.Drawing.Point(278, 315)
      Me.MOchre10Box.Name = "MOchre10Box"
      Me.MOchre10Box.Size = New System.Drawing.Size(79, 20)
      Me.MOchre10Box.TabIndex = 275
      Me.MOchre10Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
      '
      'MGneiss10Box
      '
      Me.MGneiss10Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
      Me.MGneiss10Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.MGneiss10Box.Location = New System.Drawing.Point(278, 289)
      Me.MGneiss10Box.Name = "MGneiss10Box"
      Me.MGneiss10Box.Size = New System.Drawing.Size(79, 20)
      Me.MGneiss10Box.TabIndex = 272
      Me.MGneiss10Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
      '
      'MHedbe10Box
      '
      Me.MHedbe10Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
      Me.MHedbe10Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.MHedbe10Box.Location = New System.Drawing.Point(278, 263)
      Me.MHedbe10Box.Name = "MHedbe10Box"
      Me.MHedbe10Box.Size = New System.Drawing.Size(79, 20)
      Me.MHedbe10Box.TabIndex = 269
      Me.MHedbe10Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
      '
      'MHemo10Box
      '
      Me.MHemo10Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
      Me.MHemo10Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.MHemo10Box.Location = New System.Drawing.Point(278, 237)
      Me.MHemo10Box.Name = "MHemo10Box"
      Me.MHemo10Box.Size = New System.Drawing.Size(79, 20)
      Me.MHemo10Box.TabIndex = 266
      Me.MHemo10Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
      '
      'MJaspet10Box
      '
      Me.MJaspet10Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
      Me.MJaspet10Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.MJaspet10Box.Location = New System.Drawing.Point(278, 211)
      Me.MJaspet10Box.Name = "MJaspet10Box"
      Me.MJaspet10Box.Size = New System.Drawing.Size(79, 20)
      Me.MJaspet10Box.TabIndex = 263
      Me.MJaspet10Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
      '
      'MOmber10Box
      '
      Me.MOmber10Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
      Me.MOmber10Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.MOmber10Box.Location = New System.Drawing.Point(278, 185)
      Me.MOmber10Box.Name = "MOmber10Box"
      Me.MOmber10Box.Size = New System.Drawing.Size(79, 20)
      Me.MOmber10Box.TabIndex = 260
      Me.MOmber10Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
      '
      'MKern10Box
      '
      Me.MKern10Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
      Me.MKern10Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.MKern10Box.Location = New System.Drawing.Point(278, 159)
      Me.MKern10Box.Name = "MKern10Box"
      Me.MKern10Box.Size = New System.Drawing.Size(79, 20)
      Me.MKern10Box.TabIndex = 257
      Me.MKern10Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
      '
      'MPlagio10Box
      '
      Me.MPlagio10Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
      Me.MPlagio10Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.MPlagio10Box.Location = New System.Drawing.Point(278, 133)
      Me.MPlagio10Box.Name = "MPlagio10Box"
      Me.MPlagio10Box.Size = New System.Drawing.Size(79, 20)
      Me.MPlagio10Box.TabIndex = 254
      Me.MPlagio10Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
      '
      'MPyro10Box
      '
      Me.MPyro10Box.AllowDrop = True
      Me.MPyro10Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
      Me.MPyro10Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.MPyro10Box.Location = New System.Drawing.Point(278, 107)
      Me.MPyro10Box.Name = "MPyro10Box"
      Me.MPyro10Box.Size = New System.Drawing.Size(79, 20)
      Me.MPyro10Box.TabIndex = 251
      Me.MPyro10Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
      '
      'MScor10Box
      '
      Me.MScor10Box.AllowDrop = True
      Me.MScor10Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
      Me.MScor10Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.MScor10Box.Location = New System.Drawing.Point(278, 81)
      Me.MScor10Box.Name = "MScor10Box"
      Me.MScor10Box.Size = New System.Drawing.Size(79, 20)
      Me.MScor10Box.TabIndex = 248
      Me.MScor10Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
      '
      'MVeld10Box
      '
      Me.MVeld10Box.AllowDrop = True
      Me.MVeld10Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
      Me.MVeld10Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.MVeld10Box.Location = New System.Drawing.Point(278, 55)
      Me.MVeld10Box.Name = "MVeld10Box"
      Me.MVeld10Box.Size = New System.Drawing.Size(79, 20)
      Me.MVeld10Box.TabIndex = 245
      Me.MVeld10Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
      '
      'MMerco5Box
      '
      Me.MMerco5Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
      Me.MMerco5Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.MMerco5Box.Location = New System.Drawing.Point(193, 444)
      Me.MMerco5Box.Name = "MMerco5Box"
      Me.MMerco5Box.Size = New System.Drawing.Size(79, 20)
      Me.MMerco5Box.TabIndex = 289
      Me.MMerco5Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
      '
      'MArko5Box
      '
      Me.MArko5Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
      Me.MArko5Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.MArko5Box.Location = New System.Drawing.Point(193, 419)
      Me.MArko5Box.Name = "MArko5Box"
      Me.MArko5Box.Size = New System.Drawing.Size(79, 20)
      Me.MArko5Box.TabIndex = 286
      Me.MArko5Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
      '
      'MBistot5Box
      '
      Me.MBistot5Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
      Me.MBistot5Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.MBistot5Box.Location = New System.Drawing.Point(193, 393)
      Me.MBistot5Box.Name = "MBistot5Box"
      Me.MBistot5Box.Size = New System.Drawing.Size(79, 20)
      Me.MBistot5Box.TabIndex = 283
      Me.MBistot5Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
      '
      'MCrok5Box
      '
      Me.MCrok5Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
      Me.MCrok5Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.MCrok5Box.Location = New System.Drawing.Point(193, 367)
      Me.MCrok5Box.Name = "MCrok5Box"
      Me.MCrok5Box.Size = New System.Drawing.Size(79, 20)
      Me.MCrok5Box.TabIndex = 280
      Me.MCrok5Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
      '
      'MSpod5Box
      '
      Me.MSpod5Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
      Me.MSpod5Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.MSpod5Box.Location = New System.Drawing.Point(193, 341)
      Me.MSpod5Box.Name = "MSpod5Box"
      Me.MSpod5Box.Size = New System.Drawing.Size(79, 20)
      Me.MSpod5Box.TabIndex = 277
      Me.MSpod5Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
      '
      'MOchre5Box
      '
      Me.MOchre5Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
      Me.MOchre5Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.MOchre5Box.Location = New System.Drawing.Point(193, 315)
      Me.MOchre5Box.Name = "MOchre5Box"
      Me.MOchre5Box.Size = New System.Drawing.Size(79, 20)
      Me.MOchre5Box.TabIndex = 274
      Me.MOchre5Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
      '
      'MGneiss5Box
      '
      Me.MGneiss5Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
      Me.MGneiss5Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.MGneiss5Box.Location = New System.Drawing.Point(193, 289)
      Me.MGneiss5Box.Name = "MGneiss5Box"
      Me.MGneiss5Box.Size = New System.Drawing.Size(79, 20)
      Me.MGneiss5Box.TabIndex = 271
      Me.MGneiss5Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
      '
      'MHedbe5Box
      '
      Me.MHedbe5Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
      Me.MHedbe5Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.MHedbe5Box.Location = New System.Drawing.Point(193, 263)
      Me.MHedbe5Box.Name = "MHedbe5Box"
      Me.MHedbe5Box.Size = New System.Drawing.Size(79, 20)
      Me.MHedbe5Box.TabIndex = 268
      Me.MHedbe5Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
      '
      'MHemo5Box
      '
      Me.MHemo5Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
      Me.MHemo5Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.MHemo5Box.Location = New System.Drawing.Point(193, 237)
      Me.MHemo5Box.Name = "MHemo5Box"
      Me.MHemo5Box.Size = New System.Drawing.Size(79, 20)
      Me.MHemo5Box.TabIndex = 265
      Me.MHemo5Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
      '
      'MJaspet5Box
      '
      Me.MJaspet5Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
      Me.MJaspet5Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.MJaspet5Box.Location = New System.Drawing.Point(193, 211)
      Me.MJaspet5Box.Name = "MJaspet5Box"
      Me.MJaspet5Box.Size = New System.Drawing.Size(79, 20)
      Me.MJaspet5Box.TabIndex = 262
      Me.MJaspet5Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
      '
      'MOmber5Box
      '
      Me.MOmber5Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
      Me.MOmber5Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.MOmber5Box.Location = New System.Drawing.Point(193, 185)
      Me.MOmber5Box.Name = "MOmber5Box"
      Me.MOmber5Box.Size = New System.Drawing.Size(79, 20)
      Me.MOmber5Box.TabIndex = 259
      Me.MOmber5Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
      '
      'MKern5Box
      '
      Me.MKern5Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
      Me.MKern5Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.MKern5Box.Location = New System.Drawing.Point(193, 159)
      Me.MKern5Box.Name = "MKern5Box"
      Me.MKern5Box.Size = New System.Drawing.Size(79, 20)
      Me.MKern5Box.TabIndex = 256
      Me.MKern5Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
      '
      'MPlagio5Box
      '
      Me.MPlagio5Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
      Me.MPlagio5Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.MPlagio5Box.Location = New System.Drawing.Point(193, 133)
      Me.MPlagio5Box.Name = "MPlagio5Box"
      Me.MPlagio5Box.Size = New System.Drawing.Size(79, 20)
      Me.MPlagio5Box.TabIndex = 253
      Me.MPlagio5Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
      '
      'MVeld0Box
      '
      Me.MVeld0Box.AllowDrop = True
      Me.MVeld0Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
      Me.MVeld0Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.MVeld0Box.Location = New System.Drawing.Point(108, 55)
      Me.MVeld0Box.Name = "MVeld0Box"
      Me.MVeld0Box.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.MVeld0Box.Size = New System.Drawing.Size(79, 20)
      Me.MVeld0Box.TabIndex = 243
      Me.MVeld0Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
      '
      'MPyro5Box
      '
      Me.MPyro5Box.AllowDrop = True
      Me.MPyro5Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
      Me.MPyro5Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.MPyro5Box.Location = New System.Drawing.Point(193, 107)
      Me.MPyro5Box.Name = "MPyro5Box"
      Me.MPyro5Box.Size = New System.Drawing.Size(79, 20)
      Me.MPyro5Box.TabIndex = 250
      Me.MPyro5Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
      '
      'MScor5Box
      '
      Me.MScor5Box.AllowDrop = True
      Me.MScor5Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
      Me.MScor5Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.MScor5Box.Location = New System.Drawing.Point(193, 81)
      Me.MScor5Box.Name = "MScor5Box"
      Me.MScor5Box.Size = New System.Drawing.Size(79, 20)
      Me.MScor5Box.TabIndex = 247
      Me.MScor5Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
      '
      'MVeld5Box
      '
      Me.MVeld5Box.AllowDrop = True
      Me.MVeld5Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
      Me.MVeld5Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.MVeld5Box.Location = New System.Drawing.Point(193, 55)
      Me.MVeld5Box.Name = "MVeld5Box"
      Me.MVeld5Box.Size = New System.Drawing.Size(79, 20)
      Me.MVeld5Box.TabIndex = 244
      Me.MVeld5Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
      '
      'MMerco0Box
      '
      Me.MMerco0Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
      Me.MMerco0Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.MMerco0Box.Location = New System.Drawing.Point(108, 444)
      Me.MMerco0Box.Name = "MMerco0Box"
      Me.MMerco0Box.Size = New System.Drawing.Size(79, 20)
      Me.MMerco0Box.TabIndex = 288
      Me.MMerco0Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
      '
      'MArko0Box
      '
      Me.MArko0Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
      Me.MArko0Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.MArko0Box.Location = New System.Drawing.Point(108, 419)
      Me.MArko0Box.Name = "MArko0Box"
      Me.MArko0Box.Size = New System.Drawing.Size(79, 20)
      Me.MArko0Box.TabIndex = 285
      Me.MArko0Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
      '
      'MBistot0Box
      '
      Me.MBistot0Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
      Me.MBistot0Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.MBistot0Box.Location = New System.Drawing.Point(108, 393)
      Me.MBistot0Box.Name = "MBistot0Box"
      Me.MBistot0Box.Size = New System.Drawing.Size(79, 20)
      Me.MBistot0Box.TabIndex = 282
      Me.MBistot0Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
      '
      'MCrok0Box
      '
      Me.MCrok0Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
      Me.MCrok0Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.MCrok0Box.Location = New System.Drawing.Point(108, 367)
      Me.MCrok0Box.Name = "MCrok0Box"
      Me.MCrok0Box.Size = New System.Drawing.Size(79, 20)
      Me.MCrok0Box.TabIndex = 279
      Me.MCrok0Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
      '
      'MSpod0Box
      '
      Me.MSpod0Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
      Me.MSpod0Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.MSpod0Box.Location = New System.Drawing.Point(108, 341)
      Me.MSpod0Box.Name = "MSpod0Box"
      Me.MSpod0Box.Size = New System.Drawing.Size(79, 20)
      Me.MSpod0Box.TabIndex = 276
      Me.MSpod0Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
      '
      'MOchre0Box
      '
      Me.MOchre0Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
      Me.MOchre0Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.MOchre0Box.Location = New System.Drawing.Point(108, 315)
      Me.MOchre0Box.Name = "MOchre0Box"
      Me.MOchre0Box.Size = New System.Drawing.Size(79, 20)
      Me.MOchre0Box.TabIndex = 273
      Me.MOchre0Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
      '
      'MGneiss0Box
      '
      Me.MGneiss0Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
      Me.MGneiss0Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.MGneiss0Box.Location = New System.Drawing.Point(108, 289)
      Me.MGneiss0Box.Name = "MGneiss0Box"
      Me.MGneiss0Box.Size = New System.Drawing.Size(79, 20)
      Me.MGneiss0Box.TabIndex = 270
      Me.MGneiss0Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
      '
      'MHedbe0Box
      '
      Me.MHedbe0Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
      Me.MHedbe0Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.MHedbe0Box.Location = New System.Drawing.Point(108, 263)
      Me.MHedbe0Box.Name = "MHedbe0Box"
      Me.MHedbe0Box.Size = New System.Drawing.Size(79, 20)
      Me.MHedbe0Box.TabIndex = 267
      Me.MHedbe0Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
      '
      'MHemo0Box
      '
      Me.MHemo0Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
      Me.MHemo0Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.MHemo0Box.Location = New System.Drawing.Point(108, 237)
      Me.MHemo0Box.Name = "MHemo0Box"
      Me.MHemo0Box.Size = New System.Drawing.Size(79, 20)
      Me.MHemo0Box.TabIndex = 264
      Me.MHemo0Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
      '
      'MJaspet0Box
      '
      Me.MJaspet0Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
      Me.MJaspet0Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.MJaspet0Box.Location = New System.Drawing.Point(108, 211)
      Me.MJaspet0Box.Name = "MJaspet0Box"
      Me.MJaspet0Box.Size = New System.Drawing.Size(79, 20)
      Me.MJaspet0Box.TabIndex = 261
      Me.MJaspet0Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
      '
      'MOmber0Box
      '
      Me.MOmber0Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
      Me.MOmber0Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.MOmber0Box.Location = New System.Drawing.Point(108, 185)
      Me.MOmber0Box.Name = "MOmber0Box"
      Me.MOmber0Box.Size = New System.Drawing.Size(79, 20)
      Me.MOmber0Box.TabIndex = 258
      Me.MOmber0Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
      '
      'MKern0Box
      '
      Me.MKern0Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
      Me.MKern0Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.MKern0Box.Location = New System.Drawing.Point(108, 159)
      Me.MKern0Box.Name = "MKern0Box"
      Me.MKern0Box.Size = New System.Drawing.Size(79, 20)
      Me.MKern0Box.TabIndex = 255
      Me.MKern0Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
      '
      'MPlagio0Box
      '
      Me.MPlagio0Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
      Me.MPlagio0Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.MPlagio0Box.Location = New System.Drawing.Point(108, 133)
      Me.MPlagio0Box.Name = "MPlagio0Box"
      Me.MPlagio0Box.Size = New System.Drawing.Size(79, 20)
      Me.MPlagio0Box.TabIndex = 252
      Me.MPlagio0Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
      '
      'MPyro0Box
      '
      Me.MPyro0Box.AllowDrop = True
      Me.MPyro0Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
      Me.MPyro0Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.MPyro0Box.Location = New System.Drawing.Point(108, 107)
      Me.MPyro0Box.Name = "MPyro0Box"
      Me.MPyro0Box.Size = New System.Drawing.Size(79, 20)
      Me.MPyro0Box.TabIndex = 249
      Me.MPyro0Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
      '
      'MScor0Box
      '
      Me.MScor0Box.AllowDrop = True
      Me.MScor0Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
      Me.MScor0Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.MScor0Box.Location = New System.Drawing.Point(108, 81)
      Me.MScor0Box.Name = "MScor0Box"
      Me.MScor0Box.Size = New System.Drawing.Size(79, 20)
      Me.MScor0Box.TabIndex = 246
      Me.MScor0Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
      '
      'Panel1
      '
      Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.None
      Me.Panel1.Controls.Add(Me.GroupBox2)
      Me.Panel1.Controls.Add(Me.GroupBox1)
      Me.Panel1.Location = New System.Drawing.Point(12, 12)
      Me.Panel1.Name = "Panel1"
      Me.Panel1.Size = New System.Drawing.Size(859, 525)
      Me.Panel1.TabIndex = 139
      '
      'TTMineralsO
      '
      Me.AcceptButton = Me.MProcessButton
      Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
      Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
      Me.BackColor = System.Drawing.Color.White
      Me.ClientSize = New System.Drawing.Size(887, 549)
      Me.Controls.Add(Me.Panel1)
      Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
      Me.Name = "TTMineralsO"
      Me.Text = "Minerals To Ore 0.0.1.0"
      CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
      Me.GroupBox1.ResumeLayout(False)
      Me.GroupBox1.PerformLayout()
      CType(Me.MStationStandingBox, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.MMFeeTaxBox, System.ComponentModel.ISupportInitialize).EndInit()
      Me.GroupBox2.ResumeLayout(False)
      Me.GroupBox2.PerformLayout()
      Me.Panel1.ResumeLayout(False)
      Me.ResumeLayout(False)

   End Sub
   Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
   Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
   Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
   Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
   Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
   Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
   Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
   Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
   Friend WithEvents Label73 As System.Windows.Forms.Label
   Friend WithEvents Label72 As System.Windows.Forms.Label
   Friend WithEvents Label71 As System.Windows.Forms.Label
   Friend WithEvents Label70 As System.Windows.Forms.Label
   Friend WithEvents Label69 As System.Windows.Forms.Label
   Friend WithEvents Mexallon As System.Windows.Forms.Label
   Friend WithEvents Label67 As System.Windows.Forms.Label
   Friend WithEvents Label63 As System.Windows.Forms.Label
   Friend WithEvents MRMorphBox As System.Windows.Forms.TextBox
   Friend WithEvents MRMegaBox As System.Windows.Forms.TextBox
   Friend WithEvents MRZydBox As System.Windows.Forms.TextBox
   Friend WithEvents MRNocxBox As System.Windows.Forms.TextBox
   Friend WithEvents MRIsoBox As System.Windows.Forms.TextBox
   Friend WithEvents MRMexaBox As System.Windows.Forms.TextBox
   Friend WithEvents MRPyerBox As System.Windows.Forms.TextBox
   Friend WithEvents MRTritBox As System.Windows.Forms.TextBox
   Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
   Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
   Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
   Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
   Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
   Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
   Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
   Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
   Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
   Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
   Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
   Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
   Friend WithEvents lblMineralSkill As System.Windows.Forms.Label
   Friend WithEvents MMercoSkillBox As System.Windows.Forms.ComboBox
   Friend WithEvents MArkoSkillBox As System.Windows.Forms.ComboBox
   Friend WithEvents MBistotSkillBox As System.Windows.Forms.ComboBox
   Friend WithEvents MCrokSkillBox As System.Windows.Forms.ComboBox
   Friend WithEvents MSpodSkillBox As System.Windows.Forms.ComboBox
   Friend WithEvents MOchreSkillBox As System.Windows.Forms.ComboBox
   Friend WithEvents MGneissSkillBox As System.Windows.Forms.ComboBox
   Friend WithEvents MHedbeSkillBox As System.Windows.Forms.ComboBox
   Friend WithEvents MHemoSkillBox As System.Windows.Forms.ComboBox
   Friend WithEvents MJaspetSkillBox As System.Windows.Forms.ComboBox
   Friend WithEvents MOmberSkillBox As System.Windows.Forms.ComboBox
   Friend WithEvents MKernSkillBox As System.Windows.Forms.ComboBox
   Friend WithEvents MPlagioSkillBox As System.Windows.Forms.ComboBox
   Friend WithEvents MPyroSkillBox As System.Windows.Forms.ComboBox
   Friend WithEvents MScorSkillBox As System.Windows.Forms.ComboBox
   Friend WithEvents MVeldSkillBox As System.Windows.Forms.ComboBox
   Friend WithEvents MMerco10Box As System.Windows.Forms.TextBox
   Friend WithEvents MArko10Box As System.Windows.Forms.TextBox
   Friend WithEvents MBistot10Box As System.Windows.Forms.TextBox
   Friend WithEvents MCrok10Box As System.Windows.Forms.TextBox
   Friend WithEvents MSpod10Box As System.Windows.Forms.TextBox
   Friend WithEvents MOchre10Box As System.Windows.Forms.TextBox
   Friend WithEvents MGneiss10Box As System.Windows.Forms.TextBox
   Friend WithEvents MHedbe10Box As System.Windows.Forms.TextBox
   Friend WithEvents MHemo10Box As System.Windows.Forms.TextBox
   Friend WithEvents MJaspet10Box As System.Windows.Forms.TextBox
   Friend WithEvents MOmber10Box As System.Windows.Forms.TextBox
   Friend WithEvents MKern10Box As System.Windows.Forms.TextBox
   Friend WithEvents MPlagio10Box As System.Windows.Forms.TextBox
   Friend WithEvents MPyro10Box As System.Windows.Forms.TextBox
   Friend WithEvents MScor10Box As System.Windows.Forms.TextBox
   Friend WithEvents MVeld10Box As System.Windows.Forms.TextBox
   Friend WithEvents MMerco5Box As System.Windows.Forms.TextBox
   Friend WithEvents MArko5Box As System.Windows.Forms.TextBox
   Friend WithEvents MBistot5Box As System.Windows.Forms.TextBox
   Friend WithEvents MCrok5Box As System.Windows.Forms.TextBox
   Friend WithEvents MSpod5Box As System.Windows.Forms.TextBox
   Friend WithEvents MOchre5Box As System.Windows.Forms.TextBox
   Friend WithEvents MGneiss5Box As System.Windows.Forms.TextBox
   Friend WithEvents MHedbe5Box As System.Windows.Forms.TextBox
   Friend WithEvents MHemo5Box As System.Windows.Forms.TextBox
   Friend WithEvents MJaspet5Box As System.Windows.Forms.TextBox
   Friend WithEvents MOmber5Box As System.Windows.Forms.TextBox
   Friend WithEvents MKern5Box As System.Windows.Forms.TextBox
   Friend WithEvents MPlagio5Box As System.Windows.Forms.TextBox
   Friend WithEvents MVeld0Box As System.Windows.Forms.TextBox
   Friend WithEvents MPyro5Box As System.Windows.Forms.TextBox
   Friend WithEvents MScor5Box As System.Windows.Forms.TextBox
   Friend WithEvents MVeld5Box As System.Windows.Forms.TextBox
   Friend WithEvents MMerco0Box As System.Windows.Forms.TextBox
   Friend WithEvents MArko0Box As System.Windows.Forms.TextBox
   Friend WithEvents MBistot0Box As System.Windows.Forms.TextBox
   Friend WithEvents MCrok0Box As System.Windows.Forms.TextBox
   Friend WithEvents MSpod0Box As System.Windows.Forms.TextBox
   Friend WithEvents MOchre0Box As System.Windows.Forms.TextBox
   Friend WithEvents MGneiss0Box As System.Windows.Forms.TextBox
   Friend WithEvents MHedbe0Box As System.Windows.Forms.TextBox
   Friend WithEvents MHemo0Box As System.Windows.Forms.TextBox
   Friend WithEvents MJaspet0Box As System.Windows.Forms.TextBox
   Friend WithEvents MOmber0Box As System.Windows.Forms.TextBox
   Friend WithEvents MKern0Box As System.Windows.Forms.TextBox
   Friend WithEvents MPlagio0Box As System.Windows.Forms.TextBox
   Friend WithEvents MPyro0Box As System.Windows.Forms.TextBox
   Friend WithEvents MScor0Box As System.Windows.Forms.TextBox
   Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
   Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
   Friend WithEvents CheckBox16 As System.Windows.Forms.CheckBox
   Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
   Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
   Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
   Friend WithEvents CheckBox17 As System.Windows.Forms.CheckBox
   Friend WithEvents CheckBox18 As System.Windows.Forms.CheckBox
   Friend WithEvents CheckBox19 As System.Windows.Forms.CheckBox
   Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents MBeanBox As System.Windows.Forms.TextBox
    Friend WithEvents lblBeanBox As System.Windows.Forms.Label
    Friend WithEvents MStationStandingBox As System.Windows.Forms.NumericUpDown
    Friend WithEvents MMFeeTaxBox As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblFeeTax As System.Windows.Forms.Label
    Friend WithEvents lblStatStanding As System.Windows.Forms.Label
    Friend WithEvents lblRefEff As System.Windows.Forms.Label
    Friend WithEvents MStationEquipBox As System.Windows.Forms.ComboBox
    Friend WithEvents MRefEffBox As System.Windows.Forms.ComboBox
    Friend WithEvents MRefLvlBox As System.Windows.Forms.ComboBox
    Friend WithEvents lblStatEquip As System.Windows.Forms.Label
    Friend WithEvents lblRefLvl As System.Windows.Forms.Label
    Friend WithEvents MProcessButton As System.Windows.Forms.Button
End Class
