' Computes and shows refining results for sixteen input groups when the refine button is clicked,
' and clears them when the reset button is clicked. The refine handler clamps the tax and standing
' inputs, then reads three amounts per group from text boxes. It runs a fixed chain of helper
' routines for each group that reaches its threshold, and zeroes that group's shared Var fields
' otherwise. Totals, waste, ISK values and volumes are then computed, displayed and saved. All
' state passes through the shared Var fields, so the order of these calls matters.
Partial Public Class TTMineralsM
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs top to bottom with no early exit: clear outputs, set thresholds, clamp inputs, then
    ''' process sixteen groups one after another in the same order every click. It finishes with
    ''' total, waste, display, ISK, volume and save steps. Because each group either runs its helper
    ''' chain or zeroes its own sixteen result fields, every per-group field in Var has been
    ''' refreshed for this click before MoteurFinalM reads anything.
    ''' </summary>
    Private Sub MRefineButton_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MRefineButton.Click
        ' Pour ne pas avoir l'affichage de la rafineries ICE apres un clique sur le bouton Refine
        Var.RightOnly = 0

        'Reset des box resultats
        MRTritBox.Text = ""
        ' Output boxes are emptied before any calculation, so a box that a later step does not
        ' refill shows nothing rather than a result from the previous click. Of the volume boxes,
        ' only VolTotalBox is cleared here.
        MRPyerBox.Text = ""
        MRMexaBox.Text = ""
        MRIsoBox.Text = ""
        MRNocxBox.Text = ""
        MRZydBox.Text = ""
        MRMegaBox.Text = ""
        MRMorphBox.Text = ""
        MWTritBox.Text = ""
        MWPyerBox.Text = ""
        MWMexaBox.Text = ""
        MWIsoBox.Text = ""
        MWNocxBox.Text = ""
        MWZydBox.Text = ""
        MWMegaBox.Text = ""
        MWMorphBox.Text = ""
        TritIskFinalBoxM.Text = ""
        PyerIskFinalBoxM.Text = ""
        MexaIskFinalBoxM.Text = ""
        IsoIskFinalBoxM.Text = ""
        NocxIskFinalBoxM.Text = ""
        ZydIskFinalBoxM.Text = ""
        MegaIskFinalBoxM.Text = ""
        MorphIskFinalBoxM.Text = ""
        TotalIskValueBoxM.Text = ""
        VolTotalBox.Text = ""


        ' Variable raffinerie
        Var.VeldRef = 333
        Var.ScorRef = 333
        Var.PyroRef = 333
        Var.PlagioRef = 333
        Var.KernRef = 400
        Var.OmbRef = 500
        Var.JaspRef = 500
        Var.HemoRef = 500
        Var.HedbRef = 500

        ' The remaining seven thresholds range from 200 to 400. The same rule applies: a group is
        ' processed only if at least one of its three amounts is at or above its value.
        Var.GneiRef = 400
        Var.OchrRef = 400
        Var.SpodRef = 250
        Var.CrokRef = 250
        Var.BistRef = 200
        Var.ArkoRef = 200
        Var.MercoRef = 250

        ' Reset to 0 on every click before VariablesConstantesM and the group routines run, so no
        ' value left from a previous click is carried into this one.
        Var.Station_Fee_Test = 0

        ' Clamped into 0..100: 150 becomes 100, -5 becomes 0, and 0 stays 0 through the second
        ' branch.
        Var.MMFeeTax = Val(MMFeeTaxBox.Value)
        If Var.MMFeeTax > 100 Then
            Var.MMFeeTax = 100
        ElseIf Var.MMFeeTax <= 0 Then
            Var.MMFeeTax = 0
        End If

        ' The clamp writes back into the control itself, so the user sees the corrected value: 12
        ' becomes 10 and -12 becomes -10. Values strictly between -10 and 10 are left as entered.
        If MStationStandingBox.Value > 10 Then
            MStationStandingBox.Value = 10
        ElseIf MStationStandingBox.Value <= -10 Then
            MStationStandingBox.Value = -10
        End If

        ' Runs after the tax and standing clamps and the threshold assignments, and before any
        ' group amount is read, so it sees the clamped values for this click.
        VariablesConstantesM()

        '--------------------------------------------------------------------------------
        ' VELD
        '--------------------------------------------------------------------------------
        Var.MVeld0 = Val(MVeld0Box.Text)
        ' Val returns 0 for an empty box and stops at the first character it cannot read as part
        ' of a number. So "12abc" gives 12, and "1,500" gives 1 because Val stops at the comma; a
        ' group entered with thousands separators can fall below its threshold.
        Var.MVeld5 = Val(MVeld5Box.Text)
        Var.MVeld10 = Val(MVeld10Box.Text)

        ' The three amounts are compared to the threshold one by one, never summed. With a
        ' threshold of 333, boxes holding 200, 200 and 0 skip this group even though they total
        ' 400, while 0, 0 and 333 enter it.
        If Var.MVeld0 >= Var.VeldRef Or Var.MVeld5 >= Var.VeldRef Or Var.MVeld10 >= Var.VeldRef Then
            ' The chain runs in a fixed order: the Yield510 routine, the first calculation
            ' routine, setting the final threshold field, the final calculation routine, the waste
            ' routine, then CalcVol. Each step after the first reads Var fields left by the ones
            ' before it, so they must not be reordered.
            Yield510Veld()

            MoteurCalculMVeld()

            ' Assigned after MoteurCalculMVeld and before MoteurFinalMVeld, so the final routine
            ' always sees the threshold set at the top of this click.
            Var.FinalVeldRef = Var.VeldRef

            MoteurFinalMVeld()

            'Calcul du Waste
            CalculWasteMVeld()

            ' CalcVol is called inside every group that qualifies, so it runs once per qualifying
            ' group rather than once per click.
            CalcVol()

        Else
            'Remise a zero des valeurs
            Var.MRTrit_Veld = 0
            ' A skipped group has all eight MR fields and all eight MW fields set to 0. Without
            ' this, amounts from an earlier click would stay in Var and be picked up by the totals
            ' computed after the sixteen groups.
            Var.MRPyer_Veld = 0
            Var.MRMexa_Veld = 0
            Var.MRNocx_Veld = 0
            Var.MRIso_Veld = 0
            Var.MRZyd_Veld = 0
            Var.MRMega_Veld = 0
            Var.MRMorph_Veld = 0

            Var.MWTritVeld = 0
            Var.MWPyerVeld = 0
            Var.MWMexaVeld = 0
            Var.MWNocxVeld = 0
            Var.MWIsoVeld = 0
            Var.MWZydVeld = 0
            Var.MWMegaVeld = 0
            Var.MWMorphVeld = 0
        End If

        '----------------------------------------------------------------------------------

        Var.MScor0 = Val(MScor0Box.Text)
        Var.MScor5 = Val(MScor5Box.Text)
        Var.MScor10 = Val(MScor10Box.Text)

        ' The same pattern applies with the 333 threshold; the chain uses the Scor routines and
        ' sets FinalScorRef.
        If Var.MScor0 >= Var.ScorRef Or Var.MScor5 >= Var.ScorRef Or Var.MScor10 >= Var.ScorRef Then
            Yield510scor()

            MoteurCalculMScor()

            Var.FinalScorRef = Var.ScorRef

            MoteurFinalMScor()

            'Calcul du Waste
            CalculWasteMScor()

            CalcVol()
        Else
            'Remise a zero des valeurs
            Var.MRTrit_Scor = 0
            Var.MRPyer_Scor = 0
            Var.MRMexa_Scor = 0
            Var.MRNocx_Scor = 0
            Var.MRIso_Scor = 0
            Var.MRZyd_Scor = 0
            Var.MRMega_Scor = 0
            Var.MRMorph_Scor = 0

            Var.MWTritScor = 0
            Var.MWPyerScor = 0
            Var.MWMexaScor = 0
            Var.MWNocxScor = 0
            Var.MWIsoScor = 0
            Var.MWZydScor = 0
            Var.MWMegaScor = 0
            Var.MWMorphScor = 0

        End If

        '----------------------------------------------------------------------------------

        Var.MPyro0 = Val(MPyro0Box.Text)
        Var.MPyro5 = Val(MPyro5Box.Text)
        Var.MPyro10 = Val(MPyro10Box.Text)

        ' The same pattern applies with the 333 threshold; the Pyro chain has no comment line
        ' before its waste step but runs the same sequence.
        If Var.MPyro0 >= Var.PyroRef Or Var.MPyro5 >= Var.PyroRef Or Var.MPyro10 >= Var.PyroRef Then
            Yield510Pyro()

            MoteurCalculMPyro()

            Var.FinalPyroRef = Var.PyroRef

            MoteurFinalMPyro()

            CalculWasteMPyro()

            CalcVol()
        Else
            'Remise a zero des valeurs
            Var.MRTrit_Pyro = 0
            Var.MRPyer_Pyro = 0
            Var.MRMexa_Pyro = 0
            Var.MRNocx_Pyro = 0
            Var.MRIso_Pyro = 0
            Var.MRZyd_Pyro = 0
            Var.MRMega_Pyro = 0
            Var.MRMorph_Pyro = 0

            Var.MWTritPyro = 0
            Var.MWPyerPyro = 0
            Var.MWMexaPyro = 0
            Var.MWNocxPyro = 0
            Var.MWIsoPyro = 0
            Var.MWZydPyro = 0
            Var.MWMegaPyro = 0
            Var.MWMorphPyro = 0

        End If

        '----------------------------------------------------------------------------------

        Var.MPlagio0 = Val(MPlagio0Box.Text)
        Var.MPlagio5 = Val(MPlagio5Box.Text)
        Var.MPlagio10 = Val(MPlagio10Box.Text)


        ' The same pattern applies with the 333 threshold, the last of the four groups that share
        ' it.
        If Var.MPlagio0 >= Var.PlagioRef Or Var.MPlagio5 >= Var.PlagioRef Or Var.MPlagio10 >= Var.PlagioRef Then
            Yield510Plagio()

            MoteurCalculMPlagio()

            Var.FinalPlagioRef = Var.PlagioRef

            MoteurFinalMPlagio()

            CalculWasteMPlagio()

            CalcVol()
        Else
            'Remise a zero des valeurs
            Var.MRTrit_Plagio = 0
            Var.MRPyer_Plagio = 0
            Var.MRMexa_Plagio = 0
            Var.MRNocx_Plagio = 0
            Var.MRIso_Plagio = 0
            Var.MRZyd_Plagio = 0
            Var.MRMega_Plagio = 0
            Var.MRMorph_Plagio = 0

            Var.MWTritPlagio = 0
            Var.MWPyerPlagio = 0
            Var.MWMexaPlagio = 0
            Var.MWNocxPlagio = 0
            Var.MWIsoPlagio = 0
            Var.MWZydPlagio = 0
            Var.MWMegaPlagio = 0
            Var.MWMorphPlagio = 0

        End If

        '----------------------------------------------------------------------------------

        Var.MKern0 = Val(MKern0Box.Text)
        Var.MKern5 = Val(MKern5Box.Text)
        Var.MKern10 = Val(MKern10Box.Text)

        ' The threshold is 400 here, so boxes holding 333 that would qualify in the groups above
        ' do not qualify this group.
        If Var.MKern0 >= Var.KernRef Or Var.MKern5 >= Var.KernRef Or Var.MKern10 >= Var.KernRef Then
            Yield510Kern()

            MoteurCalculMKern()

            Var.FinalKernRef = Var.KernRef

            MoteurFinalMKern()

            'Calcul du Waste
            CalculWasteMKern()

            CalcVol()
        Else
            'Remise a zero des valeurs
            Var.MRTrit_Kern = 0
            Var.MRPyer_Kern = 0
            Var.MRMexa_Kern = 0
            Var.MRNocx_Kern = 0
            Var.MRIso_Kern = 0
            Var.MRZyd_Kern = 0
            Var.MRMega_Kern = 0
            Var.MRMorph_Kern = 0

            Var.MWTritKern = 0
            Var.MWPyerKern = 0
            Var.MWMexaKern = 0
            Var.MWNocxKern = 0
            Var.MWIsoKern = 0
            Var.MWZydKern = 0
            Var.MWMegaKern = 0
            Var.MWMorphKern = 0

        End If

        '----------------------------------------------------------------------------------

        Var.MOmber0 = Val(MOmber0Box.Text)
        Var.MOmber5 = Val(MOmber5Box.Text)
        Var.MOmber10 = Val(MOmber10Box.Text)

        ' The threshold is 500, shared by this group and the next three. The final field is
        ' FinalOmberRef, while the threshold is read from OmbRef.
        If Var.MOmber0 >= Var.OmbRef Or Var.MOmber5 >= Var.OmbRef Or Var.MOmber10 >= Var.OmbRef Then
            Yield510Omber()

            MoteurCalculMOmber()

            Var.FinalOmberRef = Var.OmbRef

            MoteurFinalMOmber()

            'Calcul du Waste
            CalculWasteMOmber()

            CalcVol()
        Else
            'Remise a zero des valeurs
            Var.MRTrit_Omber = 0
            Var.MRPyer_Omber = 0
            Var.MRMexa_Omber = 0
            Var.MRNocx_Omber = 0
            Var.MRIso_Omber = 0
            Var.MRZyd_Omber = 0
            Var.MRMega_Omber = 0
            Var.MRMorph_Omber = 0

            Var.MWTritOmber = 0
            Var.MWPyerOmber = 0
            Var.MWMexaOmber = 0
            Var.MWNocxOmber = 0
            Var.MWIsoOmber = 0
            Var.MWZydOmber = 0
            Var.MWMegaOmber = 0
            Var.MWMorphOmber = 0
        End If


        '----------------------------------------------------------------------------------

        Var.MJaspet0 = Val(MJaspet0Box.Text)
        Var.MJaspet5 = Val(MJaspet5Box.Text)
        Var.MJaspet10 = Val(MJaspet10Box.Text)

        ' The threshold is 500. JaspRef is copied into FinalJaspetRef between the two calculation
        ' routines.
        If Var.MJaspet0 >= Var.JaspRef Or Var.MJaspet5 >= Var.JaspRef Or Var.MJaspet10 >= Var.JaspRef Then
            Yield510Jaspet()

            MoteurCalculMJaspet()

            Var.FinalJaspetRef = Var.JaspRef

            MoteurFinalMJaspet()

            'Calcul du Waste
            CalculWasteMJaspet()

            CalcVol()
        Else
            'Remise a zero des valeurs
            Var.MRTrit_Jaspet = 0
            Var.MRPyer_Jaspet = 0
            Var.MRMexa_Jaspet = 0
            Var.MRNocx_Jaspet = 0
            Var.MRIso_Jaspet = 0
            Var.MRZyd_Jaspet = 0
            Var.MRMega_Jaspet = 0
            Var.MRMorph_Jaspet = 0

            Var.MWTritJaspet = 0
            Var.MWPyerJaspet = 0
            Var.MWMexaJaspet = 0
            Var.MWNocxJaspet = 0
            Var.MWIsoJaspet = 0
            Var.MWZydJaspet = 0
            Var.MWMegaJaspet = 0
            Var.MWMorphJaspet = 0

        End If

        '----------------------------------------------------------------------------------

        Var.MHemo0 = Val(MHemo0Box.Text)
        Var.MHemo5 = Val(MHemo5Box.Text)
        Var.MHemo10 = Val(MHemo10Box.Text)

        ' The threshold is 500 and follows the same five-step chain, with the same zeroing in the
        ' else branch.
        If Var.MHemo0 >= Var.HemoRef Or Var.MHemo5 >= Var.HemoRef Or Var.MHemo10 >= Var.HemoRef Then
            Yield510Hemo()

            MoteurCalculMHemo()

            Var.FinalHemoRef = Var.HemoRef

            MoteurFinalMHemo()

            'Calcul du Waste
            CalculWasteMHemo()

            CalcVol()
        Else
            'Remise a zero des valeurs
            Var.MRTrit_Hemo = 0
            Var.MRPyer_Hemo = 0
            Var.MRMexa_Hemo = 0
            Var.MRNocx_Hemo = 0
            Var.MRIso_Hemo = 0
            Var.MRZyd_Hemo = 0
            Var.MRMega_Hemo = 0
            Var.MRMorph_Hemo = 0

            Var.MWTritHemo = 0
            Var.MWPyerHemo = 0
            Var.MWMexaHemo = 0
            Var.MWNocxHemo = 0
            Var.MWIsoHemo = 0
            Var.MWZydHemo = 0
            Var.MWMegaHemo = 0
            Var.MWMorphHemo = 0

        End If

        '----------------------------------------------------------------------------------

        Var.MHedbe0 = Val(MHedbe0Box.Text)
        Var.MHedbe5 = Val(MHedbe5Box.Text)
        Var.MHedbe10 = Val(MHedbe10Box.Text)

        ' The threshold is 500, the last group using it. HedbRef is copied into FinalHedbeRef.
        If Var.MHedbe0 >= Var.HedbRef Or Var.MHedbe5 >= Var.HedbRef Or Var.MHedbe10 >= Var.HedbRef Then
            Yield510Hedbe()

            MoteurCalculMHedbe()

            Var.FinalHedbeRef = Var.HedbRef

            MoteurFinalMHedbe()

            'Calcul du Waste
            CalculWasteMHedbe()

            CalcVol()
        Else
            'Remise a zero des valeurs
            Var.MRTrit_Hedbe = 0
            Var.MRPyer_Hedbe = 0
            Var.MRMexa_Hedbe = 0
            Var.MRNocx_Hedbe = 0
            Var.MRIso_Hedbe = 0
            Var.MRZyd_Hedbe = 0
            Var.MRMega_Hedbe = 0
            Var.MRMorph_Hedbe = 0

            Var.MWTritHedbe = 0
            Var.MWPyerHedbe = 0
            Var.MWMexaHedbe = 0
            Var.MWNocxHedbe = 0
            Var.MWIsoHedbe = 0
            Var.MWZydHedbe = 0
            Var.MWMegaHedbe = 0
            Var.MWMorphHedbe = 0

        End If

        '----------------------------------------------------------------------------------

        Var.MGneiss0 = Val(MGneiss0Box.Text)
        Var.MGneiss5 = Val(MGneiss5Box.Text)
        Var.MGneiss10 = Val(MGneiss10Box.Text)

        ' The threshold is 400, as for Kern and the next group.
        If Var.MGneiss0 >= Var.GneiRef Or Var.MGneiss5 >= Var.GneiRef Or Var.MGneiss10 >= Var.GneiRef Then

            Yield510Gneiss()

            MoteurCalculMGneiss()

            Var.FinalGneissRef = Var.GneiRef

            MoteurFinalMGneiss()

            'Calcul du Waste
            CalculWasteMGneiss()

            CalcVol()
        Else
            'Remise a zero des valeurs
            Var.MRTrit_Gneiss = 0
            Var.MRPyer_Gneiss = 0
            Var.MRMexa_Gneiss = 0
            Var.MRNocx_Gneiss = 0
            Var.MRIso_Gneiss = 0
            Var.MRZyd_Gneiss = 0
            Var.MRMega_Gneiss = 0
            Var.MRMorph_Gneiss = 0

            Var.MWTritGneiss = 0
            Var.MWPyerGneiss = 0
            Var.MWMexaGneiss = 0
            Var.MWNocxGneiss = 0
            Var.MWIsoGneiss = 0
            Var.MWZydGneiss = 0
            Var.MWMegaGneiss = 0
            Var.MWMorphGneiss = 0

        End If

        '----------------------------------------------------------------------------------


        Var.MOchre0 = Val(MOchre0Box.Text)
        Var.MOchre5 = Val(MOchre5Box.Text)
        Var.MOchre10 = Val(MOchre10Box.Text)

        ' The threshold is 400. OchrRef is copied into FinalOchreRef before MoteurFinalMOchre
        ' runs.
        If Var.MOchre0 >= Var.OchrRef Or Var.MOchre5 >= Var.OchrRef Or Var.MOchre10 >= Var.OchrRef Then


            Yield510Ochre()

            MoteurCalculMOchre()

            Var.FinalOchreRef = Var.OchrRef

            MoteurFinalMOchre()

            'Calcul du Waste
            CalculWasteMOchre()

            CalcVol()
        Else
            'Remise a zero des valeurs
            Var.MRTrit_Ochre = 0
            Var.MRPyer_Ochre = 0
            Var.MRMexa_Ochre = 0
            Var.MRNocx_Ochre = 0
            Var.MRIso_Ochre = 0
            Var.MRZyd_Ochre = 0
            Var.MRMega_Ochre = 0
            Var.MRMorph_Ochre = 0

            Var.MWTritOchre = 0
            Var.MWPyerOchre = 0
            Var.MWMexaOchre = 0
            Var.MWNocxOchre = 0
            Var.MWIsoOchre = 0
            Var.MWZydOchre = 0
            Var.MWMegaOchre = 0
            Var.MWMorphOchre = 0

        End If
        '----------------------------------------------------------------------------------

        Var.MSpod0 = Val(MSpod0Box.Text)
        Var.MSpod5 = Val(MSpod5Box.Text)
        Var.MSpod10 = Val(MSpod10Box.Text)

        ' The threshold is 250, so an amount of 250 in any one of the three boxes is enough.
        If Var.MSpod0 >= Var.SpodRef Or Var.MSpod5 >= Var.SpodRef Or Var.MSpod10 >= Var.SpodRef Then
            Yield510Spod()

            MoteurCalculMSpod()

            Var.FinalSpodRef = Var.SpodRef

            MoteurFinalMSpod()

            'Calcul du Waste
            CalculWasteMSpod()

            CalcVol()
        Else
            'Remise a zero des valeurs
            Var.MRTrit_Spod = 0
            Var.MRPyer_Spod = 0
            Var.MRMexa_Spod = 0
            Var.MRNocx_Spod = 0
            Var.MRIso_Spod = 0
            Var.MRZyd_Spod = 0
            Var.MRMega_Spod = 0
            Var.MRMorph_Spod = 0

            Var.MWTritSpod = 0
            Var.MWPyerSpod = 0
            Var.MWMexaSpod = 0
            Var.MWNocxSpod = 0
            Var.MWIsoSpod = 0
            Var.MWZydSpod = 0
            Var.MWMegaSpod = 0
            Var.MWMorphSpod = 0
        End If

        '----------------------------------------------------------------------------------

        Var.MCrok0 = Val(MCrok0Box.Text)
        Var.MCrok5 = Val(MCrok5Box.Text)
        Var.MCrok10 = Val(MCrok10Box.Text)

        ' The threshold is 250, the same as Spod and Merco.
        If Var.MCrok0 >= Var.CrokRef Or Var.MCrok5 >= Var.CrokRef Or Var.MCrok10 >= Var.CrokRef Then
            Yield510Crok()

            MoteurCalculMCrok()

            Var.FinalCrokRef = Var.CrokRef

            MoteurFinalMCrok()

            'Calcul du Waste
            CalculWasteMCrok()

            CalcVol()
        Else
            'Remise a zero des valeurs
            Var.MRTrit_Crok = 0
            Var.MRPyer_Crok = 0
            Var.MRMexa_Crok = 0
            Var.MRNocx_Crok = 0
            Var.MRIso_Crok = 0
            Var.MRZyd_Crok = 0
            Var.MRMega_Crok = 0
            Var.MRMorph_Crok = 0

            Var.MWTritCrok = 0
            Var.MWPyerCrok = 0
            Var.MWMexaCrok = 0
            Var.MWNocxCrok = 0
            Var.MWIsoCrok = 0
            Var.MWZydCrok = 0
            Var.MWMegaCrok = 0
            Var.MWMorphCrok = 0
        End If
        '----------------------------------------------------------------------------------

        Var.MBistot0 = Val(MBistot0Box.Text)
        Var.MBistot5 = Val(MBistot5Box.Text)
        Var.MBistot10 = Val(MBistot10Box.Text)

        ' The threshold is 200, the lowest of all sixteen, shared only with Arko.
        If Var.MBistot0 >= Var.BistRef Or Var.MBistot5 >= Var.BistRef Or Var.MBistot10 >= Var.BistRef Then
            Yield510Bistot()

            MoteurCalculMBistot()

            Var.FinalBistotRef = Var.BistRef

            MoteurFinalMBistot()

            'Calcul du Waste
            CalculWasteMBistot()

            CalcVol()
        Else
            'Remise a zero des valeurs
            Var.MRTrit_Bistot = 0
            Var.MRPyer_Bistot = 0
            Var.MRMexa_Bistot = 0
            Var.MRNocx_Bistot = 0
            Var.MRIso_Bistot = 0
            Var.MRZyd_Bistot = 0
            Var.MRMega_Bistot = 0
            Var.MRMorph_Bistot = 0

            Var.MWTritBistot = 0
            Var.MWPyerBistot = 0
            Var.MWMexaBistot = 0
            Var.MWNocxBistot = 0
            Var.MWIsoBistot = 0
            Var.MWZydBistot = 0
            Var.MWMegaBistot = 0
            Var.MWMorphBistot = 0
        End If

        '----------------------------------------------------------------------------------

        Var.MArko0 = Val(MArko0Box.Text)
        Var.MArko5 = Val(MArko5Box.Text)
        Var.MArko10 = Val(MArko10Box.Text)

        ' The threshold is 200. An amount of 199 in every box still zeroes this group's fields.
        If Var.MArko0 >= Var.ArkoRef Or Var.MArko5 >= Var.ArkoRef Or Var.MArko10 >= Var.ArkoRef Then
            Yield510Arko()

            MoteurCalculMArko()

            Var.FinalArkoRef = Var.ArkoRef

            MoteurFinalMArko()

            'Calcul du Waste
            CalculWasteMArko()

            CalcVol()
        Else
            'Remise a zero des valeurs
            Var.MRTrit_Arko = 0
            Var.MRPyer_Arko = 0
            Var.MRMexa_Arko = 0
            Var.MRNocx_Arko = 0
            Var.MRIso_Arko = 0
            Var.MRZyd_Arko = 0
            Var.MRMega_Arko = 0
            Var.MRMorph_Arko = 0

            Var.MWTritArko = 0
            Var.MWPyerArko = 0
            Var.MWMexaArko = 0
            Var.MWNocxArko = 0
            Var.MWIsoArko = 0
            Var.MWZydArko = 0
            Var.MWMegaArko = 0
            Var.MWMorphArko = 0
        End If

        '----------------------------------------------------------------------------------

        Var.MMerco0 = Val(MMerco0Box.Text)
        Var.MMerco5 = Val(MMerco5Box.Text)
        Var.MMerco10 = Val(MMerco10Box.Text)


        ' The threshold is 250. This is the last group, so after this block every per-group MR and
        ' MW field has been either recalculated or zeroed for this click.
        If Var.MMerco0 >= Var.MercoRef Or Var.MMerco5 >= Var.MercoRef Or Var.MMerco10 >= Var.MercoRef Then
            Yield510Merco()

            MoteurCalculMMerco()

            Var.FinalMercoRef = Var.MercoRef

            MoteurFinalMMerco()

            'Calcul du Waste
            CalculWasteMMerco()

            CalcVol()
        Else
            'Remise a zero des valeurs
            Var.MRTrit_Merco = 0
            Var.MRPyer_Merco = 0
            Var.MRMexa_Merco = 0
            Var.MRNocx_Merco = 0
            Var.MRIso_Merco = 0
            Var.MRZyd_Merco = 0
            Var.MRMega_Merco = 0
            Var.MRMorph_Merco = 0

            Var.MWTritMerco = 0
            Var.MWPyerMerco = 0
            Var.MWMexaMerco = 0
            Var.MWNocxMerco = 0
            Var.MWIsoMerco = 0
            Var.MWZydMerco = 0
            Var.MWMegaMerco = 0
            Var.MWMorphMerco = 0
        End If

        '----------------------------------------------------------------------------------


        MoteurFinalM()

        ' Both total routines run only after all sixteen groups are done, so whatever they read
        ' from the per-group fields reflects this click's inputs and zero-fills.
        MoteurFinalWasteM()

        ' Affichage des résultats

        MRTritBox.Text = Format(Math.Round(Var.MRTrit_Ore, 0), "##,##") 'Trit
        ' The eight displayed totals are not assigned in this handler; they are read after
        ' MoteurFinalM and MoteurFinalWasteM have run. Each is rounded to a whole number and
        ' grouped by thousands, so 1234567.6 shows as 1,234,568 with the culture's separator. A
        ' total of exactly 0 shows as an empty box, because the pattern has only # placeholders.
        MRPyerBox.Text = Format(Math.Round(Var.MRPyer_Ore, 0), "##,##") 'Pyer
        MRMexaBox.Text = Format(Math.Round(Var.MRMexa_Ore, 0), "##,##") 'Mexa
        MRIsoBox.Text = Format(Math.Round(Var.MRIso_Ore, 0), "##,##") 'Iso
        MRNocxBox.Text = Format(Math.Round(Var.MRNocx_Ore, 0), "##,##") 'Nocx
        MRZydBox.Text = Format(Math.Round(Var.MRZyd_Ore, 0), "##,##") 'Zyd
        MRMegaBox.Text = Format(Math.Round(Var.MRMega_Ore, 0), "##,##") 'Mega
        MRMorphBox.Text = Format(Math.Round(Var.MRMorph_Ore, 0), "##,##") 'Morph

        'Affichage des Waste
        AfficheResultM()

        ' Calcul du prix max de la payabilité
        CalculIskM()

        ' Runs after CalculIskM and after every per-group CalcVol call, so it is the last
        ' calculation step before saving.
        CalcVol2()

        ' Saving happens only at the very end, after every result has been computed and shown. The
        ' reset handler never calls it.
        SaveDataMM()

    End Sub

    ''' <summary>
    ''' Zeroes the total, waste and ISK fields in Var and empties every input, result, ISK and
    ''' volume box. The tax and standing controls are left unchanged, as are the per-group Var
    ''' fields and the Var input amounts. This is enough because the refine handler rereads every
    ''' input box and zeroes the fields of any group below its threshold.
    ''' </summary>
    Sub MResetButton_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MResetButton.Click
        'Var
        Var.MRTrit_Ore = 0
        ' These eight totals are the ones the refine handler displays, so zeroing them keeps them
        ' at 0 until the next refine click.
        Var.MRPyer_Ore = 0
        Var.MRMexa_Ore = 0
        Var.MRIso_Ore = 0
        Var.MRNocx_Ore = 0
        Var.MRZyd_Ore = 0
        Var.MRMega_Ore = 0
        Var.MRMorph_Ore = 0

        Var.MWTrit = 0
        Var.MWPyer = 0
        Var.MWMexa = 0
        Var.MWIso = 0
        Var.MWNocx = 0
        Var.MWZyd = 0
        Var.MWMega = 0
        Var.MWMorph = 0

        ' The nine ISK fields, including the grand total, are zeroed alongside the boxes that show
        ' them below.
        Var.TritIskFinalM = 0
        Var.PyerIskFinalM = 0
        Var.MexaIskFinalM = 0
        Var.IsoIskFinalM = 0
        Var.NocxIskFinalM = 0
        Var.ZydIskFinalM = 0
        Var.MegaIskFinalM = 0
        Var.MorphIskFinalM = 0
        Var.TotalIskValueM = 0
        ' Box
        MVeld0Box.Text = ""
        ' With every input box empty, Val reads 0 on the next refine click, so all sixteen groups
        ' fall below their thresholds and take the zeroing branch.
        MVeld5Box.Text = ""
        MVeld10Box.Text = ""
        MScor0Box.Text = ""
        MScor5Box.Text = ""
        MScor10Box.Text = ""
        MPyro0Box.Text = ""
        MPyro5Box.Text = ""
        MPyro10Box.Text = ""
        MPlagio0Box.Text = ""
        MPlagio5Box.Text = ""
        MPlagio10Box.Text = ""
        MKern0Box.Text = ""
        MKern5Box.Text = ""
        MKern10Box.Text = ""
        MOmber0Box.Text = ""
        MOmber5Box.Text = ""
        MOmber10Box.Text = ""
        MJaspet0Box.Text = ""
        MJaspet5Box.Text = ""
        MJaspet10Box.Text = ""
        MHemo0Box.Text = ""
        MHemo5Box.Text = ""
        MHemo10Box.Text = ""
        MHedbe0Box.Text = ""
        MHedbe5Box.Text = ""
        MHedbe10Box.Text = ""
        MGneiss0Box.Text = ""
        MGneiss5Box.Text = ""
        MGneiss10Box.Text = ""
        MOchre0Box.Text = ""
        MOchre5Box.Text = ""
        MOchre10Box.Text = ""
        MSpod0Box.Text = ""
        MSpod5Box.Text = ""
        MSpod10Box.Text = ""
        MCrok0Box.Text = ""
        MCrok5Box.Text = ""
        MCrok10Box.Text = ""
        MBistot0Box.Text = ""
        MBistot5Box.Text = ""
        MBistot10Box.Text = ""
        MArko0Box.Text = ""
        MArko5Box.Text = ""
        MArko10Box.Text = ""
        MMerco0Box.Text = ""
        MMerco5Box.Text = ""
        MMerco10Box.Text = ""

        ' These are the same result boxes the refine handler fills with the formatted totals.
        MRTritBox.Text = ""
        MRPyerBox.Text = ""
        MRMexaBox.Text = ""
        MRIsoBox.Text = ""
        MRNocxBox.Text = ""
        MRZydBox.Text = ""
        MRMegaBox.Text = ""
        MRMorphBox.Text = ""

        ' The waste boxes are cleared here; the refine handler fills them through AfficheResultM.
        MWTritBox.Text = ""
        MWPyerBox.Text = ""
        MWMexaBox.Text = ""
        MWIsoBox.Text = ""
        MWNocxBox.Text = ""
        MWZydBox.Text = ""
        MWMegaBox.Text = ""
        MWMorphBox.Text = ""

        ' The ISK boxes are cleared here to match the zeroed ISK fields above.
        TritIskFinalBoxM.Text = ""
        PyerIskFinalBoxM.Text = ""
        MexaIskFinalBoxM.Text = ""
        IsoIskFinalBoxM.Text = ""
        NocxIskFinalBoxM.Text = ""
        ZydIskFinalBoxM.Text = ""
        MegaIskFinalBoxM.Text = ""
        MorphIskFinalBoxM.Text = ""
        TotalIskValueBoxM.Text = ""

        ' Reset clears all ten volume boxes, while the refine handler clears only VolTotalBox
        ' before recalculating.
        VolTotalBrutBox.Text = ""
        VolTritBox.Text = ""
        VolPyerBox.Text = ""
        VolMexaBox.Text = ""
        VolIsoBox.Text = ""
        VolNocxBox.Text = ""
        VolZydBox.Text = ""
        VolMegaBox.Text = ""
        VolMorphBox.Text = ""
        VolTotalBox.Text = ""

    End Sub

End Class
