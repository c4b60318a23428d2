' Computes, for three ore kinds, the waste yield of eight outputs each and stores the totals in
' the shared Var state. Each of the three public routines first calls MoteurCalculWasteMulti1. It
' then scales the ore's base yields by the BaseWasteY percentage for a plain, a 5 and a 10 tier.
' Next it turns each tier's quantity into whole batches of the ore's reference size and deducts
' the FeeWaste percentage. Finally it sums the three tiers into the ore's MW fields. Apart from
' that first call, the routines only read Var fields and their own locals, and each writes only
' its own ore's eight totals.
Partial Public Class TTMineralsM
    Inherits Form

    ''' <summary>
    ''' Produces the eight MW…Omber totals in Var. MoteurCalculWasteMulti1 runs before anything
    ''' else, so whatever it leaves in Var is what every line below reads; no other step depends on
    ''' anything outside Var and this method's locals.
    ''' </summary>
    Public Sub CalculWasteMOmber()
        'waste gain in M3
        MoteurCalculWasteMulti1()


        'base waste Omber + 5% + 10% module
        Dim BaseWasteTritOmberV As Double = Var.Base_TritOmberV_Ore * (Var.BaseWasteY / 100)
        ' Every base value in this block is the ore's base yield times BaseWasteY read as a
        ' percentage. For example, a base of 400 with BaseWasteY 30 gives 400 × 0.30 = 120.
        ' BaseWasteY 0 zeroes every output of the method, and 100 leaves the base unchanged.
        Dim BaseWastePyerOmberV As Double = Var.Base_PyerOmberV_Ore * (Var.BaseWasteY / 100)
        Dim BaseWasteMexaOmberV As Double = Var.Base_MexaOmberV_Ore * (Var.BaseWasteY / 100)
        Dim BaseWasteNocxOmberV As Double = Var.Base_NocxOmberV_Ore * (Var.BaseWasteY / 100)
        Dim BaseWasteIsoOmberV As Double = Var.Base_IsoOmberV_Ore * (Var.BaseWasteY / 100)
        Dim BaseWasteZydOmberV As Double = Var.Base_ZydOmberV_Ore * (Var.BaseWasteY / 100)
        Dim BaseWasteMegaOmberV As Double = Var.Base_MegaOmberV_Ore * (Var.BaseWasteY / 100)
        Dim BaseWasteMorphOmberV As Double = Var.Base_MorphOmberV_Ore * (Var.BaseWasteY / 100)

        ' The 5 tier has its own base yields in Var but uses the same BaseWasteY, so changing that
        ' percentage moves all three tiers together.
        Dim BaseWasteTritOmber5V As Double = Var.Base_TritOmber5V_Ore * (Var.BaseWasteY / 100)
        Dim BaseWastePyerOmber5V As Double = Var.Base_PyerOmber5V_Ore * (Var.BaseWasteY / 100)
        Dim BaseWasteMexaOmber5V As Double = Var.Base_MexaOmber5V_Ore * (Var.BaseWasteY / 100)
        Dim BaseWasteNocxOmber5V As Double = Var.Base_NocxOmber5V_Ore * (Var.BaseWasteY / 100)
        Dim BaseWasteIsoOmber5V As Double = Var.Base_IsoOmber5V_Ore * (Var.BaseWasteY / 100)
        Dim BaseWasteZydOmber5V As Double = Var.Base_ZydOmber5V_Ore * (Var.BaseWasteY / 100)
        Dim BaseWasteMegaOmber5V As Double = Var.Base_MegaOmber5V_Ore * (Var.BaseWasteY / 100)
        Dim BaseWasteMorphOmber5V As Double = Var.Base_MorphOmber5V_Ore * (Var.BaseWasteY / 100)

        ' The 10 tier follows the same rule; each tier's locals are later paired only with the
        ' quantity of that same tier, so the three blocks must stay in step.
        Dim BaseWasteTritOmber10V As Double = Var.Base_TritOmber10V_Ore * (Var.BaseWasteY / 100)
        Dim BaseWastePyerOmber10V As Double = Var.Base_PyerOmber10V_Ore * (Var.BaseWasteY / 100)
        Dim BaseWasteMexaOmber10V As Double = Var.Base_MexaOmber10V_Ore * (Var.BaseWasteY / 100)
        Dim BaseWasteNocxOmber10V As Double = Var.Base_NocxOmber10V_Ore * (Var.BaseWasteY / 100)
        Dim BaseWasteIsoOmber10V As Double = Var.Base_IsoOmber10V_Ore * (Var.BaseWasteY / 100)
        Dim BaseWasteZydOmber10V As Double = Var.Base_ZydOmber10V_Ore * (Var.BaseWasteY / 100)
        Dim BaseWasteMegaOmber10V As Double = Var.Base_MegaOmber10V_Ore * (Var.BaseWasteY / 100)
        Dim BaseWasteMorphOmber10V As Double = Var.Base_MorphOmber10V_Ore * (Var.BaseWasteY / 100)

        'result Omber/m3 + 5% Cargo + 10% Cargo
        Dim ICTritOmberV As Double = Int(Int(Var.MOmber0) / Var.FinalOmberRef) * BaseWasteTritOmberV * (1 - (Var.FeeWaste) / 100)
        ' Whole batches come from two truncations: Int drops the fraction of the quantity, the
        ' division by FinalOmberRef gives batches, and the outer Int keeps only full ones. For
        ' example, MOmber0 1050.7 with FinalOmberRef 100 gives 1050, then 10.5, then 10 batches.
        ' With a base waste of 120 and FeeWaste 5, this is 10 × 120 × 0.95 = 1140. A quantity
        ' below one reference unit gives zero batches, so that tier adds nothing.
        Dim ICPyerOmberV As Double = Int(Int(Var.MOmber0) / Var.FinalOmberRef) * BaseWastePyerOmberV * (1 - (Var.FeeWaste) / 100)
        Dim ICMexaOmberV As Double = Int(Int(Var.MOmber0) / Var.FinalOmberRef) * BaseWasteMexaOmberV * (1 - (Var.FeeWaste) / 100)
        Dim ICNocxOmberV As Double = Int(Int(Var.MOmber0) / Var.FinalOmberRef) * BaseWasteNocxOmberV * (1 - (Var.FeeWaste) / 100)
        Dim ICIsoOmberV As Double = Int(Int(Var.MOmber0) / Var.FinalOmberRef) * BaseWasteIsoOmberV * (1 - (Var.FeeWaste) / 100)
        Dim ICZydOmberV As Double = Int(Int(Var.MOmber0) / Var.FinalOmberRef) * BaseWasteZydOmberV * (1 - (Var.FeeWaste) / 100)
        Dim ICMegaOmberV As Double = Int(Int(Var.MOmber0) / Var.FinalOmberRef) * BaseWasteMegaOmberV * (1 - (Var.FeeWaste) / 100)
        Dim ICMorphOmberV As Double = Int(Int(Var.MOmber0) / Var.FinalOmberRef) * BaseWasteMorphOmberV * (1 - (Var.FeeWaste) / 100)

        ' The 5 tier reads MOmber5 against the same FinalOmberRef; the reference size is shared by
        ' all three tiers of an ore, and only the quantity and base yields change.
        Dim IC5TritOmberV As Double = Int(Int(Var.MOmber5) / Var.FinalOmberRef) * BaseWasteTritOmber5V * (1 - (Var.FeeWaste) / 100)
        Dim IC5PyerOmberV As Double = Int(Int(Var.MOmber5) / Var.FinalOmberRef) * BaseWastePyerOmber5V * (1 - (Var.FeeWaste) / 100)
        Dim IC5MexaOmberV As Double = Int(Int(Var.MOmber5) / Var.FinalOmberRef) * BaseWasteMexaOmber5V * (1 - (Var.FeeWaste) / 100)
        Dim IC5NocxOmberV As Double = Int(Int(Var.MOmber5) / Var.FinalOmberRef) * BaseWasteNocxOmber5V * (1 - (Var.FeeWaste) / 100)
        Dim IC5IsoOmberV As Double = Int(Int(Var.MOmber5) / Var.FinalOmberRef) * BaseWasteIsoOmber5V * (1 - (Var.FeeWaste) / 100)
        Dim IC5ZydOmberV As Double = Int(Int(Var.MOmber5) / Var.FinalOmberRef) * BaseWasteZydOmber5V * (1 - (Var.FeeWaste) / 100)
        Dim IC5MegaOmberV As Double = Int(Int(Var.MOmber5) / Var.FinalOmberRef) * BaseWasteMegaOmber5V * (1 - (Var.FeeWaste) / 100)
        Dim IC5MorphOmberV As Double = Int(Int(Var.MOmber5) / Var.FinalOmberRef) * BaseWasteMorphOmber5V * (1 - (Var.FeeWaste) / 100)

        ' FeeWaste is applied after the batch count is truncated, so it scales the product without
        ' further rounding. A fee of 100 zeroes each term, and one above 100 makes the factor
        ' negative.
        Dim IC10TritOmberV As Double = Int(Int(Var.MOmber10) / Var.FinalOmberRef) * BaseWasteTritOmber10V * (1 - (Var.FeeWaste) / 100)
        Dim IC10PyerOmberV As Double = Int(Int(Var.MOmber10) / Var.FinalOmberRef) * BaseWastePyerOmber10V * (1 - (Var.FeeWaste) / 100)
        Dim IC10MexaOmberV As Double = Int(Int(Var.MOmber10) / Var.FinalOmberRef) * BaseWasteMexaOmber10V * (1 - (Var.FeeWaste) / 100)
        Dim IC10NocxOmberV As Double = Int(Int(Var.MOmber10) / Var.FinalOmberRef) * BaseWasteNocxOmber10V * (1 - (Var.FeeWaste) / 100)
        Dim IC10IsoOmberV As Double = Int(Int(Var.MOmber10) / Var.FinalOmberRef) * BaseWasteIsoOmber10V * (1 - (Var.FeeWaste) / 100)
        Dim IC10ZydOmberV As Double = Int(Int(Var.MOmber10) / Var.FinalOmberRef) * BaseWasteZydOmber10V * (1 - (Var.FeeWaste) / 100)
        Dim IC10MegaOmberV As Double = Int(Int(Var.MOmber10) / Var.FinalOmberRef) * BaseWasteMegaOmber10V * (1 - (Var.FeeWaste) / 100)
        Dim IC10MorphOmberV As Double = Int(Int(Var.MOmber10) / Var.FinalOmberRef) * BaseWasteMorphOmber10V * (1 - (Var.FeeWaste) / 100)


        'final OmberQuantity
        Var.MWTritOmber = ICTritOmberV + IC5TritOmberV + IC10TritOmberV
        ' These are plain assignments, so each call replaces the previous MW values instead of
        ' adding to them; each total is the sum of its plain, 5 and 10 tier terms.
        Var.MWPyerOmber = ICPyerOmberV + IC5PyerOmberV + IC10PyerOmberV
        Var.MWMexaOmber = ICMexaOmberV + IC5MexaOmberV + IC10MexaOmberV
        Var.MWNocxOmber = ICNocxOmberV + IC5NocxOmberV + IC10NocxOmberV
        Var.MWIsoOmber = ICIsoOmberV + IC5IsoOmberV + IC10IsoOmberV
        Var.MWZydOmber = ICZydOmberV + IC5ZydOmberV + IC10ZydOmberV
        Var.MWMegaOmber = ICMegaOmberV + IC5MegaOmberV + IC10MegaOmberV
        ' Nothing in this method reads the MW fields after writing them, so the order of these
        ' eight assignments has no effect.
        Var.MWMorphOmber = ICMorphOmberV + IC5MorphOmberV + IC10MorphOmberV

    End Sub


    ''' <summary>
    ''' Runs the same steps as CalculWasteMOmber on the Jaspet fields. It reads MJaspet0, MJaspet5,
    ''' MJaspet10, FinalJaspetRef and the Jaspet base yields, and writes only the eight MW…Jaspet
    ''' totals, leaving the Omber and Hemo results untouched.
    ''' </summary>
    Public Sub CalculWasteMJaspet()
        'waste gain in M3
        MoteurCalculWasteMulti1()

        'base waste Jaspet + 5% + 10% module
        Dim BaseWasteTritJaspetV As Double = Var.Base_TritJaspetV_Ore * (Var.BaseWasteY / 100)
        ' Each line applies the same percentage scaling as the first; with BaseWasteY 50, a base
        ' of 90 becomes 45.
        Dim BaseWastePyerJaspetV As Double = Var.Base_PyerJaspetV_Ore * (Var.BaseWasteY / 100)
        Dim BaseWasteMexaJaspetV As Double = Var.Base_MexaJaspetV_Ore * (Var.BaseWasteY / 100)
        Dim BaseWasteNocxJaspetV As Double = Var.Base_NocxJaspetV_Ore * (Var.BaseWasteY / 100)
        Dim BaseWasteIsoJaspetV As Double = Var.Base_IsoJaspetV_Ore * (Var.BaseWasteY / 100)
        Dim BaseWasteZydJaspetV As Double = Var.Base_ZydJaspetV_Ore * (Var.BaseWasteY / 100)
        Dim BaseWasteMegaJaspetV As Double = Var.Base_MegaJaspetV_Ore * (Var.BaseWasteY / 100)
        Dim BaseWasteMorphJaspetV As Double = Var.Base_MorphJaspetV_Ore * (Var.BaseWasteY / 100)

        ' These are the 5 tier's own base yields, scaled by the same BaseWasteY.
        Dim BaseWasteTritJaspet5V As Double = Var.Base_TritJaspet5V_Ore * (Var.BaseWasteY / 100)
        Dim BaseWastePyerJaspet5V As Double = Var.Base_PyerJaspet5V_Ore * (Var.BaseWasteY / 100)
        Dim BaseWasteMexaJaspet5V As Double = Var.Base_MexaJaspet5V_Ore * (Var.BaseWasteY / 100)
        Dim BaseWasteNocxJaspet5V As Double = Var.Base_NocxJaspet5V_Ore * (Var.BaseWasteY / 100)
        Dim BaseWasteIsoJaspet5V As Double = Var.Base_IsoJaspet5V_Ore * (Var.BaseWasteY / 100)
        Dim BaseWasteZydJaspet5V As Double = Var.Base_ZydJaspet5V_Ore * (Var.BaseWasteY / 100)
        Dim BaseWasteMegaJaspet5V As Double = Var.Base_MegaJaspet5V_Ore * (Var.BaseWasteY / 100)
        Dim BaseWasteMorphJaspet5V As Double = Var.Base_MorphJaspet5V_Ore * (Var.BaseWasteY / 100)

        ' These are the 10 tier's base yields; they pair only with MJaspet10 below.
        Dim BaseWasteTritJaspet10V As Double = Var.Base_TritJaspet10V_Ore * (Var.BaseWasteY / 100)
        Dim BaseWastePyerJaspet10V As Double = Var.Base_PyerJaspet10V_Ore * (Var.BaseWasteY / 100)
        Dim BaseWasteMexaJaspet10V As Double = Var.Base_MexaJaspet10V_Ore * (Var.BaseWasteY / 100)
        Dim BaseWasteNocxJaspet10V As Double = Var.Base_NocxJaspet10V_Ore * (Var.BaseWasteY / 100)
        Dim BaseWasteIsoJaspet10V As Double = Var.Base_IsoJaspet10V_Ore * (Var.BaseWasteY / 100)
        Dim BaseWasteZydJaspet10V As Double = Var.Base_ZydJaspet10V_Ore * (Var.BaseWasteY / 100)
        Dim BaseWasteMegaJaspet10V As Double = Var.Base_MegaJaspet10V_Ore * (Var.BaseWasteY / 100)
        Dim BaseWasteMorphJaspet10V As Double = Var.Base_MorphJaspet10V_Ore * (Var.BaseWasteY / 100)

        'result Jaspet/m3 + 5% Cargo + 10% Cargo
        Dim ICTritJaspetV As Double = Int(Int(Var.MJaspet0) / Var.FinalJaspetRef) * BaseWasteTritJaspetV * (1 - (Var.FeeWaste) / 100)
        ' The truncation can discard a large remainder. For example, MJaspet0 299.9 with
        ' FinalJaspetRef 100 gives 299, then 2.99, then 2 batches, so the last 99 units add
        ' nothing. A FeeWaste of 10 then keeps 90% of 2 × the base waste.
        Dim ICPyerJaspetV As Double = Int(Int(Var.MJaspet0) / Var.FinalJaspetRef) * BaseWastePyerJaspetV * (1 - (Var.FeeWaste) / 100)
        Dim ICMexaJaspetV As Double = Int(Int(Var.MJaspet0) / Var.FinalJaspetRef) * BaseWasteMexaJaspetV * (1 - (Var.FeeWaste) / 100)
        Dim ICNocxJaspetV As Double = Int(Int(Var.MJaspet0) / Var.FinalJaspetRef) * BaseWasteNocxJaspetV * (1 - (Var.FeeWaste) / 100)
        Dim ICIsoJaspetV As Double = Int(Int(Var.MJaspet0) / Var.FinalJaspetRef) * BaseWasteIsoJaspetV * (1 - (Var.FeeWaste) / 100)
        Dim ICZydJaspetV As Double = Int(Int(Var.MJaspet0) / Var.FinalJaspetRef) * BaseWasteZydJaspetV * (1 - (Var.FeeWaste) / 100)
        Dim ICMegaJaspetV As Double = Int(Int(Var.MJaspet0) / Var.FinalJaspetRef) * BaseWasteMegaJaspetV * (1 - (Var.FeeWaste) / 100)
        Dim ICMorphJaspetV As Double = Int(Int(Var.MJaspet0) / Var.FinalJaspetRef) * BaseWasteMorphJaspetV * (1 - (Var.FeeWaste) / 100)

        ' The 5 tier uses MJaspet5 with the same reference size and fee as the plain tier.
        Dim IC5TritJaspetV As Double = Int(Int(Var.MJaspet5) / Var.FinalJaspetRef) * BaseWasteTritJaspet5V * (1 - (Var.FeeWaste) / 100)
        Dim IC5PyerJaspetV As Double = Int(Int(Var.MJaspet5) / Var.FinalJaspetRef) * BaseWastePyerJaspet5V * (1 - (Var.FeeWaste) / 100)
        Dim IC5MexaJaspetV As Double = Int(Int(Var.MJaspet5) / Var.FinalJaspetRef) * BaseWasteMexaJaspet5V * (1 - (Var.FeeWaste) / 100)
        Dim IC5NocxJaspetV As Double = Int(Int(Var.MJaspet5) / Var.FinalJaspetRef) * BaseWasteNocxJaspet5V * (1 - (Var.FeeWaste) / 100)
        Dim IC5IsoJaspetV As Double = Int(Int(Var.MJaspet5) / Var.FinalJaspetRef) * BaseWasteIsoJaspet5V * (1 - (Var.FeeWaste) / 100)
        Dim IC5ZydJaspetV As Double = Int(Int(Var.MJaspet5) / Var.FinalJaspetRef) * BaseWasteZydJaspet5V * (1 - (Var.FeeWaste) / 100)
        Dim IC5MegaJaspetV As Double = Int(Int(Var.MJaspet5) / Var.FinalJaspetRef) * BaseWasteMegaJaspet5V * (1 - (Var.FeeWaste) / 100)
        Dim IC5MorphJaspetV As Double = Int(Int(Var.MJaspet5) / Var.FinalJaspetRef) * BaseWasteMorphJaspet5V * (1 - (Var.FeeWaste) / 100)

        ' The 10 tier uses MJaspet10. Int rounds toward negative infinity, so a negative quantity
        ' such as −0.5 becomes −1 rather than 0 and yields a negative batch count.
        Dim IC10TritJaspetV As Double = Int(Int(Var.MJaspet10) / Var.FinalJaspetRef) * BaseWasteTritJaspet10V * (1 - (Var.FeeWaste) / 100)
        Dim IC10PyerJaspetV As Double = Int(Int(Var.MJaspet10) / Var.FinalJaspetRef) * BaseWastePyerJaspet10V * (1 - (Var.FeeWaste) / 100)
        Dim IC10MexaJaspetV As Double = Int(Int(Var.MJaspet10) / Var.FinalJaspetRef) * BaseWasteMexaJaspet10V * (1 - (Var.FeeWaste) / 100)
        Dim IC10NocxJaspetV As Double = Int(Int(Var.MJaspet10) / Var.FinalJaspetRef) * BaseWasteNocxJaspet10V * (1 - (Var.FeeWaste) / 100)
        Dim IC10IsoJaspetV As Double = Int(Int(Var.MJaspet10) / Var.FinalJaspetRef) * BaseWasteIsoJaspet10V * (1 - (Var.FeeWaste) / 100)
        Dim IC10ZydJaspetV As Double = Int(Int(Var.MJaspet10) / Var.FinalJaspetRef) * BaseWasteZydJaspet10V * (1 - (Var.FeeWaste) / 100)
        Dim IC10MegaJaspetV As Double = Int(Int(Var.MJaspet10) / Var.FinalJaspetRef) * BaseWasteMegaJaspet10V * (1 - (Var.FeeWaste) / 100)
        Dim IC10MorphJaspetV As Double = Int(Int(Var.MJaspet10) / Var.FinalJaspetRef) * BaseWasteMorphJaspet10V * (1 - (Var.FeeWaste) / 100)


        'final JaspetQuantity
        Var.MWTritJaspet = ICTritJaspetV + IC5TritJaspetV + IC10TritJaspetV
        ' Each Jaspet total is the sum of its three tier terms and overwrites any earlier value in
        ' Var.
        Var.MWPyerJaspet = ICPyerJaspetV + IC5PyerJaspetV + IC10PyerJaspetV
        Var.MWMexaJaspet = ICMexaJaspetV + IC5MexaJaspetV + IC10MexaJaspetV
        Var.MWNocxJaspet = ICNocxJaspetV + IC5NocxJaspetV + IC10NocxJaspetV
        Var.MWIsoJaspet = ICIsoJaspetV + IC5IsoJaspetV + IC10IsoJaspetV
        Var.MWZydJaspet = ICZydJaspetV + IC5ZydJaspetV + IC10ZydJaspetV
        Var.MWMegaJaspet = ICMegaJaspetV + IC5MegaJaspetV + IC10MegaJaspetV
        Var.MWMorphJaspet = ICMorphJaspetV + IC5MorphJaspetV + IC10MorphJaspetV

    End Sub

    ''' <summary>
    ''' Runs the same steps as the two routines above on the Hemo fields, reading MHemo0, MHemo5,
    ''' MHemo10 and FinalHemoRef and writing only the eight MW…Hemo totals. It also starts with
    ''' MoteurCalculWasteMulti1, so calling the three routines in sequence runs that call three
    ''' times.
    ''' </summary>
    Public Sub CalculWasteMHemo()
        'waste gain in M3
        MoteurCalculWasteMulti1()


        'base waste Hemo + 5% + 10% module
        Dim BaseWasteTritHemoV As Double = Var.Base_TritHemoV_Ore * (Var.BaseWasteY / 100)
        ' Same percentage scaling of the base yield; BaseWasteY 20 on a base of 250 gives 50.
        Dim BaseWastePyerHemoV As Double = Var.Base_PyerHemoV_Ore * (Var.BaseWasteY / 100)
        Dim BaseWasteMexaHemoV As Double = Var.Base_MexaHemoV_Ore * (Var.BaseWasteY / 100)
        Dim BaseWasteNocxHemoV As Double = Var.Base_NocxHemoV_Ore * (Var.BaseWasteY / 100)
        Dim BaseWasteIsoHemoV As Double = Var.Base_IsoHemoV_Ore * (Var.BaseWasteY / 100)
        Dim BaseWasteZydHemoV As Double = Var.Base_ZydHemoV_Ore * (Var.BaseWasteY / 100)
        Dim BaseWasteMegaHemoV As Double = Var.Base_MegaHemoV_Ore * (Var.BaseWasteY / 100)
        Dim BaseWasteMorphHemoV As Double = Var.Base_MorphHemoV_Ore * (Var.BaseWasteY / 100)

        ' These are the 5 tier base yields for Hemo, kept separate from the plain tier's values.
        Dim BaseWasteTritHemo5V As Double = Var.Base_TritHemo5V_Ore * (Var.BaseWasteY / 100)
        Dim BaseWastePyerHemo5V As Double = Var.Base_PyerHemo5V_Ore * (Var.BaseWasteY / 100)
        Dim BaseWasteMexaHemo5V As Double = Var.Base_MexaHemo5V_Ore * (Var.BaseWasteY / 100)
        Dim BaseWasteNocxHemo5V As Double = Var.Base_NocxHemo5V_Ore * (Var.BaseWasteY / 100)
        Dim BaseWasteIsoHemo5V As Double = Var.Base_IsoHemo5V_Ore * (Var.BaseWasteY / 100)
        Dim BaseWasteZydHemo5V As Double = Var.Base_ZydHemo5V_Ore * (Var.BaseWasteY / 100)
        Dim BaseWasteMegaHemo5V As Double = Var.Base_MegaHemo5V_Ore * (Var.BaseWasteY / 100)
        Dim BaseWasteMorphHemo5V As Double = Var.Base_MorphHemo5V_Ore * (Var.BaseWasteY / 100)

        ' These are the 10 tier base yields for Hemo.
        Dim BaseWasteTritHemo10V As Double = Var.Base_TritHemo10V_Ore * (Var.BaseWasteY / 100)
        Dim BaseWastePyerHemo10V As Double = Var.Base_PyerHemo10V_Ore * (Var.BaseWasteY / 100)
        Dim BaseWasteMexaHemo10V As Double = Var.Base_MexaHemo10V_Ore * (Var.BaseWasteY / 100)
        Dim BaseWasteNocxHemo10V As Double = Var.Base_NocxHemo10V_Ore * (Var.BaseWasteY / 100)
        Dim BaseWasteIsoHemo10V As Double = Var.Base_IsoHemo10V_Ore * (Var.BaseWasteY / 100)
        Dim BaseWasteZydHemo10V As Double = Var.Base_ZydHemo10V_Ore * (Var.BaseWasteY / 100)
        Dim BaseWasteMegaHemo10V As Double = Var.Base_MegaHemo10V_Ore * (Var.BaseWasteY / 100)
        Dim BaseWasteMorphHemo10V As Double = Var.Base_MorphHemo10V_Ore * (Var.BaseWasteY / 100)

        'result Hemo/m3 + 5% Cargo + 10% Cargo
        Dim ICTritHemoV As Double = Int(Int(Var.MHemo0) / Var.FinalHemoRef) * BaseWasteTritHemoV * (1 - (Var.FeeWaste) / 100)
        ' The batch count is the same for all eight lines of a tier; only the base waste differs.
        ' For example, MHemo0 640 with FinalHemoRef 200 gives 3 batches, and a base waste of 50
        ' with FeeWaste 0 gives 150.
        Dim ICPyerHemoV As Double = Int(Int(Var.MHemo0) / Var.FinalHemoRef) * BaseWastePyerHemoV * (1 - (Var.FeeWaste) / 100)
        Dim ICMexaHemoV As Double = Int(Int(Var.MHemo0) / Var.FinalHemoRef) * BaseWasteMexaHemoV * (1 - (Var.FeeWaste) / 100)
        Dim ICNocxHemoV As Double = Int(Int(Var.MHemo0) / Var.FinalHemoRef) * BaseWasteNocxHemoV * (1 - (Var.FeeWaste) / 100)
        Dim ICIsoHemoV As Double = Int(Int(Var.MHemo0) / Var.FinalHemoRef) * BaseWasteIsoHemoV * (1 - (Var.FeeWaste) / 100)
        Dim ICZydHemoV As Double = Int(Int(Var.MHemo0) / Var.FinalHemoRef) * BaseWasteZydHemoV * (1 - (Var.FeeWaste) / 100)
        Dim ICMegaHemoV As Double = Int(Int(Var.MHemo0) / Var.FinalHemoRef) * BaseWasteMegaHemoV * (1 - (Var.FeeWaste) / 100)
        Dim ICMorphHemoV As Double = Int(Int(Var.MHemo0) / Var.FinalHemoRef) * BaseWasteMorphHemoV * (1 - (Var.FeeWaste) / 100)

        ' The 5 tier divides MHemo5 by the same FinalHemoRef, so a tier whose quantity stays under
        ' that size gives zero for all eight outputs.
        Dim IC5TritHemoV As Double = Int(Int(Var.MHemo5) / Var.FinalHemoRef) * BaseWasteTritHemo5V * (1 - (Var.FeeWaste) / 100)
        Dim IC5PyerHemoV As Double = Int(Int(Var.MHemo5) / Var.FinalHemoRef) * BaseWastePyerHemo5V * (1 - (Var.FeeWaste) / 100)
        Dim IC5MexaHemoV As Double = Int(Int(Var.MHemo5) / Var.FinalHemoRef) * BaseWasteMexaHemo5V * (1 - (Var.FeeWaste) / 100)
        Dim IC5NocxHemoV As Double = Int(Int(Var.MHemo5) / Var.FinalHemoRef) * BaseWasteNocxHemo5V * (1 - (Var.FeeWaste) / 100)
        Dim IC5IsoHemoV As Double = Int(Int(Var.MHemo5) / Var.FinalHemoRef) * BaseWasteIsoHemo5V * (1 - (Var.FeeWaste) / 100)
        Dim IC5ZydHemoV As Double = Int(Int(Var.MHemo5) / Var.FinalHemoRef) * BaseWasteZydHemo5V * (1 - (Var.FeeWaste) / 100)
        Dim IC5MegaHemoV As Double = Int(Int(Var.MHemo5) / Var.FinalHemoRef) * BaseWasteMegaHemo5V * (1 - (Var.FeeWaste) / 100)
        Dim IC5MorphHemoV As Double = Int(Int(Var.MHemo5) / Var.FinalHemoRef) * BaseWasteMorphHemo5V * (1 - (Var.FeeWaste) / 100)

        ' The 10 tier works the same way with MHemo10; the fee factor is recomputed on each line
        ' but is the same for every term.
        Dim IC10TritHemoV As Double = Int(Int(Var.MHemo10) / Var.FinalHemoRef) * BaseWasteTritHemo10V * (1 - (Var.FeeWaste) / 100)
        Dim IC10PyerHemoV As Double = Int(Int(Var.MHemo10) / Var.FinalHemoRef) * BaseWastePyerHemo10V * (1 - (Var.FeeWaste) / 100)
        Dim IC10MexaHemoV As Double = Int(Int(Var.MHemo10) / Var.FinalHemoRef) * BaseWasteMexaHemo10V * (1 - (Var.FeeWaste) / 100)
        Dim IC10NocxHemoV As Double = Int(Int(Var.MHemo10) / Var.FinalHemoRef) * BaseWasteNocxHemo10V * (1 - (Var.FeeWaste) / 100)
        Dim IC10IsoHemoV As Double = Int(Int(Var.MHemo10) / Var.FinalHemoRef) * BaseWasteIsoHemo10V * (1 - (Var.FeeWaste) / 100)
        Dim IC10ZydHemoV As Double = Int(Int(Var.MHemo10) / Var.FinalHemoRef) * BaseWasteZydHemo10V * (1 - (Var.FeeWaste) / 100)
        Dim IC10MegaHemoV As Double = Int(Int(Var.MHemo10) / Var.FinalHemoRef) * BaseWasteMegaHemo10V * (1 - (Var.FeeWaste) / 100)
        Dim IC10MorphHemoV As Double = Int(Int(Var.MHemo10) / Var.FinalHemoRef) * BaseWasteMorphHemo10V * (1 - (Var.FeeWaste) / 100)


        'final HemoQuantity
        Var.MWTritHemo = ICTritHemoV + IC5TritHemoV + IC10TritHemoV
        ' The Hemo totals add the three tier terms for each output and replace whatever Var held
        ' before.
        Var.MWPyerHemo = ICPyerHemoV + IC5PyerHemoV + IC10PyerHemoV
        Var.MWMexaHemo = ICMexaHemoV + IC5MexaHemoV + IC10MexaHemoV
        Var.MWNocxHemo = ICNocxHemoV + IC5NocxHemoV + IC10NocxHemoV
        Var.MWIsoHemo = ICIsoHemoV + IC5IsoHemoV + IC10IsoHemoV
        Var.MWZydHemo = ICZydHemoV + IC5ZydHemoV + IC10ZydHemoV
        Var.MWMegaHemo = ICMegaHemoV + IC5MegaHemoV + IC10MegaHemoV
        ' This is the last total written. After it, Var holds this ore's results, computed from
        ' the Var values present after the call at the top of this method.
        Var.MWMorphHemo = ICMorphHemoV + IC5MorphHemoV + IC10MorphHemoV


    End Sub


End Class
