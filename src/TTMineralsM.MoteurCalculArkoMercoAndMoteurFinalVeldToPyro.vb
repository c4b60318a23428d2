' Computes per-mineral output amounts in two stages, passing values through shared form fields.
' The calc routines build a yield percentage from MStationEquip_Var, Recycl_Const and three level
' fields, cap it at 100, and scale each variant's ...V base amount into a Gros_ field. The final
' routines turn the quantity held for each variant into a count of whole batches, multiply by
' those Gros_ yields less the station fee, and add the three variants into one MR total per
' mineral. A final routine reads Gros_ fields that must already hold current values, so the calc
' stage for the same ore has to run first.
Partial Public Class TTMineralsM
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the Gros_ yields for the three Arko minerals at each of three variants (plain, 5 and
    ''' 10). Every percentage uses the same formula, so all nine Base_...Y values come out equal,
    ''' and only the ...V base amounts make the outputs differ.
    ''' </summary>
    Public Sub MoteurCalculMArko()
        ' Only Recycl_Const is multiplied by the level factors; MStationEquip_Var is added after
        ' the product. Each MRefLvl level adds 2%, each MRefEff level 4% and each MArkoSkill level
        ' 5%, and the three factors compound. With MStationEquip_Var 0, Recycl_Const 50 and all
        ' three levels at 5: 50 * 1.1 * 1.2 * 1.25 = 82.5.
        Base_TritArkoY_Ore = (MStationEquip_Var + Recycl_Const * (1 + MRefLvl * 0.02) * (1 + MRefEff * 0.04) * (1 + MArkoSkill * 0.05))
        Base_ZydArkoY_Ore = (MStationEquip_Var + Recycl_Const * (1 + MRefLvl * 0.02) * (1 + MRefEff * 0.04) * (1 + MArkoSkill * 0.05))
        Base_MegaArkoY_Ore = (MStationEquip_Var + Recycl_Const * (1 + MRefLvl * 0.02) * (1 + MRefEff * 0.04) * (1 + MArkoSkill * 0.05))
        ' Caps the percentage at 100 so a yield never exceeds its base amount; there is no lower
        ' bound.
        If (Base_TritArkoY_Ore > 100) Then
            Base_TritArkoY_Ore = 100
        End If

        If (Base_ZydArkoY_Ore > 100) Then
            Base_ZydArkoY_Ore = 100
        End If

        If (Base_MegaArkoY_Ore > 100) Then
            Base_MegaArkoY_Ore = 100
        End If

        ' Converts the percentage to a share of the base amount, e.g. a base of 500 at 82.5% gives
        ' 412.5. The fraction is kept here, and rounding happens only in the final routines.
        Gros_TritArkoY_Ore = (Base_TritArkoV_Ore * (Base_TritArkoY_Ore / 100))
        Gros_ZydArkoY_Ore = (Base_ZydArkoV_Ore * (Base_ZydArkoY_Ore / 100))
        Gros_MegaArkoY_Ore = (Base_MegaArkoV_Ore * (Base_MegaArkoY_Ore / 100))
        ' Same calculation again for the 5 variant, which the final routine reads in its second
        ' term.
        Base_TritArko5Y_Ore = (MStationEquip_Var + Recycl_Const * (1 + MRefLvl * 0.02) * (1 + MRefEff * 0.04) * (1 + MArkoSkill * 0.05))
        Base_ZydArko5Y_Ore = (MStationEquip_Var + Recycl_Const * (1 + MRefLvl * 0.02) * (1 + MRefEff * 0.04) * (1 + MArkoSkill * 0.05))
        Base_MegaArko5Y_Ore = (MStationEquip_Var + Recycl_Const * (1 + MRefLvl * 0.02) * (1 + MRefEff * 0.04) * (1 + MArkoSkill * 0.05))
        If (Base_TritArko5Y_Ore > 100) Then
            Base_TritArko5Y_Ore = 100
        End If

        If (Base_ZydArko5Y_Ore > 100) Then
            Base_ZydArko5Y_Ore = 100
        End If

        If (Base_MegaArko5Y_Ore > 100) Then
            Base_MegaArko5Y_Ore = 100
        End If

        Gros_TritArko5Y_Ore = (Base_TritArko5V_Ore * (Base_TritArko5Y_Ore / 100))
        Gros_ZydArko5Y_Ore = (Base_ZydArko5V_Ore * (Base_ZydArko5Y_Ore / 100))
        Gros_MegaArko5Y_Ore = (Base_MegaArko5V_Ore * (Base_MegaArko5Y_Ore / 100))
        ' And once more for the 10 variant.
        Base_TritArko10Y_Ore = (MStationEquip_Var + Recycl_Const * (1 + MRefLvl * 0.02) * (1 + MRefEff * 0.04) * (1 + MArkoSkill * 0.05))
        Base_ZydArko10Y_Ore = (MStationEquip_Var + Recycl_Const * (1 + MRefLvl * 0.02) * (1 + MRefEff * 0.04) * (1 + MArkoSkill * 0.05))

        Base_MegaArko10Y_Ore = (MStationEquip_Var + Recycl_Const * (1 + MRefLvl * 0.02) * (1 + MRefEff * 0.04) * (1 + MArkoSkill * 0.05))
        If (Base_TritArko10Y_Ore > 100) Then
            Base_TritArko10Y_Ore = 100
        End If

        If (Base_ZydArko10Y_Ore > 100) Then
            Base_ZydArko10Y_Ore = 100
        End If

        If (Base_MegaArko10Y_Ore > 100) Then
            Base_MegaArko10Y_Ore = 100
        End If

        Gros_TritArko10Y_Ore = (Base_TritArko10V_Ore * (Base_TritArko10Y_Ore / 100))
        Gros_ZydArko10Y_Ore = (Base_ZydArko10V_Ore * (Base_ZydArko10Y_Ore / 100))
        Gros_MegaArko10Y_Ore = (Base_MegaArko10V_Ore * (Base_MegaArko10Y_Ore / 100))
    End Sub
    ''' <summary>
    ''' Follows the Arko pattern for the single Morph mineral, with MMercoSkill as the third factor.
    ''' The three capped percentages are identical, so the outputs differ only through the Morph...V
    ''' base amounts.
    ''' </summary>
    Public Sub MoteurCalculMMerco()
        Base_MorphMercoY_Ore = (MStationEquip_Var + Recycl_Const * (1 + MRefLvl * 0.02) * (1 + MRefEff * 0.04) * (1 + MMercoSkill * 0.05))
        If (Base_MorphMercoY_Ore > 100) Then
            Base_MorphMercoY_Ore = 100
        End If

        Gros_MorphMercoY_Ore = (Base_MorphMercoV_Ore * (Base_MorphMercoY_Ore / 100))
        Base_MorphMerco5Y_Ore = (MStationEquip_Var + Recycl_Const * (1 + MRefLvl * 0.02) * (1 + MRefEff * 0.04) * (1 + MMercoSkill * 0.05))
        If (Base_MorphMerco5Y_Ore > 100) Then
            Base_MorphMerco5Y_Ore = 100
        End If

        Gros_MorphMerco5Y_Ore = (Base_MorphMerco5V_Ore * (Base_MorphMerco5Y_Ore / 100))
        Base_MorphMerco10Y_Ore = (MStationEquip_Var + Recycl_Const * (1 + MRefLvl * 0.02) * (1 + MRefEff * 0.04) * (1 + MMercoSkill * 0.05))
        If (Base_MorphMerco10Y_Ore > 100) Then
            Base_MorphMerco10Y_Ore = 100
        End If

        Gros_MorphMerco10Y_Ore = (Base_MorphMerco10V_Ore * (Base_MorphMerco10Y_Ore / 100))
    End Sub
    ''' <summary>
    ''' Produces eight mineral totals for Veld from its three variants. It reads the Gros_...Veld
    ''' fields as they stand, so stale values are used if they were not refreshed first.
    ''' </summary>
    Public Sub MoteurFinalMVeld()
        ' Station_Fee is overwritten only by a positive MMFeeTax. At zero or below it keeps
        ' whatever value it already held, so a fee can carry over from an earlier run.
        If (MMFeeTax > 0) Then
            Station_Fee = MMFeeTax
        End If

        ' Each term first takes Int of quantity over FinalVeldRef, counting whole batches and
        ' dropping any remainder, then applies the yield and the fee and floors again. Each
        ' variant is floored on its own before the sum, so the total can be lower than flooring
        ' the combined amount. Example: MVeld0 250, FinalVeldRef 100, Gros_TritVeldY_Ore 412.5,
        ' fee 5: Int(250/100) = 2, then 2 * 412.5 * 0.95 = 783.75, floored to 783.
        MRTrit_Veld = ((Int(Int(MVeld0 / FinalVeldRef) * Gros_TritVeldY_Ore * (1 - Station_Fee / 100))) + (Int(Int(MVeld5 / FinalVeldRef) * Gros_TritVeld5Y_Ore * (1 - Station_Fee / 100))) + (Int(Int(MVeld10 / FinalVeldRef) * Gros_TritVeld10Y_Ore * (1 - Station_Fee / 100))))
        ' The remaining minerals repeat this with their own Gros_ fields and the same batch count
        ' for each variant.
        MRPyer_Veld = ((Int(Int(MVeld0 / FinalVeldRef) * Gros_PyerVeldY_Ore * (1 - Station_Fee / 100))) + (Int(Int(MVeld5 / FinalVeldRef) * Gros_PyerVeld5Y_Ore * (1 - Station_Fee / 100))) + (Int(Int(MVeld10 / FinalVeldRef) * Gros_PyerVeld10Y_Ore * (1 - Station_Fee / 100))))
        MRMexa_Veld = ((Int(Int(MVeld0 / FinalVeldRef) * Gros_MexaVeldY_Ore * (1 - Station_Fee / 100))) + (Int(Int(MVeld5 / FinalVeldRef) * Gros_MexaVeld5Y_Ore * (1 - Station_Fee / 100))) + (Int(Int(MVeld10 / FinalVeldRef) * Gros_MexaVeld10Y_Ore * (1 - Station_Fee / 100))))
        MRNocx_Veld = ((Int(Int(MVeld0 / FinalVeldRef) * Gros_NocxVeldY_Ore * (1 - Station_Fee / 100))) + (Int(Int(MVeld5 / FinalVeldRef) * Gros_NocxVeld5Y_Ore * (1 - Station_Fee / 100))) + (Int(Int(MVeld10 / FinalVeldRef) * Gros_NocxVeld10Y_Ore * (1 - Station_Fee / 100))))
        MRIso_Veld = ((Int(Int(MVeld0 / FinalVeldRef) * Gros_IsoVeldY_Ore * (1 - Station_Fee / 100))) + (Int(Int(MVeld5 / FinalVeldRef) * Gros_IsoVeld5Y_Ore * (1 - Station_Fee / 100))) + (Int(Int(MVeld10 / FinalVeldRef) * Gros_IsoVeld10Y_Ore * (1 - Station_Fee / 100))))
        MRZyd_Veld = ((Int(Int(MVeld0 / FinalVeldRef) * Gros_ZydVeldY_Ore * (1 - Station_Fee / 100))) + (Int(Int(MVeld5 / FinalVeldRef) * Gros_ZydVeld5Y_Ore * (1 - Station_Fee / 100))) + (Int(Int(MVeld10 / FinalVeldRef) * Gros_ZydVeld10Y_Ore * (1 - Station_Fee / 100))))
        MRMega_Veld = ((Int(Int(MVeld0 / FinalVeldRef) * Gros_MegaVeldY_Ore * (1 - Station_Fee / 100))) + (Int(Int(MVeld5 / FinalVeldRef) * Gros_MegaVeld5Y_Ore * (1 - Station_Fee / 100))) + (Int(Int(MVeld10 / FinalVeldRef) * Gros_MegaVeld10Y_Ore * (1 - Station_Fee / 100))))
        MRMorph_Veld = ((Int(Int(MVeld0 / FinalVeldRef) * Gros_MorphVeldY_Ore * (1 - Station_Fee / 100))) + (Int(Int(MVeld5 / FinalVeldRef) * Gros_MorphVeld5Y_Ore * (1 - Station_Fee / 100))) + (Int(Int(MVeld10 / FinalVeldRef) * Gros_MorphVeld10Y_Ore * (1 - Station_Fee / 100))))
    End Sub

    ''' <summary>
    ''' Same as the Veld routine for Scor, with MScor0/5/10 as quantities and FinalScorRef as the
    ''' batch size.
    ''' </summary>
    Public Sub MoteurFinalMScor()
        If (MMFeeTax > 0) Then
            Station_Fee = MMFeeTax
        End If

        MRTrit_Scor = ((Int(Int(MScor0 / FinalScorRef) * Gros_TritScorY_Ore * (1 - Station_Fee / 100))) + (Int(Int(MScor5 / FinalScorRef) * Gros_TritScor5Y_Ore * (1 - Station_Fee / 100))) + (Int(Int(MScor10 / FinalScorRef) * Gros_TritScor10Y_Ore * (1 - Station_Fee / 100))))
        MRPyer_Scor = ((Int(Int(MScor0 / FinalScorRef) * Gros_PyerScorY_Ore * (1 - Station_Fee / 100))) + (Int(Int(MScor5 / FinalScorRef) * Gros_PyerScor5Y_Ore * (1 - Station_Fee / 100))) + (Int(Int(MScor10 / FinalScorRef) * Gros_PyerScor10Y_Ore * (1 - Station_Fee / 100))))
        MRMexa_Scor = ((Int(Int(MScor0 / FinalScorRef) * Gros_MexaScorY_Ore * (1 - Station_Fee / 100))) + (Int(Int(MScor5 / FinalScorRef) * Gros_MexaScor5Y_Ore * (1 - Station_Fee / 100))) + (Int(Int(MScor10 / FinalScorRef) * Gros_MexaScor10Y_Ore * (1 - Station_Fee / 100))))
        MRNocx_Scor = ((Int(Int(MScor0 / FinalScorRef) * Gros_NocxScorY_Ore * (1 - Station_Fee / 100))) + (Int(Int(MScor5 / FinalScorRef) * Gros_NocxScor5Y_Ore * (1 - Station_Fee / 100))) + (Int(Int(MScor10 / FinalScorRef) * Gros_NocxScor10Y_Ore * (1 - Station_Fee / 100))))
        MRIso_Scor = ((Int(Int(MScor0 / FinalScorRef) * Gros_IsoScorY_Ore * (1 - Station_Fee / 100))) + (Int(Int(MScor5 / FinalScorRef) * Gros_IsoScor5Y_Ore * (1 - Station_Fee / 100))) + (Int(Int(MScor10 / FinalScorRef) * Gros_IsoScor10Y_Ore * (1 - Station_Fee / 100))))
        MRZyd_Scor = ((Int(Int(MScor0 / FinalScorRef) * Gros_ZydScorY_Ore * (1 - Station_Fee / 100))) + (Int(Int(MScor5 / FinalScorRef) * Gros_ZydScor5Y_Ore * (1 - Station_Fee / 100))) + (Int(Int(MScor10 / FinalScorRef) * Gros_ZydScor10Y_Ore * (1 - Station_Fee / 100))))
        MRMega_Scor = ((Int(Int(MScor0 / FinalScorRef) * Gros_MegaScorY_Ore * (1 - Station_Fee / 100))) + (Int(Int(MScor5 / FinalScorRef) * Gros_MegaScor5Y_Ore * (1 - Station_Fee / 100))) + (Int(Int(MScor10 / FinalScorRef) * Gros_MegaScor10Y_Ore * (1 - Station_Fee / 100))))
        MRMorph_Scor = ((Int(Int(MScor0 / FinalScorRef) * Gros_MorphScorY_Ore * (1 - Station_Fee / 100))) + (Int(Int(MScor5 / FinalScorRef) * Gros_MorphScor5Y_Ore * (1 - Station_Fee / 100))) + (Int(Int(MScor10 / FinalScorRef) * Gros_MorphScor10Y_Ore * (1 - Station_Fee / 100))))
    End Sub

    ''' <summary>
    ''' Same again for Pyro, with MPyro0/5/10 as quantities and FinalPyroRef as the batch size. It
    ''' repeats the MMFeeTax check, so calling it on its own still picks up a positive fee.
    ''' </summary>
    Public Sub MoteurFinalMPyro()
        If (MMFeeTax > 0) Then
            Station_Fee = MMFeeTax
        End If

        ' As in Veld, a variant quantity below FinalPyroRef contributes nothing: MPyro5 of 99 with
        ' a batch size of 100 gives Int(0.99) = 0 batches.
        MRTrit_Pyro = ((Int(Int(MPyro0 / FinalPyroRef) * Gros_TritPyroY_Ore * (1 - Station_Fee / 100))) + (Int(Int(MPyro5 / FinalPyroRef) * Gros_TritPyro5Y_Ore * (1 - Station_Fee / 100))) + (Int(Int(MPyro10 / FinalPyroRef) * Gros_TritPyro10Y_Ore * (1 - Station_Fee / 100))))
        MRPyer_Pyro = ((Int(Int(MPyro0 / FinalPyroRef) * Gros_PyerPyroY_Ore * (1 - Station_Fee / 100))) + (Int(Int(MPyro5 / FinalPyroRef) * Gros_PyerPyro5Y_Ore * (1 - Station_Fee / 100))) + (Int(Int(MPyro10 / FinalPyroRef) * Gros_PyerPyro10Y_Ore * (1 - Station_Fee / 100))))
        MRMexa_Pyro = ((Int(Int(MPyro0 / FinalPyroRef) * Gros_MexaPyroY_Ore * (1 - Station_Fee / 100))) + (Int(Int(MPyro5 / FinalPyroRef) * Gros_MexaPyro5Y_Ore * (1 - Station_Fee / 100))) + (Int(Int(MPyro10 / FinalPyroRef) * Gros_MexaPyro10Y_Ore * (1 - Station_Fee / 100))))
        MRNocx_Pyro = ((Int(Int(MPyro0 / FinalPyroRef) * Gros_NocxPyroY_Ore * (1 - Station_Fee / 100))) + (Int(Int(MPyro5 / FinalPyroRef) * Gros_NocxPyro5Y_Ore * (1 - Station_Fee / 100))) + (Int(Int(MPyro10 / FinalPyroRef) * Gros_NocxPyro10Y_Ore * (1 - Station_Fee / 100))))
        MRIso_Pyro = ((Int(Int(MPyro0 / FinalPyroRef) * Gros_IsoPyroY_Ore * (1 - Station_Fee / 100))) + (Int(Int(MPyro5 / FinalPyroRef) * Gros_IsoPyro5Y_Ore * (1 - Station_Fee / 100))) + (Int(Int(MPyro10 / FinalPyroRef) * Gros_IsoPyro10Y_Ore * (1 - Station_Fee / 100))))
        MRZyd_Pyro = ((Int(Int(MPyro0 / FinalPyroRef) * Gros_ZydPyroY_Ore * (1 - Station_Fee / 100))) + (Int(Int(MPyro5 / FinalPyroRef) * Gros_ZydPyro5Y_Ore * (1 - Station_Fee / 100))) + (Int(Int(MPyro10 / FinalPyroRef) * Gros_ZydPyro10Y_Ore * (1 - Station_Fee / 100))))
        MRMega_Pyro = ((Int(Int(MPyro0 / FinalPyroRef) * Gros_MegaPyroY_Ore * (1 - Station_Fee / 100))) + (Int(Int(MPyro5 / FinalPyroRef) * Gros_MegaPyro5Y_Ore * (1 - Station_Fee / 100))) + (Int(Int(MPyro10 / FinalPyroRef) * Gros_MegaPyro10Y_Ore * (1 - Station_Fee / 100))))
        MRMorph_Pyro = ((Int(Int(MPyro0 / FinalPyroRef) * Gros_MorphPyroY_Ore * (1 - Station_Fee / 100))) + (Int(Int(MPyro5 / FinalPyroRef) * Gros_MorphPyro5Y_Ore * (1 - Station_Fee / 100))) + (Int(Int(MPyro10 / FinalPyroRef) * Gros_MorphPyro10Y_Ore * (1 - Station_Fee / 100))))
    End Sub
End Class
