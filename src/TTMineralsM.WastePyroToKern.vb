' Converts quantities held in Var for three ore families (Pyro, Plagio, Kern) into totals for
' eight minerals, with one Sub per family using the same formula. Each Sub first calls
' MoteurCalculWasteMulti1. For each of three variants (suffixes 0, 5 and 10) it then scales the
' variant's per-unit mineral amounts by the BaseWasteY percentage, multiplies by the number of
' whole FinalRef-sized units in the variant's quantity, and reduces the result by the FeeWaste
' percentage. The three variant results are added per mineral. All inputs and outputs go through
' the shared Var object, and each Sub writes its own set of MW fields.
Partial Public Class TTMineralsM
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the eight MW...Pyro fields by overwriting them, not adding to them, so repeated calls
    ''' with unchanged inputs give the same totals.
    ''' </summary>
    Public Sub CalculWasteMPyro()

        ' Runs before any Var value below is read, so if it sets any of these inputs, the formulas
        ' see its results; moving it after the reads would change that.
        MoteurCalculWasteMulti1()

        ' The Base locals hold per-unit mineral amounts after the BaseWasteY percentage, and the
        ' Wax locals hold each variant's contribution after batching and fee. Suffix 0, 5 or 10
        ' ties each local to the matching V_Ore, 5V_Ore or 10V_Ore field and quantity field.
        Dim BaseTrit0, BasePyer0, BaseMexa0, BaseNocx0, BaseIso0, BaseZyd0, BaseMega0, BaseMorph0 As Double
        Dim BaseTrit5, BasePyer5, BaseMexa5, BaseNocx5, BaseIso5, BaseZyd5, BaseMega5, BaseMorph5 As Double
        Dim BaseTrit10, BasePyer10, BaseMexa10, BaseNocx10, BaseIso10, BaseZyd10, BaseMega10, BaseMorph10 As Double
        Dim WaxTrit0, WaxPyer0, WaxMexa0, WaxNocx0, WaxIso0, WaxZyd0, WaxMega0, WaxMorph0 As Double
        Dim WaxTrit5, WaxPyer5, WaxMexa5, WaxNocx5, WaxIso5, WaxZyd5, WaxMega5, WaxMorph5 As Double
        Dim WaxTrit10, WaxPyer10, WaxMexa10, WaxNocx10, WaxIso10, WaxZyd10, WaxMega10, WaxMorph10 As Double

        ' BaseWasteY is applied as a percentage, e.g. Base_TritPyroV_Ore = 400 with BaseWasteY =
        ' 50 gives BaseTrit0 = 400 * 0.5 = 200; a BaseWasteY of 0 zeroes every mineral for every
        ' variant.
        BaseTrit0 = Var.Base_TritPyroV_Ore * (Var.BaseWasteY / 100)
        BasePyer0 = Var.Base_PyerPyroV_Ore * (Var.BaseWasteY / 100)
        BaseMexa0 = Var.Base_MexaPyroV_Ore * (Var.BaseWasteY / 100)
        BaseNocx0 = Var.Base_NocxPyroV_Ore * (Var.BaseWasteY / 100)
        BaseIso0 = Var.Base_IsoPyroV_Ore * (Var.BaseWasteY / 100)
        BaseZyd0 = Var.Base_ZydPyroV_Ore * (Var.BaseWasteY / 100)
        BaseMega0 = Var.Base_MegaPyroV_Ore * (Var.BaseWasteY / 100)
        BaseMorph0 = Var.Base_MorphPyroV_Ore * (Var.BaseWasteY / 100)

        ' The inner Int drops the fraction of the quantity and the outer Int keeps only whole
        ' multiples of FinalPyroRef, so any remainder yields nothing. Example: MPyro0 = 1050.7 and
        ' FinalPyroRef = 100 give Int(1050.7) = 1050, then 10.5, then 10 units; with BaseTrit0 =
        ' 200 and FeeWaste = 5, WaxTrit0 = 10 * 200 * 0.95 = 1900. A quantity below FinalPyroRef
        ' gives 0 for every mineral of this variant.
        WaxTrit0 = Int(Int(Var.MPyro0) / Var.FinalPyroRef) * BaseTrit0 * (1 - Var.FeeWaste / 100)
        WaxPyer0 = Int(Int(Var.MPyro0) / Var.FinalPyroRef) * BasePyer0 * (1 - Var.FeeWaste / 100)
        WaxMexa0 = Int(Int(Var.MPyro0) / Var.FinalPyroRef) * BaseMexa0 * (1 - Var.FeeWaste / 100)
        WaxNocx0 = Int(Int(Var.MPyro0) / Var.FinalPyroRef) * BaseNocx0 * (1 - Var.FeeWaste / 100)
        WaxIso0 = Int(Int(Var.MPyro0) / Var.FinalPyroRef) * BaseIso0 * (1 - Var.FeeWaste / 100)
        WaxZyd0 = Int(Int(Var.MPyro0) / Var.FinalPyroRef) * BaseZyd0 * (1 - Var.FeeWaste / 100)
        WaxMega0 = Int(Int(Var.MPyro0) / Var.FinalPyroRef) * BaseMega0 * (1 - Var.FeeWaste / 100)
        WaxMorph0 = Int(Int(Var.MPyro0) / Var.FinalPyroRef) * BaseMorph0 * (1 - Var.FeeWaste / 100)

        ' Same scaling for the 5 variant, reading its own Pyro5V_Ore amounts, while BaseWasteY is
        ' shared by every variant and family.
        BaseTrit5 = Var.Base_TritPyro5V_Ore * (Var.BaseWasteY / 100)
        BasePyer5 = Var.Base_PyerPyro5V_Ore * (Var.BaseWasteY / 100)
        BaseMexa5 = Var.Base_MexaPyro5V_Ore * (Var.BaseWasteY / 100)
        BaseNocx5 = Var.Base_NocxPyro5V_Ore * (Var.BaseWasteY / 100)
        BaseIso5 = Var.Base_IsoPyro5V_Ore * (Var.BaseWasteY / 100)
        BaseZyd5 = Var.Base_ZydPyro5V_Ore * (Var.BaseWasteY / 100)
        BaseMega5 = Var.Base_MegaPyro5V_Ore * (Var.BaseWasteY / 100)
        BaseMorph5 = Var.Base_MorphPyro5V_Ore * (Var.BaseWasteY / 100)

        ' The 5 variant uses the same FinalPyroRef unit size as the other variants, and only the
        ' quantity, MPyro5, differs. A FeeWaste of 100 cancels the yield entirely, and a larger
        ' value makes it negative.
        WaxTrit5 = Int(Int(Var.MPyro5) / Var.FinalPyroRef) * BaseTrit5 * (1 - Var.FeeWaste / 100)
        WaxPyer5 = Int(Int(Var.MPyro5) / Var.FinalPyroRef) * BasePyer5 * (1 - Var.FeeWaste / 100)
        WaxMexa5 = Int(Int(Var.MPyro5) / Var.FinalPyroRef) * BaseMexa5 * (1 - Var.FeeWaste / 100)
        WaxNocx5 = Int(Int(Var.MPyro5) / Var.FinalPyroRef) * BaseNocx5 * (1 - Var.FeeWaste / 100)
        WaxIso5 = Int(Int(Var.MPyro5) / Var.FinalPyroRef) * BaseIso5 * (1 - Var.FeeWaste / 100)
        WaxZyd5 = Int(Int(Var.MPyro5) / Var.FinalPyroRef) * BaseZyd5 * (1 - Var.FeeWaste / 100)
        WaxMega5 = Int(Int(Var.MPyro5) / Var.FinalPyroRef) * BaseMega5 * (1 - Var.FeeWaste / 100)
        WaxMorph5 = Int(Int(Var.MPyro5) / Var.FinalPyroRef) * BaseMorph5 * (1 - Var.FeeWaste / 100)

        ' Per-unit amounts for the 10 variant come from the Pyro10V_Ore fields.
        BaseTrit10 = Var.Base_TritPyro10V_Ore * (Var.BaseWasteY / 100)
        BasePyer10 = Var.Base_PyerPyro10V_Ore * (Var.BaseWasteY / 100)
        BaseMexa10 = Var.Base_MexaPyro10V_Ore * (Var.BaseWasteY / 100)
        BaseNocx10 = Var.Base_NocxPyro10V_Ore * (Var.BaseWasteY / 100)
        BaseIso10 = Var.Base_IsoPyro10V_Ore * (Var.BaseWasteY / 100)
        BaseZyd10 = Var.Base_ZydPyro10V_Ore * (Var.BaseWasteY / 100)
        BaseMega10 = Var.Base_MegaPyro10V_Ore * (Var.BaseWasteY / 100)
        BaseMorph10 = Var.Base_MorphPyro10V_Ore * (Var.BaseWasteY / 100)

        ' A zero MPyro10 makes every line here 0, so the totals below then come from the other two
        ' variants alone.
        WaxTrit10 = Int(Int(Var.MPyro10) / Var.FinalPyroRef) * BaseTrit10 * (1 - Var.FeeWaste / 100)
        WaxPyer10 = Int(Int(Var.MPyro10) / Var.FinalPyroRef) * BasePyer10 * (1 - Var.FeeWaste / 100)
        WaxMexa10 = Int(Int(Var.MPyro10) / Var.FinalPyroRef) * BaseMexa10 * (1 - Var.FeeWaste / 100)
        WaxNocx10 = Int(Int(Var.MPyro10) / Var.FinalPyroRef) * BaseNocx10 * (1 - Var.FeeWaste / 100)
        WaxIso10 = Int(Int(Var.MPyro10) / Var.FinalPyroRef) * BaseIso10 * (1 - Var.FeeWaste / 100)
        WaxZyd10 = Int(Int(Var.MPyro10) / Var.FinalPyroRef) * BaseZyd10 * (1 - Var.FeeWaste / 100)
        WaxMega10 = Int(Int(Var.MPyro10) / Var.FinalPyroRef) * BaseMega10 * (1 - Var.FeeWaste / 100)
        WaxMorph10 = Int(Int(Var.MPyro10) / Var.FinalPyroRef) * BaseMorph10 * (1 - Var.FeeWaste / 100)

        ' Each total is a plain Double sum with no rounding, so fractional contributions such as
        ' 1900.5 reach the MW fields unchanged.
        Var.MWTritPyro = WaxTrit0 + WaxTrit5 + WaxTrit10
        Var.MWPyerPyro = WaxPyer0 + WaxPyer5 + WaxPyer10
        Var.MWMexaPyro = WaxMexa0 + WaxMexa5 + WaxMexa10
        Var.MWNocxPyro = WaxNocx0 + WaxNocx5 + WaxNocx10
        Var.MWIsoPyro = WaxIso0 + WaxIso5 + WaxIso10
        Var.MWZydPyro = WaxZyd0 + WaxZyd5 + WaxZyd10
        Var.MWMegaPyro = WaxMega0 + WaxMega5 + WaxMega10
        Var.MWMorphPyro = WaxMorph0 + WaxMorph5 + WaxMorph10

    End Sub

    ''' <summary>
    ''' Same calculation as CalculWasteMPyro, applied to the Plagio base fields, MPlagio0/5/10 and
    ''' FinalPlagioRef, and written to the MW...Plagio fields. A change to the formula has to be
    ''' repeated in all three Subs for the families to stay consistent.
    ''' </summary>
    Public Sub CalculWasteMPlagio()

        ' Called ahead of the reads for the same reason as in the Pyro calculation.
        MoteurCalculWasteMulti1()

        Dim BaseTrit0, BasePyer0, BaseMexa0, BaseNocx0, BaseIso0, BaseZyd0, BaseMega0, BaseMorph0 As Double
        Dim BaseTrit5, BasePyer5, BaseMexa5, BaseNocx5, BaseIso5, BaseZyd5, BaseMega5, BaseMorph5 As Double
        Dim BaseTrit10, BasePyer10, BaseMexa10, BaseNocx10, BaseIso10, BaseZyd10, BaseMega10, BaseMorph10 As Double
        Dim WaxTrit0, WaxPyer0, WaxMexa0, WaxNocx0, WaxIso0, WaxZyd0, WaxMega0, WaxMorph0 As Double
        Dim WaxTrit5, WaxPyer5, WaxMexa5, WaxNocx5, WaxIso5, WaxZyd5, WaxMega5, WaxMorph5 As Double
        Dim WaxTrit10, WaxPyer10, WaxMexa10, WaxNocx10, WaxIso10, WaxZyd10, WaxMega10, WaxMorph10 As Double

        ' BaseWasteY and FeeWaste are the same fields the Pyro and Kern calculations use, so
        ' changing either one shifts all three families together.
        BaseTrit0 = Var.Base_TritPlagioV_Ore * (Var.BaseWasteY / 100)
        BasePyer0 = Var.Base_PyerPlagioV_Ore * (Var.BaseWasteY / 100)
        BaseMexa0 = Var.Base_MexaPlagioV_Ore * (Var.BaseWasteY / 100)
        BaseNocx0 = Var.Base_NocxPlagioV_Ore * (Var.BaseWasteY / 100)
        BaseIso0 = Var.Base_IsoPlagioV_Ore * (Var.BaseWasteY / 100)
        BaseZyd0 = Var.Base_ZydPlagioV_Ore * (Var.BaseWasteY / 100)
        BaseMega0 = Var.Base_MegaPlagioV_Ore * (Var.BaseWasteY / 100)
        BaseMorph0 = Var.Base_MorphPlagioV_Ore * (Var.BaseWasteY / 100)

        ' Whole units again, e.g. MPlagio0 = 99.9 with FinalPlagioRef = 100 gives Int(99.9) = 99,
        ' then 0.99, which truncates to 0, so this variant adds nothing even though it is just
        ' short of one unit.
        WaxTrit0 = Int(Int(Var.MPlagio0) / Var.FinalPlagioRef) * BaseTrit0 * (1 - Var.FeeWaste / 100)
        WaxPyer0 = Int(Int(Var.MPlagio0) / Var.FinalPlagioRef) * BasePyer0 * (1 - Var.FeeWaste / 100)
        WaxMexa0 = Int(Int(Var.MPlagio0) / Var.FinalPlagioRef) * BaseMexa0 * (1 - Var.FeeWaste / 100)
        WaxNocx0 = Int(Int(Var.MPlagio0) / Var.FinalPlagioRef) * BaseNocx0 * (1 - Var.FeeWaste / 100)
        WaxIso0 = Int(Int(Var.MPlagio0) / Var.FinalPlagioRef) * BaseIso0 * (1 - Var.FeeWaste / 100)
        WaxZyd0 = Int(Int(Var.MPlagio0) / Var.FinalPlagioRef) * BaseZyd0 * (1 - Var.FeeWaste / 100)
        WaxMega0 = Int(Int(Var.MPlagio0) / Var.FinalPlagioRef) * BaseMega0 * (1 - Var.FeeWaste / 100)
        WaxMorph0 = Int(Int(Var.MPlagio0) / Var.FinalPlagioRef) * BaseMorph0 * (1 - Var.FeeWaste / 100)

        ' Per-unit amounts for the 5 variant come from the Plagio5V_Ore fields.
        BaseTrit5 = Var.Base_TritPlagio5V_Ore * (Var.BaseWasteY / 100)
        BasePyer5 = Var.Base_PyerPlagio5V_Ore * (Var.BaseWasteY / 100)
        BaseMexa5 = Var.Base_MexaPlagio5V_Ore * (Var.BaseWasteY / 100)
        BaseNocx5 = Var.Base_NocxPlagio5V_Ore * (Var.BaseWasteY / 100)
        BaseIso5 = Var.Base_IsoPlagio5V_Ore * (Var.BaseWasteY / 100)
        BaseZyd5 = Var.Base_ZydPlagio5V_Ore * (Var.BaseWasteY / 100)
        BaseMega5 = Var.Base_MegaPlagio5V_Ore * (Var.BaseWasteY / 100)
        BaseMorph5 = Var.Base_MorphPlagio5V_Ore * (Var.BaseWasteY / 100)

        ' Uses MPlagio5 with the shared FinalPlagioRef; the fee factor is identical for all eight
        ' minerals, so their ratios match those of the base amounts.
        WaxTrit5 = Int(Int(Var.MPlagio5) / Var.FinalPlagioRef) * BaseTrit5 * (1 - Var.FeeWaste / 100)
        WaxPyer5 = Int(Int(Var.MPlagio5) / Var.FinalPlagioRef) * BasePyer5 * (1 - Var.FeeWaste / 100)
        WaxMexa5 = Int(Int(Var.MPlagio5) / Var.FinalPlagioRef) * BaseMexa5 * (1 - Var.FeeWaste / 100)
        WaxNocx5 = Int(Int(Var.MPlagio5) / Var.FinalPlagioRef) * BaseNocx5 * (1 - Var.FeeWaste / 100)
        WaxIso5 = Int(Int(Var.MPlagio5) / Var.FinalPlagioRef) * BaseIso5 * (1 - Var.FeeWaste / 100)
        WaxZyd5 = Int(Int(Var.MPlagio5) / Var.FinalPlagioRef) * BaseZyd5 * (1 - Var.FeeWaste / 100)
        WaxMega5 = Int(Int(Var.MPlagio5) / Var.FinalPlagioRef) * BaseMega5 * (1 - Var.FeeWaste / 100)
        WaxMorph5 = Int(Int(Var.MPlagio5) / Var.FinalPlagioRef) * BaseMorph5 * (1 - Var.FeeWaste / 100)

        ' Per-unit amounts for the 10 variant come from the Plagio10V_Ore fields.
        BaseTrit10 = Var.Base_TritPlagio10V_Ore * (Var.BaseWasteY / 100)
        BasePyer10 = Var.Base_PyerPlagio10V_Ore * (Var.BaseWasteY / 100)
        BaseMexa10 = Var.Base_MexaPlagio10V_Ore * (Var.BaseWasteY / 100)
        BaseNocx10 = Var.Base_NocxPlagio10V_Ore * (Var.BaseWasteY / 100)
        BaseIso10 = Var.Base_IsoPlagio10V_Ore * (Var.BaseWasteY / 100)
        BaseZyd10 = Var.Base_ZydPlagio10V_Ore * (Var.BaseWasteY / 100)
        BaseMega10 = Var.Base_MegaPlagio10V_Ore * (Var.BaseWasteY / 100)
        BaseMorph10 = Var.Base_MorphPlagio10V_Ore * (Var.BaseWasteY / 100)

        ' The unit count is recomputed on every line, but with the same inputs it is the same for
        ' all eight minerals of this variant.
        WaxTrit10 = Int(Int(Var.MPlagio10) / Var.FinalPlagioRef) * BaseTrit10 * (1 - Var.FeeWaste / 100)
        WaxPyer10 = Int(Int(Var.MPlagio10) / Var.FinalPlagioRef) * BasePyer10 * (1 - Var.FeeWaste / 100)
        WaxMexa10 = Int(Int(Var.MPlagio10) / Var.FinalPlagioRef) * BaseMexa10 * (1 - Var.FeeWaste / 100)
        WaxNocx10 = Int(Int(Var.MPlagio10) / Var.FinalPlagioRef) * BaseNocx10 * (1 - Var.FeeWaste / 100)
        WaxIso10 = Int(Int(Var.MPlagio10) / Var.FinalPlagioRef) * BaseIso10 * (1 - Var.FeeWaste / 100)
        WaxZyd10 = Int(Int(Var.MPlagio10) / Var.FinalPlagioRef) * BaseZyd10 * (1 - Var.FeeWaste / 100)
        WaxMega10 = Int(Int(Var.MPlagio10) / Var.FinalPlagioRef) * BaseMega10 * (1 - Var.FeeWaste / 100)
        WaxMorph10 = Int(Int(Var.MPlagio10) / Var.FinalPlagioRef) * BaseMorph10 * (1 - Var.FeeWaste / 100)

        ' Overwrites the Plagio totals, so values left from an earlier call are discarded, not
        ' accumulated.
        Var.MWTritPlagio = WaxTrit0 + WaxTrit5 + WaxTrit10
        Var.MWPyerPlagio = WaxPyer0 + WaxPyer5 + WaxPyer10
        Var.MWMexaPlagio = WaxMexa0 + WaxMexa5 + WaxMexa10
        Var.MWNocxPlagio = WaxNocx0 + WaxNocx5 + WaxNocx10
        Var.MWIsoPlagio = WaxIso0 + WaxIso5 + WaxIso10
        Var.MWZydPlagio = WaxZyd0 + WaxZyd5 + WaxZyd10
        Var.MWMegaPlagio = WaxMega0 + WaxMega5 + WaxMega10
        Var.MWMorphPlagio = WaxMorph0 + WaxMorph5 + WaxMorph10

    End Sub

    ''' <summary>
    ''' Kern version of the same calculation, reading the Kern base fields, MKern0/5/10 and
    ''' FinalKernRef, and writing the MW...Kern fields. Its outputs do not overlap those of the Pyro
    ''' or Plagio Subs.
    ''' </summary>
    Public Sub CalculWasteMKern()

        ' Runs first, as in the other two Subs, so the Kern inputs are read only after it returns.
        MoteurCalculWasteMulti1()

        Dim BaseTrit0, BasePyer0, BaseMexa0, BaseNocx0, BaseIso0, BaseZyd0, BaseMega0, BaseMorph0 As Double
        Dim BaseTrit5, BasePyer5, BaseMexa5, BaseNocx5, BaseIso5, BaseZyd5, BaseMega5, BaseMorph5 As Double
        Dim BaseTrit10, BasePyer10, BaseMexa10, BaseNocx10, BaseIso10, BaseZyd10, BaseMega10, BaseMorph10 As Double
        Dim WaxTrit0, WaxPyer0, WaxMexa0, WaxNocx0, WaxIso0, WaxZyd0, WaxMega0, WaxMorph0 As Double
        Dim WaxTrit5, WaxPyer5, WaxMexa5, WaxNocx5, WaxIso5, WaxZyd5, WaxMega5, WaxMorph5 As Double
        Dim WaxTrit10, WaxPyer10, WaxMexa10, WaxNocx10, WaxIso10, WaxZyd10, WaxMega10, WaxMorph10 As Double

        ' Example: Base_IsoKernV_Ore = 80 with BaseWasteY = 25 gives BaseIso0 = 80 * 0.25 = 20.
        BaseTrit0 = Var.Base_TritKernV_Ore * (Var.BaseWasteY / 100)
        BasePyer0 = Var.Base_PyerKernV_Ore * (Var.BaseWasteY / 100)
        BaseMexa0 = Var.Base_MexaKernV_Ore * (Var.BaseWasteY / 100)
        BaseNocx0 = Var.Base_NocxKernV_Ore * (Var.BaseWasteY / 100)
        BaseIso0 = Var.Base_IsoKernV_Ore * (Var.BaseWasteY / 100)
        BaseZyd0 = Var.Base_ZydKernV_Ore * (Var.BaseWasteY / 100)
        BaseMega0 = Var.Base_MegaKernV_Ore * (Var.BaseWasteY / 100)
        BaseMorph0 = Var.Base_MorphKernV_Ore * (Var.BaseWasteY / 100)

        ' MKern0 = 350 with FinalKernRef = 100 gives 3 whole units, and the 50 left over is
        ' dropped; with BaseIso0 = 20 and FeeWaste = 10, WaxIso0 = 3 * 20 * 0.9 = 54.
        WaxTrit0 = Int(Int(Var.MKern0) / Var.FinalKernRef) * BaseTrit0 * (1 - Var.FeeWaste / 100)
        WaxPyer0 = Int(Int(Var.MKern0) / Var.FinalKernRef) * BasePyer0 * (1 - Var.FeeWaste / 100)
        WaxMexa0 = Int(Int(Var.MKern0) / Var.FinalKernRef) * BaseMexa0 * (1 - Var.FeeWaste / 100)
        WaxNocx0 = Int(Int(Var.MKern0) / Var.FinalKernRef) * BaseNocx0 * (1 - Var.FeeWaste / 100)
        WaxIso0 = Int(Int(Var.MKern0) / Var.FinalKernRef) * BaseIso0 * (1 - Var.FeeWaste / 100)
        WaxZyd0 = Int(Int(Var.MKern0) / Var.FinalKernRef) * BaseZyd0 * (1 - Var.FeeWaste / 100)
        WaxMega0 = Int(Int(Var.MKern0) / Var.FinalKernRef) * BaseMega0 * (1 - Var.FeeWaste / 100)
        WaxMorph0 = Int(Int(Var.MKern0) / Var.FinalKernRef) * BaseMorph0 * (1 - Var.FeeWaste / 100)

        ' Per-unit amounts for the 5 variant come from the Kern5V_Ore fields.
        BaseTrit5 = Var.Base_TritKern5V_Ore * (Var.BaseWasteY / 100)
        BasePyer5 = Var.Base_PyerKern5V_Ore * (Var.BaseWasteY / 100)
        BaseMexa5 = Var.Base_MexaKern5V_Ore * (Var.BaseWasteY / 100)
        BaseNocx5 = Var.Base_NocxKern5V_Ore * (Var.BaseWasteY / 100)
        BaseIso5 = Var.Base_IsoKern5V_Ore * (Var.BaseWasteY / 100)
        BaseZyd5 = Var.Base_ZydKern5V_Ore * (Var.BaseWasteY / 100)
        BaseMega5 = Var.Base_MegaKern5V_Ore * (Var.BaseWasteY / 100)
        BaseMorph5 = Var.Base_MorphKern5V_Ore * (Var.BaseWasteY / 100)

        ' The unit count for the 5 variant is taken from MKern5 with the shared FinalKernRef.
        WaxTrit5 = Int(Int(Var.MKern5) / Var.FinalKernRef) * BaseTrit5 * (1 - Var.FeeWaste / 100)
        WaxPyer5 = Int(Int(Var.MKern5) / Var.FinalKernRef) * BasePyer5 * (1 - Var.FeeWaste / 100)
        WaxMexa5 = Int(Int(Var.MKern5) / Var.FinalKernRef) * BaseMexa5 * (1 - Var.FeeWaste / 100)
        WaxNocx5 = Int(Int(Var.MKern5) / Var.FinalKernRef) * BaseNocx5 * (1 - Var.FeeWaste / 100)
        WaxIso5 = Int(Int(Var.MKern5) / Var.FinalKernRef) * BaseIso5 * (1 - Var.FeeWaste / 100)
        WaxZyd5 = Int(Int(Var.MKern5) / Var.FinalKernRef) * BaseZyd5 * (1 - Var.FeeWaste / 100)
        WaxMega5 = Int(Int(Var.MKern5) / Var.FinalKernRef) * BaseMega5 * (1 - Var.FeeWaste / 100)
        WaxMorph5 = Int(Int(Var.MKern5) / Var.FinalKernRef) * BaseMorph5 * (1 - Var.FeeWaste / 100)

        ' Per-unit amounts for the 10 variant come from the Kern10V_Ore fields.
        BaseTrit10 = Var.Base_TritKern10V_Ore * (Var.BaseWasteY / 100)
        BasePyer10 = Var.Base_PyerKern10V_Ore * (Var.BaseWasteY / 100)
        BaseMexa10 = Var.Base_MexaKern10V_Ore * (Var.BaseWasteY / 100)
        BaseNocx10 = Var.Base_NocxKern10V_Ore * (Var.BaseWasteY / 100)
        BaseIso10 = Var.Base_IsoKern10V_Ore * (Var.BaseWasteY / 100)
        BaseZyd10 = Var.Base_ZydKern10V_Ore * (Var.BaseWasteY / 100)
        BaseMega10 = Var.Base_MegaKern10V_Ore * (Var.BaseWasteY / 100)
        BaseMorph10 = Var.Base_MorphKern10V_Ore * (Var.BaseWasteY / 100)

        ' The unit count for the 10 variant is taken from MKern10, so this is the last variant
        ' folded into the totals.
        WaxTrit10 = Int(Int(Var.MKern10) / Var.FinalKernRef) * BaseTrit10 * (1 - Var.FeeWaste / 100)
        WaxPyer10 = Int(Int(Var.MKern10) / Var.FinalKernRef) * BasePyer10 * (1 - Var.FeeWaste / 100)
        WaxMexa10 = Int(Int(Var.MKern10) / Var.FinalKernRef) * BaseMexa10 * (1 - Var.FeeWaste / 100)
        WaxNocx10 = Int(Int(Var.MKern10) / Var.FinalKernRef) * BaseNocx10 * (1 - Var.FeeWaste / 100)
        WaxIso10 = Int(Int(Var.MKern10) / Var.FinalKernRef) * BaseIso10 * (1 - Var.FeeWaste / 100)
        WaxZyd10 = Int(Int(Var.MKern10) / Var.FinalKernRef) * BaseZyd10 * (1 - Var.FeeWaste / 100)
        WaxMega10 = Int(Int(Var.MKern10) / Var.FinalKernRef) * BaseMega10 * (1 - Var.FeeWaste / 100)
        WaxMorph10 = Int(Int(Var.MKern10) / Var.FinalKernRef) * BaseMorph10 * (1 - Var.FeeWaste / 100)

        ' Kern totals are sums over the three variants, e.g. WaxIso0 = 54 with WaxIso5 = 0 and
        ' WaxIso10 = 18 sets MWIsoKern to 72.
        Var.MWTritKern = WaxTrit0 + WaxTrit5 + WaxTrit10
        Var.MWPyerKern = WaxPyer0 + WaxPyer5 + WaxPyer10
        Var.MWMexaKern = WaxMexa0 + WaxMexa5 + WaxMexa10
        Var.MWNocxKern = WaxNocx0 + WaxNocx5 + WaxNocx10
        Var.MWIsoKern = WaxIso0 + WaxIso5 + WaxIso10
        Var.MWZydKern = WaxZyd0 + WaxZyd5 + WaxZyd10
        Var.MWMegaKern = WaxMega0 + WaxMega5 + WaxMega10
        Var.MWMorphKern = WaxMorph0 + WaxMorph5 + WaxMorph10

    End Sub

End Class
