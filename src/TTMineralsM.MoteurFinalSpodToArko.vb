' Turns manually entered ore quantities for four ore families into refined mineral totals, with
' one routine per family that fills eight result fields on the form. Each routine first lets a
' positive MMFeeTax replace the shared Station_Fee. It then takes the three quantity fields with
' suffixes 0, 5 and 10, divides each by the family's Final...Ref batch size and keeps only whole
' batches. It multiplies the batch count by the matching per-batch Gros_ yield, applies the fee
' and sums the three grades. Quantities, batch sizes and yields are read from class fields, so
' they must hold current values before a routine is called.
Partial Public Class TTMineralsM
    Inherits System.Windows.Forms.Form

#Region "Raffinage des Ress Manuel No Reprocess"

    ''' <summary>
    ''' Fills the eight Spod result fields. Each total adds three grade terms, and each term is
    ''' floored on its own, so every grade loses its fraction before the sum. Example: MSpod0 = 1050
    ''' with FinalSpodRef = 100 gives Int(10.5) = 10 batches, and the 50 leftover units yield
    ''' nothing. With a per-batch yield of 39 and a fee of 5, 10 × 39 × 0.95 = 370.5, which is
    ''' floored to 370.
    ''' </summary>
    Public Sub MoteurFinalMSpod()
        ' Only a positive MMFeeTax overrides the fee; zero or a negative value leaves whatever
        ' Station_Fee already held. The override stays in Station_Fee after the routine returns,
        ' so later reads of the field see it.
        If MMFeeTax > 0 Then Station_Fee = MMFeeTax
        'Resultat de Raffinage Spodumain Manuel
        MRTrit_Spod = Int((Int(MSpod0 / FinalSpodRef)) * Gros_TritSpodY_Ore * (1 - (Station_Fee / 100))) + Int((Int(MSpod5 / FinalSpodRef)) * Gros_TritSpod5Y_Ore * (1 - (Station_Fee / 100))) + Int((Int(MSpod10 / FinalSpodRef)) * Gros_TritSpod10Y_Ore * (1 - (Station_Fee / 100)))
        ' Uses the same batch counts as the line above; only the per-batch yield field changes. A
        ' Station_Fee of 100 makes the factor zero, so every term is zero.
        MRPyer_Spod = Int((Int(MSpod0 / FinalSpodRef)) * Gros_PyerSpodY_Ore * (1 - (Station_Fee / 100))) + Int((Int(MSpod5 / FinalSpodRef)) * Gros_PyerSpod5Y_Ore * (1 - (Station_Fee / 100))) + Int((Int(MSpod10 / FinalSpodRef)) * Gros_PyerSpod10Y_Ore * (1 - (Station_Fee / 100)))
        MRMexa_Spod = Int((Int(MSpod0 / FinalSpodRef)) * Gros_MexaSpodY_Ore * (1 - (Station_Fee / 100))) + Int((Int(MSpod5 / FinalSpodRef)) * Gros_MexaSpod5Y_Ore * (1 - (Station_Fee / 100))) + Int((Int(MSpod10 / FinalSpodRef)) * Gros_MexaSpod10Y_Ore * (1 - (Station_Fee / 100)))
        ' VB's Int rounds toward negative infinity, so a negative quantity or yield rounds away
        ' from zero rather than being truncated.
        MRNocx_Spod = Int((Int(MSpod0 / FinalSpodRef)) * Gros_NocxSpodY_Ore * (1 - (Station_Fee / 100))) + Int((Int(MSpod5 / FinalSpodRef)) * Gros_NocxSpod5Y_Ore * (1 - (Station_Fee / 100))) + Int((Int(MSpod10 / FinalSpodRef)) * Gros_NocxSpod10Y_Ore * (1 - (Station_Fee / 100)))
        MRIso_Spod = Int((Int(MSpod0 / FinalSpodRef)) * Gros_IsoSpodY_Ore * (1 - (Station_Fee / 100))) + Int((Int(MSpod5 / FinalSpodRef)) * Gros_IsoSpod5Y_Ore * (1 - (Station_Fee / 100))) + Int((Int(MSpod10 / FinalSpodRef)) * Gros_IsoSpod10Y_Ore * (1 - (Station_Fee / 100)))
        ' The 5 and 10 grades use their own yield fields (Spod5Y, Spod10Y) but share FinalSpodRef
        ' as the batch size with the base grade.
        MRZyd_Spod = Int((Int(MSpod0 / FinalSpodRef)) * Gros_ZydSpodY_Ore * (1 - (Station_Fee / 100))) + Int((Int(MSpod5 / FinalSpodRef)) * Gros_ZydSpod5Y_Ore * (1 - (Station_Fee / 100))) + Int((Int(MSpod10 / FinalSpodRef)) * Gros_ZydSpod10Y_Ore * (1 - (Station_Fee / 100)))
        MRMega_Spod = Int((Int(MSpod0 / FinalSpodRef)) * Gros_MegaSpodY_Ore * (1 - (Station_Fee / 100))) + Int((Int(MSpod5 / FinalSpodRef)) * Gros_MegaSpod5Y_Ore * (1 - (Station_Fee / 100))) + Int((Int(MSpod10 / FinalSpodRef)) * Gros_MegaSpod10Y_Ore * (1 - (Station_Fee / 100)))
        ' Supporting a fourth grade would mean adding another floored term to every one of these
        ' eight lines, or that grade would be dropped from some totals.
        MRMorph_Spod = Int((Int(MSpod0 / FinalSpodRef)) * Gros_MorphSpodY_Ore * (1 - (Station_Fee / 100))) + Int((Int(MSpod5 / FinalSpodRef)) * Gros_MorphSpod5Y_Ore * (1 - (Station_Fee / 100))) + Int((Int(MSpod10 / FinalSpodRef)) * Gros_MorphSpod10Y_Ore * (1 - (Station_Fee / 100)))
    End Sub

    ''' <summary>
    ''' Fills the eight Crok result fields with the same arithmetic as the Spod routine, using
    ''' FinalCrokRef as the batch size. Example: MCrok5 = 299 with FinalCrokRef = 100 gives 2
    ''' batches, and 99 units are discarded.
    ''' </summary>
    Public Sub MoteurFinalMCrok()
        ' Each routine repeats the fee override, so any one of them can run alone without relying
        ' on another having set Station_Fee first.
        If MMFeeTax > 0 Then Station_Fee = MMFeeTax
        'Resultat de Raffinage Crokite Manuel
        MRTrit_Crok = Int((Int(MCrok0 / FinalCrokRef)) * Gros_TritCrokY_Ore * (1 - (Station_Fee / 100))) + Int((Int(MCrok5 / FinalCrokRef)) * Gros_TritCrok5Y_Ore * (1 - (Station_Fee / 100))) + Int((Int(MCrok10 / FinalCrokRef)) * Gros_TritCrok10Y_Ore * (1 - (Station_Fee / 100)))
        MRPyer_Crok = Int((Int(MCrok0 / FinalCrokRef)) * Gros_PyerCrokY_Ore * (1 - (Station_Fee / 100))) + Int((Int(MCrok5 / FinalCrokRef)) * Gros_PyerCrok5Y_Ore * (1 - (Station_Fee / 100))) + Int((Int(MCrok10 / FinalCrokRef)) * Gros_PyerCrok10Y_Ore * (1 - (Station_Fee / 100)))
        ' The fee factor is computed again inside every term. The result is the same as applying
        ' it once, except that flooring happens per grade.
        MRMexa_Crok = Int((Int(MCrok0 / FinalCrokRef)) * Gros_MexaCrokY_Ore * (1 - (Station_Fee / 100))) + Int((Int(MCrok5 / FinalCrokRef)) * Gros_MexaCrok5Y_Ore * (1 - (Station_Fee / 100))) + Int((Int(MCrok10 / FinalCrokRef)) * Gros_MexaCrok10Y_Ore * (1 - (Station_Fee / 100)))
        MRNocx_Crok = Int((Int(MCrok0 / FinalCrokRef)) * Gros_NocxCrokY_Ore * (1 - (Station_Fee / 100))) + Int((Int(MCrok5 / FinalCrokRef)) * Gros_NocxCrok5Y_Ore * (1 - (Station_Fee / 100))) + Int((Int(MCrok10 / FinalCrokRef)) * Gros_NocxCrok10Y_Ore * (1 - (Station_Fee / 100)))
        MRIso_Crok = Int((Int(MCrok0 / FinalCrokRef)) * Gros_IsoCrokY_Ore * (1 - (Station_Fee / 100))) + Int((Int(MCrok5 / FinalCrokRef)) * Gros_IsoCrok5Y_Ore * (1 - (Station_Fee / 100))) + Int((Int(MCrok10 / FinalCrokRef)) * Gros_IsoCrok10Y_Ore * (1 - (Station_Fee / 100)))
        ' With all three Crok quantities below FinalCrokRef, every batch count is zero and this
        ' total is zero.
        MRZyd_Crok = Int((Int(MCrok0 / FinalCrokRef)) * Gros_ZydCrokY_Ore * (1 - (Station_Fee / 100))) + Int((Int(MCrok5 / FinalCrokRef)) * Gros_ZydCrok5Y_Ore * (1 - (Station_Fee / 100))) + Int((Int(MCrok10 / FinalCrokRef)) * Gros_ZydCrok10Y_Ore * (1 - (Station_Fee / 100)))
        MRMega_Crok = Int((Int(MCrok0 / FinalCrokRef)) * Gros_MegaCrokY_Ore * (1 - (Station_Fee / 100))) + Int((Int(MCrok5 / FinalCrokRef)) * Gros_MegaCrok5Y_Ore * (1 - (Station_Fee / 100))) + Int((Int(MCrok10 / FinalCrokRef)) * Gros_MegaCrok10Y_Ore * (1 - (Station_Fee / 100)))
        MRMorph_Crok = Int((Int(MCrok0 / FinalCrokRef)) * Gros_MorphCrokY_Ore * (1 - (Station_Fee / 100))) + Int((Int(MCrok5 / FinalCrokRef)) * Gros_MorphCrok5Y_Ore * (1 - (Station_Fee / 100))) + Int((Int(MCrok10 / FinalCrokRef)) * Gros_MorphCrok10Y_Ore * (1 - (Station_Fee / 100)))
    End Sub

    ''' <summary>
    ''' Fills the eight Bistot result fields with the same per-grade batch, yield and fee
    ''' arithmetic, using FinalBistotRef as the batch size.
    ''' </summary>
    Public Sub MoteurFinalMBistot()
        ' The same override rule applies: a positive MMFeeTax replaces Station_Fee before any term
        ' is computed.
        If MMFeeTax > 0 Then Station_Fee = MMFeeTax
        'Resultat de Raffinage Bistot Manuel
        MRTrit_Bistot = Int((Int(MBistot0 / FinalBistotRef)) * Gros_TritBistotY_Ore * (1 - (Station_Fee / 100))) + Int((Int(MBistot5 / FinalBistotRef)) * Gros_TritBistot5Y_Ore * (1 - (Station_Fee / 100))) + Int((Int(MBistot10 / FinalBistotRef)) * Gros_TritBistot10Y_Ore * (1 - (Station_Fee / 100)))
        MRPyer_Bistot = Int((Int(MBistot0 / FinalBistotRef)) * Gros_PyerBistotY_Ore * (1 - (Station_Fee / 100))) + Int((Int(MBistot5 / FinalBistotRef)) * Gros_PyerBistot5Y_Ore * (1 - (Station_Fee / 100))) + Int((Int(MBistot10 / FinalBistotRef)) * Gros_PyerBistot10Y_Ore * (1 - (Station_Fee / 100)))
        ' Example: MBistot10 = 640 with FinalBistotRef = 200 gives 3 batches. A yield of 12 gives
        ' 36, and a fee of 10 gives 32.4, which is floored to 32.
        MRMexa_Bistot = Int((Int(MBistot0 / FinalBistotRef)) * Gros_MexaBistotY_Ore * (1 - (Station_Fee / 100))) + Int((Int(MBistot5 / FinalBistotRef)) * Gros_MexaBistot5Y_Ore * (1 - (Station_Fee / 100))) + Int((Int(MBistot10 / FinalBistotRef)) * Gros_MexaBistot10Y_Ore * (1 - (Station_Fee / 100)))
        MRNocx_Bistot = Int((Int(MBistot0 / FinalBistotRef)) * Gros_NocxBistotY_Ore * (1 - (Station_Fee / 100))) + Int((Int(MBistot5 / FinalBistotRef)) * Gros_NocxBistot5Y_Ore * (1 - (Station_Fee / 100))) + Int((Int(MBistot10 / FinalBistotRef)) * Gros_NocxBistot10Y_Ore * (1 - (Station_Fee / 100)))
        MRIso_Bistot = Int((Int(MBistot0 / FinalBistotRef)) * Gros_IsoBistotY_Ore * (1 - (Station_Fee / 100))) + Int((Int(MBistot5 / FinalBistotRef)) * Gros_IsoBistot5Y_Ore * (1 - (Station_Fee / 100))) + Int((Int(MBistot10 / FinalBistotRef)) * Gros_IsoBistot10Y_Ore * (1 - (Station_Fee / 100)))
        MRZyd_Bistot = Int((Int(MBistot0 / FinalBistotRef)) * Gros_ZydBistotY_Ore * (1 - (Station_Fee / 100))) + Int((Int(MBistot5 / FinalBistotRef)) * Gros_ZydBistot5Y_Ore * (1 - (Station_Fee / 100))) + Int((Int(MBistot10 / FinalBistotRef)) * Gros_ZydBistot10Y_Ore * (1 - (Station_Fee / 100)))
        MRMega_Bistot = Int((Int(MBistot0 / FinalBistotRef)) * Gros_MegaBistotY_Ore * (1 - (Station_Fee / 100))) + Int((Int(MBistot5 / FinalBistotRef)) * Gros_MegaBistot5Y_Ore * (1 - (Station_Fee / 100))) + Int((Int(MBistot10 / FinalBistotRef)) * Gros_MegaBistot10Y_Ore * (1 - (Station_Fee / 100)))
        ' This is the last Bistot output. Nothing here touches the other families' fields.
        MRMorph_Bistot = Int((Int(MBistot0 / FinalBistotRef)) * Gros_MorphBistotY_Ore * (1 - (Station_Fee / 100))) + Int((Int(MBistot5 / FinalBistotRef)) * Gros_MorphBistot5Y_Ore * (1 - (Station_Fee / 100))) + Int((Int(MBistot10 / FinalBistotRef)) * Gros_MorphBistot10Y_Ore * (1 - (Station_Fee / 100)))
    End Sub

    ''' <summary>
    ''' Fills the eight Arko result fields with the same arithmetic, using FinalArkoRef as the batch
    ''' size and the Gros_...Arko yield fields.
    ''' </summary>
    Public Sub MoteurFinalMArko()
        ' The same positive-only fee override runs before the Arko terms.
        If MMFeeTax > 0 Then Station_Fee = MMFeeTax
        'Resultat de Raffinage Arkonor Manuel
        MRTrit_Arko = Int((Int(MArko0 / FinalArkoRef)) * Gros_TritArkoY_Ore * (1 - (Station_Fee / 100))) + Int((Int(MArko5 / FinalArkoRef)) * Gros_TritArko5Y_Ore * (1 - (Station_Fee / 100))) + Int((Int(MArko10 / FinalArkoRef)) * Gros_TritArko10Y_Ore * (1 - (Station_Fee / 100)))
        MRPyer_Arko = Int((Int(MArko0 / FinalArkoRef)) * Gros_PyerArkoY_Ore * (1 - (Station_Fee / 100))) + Int((Int(MArko5 / FinalArkoRef)) * Gros_PyerArko5Y_Ore * (1 - (Station_Fee / 100))) + Int((Int(MArko10 / FinalArkoRef)) * Gros_PyerArko10Y_Ore * (1 - (Station_Fee / 100)))
        ' Each grade's batch count, Int(MArkoN / FinalArkoRef), is computed afresh in every line,
        ' so all eight totals use identical batch counts.
        MRMexa_Arko = Int((Int(MArko0 / FinalArkoRef)) * Gros_MexaArkoY_Ore * (1 - (Station_Fee / 100))) + Int((Int(MArko5 / FinalArkoRef)) * Gros_MexaArko5Y_Ore * (1 - (Station_Fee / 100))) + Int((Int(MArko10 / FinalArkoRef)) * Gros_MexaArko10Y_Ore * (1 - (Station_Fee / 100)))
        MRNocx_Arko = Int((Int(MArko0 / FinalArkoRef)) * Gros_NocxArkoY_Ore * (1 - (Station_Fee / 100))) + Int((Int(MArko5 / FinalArkoRef)) * Gros_NocxArko5Y_Ore * (1 - (Station_Fee / 100))) + Int((Int(MArko10 / FinalArkoRef)) * Gros_NocxArko10Y_Ore * (1 - (Station_Fee / 100)))
        MRIso_Arko = Int((Int(MArko0 / FinalArkoRef)) * Gros_IsoArkoY_Ore * (1 - (Station_Fee / 100))) + Int((Int(MArko5 / FinalArkoRef)) * Gros_IsoArko5Y_Ore * (1 - (Station_Fee / 100))) + Int((Int(MArko10 / FinalArkoRef)) * Gros_IsoArko10Y_Ore * (1 - (Station_Fee / 100)))
        MRZyd_Arko = Int((Int(MArko0 / FinalArkoRef)) * Gros_ZydArkoY_Ore * (1 - (Station_Fee / 100))) + Int((Int(MArko5 / FinalArkoRef)) * Gros_ZydArko5Y_Ore * (1 - (Station_Fee / 100))) + Int((Int(MArko10 / FinalArkoRef)) * Gros_ZydArko10Y_Ore * (1 - (Station_Fee / 100)))
        MRMega_Arko = Int((Int(MArko0 / FinalArkoRef)) * Gros_MegaArkoY_Ore * (1 - (Station_Fee / 100))) + Int((Int(MArko5 / FinalArkoRef)) * Gros_MegaArko5Y_Ore * (1 - (Station_Fee / 100))) + Int((Int(MArko10 / FinalArkoRef)) * Gros_MegaArko10Y_Ore * (1 - (Station_Fee / 100)))
        ' Example: a total of 0 here with nonzero quantities means either the yield fields are 0
        ' or every quantity is below one batch.
        MRMorph_Arko = Int((Int(MArko0 / FinalArkoRef)) * Gros_MorphArkoY_Ore * (1 - (Station_Fee / 100))) + Int((Int(MArko5 / FinalArkoRef)) * Gros_MorphArko5Y_Ore * (1 - (Station_Fee / 100))) + Int((Int(MArko10 / FinalArkoRef)) * Gros_MorphArko10Y_Ore * (1 - (Station_Fee / 100)))
    End Sub

#End Region

End Class
