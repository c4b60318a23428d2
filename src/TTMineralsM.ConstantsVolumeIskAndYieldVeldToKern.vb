' Turns the form's inputs into refining figures. It copies skill and refinery combo choices and
' the station fee into shared fields, and sums ore volume from fixed per-unit sizes. It also turns
' refined mineral amounts into volume and prices them from the entered quantities and unit prices.
' The Yield510 routines set fixed base yields per ore, with rounded +5% and +10% variants. These
' routines only write partial-class fields, so each must run before anything reads the fields it
' fills.
Imports System.Data.SqlClient
Imports System.Math

Partial Public Class TTMineralsM
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Val reads the leading number of the level text, so empty or non-numeric text counts as 0 and
    ''' also disables the box. Below level 5 the efficiency box is locked and forced to "0". For
    ''' example, level "4" disables it and sets "0". Level "5" re-enables it, but the text stays "0"
    ''' until the user changes it.
    ''' </summary>
    Private Sub MRefLvlBox_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MRefLvlBox.SelectedIndexChanged
        If Val(MRefLvlBox.Text) < 5 Then
            MRefEffBox.Enabled = False
            MRefEffBox.Text = "0"
        Else
            MRefEffBox.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Copies each combo's SelectedIndex into the matching skill field. Only indices 0 to 5 are
    ''' mapped, and the value is the index itself. If nothing is selected (index -1) or the index is
    ''' above 5, no Case matches, so the field keeps whatever value it had before.
    ''' </summary>
    Sub VariablesConstantesM()
        Select Case MVeldSkillBox.SelectedIndex
            Case 0
                MVeldSkill = 0
            Case 1
                MVeldSkill = 1
            Case 2
                MVeldSkill = 2
            Case 3
                MVeldSkill = 3
            Case 4
                MVeldSkill = 4
            Case 5
                MVeldSkill = 5
        End Select
        Select Case MScorSkillBox.SelectedIndex
            Case 0
                MScorSkill = 0
            Case 1
                MScorSkill = 1
            Case 2
                MScorSkill = 2
            Case 3
                MScorSkill = 3
            Case 4
                MScorSkill = 4
            Case 5
                MScorSkill = 5
        End Select
        Select Case MPyroSkillBox.SelectedIndex
            Case 0
                MPyroSkill = 0
            Case 1
                MPyroSkill = 1
            Case 2
                MPyroSkill = 2
            Case 3
                MPyroSkill = 3
            Case 4
                MPyroSkill = 4
            Case 5
                MPyroSkill = 5
        End Select
        Select Case MPlagioSkillBox.SelectedIndex
            Case 0
                MPlagioSkill = 0
            Case 1
                MPlagioSkill = 1
            Case 2
                MPlagioSkill = 2
            Case 3
                MPlagioSkill = 3
            Case 4
                MPlagioSkill = 4
            Case 5
                MPlagioSkill = 5
        End Select
        Select Case MKernSkillBox.SelectedIndex
            Case 0
                MKernSkill = 0
            Case 1
                MKernSkill = 1
            Case 2
                MKernSkill = 2
            Case 3
                MKernSkill = 3
            Case 4
                MKernSkill = 4
            Case 5
                MKernSkill = 5
        End Select
        Select Case MOmberSkillBox.SelectedIndex
            Case 0
                MOmberSkill = 0
            Case 1
                MOmberSkill = 1
            Case 2
                MOmberSkill = 2
            Case 3
                MOmberSkill = 3
            Case 4
                MOmberSkill = 4
            Case 5
                MOmberSkill = 5
        End Select
        Select Case MJaspetSkillBox.SelectedIndex
            Case 0
                MJaspetSkill = 0
            Case 1
                MJaspetSkill = 1
            Case 2
                MJaspetSkill = 2
            Case 3
                MJaspetSkill = 3
            Case 4
                MJaspetSkill = 4
            Case 5
                MJaspetSkill = 5
        End Select
        Select Case MHemoSkillBox.SelectedIndex
            Case 0
                MHemoSkill = 0
            Case 1
                MHemoSkill = 1
            Case 2
                MHemoSkill = 2
            Case 3
                MHemoSkill = 3
            Case 4
                MHemoSkill = 4
            Case 5
                MHemoSkill = 5
        End Select
        Select Case MHedbeSkillBox.SelectedIndex
            Case 0
                MHedbeSkill = 0
            Case 1
                MHedbeSkill = 1
            Case 2
                MHedbeSkill = 2
            Case 3
                MHedbeSkill = 3
            Case 4
                MHedbeSkill = 4
            Case 5
                MHedbeSkill = 5
        End Select
        Select Case MGneissSkillBox.SelectedIndex
            Case 0
                MGneissSkill = 0
            Case 1
                MGneissSkill = 1
            Case 2
                MGneissSkill = 2
            Case 3
                MGneissSkill = 3
            Case 4
                MGneissSkill = 4
            Case 5
                MGneissSkill = 5
        End Select
        Select Case MOchreSkillBox.SelectedIndex
            Case 0
                MOchreSkill = 0
            Case 1
                MOchreSkill = 1
            Case 2
                MOchreSkill = 2
            Case 3
                MOchreSkill = 3
            Case 4
                MOchreSkill = 4
            Case 5
                MOchreSkill = 5
        End Select
        Select Case MSpodSkillBox.SelectedIndex
            Case 0
                MSpodSkill = 0
            Case 1
                MSpodSkill = 1
            Case 2
                MSpodSkill = 2
            Case 3
                MSpodSkill = 3
            Case 4
                MSpodSkill = 4
            Case 5
                MSpodSkill = 5
        End Select
        Select Case MCrokSkillBox.SelectedIndex
            Case 0
                MCrokSkill = 0
            Case 1
                MCrokSkill = 1
            Case 2
                MCrokSkill = 2
            Case 3
                MCrokSkill = 3
            Case 4
                MCrokSkill = 4
            Case 5
                MCrokSkill = 5
        End Select
        Select Case MBistotSkillBox.SelectedIndex
            Case 0
                MBistotSkill = 0
            Case 1
                MBistotSkill = 1
            Case 2
                MBistotSkill = 2
            Case 3
                MBistotSkill = 3
            Case 4
                MBistotSkill = 4
            Case 5
                MBistotSkill = 5
        End Select
        Select Case MArkoSkillBox.SelectedIndex
            Case 0
                MArkoSkill = 0
            Case 1
                MArkoSkill = 1
            Case 2
                MArkoSkill = 2
            Case 3
                MArkoSkill = 3
            Case 4
                MArkoSkill = 4
            Case 5
                MArkoSkill = 5
        End Select
        Select Case MMercoSkillBox.SelectedIndex
            Case 0
                MMercoSkill = 0
            Case 1
                MMercoSkill = 1
            Case 2
                MMercoSkill = 2
            Case 3
                MMercoSkill = 3
            Case 4
                MMercoSkill = 4
            Case 5
                MMercoSkill = 5
        End Select

        'Taux de raffinage
        Select Case MRefEffBox.SelectedIndex
            Case 0
                MRefEff = 0
            Case 1
                MRefEff = 1
            Case 2
                MRefEff = 2
            Case 3
                MRefEff = 3
            Case 4
                MRefEff = 4
            Case 5
                MRefEff = 5
        End Select
        ' Same index-to-value mapping as the skills. When the efficiency box was forced to "0" by
        ' the level handler, MRefEff comes from its SelectedIndex, not from that text.
        Select Case MRefLvlBox.SelectedIndex
            Case 0
                MRefLvl = 0
            Case 1
                MRefLvl = 1
            Case 2
                MRefLvl = 2
            Case 3
                MRefLvl = 3
            Case 4
                MRefLvl = 4
            Case 5
                MRefLvl = 5
        End Select

        ' Val stops at the first character that is not part of a number, so "50%" gives 50 and
        ' empty text gives 0.
        MStationEquip_Var = Val(MStationEquipBox.Text)
        Recycl_Const = 37.5
        ' The fee is only recomputed while Station_Fee_Test is 0; otherwise the value already in
        ' Station_Fee is kept as is. Each standing point takes 0.75 off a base of 5. Standing 4
        ' gives 5 - 3 = 2, and standing -10 gives 12.5.
        If Station_Fee_Test = 0 Then
            Station_Fee = 5 - (Val(MStationStandingBox.Value) * 0.75)
        End If

        ' Only the lower end is clamped. Standing 6.67 gives 5 - 5.0025 = -0.0025, which becomes
        ' 0.
        If Station_Fee < 0 Then
            Station_Fee = 0
        End If

    End Sub

    ''' <summary>
    ''' Each ore's volume is the same per-unit size applied to its three quantity fields, the 0, 5
    ''' and 10 variants, added together. The unit sizes are reset on every call.
    ''' </summary>
    Private Sub CalcVol()

        VeldM3 = 0.1
        ScorM3 = 0.15
        PyroM3 = 0.3
        PlagioM3 = 0.35
        KernM3 = 1.2
        OmbM3 = 0.6
        JaspM3 = 2.0
        HemoM3 = 3.0
        HedbM3 = 3.0
        GneiM3 = 5.0
        OchrM3 = 8.0
        SpodM3 = 16.0
        CrokM3 = 16.0
        BistM3 = 16.0
        ArkoM3 = 16.0
        MercoM3 = 40.0

        ' Example: MVeld0 = 1000, MVeld5 = 200 and MVeld10 = 0 give (1000 + 200 + 0) × 0.1 = 120
        ' m³.
        VolVeld = (MVeld0 * VeldM3) + (MVeld5 * VeldM3) + (MVeld10 * VeldM3)
        VolScor = (MScor0 * ScorM3) + (MScor5 * ScorM3) + (MScor10 * ScorM3)
        VolPyro = (MPyro0 * PyroM3) + (MPyro5 * PyroM3) + (MPyro10 * PyroM3)
        VolPlagio = (MPlagio0 * PlagioM3) + (MPlagio5 * PlagioM3) + (MPlagio10 * PlagioM3)
        VolKern = (MKern0 * KernM3) + (MKern5 * KernM3) + (MKern10 * KernM3)
        VolOmber = (MOmber0 * OmbM3) + (MOmber5 * OmbM3) + (MOmber10 * OmbM3)
        VolJaspet = (MJaspet0 * JaspM3) + (MJaspet5 * JaspM3) + (MJaspet10 * JaspM3)
        VolHemo = (MHemo0 * HemoM3) + (MHemo5 * HemoM3) + (MHemo10 * HemoM3)
        VolHedbe = (MHedbe0 * HedbM3) + (MHedbe5 * HedbM3) + (MHedbe10 * HedbM3)
        VolGneiss = (MGneiss0 * GneiM3) + (MGneiss5 * GneiM3) + (MGneiss10 * GneiM3)
        VolOchre = (MOchre0 * OchrM3) + (MOchre5 * OchrM3) + (MOchre10 * OchrM3)
        VolSpod = (MSpod0 * SpodM3) + (MSpod5 * SpodM3) + (MSpod10 * SpodM3)
        VolCrok = (MCrok0 * CrokM3) + (MCrok5 * CrokM3) + (MCrok10 * CrokM3)
        VolBistot = (MBistot0 * BistM3) + (MBistot5 * BistM3) + (MBistot10 * BistM3)
        VolArko = (MArko0 * ArkoM3) + (MArko5 * ArkoM3) + (MArko10 * ArkoM3)
        VolMerco = (MMerco0 * MercoM3) + (MMerco5 * MercoM3) + (MMerco10 * MercoM3)

        VolTotalBrut = VolVeld + VolScor + VolPyro + VolPlagio + VolKern + VolOmber + VolJaspet + VolHemo + VolHedbe + VolGneiss + VolOchre + VolSpod + VolCrok + VolBistot + VolArko + VolMerco
        ' "##,0.00" always shows two decimals and at least one integer digit, with group
        ' separators from the current culture. For example, 1234.5 shows as "1,234.50 m³".
        VolTotalBrutBox.Text = Format(VolTotalBrut, "##,0.00") & " m³"

    End Sub

    ''' <summary>
    ''' Every refined mineral takes the same 0.01 m³ per unit, so 25000 units give 250.00. Only the
    ''' total box gets the " m³" suffix; the per-mineral boxes show the bare number.
    ''' </summary>
    Private Sub CalcVol2()

        VolTrit = MRTrit_Ore * 0.01
        VolPyer = MRPyer_Ore * 0.01
        VolMexa = MRMexa_Ore * 0.01
        VolIso = MRIso_Ore * 0.01
        VolNocx = MRNocx_Ore * 0.01
        VolZyd = MRZyd_Ore * 0.01
        VolMega = MRMega_Ore * 0.01
        VolMorph = MRMorph_Ore * 0.01
        VolTotal = VolTrit + VolPyer + VolMexa + VolIso + VolNocx + VolZyd + VolMega + VolMorph

        VolTritBox.Text = Format(VolTrit, "##,0.00")
        VolPyerBox.Text = Format(VolPyer, "##,0.00")
        VolMexaBox.Text = Format(VolMexa, "##,0.00")
        VolIsoBox.Text = Format(VolIso, "##,0.00")
        VolNocxBox.Text = Format(VolNocx, "##,0.00")
        VolZydBox.Text = Format(VolZyd, "##,0.00")
        VolMegaBox.Text = Format(VolMega, "##,0.00")
        VolMorphBox.Text = Format(VolMorph, "##,0.00")
        VolTotalBox.Text = Format(VolTotal, "##,0.00") & " m³"

    End Sub

    ''' <summary>
    ''' Validates each quantity box, reads each unit price, multiplies them per mineral, and shows
    ''' each product and their total. A quantity that IsNumeric rejects, including empty text, is
    ''' treated as 0 and the box is rewritten to show 0. Accepted text is converted implicitly into
    ''' the quantity field, so what IsNumeric accepts depends on the current culture.
    ''' </summary>
    Private Sub CalculIskM()

        If Not IsNumeric(MRTritBox.Text) Then
            MRTritIsk = 0
            ' Writing the number 0 to Text relies on implicit conversion, so the box ends up
            ' showing "0".
            MRTritBox.Text = 0
        Else
            MRTritIsk = MRTritBox.Text
        End If
        If Not IsNumeric(MRPyerBox.Text) Then
            MRPyerIsk = 0
            MRPyerBox.Text = 0
        Else
            MRPyerIsk = MRPyerBox.Text
        End If
        If Not IsNumeric(MRMexaBox.Text) Then
            MRMexaIsk = 0
            MRMexaBox.Text = 0
        Else
            MRMexaIsk = MRMexaBox.Text
        End If
        If Not IsNumeric(MRIsoBox.Text) Then
            MRIsoIsk = 0
            MRIsoBox.Text = 0
        Else
            MRIsoIsk = MRIsoBox.Text
        End If
        If Not IsNumeric(MRNocxBox.Text) Then
            MRNocxIsk = 0
            MRNocxBox.Text = 0
        Else
            MRNocxIsk = MRNocxBox.Text
        End If
        If Not IsNumeric(MRZydBox.Text) Then
            MRZydIsk = 0
            MRZydBox.Text = 0
        Else
            MRZydIsk = MRZydBox.Text
        End If
        If Not IsNumeric(MRMegaBox.Text) Then
            MRMegaIsk = 0
            MRMegaBox.Text = 0
        Else
            MRMegaIsk = MRMegaBox.Text
        End If
        If Not IsNumeric(MRMorphBox.Text) Then
            MRMorphIsk = 0
            MRMorphBox.Text = 0
        Else
            MRMorphIsk = MRMorphBox.Text
        End If

        ' The price controls expose Decimal values; they are converted to Double so they can be
        ' multiplied with the quantity fields.
        TritIskBaseM = Convert.ToDouble(TritIskBaseBoxM.Value)
        PyerIskBaseM = Convert.ToDouble(PyerIskBaseBoxM.Value)
        MexaIskBaseM = Convert.ToDouble(MexaIskBaseBoxM.Value)
        IsoIskBaseM = Convert.ToDouble(IsoIskBaseBoxM.Value)
        NocxIskBaseM = Convert.ToDouble(NocxIskBaseBoxM.Value)
        ZydIskBaseM = Convert.ToDouble(ZydIskBaseBoxM.Value)
        MegaIskBaseM = Convert.ToDouble(MegaIskBaseBoxM.Value)
        MorphIskBaseM = Convert.ToDouble(MorphIskBaseBoxM.Value)

        ' Example: a quantity of 10000 at a unit price of 2.5 gives 25000, shown as "25,000.00".
        TritIskFinalM = TritIskBaseM * MRTritIsk
        PyerIskFinalM = PyerIskBaseM * MRPyerIsk
        MexaIskFinalM = MexaIskBaseM * MRMexaIsk
        IsoIskFinalM = IsoIskBaseM * MRIsoIsk
        NocxIskFinalM = NocxIskBaseM * MRNocxIsk
        ZydIskFinalM = ZydIskBaseM * MRZydIsk
        MegaIskFinalM = MegaIskBaseM * MRMegaIsk
        MorphIskFinalM = MorphIskBaseM * MRMorphIsk

        ' The total is summed from the unrounded products. The displayed total can therefore
        ' differ by a cent from the sum of the rounded boxes shown below.
        TotalIskValueM = TritIskFinalM + PyerIskFinalM + MexaIskFinalM + IsoIskFinalM + NocxIskFinalM + ZydIskFinalM + MegaIskFinalM + MorphIskFinalM

        ' Rounding to 2 places happens only for display; the stored values keep full precision.
        TritIskFinalBoxM.Text = Format(Round(TritIskFinalM, 2), "##,0.00")
        PyerIskFinalBoxM.Text = Format(Round(PyerIskFinalM, 2), "##,0.00")
        MexaIskFinalBoxM.Text = Format(Round(MexaIskFinalM, 2), "##,0.00")
        IsoIskFinalBoxM.Text = Format(Round(IsoIskFinalM, 2), "##,0.00")
        NocxIskFinalBoxM.Text = Format(Round(NocxIskFinalM, 2), "##,0.00")
        ZydIskFinalBoxM.Text = Format(Round(ZydIskFinalM, 2), "##,0.00")
        MegaIskFinalBoxM.Text = Format(Round(MegaIskFinalM, 2), "##,0.00")
        MorphIskFinalBoxM.Text = Format(Round(MorphIskFinalM, 2), "##,0.00")
        TotalIskValueBoxM.Text = Format(Round(TotalIskValueM, 2), "##,0.00")

    End Sub

    ''' <summary>
    ''' RightOnly is set only after CalculIskM returns. If the calculation throws, the flag keeps
    ''' its previous value.
    ''' </summary>
    Private Sub ButonCalculIsk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButonCalculIsk.Click
        CalculIskM()
        RightOnly = 1
    End Sub

    ''' <summary>
    ''' Math.Round with no mode rounds halves to even, so 2.5 becomes 2 and 3.5 becomes 4. The
    ''' "##,##" format has no required digit, so a result of 0 displays as an empty box rather than
    ''' "0".
    ''' </summary>
    Sub AfficheResultM()

        MWTritBox.Text = Format(Round(MWTrit, 0), "##,##")
        MWPyerBox.Text = Format(Round(MWPyer, 0), "##,##")
        MWMexaBox.Text = Format(Round(MWMexa, 0), "##,##")
        MWIsoBox.Text = Format(Round(MWIso, 0), "##,##")
        MWNocxBox.Text = Format(Round(MWNocx, 0), "##,##")
        MWZydBox.Text = Format(Round(MWZyd, 0), "##,##")
        MWMegaBox.Text = Format(Round(MWMega, 0), "##,##")
        MWMorphBox.Text = Format(Round(MWMorph, 0), "##,##")

    End Sub

    ''' <summary>
    ''' The exact endpoints 0 and 100 show without decimals; any other value shows one decimal
    ''' place. Every value change, including each spin-button step, also calls
    ''' frmMainMDI.SaveConfig.
    ''' </summary>
    Private Sub MMFeeTaxBox_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MMFeeTaxBox.ValueChanged
        If Val(MMFeeTaxBox.Value) = 100 Or Val(MMFeeTaxBox.Value) = 0 Then
            MMFeeTaxBox.DecimalPlaces = 0
        Else
            MMFeeTaxBox.DecimalPlaces = 1
        End If

        frmMainMDI.SaveConfig()
    End Sub

    ''' <summary>
    ''' The whole values -10, 0 and 10 show with no decimals; every other standing shows two. Unlike
    ''' the tax box, this handler does not save the configuration.
    ''' </summary>
    Private Sub MStationStandingBox_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MStationStandingBox.ValueChanged
        If Val(MStationStandingBox.Value) = 10 Or Val(MStationStandingBox.Value) = 0 Or Val(MStationStandingBox.Value) = -10 Then
            MStationStandingBox.DecimalPlaces = 0
        Else
            MStationStandingBox.DecimalPlaces = 2
        End If
    End Sub

    ''' <summary>
    ''' Each Yield510 routine sets an ore's fixed base yield for the eight minerals. Variant fields
    ''' exist only for minerals whose base is non-zero. The 5 variant is base × 1.05 and the 10
    ''' variant is base × 1.1, both rounded to whole units. Here 1000 gives 1050 and 1100.
    ''' </summary>
    Sub Yield510Veld()

        Base_TritVeldV_Ore = 1000
        Base_PyerVeldV_Ore = 0
        Base_MexaVeldV_Ore = 0
        Base_IsoVeldV_Ore = 0
        Base_NocxVeldV_Ore = 0
        Base_ZydVeldV_Ore = 0
        Base_MegaVeldV_Ore = 0
        Base_MorphVeldV_Ore = 0

        Base_TritVeld5V_Ore = Round(Base_TritVeldV_Ore + (Base_TritVeldV_Ore * 0.05), 0)
        Base_TritVeld10V_Ore = Round(Base_TritVeldV_Ore + (Base_TritVeldV_Ore * 0.1), 0)

    End Sub

    ''' <summary>
    ''' Rounding follows the same rule as in the other yield routines. For example, 833 gives 874.65
    ''' → 875 and 916.3 → 916, while 416 gives 436.8 → 437 and 457.6 → 458.
    ''' </summary>
    Sub Yield510scor()

        Base_TritScorV_Ore = 833
        Base_PyerScorV_Ore = 416
        Base_MexaScorV_Ore = 0
        Base_IsoScorV_Ore = 0
        Base_NocxScorV_Ore = 0
        Base_ZydScorV_Ore = 0
        Base_MegaScorV_Ore = 0
        Base_MorphScorV_Ore = 0

        Base_TritScor5V_Ore = Round(Base_TritScorV_Ore + (Base_TritScorV_Ore * 0.05), 0)
        Base_PyerScor5V_Ore = Round(Base_PyerScorV_Ore + (Base_PyerScorV_Ore * 0.05), 0)
        Base_TritScor10V_Ore = Round(Base_TritScorV_Ore + (Base_TritScorV_Ore * 0.1), 0)
        Base_PyerScor10V_Ore = Round(Base_PyerScorV_Ore + (Base_PyerScorV_Ore * 0.1), 0)

    End Sub

    ''' <summary>
    ''' Pyro yields four minerals, so it gets eight variant fields. Small bases lose the difference
    ''' to rounding: 11 gives 11.55 → 12 and 12.1 → 12, so both variants are equal. Likewise 59
    ''' gives 61.95 → 62 and 64.9 → 65.
    ''' </summary>
    Sub Yield510Pyro()

        Base_TritPyroV_Ore = 844
        Base_PyerPyroV_Ore = 59
        Base_MexaPyroV_Ore = 120
        Base_IsoPyroV_Ore = 0
        Base_NocxPyroV_Ore = 11
        Base_ZydPyroV_Ore = 0
        Base_MegaPyroV_Ore = 0
        Base_MorphPyroV_Ore = 0

        Base_TritPyro5V_Ore = Round(Base_TritPyroV_Ore + (Base_TritPyroV_Ore * 0.05), 0)
        Base_PyerPyro5V_Ore = Round(Base_PyerPyroV_Ore + (Base_PyerPyroV_Ore * 0.05), 0)
        Base_MexaPyro5V_Ore = Round(Base_MexaPyroV_Ore + (Base_MexaPyroV_Ore * 0.05), 0)
        Base_NocxPyro5V_Ore = Round(Base_NocxPyroV_Ore + (Base_NocxPyroV_Ore * 0.05), 0)
        Base_TritPyro10V_Ore = Round(Base_TritPyroV_Ore + (Base_TritPyroV_Ore * 0.1), 0)
        Base_PyerPyro10V_Ore = Round(Base_PyerPyroV_Ore + (Base_PyerPyroV_Ore * 0.1), 0)
        Base_MexaPyro10V_Ore = Round(Base_MexaPyroV_Ore + (Base_MexaPyroV_Ore * 0.1), 0)
        Base_NocxPyro10V_Ore = Round(Base_NocxPyroV_Ore + (Base_NocxPyroV_Ore * 0.1), 0)

    End Sub

    ''' <summary>
    ''' Examples: 256 gives 268.8 → 269 and 281.6 → 282, while 512 gives 537.6 → 538 and 563.2 →
    ''' 563.
    ''' </summary>
    Sub Yield510Plagio()

        Base_TritPlagioV_Ore = 256
        Base_PyerPlagioV_Ore = 512
        Base_MexaPlagioV_Ore = 256
        Base_IsoPlagioV_Ore = 0
        Base_NocxPlagioV_Ore = 0
        Base_ZydPlagioV_Ore = 0
        Base_MegaPlagioV_Ore = 0
        Base_MorphPlagioV_Ore = 0

        Base_TritPlagio5V_Ore = Round(Base_TritPlagioV_Ore + (Base_TritPlagioV_Ore * 0.05), 0)
        Base_PyerPlagio5V_Ore = Round(Base_PyerPlagioV_Ore + (Base_PyerPlagioV_Ore * 0.05), 0)
        Base_MexaPlagio5V_Ore = Round(Base_MexaPlagioV_Ore + (Base_MexaPlagioV_Ore * 0.05), 0)
        Base_TritPlagio10V_Ore = Round(Base_TritPlagioV_Ore + (Base_TritPlagioV_Ore * 0.1), 0)
        Base_PyerPlagio10V_Ore = Round(Base_PyerPlagioV_Ore + (Base_PyerPlagioV_Ore * 0.1), 0)
        Base_MexaPlagio10V_Ore = Round(Base_MexaPlagioV_Ore + (Base_MexaPlagioV_Ore * 0.1), 0)

    End Sub

    ''' <summary>
    ''' Pyer's base is 0 here, so there are no Pyer variant fields for Kern. Examples: 386 gives
    ''' 405.3 → 405 and 424.6 → 425, while 773 gives 811.65 → 812 and 850.3 → 850.
    ''' </summary>
    Sub Yield510Kern()

        Base_TritKernV_Ore = 386
        Base_PyerKernV_Ore = 0
        Base_MexaKernV_Ore = 773
        Base_IsoKernV_Ore = 386
        Base_NocxKernV_Ore = 0
        Base_ZydKernV_Ore = 0
        Base_MegaKernV_Ore = 0
        Base_MorphKernV_Ore = 0

        Base_TritKern5V_Ore = Round(Base_TritKernV_Ore + (Base_TritKernV_Ore * 0.05), 0)
        Base_MexaKern5V_Ore = Round(Base_MexaKernV_Ore + (Base_MexaKernV_Ore * 0.05), 0)
        Base_IsoKern5V_Ore = Round(Base_IsoKernV_Ore + (Base_IsoKernV_Ore * 0.05), 0)
        Base_TritKern10V_Ore = Round(Base_TritKernV_Ore + (Base_TritKernV_Ore * 0.1), 0)
        Base_MexaKern10V_Ore = Round(Base_MexaKernV_Ore + (Base_MexaKernV_Ore * 0.1), 0)
        Base_IsoKern10V_Ore = Round(Base_IsoKernV_Ore + (Base_IsoKernV_Ore * 0.1), 0)

    End Sub

End Class
