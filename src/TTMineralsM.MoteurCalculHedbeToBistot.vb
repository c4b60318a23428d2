' Computes, for several ore groups in three variants each (plain, 5 and 10), a percentage from
' shared refining inputs held in Var, caps it at 100, and applies it to each matching ...V_Ore
' value to fill a Gros_ field. Each of the six Subs handles one group and reads and writes only
' Var fields; they differ only in which skill field feeds the last factor and which field-name
' stems they write. Nothing is passed in or returned, so results reach other code only through
' Var. The inputs must therefore be set before a Sub runs, and a group's Gros_ values are only
' current after its Sub has run. No Sub reads another's outputs, so the six can be called in any
' order.
Partial Public Class TTMineralsM
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the Hedbe fields for the three variants. Each percentage is MStationEquip_Var plus
    ''' Recycl_Const times three compounding factors. VB multiplies before it adds, so the station
    ''' value is added as is and is not scaled by the factors. Example: with MStationEquip_Var 50,
    ''' Recycl_Const 37.5 and MRefLvl, MRefEff and MHedbeSkill all 5, the factors are 1.10, 1.20 and
    ''' 1.25. Their product is 1.65, giving 50 + 61.875 = 111.875 before the cap.
    ''' </summary>
    Sub MoteurCalculMHedbe()

        'BID     Void Rich Hedbergite Ore
        Var.Base_IsoHedbeY_Ore = Var.MStationEquip_Var + Var.Recycl_Const * (1 + Var.MRefLvl * 0.02) * (1 + Var.MRefEff * 0.04) * (1 + Var.MHedbeSkill * 0.05)
        ' This is the same expression with the same inputs, so within one block the three
        ' percentages are always equal. Each still gets its own field so it can be capped and
        ' applied to its own ...V_Ore value.
        Var.Base_NocxHedbeY_Ore = Var.MStationEquip_Var + Var.Recycl_Const * (1 + Var.MRefLvl * 0.02) * (1 + Var.MRefEff * 0.04) * (1 + Var.MHedbeSkill * 0.05)
        Var.Base_ZydHedbeY_Ore = Var.MStationEquip_Var + Var.Recycl_Const * (1 + Var.MRefLvl * 0.02) * (1 + Var.MRefEff * 0.04) * (1 + Var.MHedbeSkill * 0.05)
        ' Only an upper bound of 100 is enforced. A result of zero or below, from zero or negative
        ' inputs, passes through unchanged. In the example above, 111.875 becomes 100 here.
        If Var.Base_IsoHedbeY_Ore > 100 Then Var.Base_IsoHedbeY_Ore = 100
        If Var.Base_NocxHedbeY_Ore > 100 Then Var.Base_NocxHedbeY_Ore = 100
        If Var.Base_ZydHedbeY_Ore > 100 Then Var.Base_ZydHedbeY_Ore = 100
        ' These lines run after the caps, so the percentage used is at most 100. With a positive
        ' ...V_Ore source, each Gros_ value is then no larger than that source. Dividing by 100
        ' turns the percentage into a fraction: a ...V_Ore of 1000 at 99.5 percent gives 995.
        Var.Gros_IsoHedbeY_Ore = Var.Base_IsoHedbeV_Ore * (Var.Base_IsoHedbeY_Ore / 100)
        Var.Gros_NocxHedbeY_Ore = Var.Base_NocxHedbeV_Ore * (Var.Base_NocxHedbeY_Ore / 100)
        Var.Gros_ZydHedbeY_Ore = Var.Base_ZydHedbeV_Ore * (Var.Base_ZydHedbeY_Ore / 100)

        'BID     Void Rich Hedbergite Ore 5 Meta
        Var.Base_IsoHedbe5Y_Ore = Var.MStationEquip_Var + Var.Recycl_Const * (1 + Var.MRefLvl * 0.02) * (1 + Var.MRefEff * 0.04) * (1 + Var.MHedbeSkill * 0.05)
        ' The 5 block repeats the plain block's formula and reads the same skill. Its percentages
        ' therefore match the plain variant's, and only the ...V_Ore inputs it scales differ.
        Var.Base_NocxHedbe5Y_Ore = Var.MStationEquip_Var + Var.Recycl_Const * (1 + Var.MRefLvl * 0.02) * (1 + Var.MRefEff * 0.04) * (1 + Var.MHedbeSkill * 0.05)
        Var.Base_ZydHedbe5Y_Ore = Var.MStationEquip_Var + Var.Recycl_Const * (1 + Var.MRefLvl * 0.02) * (1 + Var.MRefEff * 0.04) * (1 + Var.MHedbeSkill * 0.05)
        If Var.Base_IsoHedbe5Y_Ore > 100 Then Var.Base_IsoHedbe5Y_Ore = 100
        If Var.Base_NocxHedbe5Y_Ore > 100 Then Var.Base_NocxHedbe5Y_Ore = 100
        If Var.Base_ZydHedbe5Y_Ore > 100 Then Var.Base_ZydHedbe5Y_Ore = 100
        ' These lines read the 5-variant ...V_Ore fields. A zero there gives a zero Gros_ value
        ' whatever the percentage.
        Var.Gros_IsoHedbe5Y_Ore = Var.Base_IsoHedbe5V_Ore * (Var.Base_IsoHedbe5Y_Ore / 100)
        Var.Gros_NocxHedbe5Y_Ore = Var.Base_NocxHedbe5V_Ore * (Var.Base_NocxHedbe5Y_Ore / 100)
        Var.Gros_ZydHedbe5Y_Ore = Var.Base_ZydHedbe5V_Ore * (Var.Base_ZydHedbe5Y_Ore / 100)

        'BID    Void Rich Hedbergite Ore 10 Meta
        Var.Base_IsoHedbe10Y_Ore = Var.MStationEquip_Var + Var.Recycl_Const * (1 + Var.MRefLvl * 0.02) * (1 + Var.MRefEff * 0.04) * (1 + Var.MHedbeSkill * 0.05)
        ' The 10 block uses the same formula again. Any change to the refining formula has to be
        ' repeated in every block of every Sub, or the variants and groups will disagree.
        Var.Base_NocxHedbe10Y_Ore = Var.MStationEquip_Var + Var.Recycl_Const * (1 + Var.MRefLvl * 0.02) * (1 + Var.MRefEff * 0.04) * (1 + Var.MHedbeSkill * 0.05)
        Var.Base_ZydHedbe10Y_Ore = Var.MStationEquip_Var + Var.Recycl_Const * (1 + Var.MRefLvl * 0.02) * (1 + Var.MRefEff * 0.04) * (1 + Var.MHedbeSkill * 0.05)
        If Var.Base_IsoHedbe10Y_Ore > 100 Then Var.Base_IsoHedbe10Y_Ore = 100
        If Var.Base_NocxHedbe10Y_Ore > 100 Then Var.Base_NocxHedbe10Y_Ore = 100
        If Var.Base_ZydHedbe10Y_Ore > 100 Then Var.Base_ZydHedbe10Y_Ore = 100
        ' The Gros_ results are written back into Var and are the only values here that depend on
        ' the per-variant inputs.
        Var.Gros_IsoHedbe10Y_Ore = Var.Base_IsoHedbe10V_Ore * (Var.Base_IsoHedbe10Y_Ore / 100)
        Var.Gros_NocxHedbe10Y_Ore = Var.Base_NocxHedbe10V_Ore * (Var.Base_NocxHedbe10Y_Ore / 100)
        Var.Gros_ZydHedbe10Y_Ore = Var.Base_ZydHedbe10V_Ore * (Var.Base_ZydHedbe10Y_Ore / 100)

    End Sub
    ''' <summary>
    ''' Fills the Gneiss fields, with four outputs per block instead of three and MGneissSkill in
    ''' the last factor. Example with the skill at 0: the factors are 1.10, 1.20 and 1.00, product
    ''' 1.32. With MStationEquip_Var 50 and Recycl_Const 37.5, this gives 50 + 49.5 = 99.5, which
    ''' stays under the cap.
    ''' </summary>
    Sub MoteurCalculMGneiss()

        'BID      Moderate Gneiss Ore
        Var.Base_TritGneissY_Ore = Var.MStationEquip_Var + Var.Recycl_Const * (1 + Var.MRefLvl * 0.02) * (1 + Var.MRefEff * 0.04) * (1 + Var.MGneissSkill * 0.05)
        ' Each extra stem evaluates the identical expression, so all four Gneiss percentages in a
        ' block come out the same.
        Var.Base_MexaGneissY_Ore = Var.MStationEquip_Var + Var.Recycl_Const * (1 + Var.MRefLvl * 0.02) * (1 + Var.MRefEff * 0.04) * (1 + Var.MGneissSkill * 0.05)
        Var.Base_IsoGneissY_Ore = Var.MStationEquip_Var + Var.Recycl_Const * (1 + Var.MRefLvl * 0.02) * (1 + Var.MRefEff * 0.04) * (1 + Var.MGneissSkill * 0.05)
        Var.Base_ZydGneissY_Ore = Var.MStationEquip_Var + Var.Recycl_Const * (1 + Var.MRefLvl * 0.02) * (1 + Var.MRefEff * 0.04) * (1 + Var.MGneissSkill * 0.05)
        ' The four caps run before any Gros_ line below, so every multiplication uses an
        ' already-capped percentage.
        If Var.Base_TritGneissY_Ore > 100 Then Var.Base_TritGneissY_Ore = 100
        If Var.Base_MexaGneissY_Ore > 100 Then Var.Base_MexaGneissY_Ore = 100
        If Var.Base_IsoGneissY_Ore > 100 Then Var.Base_IsoGneissY_Ore = 100
        If Var.Base_ZydGneissY_Ore > 100 Then Var.Base_ZydGneissY_Ore = 100
        ' With the 99.5 percent from the skill-0 example, a ...V_Ore of 200 gives 199.
        Var.Gros_TritGneissY_Ore = Var.Base_TritGneissV_Ore * (Var.Base_TritGneissY_Ore / 100)
        Var.Gros_MexaGneissY_Ore = Var.Base_MexaGneissV_Ore * (Var.Base_MexaGneissY_Ore / 100)
        Var.Gros_IsoGneissY_Ore = Var.Base_IsoGneissV_Ore * (Var.Base_IsoGneissY_Ore / 100)
        Var.Gros_ZydGneissY_Ore = Var.Base_ZydGneissV_Ore * (Var.Base_ZydGneissY_Ore / 100)

        'BID      5 Meta   Gneiss Ore
        Var.Base_TritGneiss5Y_Ore = Var.MStationEquip_Var + Var.Recycl_Const * (1 + Var.MRefLvl * 0.02) * (1 + Var.MRefEff * 0.04) * (1 + Var.MGneissSkill * 0.05)
        Var.Base_MexaGneiss5Y_Ore = Var.MStationEquip_Var + Var.Recycl_Const * (1 + Var.MRefLvl * 0.02) * (1 + Var.MRefEff * 0.04) * (1 + Var.MGneissSkill * 0.05)
        Var.Base_IsoGneiss5Y_Ore = Var.MStationEquip_Var + Var.Recycl_Const * (1 + Var.MRefLvl * 0.02) * (1 + Var.MRefEff * 0.04) * (1 + Var.MGneissSkill * 0.05)
        Var.Base_ZydGneiss5Y_Ore = Var.MStationEquip_Var + Var.Recycl_Const * (1 + Var.MRefLvl * 0.02) * (1 + Var.MRefEff * 0.04) * (1 + Var.MGneissSkill * 0.05)
        ' Capping is per field, so a value just over 100 is cut to exactly 100 and anything at or
        ' under 100 is left alone.
        If Var.Base_TritGneiss5Y_Ore > 100 Then Var.Base_TritGneiss5Y_Ore = 100
        If Var.Base_MexaGneiss5Y_Ore > 100 Then Var.Base_MexaGneiss5Y_Ore = 100
        If Var.Base_IsoGneiss5Y_Ore > 100 Then Var.Base_IsoGneiss5Y_Ore = 100
        If Var.Base_ZydGneiss5Y_Ore > 100 Then Var.Base_ZydGneiss5Y_Ore = 100
        Var.Gros_TritGneiss5Y_Ore = Var.Base_TritGneiss5V_Ore * (Var.Base_TritGneiss5Y_Ore / 100)
        Var.Gros_MexaGneiss5Y_Ore = Var.Base_MexaGneiss5V_Ore * (Var.Base_MexaGneiss5Y_Ore / 100)
        Var.Gros_IsoGneiss5Y_Ore = Var.Base_IsoGneiss5V_Ore * (Var.Base_IsoGneiss5Y_Ore / 100)
        Var.Gros_ZydGneiss5Y_Ore = Var.Base_ZydGneiss5V_Ore * (Var.Base_ZydGneiss5Y_Ore / 100)

        ' BID      10 Meta   Gneiss Ore
        Var.Base_TritGneiss10Y_Ore = Var.MStationEquip_Var + Var.Recycl_Const * (1 + Var.MRefLvl * 0.02) * (1 + Var.MRefEff * 0.04) * (1 + Var.MGneissSkill * 0.05)
        Var.Base_MexaGneiss10Y_Ore = Var.MStationEquip_Var + Var.Recycl_Const * (1 + Var.MRefLvl * 0.02) * (1 + Var.MRefEff * 0.04) * (1 + Var.MGneissSkill * 0.05)
        Var.Base_IsoGneiss10Y_Ore = Var.MStationEquip_Var + Var.Recycl_Const * (1 + Var.MRefLvl * 0.02) * (1 + Var.MRefEff * 0.04) * (1 + Var.MGneissSkill * 0.05)
        Var.Base_ZydGneiss10Y_Ore = Var.MStationEquip_Var + Var.Recycl_Const * (1 + Var.MRefLvl * 0.02) * (1 + Var.MRefEff * 0.04) * (1 + Var.MGneissSkill * 0.05)
        If Var.Base_TritGneiss10Y_Ore > 100 Then Var.Base_TritGneiss10Y_Ore = 100
        If Var.Base_MexaGneiss10Y_Ore > 100 Then Var.Base_MexaGneiss10Y_Ore = 100
        If Var.Base_IsoGneiss10Y_Ore > 100 Then Var.Base_IsoGneiss10Y_Ore = 100
        If Var.Base_ZydGneiss10Y_Ore > 100 Then Var.Base_ZydGneiss10Y_Ore = 100
        ' Each Gros_ field pairs with the ...V_Ore and percentage of the same stem and variant;
        ' mixing stems here would scale the wrong source.
        Var.Gros_TritGneiss10Y_Ore = Var.Base_TritGneiss10V_Ore * (Var.Base_TritGneiss10Y_Ore / 100)
        Var.Gros_MexaGneiss10Y_Ore = Var.Base_MexaGneiss10V_Ore * (Var.Base_MexaGneiss10Y_Ore / 100)
        Var.Gros_IsoGneiss10Y_Ore = Var.Base_IsoGneiss10V_Ore * (Var.Base_IsoGneiss10Y_Ore / 100)
        Var.Gros_ZydGneiss10Y_Ore = Var.Base_ZydGneiss10V_Ore * (Var.Base_ZydGneiss10Y_Ore / 100)

    End Sub
    ''' <summary>
    ''' Fills the Ochre fields using MOchreSkill. When MRefLvl, MRefEff and MOchreSkill are all 0,
    ''' every factor is 1, so the percentage is just MStationEquip_Var + Recycl_Const, for example
    ''' 50 + 37.5 = 87.5.
    ''' </summary>
    Sub MoteurCalculMOchre()

        'BID      Moderate Ochre Ore
        Var.Base_TritOchreY_Ore = Var.MStationEquip_Var + Var.Recycl_Const * (1 + Var.MRefLvl * 0.02) * (1 + Var.MRefEff * 0.04) * (1 + Var.MOchreSkill * 0.05)
        Var.Base_NocxOchreY_Ore = Var.MStationEquip_Var + Var.Recycl_Const * (1 + Var.MRefLvl * 0.02) * (1 + Var.MRefEff * 0.04) * (1 + Var.MOchreSkill * 0.05)
        Var.Base_ZydOchreY_Ore = Var.MStationEquip_Var + Var.Recycl_Const * (1 + Var.MRefLvl * 0.02) * (1 + Var.MRefEff * 0.04) * (1 + Var.MOchreSkill * 0.05)
        ' At 87.5 no cap applies, and the value is carried unchanged into the scaling below.
        If Var.Base_TritOchreY_Ore > 100 Then Var.Base_TritOchreY_Ore = 100
        If Var.Base_NocxOchreY_Ore > 100 Then Var.Base_NocxOchreY_Ore = 100
        If Var.Base_ZydOchreY_Ore > 100 Then Var.Base_ZydOchreY_Ore = 100
        ' At 87.5 percent, a ...V_Ore of 400 gives 350.
        Var.Gros_TritOchreY_Ore = Var.Base_TritOchreV_Ore * (Var.Base_TritOchreY_Ore / 100)
        Var.Gros_NocxOchreY_Ore = Var.Base_NocxOchreV_Ore * (Var.Base_NocxOchreY_Ore / 100)
        Var.Gros_ZydOchreY_Ore = Var.Base_ZydOchreV_Ore * (Var.Base_ZydOchreY_Ore / 100)

        'BID      5 Meta   Ochre Ore
        Var.Base_TritOchre5Y_Ore = Var.MStationEquip_Var + Var.Recycl_Const * (1 + Var.MRefLvl * 0.02) * (1 + Var.MRefEff * 0.04) * (1 + Var.MOchreSkill * 0.05)
        Var.Base_NocxOchre5Y_Ore = Var.MStationEquip_Var + Var.Recycl_Const * (1 + Var.MRefLvl * 0.02) * (1 + Var.MRefEff * 0.04) * (1 + Var.MOchreSkill * 0.05)
        Var.Base_ZydOchre5Y_Ore = Var.MStationEquip_Var + Var.Recycl_Const * (1 + Var.MRefLvl * 0.02) * (1 + Var.MRefEff * 0.04) * (1 + Var.MOchreSkill * 0.05)
        If Var.Base_TritOchre5Y_Ore > 100 Then Var.Base_TritOchre5Y_Ore = 100
        If Var.Base_NocxOchre5Y_Ore > 100 Then Var.Base_NocxOchre5Y_Ore = 100
        If Var.Base_ZydOchre5Y_Ore > 100 Then Var.Base_ZydOchre5Y_Ore = 100
        Var.Gros_TritOchre5Y_Ore = Var.Base_TritOchre5V_Ore * (Var.Base_TritOchre5Y_Ore / 100)
        Var.Gros_NocxOchre5Y_Ore = Var.Base_NocxOchre5V_Ore * (Var.Base_NocxOchre5Y_Ore / 100)
        Var.Gros_ZydOchre5Y_Ore = Var.Base_ZydOchre5V_Ore * (Var.Base_ZydOchre5Y_Ore / 100)

        'BID      10 Meta   Ochre Ore
        Var.Base_TritOchre10Y_Ore = Var.MStationEquip_Var + Var.Recycl_Const * (1 + Var.MRefLvl * 0.02) * (1 + Var.MRefEff * 0.04) * (1 + Var.MOchreSkill * 0.05)
        Var.Base_NocxOchre10Y_Ore = Var.MStationEquip_Var + Var.Recycl_Const * (1 + Var.MRefLvl * 0.02) * (1 + Var.MRefEff * 0.04) * (1 + Var.MOchreSkill * 0.05)
        Var.Base_ZydOchre10Y_Ore = Var.MStationEquip_Var + Var.Recycl_Const * (1 + Var.MRefLvl * 0.02) * (1 + Var.MRefEff * 0.04) * (1 + Var.MOchreSkill * 0.05)
        If Var.Base_TritOchre10Y_Ore > 100 Then Var.Base_TritOchre10Y_Ore = 100
        If Var.Base_NocxOchre10Y_Ore > 100 Then Var.Base_NocxOchre10Y_Ore = 100
        If Var.Base_ZydOchre10Y_Ore > 100 Then Var.Base_ZydOchre10Y_Ore = 100
        ' The Gros_ values differ between variants only through their ...V_Ore inputs.
        Var.Gros_TritOchre10Y_Ore = Var.Base_TritOchre10V_Ore * (Var.Base_TritOchre10Y_Ore / 100)
        Var.Gros_NocxOchre10Y_Ore = Var.Base_NocxOchre10V_Ore * (Var.Base_NocxOchre10Y_Ore / 100)
        Var.Gros_ZydOchre10Y_Ore = Var.Base_ZydOchre10V_Ore * (Var.Base_ZydOchre10Y_Ore / 100)

    End Sub
    ''' <summary>
    ''' Fills the Spod fields using MSpodSkill and writes the Trit, Pyer and Mega stems. Example
    ''' with MRefLvl 4, MRefEff 3 and MSpodSkill 2: the factors are 1.08, 1.12 and 1.10, product
    ''' about 1.3306. Recycl_Const 37.5 then contributes about 49.9 on top of MStationEquip_Var.
    ''' </summary>
    Sub MoteurCalculMSpod()

        'BID      Moderate Spod Ore
        Var.Base_TritSpodY_Ore = Var.MStationEquip_Var + Var.Recycl_Const * (1 + Var.MRefLvl * 0.02) * (1 + Var.MRefEff * 0.04) * (1 + Var.MSpodSkill * 0.05)
        Var.Base_PyerSpodY_Ore = Var.MStationEquip_Var + Var.Recycl_Const * (1 + Var.MRefLvl * 0.02) * (1 + Var.MRefEff * 0.04) * (1 + Var.MSpodSkill * 0.05)
        Var.Base_MegaSpodY_Ore = Var.MStationEquip_Var + Var.Recycl_Const * (1 + Var.MRefLvl * 0.02) * (1 + Var.MRefEff * 0.04) * (1 + Var.MSpodSkill * 0.05)
        ' A percentage of exactly 100 is not greater than 100, so it is kept as is.
        If Var.Base_TritSpodY_Ore > 100 Then Var.Base_TritSpodY_Ore = 100
        If Var.Base_PyerSpodY_Ore > 100 Then Var.Base_PyerSpodY_Ore = 100
        If Var.Base_MegaSpodY_Ore > 100 Then Var.Base_MegaSpodY_Ore = 100
        ' Here each ...V_Ore source is multiplied by its capped percentage over 100.
        Var.Gros_TritSpodY_Ore = Var.Base_TritSpodV_Ore * (Var.Base_TritSpodY_Ore / 100)
        Var.Gros_PyerSpodY_Ore = Var.Base_PyerSpodV_Ore * (Var.Base_PyerSpodY_Ore / 100)
        Var.Gros_MegaSpodY_Ore = Var.Base_MegaSpodV_Ore * (Var.Base_MegaSpodY_Ore / 100)

        'BID      5 Meta   Spod Ore
        Var.Base_TritSpod5Y_Ore = Var.MStationEquip_Var + Var.Recycl_Const * (1 + Var.MRefLvl * 0.02) * (1 + Var.MRefEff * 0.04) * (1 + Var.MSpodSkill * 0.05)
        Var.Base_PyerSpod5Y_Ore = Var.MStationEquip_Var + Var.Recycl_Const * (1 + Var.MRefLvl * 0.02) * (1 + Var.MRefEff * 0.04) * (1 + Var.MSpodSkill * 0.05)
        Var.Base_MegaSpod5Y_Ore = Var.MStationEquip_Var + Var.Recycl_Const * (1 + Var.MRefLvl * 0.02) * (1 + Var.MRefEff * 0.04) * (1 + Var.MSpodSkill * 0.05)
        If Var.Base_TritSpod5Y_Ore > 100 Then Var.Base_TritSpod5Y_Ore = 100
        If Var.Base_PyerSpod5Y_Ore > 100 Then Var.Base_PyerSpod5Y_Ore = 100
        If Var.Base_MegaSpod5Y_Ore > 100 Then Var.Base_MegaSpod5Y_Ore = 100
        Var.Gros_TritSpod5Y_Ore = Var.Base_TritSpod5V_Ore * (Var.Base_TritSpod5Y_Ore / 100)
        Var.Gros_PyerSpod5Y_Ore = Var.Base_PyerSpod5V_Ore * (Var.Base_PyerSpod5Y_Ore / 100)
        Var.Gros_MegaSpod5Y_Ore = Var.Base_MegaSpod5V_Ore * (Var.Base_MegaSpod5Y_Ore / 100)
        ' BID       10 Meta   Spod Ore
        Var.Base_TritSpod10Y_Ore = Var.MStationEquip_Var + Var.Recycl_Const * (1 + Var.MRefLvl * 0.02) * (1 + Var.MRefEff * 0.04) * (1 + Var.MSpodSkill * 0.05)
        Var.Base_PyerSpod10Y_Ore = Var.MStationEquip_Var + Var.Recycl_Const * (1 + Var.MRefLvl * 0.02) * (1 + Var.MRefEff * 0.04) * (1 + Var.MSpodSkill * 0.05)
        Var.Base_MegaSpod10Y_Ore = Var.MStationEquip_Var + Var.Recycl_Const * (1 + Var.MRefLvl * 0.02) * (1 + Var.MRefEff * 0.04) * (1 + Var.MSpodSkill * 0.05)
        If Var.Base_TritSpod10Y_Ore > 100 Then Var.Base_TritSpod10Y_Ore = 100
        If Var.Base_PyerSpod10Y_Ore > 100 Then Var.Base_PyerSpod10Y_Ore = 100
        If Var.Base_MegaSpod10Y_Ore > 100 Then Var.Base_MegaSpod10Y_Ore = 100
        ' These are the last writes in this Sub; other Spod fields in Var are left untouched.
        Var.Gros_TritSpod10Y_Ore = Var.Base_TritSpod10V_Ore * (Var.Base_TritSpod10Y_Ore / 100)
        Var.Gros_PyerSpod10Y_Ore = Var.Base_PyerSpod10V_Ore * (Var.Base_PyerSpod10Y_Ore / 100)
        Var.Gros_MegaSpod10Y_Ore = Var.Base_MegaSpod10V_Ore * (Var.Base_MegaSpod10Y_Ore / 100)

    End Sub
    ''' <summary>
    ''' Fills the Crok fields using MCrokSkill, with the same Trit, Nocx and Zyd stems as the Ochre
    ''' Sub. Because these names include Crok, the two Subs never overwrite each other's results.
    ''' </summary>
    Sub MoteurCalculMCrok()

        'BID      Moderate Crok Ore
        Var.Base_TritCrokY_Ore = Var.MStationEquip_Var + Var.Recycl_Const * (1 + Var.MRefLvl * 0.02) * (1 + Var.MRefEff * 0.04) * (1 + Var.MCrokSkill * 0.05)
        Var.Base_NocxCrokY_Ore = Var.MStationEquip_Var + Var.Recycl_Const * (1 + Var.MRefLvl * 0.02) * (1 + Var.MRefEff * 0.04) * (1 + Var.MCrokSkill * 0.05)
        Var.Base_ZydCrokY_Ore = Var.MStationEquip_Var + Var.Recycl_Const * (1 + Var.MRefLvl * 0.02) * (1 + Var.MRefEff * 0.04) * (1 + Var.MCrokSkill * 0.05)
        ' Every Crok percentage in a block is identical, so the three caps either all trigger or
        ' all leave their values alone.
        If Var.Base_TritCrokY_Ore > 100 Then Var.Base_TritCrokY_Ore = 100
        If Var.Base_NocxCrokY_Ore > 100 Then Var.Base_NocxCrokY_Ore = 100
        If Var.Base_ZydCrokY_Ore > 100 Then Var.Base_ZydCrokY_Ore = 100
        ' If a percentage is negative, the product flips the sign of its ...V_Ore value; only the
        ' upper bound is guarded.
        Var.Gros_TritCrokY_Ore = Var.Base_TritCrokV_Ore * (Var.Base_TritCrokY_Ore / 100)
        Var.Gros_NocxCrokY_Ore = Var.Base_NocxCrokV_Ore * (Var.Base_NocxCrokY_Ore / 100)
        Var.Gros_ZydCrokY_Ore = Var.Base_ZydCrokV_Ore * (Var.Base_ZydCrokY_Ore / 100)

        'BID      5 Meta   Crok Ore
        Var.Base_TritCrok5Y_Ore = Var.MStationEquip_Var + Var.Recycl_Const * (1 + Var.MRefLvl * 0.02) * (1 + Var.MRefEff * 0.04) * (1 + Var.MCrokSkill * 0.05)
        Var.Base_NocxCrok5Y_Ore = Var.MStationEquip_Var + Var.Recycl_Const * (1 + Var.MRefLvl * 0.02) * (1 + Var.MRefEff * 0.04) * (1 + Var.MCrokSkill * 0.05)
        Var.Base_ZydCrok5Y_Ore = Var.MStationEquip_Var + Var.Recycl_Const * (1 + Var.MRefLvl * 0.02) * (1 + Var.MRefEff * 0.04) * (1 + Var.MCrokSkill * 0.05)
        If Var.Base_TritCrok5Y_Ore > 100 Then Var.Base_TritCrok5Y_Ore = 100
        If Var.Base_NocxCrok5Y_Ore > 100 Then Var.Base_NocxCrok5Y_Ore = 100
        If Var.Base_ZydCrok5Y_Ore > 100 Then Var.Base_ZydCrok5Y_Ore = 100
        Var.Gros_TritCrok5Y_Ore = Var.Base_TritCrok5V_Ore * (Var.Base_TritCrok5Y_Ore / 100)
        Var.Gros_NocxCrok5Y_Ore = Var.Base_NocxCrok5V_Ore * (Var.Base_NocxCrok5Y_Ore / 100)
        Var.Gros_ZydCrok5Y_Ore = Var.Base_ZydCrok5V_Ore * (Var.Base_ZydCrok5Y_Ore / 100)

        'BID      10 Meta   Crok Ore
        Var.Base_TritCrok10Y_Ore = Var.MStationEquip_Var + Var.Recycl_Const * (1 + Var.MRefLvl * 0.02) * (1 + Var.MRefEff * 0.04) * (1 + Var.MCrokSkill * 0.05)
        Var.Base_NocxCrok10Y_Ore = Var.MStationEquip_Var + Var.Recycl_Const * (1 + Var.MRefLvl * 0.02) * (1 + Var.MRefEff * 0.04) * (1 + Var.MCrokSkill * 0.05)
        Var.Base_ZydCrok10Y_Ore = Var.MStationEquip_Var + Var.Recycl_Const * (1 + Var.MRefLvl * 0.02) * (1 + Var.MRefEff * 0.04) * (1 + Var.MCrokSkill * 0.05)
        If Var.Base_TritCrok10Y_Ore > 100 Then Var.Base_TritCrok10Y_Ore = 100
        If Var.Base_NocxCrok10Y_Ore > 100 Then Var.Base_NocxCrok10Y_Ore = 100
        If Var.Base_ZydCrok10Y_Ore > 100 Then Var.Base_ZydCrok10Y_Ore = 100
        Var.Gros_TritCrok10Y_Ore = Var.Base_TritCrok10V_Ore * (Var.Base_TritCrok10Y_Ore / 100)
        Var.Gros_NocxCrok10Y_Ore = Var.Base_NocxCrok10V_Ore * (Var.Base_NocxCrok10Y_Ore / 100)
        Var.Gros_ZydCrok10Y_Ore = Var.Base_ZydCrok10V_Ore * (Var.Base_ZydCrok10Y_Ore / 100)

    End Sub
    ''' <summary>
    ''' Fills the Bistot fields using MBistotSkill and writes the Pyer, Zyd and Mega stems. Example
    ''' with every level at 5, MStationEquip_Var 50 and Recycl_Const 37.5: the percentage reaches
    ''' 111.875 and is capped to 100. Each Gros_ value then equals its ...V_Ore source.
    ''' </summary>
    Sub MoteurCalculMBistot()

        'BID      Bistot Ore
        Var.Base_PyerBistotY_Ore = Var.MStationEquip_Var + Var.Recycl_Const * (1 + Var.MRefLvl * 0.02) * (1 + Var.MRefEff * 0.04) * (1 + Var.MBistotSkill * 0.05)
        Var.Base_ZydBistotY_Ore = Var.MStationEquip_Var + Var.Recycl_Const * (1 + Var.MRefLvl * 0.02) * (1 + Var.MRefEff * 0.04) * (1 + Var.MBistotSkill * 0.05)
        Var.Base_MegaBistotY_Ore = Var.MStationEquip_Var + Var.Recycl_Const * (1 + Var.MRefLvl * 0.02) * (1 + Var.MRefEff * 0.04) * (1 + Var.MBistotSkill * 0.05)
        ' At the cap, the later multiplication is by exactly 1.
        If Var.Base_PyerBistotY_Ore > 100 Then Var.Base_PyerBistotY_Ore = 100
        If Var.Base_ZydBistotY_Ore > 100 Then Var.Base_ZydBistotY_Ore = 100
        If Var.Base_MegaBistotY_Ore > 100 Then Var.Base_MegaBistotY_Ore = 100
        ' The Gros_ fields for the plain Bistot variant come from the matching ...V_Ore fields
        ' without a meta number in their names.
        Var.Gros_PyerBistotY_Ore = Var.Base_PyerBistotV_Ore * (Var.Base_PyerBistotY_Ore / 100)
        Var.Gros_ZydBistotY_Ore = Var.Base_ZydBistotV_Ore * (Var.Base_ZydBistotY_Ore / 100)
        Var.Gros_MegaBistotY_Ore = Var.Base_MegaBistotV_Ore * (Var.Base_MegaBistotY_Ore / 100)

        '     BID       5 Meta   Bistot Ore
        Var.Base_PyerBistot5Y_Ore = Var.MStationEquip_Var + Var.Recycl_Const * (1 + Var.MRefLvl * 0.02) * (1 + Var.MRefEff * 0.04) * (1 + Var.MBistotSkill * 0.05)
        Var.Base_ZydBistot5Y_Ore = Var.MStationEquip_Var + Var.Recycl_Const * (1 + Var.MRefLvl * 0.02) * (1 + Var.MRefEff * 0.04) * (1 + Var.MBistotSkill * 0.05)
        Var.Base_MegaBistot5Y_Ore = Var.MStationEquip_Var + Var.Recycl_Const * (1 + Var.MRefLvl * 0.02) * (1 + Var.MRefEff * 0.04) * (1 + Var.MBistotSkill * 0.05)
        If Var.Base_PyerBistot5Y_Ore > 100 Then Var.Base_PyerBistot5Y_Ore = 100
        If Var.Base_ZydBistot5Y_Ore > 100 Then Var.Base_ZydBistot5Y_Ore = 100
        If Var.Base_MegaBistot5Y_Ore > 100 Then Var.Base_MegaBistot5Y_Ore = 100
        Var.Gros_PyerBistot5Y_Ore = Var.Base_PyerBistot5V_Ore * (Var.Base_PyerBistot5Y_Ore / 100)
        Var.Gros_ZydBistot5Y_Ore = Var.Base_ZydBistot5V_Ore * (Var.Base_ZydBistot5Y_Ore / 100)
        Var.Gros_MegaBistot5Y_Ore = Var.Base_MegaBistot5V_Ore * (Var.Base_MegaBistot5Y_Ore / 100)

        '     BID       10 Meta   Bistot Ore
        Var.Base_PyerBistot10Y_Ore = Var.MStationEquip_Var + Var.Recycl_Const * (1 + Var.MRefLvl * 0.02) * (1 + Var.MRefEff * 0.04) * (1 + Var.MBistotSkill * 0.05)
        Var.Base_ZydBistot10Y_Ore = Var.MStationEquip_Var + Var.Recycl_Const * (1 + Var.MRefLvl * 0.02) * (1 + Var.MRefEff * 0.04) * (1 + Var.MBistotSkill * 0.05)
        Var.Base_MegaBistot10Y_Ore = Var.MStationEquip_Var + Var.Recycl_Const * (1 + Var.MRefLvl * 0.02) * (1 + Var.MRefEff * 0.04) * (1 + Var.MBistotSkill * 0.05)
        If Var.Base_PyerBistot10Y_Ore > 100 Then Var.Base_PyerBistot10Y_Ore = 100
        If Var.Base_ZydBistot10Y_Ore > 100 Then Var.Base_ZydBistot10Y_Ore = 100
        If Var.Base_MegaBistot10Y_Ore > 100 Then Var.Base_MegaBistot10Y_Ore = 100
        If Var.Base_MorphBistot10Y_Ore > 100 Then Var.Base_MorphBistot10Y_Ore = 100
        ' The caps run before these lines, so each 10-variant Gros_ value uses a percentage of at
        ' most 100.
        Var.Gros_PyerBistot10Y_Ore = Var.Base_PyerBistot10V_Ore * (Var.Base_PyerBistot10Y_Ore / 100)
        Var.Gros_ZydBistot10Y_Ore = Var.Base_ZydBistot10V_Ore * (Var.Base_ZydBistot10Y_Ore / 100)
        Var.Gros_MegaBistot10Y_Ore = Var.Base_MegaBistot10V_Ore * (Var.Base_MegaBistot10Y_Ore / 100)

    End Sub

End Class
