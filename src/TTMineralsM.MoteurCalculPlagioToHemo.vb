' Computes refining yields for five ore families, each in three variants (plain, 5 and 10),
' entirely through fields shared on the form. Each method turns MStationEquip_Var, Recycl_Const,
' MRefLvl, MRefEff and that family's own skill into a percentage rate per mineral, caps it at 100,
' and then scales each mineral's V field by that rate into its Gros field. Callers must load the
' inputs and V fields before calling, and read the Y and Gros fields afterwards, since nothing is
' returned. Each method writes only its own family's fields, so the methods can run in any order.
Partial Public Class TTMineralsM
    Inherits Form


    ''' <summary>
    ''' Fills the Plagio Y and Gros fields for Trit, Pyer and Mexa in all three variants. The
    ''' multipliers compound: with MStationEquip_Var 0, Recycl_Const 50, MRefLvl 5, MRefEff 5 and
    ''' MPlagioSkill 5, the rate is 50 × 1.10 × 1.20 × 1.25 = 82.5.
    ''' </summary>
    Public Sub MoteurCalculMPlagio()

        'Formule de calcul du taux d'extraction par minerais
        Base_TritPlagioY_Ore = MStationEquip_Var + (Recycl_Const * (1 + (MRefLvl * 0.02)) * (1 + (MRefEff * 0.04)) * (1 + (MPlagioSkill * 0.05)))
        ' Same expression as the line above, so within a variant every mineral gets an identical
        ' rate. Only the V field it later multiplies differs.
        Base_PyerPlagioY_Ore = MStationEquip_Var + (Recycl_Const * (1 + (MRefLvl * 0.02)) * (1 + (MRefEff * 0.04)) * (1 + (MPlagioSkill * 0.05)))
        Base_MexaPlagioY_Ore = MStationEquip_Var + (Recycl_Const * (1 + (MRefLvl * 0.02)) * (1 + (MRefEff * 0.04)) * (1 + (MPlagioSkill * 0.05)))

        ' Only values above 100 are changed: a sum of 105 becomes 100, and anything at or below
        ' 100 passes through untouched.
        If Base_TritPlagioY_Ore > 100 Then
            Base_TritPlagioY_Ore = 100
        End If
        If Base_PyerPlagioY_Ore > 100 Then
            Base_PyerPlagioY_Ore = 100
        End If
        If Base_MexaPlagioY_Ore > 100 Then
            Base_MexaPlagioY_Ore = 100
        End If

        'Gros on prends le taux de raffinage divisé par 100 fois sa valeur en minerais de base
        Gros_TritPlagioY_Ore = Base_TritPlagioV_Ore * (Base_TritPlagioY_Ore / 100)
        ' Runs after the caps, so the rate used here is at most 100. For a non-negative V the Gros
        ' amount is then no more than its V field; for example, V 1000 at rate 82.5 gives 825.
        Gros_PyerPlagioY_Ore = Base_PyerPlagioV_Ore * (Base_PyerPlagioY_Ore / 100)
        Gros_MexaPlagioY_Ore = Base_MexaPlagioV_Ore * (Base_MexaPlagioY_Ore / 100)

        'Formule de calcul du taux d'extraction par minerais
        Base_TritPlagio5Y_Ore = MStationEquip_Var + (Recycl_Const * (1 + (MRefLvl * 0.02)) * (1 + (MRefEff * 0.04)) * (1 + (MPlagioSkill * 0.05)))
        ' The 5 variant recomputes the identical expression rather than reusing the plain rate, so
        ' its Y fields match the plain ones for the same inputs. Only the 5V source fields differ.
        Base_PyerPlagio5Y_Ore = MStationEquip_Var + (Recycl_Const * (1 + (MRefLvl * 0.02)) * (1 + (MRefEff * 0.04)) * (1 + (MPlagioSkill * 0.05)))
        Base_MexaPlagio5Y_Ore = MStationEquip_Var + (Recycl_Const * (1 + (MRefLvl * 0.02)) * (1 + (MRefEff * 0.04)) * (1 + (MPlagioSkill * 0.05)))

        ' Capping must come before the Gros step below; moving these checks after it would let a
        ' Gros value exceed its 5V source.
        If Base_TritPlagio5Y_Ore > 100 Then
            Base_TritPlagio5Y_Ore = 100
        End If
        If Base_PyerPlagio5Y_Ore > 100 Then
            Base_PyerPlagio5Y_Ore = 100
        End If
        If Base_MexaPlagio5Y_Ore > 100 Then
            Base_MexaPlagio5Y_Ore = 100
        End If

        'Gros on prends le taux de raffinage divisé par 100 fois sa valeur en minerais de base
        Gros_TritPlagio5Y_Ore = Base_TritPlagio5V_Ore * (Base_TritPlagio5Y_Ore / 100)
        ' Reads 5V fields that the caller must already have set; a V of zero simply gives a Gros
        ' of zero.
        Gros_PyerPlagio5Y_Ore = Base_PyerPlagio5V_Ore * (Base_PyerPlagio5Y_Ore / 100)
        Gros_MexaPlagio5Y_Ore = Base_MexaPlagio5V_Ore * (Base_MexaPlagio5Y_Ore / 100)


        'Formule de calcul du taux d'extraction par minerais
        Base_TritPlagio10Y_Ore = MStationEquip_Var + (Recycl_Const * (1 + (MRefLvl * 0.02)) * (1 + (MRefEff * 0.04)) * (1 + (MPlagioSkill * 0.05)))
        ' The 10 variant repeats the calculation with the same inputs, giving the same rate again.
        Base_PyerPlagio10Y_Ore = MStationEquip_Var + (Recycl_Const * (1 + (MRefLvl * 0.02)) * (1 + (MRefEff * 0.04)) * (1 + (MPlagioSkill * 0.05)))
        Base_MexaPlagio10Y_Ore = MStationEquip_Var + (Recycl_Const * (1 + (MRefLvl * 0.02)) * (1 + (MRefEff * 0.04)) * (1 + (MPlagioSkill * 0.05)))

        ' Same cap as the other variants; the capped value stays in the Y field where callers can
        ' read it.
        If Base_TritPlagio10Y_Ore > 100 Then
            Base_TritPlagio10Y_Ore = 100
        End If
        If Base_PyerPlagio10Y_Ore > 100 Then
            Base_PyerPlagio10Y_Ore = 100
        End If
        If Base_MexaPlagio10Y_Ore > 100 Then
            Base_MexaPlagio10Y_Ore = 100
        End If

        'Gros on prends le taux de raffinage divisé par 100 fois sa valeur en minerais de base
        Gros_TritPlagio10Y_Ore = Base_TritPlagio10V_Ore * (Base_TritPlagio10Y_Ore / 100)
        ' The / operator in Visual Basic always divides in floating point, so a rate such as 82.5
        ' becomes 0.825 rather than being truncated.
        Gros_PyerPlagio10Y_Ore = Base_PyerPlagio10V_Ore * (Base_PyerPlagio10Y_Ore / 100)
        Gros_MexaPlagio10Y_Ore = Base_MexaPlagio10V_Ore * (Base_MexaPlagio10Y_Ore / 100)

    End Sub
    ''' <summary>
    ''' Same three-step pattern for the Kern family, covering Trit, Mexa and Iso. MKernSkill is the
    ''' only skill input here, so MPlagioSkill has no effect on these results.
    ''' </summary>
    Public Sub MoteurCalculMKern()

        'Formule de calcul du taux d'extraction par minerais
        Base_TritKernY_Ore = MStationEquip_Var + (Recycl_Const * (1 + (MRefLvl * 0.02)) * (1 + (MRefEff * 0.04)) * (1 + (MKernSkill * 0.05)))
        ' With MKernSkill 0 its factor drops to 1. With Recycl_Const 50 and MRefLvl and MRefEff
        ' also 0, the rate is just MStationEquip_Var + 50.
        Base_MexaKernY_Ore = MStationEquip_Var + (Recycl_Const * (1 + (MRefLvl * 0.02)) * (1 + (MRefEff * 0.04)) * (1 + (MKernSkill * 0.05)))
        Base_IsoKernY_Ore = MStationEquip_Var + (Recycl_Const * (1 + (MRefLvl * 0.02)) * (1 + (MRefEff * 0.04)) * (1 + (MKernSkill * 0.05)))

        ' Each mineral is capped separately even though all three hold the same value at this
        ' point, so the fields stay consistent if one formula is ever changed alone.
        If Base_TritKernY_Ore > 100 Then
            Base_TritKernY_Ore = 100
        End If
        If Base_MexaKernY_Ore > 100 Then
            Base_MexaKernY_Ore = 100
        End If
        If Base_IsoKernY_Ore > 100 Then
            Base_IsoKernY_Ore = 100
        End If

        'Gros on prends le taux de raffinage divisé par 100 fois sa valeur en minerais de base
        Gros_TritKernY_Ore = Base_TritKernV_Ore * (Base_TritKernY_Ore / 100)
        ' Pairs each mineral's capped rate with its own V field; swapping the V names would
        ' silently mix minerals, since the rates are identical.
        Gros_MexaKernY_Ore = Base_MexaKernV_Ore * (Base_MexaKernY_Ore / 100)
        Gros_IsoKernY_Ore = Base_IsoKernV_Ore * (Base_IsoKernY_Ore / 100)

        'Formule de calcul du taux d'extraction par minerais
        Base_TritKern5Y_Ore = MStationEquip_Var + (Recycl_Const * (1 + (MRefLvl * 0.02)) * (1 + (MRefEff * 0.04)) * (1 + (MKernSkill * 0.05)))
        ' Recomputed for the 5 variant from the same shared inputs, so changing an input between
        ' calls changes all three variants together.
        Base_MexaKern5Y_Ore = MStationEquip_Var + (Recycl_Const * (1 + (MRefLvl * 0.02)) * (1 + (MRefEff * 0.04)) * (1 + (MKernSkill * 0.05)))
        Base_IsoKern5Y_Ore = MStationEquip_Var + (Recycl_Const * (1 + (MRefLvl * 0.02)) * (1 + (MRefEff * 0.04)) * (1 + (MKernSkill * 0.05)))

        ' An uncapped sum such as 120 is stored as 100 before the Gros step below uses it.
        If Base_TritKern5Y_Ore > 100 Then
            Base_TritKern5Y_Ore = 100
        End If
        If Base_MexaKern5Y_Ore > 100 Then
            Base_MexaKern5Y_Ore = 100
        End If
        If Base_IsoKern5Y_Ore > 100 Then
            Base_IsoKern5Y_Ore = 100
        End If

        'Gros on prends le taux de raffinage divisé par 100 fois sa valeur en minerais de base
        Gros_TritKern5Y_Ore = Base_TritKern5V_Ore * (Base_TritKern5Y_Ore / 100)
        ' For example, Base_MexaKern5V_Ore 400 at rate 100 gives Gros_MexaKern5Y_Ore 400, the full
        ' source amount.
        Gros_MexaKern5Y_Ore = Base_MexaKern5V_Ore * (Base_MexaKern5Y_Ore / 100)
        Gros_IsoKern5Y_Ore = Base_IsoKern5V_Ore * (Base_IsoKern5Y_Ore / 100)


        'Formule de calcul du taux d'extraction par minerais
        Base_TritKern10Y_Ore = MStationEquip_Var + (Recycl_Const * (1 + (MRefLvl * 0.02)) * (1 + (MRefEff * 0.04)) * (1 + (MKernSkill * 0.05)))
        ' The 10 variant uses the same inputs; only the source and result fields carry the 10 in
        ' their names.
        Base_MexaKern10Y_Ore = MStationEquip_Var + (Recycl_Const * (1 + (MRefLvl * 0.02)) * (1 + (MRefEff * 0.04)) * (1 + (MKernSkill * 0.05)))
        Base_IsoKern10Y_Ore = MStationEquip_Var + (Recycl_Const * (1 + (MRefLvl * 0.02)) * (1 + (MRefEff * 0.04)) * (1 + (MKernSkill * 0.05)))

        ' The cap keeps the 10 variant's rates in line with the plain and 5 variants.
        If Base_TritKern10Y_Ore > 100 Then
            Base_TritKern10Y_Ore = 100
        End If
        If Base_MexaKern10Y_Ore > 100 Then
            Base_MexaKern10Y_Ore = 100
        End If
        If Base_IsoKern10Y_Ore > 100 Then
            Base_IsoKern10Y_Ore = 100
        End If

        'Gros on prends le taux de raffinage divisé par 100 fois sa valeur en minerais de base
        Gros_TritKern10Y_Ore = Base_TritKern10V_Ore * (Base_TritKern10Y_Ore / 100)
        ' These are the last Kern writes; all nine Kern Gros fields are set once this method
        ' returns.
        Gros_MexaKern10Y_Ore = Base_MexaKern10V_Ore * (Base_MexaKern10Y_Ore / 100)
        Gros_IsoKern10Y_Ore = Base_IsoKern10V_Ore * (Base_IsoKern10Y_Ore / 100)

    End Sub

    ''' <summary>
    ''' Omber family for Trit, Pyer and Iso, driven by MOmberSkill; the steps and their required
    ''' order match the Plagio method.
    ''' </summary>
    Public Sub MoteurCalculMOmber()

        'Formule de calcul du taux d'extraction par minerais
        Base_TritOmberY_Ore = MStationEquip_Var + (Recycl_Const * (1 + (MRefLvl * 0.02)) * (1 + (MRefEff * 0.04)) * (1 + (MOmberSkill * 0.05)))
        ' Each skill level adds 5 percent multiplicatively: MOmberSkill 4 gives a factor of 1.20,
        ' and 5 gives 1.25.
        Base_PyerOmberY_Ore = MStationEquip_Var + (Recycl_Const * (1 + (MRefLvl * 0.02)) * (1 + (MRefEff * 0.04)) * (1 + (MOmberSkill * 0.05)))
        Base_IsoOmberY_Ore = MStationEquip_Var + (Recycl_Const * (1 + (MRefLvl * 0.02)) * (1 + (MRefEff * 0.04)) * (1 + (MOmberSkill * 0.05)))

        ' Rates equal to 100 are left as they are; only strictly greater values are replaced.
        If Base_TritOmberY_Ore > 100 Then
            Base_TritOmberY_Ore = 100
        End If
        If Base_PyerOmberY_Ore > 100 Then
            Base_PyerOmberY_Ore = 100
        End If
        If Base_IsoOmberY_Ore > 100 Then
            Base_IsoOmberY_Ore = 100
        End If

        'Gros on prends le taux de raffinage divisé par 100 fois sa valeur en minerais de base
        Gros_TritOmberY_Ore = Base_TritOmberV_Ore * (Base_TritOmberY_Ore / 100)
        ' Gros uses the capped rate, so with V 2000 and an uncapped sum of 110, the result is 2000
        ' rather than 2200.
        Gros_PyerOmberY_Ore = Base_PyerOmberV_Ore * (Base_PyerOmberY_Ore / 100)
        Gros_IsoOmberY_Ore = Base_IsoOmberV_Ore * (Base_IsoOmberY_Ore / 100)

        'Formule de calcul du taux d'extraction par minerais
        Base_TritOmber5Y_Ore = MStationEquip_Var + (Recycl_Const * (1 + (MRefLvl * 0.02)) * (1 + (MRefEff * 0.04)) * (1 + (MOmberSkill * 0.05)))
        ' Recomputed for the 5 variant rather than copied, so it gives the same value as the plain
        ' rate.
        Base_PyerOmber5Y_Ore = MStationEquip_Var + (Recycl_Const * (1 + (MRefLvl * 0.02)) * (1 + (MRefEff * 0.04)) * (1 + (MOmberSkill * 0.05)))
        Base_IsoOmber5Y_Ore = MStationEquip_Var + (Recycl_Const * (1 + (MRefLvl * 0.02)) * (1 + (MRefEff * 0.04)) * (1 + (MOmberSkill * 0.05)))

        ' Must run before the 5 variant's Gros lines so that they read the capped rates.
        If Base_TritOmber5Y_Ore > 100 Then
            Base_TritOmber5Y_Ore = 100
        End If
        If Base_PyerOmber5Y_Ore > 100 Then
            Base_PyerOmber5Y_Ore = 100
        End If
        If Base_IsoOmber5Y_Ore > 100 Then
            Base_IsoOmber5Y_Ore = 100
        End If

        'Gros on prends le taux de raffinage divisé par 100 fois sa valeur en minerais de base
        Gros_TritOmber5Y_Ore = Base_TritOmber5V_Ore * (Base_TritOmber5Y_Ore / 100)
        ' Each Gros field depends only on its own V and Y fields, so the three lines may run in
        ' any order.
        Gros_PyerOmber5Y_Ore = Base_PyerOmber5V_Ore * (Base_PyerOmber5Y_Ore / 100)
        Gros_IsoOmber5Y_Ore = Base_IsoOmber5V_Ore * (Base_IsoOmber5Y_Ore / 100)

        'Formule de calcul du taux d'extraction par minerais
        Base_TritOmber10Y_Ore = MStationEquip_Var + (Recycl_Const * (1 + (MRefLvl * 0.02)) * (1 + (MRefEff * 0.04)) * (1 + (MOmberSkill * 0.05)))
        ' The 10 variant again uses the same inputs and therefore gets the same rate.
        Base_PyerOmber10Y_Ore = MStationEquip_Var + (Recycl_Const * (1 + (MRefLvl * 0.02)) * (1 + (MRefEff * 0.04)) * (1 + (MOmberSkill * 0.05)))
        Base_IsoOmber10Y_Ore = MStationEquip_Var + (Recycl_Const * (1 + (MRefLvl * 0.02)) * (1 + (MRefEff * 0.04)) * (1 + (MOmberSkill * 0.05)))

        ' Same upper cap of 100 as elsewhere in the file.
        If Base_TritOmber10Y_Ore > 100 Then
            Base_TritOmber10Y_Ore = 100
        End If
        If Base_PyerOmber10Y_Ore > 100 Then
            Base_PyerOmber10Y_Ore = 100
        End If
        If Base_IsoOmber10Y_Ore > 100 Then
            Base_IsoOmber10Y_Ore = 100
        End If

        'Gros on prends le taux de raffinage divisé par 100 fois sa valeur en minerais de base
        Gros_TritOmber10Y_Ore = Base_TritOmber10V_Ore * (Base_TritOmber10Y_Ore / 100)
        ' Completes the Omber family; all nine Omber Gros fields are now up to date.
        Gros_PyerOmber10Y_Ore = Base_PyerOmber10V_Ore * (Base_PyerOmber10Y_Ore / 100)
        Gros_IsoOmber10Y_Ore = Base_IsoOmber10V_Ore * (Base_IsoOmber10Y_Ore / 100)

    End Sub
    ''' <summary>
    ''' Jaspet family with five minerals (Trit, Pyer, Mexa, Nocx and Zyd) per variant, all driven by
    ''' MJaspetSkill; the order is the same: rates, caps, then Gros.
    ''' </summary>
    Public Sub MoteurCalculMJaspet()

        'Formule de calcul du taux d'extraction par minerais
        Base_TritJaspetY_Ore = MStationEquip_Var + (Recycl_Const * (1 + (MRefLvl * 0.02)) * (1 + (MRefEff * 0.04)) * (1 + (MJaspetSkill * 0.05)))
        ' MRefEff contributes 4 percent per level: MRefEff 3 gives a factor of 1.12 before the
        ' other factors are applied.
        Base_PyerJaspetY_Ore = MStationEquip_Var + (Recycl_Const * (1 + (MRefLvl * 0.02)) * (1 + (MRefEff * 0.04)) * (1 + (MJaspetSkill * 0.05)))
        Base_MexaJaspetY_Ore = MStationEquip_Var + (Recycl_Const * (1 + (MRefLvl * 0.02)) * (1 + (MRefEff * 0.04)) * (1 + (MJaspetSkill * 0.05)))
        Base_NocxJaspetY_Ore = MStationEquip_Var + (Recycl_Const * (1 + (MRefLvl * 0.02)) * (1 + (MRefEff * 0.04)) * (1 + (MJaspetSkill * 0.05)))
        Base_ZydJaspetY_Ore = MStationEquip_Var + (Recycl_Const * (1 + (MRefLvl * 0.02)) * (1 + (MRefEff * 0.04)) * (1 + (MJaspetSkill * 0.05)))

        ' Five separate caps, one for each Jaspet mineral. Any mineral added to the family needs
        ' its own rate, cap and Gros line.
        If Base_TritJaspetY_Ore > 100 Then
            Base_TritJaspetY_Ore = 100
        End If
        If Base_PyerJaspetY_Ore > 100 Then
            Base_PyerJaspetY_Ore = 100
        End If
        If Base_MexaJaspetY_Ore > 100 Then
            Base_MexaJaspetY_Ore = 100
        End If
        If Base_NocxJaspetY_Ore > 100 Then
            Base_NocxJaspetY_Ore = 100
        End If
        If Base_ZydJaspetY_Ore > 100 Then
            Base_ZydJaspetY_Ore = 100
        End If

        'Gros on prends le taux de raffinage divisé par 100 fois sa valeur en minerais de base
        Gros_TritJaspetY_Ore = Base_TritJaspetV_Ore * (Base_TritJaspetY_Ore / 100)
        ' For example, V 500 at rate 90 gives 450.
        Gros_PyerJaspetY_Ore = Base_PyerJaspetV_Ore * (Base_PyerJaspetY_Ore / 100)
        Gros_MexaJaspetY_Ore = Base_MexaJaspetV_Ore * (Base_MexaJaspetY_Ore / 100)

        ' Nocx and Zyd follow the same rule as the first three Jaspet minerals; the blank lines
        ' around them do not separate any steps.
        Gros_NocxJaspetY_Ore = Base_NocxJaspetV_Ore * (Base_NocxJaspetY_Ore / 100)

        ' Last plain-variant Jaspet output. It reads Base_ZydJaspetV_Ore, which the caller must
        ' have set.
        Gros_ZydJaspetY_Ore = Base_ZydJaspetV_Ore * (Base_ZydJaspetY_Ore / 100)

        'Formule de calcul du taux d'extraction par minerais
        Base_TritJaspet5Y_Ore = MStationEquip_Var + (Recycl_Const * (1 + (MRefLvl * 0.02)) * (1 + (MRefEff * 0.04)) * (1 + (MJaspetSkill * 0.05)))
        ' The 5 variant rates equal the plain ones, because every term of the expression is
        ' unchanged.
        Base_PyerJaspet5Y_Ore = MStationEquip_Var + (Recycl_Const * (1 + (MRefLvl * 0.02)) * (1 + (MRefEff * 0.04)) * (1 + (MJaspetSkill * 0.05)))
        Base_MexaJaspet5Y_Ore = MStationEquip_Var + (Recycl_Const * (1 + (MRefLvl * 0.02)) * (1 + (MRefEff * 0.04)) * (1 + (MJaspetSkill * 0.05)))
        Base_NocxJaspet5Y_Ore = MStationEquip_Var + (Recycl_Const * (1 + (MRefLvl * 0.02)) * (1 + (MRefEff * 0.04)) * (1 + (MJaspetSkill * 0.05)))
        Base_ZydJaspet5Y_Ore = MStationEquip_Var + (Recycl_Const * (1 + (MRefLvl * 0.02)) * (1 + (MRefEff * 0.04)) * (1 + (MJaspetSkill * 0.05)))

        ' All five caps must finish before the Gros lines below run.
        If Base_TritJaspet5Y_Ore > 100 Then
            Base_TritJaspet5Y_Ore = 100
        End If
        If Base_PyerJaspet5Y_Ore > 100 Then
            Base_PyerJaspet5Y_Ore = 100
        End If
        If Base_MexaJaspet5Y_Ore > 100 Then
            Base_MexaJaspet5Y_Ore = 100
        End If
        If Base_NocxJaspet5Y_Ore > 100 Then
            Base_NocxJaspet5Y_Ore = 100
        End If
        If Base_ZydJaspet5Y_Ore > 100 Then
            Base_ZydJaspet5Y_Ore = 100
        End If

        'Gros on prends le taux de raffinage divisé par 100 fois sa valeur en minerais de base
        Gros_TritJaspet5Y_Ore = Base_TritJaspet5V_Ore * (Base_TritJaspet5Y_Ore / 100)
        ' Uses the 5V source fields with the 5Y rates; mixing variants here would pair a rate with
        ' the wrong source amount.
        Gros_PyerJaspet5Y_Ore = Base_PyerJaspet5V_Ore * (Base_PyerJaspet5Y_Ore / 100)
        Gros_MexaJaspet5Y_Ore = Base_MexaJaspet5V_Ore * (Base_MexaJaspet5Y_Ore / 100)

        Gros_NocxJaspet5Y_Ore = Base_NocxJaspet5V_Ore * (Base_NocxJaspet5Y_Ore / 100)

        Gros_ZydJaspet5Y_Ore = Base_ZydJaspet5V_Ore * (Base_ZydJaspet5Y_Ore / 100)

        'Formule de calcul du taux d'extraction par minerais
        Base_TritJaspet10Y_Ore = MStationEquip_Var + (Recycl_Const * (1 + (MRefLvl * 0.02)) * (1 + (MRefEff * 0.04)) * (1 + (MJaspetSkill * 0.05)))
        ' The 10 variant repeats the same five formulas with MJaspetSkill.
        Base_PyerJaspet10Y_Ore = MStationEquip_Var + (Recycl_Const * (1 + (MRefLvl * 0.02)) * (1 + (MRefEff * 0.04)) * (1 + (MJaspetSkill * 0.05)))
        Base_MexaJaspet10Y_Ore = MStationEquip_Var + (Recycl_Const * (1 + (MRefLvl * 0.02)) * (1 + (MRefEff * 0.04)) * (1 + (MJaspetSkill * 0.05)))
        Base_NocxJaspet10Y_Ore = MStationEquip_Var + (Recycl_Const * (1 + (MRefLvl * 0.02)) * (1 + (MRefEff * 0.04)) * (1 + (MJaspetSkill * 0.05)))
        Base_ZydJaspet10Y_Ore = MStationEquip_Var + (Recycl_Const * (1 + (MRefLvl * 0.02)) * (1 + (MRefEff * 0.04)) * (1 + (MJaspetSkill * 0.05)))

        ' The cap applies to each of the five 10 variant rates in turn.
        If Base_TritJaspet10Y_Ore > 100 Then
            Base_TritJaspet10Y_Ore = 100
        End If
        If Base_PyerJaspet10Y_Ore > 100 Then
            Base_PyerJaspet10Y_Ore = 100
        End If
        If Base_MexaJaspet10Y_Ore > 100 Then
            Base_MexaJaspet10Y_Ore = 100
        End If
        If Base_NocxJaspet10Y_Ore > 100 Then
            Base_NocxJaspet10Y_Ore = 100
        End If
        If Base_ZydJaspet10Y_Ore > 100 Then
            Base_ZydJaspet10Y_Ore = 100
        End If


        'Gros on prends le taux de raffinage divisé par 100 fois sa valeur en minerais de base
        Gros_TritJaspet10Y_Ore = Base_TritJaspet10V_Ore * (Base_TritJaspet10Y_Ore / 100)
        ' Completes the 10 variant alongside the lines around it. The Jaspet method writes fifteen
        ' Y fields and fifteen Gros fields in all.
        Gros_PyerJaspet10Y_Ore = Base_PyerJaspet10V_Ore * (Base_PyerJaspet10Y_Ore / 100)
        Gros_MexaJaspet10Y_Ore = Base_MexaJaspet10V_Ore * (Base_MexaJaspet10Y_Ore / 100)

        Gros_NocxJaspet10Y_Ore = Base_NocxJaspet10V_Ore * (Base_NocxJaspet10Y_Ore / 100)

        Gros_ZydJaspet10Y_Ore = Base_ZydJaspet10V_Ore * (Base_ZydJaspet10Y_Ore / 100)

    End Sub
    ''' <summary>
    ''' Hemo family for Trit, Iso, Nocx and Zyd, driven by MHemoSkill. It follows the same rate, cap
    ''' and Gros order as the other methods.
    ''' </summary>
    Public Sub MoteurCalculMHemo()

        'Formule de calcul du taux d'extraction par minerais
        Base_TritHemoY_Ore = MStationEquip_Var + (Recycl_Const * (1 + (MRefLvl * 0.02)) * (1 + (MRefEff * 0.04)) * (1 + (MHemoSkill * 0.05)))
        ' MRefLvl adds 2 percent per level: MRefLvl 5 gives 1.10. With Recycl_Const 50, MRefEff 0
        ' and MHemoSkill 0, the rate is MStationEquip_Var + 55.
        Base_IsoHemoY_Ore = MStationEquip_Var + (Recycl_Const * (1 + (MRefLvl * 0.02)) * (1 + (MRefEff * 0.04)) * (1 + (MHemoSkill * 0.05)))
        Base_NocxHemoY_Ore = MStationEquip_Var + (Recycl_Const * (1 + (MRefLvl * 0.02)) * (1 + (MRefEff * 0.04)) * (1 + (MHemoSkill * 0.05)))
        Base_ZydHemoY_Ore = MStationEquip_Var + (Recycl_Const * (1 + (MRefLvl * 0.02)) * (1 + (MRefEff * 0.04)) * (1 + (MHemoSkill * 0.05)))

        ' Four caps for the four Hemo minerals; none of them touches the Gros fields.
        If Base_TritHemoY_Ore > 100 Then
            Base_TritHemoY_Ore = 100
        End If
        If Base_IsoHemoY_Ore > 100 Then
            Base_IsoHemoY_Ore = 100
        End If
        If Base_NocxHemoY_Ore > 100 Then
            Base_NocxHemoY_Ore = 100
        End If
        If Base_ZydHemoY_Ore > 100 Then
            Base_ZydHemoY_Ore = 100
        End If

        'Gros on prends le taux de raffinage divisé par 100 fois sa valeur en minerais de base
        Gros_TritHemoY_Ore = Base_TritHemoV_Ore * (Base_TritHemoY_Ore / 100)
        ' Rate 100 passes the full V amount through, and a rate of 50 halves it.
        Gros_IsoHemoY_Ore = Base_IsoHemoV_Ore * (Base_IsoHemoY_Ore / 100)
        Gros_NocxHemoY_Ore = Base_NocxHemoV_Ore * (Base_NocxHemoY_Ore / 100)
        Gros_ZydHemoY_Ore = Base_ZydHemoV_Ore * (Base_ZydHemoY_Ore / 100)

        'Formule de calcul du taux d'extraction par minerais
        Base_TritHemo5Y_Ore = MStationEquip_Var + (Recycl_Const * (1 + (MRefLvl * 0.02)) * (1 + (MRefEff * 0.04)) * (1 + (MHemoSkill * 0.05)))
        ' The 5 variant uses the same shared inputs and so gets the same rate.
        Base_IsoHemo5Y_Ore = MStationEquip_Var + (Recycl_Const * (1 + (MRefLvl * 0.02)) * (1 + (MRefEff * 0.04)) * (1 + (MHemoSkill * 0.05)))
        Base_NocxHemo5Y_Ore = MStationEquip_Var + (Recycl_Const * (1 + (MRefLvl * 0.02)) * (1 + (MRefEff * 0.04)) * (1 + (MHemoSkill * 0.05)))
        Base_ZydHemo5Y_Ore = MStationEquip_Var + (Recycl_Const * (1 + (MRefLvl * 0.02)) * (1 + (MRefEff * 0.04)) * (1 + (MHemoSkill * 0.05)))

        ' Caps must come before the 5 variant's Gros lines that read these fields.
        If Base_TritHemo5Y_Ore > 100 Then
            Base_TritHemo5Y_Ore = 100
        End If
        If Base_IsoHemo5Y_Ore > 100 Then
            Base_IsoHemo5Y_Ore = 100
        End If
        If Base_NocxHemo5Y_Ore > 100 Then
            Base_NocxHemo5Y_Ore = 100
        End If
        If Base_ZydHemo5Y_Ore > 100 Then
            Base_ZydHemo5Y_Ore = 100
        End If

        'Gros on prends le taux de raffinage divisé par 100 fois sa valeur en minerais de base
        Gros_TritHemo5Y_Ore = Base_TritHemo5V_Ore * (Base_TritHemo5Y_Ore / 100)
        ' Reads the 5V source fields, which the caller must have set beforehand.
        Gros_IsoHemo5Y_Ore = Base_IsoHemo5V_Ore * (Base_IsoHemo5Y_Ore / 100)
        Gros_NocxHemo5Y_Ore = Base_NocxHemo5V_Ore * (Base_NocxHemo5Y_Ore / 100)
        Gros_ZydHemo5Y_Ore = Base_ZydHemo5V_Ore * (Base_ZydHemo5Y_Ore / 100)

        'Formule de calcul du taux d'extraction par minerais
        Base_TritHemo10Y_Ore = MStationEquip_Var + (Recycl_Const * (1 + (MRefLvl * 0.02)) * (1 + (MRefEff * 0.04)) * (1 + (MHemoSkill * 0.05)))
        ' The 10 variant is identical in form and uses the same inputs.
        Base_IsoHemo10Y_Ore = MStationEquip_Var + (Recycl_Const * (1 + (MRefLvl * 0.02)) * (1 + (MRefEff * 0.04)) * (1 + (MHemoSkill * 0.05)))
        Base_NocxHemo10Y_Ore = MStationEquip_Var + (Recycl_Const * (1 + (MRefLvl * 0.02)) * (1 + (MRefEff * 0.04)) * (1 + (MHemoSkill * 0.05)))
        Base_ZydHemo10Y_Ore = MStationEquip_Var + (Recycl_Const * (1 + (MRefLvl * 0.02)) * (1 + (MRefEff * 0.04)) * (1 + (MHemoSkill * 0.05)))

        ' This is the final set of caps in the file, at the same upper bound of 100.
        If Base_TritHemo10Y_Ore > 100 Then
            Base_TritHemo10Y_Ore = 100
        End If
        If Base_IsoHemo10Y_Ore > 100 Then
            Base_IsoHemo10Y_Ore = 100
        End If
        If Base_NocxHemo10Y_Ore > 100 Then
            Base_NocxHemo10Y_Ore = 100
        End If
        If Base_ZydHemo10Y_Ore > 100 Then
            Base_ZydHemo10Y_Ore = 100
        End If

        'Gros on prends le taux de raffinage divisé par 100 fois sa valeur en minerais de base
        Gros_TritHemo10Y_Ore = Base_TritHemo10V_Ore * (Base_TritHemo10Y_Ore / 100)
        ' Last Hemo outputs. The method, like the others in the file, leaves every result in form
        ' fields and returns nothing.
        Gros_IsoHemo10Y_Ore = Base_IsoHemo10V_Ore * (Base_IsoHemo10Y_Ore / 100)
        Gros_NocxHemo10Y_Ore = Base_NocxHemo10V_Ore * (Base_NocxHemo10Y_Ore / 100)
        Gros_ZydHemo10Y_Ore = Base_ZydHemo10V_Ore * (Base_ZydHemo10Y_Ore / 100)

    End Sub


End Class
