<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOptions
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.OK_Button = New System.Windows.Forms.Button
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.boxLang = New System.Windows.Forms.GroupBox
        Me.butSaveLang = New System.Windows.Forms.Button
        Me.lblLanguage = New System.Windows.Forms.Label
        Me.langConfig = New System.Windows.Forms.TextBox
        Me.comboLang = New System.Windows.Forms.ComboBox
        Me.lblLangVers = New System.Windows.Forms.Label
        Me.boxGeneral = New System.Windows.Forms.GroupBox
        Me.TrackBarOpacity = New System.Windows.Forms.TrackBar
        Me.lblOpacity = New System.Windows.Forms.Label
        Me.CheckBoxTray = New System.Windows.Forms.CheckBox
        Me.CheckBoxToolTips = New System.Windows.Forms.CheckBox
        Me.CheckBoxUpdates = New System.Windows.Forms.CheckBox
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.boxLang.SuspendLayout()
        Me.boxGeneral.SuspendLayout()
        CType(Me.TrackBarOpacity, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(402, 465)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(74, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(4, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(66, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.boxLang)
        Me.TabPage1.Controls.Add(Me.boxGeneral)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(451, 411)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'boxLang
        '
        Me.boxLang.Controls.Add(Me.butSaveLang)
        Me.boxLang.Controls.Add(Me.lblLanguage)
        Me.boxLang.Controls.Add(Me.langConfig)
        Me.boxLang.Controls.Add(Me.comboLang)
        Me.boxLang.Controls.Add(Me.lblLangVers)
        Me.boxLang.Location = New System.Drawing.Point(6, 176)
        Me.boxLang.Name = "boxLang"
        Me.boxLang.Size = New System.Drawing.Size(430, 170)
        Me.boxLang.TabIndex = 2
        Me.boxLang.TabStop = False
        Me.boxLang.Text = "Language Configuration"
        '
        'butSaveLang
        '
        Me.butSaveLang.Location = New System.Drawing.Point(330, 129)
        Me.butSaveLang.Name = "butSaveLang"
        Me.butSaveLang.Size = New System.Drawing.Size(82, 24)
        Me.butSaveLang.TabIndex = 3
        Me.butSaveLang.Text = "Save"
        Me.butSaveLang.UseVisualStyleBackColor = True
        '
        'lblLanguage
        '
        Me.lblLanguage.Location = New System.Drawing.Point(0, 82)
        Me.lblLanguage.Name = "lblLanguage"
        Me.lblLanguage.Size = New System.Drawing.Size(173, 13)
        Me.lblLanguage.TabIndex = 2
        Me.lblLanguage.Text = "Choose Language"
        Me.lblLanguage.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'langConfig
        '
        Me.langConfig.Location = New System.Drawing.Point(179, 46)
        Me.langConfig.Name = "langConfig"
        Me.langConfig.Size = New System.Drawing.Size(233, 20)
        Me.langConfig.TabIndex = 1
        '
        'comboLang
        '
        Me.comboLang.FormattingEnabled = True
        Me.comboLang.Location = New System.Drawing.Point(179, 79)
        Me.comboLang.Name = "comboLang"
        Me.comboLang.Size = New System.Drawing.Size(155, 21)
        Me.comboLang.TabIndex = 1
        '
        'lblLangVers
        '
        Me.lblLangVers.Location = New System.Drawing.Point(13, 49)
        Me.lblLangVers.Name = "lblLangVers"
        Me.lblLangVers.Size = New System.Drawing.Size(160, 13)
        Me.lblLangVers.TabIndex = 0
        Me.lblLangVers.Text = "Current language Version "
        Me.lblLangVers.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'boxGeneral
        '
        Me.boxGeneral.Controls.Add(Me.TrackBarOpacity)
        Me.boxGeneral.Controls.Add(Me.lblOpacity)
        Me.boxGeneral.Controls.Add(Me.CheckBoxTray)
        Me.boxGeneral.Controls.Add(Me.CheckBoxToolTips)
        Me.boxGeneral.Controls.Add(Me.CheckBoxUpdates)
        Me.boxGeneral.Location = New System.Drawing.Point(6, 6)
        Me.boxGeneral.Name = "boxGeneral"
        Me.boxGeneral.Size = New System.Drawing.Size(430, 164)
        Me.boxGeneral.TabIndex = 1
        Me.boxGeneral.TabStop = False
        Me.boxGeneral.Text = "General"
        '
        'TrackBarOpacity
        '
        Me.TrackBarOpacity.BackColor = System.Drawing.Color.White
        Me.TrackBarOpacity.Location = New System.Drawing.Point(319, 63)
        Me.TrackBarOpacity.Maximum = 100
        Me.TrackBarOpacity.Minimum = 10
        Me.TrackBarOpacity.Name = "TrackBarOpacity"
        Me.TrackBarOpacity.Size = New System.Drawing.Size(100, 45)
        Me.TrackBarOpacity.TabIndex = 8
        Me.TrackBarOpacity.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBarOpacity.Value = 100
        '
        'lblOpacity
        '
        Me.lblOpacity.Location = New System.Drawing.Point(246, 63)
        Me.lblOpacity.Name = "lblOpacity"
        Me.lblOpacity.Size = New System.Drawing.Size(67, 18)
        Me.lblOpacity.TabIndex = 7
        Me.lblOpacity.Text = "Opacity"
        Me.lblOpacity.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CheckBoxTray
        '
        Me.CheckBoxTray.AutoSize = True
        Me.CheckBoxTray.Location = New System.Drawing.Point(20, 88)
        Me.CheckBoxTray.Name = "CheckBoxTray"
        Me.CheckBoxTray.Size = New System.Drawing.Size(101, 17)
        Me.CheckBoxTray.TabIndex = 2
        Me.CheckBoxTray.Text = "Show Tray Icon"
        Me.CheckBoxTray.UseVisualStyleBackColor = True
        '
        'CheckBoxToolTips
        '
        Me.CheckBoxToolTips.AutoSize = True
        Me.CheckBoxToolTips.Location = New System.Drawing.Point(20, 65)
        Me.CheckBoxToolTips.Name = "CheckBoxToolTips"
        Me.CheckBoxToolTips.Size = New System.Drawing.Size(93, 17)
        Me.CheckBoxToolTips.TabIndex = 1
        Me.CheckBoxToolTips.Text = "Show Tooltips"
        Me.CheckBoxToolTips.UseVisualStyleBackColor = True
        Me.CheckBoxToolTips.Visible = False
        '
        'CheckBoxUpdates
        '
        Me.CheckBoxUpdates.AutoSize = True
        Me.CheckBoxUpdates.Location = New System.Drawing.Point(20, 42)
        Me.CheckBoxUpdates.Name = "CheckBoxUpdates"
        Me.CheckBoxUpdates.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBoxUpdates.Size = New System.Drawing.Size(160, 17)
        Me.CheckBoxUpdates.TabIndex = 0
        Me.CheckBoxUpdates.Text = "Check for updates at startup"
        Me.CheckBoxUpdates.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Location = New System.Drawing.Point(17, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(459, 437)
        Me.TabControl1.TabIndex = 3
        '
        'frmOptions
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(492, 506)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmOptions"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Settings"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.boxLang.ResumeLayout(False)
        Me.boxLang.PerformLayout()
        Me.boxGeneral.ResumeLayout(False)
        Me.boxGeneral.PerformLayout()
        CType(Me.TrackBarOpacity, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents boxLang As System.Windows.Forms.GroupBox
    Friend WithEvents butSaveLang As System.Windows.Forms.Button
    Friend WithEvents lblLanguage As System.Windows.Forms.Label
    Friend WithEvents langConfig As System.Windows.Forms.TextBox
    Friend WithEvents comboLang As System.Windows.Forms.ComboBox
    Friend WithEvents lblLangVers As System.Windows.Forms.Label
    Friend WithEvents boxGeneral As System.Windows.Forms.GroupBox
    Friend WithEvents TrackBarOpacity As System.Windows.Forms.TrackBar
    Friend WithEvents lblOpacity As System.Windows.Forms.Label
    Friend WithEvents CheckBoxTray As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxToolTips As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxUpdates As System.Windows.Forms.CheckBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl

End Class
