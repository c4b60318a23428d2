' Computes per-item totals for three source groups, Spod, Crok and Bistot, and stores eight
' results per group in the form's MW… fields. Each method first calls MoteurCalculWasteMulti1. It
' then scales a base per-batch amount for each of eight items by BaseWasteY percent. That amount
' is multiplied by the number of whole FinalXRef batches in each tier's quantity (suffixes 0, 5
' and 10), and FeeWaste percent is removed. The three tier results are added per item, and each
' call replaces the stored totals instead of adding to the earlier ones.
Partial Public Class TTMineralsM
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills MWTritSpod through MWMorphSpod from MSpod0, MSpod5 and MSpod10, using the Base_…Spod…
    ''' per-batch amounts for each tier. All intermediate values are locals, so only the eight MW
    ''' fields change here.
    ''' </summary>
    Sub CalculWasteMSpod()
        ' Runs before any shared value is read, so whatever this call updates is already in effect
        ' for every formula below.
        MoteurCalculWasteMulti1()
        ' Declared As Double so that fractional yields from the percentage scaling are kept. Only
        ' the batch count is truncated.
        Dim TritV_Ore, PyerV_Ore, MexaV_Ore, NocxV_Ore, IsoV_Ore, ZydV_Ore, MegaV_Ore, MorphV_Ore _
      , TritPatchMineV, PyerPatchMineV, MexaPatchMineV, NocxPatchMineV, IsoPatchMineV, ZydPatchMineV _
      , MegaPatchMineV, MorphPatchMineV As Double
        ' BaseWasteY is a percentage, so a base of 400 with BaseWasteY = 80 gives 400 * 0.8 = 320
        ' per batch. When BaseWasteY is 0, every total for this group is 0.
        TritV_Ore = Base_TritSpodV_Ore * (BaseWasteY / 100)

        PyerV_Ore = Base_PyerSpodV_Ore * (BaseWasteY / 100)
        MexaV_Ore = Base_MexaSpodV_Ore * (BaseWasteY / 100)
        NocxV_Ore = Base_NocxSpodV_Ore * (BaseWasteY / 100)
        IsoV_Ore = Base_IsoSpodV_Ore * (BaseWasteY / 100)
        ZydV_Ore = Base_ZydSpodV_Ore * (BaseWasteY / 100)
        MegaV_Ore = Base_MegaSpodV_Ore * (BaseWasteY / 100)
        MorphV_Ore = Base_MorphSpodV_Ore * (BaseWasteY / 100)

        ' The inner Int drops any fraction of the tier quantity, and the outer Int keeps only
        ' whole batches. For example, MSpod0 = 250.7 and FinalSpodRef = 100 give 250 / 100 = 2.5,
        ' so the count is 2. With 320 per batch and FeeWaste = 5, the result is 2 * 320 * 0.95 =
        ' 608. Int rounds down, so a negative quantity such as -0.5 counts as -1 batch rather than
        ' 0.
        TritPatchMineV = Int(Int(MSpod0) / FinalSpodRef) * TritV_Ore * (1 - FeeWaste / 100)
        ' Same batch count as the line above, with each item using its own scaled per-batch
        ' amount. FeeWaste = 100 yields 0, and FeeWaste above 100 turns every result negative.
        PyerPatchMineV = Int(Int(MSpod0) / FinalSpodRef) * PyerV_Ore * (1 - FeeWaste / 100)
        MexaPatchMineV = Int(Int(MSpod0) / FinalSpodRef) * MexaV_Ore * (1 - FeeWaste / 100)
        NocxPatchMineV = Int(Int(MSpod0) / FinalSpodRef) * NocxV_Ore * (1 - FeeWaste / 100)
        IsoPatchMineV = Int(Int(MSpod0) / FinalSpodRef) * IsoV_Ore * (1 - FeeWaste / 100)
        ZydPatchMineV = Int(Int(MSpod0) / FinalSpodRef) * ZydV_Ore * (1 - FeeWaste / 100)
        MegaPatchMineV = Int(Int(MSpod0) / FinalSpodRef) * MegaV_Ore * (1 - FeeWaste / 100)
        MorphPatchMineV = Int(Int(MSpod0) / FinalSpodRef) * MorphV_Ore * (1 - FeeWaste / 100)

        ' The 5 and 10 tiers use their own base amounts but share the same FinalSpodRef divisor,
        ' BaseWasteY and FeeWaste as tier 0.
        Dim Tritspod5V_Ore, Pyerspod5V_Ore, Mexaspod5V_Ore, Nocxspod5V_Ore, Isospod5V_Ore, Zydspod5V_Ore _
      , Megaspod5V_Ore, Morphspod5V_Ore, Tritspod10V_Ore, Pyerspod10V_Ore, Mexaspod10V_Ore, Nocxspod10V_Ore _
      , Isospod10V_Ore, Zydspod10V_Ore, Megaspod10V_Ore, Morphspod10V_Ore As Double
        Dim Tritspod5PatchMineV, Pyerspod5PatchMineV, Mexaspod5PatchMineV, Nocxspod5PatchMineV, Isospod5PatchMineV _
      , Zydspod5PatchMineV, Megaspod5PatchMineV, Morphspod5PatchMineV, Tritspod10PatchMineV, Pyerspod10PatchMineV _
      , Mexaspod10PatchMineV, Nocxspod10PatchMineV, Isospod10PatchMineV, Zydspod10PatchMineV, Megaspod10PatchMineV _
      , Morphspod10PatchMineV As Double

        ' The tier-5 base amounts are scaled by the same BaseWasteY percentage as tier 0.
        Tritspod5V_Ore = Base_TritSpod5V_Ore * (BaseWasteY / 100)
        Pyerspod5V_Ore = Base_PyerSpod5V_Ore * (BaseWasteY / 100)
        Mexaspod5V_Ore = Base_MexaSpod5V_Ore * (BaseWasteY / 100)
        Nocxspod5V_Ore = Base_NocxSpod5V_Ore * (BaseWasteY / 100)
        Isospod5V_Ore = Base_IsoSpod5V_Ore * (BaseWasteY / 100)
        Zydspod5V_Ore = Base_ZydSpod5V_Ore * (BaseWasteY / 100)
        Megaspod5V_Ore = Base_MegaSpod5V_Ore * (BaseWasteY / 100)
        Morphspod5V_Ore = Base_MorphSpod5V_Ore * (BaseWasteY / 100)

        ' Counts whole batches in MSpod5. A tier quantity below FinalSpodRef contributes nothing
        ' for that tier, even if its base amounts are large.
        Tritspod5PatchMineV = Int(Int(MSpod5) / FinalSpodRef) * Tritspod5V_Ore * (1 - FeeWaste / 100)
        Pyerspod5PatchMineV = Int(Int(MSpod5) / FinalSpodRef) * Pyerspod5V_Ore * (1 - FeeWaste / 100)
        Mexaspod5PatchMineV = Int(Int(MSpod5) / FinalSpodRef) * Mexaspod5V_Ore * (1 - FeeWaste / 100)
        Nocxspod5PatchMineV = Int(Int(MSpod5) / FinalSpodRef) * Nocxspod5V_Ore * (1 - FeeWaste / 100)
        Isospod5PatchMineV = Int(Int(MSpod5) / FinalSpodRef) * Isospod5V_Ore * (1 - FeeWaste / 100)
        Zydspod5PatchMineV = Int(Int(MSpod5) / FinalSpodRef) * Zydspod5V_Ore * (1 - FeeWaste / 100)
        Megaspod5PatchMineV = Int(Int(MSpod5) / FinalSpodRef) * Megaspod5V_Ore * (1 - FeeWaste / 100)
        Morphspod5PatchMineV = Int(Int(MSpod5) / FinalSpodRef) * Morphspod5V_Ore * (1 - FeeWaste / 100)

        ' The tier-10 base amounts are scaled the same way. Only the Base_…Spod10… source differs
        ' from the lines above.
        Tritspod10V_Ore = Base_TritSpod10V_Ore * (BaseWasteY / 100)
        Pyerspod10V_Ore = Base_PyerSpod10V_Ore * (BaseWasteY / 100)
        Mexaspod10V_Ore = Base_MexaSpod10V_Ore * (BaseWasteY / 100)
        Nocxspod10V_Ore = Base_NocxSpod10V_Ore * (BaseWasteY / 100)
        Isospod10V_Ore = Base_IsoSpod10V_Ore * (BaseWasteY / 100)
        Zydspod10V_Ore = Base_ZydSpod10V_Ore * (BaseWasteY / 100)
        Megaspod10V_Ore = Base_MegaSpod10V_Ore * (BaseWasteY / 100)
        Morphspod10V_Ore = Base_MorphSpod10V_Ore * (BaseWasteY / 100)

        ' The tier-10 batch count comes from MSpod10. Each tier is truncated on its own, so
        ' leftovers from different tiers are never pooled into an extra batch.
        Tritspod10PatchMineV = Int(Int(MSpod10) / FinalSpodRef) * Tritspod10V_Ore * (1 - FeeWaste / 100)
        Pyerspod10PatchMineV = Int(Int(MSpod10) / FinalSpodRef) * Pyerspod10V_Ore * (1 - FeeWaste / 100)
        Mexaspod10PatchMineV = Int(Int(MSpod10) / FinalSpodRef) * Mexaspod10V_Ore * (1 - FeeWaste / 100)
        Nocxspod10PatchMineV = Int(Int(MSpod10) / FinalSpodRef) * Nocxspod10V_Ore * (1 - FeeWaste / 100)
        Isospod10PatchMineV = Int(Int(MSpod10) / FinalSpodRef) * Isospod10V_Ore * (1 - FeeWaste / 100)
        Zydspod10PatchMineV = Int(Int(MSpod10) / FinalSpodRef) * Zydspod10V_Ore * (1 - FeeWaste / 100)
        Megaspod10PatchMineV = Int(Int(MSpod10) / FinalSpodRef) * Megaspod10V_Ore * (1 - FeeWaste / 100)
        Morphspod10PatchMineV = Int(Int(MSpod10) / FinalSpodRef) * Morphspod10V_Ore * (1 - FeeWaste / 100)


        ' Sums the three tiers per item into the shared field. For example, 608 + 0 + 304 gives
        ' 912. The previous value of the field is discarded.
        MWTritSpod = TritPatchMineV + Tritspod5PatchMineV + Tritspod10PatchMineV
        MWPyerSpod = PyerPatchMineV + Pyerspod5PatchMineV + Pyerspod10PatchMineV
        MWMexaSpod = MexaPatchMineV + Mexaspod5PatchMineV + Mexaspod10PatchMineV
        MWNocxSpod = NocxPatchMineV + Nocxspod5PatchMineV + Nocxspod10PatchMineV
        MWIsoSpod = IsoPatchMineV + Isospod5PatchMineV + Isospod10PatchMineV
        MWZydSpod = ZydPatchMineV + Zydspod5PatchMineV + Zydspod10PatchMineV
        MWMegaSpod = MegaPatchMineV + Megaspod5PatchMineV + Megaspod10PatchMineV
        MWMorphSpod = MorphPatchMineV + Morphspod5PatchMineV + Morphspod10PatchMineV
    End Sub


    ''' <summary>
    ''' Follows the same steps as the Spod calculation, but reads the Base_…Crok… amounts,
    ''' MCrok0/5/10 and FinalCrokRef, and writes MWTritCrok through MWMorphCrok.
    ''' </summary>
    Sub CalculWasteMCrok()
        ' Called again here, so this method gives current results even when it is run without the
        ' Spod calculation.
        MoteurCalculWasteMulti1()
        Dim TritV_Ore, PyerV_Ore, MexaV_Ore, NocxV_Ore, IsoV_Ore, ZydV_Ore, MegaV_Ore, MorphV_Ore _
      , TritPatchMineV, PyerPatchMineV, MexaPatchMineV, NocxPatchMineV, IsoPatchMineV, ZydPatchMineV _
      , MegaPatchMineV, MorphPatchMineV As Double
        ' Per-batch amount scaled by BaseWasteY percent. For example, a base of 200 with
        ' BaseWasteY = 50 gives 100.
        TritV_Ore = Base_TritCrokV_Ore * (BaseWasteY / 100)

        PyerV_Ore = Base_PyerCrokV_Ore * (BaseWasteY / 100)
        MexaV_Ore = Base_MexaCrokV_Ore * (BaseWasteY / 100)
        NocxV_Ore = Base_NocxCrokV_Ore * (BaseWasteY / 100)
        IsoV_Ore = Base_IsoCrokV_Ore * (BaseWasteY / 100)
        ZydV_Ore = Base_ZydCrokV_Ore * (BaseWasteY / 100)
        MegaV_Ore = Base_MegaCrokV_Ore * (BaseWasteY / 100)
        MorphV_Ore = Base_MorphCrokV_Ore * (BaseWasteY / 100)

        ' Whole FinalCrokRef batches in MCrok0. For example, MCrok0 = 999.9 and FinalCrokRef = 500
        ' give Int(999 / 500) = 1 batch. After the FeeWaste cut, that batch is worth 100 * (1 -
        ' FeeWaste / 100).
        TritPatchMineV = Int(Int(MCrok0) / FinalCrokRef) * TritV_Ore * (1 - FeeWaste / 100)
        PyerPatchMineV = Int(Int(MCrok0) / FinalCrokRef) * PyerV_Ore * (1 - FeeWaste / 100)
        MexaPatchMineV = Int(Int(MCrok0) / FinalCrokRef) * MexaV_Ore * (1 - FeeWaste / 100)
        NocxPatchMineV = Int(Int(MCrok0) / FinalCrokRef) * NocxV_Ore * (1 - FeeWaste / 100)
        IsoPatchMineV = Int(Int(MCrok0) / FinalCrokRef) * IsoV_Ore * (1 - FeeWaste / 100)
        ZydPatchMineV = Int(Int(MCrok0) / FinalCrokRef) * ZydV_Ore * (1 - FeeWaste / 100)
        MegaPatchMineV = Int(Int(MCrok0) / FinalCrokRef) * MegaV_Ore * (1 - FeeWaste / 100)
        MorphPatchMineV = Int(Int(MCrok0) / FinalCrokRef) * MorphV_Ore * (1 - FeeWaste / 100)

        ' These locals keep the spod names, but in this method they hold values computed from the
        ' Crok fields only.
        Dim Tritspod5V_Ore, Pyerspod5V_Ore, Mexaspod5V_Ore, Nocxspod5V_Ore, Isospod5V_Ore, Zydspod5V_Ore _
      , Megaspod5V_Ore, Morphspod5V_Ore, Tritspod10V_Ore, Pyerspod10V_Ore, Mexaspod10V_Ore, Nocxspod10V_Ore _
      , Isospod10V_Ore, Zydspod10V_Ore, Megaspod10V_Ore, Morphspod10V_Ore As Double
        Dim Tritspod5PatchMineV, Pyerspod5PatchMineV, Mexaspod5PatchMineV, Nocxspod5PatchMineV, Isospod5PatchMineV _
      , Zydspod5PatchMineV, Megaspod5PatchMineV, Morphspod5PatchMineV, Tritspod10PatchMineV, Pyerspod10PatchMineV _
      , Mexaspod10PatchMineV, Nocxspod10PatchMineV, Isospod10PatchMineV, Zydspod10PatchMineV, Megaspod10PatchMineV _
      , Morphspod10PatchMineV As Double

        ' Tier-5 Crok base amounts, scaled by the same BaseWasteY as tier 0.
        Tritspod5V_Ore = Base_TritCrok5V_Ore * (BaseWasteY / 100)
        Pyerspod5V_Ore = Base_PyerCrok5V_Ore * (BaseWasteY / 100)
        Mexaspod5V_Ore = Base_MexaCrok5V_Ore * (BaseWasteY / 100)
        Nocxspod5V_Ore = Base_NocxCrok5V_Ore * (BaseWasteY / 100)
        Isospod5V_Ore = Base_IsoCrok5V_Ore * (BaseWasteY / 100)
        Zydspod5V_Ore = Base_ZydCrok5V_Ore * (BaseWasteY / 100)
        Megaspod5V_Ore = Base_MegaCrok5V_Ore * (BaseWasteY / 100)
        Morphspod5V_Ore = Base_MorphCrok5V_Ore * (BaseWasteY / 100)

        ' Batch count from MCrok5 with the same FinalCrokRef divisor. A quantity just under one
        ' batch, such as 499 with a reference of 500, gives 0.
        Tritspod5PatchMineV = Int(Int(MCrok5) / FinalCrokRef) * Tritspod5V_Ore * (1 - FeeWaste / 100)
        Pyerspod5PatchMineV = Int(Int(MCrok5) / FinalCrokRef) * Pyerspod5V_Ore * (1 - FeeWaste / 100)
        Mexaspod5PatchMineV = Int(Int(MCrok5) / FinalCrokRef) * Mexaspod5V_Ore * (1 - FeeWaste / 100)
        Nocxspod5PatchMineV = Int(Int(MCrok5) / FinalCrokRef) * Nocxspod5V_Ore * (1 - FeeWaste / 100)
        Isospod5PatchMineV = Int(Int(MCrok5) / FinalCrokRef) * Isospod5V_Ore * (1 - FeeWaste / 100)
        Zydspod5PatchMineV = Int(Int(MCrok5) / FinalCrokRef) * Zydspod5V_Ore * (1 - FeeWaste / 100)
        Megaspod5PatchMineV = Int(Int(MCrok5) / FinalCrokRef) * Megaspod5V_Ore * (1 - FeeWaste / 100)
        Morphspod5PatchMineV = Int(Int(MCrok5) / FinalCrokRef) * Morphspod5V_Ore * (1 - FeeWaste / 100)

        ' Tier-10 Crok base amounts, scaled by BaseWasteY.
        Tritspod10V_Ore = Base_TritCrok10V_Ore * (BaseWasteY / 100)
        Pyerspod10V_Ore = Base_PyerCrok10V_Ore * (BaseWasteY / 100)
        Mexaspod10V_Ore = Base_MexaCrok10V_Ore * (BaseWasteY / 100)
        Nocxspod10V_Ore = Base_NocxCrok10V_Ore * (BaseWasteY / 100)
        Isospod10V_Ore = Base_IsoCrok10V_Ore * (BaseWasteY / 100)
        Zydspod10V_Ore = Base_ZydCrok10V_Ore * (BaseWasteY / 100)
        Megaspod10V_Ore = Base_MegaCrok10V_Ore * (BaseWasteY / 100)
        Morphspod10V_Ore = Base_MorphCrok10V_Ore * (BaseWasteY / 100)

        ' Batch count from MCrok10. The FeeWaste cut is applied per tier, which gives the same
        ' total as applying it once to the sum.
        Tritspod10PatchMineV = Int(Int(MCrok10) / FinalCrokRef) * Tritspod10V_Ore * (1 - FeeWaste / 100)
        Pyerspod10PatchMineV = Int(Int(MCrok10) / FinalCrokRef) * Pyerspod10V_Ore * (1 - FeeWaste / 100)
        Mexaspod10PatchMineV = Int(Int(MCrok10) / FinalCrokRef) * Mexaspod10V_Ore * (1 - FeeWaste / 100)
        Nocxspod10PatchMineV = Int(Int(MCrok10) / FinalCrokRef) * Nocxspod10V_Ore * (1 - FeeWaste / 100)
        Isospod10PatchMineV = Int(Int(MCrok10) / FinalCrokRef) * Isospod10V_Ore * (1 - FeeWaste / 100)
        Zydspod10PatchMineV = Int(Int(MCrok10) / FinalCrokRef) * Zydspod10V_Ore * (1 - FeeWaste / 100)
        Megaspod10PatchMineV = Int(Int(MCrok10) / FinalCrokRef) * Megaspod10V_Ore * (1 - FeeWaste / 100)
        Morphspod10PatchMineV = Int(Int(MCrok10) / FinalCrokRef) * Morphspod10V_Ore * (1 - FeeWaste / 100)


        ' Each Crok total is the sum of its three tier results and overwrites the earlier value of
        ' the field.
        MWTritCrok = TritPatchMineV + Tritspod5PatchMineV + Tritspod10PatchMineV
        MWPyerCrok = PyerPatchMineV + Pyerspod5PatchMineV + Pyerspod10PatchMineV
        MWMexaCrok = MexaPatchMineV + Mexaspod5PatchMineV + Mexaspod10PatchMineV
        MWNocxCrok = NocxPatchMineV + Nocxspod5PatchMineV + Nocxspod10PatchMineV
        MWIsoCrok = IsoPatchMineV + Isospod5PatchMineV + Isospod10PatchMineV
        MWZydCrok = ZydPatchMineV + Zydspod5PatchMineV + Zydspod10PatchMineV
        MWMegaCrok = MegaPatchMineV + Megaspod5PatchMineV + Megaspod10PatchMineV
        MWMorphCrok = MorphPatchMineV + Morphspod5PatchMineV + Morphspod10PatchMineV

    End Sub

    ''' <summary>
    ''' Same pattern once more, for the Bistot fields. It reads Base_…Bistot… amounts, MBistot0/5/10
    ''' and FinalBistotRef, and writes MWTritBistot through MWMorphBistot.
    ''' </summary>
    Sub CalculWasteMBistot()
        ' Called before the Bistot fields are read, as in the other two methods.
        MoteurCalculWasteMulti1()
        Dim TritV_Ore, PyerV_Ore, MexaV_Ore, NocxV_Ore, IsoV_Ore, ZydV_Ore, MegaV_Ore, MorphV_Ore _
      , TritPatchMineV, PyerPatchMineV, MexaPatchMineV, NocxPatchMineV, IsoPatchMineV, ZydPatchMineV _
      , MegaPatchMineV, MorphPatchMineV As Double
        ' A base of 0 for an item makes that item's result 0 for this tier, whatever the quantity.
        TritV_Ore = Base_TritBistotV_Ore * (BaseWasteY / 100)

        PyerV_Ore = Base_PyerBistotV_Ore * (BaseWasteY / 100)
        MexaV_Ore = Base_MexaBistotV_Ore * (BaseWasteY / 100)
        NocxV_Ore = Base_NocxBistotV_Ore * (BaseWasteY / 100)
        IsoV_Ore = Base_IsoBistotV_Ore * (BaseWasteY / 100)
        ZydV_Ore = Base_ZydBistotV_Ore * (BaseWasteY / 100)
        MegaV_Ore = Base_MegaBistotV_Ore * (BaseWasteY / 100)
        MorphV_Ore = Base_MorphBistotV_Ore * (BaseWasteY / 100)

        ' Whole FinalBistotRef batches in MBistot0, each reduced by FeeWaste percent. For example,
        ' MBistot0 = 1500 and FinalBistotRef = 100 give 15 batches, so a scaled amount of 10
        ' becomes 15 * 10 * (1 - FeeWaste / 100).
        TritPatchMineV = Int(Int(MBistot0) / FinalBistotRef) * TritV_Ore * (1 - FeeWaste / 100)
        PyerPatchMineV = Int(Int(MBistot0) / FinalBistotRef) * PyerV_Ore * (1 - FeeWaste / 100)
        MexaPatchMineV = Int(Int(MBistot0) / FinalBistotRef) * MexaV_Ore * (1 - FeeWaste / 100)
        NocxPatchMineV = Int(Int(MBistot0) / FinalBistotRef) * NocxV_Ore * (1 - FeeWaste / 100)
        IsoPatchMineV = Int(Int(MBistot0) / FinalBistotRef) * IsoV_Ore * (1 - FeeWaste / 100)
        ZydPatchMineV = Int(Int(MBistot0) / FinalBistotRef) * ZydV_Ore * (1 - FeeWaste / 100)
        MegaPatchMineV = Int(Int(MBistot0) / FinalBistotRef) * MegaV_Ore * (1 - FeeWaste / 100)
        MorphPatchMineV = Int(Int(MBistot0) / FinalBistotRef) * MorphV_Ore * (1 - FeeWaste / 100)

        Dim Tritspod5V_Ore, Pyerspod5V_Ore, Mexaspod5V_Ore, Nocxspod5V_Ore, Isospod5V_Ore, Zydspod5V_Ore _
      , Megaspod5V_Ore, Morphspod5V_Ore, Tritspod10V_Ore, Pyerspod10V_Ore, Mexaspod10V_Ore, Nocxspod10V_Ore _
      , Isospod10V_Ore, Zydspod10V_Ore, Megaspod10V_Ore, Morphspod10V_Ore As Double
        Dim Tritspod5PatchMineV, Pyerspod5PatchMineV, Mexaspod5PatchMineV, Nocxspod5PatchMineV, Isospod5PatchMineV _
      , Zydspod5PatchMineV, Megaspod5PatchMineV, Morphspod5PatchMineV, Tritspod10PatchMineV, Pyerspod10PatchMineV _
      , Mexaspod10PatchMineV, Nocxspod10PatchMineV, Isospod10PatchMineV, Zydspod10PatchMineV, Megaspod10PatchMineV _
      , Morphspod10PatchMineV As Double

        ' Tier-5 Bistot base amounts. Only the source fields differ from tier 0.
        Tritspod5V_Ore = Base_TritBistot5V_Ore * (BaseWasteY / 100)
        Pyerspod5V_Ore = Base_PyerBistot5V_Ore * (BaseWasteY / 100)
        Mexaspod5V_Ore = Base_MexaBistot5V_Ore * (BaseWasteY / 100)
        Nocxspod5V_Ore = Base_NocxBistot5V_Ore * (BaseWasteY / 100)
        Isospod5V_Ore = Base_IsoBistot5V_Ore * (BaseWasteY / 100)
        Zydspod5V_Ore = Base_ZydBistot5V_Ore * (BaseWasteY / 100)
        Megaspod5V_Ore = Base_MegaBistot5V_Ore * (BaseWasteY / 100)
        Morphspod5V_Ore = Base_MorphBistot5V_Ore * (BaseWasteY / 100)

        ' Batch count from MBistot5, truncated before it multiplies the scaled amount.
        Tritspod5PatchMineV = Int(Int(MBistot5) / FinalBistotRef) * Tritspod5V_Ore * (1 - FeeWaste / 100)
        Pyerspod5PatchMineV = Int(Int(MBistot5) / FinalBistotRef) * Pyerspod5V_Ore * (1 - FeeWaste / 100)
        Mexaspod5PatchMineV = Int(Int(MBistot5) / FinalBistotRef) * Mexaspod5V_Ore * (1 - FeeWaste / 100)
        Nocxspod5PatchMineV = Int(Int(MBistot5) / FinalBistotRef) * Nocxspod5V_Ore * (1 - FeeWaste / 100)
        Isospod5PatchMineV = Int(Int(MBistot5) / FinalBistotRef) * Isospod5V_Ore * (1 - FeeWaste / 100)
        Zydspod5PatchMineV = Int(Int(MBistot5) / FinalBistotRef) * Zydspod5V_Ore * (1 - FeeWaste / 100)
        Megaspod5PatchMineV = Int(Int(MBistot5) / FinalBistotRef) * Megaspod5V_Ore * (1 - FeeWaste / 100)
        Morphspod5PatchMineV = Int(Int(MBistot5) / FinalBistotRef) * Morphspod5V_Ore * (1 - FeeWaste / 100)

        ' Tier-10 Bistot base amounts, scaled by BaseWasteY.
        Tritspod10V_Ore = Base_TritBistot10V_Ore * (BaseWasteY / 100)
        Pyerspod10V_Ore = Base_PyerBistot10V_Ore * (BaseWasteY / 100)
        Mexaspod10V_Ore = Base_MexaBistot10V_Ore * (BaseWasteY / 100)
        Nocxspod10V_Ore = Base_NocxBistot10V_Ore * (BaseWasteY / 100)
        Isospod10V_Ore = Base_IsoBistot10V_Ore * (BaseWasteY / 100)
        Zydspod10V_Ore = Base_ZydBistot10V_Ore * (BaseWasteY / 100)
        Megaspod10V_Ore = Base_MegaBistot10V_Ore * (BaseWasteY / 100)
        Morphspod10V_Ore = Base_MorphBistot10V_Ore * (BaseWasteY / 100)

        ' Batch count from MBistot10, which uses the same divisor as the other two tiers.
        Tritspod10PatchMineV = Int(Int(MBistot10) / FinalBistotRef) * Tritspod10V_Ore * (1 - FeeWaste / 100)
        Pyerspod10PatchMineV = Int(Int(MBistot10) / FinalBistotRef) * Pyerspod10V_Ore * (1 - FeeWaste / 100)
        Mexaspod10PatchMineV = Int(Int(MBistot10) / FinalBistotRef) * Mexaspod10V_Ore * (1 - FeeWaste / 100)
        Nocxspod10PatchMineV = Int(Int(MBistot10) / FinalBistotRef) * Nocxspod10V_Ore * (1 - FeeWaste / 100)
        Isospod10PatchMineV = Int(Int(MBistot10) / FinalBistotRef) * Isospod10V_Ore * (1 - FeeWaste / 100)
        Zydspod10PatchMineV = Int(Int(MBistot10) / FinalBistotRef) * Zydspod10V_Ore * (1 - FeeWaste / 100)
        Megaspod10PatchMineV = Int(Int(MBistot10) / FinalBistotRef) * Megaspod10V_Ore * (1 - FeeWaste / 100)
        Morphspod10PatchMineV = Int(Int(MBistot10) / FinalBistotRef) * Morphspod10V_Ore * (1 - FeeWaste / 100)


        ' Writes the eight Bistot totals. Each is the sum of the tier 0, 5 and 10 results for that
        ' item.
        MWTritBistot = TritPatchMineV + Tritspod5PatchMineV + Tritspod10PatchMineV
        MWPyerBistot = PyerPatchMineV + Pyerspod5PatchMineV + Pyerspod10PatchMineV
        MWMexaBistot = MexaPatchMineV + Mexaspod5PatchMineV + Mexaspod10PatchMineV
        MWNocxBistot = NocxPatchMineV + Nocxspod5PatchMineV + Nocxspod10PatchMineV
        MWIsoBistot = IsoPatchMineV + Isospod5PatchMineV + Isospod10PatchMineV
        MWZydBistot = ZydPatchMineV + Zydspod5PatchMineV + Zydspod10PatchMineV
        MWMegaBistot = MegaPatchMineV + Megaspod5PatchMineV + Megaspod10PatchMineV
        MWMorphBistot = MorphPatchMineV + Morphspod5PatchMineV + Morphspod10PatchMineV

    End Sub

End Class
