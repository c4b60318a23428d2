''' <summary>
''' Computes, for a chosen alloy or compound, how many units of eight minerals reprocessing yields,
''' how much is lost against a full-yield reference, the refined volume and an ISK value, and shows
''' all of it in text boxes. A click on the refine button resets per-item constants in Var, clamps
''' the tax and standing inputs, then CrystalListCase picks base quantities by list index and runs
''' the fixed chain VariablesConstantes_Ore, MoteurCalcul_Ore, MoteurFinal_Ore, CalculWaste_Ore,
''' PreAfficheResultOre, Affiche_Result_C and CalculIsk_C. These steps pass everything through
''' shared Var fields rather than arguments, so each one depends on the ones before it having run.
''' CalculIsk_C reads back the rounded quantity text written by PreAfficheResultOre, and the two
''' menu price loaders fill the per-mineral price boxes it multiplies by. Closing only hides the
''' form, so its lists and entered values last until the process ends.
''' </summary>
Public Class TTAlloys
    '=======================================================================
    '========================== Debut Chargement ===========================
    '=======================================================================
#Region "                                  Chargement                                     "

    ''' <summary>
    ''' Runs on the form's first show. It sets the version and culture, applies translated captions,
    ''' then fills the item list and the skill, level and equipment choices.
    ''' </summary>
    Private Sub TTAlloys_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Var.AlloysVersion = " 1.0.0.0"
        ' Sets the thread culture from the name held at index 2 of Var.lg. This culture decides
        ' the group and decimal separators that Format writes into the result boxes and that
        ' CalculIsk_C later reads back.
        System.Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo(Var.lg(2))

        ' Reads the configured language from the first row of Var.dtt. An empty table throws here,
        ' before any control is filled.
        Var.ChoosedLang = Var.dtt.Rows(0).Item("cfgLang")

        ' Captions are applied only after the language choice has been read. LangAC then copies
        ' Var.lg entries into this form's controls.
        frmMainMDI.Lang()
        LangAC()

        ' The order of these twelve items is the contract with CrystalListCase: list index 0 to 11
        ' selects Case 0 to 11, and VerifData_Ore treats any index outside 0..11 as no selection.
        ' Inserting or reordering an item here without moving the matching Case gives the wrong
        ' base quantities.
        CrystalList.Items.Add("Condensed Alloy")
        CrystalList.Items.Add("Gleaming Alloy")
        CrystalList.Items.Add("Lustering Alloy")
        CrystalList.Items.Add("Precious Alloy")

        CrystalList.Items.Add("Crystal Compound")
        CrystalList.Items.Add("Dark Compound")
        CrystalList.Items.Add("Glossy Compound")
        CrystalList.Items.Add("Lucent Compound")
        CrystalList.Items.Add("Motley Compound")
        CrystalList.Items.Add("Opulent Compound")
        CrystalList.Items.Add("Pulsh Compound")
        CrystalList.Items.Add("Sheen Compound")

        ' Each of the three skill boxes holds 0 to 5, so an item's SelectedIndex equals its value.
        ' VariablesConstantes_Ore relies on this and reads SelectedIndex, not the text. The loop
        ' counters are shared Var fields, not locals.
        For Var.is1 = 0 To 5
            RefiningEfficiencyBox_C.Items.Add(Var.is1)
        Next

        For Var.is2 = 0 To 5
            RefiningLvlBox_C.Items.Add(Var.is2)
        Next

        For Var.is3 = 0 To 5
            ScrapSkillBox.Items.Add(Var.is3)
        Next

        ' Station equipment is read with Val in VariablesConstantes_Ore and added as a flat
        ' percentage to the yield. For example, 50 plus the unskilled 37.5 gives an 87.5% yield.
        Station_Equipment_C.Items.Add("35")
        Station_Equipment_C.Items.Add("40")
        Station_Equipment_C.Items.Add("50")

    End Sub
#End Region
    '=======================================================================
    '============================= Fin Chargement ==========================
    '=======================================================================

    Private Sub TTAlloys_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Cancelling the close and hiding keeps the form instance alive. Load therefore does not
        ' run again when the form is shown, and the lists are not filled a second time. The form
        ' only goes away when the whole process ends, for example through the Quit menu.
        e.Cancel = True
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Copies translated captions from Var.lg into the title, group boxes, labels and buttons by
    ''' fixed index. Changing an index here changes which string a control shows. Index 123 is
    ''' shared by the window title and the crystals group box.
    ''' </summary>
    Sub LangAC()
        Me.Text = Var.lg(123) & Var.AlloysVersion
        Me.gboxCrystals.Text = Var.lg(123)
        Me.lblUnitToReprocess.Text = Var.lg(124)
        Me.RefineButton_Ore.Text = Var.lg(125)
        Me.lblScrapMetal.Text = Var.lg(126)

        Me.gboxStandingSkillCrys.Text = Var.lg(10)
        Me.gboxResultOre.Text = Var.lg(20)

        ' Big box left side 
        Me.ResetValue.Text = Var.lg(13)
        Me.lblStationStanding.Text = Var.lg(14)
        Me.lblStationEquip.Text = Var.lg(15)
        Me.lblRefiningLvl.Text = Var.lg(16)
        Me.lblRefEff.Text = Var.lg(17)
        Me.lblFeeTax.Text = Var.lg(84)

        Me.lblLoss.Text = Var.lg(21)
        Me.lblBaseIsk.Text = Var.lg(23)
        Me.lblTotalIskCrys.Text = Var.lg(24)
        Me.lblTotalIsk.Text = Var.lg(25)
        Me.lblRefinedVolume.Text = Var.lg(22)
    End Sub



    'test debut
    '=======================================================================
    '================= Debut Calcul Reprocessing standard ==================
    '=======================================================================
#Region "                             Calcul Reprocessing standard                        "

    Private Sub RefineButton_Ore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefineButton_Ore.Click
        ' Every reference divisor is reset to 1.0 on each click. CrystalListCase uses only
        ' VeldRef, as the divisor of the entered amount in MoteurFinal_Ore and CalculWaste_Ore, so
        ' with 1.0 each whole unit counts as one batch.
        Var.VeldRef = 1.0
        Var.ScorRef = 1.0
        Var.PyroRef = 1.0
        Var.PlagioRef = 1.0
        Var.KernRef = 1.0
        Var.OmbRef = 1.0
        Var.JaspRef = 1.0
        Var.HemoRef = 1.0
        Var.HedbRef = 1.0
        Var.GneiRef = 1.0
        Var.OchrRef = 1.0
        Var.SpodRef = 1.0
        Var.CrokRef = 1.0
        Var.BistRef = 1.0
        Var.ArkoRef = 1.0
        Var.MercoRef = 1.0

        ' Per-unit volumes in m³. CrystalListCase multiplies the amount by VeldM3 (0.1) into
        ' VolM3_c, so 100 units give 10 m³.
        Var.VeldM3 = 0.1
        Var.ScorM3 = 0.15
        Var.PyroM3 = 0.3
        Var.PlagioM3 = 0.35
        Var.KernM3 = 1.2
        Var.OmbM3 = 0.6
        Var.JaspM3 = 2.0
        Var.HemoM3 = 3.0
        Var.HedbM3 = 3.0
        Var.GneiM3 = 5.0
        Var.OchrM3 = 8.0
        Var.SpodM3 = 16.0
        Var.CrokM3 = 16.0
        Var.BistM3 = 16.0
        Var.ArkoM3 = 16.0
        Var.MercoM3 = 40.0

        ' Forcing Station_Fee_Test to 0 makes VariablesConstantes_Ore recompute Station_Fee from
        ' the standing on every click, instead of keeping an earlier value.
        Var.Station_Fee_Test = 0

        ' Only warns and does not stop the click. With no item selected, the Select Case in
        ' CrystalListCase matches no Case, so nothing is computed and the result boxes keep their
        ' old text.
        Call VerifData_Ore()

        ' variable facultatives

        Var.ACFeeTax = Val(SMFeeTaxBox.Text)
        ' Clamps the optional fee tax to 0..100 percent. MoteurFinal_Ore uses it in place of the
        ' standing-based fee only when it is above 0, so a value of 0 means the standing decides.
        ' Val reads only a leading number, so non-numeric text gives 0.
        If Var.ACFeeTax > 100.0 Then
            Var.ACFeeTax = 100.0
        ElseIf Var.ACFeeTax <= 0.0 Then
            Var.ACFeeTax = 0.0
        End If
        '---------------------
        If Station_Standing_C.Value > 10 Then
            Station_Standing_C.Value = 10
        ElseIf Station_Standing_C.Value <= -10 Then
            Station_Standing_C.Value = -10
        End If
        ' The clamped standing is also stored in Var. The fee calculation in this form still reads
        ' the control, not this field.
        Var.ACStationStanding = Station_Standing_C.Value
        '---------------------

        Call CrystalListCase()

    End Sub

    ''' <summary>
    ''' Runs the whole calculation for the selected list item, and every Case follows the same
    ''' order. VariablesConstantes_Ore must set skills and fee before MoteurCalcul_Ore turns base
    ''' quantities into gross yields. Final_Ref_Ore must be set before MoteurFinal_Ore divides by
    ''' it. CalculWaste_Ore subtracts the net values MoteurFinal_Ore just made, and CalculIsk_C
    ''' parses the boxes PreAfficheResultOre fills. The Cases differ only in their eight base
    ''' quantities.
    ''' </summary>
    Public Sub CrystalListCase()
        Select Case CrystalList.SelectedIndex

            '                                        Calcul Reprocessing Mineral  standard

            Case 0
                '---- Condensed Alloy---- calcul de base
                Var.Ore_Ref = Var.VeldRef
                ' Val takes the leading number of the text, so "" or "abc" gives 0 units and every
                ' result becomes 0. Fractional amounts are cut to whole units later by Int.
                Var.Montant_c = Val(SMAmount.Text)
                Call VariablesConstantes_Ore()

                '---- Condensed Alloy---- calcul de base           1000%(100% en jouant avec les variables) 
                Var.Base_TritV_Ore = 88.0
                ' Base quantities are per batch, before any yield is applied. With 100 units at
                ' 87.5% yield and a 5% fee, tritanium comes out as 100 × 88 × 0.875 × 0.95 = 7315.
                Var.Base_PyerV_Ore = 44.0
                Var.Base_MexaV_Ore = 11.0
                Var.Base_IsoV_Ore = 0.0
                Var.Base_NocxV_Ore = 0.0
                Var.Base_ZydV_Ore = 0.0
                Var.Base_MegaV_Ore = 0.0
                Var.Base_MorphV_Ore = 0.0

                '---- Condensed Alloy---- calcul final total avec variables
                Call MoteurCalcul_Ore()
                ' Final_Ref_Ore is the divisor of the amount in MoteurFinal_Ore and
                ' CalculWaste_Ore. It must be non-zero; at 1.0 every whole unit is one batch.
                Var.Final_Ref_Ore = Var.VeldRef
                '---- Condensed Alloy---- calcul final final final total sommes en ligne sinon impossible
                Call MoteurFinal_Ore()

                '----- Condensed Alloy-------  préparation à l'affichage
                Var.VolM3_c = Var.Montant_c * Var.VeldM3
                ' Adds the eight net quantities and scales by 0.01 m³ each. With 7315, 3657.5 and
                ' 914.375 from the Condensed Alloy example this is 118.86875, shown as 118.87 m³.
                Var.RefinedM3_c = (Var.RTrit_ore + Var.RPyer_ore + Var.RMexa_Ore + Var.RIso_Ore + Var.RNocx_Ore + Var.RZyd_Ore + Var.RMega_Ore + Var.RMorph_Ore) * 0.01

                '----- Condensed Alloy-------  Calcul des Pertes
                Call CalculWaste_Ore()
                ' PreAfficheResultOre must run before CalculIsk_C, which values the rounded text
                ' it writes rather than the raw Var quantities.
                Call PreAfficheResultOre()

                '----- Condensed Alloy-------  Affichage final
                Call Affiche_Result_C()

                '----- Condensed Alloy-------  Calcul Isk
                Call CalculIsk_C()

                '                                Calcul Reprocessing Mineral  standard
            Case 1
                '---- Gleaming Alloy---- calcul de base
                Var.Ore_Ref = Var.VeldRef
                Var.Montant_c = Val(SMAmount.Text)
                Call VariablesConstantes_Ore()

                '---- Gleaming Alloy---- calcul de base         1000%(100% en jouant avec les variables) 
                Var.Base_TritV_Ore = 299.0
                ' With 100 units at 87.5% and a 5% fee, the 299 tritanium base gives 100 × 299 ×
                ' 0.875 × 0.95 = 24854.375, shown as 24,854.
                Var.Base_PyerV_Ore = 0.0
                Var.Base_MexaV_Ore = 0.0
                Var.Base_IsoV_Ore = 0.0
                Var.Base_NocxV_Ore = 5.0
                Var.Base_ZydV_Ore = 0.0
                Var.Base_MegaV_Ore = 0.0
                Var.Base_MorphV_Ore = 0.0

                '---- Gleaming Alloy---- calcul final total avec variables
                Call MoteurCalcul_Ore()
                Var.Final_Ref_Ore = Var.VeldRef
                '---- Gleaming Alloy---- calcul final final final total fait pour somme en ligne impossible autrement
                Call MoteurFinal_Ore()

                '----- Gleaming Alloy-------  préparation à l'affichage
                Var.VolM3_c = Var.Montant_c * Var.VeldM3
                Var.RefinedM3_c = (Var.RTrit_ore + Var.RPyer_ore + Var.RMexa_Ore + Var.RIso_Ore + Var.RNocx_Ore + Var.RZyd_Ore + Var.RMega_Ore + Var.RMorph_Ore) * 0.01

                '----- Gleaming Alloy-------  Calcul des Pertes 
                Call CalculWaste_Ore()
                Call PreAfficheResultOre()

                '----- Gleaming Alloy-------  Affichage final
                Call Affiche_Result_C()


                '----- Gleaming Alloy-------  Calcul Isk
                Call CalculIsk_C()


                '                                Calcul Reprocessing Mineral  standard
            Case 2
                '---- Lustering Alloy---- calcul de base
                Var.Ore_Ref = Var.VeldRef
                Var.Montant_c = Val(SMAmount.Text)
                Call VariablesConstantes_Ore()

                '---- Lustering Alloy---- calcul de base     1000%(100% en jouant avec les variables) 
                Var.Base_TritV_Ore = 0.0
                ' Small bases give small results: 10 units with 1 zydrine per batch at 87.5% and a
                ' 5% fee give 8.3125, shown as 8.
                Var.Base_PyerV_Ore = 0.0
                Var.Base_MexaV_Ore = 88.0
                Var.Base_IsoV_Ore = 32.0
                Var.Base_NocxV_Ore = 35.0
                Var.Base_ZydV_Ore = 1.0
                Var.Base_MegaV_Ore = 0.0
                Var.Base_MorphV_Ore = 0.0

                '---- Lustering Alloy---- calcul final total avec variables
                Call MoteurCalcul_Ore()
                Var.Final_Ref_Ore = Var.VeldRef
                '---- Lustering Alloy---- calcul final final final total fait pour somme en ligne impossible autrement
                Call MoteurFinal_Ore()

                '----- Lustering Alloy-------  préparation à l'affichage
                Var.VolM3_c = Var.Montant_c * Var.VeldM3
                Var.RefinedM3_c = (Var.RTrit_ore + Var.RPyer_ore + Var.RMexa_Ore + Var.RIso_Ore + Var.RNocx_Ore + Var.RZyd_Ore + Var.RMega_Ore + Var.RMorph_Ore) * 0.01

                '----- Lustering Alloy-------  Calcul des Pertes 
                Call CalculWaste_Ore()
                Call PreAfficheResultOre()

                '----- Lustering Alloy-------  Affichage final
                Call Affiche_Result_C()


                '----- Lustering Alloy-------  Calcul Isk
                Call CalculIsk_C()

                '                               Calcul Reprocessing Mineral  standard
            Case 3
                '---- Precious Alloy---- calcul de base
                Var.Ore_Ref = Var.VeldRef
                Var.Montant_c = Val(SMAmount.Text)
                Call VariablesConstantes_Ore()

                '---- Precious Alloy--- calcul de base     1000%(100% en jouant avec les variables) 
                Var.Base_TritV_Ore = 0.0
                ' At 87.5% and a 5% fee, 100 units give 581.875 pyerite and 1496.25 isogen, shown
                ' as 582 and 1,496.
                Var.Base_PyerV_Ore = 7.0
                Var.Base_MexaV_Ore = 0.0
                Var.Base_IsoV_Ore = 18.0
                Var.Base_NocxV_Ore = 0.0
                Var.Base_ZydV_Ore = 0.0
                Var.Base_MegaV_Ore = 0.0
                Var.Base_MorphV_Ore = 0.0

                '---- Precious Alloy---- calcul final total avec variables
                Call MoteurCalcul_Ore()
                Var.Final_Ref_Ore = Var.VeldRef
                '---- Precious Alloy---- calcul final final final total fait pour somme en ligne impossible autrement
                Call MoteurFinal_Ore()

                '----- Precious Alloy-------  préparation à l'affichage
                Var.VolM3_c = Var.Montant_c * Var.VeldM3
                Var.RefinedM3_c = (Var.RTrit_ore + Var.RPyer_ore + Var.RMexa_Ore + Var.RIso_Ore + Var.RNocx_Ore + Var.RZyd_Ore + Var.RMega_Ore + Var.RMorph_Ore) * 0.01

                '----- Precious Alloy-------  Calcul des Pertes 
                Call CalculWaste_Ore()
                Call PreAfficheResultOre()

                '----- Precious Alloy-------  Affichage final
                Call Affiche_Result_C()


                '----- Precious Alloy-------  Calcul Isk
                Call CalculIsk_C()


                '                                Calcul Reprocessing Mineral  standard
            Case 4
                '---- Crystal Compound---- calcul de base
                Var.Ore_Ref = Var.VeldRef
                Var.Montant_c = Val(SMAmount.Text)
                Call VariablesConstantes_Ore()

                '---- Crystal Compound---- calcul de base     1000%(100% en jouant avec les variables) 
                Var.Base_TritV_Ore = 0.0
                Var.Base_PyerV_Ore = 7.0
                ' At 87.5% and a 5% fee, 100 units give 581.875 pyerite, 3241.875 mexallon and
                ' 166.25 isogen. Their sum, 3990 × 0.01, is a refined volume of 39.90 m³.
                Var.Base_MexaV_Ore = 39.0
                Var.Base_IsoV_Ore = 2.0
                Var.Base_NocxV_Ore = 0.0
                Var.Base_ZydV_Ore = 0.0
                Var.Base_MegaV_Ore = 0.0
                Var.Base_MorphV_Ore = 0.0

                '---- Crystal Compound---- calcul final total avec variables
                Call MoteurCalcul_Ore()
                Var.Final_Ref_Ore = Var.VeldRef
                '---- Crystal Compound---- calcul final final final total fait pour somme en ligne impossible autrement
                Call MoteurFinal_Ore()

                '----- Crystal Compound-------  préparation à l'affichage
                Var.VolM3_c = Var.Montant_c * Var.VeldM3
                Var.RefinedM3_c = (Var.RTrit_ore + Var.RPyer_ore + Var.RMexa_Ore + Var.RIso_Ore + Var.RNocx_Ore + Var.RZyd_Ore + Var.RMega_Ore + Var.RMorph_Ore) * 0.01

                '----- Crystal Compound-------  Calcul des Pertes 
                Call CalculWaste_Ore()
                Call PreAfficheResultOre()

                '----- Crystal Compound-------  Affichage final
                Call Affiche_Result_C()


                '----- Crystal Compound-------  Calcul Isk
                Call CalculIsk_C()


                '                                Calcul Reprocessing Mineral  standard
            Case 5
                '---- Dark Compound---- calcul de base
                Var.Ore_Ref = Var.VeldRef
                Var.Montant_c = Val(SMAmount.Text)
                Call VariablesConstantes_Ore()

                '---- Dark Compound---- calcul de base     1000%(100% en jouant avec les variables) 
                Var.Base_TritV_Ore = 0.0
                Var.Base_PyerV_Ore = 7.0
                Var.Base_MexaV_Ore = 0.0
                ' For 100 units the isogen reference is 2300 against a net 1911.875, so the loss
                ' box shows 388.
                Var.Base_IsoV_Ore = 23.0
                Var.Base_NocxV_Ore = 10.0
                Var.Base_ZydV_Ore = 0.0
                Var.Base_MegaV_Ore = 0.0
                Var.Base_MorphV_Ore = 0.0

                '---- Dark Compound---- calcul final total avec variables
                Call MoteurCalcul_Ore()
                Var.Final_Ref_Ore = Var.VeldRef
                '---- Dark Compound---- calcul final final final total fait pour somme en ligne impossible autrement
                Call MoteurFinal_Ore()

                '----- Dark Compound-------  préparation à l'affichage
                Var.VolM3_c = Var.Montant_c * Var.VeldM3
                Var.RefinedM3_c = (Var.RTrit_ore + Var.RPyer_ore + Var.RMexa_Ore + Var.RIso_Ore + Var.RNocx_Ore + Var.RZyd_Ore + Var.RMega_Ore + Var.RMorph_Ore) * 0.01

                '----- Dark Compound-------  Calcul des Pertes 
                Call CalculWaste_Ore()
                Call PreAfficheResultOre()

                '----- Dark Compound-------  Affichage final
                Call Affiche_Result_C()


                '----- Dark Compound-------  Calcul Isk
                Call CalculIsk_C()


                '                                Calcul Reprocessing Mineral  standard
            Case 6
                '---- Glossy Compound---- calcul de base
                Var.Ore_Ref = Var.VeldRef
                Var.Montant_c = Val(SMAmount.Text)
                Call VariablesConstantes_Ore()

                '---- Glossy Compound---- calcul de base     1000%(100% en jouant avec les variables) 
                Var.Base_TritV_Ore = 0.0
                Var.Base_PyerV_Ore = 0.0
                ' With a single unit, 6 mexallon and 4 nocxium per batch at 87.5% and a 5% fee
                ' give 4.9875 and 3.325, shown as 5 and 3.
                Var.Base_MexaV_Ore = 6.0
                Var.Base_IsoV_Ore = 0.0
                Var.Base_NocxV_Ore = 4.0
                Var.Base_ZydV_Ore = 0.0
                Var.Base_MegaV_Ore = 0.0
                Var.Base_MorphV_Ore = 0.0

                '---- Glossy Compound---- calcul final total avec variables
                Call MoteurCalcul_Ore()
                Var.Final_Ref_Ore = Var.VeldRef
                '---- Glossy Compound---- calcul final final final total fait pour somme en ligne impossible autrement
                Call MoteurFinal_Ore()

                '----- Glossy Compound-------  préparation à l'affichage
                Var.VolM3_c = Var.Montant_c * Var.VeldM3
                Var.RefinedM3_c = (Var.RTrit_ore + Var.RPyer_ore + Var.RMexa_Ore + Var.RIso_Ore + Var.RNocx_Ore + Var.RZyd_Ore + Var.RMega_Ore + Var.RMorph_Ore) * 0.01

                '----- Glossy Compound-------  Calcul des Pertes 
                Call CalculWaste_Ore()
                Call PreAfficheResultOre()

                '----- Glossy Compound-------  Affichage final
                Call Affiche_Result_C()


                '----- Glossy Compound-------  Calcul Isk
                Call CalculIsk_C()


                '                                Calcul Reprocessing Mineral  standard
            Case 7
                '---- Lucent Compound---- calcul de base
                Var.Ore_Ref = Var.VeldRef
                Var.Montant_c = Val(SMAmount.Text)
                Call VariablesConstantes_Ore()

                '---- Lucent Compound---- calcul de base     1000%(100% en jouant avec les variables) 
                Var.Base_TritV_Ore = 0.0
                Var.Base_PyerV_Ore = 174.0
                Var.Base_MexaV_Ore = 2.0
                Var.Base_IsoV_Ore = 11.0
                Var.Base_NocxV_Ore = 5.0
                Var.Base_ZydV_Ore = 0.0
                Var.Base_MegaV_Ore = 0.0
                Var.Base_MorphV_Ore = 0.0

                '---- Lucent Compound---- calcul final total avec variables
                Call MoteurCalcul_Ore()
                Var.Final_Ref_Ore = Var.VeldRef
                '---- Lucent Compound---- calcul final final final total fait pour somme en ligne impossible autrement
                Call MoteurFinal_Ore()

                '----- Lucent Compound-------  préparation à l'affichage
                Var.VolM3_c = Var.Montant_c * Var.VeldM3
                Var.RefinedM3_c = (Var.RTrit_ore + Var.RPyer_ore + Var.RMexa_Ore + Var.RIso_Ore + Var.RNocx_Ore + Var.RZyd_Ore + Var.RMega_Ore + Var.RMorph_Ore) * 0.01

                '----- Lucent Compound-------  Calcul des Pertes 
                Call CalculWaste_Ore()
                Call PreAfficheResultOre()

                '----- Lucent Compound-------  Affichage final
                Call Affiche_Result_C()


                '----- Lucent Compound-------  Calcul Isk
                Call CalculIsk_C()


                '                                Calcul Reprocessing Mineral  standard
            Case 8
                '---- Motley Compound---- calcul de base
                Var.Ore_Ref = Var.VeldRef
                Var.Montant_c = Val(SMAmount.Text)
                Call VariablesConstantes_Ore()


                '---- Motley Compound---- calcul de base     1000%(100% en jouant avec les variables) 
                Var.Base_TritV_Ore = 0.0
                Var.Base_PyerV_Ore = 0.0
                Var.Base_MexaV_Ore = 0.0
                Var.Base_IsoV_Ore = 28.0
                Var.Base_NocxV_Ore = 13.0
                Var.Base_ZydV_Ore = 0.0
                Var.Base_MegaV_Ore = 0.0
                Var.Base_MorphV_Ore = 0.0

                '---- Motley Compound---- calcul final total avec variables
                Call MoteurCalcul_Ore()
                Var.Final_Ref_Ore = Var.VeldRef
                '---- Motley Compound---- calcul final final final total fait pour somme en ligne impossible autrement
                Call MoteurFinal_Ore()

                '----- Motley Compound-------  préparation à l'affichage
                Var.VolM3_c = Var.Montant_c * Var.VeldM3
                Var.RefinedM3_c = (Var.RTrit_ore + Var.RPyer_ore + Var.RMexa_Ore + Var.RIso_Ore + Var.RNocx_Ore + Var.RZyd_Ore + Var.RMega_Ore + Var.RMorph_Ore) * 0.01

                '----- Motley Compound-------  Calcul des Pertes 
                Call CalculWaste_Ore()
                Call PreAfficheResultOre()

                '----- Motley Compound-------  Affichage final
                Call Affiche_Result_C()


                '----- Motley Compound-------  Calcul Isk
                Call CalculIsk_C()


                '                                Calcul Reprocessing Mineral  standard
            Case 9
                '---- Opulent Compound---- calcul de base
                Var.Ore_Ref = Var.VeldRef
                Var.Montant_c = Val(SMAmount.Text)
                Call VariablesConstantes_Ore()

                '---- Opulent Compound---- calcul de base     1000%(100% en jouant avec les variables) 
                Var.Base_TritV_Ore = 0.0
                Var.Base_PyerV_Ore = 0.0
                Var.Base_MexaV_Ore = 0.0
                Var.Base_IsoV_Ore = 0.0
                Var.Base_NocxV_Ore = 0.0
                Var.Base_ZydV_Ore = 0.0
                Var.Base_MegaV_Ore = 0.0
                ' Only morphite is non-zero, so every other result and loss box becomes empty text
                ' after formatting. CalculIsk_C then writes 0 into those quantity boxes.
                Var.Base_MorphV_Ore = 2.0

                '---- Opulent Compound---- calcul final total avec variables
                Call MoteurCalcul_Ore()
                Var.Final_Ref_Ore = Var.VeldRef
                '---- Opulent Compound---- calcul final final final total fait pour somme en ligne impossible autrement
                Call MoteurFinal_Ore()

                '----- Opulent Compound-------  préparation à l'affichage
                Var.VolM3_c = Var.Montant_c * Var.VeldM3
                Var.RefinedM3_c = (Var.RTrit_ore + Var.RPyer_ore + Var.RMexa_Ore + Var.RIso_Ore + Var.RNocx_Ore + Var.RZyd_Ore + Var.RMega_Ore + Var.RMorph_Ore) * 0.01

                '----- Opulent Compound-------  Calcul des Pertes 
                Call CalculWaste_Ore()
                Call PreAfficheResultOre()

                '----- Opulent Compound-------  Affichage final
                Call Affiche_Result_C()


                '----- Opulent Compound-------  Calcul Isk
                Call CalculIsk_C()

                '                                Calcul Reprocessing Mineral  standard
            Case 10
                '---- Pulsh Compound---- calcul de base
                Var.Ore_Ref = Var.VeldRef
                Var.Montant_c = Val(SMAmount.Text)
                Call VariablesConstantes_Ore()

                '---- Pulsh Compound---- calcul de base     1000%(100% en jouant avec les variables) 
                Var.Base_TritV_Ore = 3200.0
                ' Very large bases: at a capped 100% yield and no fee, 1000 units give 3,200,000
                ' tritanium, shown with group separators.
                Var.Base_PyerV_Ore = 800.0
                Var.Base_MexaV_Ore = 0.0
                Var.Base_IsoV_Ore = 20.0
                Var.Base_NocxV_Ore = 0.0
                Var.Base_ZydV_Ore = 9.0
                Var.Base_MegaV_Ore = 0.0
                Var.Base_MorphV_Ore = 0.0

                '---- Pulsh Compound---- calcul final total avec variables
                Call MoteurCalcul_Ore()
                Var.Final_Ref_Ore = Var.VeldRef
                '---- Pulsh Compound---- calcul final final final total fait pour somme en ligne impossible autrement
                Call MoteurFinal_Ore()

                '----- Pulsh Compound-------  préparation à l'affichage
                Var.VolM3_c = Var.Montant_c * Var.VeldM3
                Var.RefinedM3_c = (Var.RTrit_ore + Var.RPyer_ore + Var.RMexa_Ore + Var.RIso_Ore + Var.RNocx_Ore + Var.RZyd_Ore + Var.RMega_Ore + Var.RMorph_Ore) * 0.01

                '----- Pulsh Compound-------  Calcul des Pertes 
                Call CalculWaste_Ore()
                Call PreAfficheResultOre()

                '----- Pulsh Compound-------  Affichage final
                Call Affiche_Result_C()


                '----- Pulsh Compound-------  Calcul Isk
                Call CalculIsk_C()


                '                                Calcul Reprocessing Mineral  standard
            Case 11
                '---- Sheen Compound---- calcul de base
                Var.Ore_Ref = Var.VeldRef
                Var.Montant_c = Val(SMAmount.Text)
                Call VariablesConstantes_Ore()

                '---- Sheen Compound---- calcul de base     1000%(100% en jouant avec les variables) 
                Var.Base_TritV_Ore = 124.0
                Var.Base_PyerV_Ore = 44.0
                Var.Base_MexaV_Ore = 0.0
                Var.Base_IsoV_Ore = 23.0
                Var.Base_NocxV_Ore = 1.0
                Var.Base_ZydV_Ore = 0.0
                Var.Base_MegaV_Ore = 0.0
                Var.Base_MorphV_Ore = 0.0

                '---- Sheen Compound---- calcul final total avec variables
                Call MoteurCalcul_Ore()
                Var.Final_Ref_Ore = Var.VeldRef
                '---- Sheen Compound---- calcul final final final total fait pour somme en ligne impossible autrement
                Call MoteurFinal_Ore()

                '----- Sheen Compound-------  préparation à l'affichage
                Var.VolM3_c = Var.Montant_c * Var.VeldM3
                Var.RefinedM3_c = (Var.RTrit_ore + Var.RPyer_ore + Var.RMexa_Ore + Var.RIso_Ore + Var.RNocx_Ore + Var.RZyd_Ore + Var.RMega_Ore + Var.RMorph_Ore) * 0.01

                '----- Sheen Compound-------  Calcul des Pertes 
                Call CalculWaste_Ore()
                Call PreAfficheResultOre()

                '----- Sheen Compound-------  Affichage final
                Call Affiche_Result_C()

                '----- Sheen Compound-------  Calcul Isk
                Call CalculIsk_C()

                'pas moyen de faire un while et increment dans un case 
        End Select
    End Sub

#End Region
    '=======================================================================
    '================= Fin Calcul Reprocessing standard ====================
    '=======================================================================

#Region "                                 Reset Button                                    "
    ''' <summary>
    ''' Clears the amount and every quantity, loss, volume and ISK output box. The price boxes,
    ''' skill choices, standing and fee tax are left as they are, and the Var fields keep their last
    ''' values until the next refine click overwrites them.
    ''' </summary>
    Private Sub ResetValue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetValue.Click
        ' remise à Zero
        SMAmount.Text = ""
        RTritBox_C.Text = ""
        RPyerBox_C.Text = ""
        RMexaBox_C.Text = ""
        RIsoBox_C.Text = ""
        RNocxBox_C.Text = ""
        RZydBox_C.Text = ""
        RMegaBox_C.Text = ""
        RMorphBox_C.Text = ""

        WTritBox_C.Text = ""
        WPyerBox_C.Text = ""
        WMexaBox_C.Text = ""
        WIsoBox_C.Text = ""
        WNocxBox_C.Text = ""
        WZydBox_C.Text = ""
        WMegaBox_C.Text = ""
        WMorphBox_C.Text = ""
        Ref_Volume_C.Text = ""

        TritIskFinalBox_C.Text = ""
        PyerIskFinalBox_C.Text = ""
        MexaIskFinalBox_C.Text = ""
        IsoIskFinalBox_C.Text = ""
        NocxIskFinalBox_C.Text = ""
        ZydIskFinalBox_C.Text = ""
        MegaIskFinalBox_C.Text = ""
        MorphIskFinalBox_C.Text = ""
        IskC.Text = ""

    End Sub
#End Region

    '=======================================================================
    '======================== Verification des Données =====================
    '=======================================================================
#Region "                         Verification des Données                                "
    ''' <summary>
    ''' Shows a reminder when nothing, or an index outside the twelve items, is selected. It returns
    ''' normally either way; the caller goes on to CrystalListCase, where an unmatched index runs no
    ''' Case.
    ''' </summary>
    Public Sub VerifData_Ore()
        If CrystalList.SelectedIndex < 0 Or CrystalList.SelectedIndex > 11 Then
            MsgBox("Select something to reprocess in the left yellow list", MsgBoxStyle.Information)
        End If
    End Sub
#End Region
    '=======================================================================
    '==================== Verification des Données  FIN ====================
    '=======================================================================

    '=======================================================================
    '============================== Variables  =============================
    '=======================================================================
#Region "                                 Variables                                       "

    ''' <summary>
    ''' Fills the shared skill, equipment and fee fields that MoteurCalcul_Ore and MoteurFinal_Ore
    ''' read. An unselected box has SelectedIndex -1, which the range checks turn into 0, so a
    ''' missing choice counts as level 0.
    ''' </summary>
    Public Sub VariablesConstantes_Ore()

        'default
        Var.OreSkill = ScrapSkillBox.SelectedIndex
        If Var.OreSkill < 0.0 Or Var.OreSkill > 5.0 Then
            Var.OreSkill = 0.0
        End If

        Var.RefiningEfficiency_c = RefiningEfficiencyBox_C.SelectedIndex
        If Var.RefiningEfficiency_c < 0.0 Or Var.RefiningEfficiency_c > 5.0 Then
            Var.RefiningEfficiency_c = 0.0
        End If

        Var.RefiningLvl_c = RefiningLvlBox_C.SelectedIndex
        If Var.RefiningLvl_c < 0.0 Or Var.RefiningLvl_c > 5.0 Then
            Var.RefiningLvl_c = 0.0
        End If

        ' An empty equipment box gives 0 through Val, which leaves only the skill-scaled part of
        ' the yield.
        Var.Station_Equipment_Var = Val(Station_Equipment_C.Text)

        ' This is the skill-scaled part of the yield: MoteurCalcul_Ore multiplies it by (1 + level
        ' × 0.02)(1 + efficiency × 0.04)(1 + skill × 0.05). At 5/5/5 it becomes 37.5 × 1.1 × 1.2 ×
        ' 1.25 = 61.875, the same maximum CalculWaste_Ore uses.
        Var.Recycl_Const = 37.5

        ' Standing lowers the fee by 0.75 per point from 5%: standing 2 gives 3.5%, and -10 gives
        ' 12.5%. Anything above about 6.67 goes negative and is floored to 0 below. When
        ' Station_Fee_Test is not 0, the fee keeps whatever value Var already holds.
        If Var.Station_Fee_Test = 0 Then
            'ok v1.4
            Var.Station_Fee = (5.0 - (Val(Station_Standing_C.Value) * (0.75)))
        End If

        ' The floor also applies to a fee carried over when the recalculation above is skipped.
        If Var.Station_Fee < 0.0 Then
            Var.Station_Fee = 0.0
        End If
    End Sub
#End Region
    '=======================================================================
    '==================================== Isk ==============================
    '=======================================================================
#Region "                                    Isk                                          "
    ''' <summary>
    ''' Values each mineral at its price box times the quantity shown in its result box, so ISK
    ''' follows the rounded displayed quantities, not the unrounded Var values. A box whose text is
    ''' not numeric, including the empty text Format gives for 0, counts as 0 and is rewritten as
    ''' "0".
    ''' </summary>
    Public Sub CalculIsk_C()
        ' tout est caclul final
        If IsNumeric(RTritBox_C.Text) = False Then
            Var.RTritIsk = 0.0
            RTritBox_C.Text = (0)
        Else
            ' The text is converted using the thread culture set in Load, the same culture Format
            ' used to write it, so a grouped value such as "7,315" reads back as 7315.
            Var.RTritIsk = RTritBox_C.Text
        End If
        If IsNumeric(RPyerBox_C.Text) = False Then
            Var.RPyerIsk = 0.0
            RPyerBox_C.Text = (0)
        Else
            Var.RPyerIsk = RPyerBox_C.Text
        End If
        If IsNumeric(RMexaBox_C.Text) = False Then
            Var.RMexaIsk = 0.0
            RMexaBox_C.Text = (0)
        Else
            Var.RMexaIsk = RMexaBox_C.Text
        End If
        If IsNumeric(RIsoBox_C.Text) = False Then
            Var.RIsoIsk = 0.0
            RIsoBox_C.Text = (0)
        Else
            Var.RIsoIsk = RIsoBox_C.Text
        End If
        If IsNumeric(RNocxBox_C.Text) = False Then
            Var.RNocxIsk = 0.0
            RNocxBox_C.Text = (0)
        Else
            Var.RNocxIsk = RNocxBox_C.Text
        End If
        If IsNumeric(RZydBox_C.Text) = False Then
            Var.RZydIsk = 0.0
            RZydBox_C.Text = (0)
        Else
            Var.RZydIsk = RZydBox_C.Text
        End If
        If IsNumeric(RMegaBox_C.Text) = False Then
            Var.RMegaIsk = 0.0
            RMegaBox_C.Text = (0)
        Else
            Var.RMegaIsk = RMegaBox_C.Text
        End If
        If IsNumeric(RMorphBox_C.Text) = False Then
            Var.RMorphIsk = 0.0
            RMorphBox_C.Text = (0)
        Else
            Var.RMorphIsk = RMorphBox_C.Text
        End If

        'Contenu des Isk
        Var.TritIskBase_c = TritIskBaseBox_C.Value
        Var.PyerIskBase_c = PyerIskBaseBox_C.Value
        Var.MexaIskBase_c = MexaIskBaseBox_C.Value
        Var.IsoIskBase_c = IsoIskBaseBox_C.Value
        Var.NocxIskBase_c = NocxIskBaseBox_C.Value
        Var.ZydIskBase_c = ZydIskBaseBox_C.Value
        Var.MegaIskBase_c = MegaIskBaseBox_C.Value
        Var.MorphIskBase_c = MorphIskBaseBox_C.Value

        '-------- Calcul Isk Final  --------
        Var.TritIskFinal_c = Var.TritIskBase_c * Var.RTritIsk
        Var.PyerIskFinal_c = Var.PyerIskBase_c * Var.RPyerIsk
        Var.MexaIskFinal_c = Var.MexaIskBase_c * Var.RMexaIsk
        Var.IsoIskFinal_c = Var.IsoIskBase_c * Var.RIsoIsk
        Var.NocxIskFinal_c = Var.NocxIskBase_c * Var.RNocxIsk
        Var.ZydIskFinal_c = Var.ZydIskBase_c * Var.RZydIsk
        Var.MegaIskFinal_c = Var.MegaIskBase_c * Var.RMegaIsk
        Var.MorphIskFinal_c = Var.MorphIskBase_c * Var.RMorphIsk

        '-------- Calcul Isk Total --------
        Var.TotalIskValue_c = Var.TritIskFinal_c + Var.PyerIskFinal_c + Var.MexaIskFinal_c + Var.IsoIskFinal_c + Var.NocxIskFinal_c + Var.ZydIskFinal_c + Var.MegaIskFinal_c + Var.MorphIskFinal_c

        '-------- Affichage --------
        TritIskFinalBox_C.Text = Format(Math.Round(Var.TritIskFinal_c, 2), "##,0.00")
        PyerIskFinalBox_C.Text = Format(Math.Round(Var.PyerIskFinal_c, 2), "##,0.00")
        MexaIskFinalBox_C.Text = Format(Math.Round(Var.MexaIskFinal_c, 2), "##,0.00")
        IsoIskFinalBox_C.Text = Format(Math.Round(Var.IsoIskFinal_c, 2), "##,0.00")
        NocxIskFinalBox_C.Text = Format(Math.Round(Var.NocxIskFinal_c, 2), "##,0.00")
        ZydIskFinalBox_C.Text = Format(Math.Round(Var.ZydIskFinal_c, 2), "##,0.00")
        MegaIskFinalBox_C.Text = Format(Math.Round(Var.MegaIskFinal_c, 2), "##,0.00")
        MorphIskFinalBox_C.Text = Format(Math.Round(Var.MorphIskFinal_c, 2), "##,0.00")
        ' The total uses "##,##.00", so a total under 1 shows without a leading zero (0.5 appears
        ' as ".50"). The per-mineral boxes use "##,0.00" and show 0.50.
        IskC.Text = Format(Math.Round(Var.TotalIskValue_c, 2), "##,##.00")
    End Sub
#End Region
    '=======================================================================
    '=================== Affichage intermediaire result ====================
    '=======================================================================
#Region "                       Affichage intermediaire result                            "
    ''' <summary>
    ''' Rounds each net quantity to whole units with Math.Round, which sends exact halves to the
    ''' even neighbour: 3657.5 becomes 3658 and 914.375 becomes 914. The "##,##" format prints 0 as
    ''' empty text, which CalculIsk_C later replaces with "0".
    ''' </summary>
    Public Sub PreAfficheResultOre()
        ' affichage temporaire en variable a cause du mouvement non arrondi
        RTritBox_C.Text = Format(Math.Round(Var.RTrit_ore, 0), "##,##")
        RPyerBox_C.Text = Format(Math.Round(Var.RPyer_ore, 0), "##,##")
        RMexaBox_C.Text = Format(Math.Round(Var.RMexa_Ore, 0), "##,##")
        RIsoBox_C.Text = Format(Math.Round(Var.RIso_Ore, 0), "##,##")
        RNocxBox_C.Text = Format(Math.Round(Var.RNocx_Ore, 0), "##,##")
        RZydBox_C.Text = Format(Math.Round(Var.RZyd_Ore, 0), "##,##")
        RMegaBox_C.Text = Format(Math.Round(Var.RMega_Ore, 0), "##,##")
        RMorphBox_C.Text = Format(Math.Round(Var.RMorph_Ore, 0), "##,##")
    End Sub
#End Region
    '=======================================================================
    '=================== Affichage FINAL result Waste & M³ =================
    '=======================================================================
#Region "                 Affichage FINAL result Waste & M³                               "
    ''' <summary>
    ''' Shows the loss per mineral with the same rounding and empty-for-zero format as the result
    ''' boxes. In the Condensed Alloy example the tritanium loss is 8800 − 7315 = 1485.
    ''' </summary>
    Public Sub Affiche_Result_C()
        WTritBox_C.Text = Format(Math.Round(Var.WTrit_c, 0), "##,##")
        WPyerBox_C.Text = Format(Math.Round(Var.WPyer_c, 0), "##,##")
        WMexaBox_C.Text = Format(Math.Round(Var.WMexa_c, 0), "##,##")
        WIsoBox_C.Text = Format(Math.Round(Var.WIso_c, 0), "##,##")
        WNocxBox_C.Text = Format(Math.Round(Var.WNocx_c, 0), "##,##")
        WZydBox_C.Text = Format(Math.Round(Var.WZyd_c, 0), "##,##")
        WMegaBox_C.Text = Format(Math.Round(Var.WMega_c, 0), "##,##")
        WMorphBox_C.Text = Format(Math.Round(Var.WMorph_c, 0), "##,##")
        ' The volume keeps two decimals and a m³ suffix. "##,0.00" shows 0 as 0.00 rather than
        ' empty text.
        Ref_Volume_C.Text = Format(Var.RefinedM3_c, "##,0.00") & (" m³")
    End Sub
#End Region
    '=======================================================================
    '================================ facultatif ===========================
    '=======================================================================
#Region "                                   facultatif                                    "
    'facultatif renitilisation verouillage standard

    Private Sub RefiningLvlBox_C_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefiningLvlBox_C.SelectedIndexChanged
        ' Refining efficiency can only be chosen at refining level 5; below that the box is locked
        ' and set to "0". Val of empty text is 0, so a cleared level also locks it.
        If Val(RefiningLvlBox_C.Text) < 5.0 Then
            RefiningEfficiencyBox_C.Enabled = False
            RefiningEfficiencyBox_C.Text = "0"
        Else : RefiningEfficiencyBox_C.Enabled = True
        End If

    End Sub
    Private Sub SMFeeTaxBox_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SMFeeTaxBox.ValueChanged
        'partie double pour eviter d'avoir s'affiche le point 9 9 9 9 9
        If Val(SMFeeTaxBox.Value) = 100 Or Val(SMFeeTaxBox.Value) = 0 Then
            ' The whole values 0 and 100 are shown without decimals; any other value gets one
            ' decimal place.
            SMFeeTaxBox.DecimalPlaces = 0
        Else
            SMFeeTaxBox.DecimalPlaces = 1
        End If
    End Sub
    Private Sub Station_Standing_C_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Station_Standing_C.ValueChanged
        ' Standing shows no decimals at -10, 0 and 10, and two decimals for any other value.
        If Val(Station_Standing_C.Value) = 10 Or Val(Station_Standing_C.Value) = 0 Or Val(Station_Standing_C.Value) = -10 Then
            Station_Standing_C.DecimalPlaces = 0
        Else
            Station_Standing_C.DecimalPlaces = 2
        End If
    End Sub
#End Region

    '=======================================================================
    '========================= Debut Calcul éfficace =======================
    '=======================================================================
#Region "                             Calcul Reprocessing standard                        "
    '------------------Bonus----------------
    'calcul upgrade 

    Public Sub Minerai5_Ore()
        ' Raises each base quantity by 5% and rounds to whole units: 88 becomes 92.4 then 92, and
        ' 44 becomes 46.2 then 46. A base of 0 stays 0. To change a result, this has to run after
        ' a Case sets the base quantities and before MoteurCalcul_Ore.
        Var.Base_TritV_Ore = Math.Round(Var.Base_TritV_Ore + (Var.Base_TritV_Ore * 0.05), 0)
        Var.Base_PyerV_Ore = Math.Round(Var.Base_PyerV_Ore + (Var.Base_PyerV_Ore * 0.05), 0)
        Var.Base_MexaV_Ore = Math.Round(Var.Base_MexaV_Ore + (Var.Base_MexaV_Ore * 0.05), 0)
        Var.Base_IsoV_Ore = Math.Round(Var.Base_IsoV_Ore + (Var.Base_IsoV_Ore * 0.05), 0)
        Var.Base_NocxV_Ore = Math.Round(Var.Base_NocxV_Ore + (Var.Base_NocxV_Ore * 0.05), 0)
        Var.Base_ZydV_Ore = Math.Round(Var.Base_ZydV_Ore + (Var.Base_ZydV_Ore * 0.05), 0)
        Var.Base_MegaV_Ore = Math.Round(Var.Base_MegaV_Ore + (Var.Base_MegaV_Ore * 0.05), 0)
        Var.Base_MorphV_Ore = Math.Round(Var.Base_MorphV_Ore + (Var.Base_MorphV_Ore * 0.05), 0)

    End Sub

    ''' <summary>
    ''' Same as the 5% step but with 10%: 88 becomes 96.8 then 97, and 11 becomes 12.1 then 12.
    ''' </summary>
    Public Sub Minerai10_Ore()
        Var.Base_TritV_Ore = Math.Round(Var.Base_TritV_Ore + (Var.Base_TritV_Ore * 0.1), 0)
        Var.Base_PyerV_Ore = Math.Round(Var.Base_PyerV_Ore + (Var.Base_PyerV_Ore * 0.1), 0)
        Var.Base_MexaV_Ore = Math.Round(Var.Base_MexaV_Ore + (Var.Base_MexaV_Ore * 0.1), 0)
        Var.Base_IsoV_Ore = Math.Round(Var.Base_IsoV_Ore + (Var.Base_IsoV_Ore * 0.1), 0)
        Var.Base_NocxV_Ore = Math.Round(Var.Base_NocxV_Ore + (Var.Base_NocxV_Ore * 0.1), 0)
        Var.Base_ZydV_Ore = Math.Round(Var.Base_ZydV_Ore + (Var.Base_ZydV_Ore * 0.1), 0)
        Var.Base_MegaV_Ore = Math.Round(Var.Base_MegaV_Ore + (Var.Base_MegaV_Ore * 0.1), 0)
        Var.Base_MorphV_Ore = Math.Round(Var.Base_MorphV_Ore + (Var.Base_MorphV_Ore * 0.1), 0)

    End Sub

    ''' <summary>
    ''' Turns base quantities into gross per-batch yields. One yield percentage, station equipment
    ''' plus the skill-scaled 37.5, is used for all eight minerals and capped at 100.
    ''' </summary>
    Public Sub MoteurCalcul_Ore()
        Dim calcul_c As Double
        ' At equipment 50 with no skills: 50 + 37.5 = 87.5%. At equipment 35 with all three skills
        ' at 5: 35 + 61.875 = 96.875%. At equipment 50 with all skills at 5 the sum is 111.875,
        ' which the checks below cap at 100.
        calcul_c = Var.Station_Equipment_Var + (Var.Recycl_Const * (1 + Var.RefiningLvl_c * 0.02) * (1 + Var.RefiningEfficiency_c * 0.04) * (1 + Var.OreSkill * 0.05))
        Var.Base_TritY_Ore = calcul_c
        Var.Base_PyerY_Ore = calcul_c
        Var.Base_MexaY_Ore = calcul_c
        Var.Base_IsoY_Ore = calcul_c
        Var.Base_NocxY_Ore = calcul_c
        Var.Base_ZydY_Ore = calcul_c
        Var.Base_MegaY_Ore = calcul_c
        Var.Base_MorphY_Ore = calcul_c


        ' The cap keeps any mineral from yielding more than its base quantity.
        If Var.Base_TritY_Ore > 100 Then
            Var.Base_TritY_Ore = 100
        End If
        If Var.Base_PyerY_Ore > 100 Then
            Var.Base_PyerY_Ore = 100
        End If
        If Var.Base_MexaY_Ore > 100 Then
            Var.Base_MexaY_Ore = 100
        End If
        If Var.Base_IsoY_Ore > 100 Then
            Var.Base_IsoY_Ore = 100
        End If
        If Var.Base_NocxY_Ore > 100 Then
            Var.Base_NocxY_Ore = 100
        End If
        If Var.Base_ZydY_Ore > 100 Then
            Var.Base_ZydY_Ore = 100
        End If
        If Var.Base_MegaY_Ore > 100 Then
            Var.Base_MegaY_Ore = 100
        End If
        If Var.Base_MorphY_Ore > 100 Then
            Var.Base_MorphY_Ore = 100
        End If

        '   Grosrecup
        Var.Gros_TritY_Ore = Var.Base_TritV_Ore * ((Var.Base_TritY_Ore) / 100.0)
        ' Gross per batch is base × yield / 100. For example, 88 × 87.5 / 100 = 77 tritanium, and
        ' 44 pyerite gives 38.5. These values are not rounded, so fractions carry into
        ' MoteurFinal_Ore.
        Var.Gros_PyerY_Ore = Var.Base_PyerV_Ore * ((Var.Base_PyerY_Ore) / 100.0)
        Var.Gros_MexaY_Ore = Var.Base_MexaV_Ore * ((Var.Base_MexaY_Ore) / 100.0)
        Var.Gros_IsoY_Ore = Var.Base_IsoV_Ore * ((Var.Base_IsoY_Ore) / 100.0)
        Var.Gros_NocxY_Ore = Var.Base_NocxV_Ore * ((Var.Base_NocxY_Ore) / 100.0)
        Var.Gros_ZydY_Ore = Var.Base_ZydV_Ore * ((Var.Base_ZydY_Ore) / 100.0)
        Var.Gros_MegaY_Ore = Var.Base_MegaV_Ore * ((Var.Base_MegaY_Ore) / 100.0)
        Var.Gros_MorphY_Ore = Var.Base_MorphV_Ore * ((Var.Base_MorphY_Ore) / 100.0)
    End Sub

    ''' <summary>
    ''' Turns gross per-batch yields into net quantities for the entered amount: whole batches,
    ''' times gross yield, times the share left after the fee.
    ''' </summary>
    Public Sub MoteurFinal_Ore()
        'facultatif
        If Var.ACFeeTax > 0.0 Then
            ' A fee tax above 0 replaces the standing-based fee for this run. The refine click
            ' makes VariablesConstantes_Ore rebuild Station_Fee each time, so the replacement does
            ' not carry into the next click.
            Var.Station_Fee = Var.ACFeeTax
        End If

        ' Int is applied to the amount and again to the batch count, so fractions are dropped:
        ' 150.7 units with divisor 1 give 150 batches. Int rounds toward negative infinity, so a
        ' negative amount gives a negative batch count. Example: 100 × 77 × (1 − 5/100) = 7315.
        Var.RTrit_ore = Int(Int(Var.Montant_c) / Var.Final_Ref_Ore) * Var.Gros_TritY_Ore * (1 - Var.Station_Fee / 100)
        Var.RPyer_ore = Int(Int(Var.Montant_c) / Var.Final_Ref_Ore) * Var.Gros_PyerY_Ore * (1 - Var.Station_Fee / 100)
        Var.RMexa_Ore = Int(Int(Var.Montant_c) / Var.Final_Ref_Ore) * Var.Gros_MexaY_Ore * (1 - Var.Station_Fee / 100)
        Var.RNocx_Ore = Int(Int(Var.Montant_c) / Var.Final_Ref_Ore) * Var.Gros_NocxY_Ore * (1 - Var.Station_Fee / 100)
        Var.RIso_Ore = Int(Int(Var.Montant_c) / Var.Final_Ref_Ore) * Var.Gros_IsoY_Ore * (1 - Var.Station_Fee / 100)
        Var.RZyd_Ore = Int(Int(Var.Montant_c) / Var.Final_Ref_Ore) * Var.Gros_ZydY_Ore * (1 - Var.Station_Fee / 100)
        Var.RMega_Ore = Int(Int(Var.Montant_c) / Var.Final_Ref_Ore) * Var.Gros_MegaY_Ore * (1 - Var.Station_Fee / 100)
        Var.RMorph_Ore = Int(Int(Var.Montant_c) / Var.Final_Ref_Ore) * Var.Gros_MorphY_Ore * (1 - Var.Station_Fee / 100)

    End Sub

    ''' <summary>
    ''' Computes each mineral's loss as the quantity a full-yield, fee-free run would give minus the
    ''' net quantity from MoteurFinal_Ore. It must therefore run after MoteurFinal_Ore in the same
    ''' pass.
    ''' </summary>
    Public Sub CalculWaste_Ore()
        Dim Waste_c As Double
        ' Waste_c starts negative and is floored to 0 just below, so the (1 − Waste_c / 100)
        ' factor further on equals 1.
        Waste_c = -2.5
        If Waste_c < 0.0 Then
            Waste_c = 0.0
        End If


        Dim StationEffi_Waste10, StationEffi_Waste As Double
        Dim Tritanium_Waste10, Pyerite_Waste10, Mexallon_Waste10 As Double
        Dim Isogen_Waste10, Nocxium_Waste10, Zydrine_Waste10 As Double
        Dim Megacyte_Waste10, Morphite_Waste10 As Double


        ' Calcul maximum 
        '------------- calcul de Waste ------------
        StationEffi_Waste10 = 50 + Var.Recycl_Const * 1.1 * 1.2 * 1.25
        ' The reference efficiency is 50 plus the skill-scaled constant at level 5 in every skill.
        ' With Recycl_Const at 37.5 that is 50 + 37.5 × 1.65 = 111.875, which the cap brings to
        ' 100, so the reference is the full base quantity whatever the user's skills.
        StationEffi_Waste = StationEffi_Waste10
        If StationEffi_Waste > 100 Then
            StationEffi_Waste = 100
        End If

        ' Reference per-batch quantity; at 100% it equals the base, for example 88 tritanium.
        Tritanium_Waste10 = Var.Base_TritV_Ore * (StationEffi_Waste / 100.0)
        Pyerite_Waste10 = Var.Base_PyerV_Ore * (StationEffi_Waste / 100.0)
        Mexallon_Waste10 = Var.Base_MexaV_Ore * (StationEffi_Waste / 100.0)
        Nocxium_Waste10 = Var.Base_NocxV_Ore * (StationEffi_Waste / 100.0)
        Isogen_Waste10 = Var.Base_IsoV_Ore * (StationEffi_Waste / 100.0)
        Zydrine_Waste10 = Var.Base_ZydV_Ore * (StationEffi_Waste / 100.0)
        Megacyte_Waste10 = Var.Base_MegaV_Ore * (StationEffi_Waste / 100.0)
        Morphite_Waste10 = Var.Base_MorphV_Ore * (StationEffi_Waste / 100.0)

        Dim TWaste_c, PWaste_c, MWaste_c, NWaste_c, IsoWaste_c As Double
        Dim ZWaste_c, MegWaste_c, MphWaste_c As Double

        ' Uses the same whole-batch count as MoteurFinal_Ore so both sides of the subtraction
        ' below match. 100 units of Condensed Alloy give 8800 tritanium here.
        TWaste_c = Int(Int(Var.Montant_c) / Var.Final_Ref_Ore) * Tritanium_Waste10 * (1.0 - Waste_c / 100)
        PWaste_c = Int(Int(Var.Montant_c) / Var.Final_Ref_Ore) * Pyerite_Waste10 * (1.0 - Waste_c / 100)
        MWaste_c = Int(Int(Var.Montant_c) / Var.Final_Ref_Ore) * Mexallon_Waste10 * (1.0 - Waste_c / 100)
        NWaste_c = Int(Int(Var.Montant_c) / Var.Final_Ref_Ore) * Nocxium_Waste10 * (1.0 - Waste_c / 100)
        IsoWaste_c = Int(Int(Var.Montant_c) / Var.Final_Ref_Ore) * Isogen_Waste10 * (1.0 - Waste_c / 100)
        ZWaste_c = Int(Int(Var.Montant_c) / Var.Final_Ref_Ore) * Zydrine_Waste10 * (1.0 - Waste_c / 100)
        MegWaste_c = Int(Int(Var.Montant_c) / Var.Final_Ref_Ore) * Megacyte_Waste10 * (1.0 - Waste_c / 100)
        MphWaste_c = Int(Int(Var.Montant_c) / Var.Final_Ref_Ore) * Morphite_Waste10 * (1.0 - Waste_c / 100)

        '   Calcul Final Perte
        Var.WTrit_c = TWaste_c - Var.RTrit_ore
        ' Loss is reference minus net, and it covers both the yield shortfall and the fee. For
        ' tritanium, 8800 − 7315 = 1485, made of 1100 lost to the 87.5% yield plus 385 lost to the
        ' 5% fee.
        Var.WPyer_c = PWaste_c - Var.RPyer_ore
        Var.WMexa_c = MWaste_c - Var.RMexa_Ore
        Var.WNocx_c = NWaste_c - Var.RNocx_Ore
        Var.WIso_c = IsoWaste_c - Var.RIso_Ore
        Var.WZyd_c = ZWaste_c - Var.RZyd_Ore
        Var.WMega_c = MegWaste_c - Var.RMega_Ore
        Var.WMorph_c = MphWaste_c - Var.RMorph_Ore

    End Sub

    ''' <summary>
    ''' Loads mineral prices from a fixed XML feed and writes them into the eight price boxes that
    ''' CalculIsk_C reads.
    ''' </summary>
    Private Sub PhoenixIndustriesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PhoenixIndustriesToolStripMenuItem.Click
        Dim xdoc As New Xml.XmlDocument
        ' With no resolver, external entities or DTDs referenced by the document are not fetched
        ' while it is parsed.
        xdoc.XmlResolver = Nothing
        Try
            xdoc.Load("http://www.phoenix-industries.org/evemonprices.xml")
        Catch ex As Exception
            ' When loading fails, the message is shown and the prices stay as they were.
            MsgBox(Var.lg(111), MsgBoxStyle.Critical)
            Exit Sub
        End Try

        Try
            ' Expects a root element "minerals" whose children each hold a "name" and a "price"
            ' child. A different root makes xdoc("minerals") return Nothing, so the loop throws
            ' and the Catch below shows the message.
            Dim priceList As New Dictionary(Of String, String)
            For Each element As Xml.XmlNode In xdoc("minerals")
                priceList(element("name").InnerText) = element("price").InnerText
            Next
            ' Each of the eight names must be present, or the lookup throws before any box
            ' changes. Val parses the price text with a period as the decimal mark whatever the
            ' thread culture, and gives 0 for text without a leading number.
            Dim Tritanium As Double = Val(priceList("Tritanium"))
            Dim Pyerite As Double = Val(priceList("Pyerite"))
            Dim Mexallon As Double = Val(priceList("Mexallon"))
            Dim Isogen As Double = Val(priceList("Isogen"))
            Dim Nocxium As Double = Val(priceList("Nocxium"))
            Dim Zydrine As Double = Val(priceList("Zydrine"))
            Dim Megacyte As Double = Val(priceList("Megacyte"))
            Dim Morphite As Double = Val(priceList("Morphite"))

            ' Assigning a Double to a NumericUpDown Value converts it to Decimal. A price outside
            ' a box's Minimum..Maximum throws, leaving the boxes set before it already updated.
            TritIskBaseBox_C.Value = Tritanium
            PyerIskBaseBox_C.Value = Pyerite
            MexaIskBaseBox_C.Value = Mexallon
            IsoIskBaseBox_C.Value = Isogen
            NocxIskBaseBox_C.Value = Nocxium
            ZydIskBaseBox_C.Value = Zydrine
            MegaIskBaseBox_C.Value = Megacyte
            MorphIskBaseBox_C.Value = Morphite
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub
    '-----------------------------------------------------------------------------
    Private Sub EveCentralToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EveCentralToolStripMenuItem.Click

        ' Follows the same steps as the other price loader against a different feed, which must
        ' use the same minerals/name/price layout.
        Dim xdoc As New Xml.XmlDocument
        xdoc.XmlResolver = Nothing
        Try
            ' Load is synchronous, so the form does not respond until the feed answers or the
            ' request fails.
            xdoc.Load("http://eve-central.com/api/evemon")
        Catch ex As Exception
            MsgBox(Var.lg(111), MsgBoxStyle.Critical)
            Exit Sub
        End Try
        Try

            Dim priceList As New Dictionary(Of String, String)
            For Each element As Xml.XmlNode In xdoc("minerals")
                ' A mineral name that appears twice keeps its last price. A missing "name" or
                ' "price" child throws, and the exception is caught below and its message shown.
                priceList(element("name").InnerText) = element("price").InnerText
            Next

            ' All eight lookups happen before any box is set, so a missing mineral raises
            ' KeyNotFoundException and no price changes.
            Dim Tritanium As Double = Val(priceList("Tritanium"))
            Dim Pyerite As Double = Val(priceList("Pyerite"))
            Dim Mexallon As Double = Val(priceList("Mexallon"))
            Dim Isogen As Double = Val(priceList("Isogen"))
            Dim Nocxium As Double = Val(priceList("Nocxium"))
            Dim Zydrine As Double = Val(priceList("Zydrine"))
            Dim Megacyte As Double = Val(priceList("Megacyte"))
            Dim Morphite As Double = Val(priceList("Morphite"))
            ' A value outside a box's allowed range throws here, after the boxes set earlier in
            ' this list have already taken their new prices.
            TritIskBaseBox_C.Value = Tritanium
            PyerIskBaseBox_C.Value = Pyerite
            MexaIskBaseBox_C.Value = Mexallon
            IsoIskBaseBox_C.Value = Isogen
            NocxIskBaseBox_C.Value = Nocxium
            ZydIskBaseBox_C.Value = Zydrine
            MegaIskBaseBox_C.Value = Megacyte
            MorphIskBaseBox_C.Value = Morphite
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try


    End Sub
    '=======================================================================
    '========================= Debut menu file option ======================
    '=======================================================================
#Region " Debut menu File option"
    Private Sub SaveConfigurationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveConfigurationToolStripMenuItem.Click
        ' Saving is delegated to frmMainMDI.SaveConfig, and no value from this form is passed to
        ' it.
        Call frmMainMDI.SaveConfig()
    End Sub
    ''' <summary>
    ''' End stops the whole process at once: the hide-on-close handler above is not reached and form
    ''' Closing events are not raised.
    ''' </summary>
    Private Sub QuitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuitToolStripMenuItem.Click
        End
    End Sub
    Private Sub CalcToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalcToolStripMenuItem.Click
        ' Shell starts the program by name and returns without waiting for it. If the program
        ' cannot be found, Shell throws, and nothing here catches it.
        Call Shell("calc.exe")
    End Sub
    Private Sub NotepadToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NotepadToolStripMenuItem.Click
        ' Works like the calculator item: it starts the program and does not wait for it.
        Call Shell("notepad.exe")
    End Sub
#End Region
    '=======================================================================
    '========================= FIN menu file option ========================
    '=======================================================================

#End Region
    'test fin

End Class
