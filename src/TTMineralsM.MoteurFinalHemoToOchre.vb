' Turns stored input quantities for four ore families into eight output totals each, and writes
' them into form-level MR fields. Each Sub first may overwrite the shared Station_Fee from
' MMFeeTax. Then, for every output, it takes the three inputs suffixed 0, 5 and 10, divides each
' by that family's reference size and truncates to whole units. It scales those units by a
' per-input gross yield, removes the fee percentage, truncates again and adds the three parts. The
' Subs share only Station_Fee and none calls another, and every input they read is a field that
' must hold values before the call.
Partial Public Class TTMineralsM
    Inherits System.Windows.Forms.Form

    '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
    ' HEMORPHITE    -   REM % TRIT, PYER, MEXA, Nocx, ISO, ZYD, MEGA, MORPH
    ' --------------------------------------------------------------------
    Sub MoteurFinalMHemo()

        'STATION FEE
        If MMFeeTax > 0 Then Station_Fee = MMFeeTax

        '----- ÷ TOTAL Hemo FORMULE X Hemo ÷ ÷-----------------------------------------------------------------------------------------------------------------------------------
        MRTrit_Hemo = Int(Int(MHemo0 / FinalHemoRef) * Gros_TritHemoY_Ore * (1 - (Station_Fee / 100))) + Int(Int(MHemo5 / FinalHemoRef) * Gros_TritHemo5Y_Ore * (1 - (Station_Fee / 100))) + Int(Int(MHemo10 / FinalHemoRef) * Gros_TritHemo10Y_Ore * (1 - (Station_Fee / 100)))
        ' Station_Fee is replaced only when MMFeeTax is positive, so a zero or negative MMFeeTax
        ' leaves whatever fee was stored earlier rather than a zero fee. This total uses the same
        ' three unit counts as the Trit total; only the gross yield fields differ.
        MRPyer_Hemo = Int(Int(MHemo0 / FinalHemoRef) * Gros_PyerHemoY_Ore * (1 - (Station_Fee / 100))) + Int(Int(MHemo5 / FinalHemoRef) * Gros_PyerHemo5Y_Ore * (1 - (Station_Fee / 100))) + Int(Int(MHemo10 / FinalHemoRef) * Gros_PyerHemo10Y_Ore * (1 - (Station_Fee / 100)))
        ' Worked term: MHemo0 = 250 and FinalHemoRef = 100 give Int(2.5) = 2 whole units. With
        ' Gros_MexaHemoY_Ore = 333 and Station_Fee = 5 the term is Int(2 * 333 * 0.95) =
        ' Int(632.7) = 632, and the 50 left over from 250 adds nothing.
        MRMexa_Hemo = Int(Int(MHemo0 / FinalHemoRef) * Gros_MexaHemoY_Ore * (1 - (Station_Fee / 100))) + Int(Int(MHemo5 / FinalHemoRef) * Gros_MexaHemo5Y_Ore * (1 - (Station_Fee / 100))) + Int(Int(MHemo10 / FinalHemoRef) * Gros_MexaHemo10Y_Ore * (1 - (Station_Fee / 100)))
        MRNocx_Hemo = Int(Int(MHemo0 / FinalHemoRef) * Gros_NocxHemoY_Ore * (1 - (Station_Fee / 100))) + Int(Int(MHemo5 / FinalHemoRef) * Gros_NocxHemo5Y_Ore * (1 - (Station_Fee / 100))) + Int(Int(MHemo10 / FinalHemoRef) * Gros_NocxHemo10Y_Ore * (1 - (Station_Fee / 100)))
        ' Each of the three terms is truncated on its own before summing, so the total can be
        ' nearly three units lower than one truncation of the summed products; parts 10.9, 4.9 and
        ' 0.9 give 10 + 4 + 0 = 14 rather than Int(16.7) = 16.
        MRIso_Hemo = Int(Int(MHemo0 / FinalHemoRef) * Gros_IsoHemoY_Ore * (1 - (Station_Fee / 100))) + Int(Int(MHemo5 / FinalHemoRef) * Gros_IsoHemo5Y_Ore * (1 - (Station_Fee / 100))) + Int(Int(MHemo10 / FinalHemoRef) * Gros_IsoHemo10Y_Ore * (1 - (Station_Fee / 100)))
        MRZyd_Hemo = Int(Int(MHemo0 / FinalHemoRef) * Gros_ZydHemoY_Ore * (1 - (Station_Fee / 100))) + Int(Int(MHemo5 / FinalHemoRef) * Gros_ZydHemo5Y_Ore * (1 - (Station_Fee / 100))) + Int(Int(MHemo10 / FinalHemoRef) * Gros_ZydHemo10Y_Ore * (1 - (Station_Fee / 100)))
        MRMega_Hemo = Int(Int(MHemo0 / FinalHemoRef) * Gros_MegaHemoY_Ore * (1 - (Station_Fee / 100))) + Int(Int(MHemo5 / FinalHemoRef) * Gros_MegaHemo5Y_Ore * (1 - (Station_Fee / 100))) + Int(Int(MHemo10 / FinalHemoRef) * Gros_MegaHemo10Y_Ore * (1 - (Station_Fee / 100)))
        ' Int rounds toward negative infinity, so a fee above 100 makes the factor negative and
        ' nonzero terms floor away from zero, as Int(-2.5) = -3; a fee of exactly 100 makes every
        ' term zero.
        MRMorph_Hemo = Int(Int(MHemo0 / FinalHemoRef) * Gros_MorphHemoY_Ore * (1 - (Station_Fee / 100))) + Int(Int(MHemo5 / FinalHemoRef) * Gros_MorphHemo5Y_Ore * (1 - (Station_Fee / 100))) + Int(Int(MHemo10 / FinalHemoRef) * Gros_MorphHemo10Y_Ore * (1 - (Station_Fee / 100)))

    End Sub

    '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
    ' HEDBERGITE    -   REM % TRIT, PYER, MEXA, Nocx, ISO, ZYD, MEGA, MORPH
    ' --------------------------------------------------------------------
    Sub MoteurFinalMHedbe()

        'STATION FEE
        If MMFeeTax > 0 Then Station_Fee = MMFeeTax

        '----- ÷ TOTAL Hedbe FORMULE X Hedbe ÷ ÷-----------------------------------------------------------------------------------------------------------------------------------
        MRTrit_Hedbe = Int(Int(MHedbe0 / FinalHedbeRef) * Gros_TritHedbeY_Ore * (1 - (Station_Fee / 100))) + Int(Int(MHedbe5 / FinalHedbeRef) * Gros_TritHedbe5Y_Ore * (1 - (Station_Fee / 100))) + Int(Int(MHedbe10 / FinalHedbeRef) * Gros_TritHedbe10Y_Ore * (1 - (Station_Fee / 100)))
        ' Same scheme as the Hemo Sub, reading the MHedbe inputs, FinalHedbeRef and the Hedbe
        ' yield fields; the MMFeeTax check is repeated here, so a positive MMFeeTax sets the fee
        ' regardless of which Sub ran before.
        MRPyer_Hedbe = Int(Int(MHedbe0 / FinalHedbeRef) * Gros_PyerHedbeY_Ore * (1 - (Station_Fee / 100))) + Int(Int(MHedbe5 / FinalHedbeRef) * Gros_PyerHedbe5Y_Ore * (1 - (Station_Fee / 100))) + Int(Int(MHedbe10 / FinalHedbeRef) * Gros_PyerHedbe10Y_Ore * (1 - (Station_Fee / 100)))
        MRMexa_Hedbe = Int(Int(MHedbe0 / FinalHedbeRef) * Gros_MexaHedbeY_Ore * (1 - (Station_Fee / 100))) + Int(Int(MHedbe5 / FinalHedbeRef) * Gros_MexaHedbe5Y_Ore * (1 - (Station_Fee / 100))) + Int(Int(MHedbe10 / FinalHedbeRef) * Gros_MexaHedbe10Y_Ore * (1 - (Station_Fee / 100)))
        MRNocx_Hedbe = Int(Int(MHedbe0 / FinalHedbeRef) * Gros_NocxHedbeY_Ore * (1 - (Station_Fee / 100))) + Int(Int(MHedbe5 / FinalHedbeRef) * Gros_NocxHedbe5Y_Ore * (1 - (Station_Fee / 100))) + Int(Int(MHedbe10 / FinalHedbeRef) * Gros_NocxHedbe10Y_Ore * (1 - (Station_Fee / 100)))
        ' One reference divisor serves all three inputs of the family, while each input has its
        ' own yield field, so changing FinalHedbeRef rescales every output of this family at once.
        MRIso_Hedbe = Int(Int(MHedbe0 / FinalHedbeRef) * Gros_IsoHedbeY_Ore * (1 - (Station_Fee / 100))) + Int(Int(MHedbe5 / FinalHedbeRef) * Gros_IsoHedbe5Y_Ore * (1 - (Station_Fee / 100))) + Int(Int(MHedbe10 / FinalHedbeRef) * Gros_IsoHedbe10Y_Ore * (1 - (Station_Fee / 100)))
        MRZyd_Hedbe = Int(Int(MHedbe0 / FinalHedbeRef) * Gros_ZydHedbeY_Ore * (1 - (Station_Fee / 100))) + Int(Int(MHedbe5 / FinalHedbeRef) * Gros_ZydHedbe5Y_Ore * (1 - (Station_Fee / 100))) + Int(Int(MHedbe10 / FinalHedbeRef) * Gros_ZydHedbe10Y_Ore * (1 - (Station_Fee / 100)))
        MRMega_Hedbe = Int(Int(MHedbe0 / FinalHedbeRef) * Gros_MegaHedbeY_Ore * (1 - (Station_Fee / 100))) + Int(Int(MHedbe5 / FinalHedbeRef) * Gros_MegaHedbe5Y_Ore * (1 - (Station_Fee / 100))) + Int(Int(MHedbe10 / FinalHedbeRef) * Gros_MegaHedbe10Y_Ore * (1 - (Station_Fee / 100)))
        ' An input smaller than FinalHedbeRef contributes nothing: MHedbe10 = 99 with a reference
        ' of 100 gives Int(0.99) = 0 whatever the yield.
        MRMorph_Hedbe = Int(Int(MHedbe0 / FinalHedbeRef) * Gros_MorphHedbeY_Ore * (1 - (Station_Fee / 100))) + Int(Int(MHedbe5 / FinalHedbeRef) * Gros_MorphHedbe5Y_Ore * (1 - (Station_Fee / 100))) + Int(Int(MHedbe10 / FinalHedbeRef) * Gros_MorphHedbe10Y_Ore * (1 - (Station_Fee / 100)))

    End Sub


    '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
    ' GNEISS    -   REM % TRIT, PYER, MEXA, Nocx, ISO, ZYD, MEGA, MORPH
    ' ------------------------------------------------------------
    Sub MoteurFinalMGneiss()

        'STATION FEE
        If MMFeeTax > 0 Then Station_Fee = MMFeeTax

        '----- ÷ TOTAL Gneiss FORMULE X Gneiss ÷ ÷-----------------------------------------------------------------------------------------------------------------------------------
        MRTrit_Gneiss = Int(Int(MGneiss0 / FinalGneissRef) * Gros_TritGneissY_Ore * (1 - (Station_Fee / 100))) + Int(Int(MGneiss5 / FinalGneissRef) * Gros_TritGneiss5Y_Ore * (1 - (Station_Fee / 100))) + Int(Int(MGneiss10 / FinalGneissRef) * Gros_TritGneiss10Y_Ore * (1 - (Station_Fee / 100)))
        ' The factor (1 - Station_Fee / 100) reads the fee as a percentage: a fee of 5 keeps 0.95
        ' of each term and a fee of 0 keeps all of it.
        MRPyer_Gneiss = Int(Int(MGneiss0 / FinalGneissRef) * Gros_PyerGneissY_Ore * (1 - (Station_Fee / 100))) + Int(Int(MGneiss5 / FinalGneissRef) * Gros_PyerGneiss5Y_Ore * (1 - (Station_Fee / 100))) + Int(Int(MGneiss10 / FinalGneissRef) * Gros_PyerGneiss10Y_Ore * (1 - (Station_Fee / 100)))
        MRMexa_Gneiss = Int(Int(MGneiss0 / FinalGneissRef) * Gros_MexaGneissY_Ore * (1 - (Station_Fee / 100))) + Int(Int(MGneiss5 / FinalGneissRef) * Gros_MexaGneiss5Y_Ore * (1 - (Station_Fee / 100))) + Int(Int(MGneiss10 / FinalGneissRef) * Gros_MexaGneiss10Y_Ore * (1 - (Station_Fee / 100)))
        MRNocx_Gneiss = Int(Int(MGneiss0 / FinalGneissRef) * Gros_NocxGneissY_Ore * (1 - (Station_Fee / 100))) + Int(Int(MGneiss5 / FinalGneissRef) * Gros_NocxGneiss5Y_Ore * (1 - (Station_Fee / 100))) + Int(Int(MGneiss10 / FinalGneissRef) * Gros_NocxGneiss10Y_Ore * (1 - (Station_Fee / 100)))
        ' Results are assigned, not accumulated, so calling the Sub twice with unchanged inputs
        ' and fee leaves the same totals.
        MRIso_Gneiss = Int(Int(MGneiss0 / FinalGneissRef) * Gros_IsoGneissY_Ore * (1 - (Station_Fee / 100))) + Int(Int(MGneiss5 / FinalGneissRef) * Gros_IsoGneiss5Y_Ore * (1 - (Station_Fee / 100))) + Int(Int(MGneiss10 / FinalGneissRef) * Gros_IsoGneiss10Y_Ore * (1 - (Station_Fee / 100)))
        MRZyd_Gneiss = Int(Int(MGneiss0 / FinalGneissRef) * Gros_ZydGneissY_Ore * (1 - (Station_Fee / 100))) + Int(Int(MGneiss5 / FinalGneissRef) * Gros_ZydGneiss5Y_Ore * (1 - (Station_Fee / 100))) + Int(Int(MGneiss10 / FinalGneissRef) * Gros_ZydGneiss10Y_Ore * (1 - (Station_Fee / 100)))
        MRMega_Gneiss = Int(Int(MGneiss0 / FinalGneissRef) * Gros_MegaGneissY_Ore * (1 - (Station_Fee / 100))) + Int(Int(MGneiss5 / FinalGneissRef) * Gros_MegaGneiss5Y_Ore * (1 - (Station_Fee / 100))) + Int(Int(MGneiss10 / FinalGneissRef) * Gros_MegaGneiss10Y_Ore * (1 - (Station_Fee / 100)))
        ' No loop or table links the outputs or families, so adding an output means a new line of
        ' this three-term pattern in each of the four Subs.
        MRMorph_Gneiss = Int(Int(MGneiss0 / FinalGneissRef) * Gros_MorphGneissY_Ore * (1 - (Station_Fee / 100))) + Int(Int(MGneiss5 / FinalGneissRef) * Gros_MorphGneiss5Y_Ore * (1 - (Station_Fee / 100))) + Int(Int(MGneiss10 / FinalGneissRef) * Gros_MorphGneiss10Y_Ore * (1 - (Station_Fee / 100)))

    End Sub

    '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
    ' OCHRE    -   REM % TRIT, PYER, MEXA, Nocx, ISO, ZYD, MEGA, MORPH
    ' ------------------------------------------------------------
    Sub MoteurFinalMOchre()

        'STATION FEE
        If MMFeeTax > 0 Then Station_Fee = MMFeeTax

        '----- ÷ TOTAL Ochre FORMULE X Ochre ÷ ÷-----------------------------------------------------------------------------------------------------------------------------------
        MRTrit_Ochre = Int(Int(MOchre0 / FinalOchreRef) * Gros_TritOchreY_Ore * (1 - (Station_Fee / 100))) + Int(Int(MOchre5 / FinalOchreRef) * Gros_TritOchre5Y_Ore * (1 - (Station_Fee / 100))) + Int(Int(MOchre10 / FinalOchreRef) * Gros_TritOchre10Y_Ore * (1 - (Station_Fee / 100)))
        ' Last family; it differs from the others only in the MOchre inputs, FinalOchreRef and the
        ' Ochre yield fields.
        MRPyer_Ochre = Int(Int(MOchre0 / FinalOchreRef) * Gros_PyerOchreY_Ore * (1 - (Station_Fee / 100))) + Int(Int(MOchre5 / FinalOchreRef) * Gros_PyerOchre5Y_Ore * (1 - (Station_Fee / 100))) + Int(Int(MOchre10 / FinalOchreRef) * Gros_PyerOchre10Y_Ore * (1 - (Station_Fee / 100)))
        MRMexa_Ochre = Int(Int(MOchre0 / FinalOchreRef) * Gros_MexaOchreY_Ore * (1 - (Station_Fee / 100))) + Int(Int(MOchre5 / FinalOchreRef) * Gros_MexaOchre5Y_Ore * (1 - (Station_Fee / 100))) + Int(Int(MOchre10 / FinalOchreRef) * Gros_MexaOchre10Y_Ore * (1 - (Station_Fee / 100)))
        MRNocx_Ochre = Int(Int(MOchre0 / FinalOchreRef) * Gros_NocxOchreY_Ore * (1 - (Station_Fee / 100))) + Int(Int(MOchre5 / FinalOchreRef) * Gros_NocxOchre5Y_Ore * (1 - (Station_Fee / 100))) + Int(Int(MOchre10 / FinalOchreRef) * Gros_NocxOchre10Y_Ore * (1 - (Station_Fee / 100)))
        ' Units are counted before the fee applies, so the fee shrinks the yield but never the
        ' unit count: 3 units at yield 40 with fee 25 give Int(120 * 0.75) = 90.
        MRIso_Ochre = Int(Int(MOchre0 / FinalOchreRef) * Gros_IsoOchreY_Ore * (1 - (Station_Fee / 100))) + Int(Int(MOchre5 / FinalOchreRef) * Gros_IsoOchre5Y_Ore * (1 - (Station_Fee / 100))) + Int(Int(MOchre10 / FinalOchreRef) * Gros_IsoOchre10Y_Ore * (1 - (Station_Fee / 100)))
        MRZyd_Ochre = Int(Int(MOchre0 / FinalOchreRef) * Gros_ZydOchreY_Ore * (1 - (Station_Fee / 100))) + Int(Int(MOchre5 / FinalOchreRef) * Gros_ZydOchre5Y_Ore * (1 - (Station_Fee / 100))) + Int(Int(MOchre10 / FinalOchreRef) * Gros_ZydOchre10Y_Ore * (1 - (Station_Fee / 100)))
        MRMega_Ochre = Int(Int(MOchre0 / FinalOchreRef) * Gros_MegaOchreY_Ore * (1 - (Station_Fee / 100))) + Int(Int(MOchre5 / FinalOchreRef) * Gros_MegaOchre5Y_Ore * (1 - (Station_Fee / 100))) + Int(Int(MOchre10 / FinalOchreRef) * Gros_MegaOchre10Y_Ore * (1 - (Station_Fee / 100)))
        ' After this Sub the eight Ochre MR fields hold whole-valued Int results for the current
        ' inputs, and none of the four Subs writes another family's MR fields.
        MRMorph_Ochre = Int(Int(MOchre0 / FinalOchreRef) * Gros_MorphOchreY_Ore * (1 - (Station_Fee / 100))) + Int(Int(MOchre5 / FinalOchreRef) * Gros_MorphOchre5Y_Ore * (1 - (Station_Fee / 100))) + Int(Int(MOchre10 / FinalOchreRef) * Gros_MorphOchre10Y_Ore * (1 - (Station_Fee / 100)))

    End Sub

End Class
