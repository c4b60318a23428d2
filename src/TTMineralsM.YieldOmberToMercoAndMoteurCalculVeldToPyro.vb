' Fills the form's shared ore fields in two stages. Each Yield510 method loads fixed base amounts
' of eight mineral outputs for one ore. It then derives a 5% and a 10% larger amount for each
' non-zero mineral, rounded to whole units. Each MoteurCalculM method computes a yield percentage
' from station equipment, a recycling constant and three skill levels, and caps it at 100. It then
' multiplies the ore's base, 5% and 10% amounts by that percentage to get the Gros figures, so
' those base fields must already be set when it runs.
Partial Public Class TTMineralsM
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only Trit, Pyer and Iso are non-zero for this ore, so only they get 5% and 10% variants. The
    ''' variant fields of the zero minerals are not touched by this method and keep whatever they
    ''' held before.
    ''' </summary>
    Public Sub Yield510Omber()
        Base_TritOmberV_Ore = 307
        Base_PyerOmberV_Ore = 123
        Base_MexaOmberV_Ore = 0
        Base_IsoOmberV_Ore = 307
        Base_NocxOmberV_Ore = 0
        Base_ZydOmberV_Ore = 0
        Base_MegaOmberV_Ore = 0
        Base_MorphOmberV_Ore = 0

        ' Base plus 5%, rounded with Math.Round's default to-even rule for midpoints: Trit 307
        ' gives 322.35, stored as 322, and Pyer 123 gives 129.15, stored as 129.
        Base_TritOmber5V_Ore = Math.Round(Base_TritOmberV_Ore + (Base_TritOmberV_Ore * 0.05), 0)
        Base_PyerOmber5V_Ore = Math.Round(Base_PyerOmberV_Ore + (Base_PyerOmberV_Ore * 0.05), 0)
        Base_IsoOmber5V_Ore = Math.Round(Base_IsoOmberV_Ore + (Base_IsoOmberV_Ore * 0.05), 0)

        ' The 10% tier uses the same pattern: 307 gives 337.7, which rounds up to 338, and 123
        ' gives 135.3, stored as 135.
        Base_TritOmber10V_Ore = Math.Round(Base_TritOmberV_Ore + (Base_TritOmberV_Ore * 0.1), 0)
        Base_PyerOmber10V_Ore = Math.Round(Base_PyerOmberV_Ore + (Base_PyerOmberV_Ore * 0.1), 0)
        Base_IsoOmber10V_Ore = Math.Round(Base_IsoOmberV_Ore + (Base_IsoOmberV_Ore * 0.1), 0)
    End Sub
    ''' <summary>
    ''' Five minerals are non-zero here, including a small Zyd amount where rounding swallows much
    ''' of the bonus.
    ''' </summary>
    Public Sub Yield510Jaspet()
        Base_TritJaspetV_Ore = 259
        Base_PyerJaspetV_Ore = 259
        Base_MexaJaspetV_Ore = 518
        Base_IsoJaspetV_Ore = 0
        Base_NocxJaspetV_Ore = 259
        Base_ZydJaspetV_Ore = 8
        Base_MegaJaspetV_Ore = 0
        Base_MorphJaspetV_Ore = 0

        Base_TritJaspet5V_Ore = Math.Round(Base_TritJaspetV_Ore + (Base_TritJaspetV_Ore * 0.05), 0)
        Base_PyerJaspet5V_Ore = Math.Round(Base_PyerJaspetV_Ore + (Base_PyerJaspetV_Ore * 0.05), 0)
        Base_MexaJaspet5V_Ore = Math.Round(Base_MexaJaspetV_Ore + (Base_MexaJaspetV_Ore * 0.05), 0)
        Base_NocxJaspet5V_Ore = Math.Round(Base_NocxJaspetV_Ore + (Base_NocxJaspetV_Ore * 0.05), 0)
        ' With small amounts, rounding eats the bonus: Zyd 8 plus 5% is 8.4, which rounds back to
        ' 8, so the 5% tier gains nothing.
        Base_ZydJaspet5V_Ore = Math.Round(Base_ZydJaspetV_Ore + (Base_ZydJaspetV_Ore * 0.05), 0)

        Base_TritJaspet10V_Ore = Math.Round(Base_TritJaspetV_Ore + (Base_TritJaspetV_Ore * 0.1), 0)
        Base_PyerJaspet10V_Ore = Math.Round(Base_PyerJaspetV_Ore + (Base_PyerJaspetV_Ore * 0.1), 0)
        Base_MexaJaspet10V_Ore = Math.Round(Base_MexaJaspetV_Ore + (Base_MexaJaspetV_Ore * 0.1), 0)
        Base_NocxJaspet10V_Ore = Math.Round(Base_NocxJaspetV_Ore + (Base_NocxJaspetV_Ore * 0.1), 0)
        ' At 10%, Zyd 8 becomes 8.8, which rounds to 9, a gain of one unit.
        Base_ZydJaspet10V_Ore = Math.Round(Base_ZydJaspetV_Ore + (Base_ZydJaspetV_Ore * 0.1), 0)
    End Sub
    ''' <summary>
    ''' Trit, Iso, Nocx and Zyd are non-zero, so only those four get tiered values.
    ''' </summary>
    Public Sub Yield510Hemo()
        Base_TritHemoV_Ore = 212
        Base_PyerHemoV_Ore = 0
        Base_MexaHemoV_Ore = 0
        Base_IsoHemoV_Ore = 212
        Base_NocxHemoV_Ore = 424
        Base_ZydHemoV_Ore = 28
        Base_MegaHemoV_Ore = 0
        Base_MorphHemoV_Ore = 0

        Base_TritHemo5V_Ore = Math.Round(Base_TritHemoV_Ore + (Base_TritHemoV_Ore * 0.05), 0)
        Base_IsoHemo5V_Ore = Math.Round(Base_IsoHemoV_Ore + (Base_IsoHemoV_Ore * 0.05), 0)
        Base_NocxHemo5V_Ore = Math.Round(Base_NocxHemoV_Ore + (Base_NocxHemoV_Ore * 0.05), 0)
        ' Zyd 28 plus 5% is 29.4, stored as 29.
        Base_ZydHemo5V_Ore = Math.Round(Base_ZydHemoV_Ore + (Base_ZydHemoV_Ore * 0.05), 0)

        Base_TritHemo10V_Ore = Math.Round(Base_TritHemoV_Ore + (Base_TritHemoV_Ore * 0.1), 0)
        Base_IsoHemo10V_Ore = Math.Round(Base_IsoHemoV_Ore + (Base_IsoHemoV_Ore * 0.1), 0)
        Base_NocxHemo10V_Ore = Math.Round(Base_NocxHemoV_Ore + (Base_NocxHemoV_Ore * 0.1), 0)
        ' Zyd 28 plus 10% is 30.8, stored as 31.
        Base_ZydHemo10V_Ore = Math.Round(Base_ZydHemoV_Ore + (Base_ZydHemoV_Ore * 0.1), 0)
    End Sub
    ''' <summary>
    ''' Trit, Pyer and Mexa are zero for this ore, so the tiered fields start from Iso.
    ''' </summary>
    Public Sub Yield510Hedbe()
        Base_TritHedbeV_Ore = 0
        Base_PyerHedbeV_Ore = 0
        Base_MexaHedbeV_Ore = 0
        Base_IsoHedbeV_Ore = 708
        Base_NocxHedbeV_Ore = 354
        Base_ZydHedbeV_Ore = 32
        Base_MegaHedbeV_Ore = 0
        Base_MorphHedbeV_Ore = 0

        ' Iso 708 plus 5% is 743.4, stored as 743.
        Base_IsoHedbe5V_Ore = Math.Round(Base_IsoHedbeV_Ore + (Base_IsoHedbeV_Ore * 0.05), 0)
        Base_NocxHedbe5V_Ore = Math.Round(Base_NocxHedbeV_Ore + (Base_NocxHedbeV_Ore * 0.05), 0)
        Base_ZydHedbe5V_Ore = Math.Round(Base_ZydHedbeV_Ore + (Base_ZydHedbeV_Ore * 0.05), 0)

        ' Iso 708 plus 10% is 778.8, stored as 779.
        Base_IsoHedbe10V_Ore = Math.Round(Base_IsoHedbeV_Ore + (Base_IsoHedbeV_Ore * 0.1), 0)
        Base_NocxHedbe10V_Ore = Math.Round(Base_NocxHedbeV_Ore + (Base_NocxHedbeV_Ore * 0.1), 0)
        Base_ZydHedbe10V_Ore = Math.Round(Base_ZydHedbeV_Ore + (Base_ZydHedbeV_Ore * 0.1), 0)
    End Sub
    ''' <summary>
    ''' Pyer is zero here and gets no 5% or 10% field, while Trit, Mexa, Iso and Zyd do.
    ''' </summary>
    Public Sub Yield510Gneiss()
        Base_TritGneissV_Ore = 171
        Base_PyerGneissV_Ore = 0
        Base_MexaGneissV_Ore = 171
        Base_IsoGneissV_Ore = 343
        Base_NocxGneissV_Ore = 0
        Base_ZydGneissV_Ore = 171
        Base_MegaGneissV_Ore = 0
        Base_MorphGneissV_Ore = 0

        Base_TritGneiss5V_Ore = Math.Round(Base_TritGneissV_Ore + (Base_TritGneissV_Ore * 0.05), 0)
        Base_MexaGneiss5V_Ore = Math.Round(Base_MexaGneissV_Ore + (Base_MexaGneissV_Ore * 0.05), 0)
        ' Iso 343 plus 5% is 360.15, stored as 360.
        Base_IsoGneiss5V_Ore = Math.Round(Base_IsoGneissV_Ore + (Base_IsoGneissV_Ore * 0.05), 0)
        Base_ZydGneiss5V_Ore = Math.Round(Base_ZydGneissV_Ore + (Base_ZydGneissV_Ore * 0.05), 0)

        Base_TritGneiss10V_Ore = Math.Round(Base_TritGneissV_Ore + (Base_TritGneissV_Ore * 0.1), 0)
        Base_MexaGneiss10V_Ore = Math.Round(Base_MexaGneissV_Ore + (Base_MexaGneissV_Ore * 0.1), 0)
        ' Iso 343 plus 10% is 377.3, stored as 377.
        Base_IsoGneiss10V_Ore = Math.Round(Base_IsoGneissV_Ore + (Base_IsoGneissV_Ore * 0.1), 0)
        Base_ZydGneiss10V_Ore = Math.Round(Base_ZydGneissV_Ore + (Base_ZydGneissV_Ore * 0.1), 0)
    End Sub
    ''' <summary>
    ''' Trit, Nocx and Zyd are the only non-zero outputs, so only they get tiered values.
    ''' </summary>
    Public Sub Yield510Ochre()
        Base_TritOchreV_Ore = 250
        Base_PyerOchreV_Ore = 0
        Base_MexaOchreV_Ore = 0
        Base_IsoOchreV_Ore = 0
        Base_NocxOchreV_Ore = 500
        Base_ZydOchreV_Ore = 250
        Base_MegaOchreV_Ore = 0
        Base_MorphOchreV_Ore = 0

        Base_TritOchre5V_Ore = Math.Round(Base_TritOchreV_Ore + (Base_TritOchreV_Ore * 0.05), 0)
        ' Nocx 500 gives 525 at 5% and 550 at 10%, so rounding changes nothing for this mineral.
        Base_NocxOchre5V_Ore = Math.Round(Base_NocxOchreV_Ore + (Base_NocxOchreV_Ore * 0.05), 0)
        Base_ZydOchre5V_Ore = Math.Round(Base_ZydOchreV_Ore + (Base_ZydOchreV_Ore * 0.05), 0)

        Base_TritOchre10V_Ore = Math.Round(Base_TritOchreV_Ore + (Base_TritOchreV_Ore * 0.1), 0)
        Base_NocxOchre10V_Ore = Math.Round(Base_NocxOchreV_Ore + (Base_NocxOchreV_Ore * 0.1), 0)
        Base_ZydOchre10V_Ore = Math.Round(Base_ZydOchreV_Ore + (Base_ZydOchreV_Ore * 0.1), 0)
    End Sub
    ''' <summary>
    ''' Trit, Pyer and Mega are non-zero for this ore.
    ''' </summary>
    Public Sub Yield510Spod()
        Base_TritSpodV_Ore = 700
        Base_PyerSpodV_Ore = 140
        Base_MexaSpodV_Ore = 0
        Base_IsoSpodV_Ore = 0
        Base_NocxSpodV_Ore = 0
        Base_ZydSpodV_Ore = 0
        Base_MegaSpodV_Ore = 140
        Base_MorphSpodV_Ore = 0

        ' Trit 700 gives 735 here and 770 in the 10% tier, both whole before rounding.
        Base_TritSpod5V_Ore = Math.Round(Base_TritSpodV_Ore + (Base_TritSpodV_Ore * 0.05), 0)
        Base_PyerSpod5V_Ore = Math.Round(Base_PyerSpodV_Ore + (Base_PyerSpodV_Ore * 0.05), 0)
        Base_MegaSpod5V_Ore = Math.Round(Base_MegaSpodV_Ore + (Base_MegaSpodV_Ore * 0.05), 0)

        Base_TritSpod10V_Ore = Math.Round(Base_TritSpodV_Ore + (Base_TritSpodV_Ore * 0.1), 0)
        Base_PyerSpod10V_Ore = Math.Round(Base_PyerSpodV_Ore + (Base_PyerSpodV_Ore * 0.1), 0)
        Base_MegaSpod10V_Ore = Math.Round(Base_MegaSpodV_Ore + (Base_MegaSpodV_Ore * 0.1), 0)
    End Sub
    ''' <summary>
    ''' Trit, Nocx and Zyd are non-zero, and Zyd holds roughly twice the other two.
    ''' </summary>
    Public Sub Yield510Crok()
        Base_TritCrokV_Ore = 331
        Base_PyerCrokV_Ore = 0
        Base_MexaCrokV_Ore = 0
        Base_IsoCrokV_Ore = 0
        Base_NocxCrokV_Ore = 331
        Base_ZydCrokV_Ore = 663
        Base_MegaCrokV_Ore = 0
        Base_MorphCrokV_Ore = 0

        Base_TritCrok5V_Ore = Math.Round(Base_TritCrokV_Ore + (Base_TritCrokV_Ore * 0.05), 0)
        Base_NocxCrok5V_Ore = Math.Round(Base_NocxCrokV_Ore + (Base_NocxCrokV_Ore * 0.05), 0)
        ' Zyd 663 plus 5% is 696.15, stored as 696.
        Base_ZydCrok5V_Ore = Math.Round(Base_ZydCrokV_Ore + (Base_ZydCrokV_Ore * 0.05), 0)

        Base_TritCrok10V_Ore = Math.Round(Base_TritCrokV_Ore + (Base_TritCrokV_Ore * 0.1), 0)
        Base_NocxCrok10V_Ore = Math.Round(Base_NocxCrokV_Ore + (Base_NocxCrokV_Ore * 0.1), 0)
        ' Zyd 663 plus 10% is 729.3, stored as 729.
        Base_ZydCrok10V_Ore = Math.Round(Base_ZydCrokV_Ore + (Base_ZydCrokV_Ore * 0.1), 0)
    End Sub
    ''' <summary>
    ''' Trit is zero here, so the tiers cover Pyer, Zyd and Mega only.
    ''' </summary>
    Public Sub Yield510Bistot()
        Base_TritBistotV_Ore = 0
        Base_PyerBistotV_Ore = 170
        Base_MexaBistotV_Ore = 0
        Base_IsoBistotV_Ore = 0
        Base_NocxBistotV_Ore = 0
        Base_ZydBistotV_Ore = 341
        Base_MegaBistotV_Ore = 170
        Base_MorphBistotV_Ore = 0

        Base_PyerBistot5V_Ore = Math.Round(Base_PyerBistotV_Ore + (Base_PyerBistotV_Ore * 0.05), 0)
        ' Zyd 341 plus 5% is 358.05, stored as 358.
        Base_ZydBistot5V_Ore = Math.Round(Base_ZydBistotV_Ore + (Base_ZydBistotV_Ore * 0.05), 0)
        Base_MegaBistot5V_Ore = Math.Round(Base_MegaBistotV_Ore + (Base_MegaBistotV_Ore * 0.05), 0)

        Base_PyerBistot10V_Ore = Math.Round(Base_PyerBistotV_Ore + (Base_PyerBistotV_Ore * 0.1), 0)
        ' Zyd 341 plus 10% is 375.1, stored as 375.
        Base_ZydBistot10V_Ore = Math.Round(Base_ZydBistotV_Ore + (Base_ZydBistotV_Ore * 0.1), 0)
        Base_MegaBistot10V_Ore = Math.Round(Base_MegaBistotV_Ore + (Base_MegaBistotV_Ore * 0.1), 0)
    End Sub
    ''' <summary>
    ''' Trit, Zyd and Mega are non-zero for this ore.
    ''' </summary>
    Public Sub Yield510Arko()
        Base_TritArkoV_Ore = 300
        Base_PyerArkoV_Ore = 0
        Base_MexaArkoV_Ore = 0
        Base_IsoArkoV_Ore = 0
        Base_NocxArkoV_Ore = 0
        Base_ZydArkoV_Ore = 166
        Base_MegaArkoV_Ore = 333
        Base_MorphArkoV_Ore = 0

        Base_TritArko5V_Ore = Math.Round(Base_TritArkoV_Ore + (Base_TritArkoV_Ore * 0.05), 0)
        Base_ZydArko5V_Ore = Math.Round(Base_ZydArkoV_Ore + (Base_ZydArkoV_Ore * 0.05), 0)
        ' Mega 333 plus 5% is 349.65, which rounds up to 350.
        Base_MegaArko5V_Ore = Math.Round(Base_MegaArkoV_Ore + (Base_MegaArkoV_Ore * 0.05), 0)

        Base_TritArko10V_Ore = Math.Round(Base_TritArkoV_Ore + (Base_TritArkoV_Ore * 0.1), 0)
        Base_ZydArko10V_Ore = Math.Round(Base_ZydArkoV_Ore + (Base_ZydArkoV_Ore * 0.1), 0)
        ' Mega 333 plus 10% is 366.3, stored as 366.
        Base_MegaArko10V_Ore = Math.Round(Base_MegaArkoV_Ore + (Base_MegaArkoV_Ore * 0.1), 0)
    End Sub
    ''' <summary>
    ''' Morph is the only non-zero output, so it is the only mineral given 5% and 10% variants.
    ''' </summary>
    Public Sub Yield510Merco()
        Base_TritMercoV_Ore = 0
        Base_PyerMercoV_Ore = 0
        Base_MexaMercoV_Ore = 0
        Base_IsoMercoV_Ore = 0
        Base_NocxMercoV_Ore = 0
        Base_ZydMercoV_Ore = 0
        Base_MegaMercoV_Ore = 0
        Base_MorphMercoV_Ore = 530

        Base_MorphMerco5V_Ore = Math.Round(Base_MorphMercoV_Ore + (Base_MorphMercoV_Ore * 0.05), 0)
        Base_MorphMerco10V_Ore = Math.Round(Base_MorphMercoV_Ore + (Base_MorphMercoV_Ore * 0.1), 0)
    End Sub
    ''' <summary>
    ''' Computes the yield percentage once into a local, as equipment value plus Recycl_Const scaled
    ''' by (1 + 0.02 × MRefLvl), (1 + 0.04 × MRefEff) and (1 + 0.05 × MVeldSkill). The same
    ''' percentage is then applied to all three tiers, so only the base amount differs between them.
    ''' </summary>
    Public Sub MoteurCalculMVeld()
        'Veld
        Dim minerais_Recyclables_sans_perte_TUVeldM As Double = MStationEquip_Var + (Recycl_Const * (1 + (MRefLvl * 0.02)) * (1 + (MRefEff * 0.04)) * (1 + (MVeldSkill * 0.05)))

        Base_TritVeldY_Ore = minerais_Recyclables_sans_perte_TUVeldM
        ' Capped at 100 so the refined amount never exceeds the base amount. Nothing sets a lower
        ' bound, so a result below zero passes through unchanged.
        If Base_TritVeldY_Ore > 100 Then
            Base_TritVeldY_Ore = 100
        End If
        ' Refined amount is the base amount times the percentage over 100: a base of 1000 at 82.5%
        ' gives 825. Base_TritVeldV_Ore must already hold the ore's base amount, or the result is
        ' computed from whatever it last held.
        Gros_TritVeldY_Ore = Base_TritVeldV_Ore * (Base_TritVeldY_Ore / 100)

        'Veldspar 5-10
        Base_TritVeld5Y_Ore = minerais_Recyclables_sans_perte_TUVeldM
        If Base_TritVeld5Y_Ore > 100 Then
            Base_TritVeld5Y_Ore = 100
        End If
        ' The 5% tier applies the same capped percentage to the 5V base amount.
        Gros_TritVeld5Y_Ore = Base_TritVeld5V_Ore * (Base_TritVeld5Y_Ore / 100)

        Base_TritVeld10Y_Ore = minerais_Recyclables_sans_perte_TUVeldM
        If Base_TritVeld10Y_Ore > 100 Then
            Base_TritVeld10Y_Ore = 100
        End If
        ' The 10% tier applies the same capped percentage to the 10V base amount.
        Gros_TritVeld10Y_Ore = Base_TritVeld10V_Ore * (Base_TritVeld10Y_Ore / 100)
    End Sub
    ''' <summary>
    ''' Uses the same formula as the Veld calculation but with MScorSkill, evaluated separately for
    ''' Trit and Pyer. Both percentages come out identical, so the two minerals differ only through
    ''' their base amounts.
    ''' </summary>
    Public Sub MoteurCalculMScor()
        'Scord
        Base_TritScorY_Ore = MStationEquip_Var + (Recycl_Const * (1 + (MRefLvl * 0.02)) * (1 + (MRefEff * 0.04)) * (1 + (MScorSkill * 0.05)))
        Base_PyerScorY_Ore = MStationEquip_Var + (Recycl_Const * (1 + (MRefLvl * 0.02)) * (1 + (MRefEff * 0.04)) * (1 + (MScorSkill * 0.05)))
        ' Each mineral's percentage is capped at 100 on its own before it is used.
        If Base_TritScorY_Ore > 100 Then
            Base_TritScorY_Ore = 100
        End If
        If Base_PyerScorY_Ore > 100 Then
            Base_PyerScorY_Ore = 100
        End If
        ' Refined amount is base times percentage over 100, reading the V fields for this ore.
        Gros_TritScorY_Ore = Base_TritScorV_Ore * (Base_TritScorY_Ore / 100)
        Gros_PyerScorY_Ore = Base_PyerScorV_Ore * (Base_PyerScorY_Ore / 100)

        'Scord 5-10
        Base_TritScor5Y_Ore = MStationEquip_Var + (Recycl_Const * (1 + (MRefLvl * 0.02)) * (1 + (MRefEff * 0.04)) * (1 + (MScorSkill * 0.05)))
        Base_PyerScor5Y_Ore = MStationEquip_Var + (Recycl_Const * (1 + (MRefLvl * 0.02)) * (1 + (MRefEff * 0.04)) * (1 + (MScorSkill * 0.05)))
        ' The 5% tier recomputes the same percentage and caps it, so only the 5V base amounts
        ' change the result.
        If Base_TritScor5Y_Ore > 100 Then
            Base_TritScor5Y_Ore = 100
        End If
        If Base_PyerScor5Y_Ore > 100 Then
            Base_PyerScor5Y_Ore = 100
        End If
        Gros_TritScor5Y_Ore = Base_TritScor5V_Ore * (Base_TritScor5Y_Ore / 100)
        Gros_PyerScor5Y_Ore = Base_PyerScor5V_Ore * (Base_PyerScor5Y_Ore / 100)

        ' The 10% tier repeats the formula again and multiplies by the 10V base amounts.
        Base_TritScor10Y_Ore = MStationEquip_Var + (Recycl_Const * (1 + (MRefLvl * 0.02)) * (1 + (MRefEff * 0.04)) * (1 + (MScorSkill * 0.05)))
        Base_PyerScor10Y_Ore = MStationEquip_Var + (Recycl_Const * (1 + (MRefLvl * 0.02)) * (1 + (MRefEff * 0.04)) * (1 + (MScorSkill * 0.05)))
        If Base_TritScor10Y_Ore > 100 Then
            Base_TritScor10Y_Ore = 100
        End If
        If Base_PyerScor10Y_Ore > 100 Then
            Base_PyerScor10Y_Ore = 100
        End If
        If Base_MorphScor10Y_Ore > 100 Then
            Base_MorphScor10Y_Ore = 100
        End If
        Gros_TritScor10Y_Ore = Base_TritScor10V_Ore * (Base_TritScor10Y_Ore / 100)
        Gros_PyerScor10Y_Ore = Base_PyerScor10V_Ore * (Base_PyerScor10Y_Ore / 100)
    End Sub
    ''' <summary>
    ''' Same structure for four minerals (Trit, Pyer, Mexa and Nocx) using MPyroSkill, repeated for
    ''' the base, 5% and 10% tiers.
    ''' </summary>
    Public Sub MoteurCalculMPyro()
        'PyroxeresM
        Base_TritPyroY_Ore = MStationEquip_Var + (Recycl_Const * (1 + (MRefLvl * 0.02)) * (1 + (MRefEff * 0.04)) * (1 + (MPyroSkill * 0.05)))
        ' Worked case: with MStationEquip_Var 0, Recycl_Const 50 and all three levels at 5, the
        ' result is 50 × 1.10 × 1.20 × 1.25 = 82.5. With all three levels at 0 it reduces to
        ' MStationEquip_Var + Recycl_Const.
        Base_PyerPyroY_Ore = MStationEquip_Var + (Recycl_Const * (1 + (MRefLvl * 0.02)) * (1 + (MRefEff * 0.04)) * (1 + (MPyroSkill * 0.05)))
        Base_MexaPyroY_Ore = MStationEquip_Var + (Recycl_Const * (1 + (MRefLvl * 0.02)) * (1 + (MRefEff * 0.04)) * (1 + (MPyroSkill * 0.05)))
        Base_NocxPyroY_Ore = MStationEquip_Var + (Recycl_Const * (1 + (MRefLvl * 0.02)) * (1 + (MRefEff * 0.04)) * (1 + (MPyroSkill * 0.05)))
        ' The cap is applied to each mineral separately, even though all four hold the same
        ' computed value.
        If Base_TritPyroY_Ore > 100 Then
            Base_TritPyroY_Ore = 100
        End If
        If Base_PyerPyroY_Ore > 100 Then
            Base_PyerPyroY_Ore = 100
        End If
        If Base_MexaPyroY_Ore > 100 Then
            Base_MexaPyroY_Ore = 100
        End If
        If Base_NocxPyroY_Ore > 100 Then
            Base_NocxPyroY_Ore = 100
        End If
        ' Gros values scale each mineral's base amount by its capped percentage, so a zero base
        ' gives zero whatever the percentage.
        Gros_TritPyroY_Ore = Base_TritPyroV_Ore * (Base_TritPyroY_Ore / 100)
        Gros_PyerPyroY_Ore = Base_PyerPyroV_Ore * (Base_PyerPyroY_Ore / 100)
        Gros_MexaPyroY_Ore = Base_MexaPyroV_Ore * (Base_MexaPyroY_Ore / 100)
        Gros_NocxPyroY_Ore = Base_NocxPyroV_Ore * (Base_NocxPyroY_Ore / 100)

        'PyroxeresM 5-10
        Base_TritPyro5Y_Ore = MStationEquip_Var + (Recycl_Const * (1 + (MRefLvl * 0.02)) * (1 + (MRefEff * 0.04)) * (1 + (MPyroSkill * 0.05)))
        ' The 5% tier repeats the four percentages unchanged; only the 5V base amounts differ.
        Base_PyerPyro5Y_Ore = MStationEquip_Var + (Recycl_Const * (1 + (MRefLvl * 0.02)) * (1 + (MRefEff * 0.04)) * (1 + (MPyroSkill * 0.05)))
        Base_MexaPyro5Y_Ore = MStationEquip_Var + (Recycl_Const * (1 + (MRefLvl * 0.02)) * (1 + (MRefEff * 0.04)) * (1 + (MPyroSkill * 0.05)))
        Base_NocxPyro5Y_Ore = MStationEquip_Var + (Recycl_Const * (1 + (MRefLvl * 0.02)) * (1 + (MRefEff * 0.04)) * (1 + (MPyroSkill * 0.05)))
        If Base_TritPyro5Y_Ore > 100 Then
            Base_TritPyro5Y_Ore = 100
        End If
        If Base_PyerPyro5Y_Ore > 100 Then
            Base_PyerPyro5Y_Ore = 100
        End If
        If Base_MexaPyro5Y_Ore > 100 Then
            Base_MexaPyro5Y_Ore = 100
        End If
        If Base_NocxPyro5Y_Ore > 100 Then
            Base_NocxPyro5Y_Ore = 100
        End If
        ' The 5% Gros values use the 5V fields, which must already hold the rounded amounts.
        Gros_TritPyro5Y_Ore = Base_TritPyro5V_Ore * (Base_TritPyro5Y_Ore / 100)
        Gros_PyerPyro5Y_Ore = Base_PyerPyro5V_Ore * (Base_PyerPyro5Y_Ore / 100)
        Gros_MexaPyro5Y_Ore = Base_MexaPyro5V_Ore * (Base_MexaPyro5Y_Ore / 100)
        Gros_NocxPyro5Y_Ore = Base_NocxPyro5V_Ore * (Base_NocxPyro5Y_Ore / 100)

        ' The 10% tier recomputes the identical percentage for the 10V base amounts.
        Base_TritPyro10Y_Ore = MStationEquip_Var + (Recycl_Const * (1 + (MRefLvl * 0.02)) * (1 + (MRefEff * 0.04)) * (1 + (MPyroSkill * 0.05)))
        Base_PyerPyro10Y_Ore = MStationEquip_Var + (Recycl_Const * (1 + (MRefLvl * 0.02)) * (1 + (MRefEff * 0.04)) * (1 + (MPyroSkill * 0.05)))
        Base_MexaPyro10Y_Ore = MStationEquip_Var + (Recycl_Const * (1 + (MRefLvl * 0.02)) * (1 + (MRefEff * 0.04)) * (1 + (MPyroSkill * 0.05)))
        Base_NocxPyro10Y_Ore = MStationEquip_Var + (Recycl_Const * (1 + (MRefLvl * 0.02)) * (1 + (MRefEff * 0.04)) * (1 + (MPyroSkill * 0.05)))
        If Base_TritPyro10Y_Ore > 100 Then
            Base_TritPyro10Y_Ore = 100
        End If
        If Base_PyerPyro10Y_Ore > 100 Then
            Base_PyerPyro10Y_Ore = 100
        End If
        If Base_MexaPyro10Y_Ore > 100 Then
            Base_MexaPyro10Y_Ore = 100
        End If
        If Base_NocxPyro10Y_Ore > 100 Then
            Base_NocxPyro10Y_Ore = 100
        End If
        ' The final Gros values for the 10% tier, each capped at 100% of its 10V base.
        Gros_TritPyro10Y_Ore = Base_TritPyro10V_Ore * (Base_TritPyro10Y_Ore / 100)
        Gros_PyerPyro10Y_Ore = Base_PyerPyro10V_Ore * (Base_PyerPyro10Y_Ore / 100)
        Gros_MexaPyro10Y_Ore = Base_MexaPyro10V_Ore * (Base_MexaPyro10Y_Ore / 100)
        Gros_NocxPyro10Y_Ore = Base_NocxPyro10V_Ore * (Base_NocxPyro10Y_Ore / 100)
    End Sub
End Class
