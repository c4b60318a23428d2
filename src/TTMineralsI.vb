' Calculates what a chosen amount of ice yields when refined, what is lost, and what the products
' are worth, on a form whose labels and tooltips come from shared language strings. The refine
' button sets per-unit constants and reads the skill and station inputs, then runs a fixed chain:
' a yield percentage, fee-reduced product counts, waste, display, and finally value. The steps
' pass results through shared variables rather than parameters, so they must run in that order.
' Product prices and the tooltip and language choices are read from row 0 of the shared table dtt,
' and on save the prices are written back through the shared adapter and dataset.
Imports System.Math
Imports System.Threading
Imports System.Globalization
Imports System.Data.OleDb

Public Class TTMineralsI
    ''' <summary>
    ''' Set-up order matters: LoadConfig sets ChoosedLang and the tooltip menu checks before
    ''' frmMainMDI.Lang and LangSI run, and ToolTipSet comes after them so it sees the restored
    ''' SIShowTT check state.
    ''' </summary>
    Private Sub TTMineralsI_Load(ByVal sender As Object, _
 ByVal e As System.EventArgs) Handles MyBase.Load
        frmMainMDI.SetCulture()
        LoadConfig()
        frmMainMDI.Lang()
        LoadDataSI()
        LangSI()
        ToolTipSet()
        ' The order of these twelve names fixes the SelectedIndex values 0 to 11 that the Select
        ' Case in RefineButton_Ice_Click_1 maps to yield tables, so inserting or reordering a name
        ' here shifts every table by one.
        IceList.Items.Add("Blue Ice")
        IceList.Items.Add("Thick Blue Ice")
        IceList.Items.Add("Clear Icicle")
        IceList.Items.Add("Enriched Clear Icicle")
        IceList.Items.Add("Dark Glitter")
        IceList.Items.Add("Gelidus")
        IceList.Items.Add("Glacial Mass")
        IceList.Items.Add("Smooth Glacial Mass")
        IceList.Items.Add("Krystallos")
        IceList.Items.Add("Glare Crust")
        IceList.Items.Add("White Glaze")
        IceList.Items.Add("Pristine White Glaze")

        ' Each of the three skill lists holds 0 to 5 in order, so VariablesConstantes_Ice can take
        ' SelectedIndex directly as the level.
        For is1 = 0 To 5
            RefiningEfficiencyBox_Ice.Items.Add(is1)
        Next

        For is2 = 0 To 5
            RefiningLvlBox_Ice.Items.Add(is2)
        Next

        For is3 = 0 To 5
            IceSkillBox.Items.Add(is3)
        Next

        ' Equipment entries are text; VariablesConstantes_Ice turns the chosen one into a number
        ' with Val and MoteurCalcul_Ice adds it straight onto the yield percentage, e.g. 35 plus
        ' 37.5 with no skills gives 72.5.
        Station_Equipment_Ice.Items.Add("35")
        Station_Equipment_Ice.Items.Add("40")
        Station_Equipment_Ice.Items.Add("50")
    End Sub
#Region "TooTip,Language"
    Private Sub TTmineralsI_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Cancelling the close and hiding the form keeps this instance, its inputs and its last
        ' results for the next time it is shown.
        e.Cancel = True
        Me.Hide()
    End Sub
    ''' <summary>
    ''' Copies the current lg strings onto labels, buttons and menus; the language menu calls it
    ''' again so the form follows newly loaded strings.
    ''' </summary>
    Public Sub LangSI()
        gboxIce.Text = lg32
        gboxStandingSkill.Text = lg10
        lblUnitToRefine.Text = lg11
        Reset_Value_Ice.Text = lg13
        lblStatStanding.Text = lg14
        lblStatEquip.Text = lg15
        lblRefLvl.Text = lg16
        lblRefEff.Text = lg17
        lblIceSkill.Text = lg33
        RefineButton_Ice.Text = lg19
        ResultWindowice.Text = lg20
        lblLoss.Text = lg21
        lblRefinedVolume.Text = lg22
        lblBaseIsk.Text = lg23
        lblTotalIsk.Text = lg24
        lblTotalIskAdd.Text = lg25
        ButonCalculIsk_Ice.Text = lg26
        lblFeeTax.Text = lg84
        OptionsToolStripMenuItem.Text = lg39
        ToolStripMenuItem1.Text = lg44
        SIShowTT.Text = lg45
        SIHideTT.Text = lg46
        LanguagesToolStripMenuItem.Text = lg47
        SaveConfigurationToolStripMenuItem.Text = lg82
    End Sub
    Public Sub ToolTipSet()
        ' Tooltips are only assigned while the show option is checked; hiding works through
        ' ToolTip.Active instead of clearing them, so texts assigned earlier stay attached but
        ' inactive.
        If SIShowTT.Checked = True Then
            ToolTip.SetToolTip(IceList, lg51)
            ToolTip.SetToolTip(MontantIce, lg11)
            ToolTip.SetToolTip(Reset_Value_Ice, lg54)
            ToolTip.SetToolTip(Station_Standing_Ice, lg55)
            ToolTip.SetToolTip(Station_Equipment_Ice, lg56)
            ToolTip.SetToolTip(RefiningLvlBox_Ice, lg57)
            ToolTip.SetToolTip(RefiningEfficiencyBox_Ice, lg58)
            ToolTip.SetToolTip(IceSkillBox, lg35)
            ToolTip.SetToolTip(RefineButton_Ice, lg60)
            ToolTip.SetToolTip(Ref_Volume_Ice, lg80)
            ToolTip.SetToolTip(ResultWindowice, lg62)
            ToolTip.SetToolTip(ButonCalculIsk_Ice, lg63)
            ToolTip.SetToolTip(SIFeeTaxBox, lg85)
        End If
    End Sub
    ''' <summary>
    ''' The two menu items act as a toggle, and SIToolTip mirrors the choice in the same variable
    ''' LoadConfig fills from cfgToolTipSI.
    ''' </summary>
    Private Sub SIShowTT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SIShowTT.Click
        ToolTip.Active = True
        SIShowTT.Checked = True
        SIHideTT.Checked = False
        ToolTipSet()
        SIToolTip = True
    End Sub
    Private Sub SIHideTT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SIHideTT.Click
        ' Deactivating the ToolTip component is what hides the texts, since ToolTipSet does
        ' nothing while SIShowTT is unchecked.
        ToolTip.Active = False
        SIShowTT.Checked = False
        SIHideTT.Checked = True
        ToolTipSet()
        SIToolTip = False
    End Sub
    Private Sub LanguagesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LanguagesToolStripMenuItem.Click
        ' The dialog opens in the lang folder beside the executable and accepts only an existing
        ' single .emt file.
        Dim sInitialPath As String = Application.StartupPath.ToString & "\lang\"
        Try
            With frmMainMDI.odlgTextFile
                .CheckFileExists = True
                .CheckPathExists = True
                .DefaultExt = "emt"
                .DereferenceLinks = True
                .Filter = "Lang Files (*.emt)|*.emt"
                .Multiselect = False
                .RestoreDirectory = True
                .ShowHelp = True
                .ShowReadOnly = False
                .ReadOnlyChecked = False
                .InitialDirectory = sInitialPath
                .Title = lg81
                .ValidateNames = True
                ' Only an OK result changes ChoosedLang; a cancelled dialog leaves the current
                ' language file in place.
                If .ShowDialog() = DialogResult.OK Then
                    Try
                        ChoosedLang = .FileName
                    Catch ex As Exception
                        Throw ex
                    End Try
                End If
            End With
        Catch ex As Exception
            ' Any error from setting up or showing the dialog is reported in a message box, and
            ' the handler carries on to the reload steps.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, frmMainMDI.Text)
        End Try
        ' These reload steps run whether or not a new file was picked, so a cancel simply
        ' reapplies the current language and tooltips.
        frmMainMDI.Lang()
        frmMainMDI.SetCulture()
        LangSI()
        ToolTipSet()
    End Sub
#End Region
#Region "Config,Save,Load"
    Private Sub LoadConfig()
        ' Both settings come from the first row of dtt, so the table must already hold at least
        ' one row when the form loads.
        SIToolTip = dtt.Rows(0).Item("cfgToolTipSI")
        ChoosedLang = dtt.Rows(0).Item("cfgLang")
        ' The two menu checks are always set opposite each other so exactly one reflects the
        ' stored tooltip choice.
        If SIToolTip = True Then
            SIShowTT.Checked = True
            SIHideTT.Checked = False
        Else
            SIHideTT.Checked = True
            SIShowTT.Checked = False
        End If
    End Sub
    Private Sub SaveConfigurationToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveConfigurationToolStripMenuItem.Click
        ' Saves the main configuration first, then this form's prices.
        frmMainMDI.SaveConfig()
        SaveDataSI()
    End Sub
    Public Sub LoadDataSI()
        ' Prices go from the data row into the numeric boxes through Text; CalculIsk_Ice later
        ' reads them back through Value.
        HWaterIskBaseBox_Ice.Text = dtt.Rows(0).Item("HWaterIsk")
        HelISoIskBaseBox_Ice.Text = dtt.Rows(0).Item("HelIsoIsk")
        StrontIskBaseBox_Ice.Text = dtt.Rows(0).Item("StrontIsk")
        LiOzoneIskBaseBox_Ice.Text = dtt.Rows(0).Item("LiOzoneIsk")
        OxyIsoIskBaseBox_Ice.Text = dtt.Rows(0).Item("OxyIsoIsk")
        NitroIsoIskBaseBox_Ice.Text = dtt.Rows(0).Item("NitroIsoIsk")
        HydroIsoIskBaseBox_Ice.Text = dtt.Rows(0).Item("HydroIsoIsk")
    End Sub
    Public Sub SaveDataSI()
        ' Prices are written to row 0 of tblData in the dataset rather than to dtt.
        dtr = dts.Tables("tblData").Rows(0)
        dtr("HWaterIsk") = HWaterIskBaseBox_Ice.Value
        dtr("HelIsoIsk") = HelISoIskBaseBox_Ice.Value
        dtr("StrontIsk") = StrontIskBaseBox_Ice.Value
        dtr("LiOzoneIsk") = LiOzoneIskBaseBox_Ice.Value
        dtr("OxyIsoIsk") = OxyIsoIskBaseBox_Ice.Value
        dtr("NitroIsoIsk") = NitroIsoIskBaseBox_Ice.Value
        dtr("HydroIsoIsk") = HydroIsoIskBaseBox_Ice.Value
        ' The command builder is attached to the adapter so that Update has commands for writing
        ' the changed row back to the database.
        cmdb = New OleDb.OleDbCommandBuilder(dta)
        dta.Update(dts, "tblData")
        ' After the write the table is cleared and refilled, and dtt is pointed at the refreshed
        ' table so later reads by LoadConfig and LoadDataSI see the stored values.
        dts.Clear()
        dta.Fill(dts, "tblData")
        dtt = dts.Tables("tblData")
    End Sub
#End Region
#Region "Ice Refining Button RefineButton_Ice_Click_1" 
    Private Sub RefineButton_Ice_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles RefineButton_Ice.Click
        ' Ice_Ref is the number of units per refining batch: MoteurFinal_Ice divides the amount by
        ' it and drops fractions, and TestMontant_Ice uses it as the minimum amount.
        Ice_Ref = 1.0
        ' One unit of ice counts as 1000 in volume, and each product has its own per-unit volume
        ' that Affiche_Result_Ice uses for the refined volume.
        VolM3Base_Ice = 1000.0
        HWaterM3 = 0.4
        LiOzoneM3 = 0.4
        StrontM3 = 3.0
        OxyIsoM3 = 0.15
        HelIsoM3 = 0.15
        NitroIsoM3 = 0.15
        HydroIsoM3 = 0.15
        ' VerifData_Ice only warns when nothing is chosen; with SelectedIndex -1 no Case below
        ' matches, so the previous results stay on screen.
        VerifData_Ice()
        ' The fee is held to 0..100; any value above 0 later replaces the standing-based fee
        ' inside MoteurFinal_Ice.
        SIFeeTax = Val(SIFeeTaxBox.Value)
        If SIFeeTax > 100 Then
            SIFeeTax = 100.0
        ElseIf SIFeeTax <= 0 Then
            SIFeeTax = 0.0
        End If
        ' Standing is held to -10..10 before VariablesConstantes_Ice turns it into a fee.
        If Station_Standing_Ice.Value > 10 Then
            Station_Standing_Ice.Value = 10
        ElseIf Station_Standing_Ice.Value <= -10 Then
            Station_Standing_Ice.Value = -10
        End If
        ' Every Case runs the same steps and differs only in the per-unit base yields; base values
        ' must be set before MoteurCalcul_Ice, and MoteurFinal_Ice must run before waste, display
        ' and value, because each step reads the shared variables the previous one wrote.
        Select Case IceList.SelectedIndex
            Case 0
                ' Only this Case also sets MineralIce_Ref.
                MineralIce_Ref = Ice_Ref
                ' Val reads the leading number of the text and gives 0 for empty text, which
                ' TestMontant_Ice then refuses.
                Montant_Ice = Val(MontantIce.Text)
                TestMontant_Ice()
                ' Skill, equipment and fee values are read after the amount check, so a refused
                ' amount still runs the full chain with every count at 0.
                VariablesConstantes_Ice()
                ' Ice
                Base_HWaterV = 50.0
                Base_LiOzoneV = 25.0
                Base_StrontV = 1.0
                Base_OxyIsoV = 300.0
                Base_HelIsoV = 0.0
                Base_NitroIsoV = 0.0
                Base_HydroIsoV = 0.0
                'Caluls du Ice
                MoteurCalcul_Ice()
                ' Final_Ref_Ice is the batch size MoteurFinal_Ice divides by; at 72.5% yield, 10
                ' units and a 5% fee, the 50-per-unit base below becomes Int(10 * 36.25 * 0.95) =
                ' 344.
                Final_Ref_Ice = Ice_Ref
                MoteurFinal_Ice()
                ' Input volume is units times 1000, e.g. 10 units give 10000.
                VolM3_Ice = Montant_Ice * VolM3Base_Ice
                ' Refined total is the sum of all seven product counts times 0.01, e.g. counts
                ' summing to 600 give 6.
                RefinedM3_Ice = (RHwater + RLiOzone + RStront + _
                                    ROxyIso + RHelIso + RNitroIso + _
                                    RHydroIso) * 0.01
                ' Waste needs the counts just computed; Affiche_Result_Ice then writes the counts
                ' into the boxes that CalculIsk_Ice reads back for the value.
                CalculWaste_Ice()
                Affiche_Result_Ice()
                CalculIsk_Ice()
            ' Same steps as Case 0 with larger base yields, and MineralIce_Ref keeps whatever
            ' value it already had.
            Case 1
                Montant_Ice = Val(MontantIce.Text)
                TestMontant_Ice()
                VariablesConstantes_Ice()
                ' Ice
                Base_HWaterV = 75.0
                Base_LiOzoneV = 40.0
                Base_StrontV = 1.0
                Base_OxyIsoV = 350.0
                Base_HelIsoV = 0.0
                Base_NitroIsoV = 0.0
                Base_HydroIsoV = 0.0
                'Caluls du Ice
                MoteurCalcul_Ice()
                Final_Ref_Ice = Ice_Ref
                MoteurFinal_Ice()
                VolM3_Ice = Montant_Ice * VolM3Base_Ice
                RefinedM3_Ice = (RHwater + RLiOzone + RStront + _
                                    ROxyIso + RHelIso + RNitroIso + _
                                    RHydroIso) * 0.01
                CalculWaste_Ice()
                Affiche_Result_Ice()
                CalculIsk_Ice()
            ' Same small water, ozone and strontium yields as Case 0, with the 300 main yield
            ' moved to Base_HelIsoV.
            Case 2
                Montant_Ice = Val(MontantIce.Text)
                TestMontant_Ice()
                VariablesConstantes_Ice()
                ' Ice
                Base_HWaterV = 50.0
                Base_LiOzoneV = 25.0
                Base_StrontV = 1.0
                Base_OxyIsoV = 0.0
                Base_HelIsoV = 300.0
                Base_NitroIsoV = 0.0
                Base_HydroIsoV = 0.0
                'Caluls du Ice
                MoteurCalcul_Ice()
                Final_Ref_Ice = Ice_Ref
                MoteurFinal_Ice()
                VolM3_Ice = Montant_Ice * VolM3Base_Ice
                RefinedM3_Ice = (RHwater + RLiOzone + RStront + _
                                    ROxyIso + RHelIso + RNitroIso + _
                                    RHydroIso) * 0.01
                CalculWaste_Ice()
                Affiche_Result_Ice()
                CalculIsk_Ice()
            ' Larger version of Case 2, with 350 on Base_HelIsoV.
            Case 3
                Montant_Ice = Val(MontantIce.Text)
                TestMontant_Ice()
                VariablesConstantes_Ice()
                ' Ice
                Base_HWaterV = 75.0
                Base_LiOzoneV = 40.0
                Base_StrontV = 1.0
                Base_OxyIsoV = 0.0
                Base_HelIsoV = 350.0
                Base_NitroIsoV = 0.0
                Base_HydroIsoV = 0.0
                'Caluls du Ice
                MoteurCalcul_Ice()
                Final_Ref_Ice = Ice_Ref
                MoteurFinal_Ice()
                VolM3_Ice = Montant_Ice * VolM3Base_Ice
                RefinedM3_Ice = (RHwater + RLiOzone + RStront + _
                                    ROxyIso + RHelIso + RNitroIso + _
                                    RHydroIso) * 0.01
                CalculWaste_Ice()
                Affiche_Result_Ice()
                CalculIsk_Ice()
            ' This entry yields only the first three products, with Base_LiOzoneV the largest at
            ' 1000 per unit.
            Case 4
                Montant_Ice = Val(MontantIce.Text)
                TestMontant_Ice()
                VariablesConstantes_Ice()
                ' Ice
                Base_HWaterV = 500.0
                Base_LiOzoneV = 1000.0
                Base_StrontV = 50.0
                Base_OxyIsoV = 0.0
                Base_HelIsoV = 0.0
                Base_NitroIsoV = 0.0
                Base_HydroIsoV = 0.0
                'Caluls du Ice
                MoteurCalcul_Ice()
                Final_Ref_Ice = Ice_Ref
                MoteurFinal_Ice()
                VolM3_Ice = Montant_Ice * VolM3Base_Ice
                RefinedM3_Ice = (RHwater + RLiOzone + RStront + _
                                    ROxyIso + RHelIso + RNitroIso + _
                                    RHydroIso) * 0.01
                CalculWaste_Ice()
                Affiche_Result_Ice()
                CalculIsk_Ice()
            ' Again only the first three products, with Base_StrontV at 75 per unit.
            Case 5
                Montant_Ice = Val(MontantIce.Text)
                TestMontant_Ice()
                VariablesConstantes_Ice()
                Base_HWaterV = 250.0
                Base_LiOzoneV = 500.0
                Base_StrontV = 75.0
                Base_OxyIsoV = 0.0
                Base_HelIsoV = 0.0
                Base_NitroIsoV = 0.0
                Base_HydroIsoV = 0.0
                'Caluls du Ice
                MoteurCalcul_Ice()
                Final_Ref_Ice = Ice_Ref
                MoteurFinal_Ice()
                VolM3_Ice = Montant_Ice * VolM3Base_Ice
                RefinedM3_Ice = (RHwater + RLiOzone + RStront + _
                                    ROxyIso + RHelIso + RNitroIso + _
                                    RHydroIso) * 0.01
                CalculWaste_Ice()
                Affiche_Result_Ice()
                CalculIsk_Ice()
            ' Cases 6 and 7 put the main yield on Base_HydroIsoV, 300 and 350 per unit.
            Case 6
                Montant_Ice = Val(MontantIce.Text)
                TestMontant_Ice()
                VariablesConstantes_Ice()
                ' Ice
                Base_HWaterV = 50.0
                Base_LiOzoneV = 25.0
                Base_StrontV = 1.0
                Base_OxyIsoV = 0.0
                Base_HelIsoV = 0.0
                Base_NitroIsoV = 0.0
                Base_HydroIsoV = 300.0
                'Caluls du Ice
                MoteurCalcul_Ice()
                Final_Ref_Ice = Ice_Ref
                MoteurFinal_Ice()
                VolM3_Ice = Montant_Ice * VolM3Base_Ice
                RefinedM3_Ice = (RHwater + RLiOzone + RStront + _
                                    ROxyIso + RHelIso + RNitroIso + _
                                    RHydroIso) * 0.01
                CalculWaste_Ice()
                Affiche_Result_Ice()
                CalculIsk_Ice()
            Case 7
                Montant_Ice = Val(MontantIce.Text)
                TestMontant_Ice()
                VariablesConstantes_Ice()
                ' Ice
                Base_HWaterV = 75.0
                Base_LiOzoneV = 40.0
                Base_StrontV = 1.0
                Base_OxyIsoV = 0.0
                Base_HelIsoV = 0.0
                Base_NitroIsoV = 0.0
                Base_HydroIsoV = 350.0
                'Caluls du Ice
                MoteurCalcul_Ice()
                Final_Ref_Ice = Ice_Ref
                MoteurFinal_Ice()
                VolM3_Ice = Montant_Ice * VolM3Base_Ice
                RefinedM3_Ice = (RHwater + RLiOzone + RStront + _
                                    ROxyIso + RHelIso + RNitroIso + _
                                    RHydroIso) * 0.01
                CalculWaste_Ice()
                Affiche_Result_Ice()
                CalculIsk_Ice()
            ' Only the first three products again, with Base_LiOzoneV and Base_StrontV at 250 and
            ' 100.
            Case 8
                Montant_Ice = Val(MontantIce.Text)
                TestMontant_Ice()
                VariablesConstantes_Ice()
                Base_HWaterV = 100.0
                Base_LiOzoneV = 250.0
                Base_StrontV = 100.0
                Base_OxyIsoV = 0.0
                Base_HelIsoV = 0.0
                Base_NitroIsoV = 0.0
                Base_HydroIsoV = 0.0
                MoteurCalcul_Ice()
                Final_Ref_Ice = Ice_Ref
                MoteurFinal_Ice()
                VolM3_Ice = Montant_Ice * VolM3Base_Ice
                RefinedM3_Ice = (RHwater + RLiOzone + RStront + _
                                    ROxyIso + RHelIso + RNitroIso + _
                                    RHydroIso) * 0.01
                CalculWaste_Ice()
                Affiche_Result_Ice()
                CalculIsk_Ice()
            ' Only the first three products, with Base_HWaterV the largest at 1000 per unit.
            Case 9
                Montant_Ice = Val(MontantIce.Text)
                TestMontant_Ice()
                VariablesConstantes_Ice()
                Base_HWaterV = 1000.0
                Base_LiOzoneV = 500.0
                Base_StrontV = 25.0
                Base_OxyIsoV = 0.0
                Base_HelIsoV = 0.0
                Base_NitroIsoV = 0.0
                Base_HydroIsoV = 0.0
                MoteurCalcul_Ice()
                Final_Ref_Ice = Ice_Ref
                MoteurFinal_Ice()
                VolM3_Ice = Montant_Ice * VolM3Base_Ice
                RefinedM3_Ice = (RHwater + RLiOzone + RStront + _
                                    ROxyIso + RHelIso + RNitroIso + _
                                    RHydroIso) * 0.01
                CalculWaste_Ice()
                Affiche_Result_Ice()
                CalculIsk_Ice()
            ' Cases 10 and 11 put the main yield on Base_NitroIsoV, 300 and 350 per unit.
            Case 10
                Montant_Ice = Val(MontantIce.Text)
                TestMontant_Ice()
                VariablesConstantes_Ice()
                ' Ice
                Base_HWaterV = 50.0
                Base_LiOzoneV = 25.0
                Base_StrontV = 1.0
                Base_OxyIsoV = 0.0
                Base_HelIsoV = 0.0
                Base_NitroIsoV = 300.0
                Base_HydroIsoV = 0.0
                'Caluls du Ice
                MoteurCalcul_Ice()
                Final_Ref_Ice = Ice_Ref
                MoteurFinal_Ice()
                VolM3_Ice = Montant_Ice * VolM3Base_Ice
                RefinedM3_Ice = (RHwater + RLiOzone + RStront + _
                                    ROxyIso + RHelIso + RNitroIso + _
                                    RHydroIso) * 0.01
                CalculWaste_Ice()
                Affiche_Result_Ice()
                CalculIsk_Ice()
            Case 11
                Montant_Ice = Val(MontantIce.Text)
                TestMontant_Ice()
                VariablesConstantes_Ice()
                ' Ice
                Base_HWaterV = 75.0
                Base_LiOzoneV = 40.0
                Base_StrontV = 1.0
                Base_OxyIsoV = 0.0
                Base_HelIsoV = 0.0
                Base_NitroIsoV = 350.0
                Base_HydroIsoV = 0.0
                'Caluls du Ice
                MoteurCalcul_Ice()
                Final_Ref_Ice = Ice_Ref
                MoteurFinal_Ice()
                VolM3_Ice = Montant_Ice * VolM3Base_Ice
                RefinedM3_Ice = (RHwater + RLiOzone + RStront + _
                                    ROxyIso + RHelIso + RNitroIso + _
                                    RHydroIso) * 0.01
                CalculWaste_Ice()
                Affiche_Result_Ice()
                CalculIsk_Ice()
        End Select
    End Sub
#End Region
#Region "Ice Refining Button Reset_Value_Ice_Click_1"
    ''' <summary>
    ''' Clears the amount and every count, waste and value box but leaves the price boxes and skill
    ''' choices; on the next run the empty amount is refused by TestMontant_Ice, and CalculIsk_Ice
    ''' reads empty count boxes as 0.
    ''' </summary>
    Private Sub Reset_Value_Ice_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles Reset_Value_Ice.Click
        MontantIce.Text = ""
        HWaterBox_Ice.Text = ""
        LiOzoneBox_Ice.Text = ""
        StrontBox_Ice.Text = ""
        OxyIsoBox_Ice.Text = ""
        HelIsoBox_Ice.Text = ""
        NitroIsoBox_Ice.Text = ""
        HydroIsoBox_Ice.Text = ""
        WHWaterBox_Ice.Text = ""
        WLiOzoneBox_Ice.Text = ""
        WStrontBox_Ice.Text = ""
        WOxyIsoBox_Ice.Text = ""
        WHelIsoBox_Ice.Text = ""
        WNitroIsoBox_Ice.Text = ""
        WHydroIsoBox_Ice.Text = ""
        HWaterIskFinalBox_Ice.Text = ""
        NitroIsoIskFinalBox_Ice.Text = ""
        OxyIsoIskFinalBox_Ice.Text = ""
        LiOzoneIskFinalBox_Ice.Text = ""
        StrontIskFinalBox_Ice.Text = ""
        HelIsoIskFinalBox_Ice.Text = ""
        HydroIsoIskFinalBox_Ice.Text = ""
        TotalIskValueBox_Ice.Text = ""
        Ref_Volume_Ice.Text = ""
        Station_Standing_Ice.Text = ""
    End Sub
#End Region
#Region "Ice Refining Button RefiningLvlBox_Ice_SelectedIndexChanged_1"
    ''' <summary>
    ''' Below level 5 the efficiency box is disabled and set to 0; reaching level 5 enables it
    ''' again.
    ''' </summary>
    Private Sub RefiningLvlBox_Ice_SelectedIndexChanged_1(ByVal sender As Object, ByVal e As EventArgs) Handles RefiningLvlBox_Ice.SelectedIndexChanged
        If Val(RefiningLvlBox_Ice.Text) < 5 Then
            RefiningEfficiencyBox_Ice.Enabled = 0
            RefiningEfficiencyBox_Ice.Text = "0"
        Else
            RefiningEfficiencyBox_Ice.Enabled = 1
        End If
    End Sub
#End Region
#Region "Ice Refining VerifData_Ice, Ces logues "
    Public Sub VerifData_Ice()
        ' Only the upper end of standing is capped here; the refine handler clamps both ends
        ' afterward.
        If Val(Station_Standing_Ice.Text) > 10 Then
            Station_Standing_Ice.Text = 10
        End If

        ' Shows a message only and does not stop the caller.
        If IceList.SelectedIndex < 0 Or _
        IceList.SelectedIndex > 47 Then
            MsgBox("Hey !! Nothing was selected to refine !!", _
            MsgBoxStyle.Information)
        End If
    End Sub
    Public Sub TestMontant_Ice()
        ' Ice_Ref is 1, so fewer than one unit is refused and the box and amount are set to 0.
        If Val(MontantIce.Text) < Ice_Ref Then
            MsgBox("Minimum " & Ice_Ref & " Units to refine", MsgBoxStyle.Information)
            ' Setting the amount to 0 lets the run continue with every count at 0 instead of
            ' aborting.
            MontantIce.Text = 0
            Montant_Ice = 0
        End If
    End Sub
    Public Sub VariablesConstantes_Ice()
        ' SelectedIndex is -1 when nothing is picked, and any index outside 0..5 falls back to
        ' level 0.
        IceSkill = IceSkillBox.SelectedIndex
        If IceSkill < 0 Or _
        IceSkill > 5 Then
            IceSkill = 0.0
        End If
        RefiningEfficiency_Ice = RefiningEfficiencyBox_Ice.SelectedIndex
        If RefiningEfficiency_Ice < 0 Or _
        RefiningEfficiency_Ice > 5 Then
            RefiningEfficiency_Ice = 0.0
        End If
        RefiningLvl_Ice = RefiningLvlBox_Ice.SelectedIndex
        If RefiningLvl_Ice < 0 Or _
        RefiningLvl_Ice > 5 Then
            RefiningLvl_Ice = 0.0
        End If
        ' Empty equipment text gives 0 through Val.
        Station_Equipment_Var = Val(Station_Equipment_Ice.Text)
        ' Base percentage that MoteurCalcul_Ice scales by the three skills before adding
        ' equipment.
        Recycl_Const = 37.5
        ' While Station_Fee_Test is 0 the fee falls 0.75 per standing point from 5: standing 2
        ' gives 3.5, -10 gives 12.5, and 6.67 or more goes below 0; otherwise the previous
        ' Station_Fee is kept.
        If Station_Fee_Test = 0 Then
            Station_Fee = 5.0 - Val(Station_Standing_Ice.Value) * 0.75
        End If
        ' Negative fees from high standing are raised to 0.
        If Station_Fee < 0 Then
            Station_Fee = 0.0
        End If
    End Sub
#End Region
#Region "Ice Refining CalculIsk_Ice, Affiche_Result_Ice"
    ''' <summary>
    ''' Reads the counts back from the boxes rather than from the last calculation, so hand-edited
    ''' counts are valued too; non-numeric or empty text, such as the blank a zero becomes in
    ''' Affiche_Result_Ice, is taken as 0 and the box is set to 0.
    ''' </summary>
    Public Sub CalculIsk_Ice()
        If Not IsNumeric(HWaterBox_Ice.Text) Then
            RHwater = 0.0
            HWaterBox_Ice.Text = 0
        Else
            RHwater = CDbl(HWaterBox_Ice.Text)
        End If
        If Not IsNumeric(NitroIsoBox_Ice.Text) Then
            RNitroIso = 0.0
            NitroIsoBox_Ice.Text = 0
        Else
            RNitroIso = CDbl(NitroIsoBox_Ice.Text)
        End If
        If Not IsNumeric(OxyIsoBox_Ice.Text) Then
            ROxyIso = 0.0
            OxyIsoBox_Ice.Text = 0
        Else
            ROxyIso = CDbl(OxyIsoBox_Ice.Text)
        End If
        If Not IsNumeric(LiOzoneBox_Ice.Text) Then
            RLiOzone = 0.0
            LiOzoneBox_Ice.Text = 0
        Else
            RLiOzone = CDbl(LiOzoneBox_Ice.Text)
        End If
        If Not IsNumeric(StrontBox_Ice.Text) Then
            RStront = 0.0
            StrontBox_Ice.Text = 0
        Else
            RStront = CDbl(StrontBox_Ice.Text)
        End If
        If Not IsNumeric(HelIsoBox_Ice.Text) Then
            RHelIso = 0.0
            HelIsoBox_Ice.Text = 0
        Else
            RHelIso = CDbl(HelIsoBox_Ice.Text)
        End If
        If Not IsNumeric(HydroIsoBox_Ice.Text) Then
            RHydroIso = 0.0
            HydroIsoBox_Ice.Text = 0
        Else
            RHydroIso = CDbl(HydroIsoBox_Ice.Text)
        End If
        ' Each product's value is its price per unit times its count, e.g. 344 units at 250.5 give
        ' 86172.00; the total adds all seven.
        HWaterIskBase = HWaterIskBaseBox_Ice.Value
        NitroIsoIskBase = NitroIsoIskBaseBox_Ice.Value
        OxyIsoIskBase = OxyIsoIskBaseBox_Ice.Value
        LiOzoneIskBase = LiOzoneIskBaseBox_Ice.Value
        StrontIskBase = StrontIskBaseBox_Ice.Value
        HelIsoIskBase = HelISoIskBaseBox_Ice.Value
        HydroIsoIskBase = HydroIsoIskBaseBox_Ice.Value
        HWaterIskFinal = HWaterIskBase * RHwater
        NitroIsoIskFinal = NitroIsoIskBase * RNitroIso
        OxyIsoIskFinal = OxyIsoIskBase * ROxyIso
        LiOzoneIskFinal = LiOzoneIskBase * RLiOzone
        StrontIskFinal = StrontIskBase * RStront
        HelIsoIskFinal = HelIsoIskBase * RHelIso
        HydroIsoIskFinal = HydroIsoIskBase * RHydroIso
        TotalIskValue_Ice = HWaterIskFinal + NitroIsoIskFinal + _
                            OxyIsoIskFinal + LiOzoneIskFinal + _
                            StrontIskFinal + HelIsoIskFinal + _
                            HydroIsoIskFinal
        ' Values are rounded to two places and shown with group separators and two decimals.
        HWaterIskFinalBox_Ice.Text = Format(System.Math.Round(HWaterIskFinal, 2), "##,0.00")
        LiOzoneIskFinalBox_Ice.Text = Format(System.Math.Round(LiOzoneIskFinal, 2), "##,0.00")
        StrontIskFinalBox_Ice.Text = Format(System.Math.Round(StrontIskFinal, 2), "##,0.00")
        OxyIsoIskFinalBox_Ice.Text = Format(System.Math.Round(OxyIsoIskFinal, 2), "##,0.00")
        HelIsoIskFinalBox_Ice.Text = Format(System.Math.Round(HelIsoIskFinal, 2), "##,0.00")
        NitroIsoIskFinalBox_Ice.Text = Format(System.Math.Round(NitroIsoIskFinal, 2), "##,0.00")
        HydroIsoIskFinalBox_Ice.Text = Format(System.Math.Round(HydroIsoIskFinal, 2), "##,0.00")
        TotalIskValueBox_Ice.Text = Format(System.Math.Round(TotalIskValue_Ice, 2), "##,0.00")
    End Sub
    ''' <summary>
    ''' Counts are rounded to whole numbers and shown with group separators; with this pattern a
    ''' zero prints as empty text.
    ''' </summary>
    Public Sub Affiche_Result_Ice()
        HWaterBox_Ice.Text = _
        Format(System.Math.Round(RHwater, 0), "##,##")
        LiOzoneBox_Ice.Text = _
        Format(System.Math.Round(RLiOzone, 0), "##,##")
        StrontBox_Ice.Text = _
        Format(System.Math.Round(RStront, 0), "##,##")
        OxyIsoBox_Ice.Text = _
        Format(System.Math.Round(ROxyIso, 0), "##,##")
        HelIsoBox_Ice.Text = _
        Format(System.Math.Round(RHelIso, 0), "##,##")
        NitroIsoBox_Ice.Text = _
        Format(System.Math.Round(RNitroIso, 0), "##,##")
        HydroIsoBox_Ice.Text = _
        Format(System.Math.Round(RHydroIso, 0), "##,##")
        ' Refined volume is each count times its per-unit volume set by the refine handler, e.g.
        ' 344 of a 0.4 product alone gives 137.6, shown rounded to a whole number.
        Ref_Volume_Ice.Text = Format(HWaterM3 * RHwater + LiOzoneM3 * RLiOzone + _
                              StrontM3 * RStront + OxyIsoM3 * ROxyIso + _
                              HelIsoM3 * RHelIso + NitroIsoM3 * RNitroIso + _
                              HydroIsoM3 * RHydroIso, "##,##")
        ' Waste figures come from CalculWaste_Ice, so it must run before this method.
        WHWaterBox_Ice.Text = _
        Format(System.Math.Round(WHwater, 0), "##,##")
        WLiOzoneBox_Ice.Text = _
        Format(System.Math.Round(WLiOzone, 0), "##,##")
        WStrontBox_Ice.Text = _
        Format(System.Math.Round(WStront, 0), "##,##")
        WOxyIsoBox_Ice.Text = _
        Format(System.Math.Round(WOxyIso, 0), "##,##")
        WHelIsoBox_Ice.Text = _
        Format(System.Math.Round(WHelIso, 0), "##,##")
        WNitroIsoBox_Ice.Text = _
        Format(System.Math.Round(WNItroIso, 0), "##,##")
        WHydroIsoBox_Ice.Text = _
        Format(System.Math.Round(WHydroIso, 0), "##,##")
    End Sub
#End Region
#Region "Ice Refining Button ButonCalculIsk_Ice_Click_1"
    ''' <summary>
    ''' Recomputes values only, so changed prices or edited counts can be priced without refining
    ''' again.
    ''' </summary>
    Private Sub ButonCalculIsk_Ice_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles ButonCalculIsk_Ice.Click
        CalculIsk_Ice()
    End Sub
#End Region
    Private Sub SIFeeTaxBox_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SIFeeTaxBox.ValueChanged
        ' Whole numbers at the 0 and 100 ends, one decimal in between.
        If Val(SIFeeTaxBox.Value) = 100.0 Or _
        Val(SIFeeTaxBox.Value) = 0.0 Then
            SIFeeTaxBox.DecimalPlaces = 0
        Else
            SIFeeTaxBox.DecimalPlaces = 1
        End If
    End Sub
    Private Sub Station_Standing_Ice_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Station_Standing_Ice.ValueChanged
        ' No decimals at -10, 0 and 10, two decimals at any other standing.
        If Val(Station_Standing_Ice.Value) = 10.0 Or _
                    Val(Station_Standing_Ice.Value) = 0.0 Or _
                    Val(Station_Standing_Ice.Value) = -10.0 Then
            Station_Standing_Ice.DecimalPlaces = 0
        Else
            Station_Standing_Ice.DecimalPlaces = 2
        End If
    End Sub
#Region "Ice Refining MoteurCalcul_Ice, MoteurFinal_Ice"
    ''' <summary>
    ''' Builds one yield percentage for all seven products: equipment plus 37.5 scaled by 2% per
    ''' level, 4% per efficiency level and 5% per skill level; with equipment 35 and all three at 5
    ''' it is 35 + 37.5 * 1.1 * 1.2 * 1.25 = 96.875, and with equipment 50 it is 111.875.
    ''' </summary>
    Public Sub MoteurCalcul_Ice()
        Dim dernierfactor As Double
        dernierfactor = (Station_Equipment_Var + Recycl_Const * (1 + (RefiningLvl_Ice * 0.02)) * (1 + (RefiningEfficiency_Ice * 0.04)) * (1 + (IceSkill * 0.05)))
        Base_NitroIsoY = dernierfactor
        Base_OxyIsoY = dernierfactor
        Base_LiOzoneY = dernierfactor
        Base_HWaterY = dernierfactor
        Base_StrontY = dernierfactor
        Base_HelIsoY = dernierfactor
        Base_HydroIsoY = dernierfactor
        ' Capping at 100 keeps any product from yielding more than its base amount, so the 111.875
        ' case becomes 100.
        If Base_NitroIsoY > 100.0 Then Base_NitroIsoY = 100.0
        If Base_OxyIsoY > 100.0 Then Base_OxyIsoY = 100.0
        If Base_LiOzoneY > 100.0 Then Base_LiOzoneY = 100.0
        If Base_HWaterY > 100.0 Then Base_HWaterY = 100.0
        If Base_StrontY > 100.0 Then Base_StrontY = 100.0
        If Base_HelIsoY > 100.0 Then Base_HelIsoY = 100.0
        If Base_HydroIsoY > 100.0 Then Base_HydroIsoY = 100.0
        ' Per-unit yield for each product is its base times the percentage, e.g. a base of 50 at
        ' 72.5% gives 36.25, and a base of 0 always gives 0.
        Gros_NitroIsoY = Base_NitroIsoV * (Base_NitroIsoY / 100)
        Gros_OxyIsoY = Base_OxyIsoV * (Base_OxyIsoY / 100)
        Gros_LiOzoneY = Base_LiOzoneV * (Base_LiOzoneY / 100)
        Gros_HWaterY = Base_HWaterV * (Base_HWaterY / 100)
        Gros_StrontY = Base_StrontV * (Base_StrontY / 100)
        Gros_HelIsoY = Base_HelIsoV * (Base_HelIsoY / 100)
        Gros_HydroIsoY = Base_HydroIsoV * (Base_HydroIsoY / 100)
    End Sub
    Public Sub MoteurFinal_Ice()
        ' A fee above 0 from the fee box replaces the standing-based fee, and Station_Fee keeps
        ' that value after this run.
        If SIFeeTax > 0 Then
            Station_Fee = SIFeeTax
        End If
        ' Each count is whole batches times per-unit yield times the share left after the fee,
        ' truncated: 10 units, yield 36.25 and fee 5 give Int(344.375) = 344, and a fee of 100
        ' gives 0.
        RNitroIso = Int(Int(Montant_Ice / Final_Ref_Ice) * Gros_NitroIsoY * (1 - (Station_Fee / 100)))
        ROxyIso = Int(Int(Montant_Ice / Final_Ref_Ice) * Gros_OxyIsoY * (1 - (Station_Fee / 100)))
        RLiOzone = Int(Int(Val(Montant_Ice) / Final_Ref_Ice) * Gros_LiOzoneY * (1 - (Station_Fee / 100)))
        RHwater = Int(Int(Montant_Ice / Final_Ref_Ice) * Gros_HWaterY * (1 - (Station_Fee / 100)))
        RStront = Int(Int(Montant_Ice / Final_Ref_Ice) * Gros_StrontY * (1 - (Station_Fee / 100)))
        RHelIso = Int(Int(Montant_Ice / Final_Ref_Ice) * Gros_HelIsoY * (1 - (Station_Fee / 100)))
        RHydroIso = Int(Int(Montant_Ice / Final_Ref_Ice) * Gros_HydroIsoY * (1 - (Station_Fee / 100)))
    End Sub
    ''' <summary>
    ''' Waste is the full base amount minus what was received, so it covers both yield loss and fee:
    ''' 50 * 10 - 344 = 156.
    ''' </summary>
    Public Sub CalculWaste_Ice()
        Montant_IceW = Montant_Ice
        WHwater = Base_HWaterV * Montant_IceW - RHwater
        WNItroIso = Base_NitroIsoV * Montant_IceW - RNitroIso
        WOxyIso = Base_OxyIsoV * Montant_IceW - ROxyIso
        WLiOzone = Base_LiOzoneV * Montant_IceW - RLiOzone
        WStront = Base_StrontV * Montant_IceW - RStront
        WHelIso = Base_HelIsoV * Montant_IceW - RHelIso
        WHydroIso = Base_HydroIsoV * Montant_IceW - RHydroIso
    End Sub
#End Region
End Class
