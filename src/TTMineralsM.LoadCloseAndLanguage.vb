' Sets up and translates the minerals form when it loads, and hides it instead of destroying it
' when the user closes it. Loading runs in a fixed order: culture, config, the main window's
' language step, this form's data, then LangMM, which copies the lg strings into control captions.
' After that it fills the skill and station lists and chooses between an empty entry state and
' showing a stored record.
Imports System.Data.OleDb
Imports System.Threading

Partial Public Class TTMineralsM
    Inherits System.Windows.Forms.Form


    Private Sub TTMineralsM_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' Load language
        frmMainMDI.SetCulture()
        ' LangMM only reads the lg values, so every step that can change them has to run before
        ' it.
        Call LoadConfig()
        Call frmMainMDI.Lang()
        Call LoadDataMM()
        Call LangMM()


        'create the tooltips
        Call TooltipSet()

        'Create the list of skill values

        mm1 = 0
        ' Each of these loops adds the integers 0 through 5, which is six items, and leaves its
        ' class-level counter at 6.
        Do While (mm1 <= 5)
            MVeldSkillBox.Items.Add(mm1)
            mm1 += 1
        Loop
        mm2 = 0
        Do While (mm2 <= 5)
            MScorSkillBox.Items.Add(mm2)
            mm2 += 1
        Loop
        mm3 = 0
        Do While (mm3 <= 5)
            MPyroSkillBox.Items.Add(mm3)
            mm3 += 1
        Loop
        mm4 = 0
        Do While (mm4 <= 5)
            MPlagioSkillBox.Items.Add(mm4)
            mm4 += 1
        Loop
        mm5 = 0
        Do While (mm5 <= 5)
            MKernSkillBox.Items.Add(mm5)
            mm5 += 1
        Loop
        mm6 = 0
        Do While (mm6 <= 5)
            MOmberSkillBox.Items.Add(mm6)
            mm6 += 1
        Loop
        mm7 = 0
        Do While (mm7 <= 5)
            MJaspetSkillBox.Items.Add(mm7)
            mm7 += 1
        Loop
        mm8 = 0
        Do While (mm8 <= 5)
            MHemoSkillBox.Items.Add(mm8)
            mm8 += 1
        Loop
        mm9 = 0
        Do While (mm9 <= 5)
            MHedbeSkillBox.Items.Add(mm9)
            mm9 += 1
        Loop
        mm10 = 0
        Do While (mm10 <= 5)
            MGneissSkillBox.Items.Add(mm10)
            mm10 += 1
        Loop
        mm11 = 0
        Do While (mm11 <= 5)
            MOchreSkillBox.Items.Add(mm11)
            mm11 += 1
        Loop
        mm12 = 0
        Do While (mm12 <= 5)
            MSpodSkillBox.Items.Add(mm12)
            mm12 += 1
        Loop
        mm13 = 0
        Do While (mm13 <= 5)
            MCrokSkillBox.Items.Add(mm13)
            mm13 += 1
        Loop
        mm14 = 0
        Do While (mm14 <= 5)
            MBistotSkillBox.Items.Add(mm14)
            mm14 += 1
        Loop
        mm15 = 0
        Do While (mm15 <= 5)
            MArkoSkillBox.Items.Add(mm15)
            mm15 += 1
        Loop
        mm16 = 0
        Do While (mm16 <= 5)
            MMercoSkillBox.Items.Add(mm16)
            mm16 += 1
        Loop

        mm17 = 0
        Do While (mm17 <= 5)
            MRefLvlBox.Items.Add(mm17)
            mm17 += 1
        Loop

        mm18 = 0
        Do While (mm18 <= 5)
            MRefEffBox.Items.Add(mm18)
            mm18 += 1
        Loop

        'Create the list of station equipment values
        MStationEquipBox.Items.Add("35")
        ' Unlike the skill lists, which hold Integer items, these three choices are added as
        ' strings.
        MStationEquipBox.Items.Add("40")
        MStationEquipBox.Items.Add("50")


        ' Display data

        If rownum2 > (dtt2.Rows.Count - 1) Then
            ' A rownum2 past the last row index means there is no record to show. With 3 rows the
            ' last index is 2, so a rownum2 of 3 takes this branch, and an empty table (Count - 1
            ' = -1) sends even a rownum2 of 0 here. Only Save stays enabled, so the user can
            ' create a new entry.
            OK_Button.Enabled = False
            saveButt.Enabled = True
            modifButt.Enabled = False
            deleteButt.Enabled = False
            prevButt.Enabled = True
            nextButt.Enabled = True

            ' Show runs before Focus because a control cannot take focus until its form is
            ' visible.
            Me.Show()
            nickBox.Focus()

        Else : ShowSkill()
        End If

    End Sub

    Private Sub TTmineralsM_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Cancelling the close keeps this form instance and its filled lists alive. The next Show
        ' reuses it without running Load again, so the list items are not added twice.
        e.Cancel = True
        Me.Hide()

    End Sub

    ' Translate interface

    Sub LangMM()

        gboxMinerals.Text = lg9
        lblYield0.Text = lg27
        lblYield5.Text = lg28
        lblYield10.Text = lg29
        lblMineralSkill.Text = lg18
        MResetButton.Text = lg13
        gboxStandingSkill.Text = lg10
        lblStatStanding.Text = lg14
        lblStatEquip.Text = lg15
        lblRefLvl.Text = lg16
        lblRefEff.Text = lg17
        MRefineButton.Text = lg19
        gboxResultWindowM.Text = lg20
        lblLoss.Text = lg21
        lblBaseIsk.Text = lg23
        lblTotalIsk.Text = lg24
        lblTotalIskAdd.Text = lg25
        lblFeeTax.Text = lg84
        ButonCalculIsk.Text = lg26

        label4.Text = lg91
        OK_Button.Text = lg92
        modifButt.Text = lg93
        deleteButt.Text = lg94
        saveButt.Text = lg95

        lblSelOutput.Text = lg96
        ShareBool.Text = lg97
        lblCorpTake.Text = lg98
        lblMembers.Text = lg99
        BuildOutput.Text = lg100

        OptionsToolStripMenuItem.Text = lg40
        ToolStripMenuItem1.Text = lg44
        MMShowTT.Text = lg45
        MMHideTT.Text = lg46
        LanguagesToolStripMenuItem.Text = lg47
        SaveConfigurationToolStripMenuItem.Text = lg82

    End Sub

End Class
