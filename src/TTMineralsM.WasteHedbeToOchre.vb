' Computes, for three input kinds (Hedbergite, Gneiss and Ochre), eight output quantities that a
' stock of that kind yields after a waste percentage and a fee. Each sub first calls
' MoteurCalculWasteMulti1, then reads per-batch base yields, stock amounts and a batch reference
' size from the shared Var object, and writes eight totals back into Var.MW... fields. Every kind
' is handled in three variants, suffixed 0, 5 and 10. Each variant has its own stock and base
' yields but shares the kind's reference size, BaseWasteY and FeeWaste. The subs never read each
' other's results, so they can run in any order.
Imports System.Data.OleDb
Imports System.Security.Cryptography.X509Certificates
Imports System.Net.Security
Imports System.Math
Imports System.Windows
Imports System.Security
Imports Microsoft.VisualBasic.FileIO


Partial Public Class TTMineralsM
    Inherits Form

    ''' <summary>
    ''' Fills the eight Var.MW...Hedbe totals. Each total is the sum, over the 0, 5 and 10 variants,
    ''' of whole batches times the scaled per-batch yield times the fee factor. The fields are
    ''' overwritten, not added to, so repeated calls don't accumulate.
    ''' </summary>
    Sub CalculWasteMHedbe()
        ' Runs before any Var field is read, so every formula below sees whatever this call leaves
        ' in Var. Moving the call after the formulas would make them use the values from before it
        ' ran.
        MoteurCalculWasteMulti1()

        'Hedbergite
        Dim WasteHVHedbergiteTrit As Double
        Dim WasteHVHedbergitePyer As Double
        Dim WasteHVHedbergiteMexa As Double
        Dim WasteHVHedbergiteNocx As Double
        Dim WasteHVHedbergiteIso As Double
        Dim WasteHVHedbergiteZyd As Double
        Dim WasteHVHedbergiteMega As Double
        Dim WasteHVHedbergiteMorph As Double

        ' Per-batch yield, with BaseWasteY read as a percent: a base of 400 with BaseWasteY 70
        ' gives 400 * 0.70 = 280. A BaseWasteY of 0 makes all eight outputs zero, and a value
        ' above 100 lifts the yield above the base.
        WasteHVHedbergiteTrit = Var.Base_TritHedbeV_Ore * (Var.BaseWasteY / 100)
        WasteHVHedbergitePyer = Var.Base_PyerHedbeV_Ore * (Var.BaseWasteY / 100)
        WasteHVHedbergiteMexa = Var.Base_MexaHedbeV_Ore * (Var.BaseWasteY / 100)
        WasteHVHedbergiteNocx = Var.Base_NocxHedbeV_Ore * (Var.BaseWasteY / 100)
        WasteHVHedbergiteIso = Var.Base_IsoHedbeV_Ore * (Var.BaseWasteY / 100)
        WasteHVHedbergiteZyd = Var.Base_ZydHedbeV_Ore * (Var.BaseWasteY / 100)
        WasteHVHedbergiteMega = Var.Base_MegaHedbeV_Ore * (Var.BaseWasteY / 100)
        WasteHVHedbergiteMorph = Var.Base_MorphHedbeV_Ore * (Var.BaseWasteY / 100)

        Dim WasteHVHedbergiteTrit_B_M As Double
        Dim WasteHVHedbergitePyer_B_M As Double
        Dim WasteHVHedbergiteMexa_B_M As Double
        Dim WasteHVHedbergiteNocx_B_M As Double
        Dim WasteHVHedbergiteIso_B_M As Double
        Dim WasteHVHedbergiteZyd_B_M As Double
        Dim WasteHVHedbergiteMega_B_M As Double
        Dim WasteHVHedbergiteMorph_B_M As Double

        ' Int is applied twice. The first cuts the stock in MHedbe0 to a whole number; the second
        ' cuts the quotient by FinalHedbeRef to whole batches, so stock short of a full batch
        ' yields nothing. Example: 1234.7 becomes 1234, 1234 / 100 = 12.34 becomes 12, and 12 *
        ' 280 * (1 - 5/100) = 3192.
        WasteHVHedbergiteTrit_B_M = Int(Int(Var.MHedbe0) / Var.FinalHedbeRef) * WasteHVHedbergiteTrit * (1 - Var.FeeWaste / 100)
        WasteHVHedbergitePyer_B_M = Int(Int(Var.MHedbe0) / Var.FinalHedbeRef) * WasteHVHedbergitePyer * (1 - Var.FeeWaste / 100)
        WasteHVHedbergiteMexa_B_M = Int(Int(Var.MHedbe0) / Var.FinalHedbeRef) * WasteHVHedbergiteMexa * (1 - Var.FeeWaste / 100)
        WasteHVHedbergiteNocx_B_M = Int(Int(Var.MHedbe0) / Var.FinalHedbeRef) * WasteHVHedbergiteNocx * (1 - Var.FeeWaste / 100)
        WasteHVHedbergiteIso_B_M = Int(Int(Var.MHedbe0) / Var.FinalHedbeRef) * WasteHVHedbergiteIso * (1 - Var.FeeWaste / 100)
        WasteHVHedbergiteZyd_B_M = Int(Int(Var.MHedbe0) / Var.FinalHedbeRef) * WasteHVHedbergiteZyd * (1 - Var.FeeWaste / 100)
        WasteHVHedbergiteMega_B_M = Int(Int(Var.MHedbe0) / Var.FinalHedbeRef) * WasteHVHedbergiteMega * (1 - Var.FeeWaste / 100)
        WasteHVHedbergiteMorph_B_M = Int(Int(Var.MHedbe0) / Var.FinalHedbeRef) * WasteHVHedbergiteMorph * (1 - Var.FeeWaste / 100)

        Dim WasteHVHedbergiteTrit5 As Double
        Dim WasteHVHedbergitePyer5 As Double
        Dim WasteHVHedbergiteMexa5 As Double
        Dim WasteHVHedbergiteNocx5 As Double
        Dim WasteHVHedbergiteIso5 As Double
        Dim WasteHVHedbergiteZyd5 As Double
        Dim WasteHVHedbergiteMega5 As Double
        Dim WasteHVHedbergiteMorph5 As Double

        ' The 5 variant repeats the same scaling with its own Base_...Hedbe5V_Ore yields;
        ' BaseWasteY is the same value used for the 0 variant.
        WasteHVHedbergiteTrit5 = Var.Base_TritHedbe5V_Ore * (Var.BaseWasteY / 100)
        WasteHVHedbergitePyer5 = Var.Base_PyerHedbe5V_Ore * (Var.BaseWasteY / 100)
        WasteHVHedbergiteMexa5 = Var.Base_MexaHedbe5V_Ore * (Var.BaseWasteY / 100)
        WasteHVHedbergiteNocx5 = Var.Base_NocxHedbe5V_Ore * (Var.BaseWasteY / 100)
        WasteHVHedbergiteIso5 = Var.Base_IsoHedbe5V_Ore * (Var.BaseWasteY / 100)
        WasteHVHedbergiteZyd5 = Var.Base_ZydHedbe5V_Ore * (Var.BaseWasteY / 100)
        WasteHVHedbergiteMega5 = Var.Base_MegaHedbe5V_Ore * (Var.BaseWasteY / 100)
        WasteHVHedbergiteMorph5 = Var.Base_MorphHedbe5V_Ore * (Var.BaseWasteY / 100)

        Dim WasteHVHedbergiteTrit5_B_M As Double
        Dim WasteHVHedbergitePyer5_B_M As Double
        Dim WasteHVHedbergiteMexa5_B_M As Double
        Dim WasteHVHedbergiteNocx5_B_M As Double
        Dim WasteHVHedbergiteIso5_B_M As Double
        Dim WasteHVHedbergiteZyd5_B_M As Double
        Dim WasteHVHedbergiteMega5_B_M As Double
        Dim WasteHVHedbergiteMorph5_B_M As Double

        ' Batches for the 5 variant come from MHedbe5 but are still counted against FinalHedbeRef.
        ' All three variants share that batch size, so changing it moves all three together.
        WasteHVHedbergiteTrit5_B_M = Int(Int(Var.MHedbe5) / Var.FinalHedbeRef) * WasteHVHedbergiteTrit5 * (1 - Var.FeeWaste / 100)
        WasteHVHedbergitePyer5_B_M = Int(Int(Var.MHedbe5) / Var.FinalHedbeRef) * WasteHVHedbergitePyer5 * (1 - Var.FeeWaste / 100)
        WasteHVHedbergiteMexa5_B_M = Int(Int(Var.MHedbe5) / Var.FinalHedbeRef) * WasteHVHedbergiteMexa5 * (1 - Var.FeeWaste / 100)
        WasteHVHedbergiteNocx5_B_M = Int(Int(Var.MHedbe5) / Var.FinalHedbeRef) * WasteHVHedbergiteNocx5 * (1 - Var.FeeWaste / 100)
        WasteHVHedbergiteIso5_B_M = Int(Int(Var.MHedbe5) / Var.FinalHedbeRef) * WasteHVHedbergiteIso5 * (1 - Var.FeeWaste / 100)
        WasteHVHedbergiteZyd5_B_M = Int(Int(Var.MHedbe5) / Var.FinalHedbeRef) * WasteHVHedbergiteZyd5 * (1 - Var.FeeWaste / 100)
        WasteHVHedbergiteMega5_B_M = Int(Int(Var.MHedbe5) / Var.FinalHedbeRef) * WasteHVHedbergiteMega5 * (1 - Var.FeeWaste / 100)
        WasteHVHedbergiteMorph5_B_M = Int(Int(Var.MHedbe5) / Var.FinalHedbeRef) * WasteHVHedbergiteMorph5 * (1 - Var.FeeWaste / 100)

        Dim WasteHVHedbergiteTrit10 As Double
        Dim WasteHVHedbergitePyer10 As Double
        Dim WasteHVHedbergiteMexa10 As Double
        Dim WasteHVHedbergiteNocx10 As Double
        Dim WasteHVHedbergiteIso10 As Double
        Dim WasteHVHedbergiteZyd10 As Double
        Dim WasteHVHedbergiteMega10 As Double
        Dim WasteHVHedbergiteMorph10 As Double

        ' Per-batch yields for the 10 variant, from the Base_...Hedbe10V_Ore fields with the same
        ' percentage scaling.
        WasteHVHedbergiteTrit10 = Var.Base_TritHedbe10V_Ore * (Var.BaseWasteY / 100)
        WasteHVHedbergitePyer10 = Var.Base_PyerHedbe10V_Ore * (Var.BaseWasteY / 100)
        WasteHVHedbergiteMexa10 = Var.Base_MexaHedbe10V_Ore * (Var.BaseWasteY / 100)
        WasteHVHedbergiteNocx10 = Var.Base_NocxHedbe10V_Ore * (Var.BaseWasteY / 100)
        WasteHVHedbergiteIso10 = Var.Base_IsoHedbe10V_Ore * (Var.BaseWasteY / 100)
        WasteHVHedbergiteZyd10 = Var.Base_ZydHedbe10V_Ore * (Var.BaseWasteY / 100)
        WasteHVHedbergiteMega10 = Var.Base_MegaHedbe10V_Ore * (Var.BaseWasteY / 100)
        WasteHVHedbergiteMorph10 = Var.Base_MorphHedbe10V_Ore * (Var.BaseWasteY / 100)

        Dim WasteHVHedbergiteTrit10_B_M As Double
        Dim WasteHVHedbergitePyer10_B_M As Double
        Dim WasteHVHedbergiteMexa10_B_M As Double
        Dim WasteHVHedbergiteNocx10_B_M As Double
        Dim WasteHVHedbergiteIso10_B_M As Double
        Dim WasteHVHedbergiteZyd10_B_M As Double
        Dim WasteHVHedbergiteMega10_B_M As Double
        Dim WasteHVHedbergiteMorph10_B_M As Double

        ' Int rounds toward negative infinity, so a negative stock never counts as zero batches.
        ' With a reference of 100, a stock of -0.5 becomes -1, then -0.01, then -1 batch, giving a
        ' negative contribution.
        WasteHVHedbergiteTrit10_B_M = Int(Int(Var.MHedbe10) / Var.FinalHedbeRef) * WasteHVHedbergiteTrit10 * (1 - Var.FeeWaste / 100)
        WasteHVHedbergitePyer10_B_M = Int(Int(Var.MHedbe10) / Var.FinalHedbeRef) * WasteHVHedbergitePyer10 * (1 - Var.FeeWaste / 100)
        WasteHVHedbergiteMexa10_B_M = Int(Int(Var.MHedbe10) / Var.FinalHedbeRef) * WasteHVHedbergiteMexa10 * (1 - Var.FeeWaste / 100)
        WasteHVHedbergiteNocx10_B_M = Int(Int(Var.MHedbe10) / Var.FinalHedbeRef) * WasteHVHedbergiteNocx10 * (1 - Var.FeeWaste / 100)
        WasteHVHedbergiteIso10_B_M = Int(Int(Var.MHedbe10) / Var.FinalHedbeRef) * WasteHVHedbergiteIso10 * (1 - Var.FeeWaste / 100)
        WasteHVHedbergiteZyd10_B_M = Int(Int(Var.MHedbe10) / Var.FinalHedbeRef) * WasteHVHedbergiteZyd10 * (1 - Var.FeeWaste / 100)
        WasteHVHedbergiteMega10_B_M = Int(Int(Var.MHedbe10) / Var.FinalHedbeRef) * WasteHVHedbergiteMega10 * (1 - Var.FeeWaste / 100)
        WasteHVHedbergiteMorph10_B_M = Int(Int(Var.MHedbe10) / Var.FinalHedbeRef) * WasteHVHedbergiteMorph10 * (1 - Var.FeeWaste / 100)

        ' Each total adds the three variants' results for one output. Only these eight assignments
        ' leave the sub; every intermediate value is local and discarded.
        Var.MWTritHedbe = WasteHVHedbergiteTrit_B_M + WasteHVHedbergiteTrit5_B_M + WasteHVHedbergiteTrit10_B_M
        Var.MWPyerHedbe = WasteHVHedbergitePyer_B_M + WasteHVHedbergitePyer5_B_M + WasteHVHedbergitePyer10_B_M
        Var.MWMexaHedbe = WasteHVHedbergiteMexa_B_M + WasteHVHedbergiteMexa5_B_M + WasteHVHedbergiteMexa10_B_M
        Var.MWNocxHedbe = WasteHVHedbergiteNocx_B_M + WasteHVHedbergiteNocx5_B_M + WasteHVHedbergiteNocx10_B_M
        Var.MWIsoHedbe = WasteHVHedbergiteIso_B_M + WasteHVHedbergiteIso5_B_M + WasteHVHedbergiteIso10_B_M
        Var.MWZydHedbe = WasteHVHedbergiteZyd_B_M + WasteHVHedbergiteZyd5_B_M + WasteHVHedbergiteZyd10_B_M
        Var.MWMegaHedbe = WasteHVHedbergiteMega_B_M + WasteHVHedbergiteMega5_B_M + WasteHVHedbergiteMega10_B_M
        Var.MWMorphHedbe = WasteHVHedbergiteMorph_B_M + WasteHVHedbergiteMorph5_B_M + WasteHVHedbergiteMorph10_B_M

    End Sub

    ''' <summary>
    ''' Same computation as CalculWasteMHedbe, but for Gneiss. It reads the Base_...Gneiss V_Ore
    ''' yields for each variant, MGneiss0, MGneiss5 and MGneiss10, and FinalGneissRef, then
    ''' overwrites the eight Var.MW...Gneiss totals.
    ''' </summary>
    Sub CalculWasteMGneiss()
        ' This call is made here as well as in the other two subs, so running all three subs runs
        ' it three times.
        MoteurCalculWasteMulti1()

        'Gneiss
        Dim WasteHVGneissTrit As Double
        Dim WasteHVGneissPyer As Double
        Dim WasteHVGneissMexa As Double
        Dim WasteHVGneissNocx As Double
        Dim WasteHVGneissIso As Double
        Dim WasteHVGneissZyd As Double
        Dim WasteHVGneissMega As Double
        Dim WasteHVGneissMorph As Double

        ' No fee is applied at this step. FeeWaste comes in once per variant in the batch lines
        ' below, so these values are before the fee.
        WasteHVGneissTrit = Var.Base_TritGneissV_Ore * (Var.BaseWasteY / 100)
        WasteHVGneissPyer = Var.Base_PyerGneissV_Ore * (Var.BaseWasteY / 100)
        WasteHVGneissMexa = Var.Base_MexaGneissV_Ore * (Var.BaseWasteY / 100)
        WasteHVGneissNocx = Var.Base_NocxGneissV_Ore * (Var.BaseWasteY / 100)
        WasteHVGneissIso = Var.Base_IsoGneissV_Ore * (Var.BaseWasteY / 100)
        WasteHVGneissZyd = Var.Base_ZydGneissV_Ore * (Var.BaseWasteY / 100)
        WasteHVGneissMega = Var.Base_MegaGneissV_Ore * (Var.BaseWasteY / 100)
        WasteHVGneissMorph = Var.Base_MorphGneissV_Ore * (Var.BaseWasteY / 100)

        Dim WasteHVGneissTrit_B_M As Double
        Dim WasteHVGneissPyer_B_M As Double
        Dim WasteHVGneissMexa_B_M As Double
        Dim WasteHVGneissNocx_B_M As Double
        Dim WasteHVGneissIso_B_M As Double
        Dim WasteHVGneissZyd_B_M As Double
        Dim WasteHVGneissMega_B_M As Double
        Dim WasteHVGneissMorph_B_M As Double

        ' The fee factor 1 - FeeWaste/100 multiplies the whole product. FeeWaste 100 zeroes every
        ' output, and a value above 100 makes outputs negative. A stock below FinalGneissRef gives
        ' zero whole batches, so the output is zero whatever the yield.
        WasteHVGneissTrit_B_M = Int(Int(Var.MGneiss0) / Var.FinalGneissRef) * WasteHVGneissTrit * (1 - Var.FeeWaste / 100)
        WasteHVGneissPyer_B_M = Int(Int(Var.MGneiss0) / Var.FinalGneissRef) * WasteHVGneissPyer * (1 - Var.FeeWaste / 100)
        WasteHVGneissMexa_B_M = Int(Int(Var.MGneiss0) / Var.FinalGneissRef) * WasteHVGneissMexa * (1 - Var.FeeWaste / 100)
        WasteHVGneissNocx_B_M = Int(Int(Var.MGneiss0) / Var.FinalGneissRef) * WasteHVGneissNocx * (1 - Var.FeeWaste / 100)
        WasteHVGneissIso_B_M = Int(Int(Var.MGneiss0) / Var.FinalGneissRef) * WasteHVGneissIso * (1 - Var.FeeWaste / 100)
        WasteHVGneissZyd_B_M = Int(Int(Var.MGneiss0) / Var.FinalGneissRef) * WasteHVGneissZyd * (1 - Var.FeeWaste / 100)
        WasteHVGneissMega_B_M = Int(Int(Var.MGneiss0) / Var.FinalGneissRef) * WasteHVGneissMega * (1 - Var.FeeWaste / 100)
        WasteHVGneissMorph_B_M = Int(Int(Var.MGneiss0) / Var.FinalGneissRef) * WasteHVGneissMorph * (1 - Var.FeeWaste / 100)

        Dim WasteHVGneissTrit5 As Double
        Dim WasteHVGneissPyer5 As Double
        Dim WasteHVGneissMexa5 As Double
        Dim WasteHVGneissNocx5 As Double
        Dim WasteHVGneissIso5 As Double
        Dim WasteHVGneissZyd5 As Double
        Dim WasteHVGneissMega5 As Double
        Dim WasteHVGneissMorph5 As Double

        ' Yields for the 5 variant, from the Base_...Gneiss5V_Ore fields, scaled by the same
        ' BaseWasteY percent.
        WasteHVGneissTrit5 = Var.Base_TritGneiss5V_Ore * (Var.BaseWasteY / 100)
        WasteHVGneissPyer5 = Var.Base_PyerGneiss5V_Ore * (Var.BaseWasteY / 100)
        WasteHVGneissMexa5 = Var.Base_MexaGneiss5V_Ore * (Var.BaseWasteY / 100)
        WasteHVGneissNocx5 = Var.Base_NocxGneiss5V_Ore * (Var.BaseWasteY / 100)
        WasteHVGneissIso5 = Var.Base_IsoGneiss5V_Ore * (Var.BaseWasteY / 100)
        WasteHVGneissZyd5 = Var.Base_ZydGneiss5V_Ore * (Var.BaseWasteY / 100)
        WasteHVGneissMega5 = Var.Base_MegaGneiss5V_Ore * (Var.BaseWasteY / 100)
        WasteHVGneissMorph5 = Var.Base_MorphGneiss5V_Ore * (Var.BaseWasteY / 100)

        Dim WasteHVGneissTrit5_B_M As Double
        Dim WasteHVGneissPyer5_B_M As Double
        Dim WasteHVGneissMexa5_B_M As Double
        Dim WasteHVGneissNocx5_B_M As Double
        Dim WasteHVGneissIso5_B_M As Double
        Dim WasteHVGneissZyd5_B_M As Double
        Dim WasteHVGneissMega5_B_M As Double
        Dim WasteHVGneissMorph5_B_M As Double

        ' With Double operands, a FinalGneissRef of zero raises no error here. A positive stock
        ' gives an infinite batch count and a zero stock gives NaN, and either carries straight
        ' into the totals.
        WasteHVGneissTrit5_B_M = Int(Int(Var.MGneiss5) / Var.FinalGneissRef) * WasteHVGneissTrit5 * (1 - Var.FeeWaste / 100)
        WasteHVGneissPyer5_B_M = Int(Int(Var.MGneiss5) / Var.FinalGneissRef) * WasteHVGneissPyer5 * (1 - Var.FeeWaste / 100)
        WasteHVGneissMexa5_B_M = Int(Int(Var.MGneiss5) / Var.FinalGneissRef) * WasteHVGneissMexa5 * (1 - Var.FeeWaste / 100)
        WasteHVGneissNocx5_B_M = Int(Int(Var.MGneiss5) / Var.FinalGneissRef) * WasteHVGneissNocx5 * (1 - Var.FeeWaste / 100)
        WasteHVGneissIso5_B_M = Int(Int(Var.MGneiss5) / Var.FinalGneissRef) * WasteHVGneissIso5 * (1 - Var.FeeWaste / 100)
        WasteHVGneissZyd5_B_M = Int(Int(Var.MGneiss5) / Var.FinalGneissRef) * WasteHVGneissZyd5 * (1 - Var.FeeWaste / 100)
        WasteHVGneissMega5_B_M = Int(Int(Var.MGneiss5) / Var.FinalGneissRef) * WasteHVGneissMega5 * (1 - Var.FeeWaste / 100)
        WasteHVGneissMorph5_B_M = Int(Int(Var.MGneiss5) / Var.FinalGneissRef) * WasteHVGneissMorph5 * (1 - Var.FeeWaste / 100)

        Dim WasteHVGneissTrit10 As Double
        Dim WasteHVGneissPyer10 As Double
        Dim WasteHVGneissMexa10 As Double
        Dim WasteHVGneissNocx10 As Double
        Dim WasteHVGneissIso10 As Double
        Dim WasteHVGneissZyd10 As Double
        Dim WasteHVGneissMega10 As Double
        Dim WasteHVGneissMorph10 As Double

        ' Yields for the 10 variant, from the Base_...Gneiss10V_Ore fields.
        WasteHVGneissTrit10 = Var.Base_TritGneiss10V_Ore * (Var.BaseWasteY / 100)
        WasteHVGneissPyer10 = Var.Base_PyerGneiss10V_Ore * (Var.BaseWasteY / 100)
        WasteHVGneissMexa10 = Var.Base_MexaGneiss10V_Ore * (Var.BaseWasteY / 100)
        WasteHVGneissNocx10 = Var.Base_NocxGneiss10V_Ore * (Var.BaseWasteY / 100)
        WasteHVGneissIso10 = Var.Base_IsoGneiss10V_Ore * (Var.BaseWasteY / 100)
        WasteHVGneissZyd10 = Var.Base_ZydGneiss10V_Ore * (Var.BaseWasteY / 100)
        WasteHVGneissMega10 = Var.Base_MegaGneiss10V_Ore * (Var.BaseWasteY / 100)
        WasteHVGneissMorph10 = Var.Base_MorphGneiss10V_Ore * (Var.BaseWasteY / 100)

        Dim WasteHVGneissTrit10_B_M As Double
        Dim WasteHVGneissPyer10_B_M As Double
        Dim WasteHVGneissMexa10_B_M As Double
        Dim WasteHVGneissNocx10_B_M As Double
        Dim WasteHVGneissIso10_B_M As Double
        Dim WasteHVGneissZyd10_B_M As Double
        Dim WasteHVGneissMega10_B_M As Double
        Dim WasteHVGneissMorph10_B_M As Double

        ' Example for the 10 variant: MGneiss10 = 250, FinalGneissRef = 100, a scaled yield of 35
        ' and FeeWaste = 10 give Int(2.5) = 2 batches, and 2 * 35 * 0.9 = 63.
        WasteHVGneissTrit10_B_M = Int(Int(Var.MGneiss10) / Var.FinalGneissRef) * WasteHVGneissTrit10 * (1 - Var.FeeWaste / 100)
        WasteHVGneissPyer10_B_M = Int(Int(Var.MGneiss10) / Var.FinalGneissRef) * WasteHVGneissPyer10 * (1 - Var.FeeWaste / 100)
        WasteHVGneissMexa10_B_M = Int(Int(Var.MGneiss10) / Var.FinalGneissRef) * WasteHVGneissMexa10 * (1 - Var.FeeWaste / 100)
        WasteHVGneissNocx10_B_M = Int(Int(Var.MGneiss10) / Var.FinalGneissRef) * WasteHVGneissNocx10 * (1 - Var.FeeWaste / 100)
        WasteHVGneissIso10_B_M = Int(Int(Var.MGneiss10) / Var.FinalGneissRef) * WasteHVGneissIso10 * (1 - Var.FeeWaste / 100)
        WasteHVGneissZyd10_B_M = Int(Int(Var.MGneiss10) / Var.FinalGneissRef) * WasteHVGneissZyd10 * (1 - Var.FeeWaste / 100)
        WasteHVGneissMega10_B_M = Int(Int(Var.MGneiss10) / Var.FinalGneissRef) * WasteHVGneissMega10 * (1 - Var.FeeWaste / 100)
        WasteHVGneissMorph10_B_M = Int(Int(Var.MGneiss10) / Var.FinalGneissRef) * WasteHVGneissMorph10 * (1 - Var.FeeWaste / 100)


        ' Totals are plain sums of the three variants. A variant whose stock is under one batch
        ' adds zero, so the total then comes from the other two alone.
        Var.MWTritGneiss = WasteHVGneissTrit_B_M + WasteHVGneissTrit5_B_M + WasteHVGneissTrit10_B_M
        Var.MWPyerGneiss = WasteHVGneissPyer_B_M + WasteHVGneissPyer5_B_M + WasteHVGneissPyer10_B_M
        Var.MWMexaGneiss = WasteHVGneissMexa_B_M + WasteHVGneissMexa5_B_M + WasteHVGneissMexa10_B_M
        Var.MWNocxGneiss = WasteHVGneissNocx_B_M + WasteHVGneissNocx5_B_M + WasteHVGneissNocx10_B_M
        Var.MWIsoGneiss = WasteHVGneissIso_B_M + WasteHVGneissIso5_B_M + WasteHVGneissIso10_B_M
        Var.MWZydGneiss = WasteHVGneissZyd_B_M + WasteHVGneissZyd5_B_M + WasteHVGneissZyd10_B_M
        Var.MWMegaGneiss = WasteHVGneissMega_B_M + WasteHVGneissMega5_B_M + WasteHVGneissMega10_B_M
        Var.MWMorphGneiss = WasteHVGneissMorph_B_M + WasteHVGneissMorph5_B_M + WasteHVGneissMorph10_B_M

    End Sub

    ''' <summary>
    ''' Same computation again, for Ochre. It reads the Base_...Ochre V_Ore yields for each variant,
    ''' MOchre0, MOchre5 and MOchre10, and FinalOchreRef, then overwrites the eight Var.MW...Ochre
    ''' totals.
    ''' </summary>
    Sub CalculWasteMOchre()
        ' Called before any Ochre input is read, like the other two subs, so Ochre inputs are read
        ' only after this call has run.
        MoteurCalculWasteMulti1()

        'Ochre
        Dim WasteHVOchreTrit As Double
        Dim WasteHVOchrePyer As Double
        Dim WasteHVOchreMexa As Double
        Dim WasteHVOchreNocx As Double
        Dim WasteHVOchreIso As Double
        Dim WasteHVOchreZyd As Double
        Dim WasteHVOchreMega As Double
        Dim WasteHVOchreMorph As Double

        ' Per-batch yields for the 0 variant, from the Base_...OchreV_Ore fields. A base of 0
        ' gives an output of 0 for that entry whatever the stock.
        WasteHVOchreTrit = Var.Base_TritOchreV_Ore * (Var.BaseWasteY / 100)
        WasteHVOchrePyer = Var.Base_PyerOchreV_Ore * (Var.BaseWasteY / 100)
        WasteHVOchreMexa = Var.Base_MexaOchreV_Ore * (Var.BaseWasteY / 100)
        WasteHVOchreNocx = Var.Base_NocxOchreV_Ore * (Var.BaseWasteY / 100)
        WasteHVOchreIso = Var.Base_IsoOchreV_Ore * (Var.BaseWasteY / 100)
        WasteHVOchreZyd = Var.Base_ZydOchreV_Ore * (Var.BaseWasteY / 100)
        WasteHVOchreMega = Var.Base_MegaOchreV_Ore * (Var.BaseWasteY / 100)
        WasteHVOchreMorph = Var.Base_MorphOchreV_Ore * (Var.BaseWasteY / 100)

        Dim WasteHVOchreTrit_B_M As Double
        Dim WasteHVOchrePyer_B_M As Double
        Dim WasteHVOchreMexa_B_M As Double
        Dim WasteHVOchreNocx_B_M As Double
        Dim WasteHVOchreIso_B_M As Double
        Dim WasteHVOchreZyd_B_M As Double
        Dim WasteHVOchreMega_B_M As Double
        Dim WasteHVOchreMorph_B_M As Double

        ' Batch count for the 0 variant, from MOchre0 and FinalOchreRef. Example: MOchre0 = 99
        ' with FinalOchreRef = 100 gives Int(0.99) = 0 batches, so these eight outputs are zero
        ' even though stock is almost one batch.
        WasteHVOchreTrit_B_M = Int(Int(Var.MOchre0) / Var.FinalOchreRef) * WasteHVOchreTrit * (1 - Var.FeeWaste / 100)
        WasteHVOchrePyer_B_M = Int(Int(Var.MOchre0) / Var.FinalOchreRef) * WasteHVOchrePyer * (1 - Var.FeeWaste / 100)
        WasteHVOchreMexa_B_M = Int(Int(Var.MOchre0) / Var.FinalOchreRef) * WasteHVOchreMexa * (1 - Var.FeeWaste / 100)
        WasteHVOchreNocx_B_M = Int(Int(Var.MOchre0) / Var.FinalOchreRef) * WasteHVOchreNocx * (1 - Var.FeeWaste / 100)
        WasteHVOchreIso_B_M = Int(Int(Var.MOchre0) / Var.FinalOchreRef) * WasteHVOchreIso * (1 - Var.FeeWaste / 100)
        WasteHVOchreZyd_B_M = Int(Int(Var.MOchre0) / Var.FinalOchreRef) * WasteHVOchreZyd * (1 - Var.FeeWaste / 100)
        WasteHVOchreMega_B_M = Int(Int(Var.MOchre0) / Var.FinalOchreRef) * WasteHVOchreMega * (1 - Var.FeeWaste / 100)
        WasteHVOchreMorph_B_M = Int(Int(Var.MOchre0) / Var.FinalOchreRef) * WasteHVOchreMorph * (1 - Var.FeeWaste / 100)

        Dim WasteHVOchreTrit5 As Double
        Dim WasteHVOchrePyer5 As Double
        Dim WasteHVOchreMexa5 As Double
        Dim WasteHVOchreNocx5 As Double
        Dim WasteHVOchreIso5 As Double
        Dim WasteHVOchreZyd5 As Double
        Dim WasteHVOchreMega5 As Double
        Dim WasteHVOchreMorph5 As Double

        ' Yields for the 5 variant, from the Base_...Ochre5V_Ore fields, scaled by the shared
        ' BaseWasteY percent.
        WasteHVOchreTrit5 = Var.Base_TritOchre5V_Ore * (Var.BaseWasteY / 100)
        WasteHVOchrePyer5 = Var.Base_PyerOchre5V_Ore * (Var.BaseWasteY / 100)
        WasteHVOchreMexa5 = Var.Base_MexaOchre5V_Ore * (Var.BaseWasteY / 100)
        WasteHVOchreNocx5 = Var.Base_NocxOchre5V_Ore * (Var.BaseWasteY / 100)
        WasteHVOchreIso5 = Var.Base_IsoOchre5V_Ore * (Var.BaseWasteY / 100)
        WasteHVOchreZyd5 = Var.Base_ZydOchre5V_Ore * (Var.BaseWasteY / 100)
        WasteHVOchreMega5 = Var.Base_MegaOchre5V_Ore * (Var.BaseWasteY / 100)
        WasteHVOchreMorph5 = Var.Base_MorphOchre5V_Ore * (Var.BaseWasteY / 100)

        Dim WasteHVOchreTrit5_B_M As Double
        Dim WasteHVOchrePyer5_B_M As Double
        Dim WasteHVOchreMexa5_B_M As Double
        Dim WasteHVOchreNocx5_B_M As Double
        Dim WasteHVOchreIso5_B_M As Double
        Dim WasteHVOchreZyd5_B_M As Double
        Dim WasteHVOchreMega5_B_M As Double
        Dim WasteHVOchreMorph5_B_M As Double

        ' Batches for the 5 variant come from MOchre5, divided by the same FinalOchreRef used for
        ' the 0 and 10 variants.
        WasteHVOchreTrit5_B_M = Int(Int(Var.MOchre5) / Var.FinalOchreRef) * WasteHVOchreTrit5 * (1 - Var.FeeWaste / 100)
        WasteHVOchrePyer5_B_M = Int(Int(Var.MOchre5) / Var.FinalOchreRef) * WasteHVOchrePyer5 * (1 - Var.FeeWaste / 100)
        WasteHVOchreMexa5_B_M = Int(Int(Var.MOchre5) / Var.FinalOchreRef) * WasteHVOchreMexa5 * (1 - Var.FeeWaste / 100)
        WasteHVOchreNocx5_B_M = Int(Int(Var.MOchre5) / Var.FinalOchreRef) * WasteHVOchreNocx5 * (1 - Var.FeeWaste / 100)
        WasteHVOchreIso5_B_M = Int(Int(Var.MOchre5) / Var.FinalOchreRef) * WasteHVOchreIso5 * (1 - Var.FeeWaste / 100)
        WasteHVOchreZyd5_B_M = Int(Int(Var.MOchre5) / Var.FinalOchreRef) * WasteHVOchreZyd5 * (1 - Var.FeeWaste / 100)
        WasteHVOchreMega5_B_M = Int(Int(Var.MOchre5) / Var.FinalOchreRef) * WasteHVOchreMega5 * (1 - Var.FeeWaste / 100)
        WasteHVOchreMorph5_B_M = Int(Int(Var.MOchre5) / Var.FinalOchreRef) * WasteHVOchreMorph5 * (1 - Var.FeeWaste / 100)

        Dim WasteHVOchreTrit10 As Double
        Dim WasteHVOchrePyer10 As Double
        Dim WasteHVOchreMexa10 As Double
        Dim WasteHVOchreNocx10 As Double
        Dim WasteHVOchreIso10 As Double
        Dim WasteHVOchreZyd10 As Double
        Dim WasteHVOchreMega10 As Double
        Dim WasteHVOchreMorph10 As Double

        ' Yields for the 10 variant, from the Base_...Ochre10V_Ore fields.
        WasteHVOchreTrit10 = Var.Base_TritOchre10V_Ore * (Var.BaseWasteY / 100)
        WasteHVOchrePyer10 = Var.Base_PyerOchre10V_Ore * (Var.BaseWasteY / 100)
        WasteHVOchreMexa10 = Var.Base_MexaOchre10V_Ore * (Var.BaseWasteY / 100)
        WasteHVOchreNocx10 = Var.Base_NocxOchre10V_Ore * (Var.BaseWasteY / 100)
        WasteHVOchreIso10 = Var.Base_IsoOchre10V_Ore * (Var.BaseWasteY / 100)
        WasteHVOchreZyd10 = Var.Base_ZydOchre10V_Ore * (Var.BaseWasteY / 100)
        WasteHVOchreMega10 = Var.Base_MegaOchre10V_Ore * (Var.BaseWasteY / 100)
        WasteHVOchreMorph10 = Var.Base_MorphOchre10V_Ore * (Var.BaseWasteY / 100)

        Dim WasteHVOchreTrit10_B_M As Double
        Dim WasteHVOchrePyer10_B_M As Double
        Dim WasteHVOchreMexa10_B_M As Double
        Dim WasteHVOchreNocx10_B_M As Double
        Dim WasteHVOchreIso10_B_M As Double
        Dim WasteHVOchreZyd10_B_M As Double
        Dim WasteHVOchreMega10_B_M As Double
        Dim WasteHVOchreMorph10_B_M As Double

        ' Because whole batches are counted before multiplying, exact multiples add output in
        ' steps. With a reference of 100, a stock of 300 gives 3 batches and 399 still gives 3.
        WasteHVOchreTrit10_B_M = Int(Int(Var.MOchre10) / Var.FinalOchreRef) * WasteHVOchreTrit10 * (1 - Var.FeeWaste / 100)
        WasteHVOchrePyer10_B_M = Int(Int(Var.MOchre10) / Var.FinalOchreRef) * WasteHVOchrePyer10 * (1 - Var.FeeWaste / 100)
        WasteHVOchreMexa10_B_M = Int(Int(Var.MOchre10) / Var.FinalOchreRef) * WasteHVOchreMexa10 * (1 - Var.FeeWaste / 100)
        WasteHVOchreNocx10_B_M = Int(Int(Var.MOchre10) / Var.FinalOchreRef) * WasteHVOchreNocx10 * (1 - Var.FeeWaste / 100)
        WasteHVOchreIso10_B_M = Int(Int(Var.MOchre10) / Var.FinalOchreRef) * WasteHVOchreIso10 * (1 - Var.FeeWaste / 100)
        WasteHVOchreZyd10_B_M = Int(Int(Var.MOchre10) / Var.FinalOchreRef) * WasteHVOchreZyd10 * (1 - Var.FeeWaste / 100)
        WasteHVOchreMega10_B_M = Int(Int(Var.MOchre10) / Var.FinalOchreRef) * WasteHVOchreMega10 * (1 - Var.FeeWaste / 100)
        WasteHVOchreMorph10_B_M = Int(Int(Var.MOchre10) / Var.FinalOchreRef) * WasteHVOchreMorph10 * (1 - Var.FeeWaste / 100)

        ' These eight assignments are the sub's only result. Any earlier Var.MW...Ochre values are
        ' replaced, not added to.
        Var.MWTritOchre = WasteHVOchreTrit_B_M + WasteHVOchreTrit5_B_M + WasteHVOchreTrit10_B_M
        Var.MWPyerOchre = WasteHVOchrePyer_B_M + WasteHVOchrePyer5_B_M + WasteHVOchrePyer10_B_M
        Var.MWMexaOchre = WasteHVOchreMexa_B_M + WasteHVOchreMexa5_B_M + WasteHVOchreMexa10_B_M
        Var.MWNocxOchre = WasteHVOchreNocx_B_M + WasteHVOchreNocx5_B_M + WasteHVOchreNocx10_B_M
        Var.MWIsoOchre = WasteHVOchreIso_B_M + WasteHVOchreIso5_B_M + WasteHVOchreIso10_B_M
        Var.MWZydOchre = WasteHVOchreZyd_B_M + WasteHVOchreZyd5_B_M + WasteHVOchreZyd10_B_M
        Var.MWMegaOchre = WasteHVOchreMega_B_M + WasteHVOchreMega5_B_M + WasteHVOchreMega10_B_M
        Var.MWMorphOchre = WasteHVOchreMorph_B_M + WasteHVOchreMorph5_B_M + WasteHVOchreMorph10_B_M

    End Sub

End Class
