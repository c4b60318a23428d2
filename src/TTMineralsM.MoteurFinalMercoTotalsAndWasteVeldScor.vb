' Turns stored ore amounts into mineral quantities and keeps the results in fields of the form.
' MoteurFinalMMerco converts the three Merco stock fields into per-mineral MR*_Merco amounts after
' a station fee. MoteurFinalM then adds each mineral's MR values over sixteen ore kinds into
' MR*_Ore totals, so it reads current Merco terms only if MoteurFinalMMerco ran first.
' CalculWasteMVeld and CalculWasteMScor each call MoteurCalculWasteMulti1 to set the shared
' BaseWasteY and FeeWaste. They then scale base yields by that percentage to fill the MW*Veld and
' MW*Scor fields.
Partial Class TTMineralsM
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes the eight MR*_Merco fields from MMerco0, MMerco5 and MMerco10, each with its own
    ''' Gros_ yield per mineral.
    ''' </summary>
    Public Sub MoteurFinalMMerco()
        ' Only a positive MMFeeTax replaces Station_Fee. With zero or a negative value,
        ' Station_Fee keeps whatever an earlier call left in it.
        If MMFeeTax > 0 Then
            Station_Fee = MMFeeTax
        End If


        ' Every term follows one pattern. Int(stock / FinalMercoRef) counts whole batches, which
        ' are multiplied by the yield and by (1 - fee/100), and the product is truncated.
        ' Truncation happens per tier before the three tiers are added. Example: MMerco0 = 250 and
        ' FinalMercoRef = 100 give 2 batches. A yield of 400 and a fee of 5 give 2 * 400 * 0.95 =
        ' 760, and an MMerco5 of 99 adds nothing.
        MRTrit_Merco = Int(Int(MMerco0 / FinalMercoRef) * Gros_TritMercoY_Ore * (1 - Station_Fee / 100)) + Int(Int(MMerco5 / FinalMercoRef) * Gros_TritMerco5Y_Ore * (1 - Station_Fee / 100)) + Int(Int(MMerco10 / FinalMercoRef) * Gros_TritMerco10Y_Ore * (1 - Station_Fee / 100))
        ' Same formula as the line above, with the Pyer yields for each tier.
        MRPyer_Merco = Int(Int(MMerco0 / FinalMercoRef) * Gros_PyerMercoY_Ore * (1 - Station_Fee / 100)) + Int(Int(MMerco5 / FinalMercoRef) * Gros_PyerMerco5Y_Ore * (1 - Station_Fee / 100)) + Int(Int(MMerco10 / FinalMercoRef) * Gros_PyerMerco10Y_Ore * (1 - Station_Fee / 100))
        MRMexa_Merco = Int(Int(MMerco0 / FinalMercoRef) * Gros_MexaMercoY_Ore * (1 - Station_Fee / 100)) + Int(Int(MMerco5 / FinalMercoRef) * Gros_MexaMerco5Y_Ore * (1 - Station_Fee / 100)) + Int(Int(MMerco10 / FinalMercoRef) * Gros_MexaMerco10Y_Ore * (1 - Station_Fee / 100))
        MRNocx_Merco = Int(Int(MMerco0 / FinalMercoRef) * Gros_NocxMercoY_Ore * (1 - Station_Fee / 100)) + Int(Int(MMerco5 / FinalMercoRef) * Gros_NocxMerco5Y_Ore * (1 - Station_Fee / 100)) + Int(Int(MMerco10 / FinalMercoRef) * Gros_NocxMerco10Y_Ore * (1 - Station_Fee / 100))
        MRIso_Merco = Int(Int(MMerco0 / FinalMercoRef) * Gros_IsoMercoY_Ore * (1 - Station_Fee / 100)) + Int(Int(MMerco5 / FinalMercoRef) * Gros_IsoMerco5Y_Ore * (1 - Station_Fee / 100)) + Int(Int(MMerco10 / FinalMercoRef) * Gros_IsoMerco10Y_Ore * (1 - Station_Fee / 100))
        MRZyd_Merco = Int(Int(MMerco0 / FinalMercoRef) * Gros_ZydMercoY_Ore * (1 - Station_Fee / 100)) + Int(Int(MMerco5 / FinalMercoRef) * Gros_ZydMerco5Y_Ore * (1 - Station_Fee / 100)) + Int(Int(MMerco10 / FinalMercoRef) * Gros_ZydMerco10Y_Ore * (1 - Station_Fee / 100))
        MRMega_Merco = Int(Int(MMerco0 / FinalMercoRef) * Gros_MegaMercoY_Ore * (1 - Station_Fee / 100)) + Int(Int(MMerco5 / FinalMercoRef) * Gros_MegaMerco5Y_Ore * (1 - Station_Fee / 100)) + Int(Int(MMerco10 / FinalMercoRef) * Gros_MegaMerco10Y_Ore * (1 - Station_Fee / 100))
        MRMorph_Merco = Int(Int(MMerco0 / FinalMercoRef) * Gros_MorphMercoY_Ore * (1 - Station_Fee / 100)) + Int(Int(MMerco5 / FinalMercoRef) * Gros_MorphMerco5Y_Ore * (1 - Station_Fee / 100)) + Int(Int(MMerco10 / FinalMercoRef) * Gros_MorphMerco10Y_Ore * (1 - Station_Fee / 100))


    End Sub

    ''' <summary>
    ''' Adds each mineral's MR value over sixteen ore kinds into the matching MR*_Ore field. It only
    ''' adds and does no rounding or fee step of its own, so any stale term from an earlier run is
    ''' carried into the total.
    ''' </summary>
    Public Sub MoteurFinalM()
        ' The _Merco term comes from MoteurFinalMMerco, so calling this before it leaves the
        ' previous Merco result in the sum.
        MRTrit_Ore = MRTrit_Veld + MRTrit_Scor + MRTrit_Pyro + MRTrit_Plagio + MRTrit_Kern + MRTrit_Omber + MRTrit_Jaspet + MRTrit_Hemo + MRTrit_Hedbe + MRTrit_Gneiss + MRTrit_Ochre + MRTrit_Spod + MRTrit_Crok + MRTrit_Bistot + MRTrit_Arko + MRTrit_Merco
        MRPyer_Ore = MRPyer_Veld + MRPyer_Scor + MRPyer_Pyro + MRPyer_Plagio + MRPyer_Kern + MRPyer_Omber + MRPyer_Jaspet + MRPyer_Hemo + MRPyer_Hedbe + MRPyer_Gneiss + MRPyer_Ochre + MRPyer_Spod + MRPyer_Crok + MRPyer_Bistot + MRPyer_Arko + MRPyer_Merco
        MRMexa_Ore = MRMexa_Veld + MRMexa_Scor + MRMexa_Pyro + MRMexa_Plagio + MRMexa_Kern + MRMexa_Omber + MRMexa_Jaspet + MRMexa_Hemo + MRMexa_Hedbe + MRMexa_Gneiss + MRMexa_Ochre + MRMexa_Spod + MRMexa_Crok + MRMexa_Bistot + MRMexa_Arko + MRMexa_Merco
        MRNocx_Ore = MRNocx_Veld + MRNocx_Scor + MRNocx_Pyro + MRNocx_Plagio + MRNocx_Kern + MRNocx_Omber + MRNocx_Jaspet + MRNocx_Hemo + MRNocx_Hedbe + MRNocx_Gneiss + MRNocx_Ochre + MRNocx_Spod + MRNocx_Crok + MRNocx_Bistot + MRNocx_Arko + MRNocx_Merco
        MRIso_Ore = MRIso_Veld + MRIso_Scor + MRIso_Pyro + MRIso_Plagio + MRIso_Kern + MRIso_Omber + MRIso_Jaspet + MRIso_Hemo + MRIso_Hedbe + MRIso_Gneiss + MRIso_Ochre + MRIso_Spod + MRIso_Crok + MRIso_Bistot + MRIso_Arko + MRIso_Merco
        MRZyd_Ore = MRZyd_Veld + MRZyd_Scor + MRZyd_Pyro + MRZyd_Plagio + MRZyd_Kern + MRZyd_Omber + MRZyd_Jaspet + MRZyd_Hemo + MRZyd_Hedbe + MRZyd_Gneiss + MRZyd_Ochre + MRZyd_Spod + MRZyd_Crok + MRZyd_Bistot + MRZyd_Arko + MRZyd_Merco
        MRMega_Ore = MRMega_Veld + MRMega_Scor + MRMega_Pyro + MRMega_Plagio + MRMega_Kern + MRMega_Omber + MRMega_Jaspet + MRMega_Hemo + MRMega_Hedbe + MRMega_Gneiss + MRMega_Ochre + MRMega_Spod + MRMega_Crok + MRMega_Bistot + MRMega_Arko + MRMega_Merco
        MRMorph_Ore = MRMorph_Veld + MRMorph_Scor + MRMorph_Pyro + MRMorph_Plagio + MRMorph_Kern + MRMorph_Omber + MRMorph_Jaspet + MRMorph_Hemo + MRMorph_Hedbe + MRMorph_Gneiss + MRMorph_Ochre + MRMorph_Spod + MRMorph_Crok + MRMorph_Bistot + MRMorph_Arko + MRMorph_Merco

    End Sub

    ''' <summary>
    ''' Sets the two shared values that both waste routines read: BaseWasteY, a percentage, and
    ''' FeeWaste, a fee percentage.
    ''' </summary>
    Public Sub MoteurCalculWasteMulti1()

        ' With the clamp on the next line, FeeWaste ends at 0 on every call. That makes each (1 -
        ' FeeWaste / 100) factor in the waste routines equal to 1.
        FeeWaste = -2.5

        If FeeWaste < 0 Then FeeWaste = 0


        ' The three multipliers combine to 1.65. Example: Recycl_Const = 20 gives 50 + 33 = 83.
        ' Nothing bounds this from below, so a negative Recycl_Const yields less than 50.
        MoteurWasteCalculSM = 50 + Recycl_Const * 1.1 * 1.2 * 1.25

        BaseWasteY = MoteurWasteCalculSM
        ' Caps the percentage at 100. Example: Recycl_Const = 31 gives 101.15, which becomes 100,
        ' so a yield is never scaled above its base value.
        If BaseWasteY > 100 Then BaseWasteY = 100

    End Sub

    ''' <summary>
    ''' Fills the eight MW*Veld fields from MVeld0, MVeld5 and MVeld10, with a separate base yield
    ''' per mineral and per tier.
    ''' </summary>
    Public Sub CalculWasteMVeld()

        ' Must run first, because every line below reads BaseWasteY and FeeWaste, and those would
        ' otherwise hold values from an earlier call.
        MoteurCalculWasteMulti1()


        ' Each *Y value is the base yield scaled by the waste percentage. Example: a base of 400
        ' with BaseWasteY = 83 gives 332.
        Dim VeldMxISOY As Double = Base_IsoVeldV_Ore * (BaseWasteY / 100)
        Dim VeldMxISO5Y As Double = Base_IsoVeld5V_Ore * (BaseWasteY / 100)
        Dim VeldMxISO10Y As Double = Base_IsoVeld10V_Ore * (BaseWasteY / 100)
        Dim VeldMxZydY As Double = Base_ZydVeldV_Ore * (BaseWasteY / 100)
        Dim VeldMxZyd5Y As Double = Base_ZydVeld5V_Ore * (BaseWasteY / 100)
        Dim VeldMxZyd10Y As Double = Base_ZydVeld10V_Ore * (BaseWasteY / 100)
        Dim VeldMxMegaY As Double = Base_MegaVeldV_Ore * (BaseWasteY / 100)
        Dim VeldMxMega5Y As Double = Base_MegaVeld5V_Ore * (BaseWasteY / 100)
        Dim VeldMxMega10Y As Double = Base_MegaVeld10V_Ore * (BaseWasteY / 100)
        Dim VeldMxMorphY As Double = Base_MorphVeldV_Ore * (BaseWasteY / 100)
        Dim VeldMxMorph5Y As Double = Base_MorphVeld5V_Ore * (BaseWasteY / 100)
        Dim VeldMxMorph10Y As Double = Base_MorphVeld10V_Ore * (BaseWasteY / 100)

        ' The stock is truncated, divided by FinalVeldRef, and truncated again, so only whole
        ' batches count. Unlike the Merco formula, the product is not truncated, so the MW results
        ' can be fractional. Example: MVeld0 = 250.7 becomes 250, then 2.5, then 2 batches, and
        ' with a yield of 332 the result is 664.
        Dim VeldMxIsoO As Double = Int(Int(MVeld0) / FinalVeldRef) * VeldMxISOY * (1 - FeeWaste / 100)
        Dim VeldMxIso5O As Double = Int(Int(MVeld5) / FinalVeldRef) * VeldMxISO5Y * (1 - FeeWaste / 100)
        Dim VeldMxIso10O As Double = Int(Int(MVeld10) / FinalVeldRef) * VeldMxISO10Y * (1 - FeeWaste / 100)
        Dim VeldMxZydO As Double = Int(Int(MVeld0) / FinalVeldRef) * VeldMxZydY * (1 - FeeWaste / 100)
        Dim VeldMxZyd5O As Double = Int(Int(MVeld5) / FinalVeldRef) * VeldMxZyd5Y * (1 - FeeWaste / 100)
        Dim VeldMxZyd10O As Double = Int(Int(MVeld10) / FinalVeldRef) * VeldMxZyd10Y * (1 - FeeWaste / 100)
        Dim VeldMxMegaO As Double = Int(Int(MVeld0) / FinalVeldRef) * VeldMxMegaY * (1 - FeeWaste / 100)
        Dim VeldMxMega5O As Double = Int(Int(MVeld5) / FinalVeldRef) * VeldMxMega5Y * (1 - FeeWaste / 100)
        Dim VeldMxMega10O As Double = Int(Int(MVeld10) / FinalVeldRef) * VeldMxMega10Y * (1 - FeeWaste / 100)
        Dim VeldMxMorphO As Double = Int(Int(MVeld0) / FinalVeldRef) * VeldMxMorphY * (1 - FeeWaste / 100)
        Dim VeldMxMorph5O As Double = Int(Int(MVeld5) / FinalVeldRef) * VeldMxMorph5Y * (1 - FeeWaste / 100)
        Dim VeldMxMorph10O As Double = Int(Int(MVeld10) / FinalVeldRef) * VeldMxMorph10Y * (1 - FeeWaste / 100)


        ' The second group repeats the same two steps as the first, for the Trit, Pyer, Mexa and
        ' Nocx yields.
        Dim VeldMxTritY As Double = Base_TritVeldV_Ore * (BaseWasteY / 100)
        Dim VeldMxTrit5Y As Double = Base_TritVeld5V_Ore * (BaseWasteY / 100)
        Dim VeldMxTrit10Y As Double = Base_TritVeld10V_Ore * (BaseWasteY / 100)
        Dim VeldMxPyerY As Double = Base_PyerVeldV_Ore * (BaseWasteY / 100)
        Dim VeldMxPyer5Y As Double = Base_PyerVeld5V_Ore * (BaseWasteY / 100)
        Dim VeldMxPyer10Y As Double = Base_PyerVeld10V_Ore * (BaseWasteY / 100)
        Dim VeldMxMexaY As Double = Base_MexaVeldV_Ore * (BaseWasteY / 100)
        Dim VeldMxMexa5Y As Double = Base_MexaVeld5V_Ore * (BaseWasteY / 100)
        Dim VeldMxMexa10Y As Double = Base_MexaVeld10V_Ore * (BaseWasteY / 100)
        Dim VeldMxNocxY As Double = Base_NocxVeldV_Ore * (BaseWasteY / 100)
        Dim VeldMxNocx5Y As Double = Base_NocxVeld5V_Ore * (BaseWasteY / 100)
        Dim VeldMxNocx10Y As Double = Base_NocxVeld10V_Ore * (BaseWasteY / 100)

        ' Each output pairs the stock of one tier with the yield of the same tier. Pairing MVeld5
        ' with a 10-tier yield would mix the tiers.
        Dim VeldMxTritO As Double = Int(Int(MVeld0) / FinalVeldRef) * VeldMxTritY * (1 - FeeWaste / 100)
        Dim VeldMxTrit5O As Double = Int(Int(MVeld5) / FinalVeldRef) * VeldMxTrit5Y * (1 - FeeWaste / 100)
        Dim VeldMxTrit10O As Double = Int(Int(MVeld10) / FinalVeldRef) * VeldMxTrit10Y * (1 - FeeWaste / 100)
        Dim VeldMxPyerO As Double = Int(Int(MVeld0) / FinalVeldRef) * VeldMxPyerY * (1 - FeeWaste / 100)
        Dim VeldMxPyer5O As Double = Int(Int(MVeld5) / FinalVeldRef) * VeldMxPyer5Y * (1 - FeeWaste / 100)
        Dim VeldMxPyer10O As Double = Int(Int(MVeld10) / FinalVeldRef) * VeldMxPyer10Y * (1 - FeeWaste / 100)
        Dim VeldMxMexaO As Double = Int(Int(MVeld0) / FinalVeldRef) * VeldMxMexaY * (1 - FeeWaste / 100)
        Dim VeldMxMexa5O As Double = Int(Int(MVeld5) / FinalVeldRef) * VeldMxMexa5Y * (1 - FeeWaste / 100)
        Dim VeldMxMexa10O As Double = Int(Int(MVeld10) / FinalVeldRef) * VeldMxMexa10Y * (1 - FeeWaste / 100)
        Dim VeldMxNocxO As Double = Int(Int(MVeld0) / FinalVeldRef) * VeldMxNocxY * (1 - FeeWaste / 100)
        Dim VeldMxNocx5O As Double = Int(Int(MVeld5) / FinalVeldRef) * VeldMxNocx5Y * (1 - FeeWaste / 100)
        Dim VeldMxNocx10O As Double = Int(Int(MVeld10) / FinalVeldRef) * VeldMxNocx10Y * (1 - FeeWaste / 100)

        ' Each MW field is the sum of the 0, 5 and 10 tier results. An empty tier adds 0 because
        ' fewer units than FinalVeldRef make no whole batch.
        MWTritVeld = VeldMxTritO + VeldMxTrit5O + VeldMxTrit10O
        MWPyerVeld = VeldMxPyerO + VeldMxPyer5O + VeldMxPyer10O
        MWMexaVeld = VeldMxMexaO + VeldMxMexa5O + VeldMxMexa10O
        MWNocxVeld = VeldMxNocxO + VeldMxNocx5O + VeldMxNocx10O
        MWIsoVeld = VeldMxIsoO + VeldMxIso5O + VeldMxIso10O
        MWZydVeld = VeldMxZydO + VeldMxZyd5O + VeldMxZyd10O
        MWMegaVeld = VeldMxMegaO + VeldMxMega5O + VeldMxMega10O
        MWMorphVeld = VeldMxMorphO + VeldMxMorph5O + VeldMxMorph10O

    End Sub

    ''' <summary>
    ''' Works the same way as CalculWasteMVeld, using the Scor stock fields, FinalScorRef and the
    ''' Base_*Scor yields, and fills the eight MW*Scor fields.
    ''' </summary>
    Public Sub CalculWasteMScor()

        ' Sets BaseWasteY and FeeWaste before they are read. Without it, the yields below would be
        ' scaled by stale values.
        MoteurCalculWasteMulti1()

        ' Scales each Scor base yield by BaseWasteY / 100. At the cap of 100 the yield stays at
        ' its base value.
        Dim ScorMxISOY As Double = Base_IsoScorV_Ore * (BaseWasteY / 100)
        Dim ScorMxISO5Y As Double = Base_IsoScor5V_Ore * (BaseWasteY / 100)
        Dim ScorMxISO10Y As Double = Base_IsoScor10V_Ore * (BaseWasteY / 100)
        Dim ScorMxZydY As Double = Base_ZydScorV_Ore * (BaseWasteY / 100)
        Dim ScorMxZyd5Y As Double = Base_ZydScor5V_Ore * (BaseWasteY / 100)
        Dim ScorMxZyd10Y As Double = Base_ZydScor10V_Ore * (BaseWasteY / 100)
        Dim ScorMxMegaY As Double = Base_MegaScorV_Ore * (BaseWasteY / 100)
        Dim ScorMxMega5Y As Double = Base_MegaScor5V_Ore * (BaseWasteY / 100)
        Dim ScorMxMega10Y As Double = Base_MegaScor10V_Ore * (BaseWasteY / 100)
        Dim ScorMxMorphY As Double = Base_MorphScorV_Ore * (BaseWasteY / 100)
        Dim ScorMxMorph5Y As Double = Base_MorphScor5V_Ore * (BaseWasteY / 100)
        Dim ScorMxMorph10Y As Double = Base_MorphScor10V_Ore * (BaseWasteY / 100)

        ' Counts whole batches as Int(Int(MScor0) / FinalScorRef) and leaves the product
        ' fractional. Example: MScor0 = 199 and FinalScorRef = 100 give 1 batch.
        Dim ScorMxIsoO As Double = Int(Int(MScor0) / FinalScorRef) * ScorMxISOY * (1 - FeeWaste / 100)
        Dim ScorMxIso5O As Double = Int(Int(MScor5) / FinalScorRef) * ScorMxISO5Y * (1 - FeeWaste / 100)
        Dim ScorMxIso10O As Double = Int(Int(MScor10) / FinalScorRef) * ScorMxISO10Y * (1 - FeeWaste / 100)
        Dim ScorMxZydO As Double = Int(Int(MScor0) / FinalScorRef) * ScorMxZydY * (1 - FeeWaste / 100)
        Dim ScorMxZyd5O As Double = Int(Int(MScor5) / FinalScorRef) * ScorMxZyd5Y * (1 - FeeWaste / 100)
        Dim ScorMxZyd10O As Double = Int(Int(MScor10) / FinalScorRef) * ScorMxZyd10Y * (1 - FeeWaste / 100)
        Dim ScorMxMegaO As Double = Int(Int(MScor0) / FinalScorRef) * ScorMxMegaY * (1 - FeeWaste / 100)
        Dim ScorMxMega5O As Double = Int(Int(MScor5) / FinalScorRef) * ScorMxMega5Y * (1 - FeeWaste / 100)
        Dim ScorMxMega10O As Double = Int(Int(MScor10) / FinalScorRef) * ScorMxMega10Y * (1 - FeeWaste / 100)
        Dim ScorMxMorphO As Double = Int(Int(MScor0) / FinalScorRef) * ScorMxMorphY * (1 - FeeWaste / 100)
        Dim ScorMxMorph5O As Double = Int(Int(MScor5) / FinalScorRef) * ScorMxMorph5Y * (1 - FeeWaste / 100)
        Dim ScorMxMorph10O As Double = Int(Int(MScor10) / FinalScorRef) * ScorMxMorph10Y * (1 - FeeWaste / 100)

        Dim ScorMxTritY As Double = Base_TritScorV_Ore * (BaseWasteY / 100)
        Dim ScorMxTrit5Y As Double = Base_TritScor5V_Ore * (BaseWasteY / 100)
        Dim ScorMxTrit10Y As Double = Base_TritScor10V_Ore * (BaseWasteY / 100)
        Dim ScorMxPyerY As Double = Base_PyerScorV_Ore * (BaseWasteY / 100)
        Dim ScorMxPyer5Y As Double = Base_PyerScor5V_Ore * (BaseWasteY / 100)
        Dim ScorMxPyer10Y As Double = Base_PyerScor10V_Ore * (BaseWasteY / 100)
        Dim ScorMxMexaY As Double = Base_MexaScorV_Ore * (BaseWasteY / 100)
        Dim ScorMxMexa5Y As Double = Base_MexaScor5V_Ore * (BaseWasteY / 100)
        Dim ScorMxMexa10Y As Double = Base_MexaScor10V_Ore * (BaseWasteY / 100)
        Dim ScorMxNocxY As Double = Base_NocxScorV_Ore * (BaseWasteY / 100)
        Dim ScorMxNocx5Y As Double = Base_NocxScor5V_Ore * (BaseWasteY / 100)
        Dim ScorMxNocx10Y As Double = Base_NocxScor10V_Ore * (BaseWasteY / 100)

        ' The second group follows the same batch and tier pairing for the Trit, Pyer, Mexa and
        ' Nocx yields.
        Dim ScorMxTritO As Double = Int(Int(MScor0) / FinalScorRef) * ScorMxTritY * (1 - FeeWaste / 100)
        Dim ScorMxTrit5O As Double = Int(Int(MScor5) / FinalScorRef) * ScorMxTrit5Y * (1 - FeeWaste / 100)
        Dim ScorMxTrit10O As Double = Int(Int(MScor10) / FinalScorRef) * ScorMxTrit10Y * (1 - FeeWaste / 100)
        Dim ScorMxPyerO As Double = Int(Int(MScor0) / FinalScorRef) * ScorMxPyerY * (1 - FeeWaste / 100)
        Dim ScorMxPyer5O As Double = Int(Int(MScor5) / FinalScorRef) * ScorMxPyer5Y * (1 - FeeWaste / 100)
        Dim ScorMxPyer10O As Double = Int(Int(MScor10) / FinalScorRef) * ScorMxPyer10Y * (1 - FeeWaste / 100)
        Dim ScorMxMexaO As Double = Int(Int(MScor0) / FinalScorRef) * ScorMxMexaY * (1 - FeeWaste / 100)
        Dim ScorMxMexa5O As Double = Int(Int(MScor5) / FinalScorRef) * ScorMxMexa5Y * (1 - FeeWaste / 100)
        Dim ScorMxMexa10O As Double = Int(Int(MScor10) / FinalScorRef) * ScorMxMexa10Y * (1 - FeeWaste / 100)
        Dim ScorMxNocxO As Double = Int(Int(MScor0) / FinalScorRef) * ScorMxNocxY * (1 - FeeWaste / 100)
        Dim ScorMxNocx5O As Double = Int(Int(MScor5) / FinalScorRef) * ScorMxNocx5Y * (1 - FeeWaste / 100)
        Dim ScorMxNocx10O As Double = Int(Int(MScor10) / FinalScorRef) * ScorMxNocx10Y * (1 - FeeWaste / 100)

        ' Adds the three tier outputs for each mineral. These are the only values this routine
        ' keeps, because every intermediate is a local variable.
        MWTritScor = ScorMxTritO + ScorMxTrit5O + ScorMxTrit10O
        MWPyerScor = ScorMxPyerO + ScorMxPyer5O + ScorMxPyer10O
        MWMexaScor = ScorMxMexaO + ScorMxMexa5O + ScorMxMexa10O
        MWNocxScor = ScorMxNocxO + ScorMxNocx5O + ScorMxNocx10O
        MWIsoScor = ScorMxIsoO + ScorMxIso5O + ScorMxIso10O
        MWZydScor = ScorMxZydO + ScorMxZyd5O + ScorMxZyd10O
        MWMegaScor = ScorMxMegaO + ScorMxMega5O + ScorMxMega10O
        MWMorphScor = ScorMxMorphO + ScorMxMorph5O + ScorMxMorph10O


    End Sub


End Class
