' Computes reprocessing waste per mineral for the Arko and Merco ores and folds it into overall
' per-mineral totals, and also runs a form that browses and edits pilot skill profiles held in the
' tblNick table. CalculWasteMArko and CalculWasteMMerco each turn three ore amounts, one per grade
' (0, 5 and 10), into eight MW*Arko or MW*Merco fields. MoteurFinalWasteM then adds those fields
' to the other ores' MW* fields and subtracts the MR*_Ore amounts, so it must run after both to
' see current values. The profile side shares rownum2 as the current row index into dtt2.
' ShowSkill copies that row into the text boxes and the M*Skill byte fields, and the navigation
' and Add/Cancel handlers move rownum2 or clear the boxes. modifButt writes the boxes back through
' dta2 and then reloads dts2.
Imports System.Data.OleDb

Imports Microsoft.Win32

Partial Public Class TTMineralsM
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes only the eight MW*Arko fields and reads everything else. MoteurCalculWasteMulti1 is
    ''' called before any shared value is read, so whatever it sets is in place for BaseWasteY,
    ''' FeeWaste and FinalArkoRef below.
    ''' </summary>
    Sub CalculWasteMArko()
        MoteurCalculWasteMulti1()

        'Arkonor Count ----------------------------
        'PUR - Arkonor - Quantity: 1
        Dim ArkoWastePerc As Double = Base_TritArkoV_Ore * (BaseWasteY / 100)
        ' Each waste-per-batch value, starting with ArkoWastePerc above, is a base yield scaled by
        ' BaseWasteY read as a percentage. For example, a base of 300 with BaseWasteY at 10 gives
        ' 300 * 0.10 = 30 per batch.
        Dim PyerArkoWastePerc As Double = Base_PyerArkoV_Ore * (BaseWasteY / 100)
        Dim MexaArkoWastePerc As Double = Base_MexaArkoV_Ore * (BaseWasteY / 100)
        Dim NocxArkoWastePerc As Double = Base_NocxArkoV_Ore * (BaseWasteY / 100)
        Dim IsoArkoWastePerc As Double = Base_IsoArkoV_Ore * (BaseWasteY / 100)
        Dim ZydArkoWastePerc As Double = Base_ZydArkoV_Ore * (BaseWasteY / 100)
        Dim MegaArkoWastePerc As Double = Base_MegaArkoV_Ore * (BaseWasteY / 100)
        Dim MorphArkoWastePerc As Double = Base_MorphArkoV_Ore * (BaseWasteY / 100)

        ' The inner Int drops any fraction of the ore amount, the division counts batches of
        ' FinalArkoRef units, and the outer Int keeps only whole batches, so leftover ore adds no
        ' waste. The result is then cut by FeeWaste percent. For example, MArko0 = 1234.7 and
        ' FinalArkoRef = 200 give Int(1234 / 200) = 6 batches, and with 30 per batch and FeeWaste
        ' 5 that is 6 * 30 * 0.95 = 171.
        Dim ArkoWasteQty As Double = Int(Int(MArko0) / FinalArkoRef) * ArkoWastePerc * (1 - (FeeWaste / 100))
        Dim PyerArkoWasteQty As Double = Int(Int(MArko0) / FinalArkoRef) * PyerArkoWastePerc * (1 - (FeeWaste / 100))
        Dim MexaArkoWasteQty As Double = Int(Int(MArko0) / FinalArkoRef) * MexaArkoWastePerc * (1 - (FeeWaste / 100))
        Dim NocxArkoWasteQty As Double = Int(Int(MArko0) / FinalArkoRef) * NocxArkoWastePerc * (1 - (FeeWaste / 100))
        Dim IsoArkoWasteQty As Double = Int(Int(MArko0) / FinalArkoRef) * IsoArkoWastePerc * (1 - (FeeWaste / 100))
        Dim ZydArkoWasteQty As Double = Int(Int(MArko0) / FinalArkoRef) * ZydArkoWastePerc * (1 - (FeeWaste / 100))
        Dim MegaArkoWasteQty As Double = Int(Int(MArko0) / FinalArkoRef) * MegaArkoWastePerc * (1 - (FeeWaste / 100))
        Dim MorphArkoWasteQty As Double = Int(Int(MArko0) / FinalArkoRef) * MorphArkoWastePerc * (1 - (FeeWaste / 100))

        'ENR - Arkonor - Quantity: 5
        Dim ArkoWastePerc5 As Double = Base_TritArko5V_Ore * (BaseWasteY / 100)
        ' The grade-5 block has its own base-yield fields but shares BaseWasteY, FeeWaste and the
        ' FinalArkoRef batch size with the other two grades.
        Dim PyerArkoWastePerc5 As Double = Base_PyerArko5V_Ore * (BaseWasteY / 100)
        Dim MexaArkoWastePerc5 As Double = Base_MexaArko5V_Ore * (BaseWasteY / 100)
        Dim NocxArkoWastePerc5 As Double = Base_NocxArko5V_Ore * (BaseWasteY / 100)
        Dim IsoArkoWastePerc5 As Double = Base_IsoArko5V_Ore * (BaseWasteY / 100)
        Dim ZydArkoWastePerc5 As Double = Base_ZydArko5V_Ore * (BaseWasteY / 100)
        Dim MegaArkoWastePerc5 As Double = Base_MegaArko5V_Ore * (BaseWasteY / 100)
        Dim MorphArkoWastePerc5 As Double = Base_MorphArko5V_Ore * (BaseWasteY / 100)

        ' This uses the same whole-batch formula as above, applied to the MArko5 amount. A change
        ' to FinalArkoRef therefore shifts all three grades together.
        Dim ArkoWasteQty5 As Double = Int(Int(MArko5) / FinalArkoRef) * ArkoWastePerc5 * (1 - (FeeWaste / 100))
        Dim PyerArkoWasteQty5 As Double = Int(Int(MArko5) / FinalArkoRef) * PyerArkoWastePerc5 * (1 - (FeeWaste / 100))
        Dim MexaArkoWasteQty5 As Double = Int(Int(MArko5) / FinalArkoRef) * MexaArkoWastePerc5 * (1 - (FeeWaste / 100))
        Dim NocxArkoWasteQty5 As Double = Int(Int(MArko5) / FinalArkoRef) * NocxArkoWastePerc5 * (1 - (FeeWaste / 100))
        Dim IsoArkoWasteQty5 As Double = Int(Int(MArko5) / FinalArkoRef) * IsoArkoWastePerc5 * (1 - (FeeWaste / 100))
        Dim ZydArkoWasteQty5 As Double = Int(Int(MArko5) / FinalArkoRef) * ZydArkoWastePerc5 * (1 - (FeeWaste / 100))
        Dim MegaArkoWasteQty5 As Double = Int(Int(MArko5) / FinalArkoRef) * MegaArkoWastePerc5 * (1 - (FeeWaste / 100))
        Dim MorphArkoWasteQty5 As Double = Int(Int(MArko5) / FinalArkoRef) * MorphArkoWastePerc5 * (1 - (FeeWaste / 100))

        'EXP - Arkonor - Quantity: 10
        Dim ArkoWastePerc10 As Double = Base_TritArko10V_Ore * (BaseWasteY / 100)
        ' The grade-10 block follows the same pattern, with the Base_*Arko10V_Ore yields and the
        ' MArko10 amount.
        Dim PyerArkoWastePerc10 As Double = Base_PyerArko10V_Ore * (BaseWasteY / 100)
        Dim MexaArkoWastePerc10 As Double = Base_MexaArko10V_Ore * (BaseWasteY / 100)
        Dim NocxArkoWastePerc10 As Double = Base_NocxArko10V_Ore * (BaseWasteY / 100)
        Dim IsoArkoWastePerc10 As Double = Base_IsoArko10V_Ore * (BaseWasteY / 100)
        Dim ZydArkoWastePerc10 As Double = Base_ZydArko10V_Ore * (BaseWasteY / 100)
        Dim MegaArkoWastePerc10 As Double = Base_MegaArko10V_Ore * (BaseWasteY / 100)
        Dim MorphArkoWastePerc10 As Double = Base_MorphArko10V_Ore * (BaseWasteY / 100)

        Dim ArkoWasteQty10 As Double = Int(Int(MArko10) / FinalArkoRef) * ArkoWastePerc10 * (1 - (FeeWaste / 100))
        Dim PyerArkoWasteQty10 As Double = Int(Int(MArko10) / FinalArkoRef) * PyerArkoWastePerc10 * (1 - (FeeWaste / 100))
        Dim MexaArkoWasteQty10 As Double = Int(Int(MArko10) / FinalArkoRef) * MexaArkoWastePerc10 * (1 - (FeeWaste / 100))
        Dim NocxArkoWasteQty10 As Double = Int(Int(MArko10) / FinalArkoRef) * NocxArkoWastePerc10 * (1 - (FeeWaste / 100))
        Dim IsoArkoWasteQty10 As Double = Int(Int(MArko10) / FinalArkoRef) * IsoArkoWastePerc10 * (1 - (FeeWaste / 100))
        Dim ZydArkoWasteQty10 As Double = Int(Int(MArko10) / FinalArkoRef) * ZydArkoWastePerc10 * (1 - (FeeWaste / 100))
        Dim MegaArkoWasteQty10 As Double = Int(Int(MArko10) / FinalArkoRef) * MegaArkoWastePerc10 * (1 - (FeeWaste / 100))
        Dim MorphArkoWasteQty10 As Double = Int(Int(MArko10) / FinalArkoRef) * MorphArkoWastePerc10 * (1 - (FeeWaste / 100))

        '------------------------------------------------------------------------------------------------------------------------------------
        MWTritArko = ArkoWasteQty + ArkoWasteQty5 + ArkoWasteQty10
        ' These assignments, like the MWTritArko one just above, replace the fields rather than
        ' add to them. Calling the method twice with unchanged inputs leaves the same totals and
        ' does not double them.
        MWPyerArko = PyerArkoWasteQty + PyerArkoWasteQty5 + PyerArkoWasteQty10
        MWMexaArko = MexaArkoWasteQty + MexaArkoWasteQty5 + MexaArkoWasteQty10
        MWNocxArko = NocxArkoWasteQty + NocxArkoWasteQty5 + NocxArkoWasteQty10
        MWIsoArko = IsoArkoWasteQty + IsoArkoWasteQty5 + IsoArkoWasteQty10
        MWZydArko = ZydArkoWasteQty + ZydArkoWasteQty5 + ZydArkoWasteQty10
        MWMegaArko = MegaArkoWasteQty + MegaArkoWasteQty5 + MegaArkoWasteQty10
        MWMorphArko = MorphArkoWasteQty + MorphArkoWasteQty5 + MorphArkoWasteQty10

    End Sub

    ''' <summary>
    ''' Mirrors CalculWasteMArko for the Merco ore. It uses the Base_*Merco*V_Ore yields, the
    ''' MMerco0/5/10 amounts and FinalMercoRef as the batch size, and writes only the eight MW*Merco
    ''' fields.
    ''' </summary>
    Sub CalculWasteMMerco()
        MoteurCalculWasteMulti1()

        ' Waste per batch is the base yield times BaseWasteY percent, the same scaling used for
        ' Arko.
        Dim MercoWastePerc As Double = Base_TritMercoV_Ore * (BaseWasteY / 100)
        Dim PyerMercoWastePerc As Double = Base_PyerMercoV_Ore * (BaseWasteY / 100)
        Dim MexaMercoWastePerc As Double = Base_MexaMercoV_Ore * (BaseWasteY / 100)
        Dim NocxMercoWastePerc As Double = Base_NocxMercoV_Ore * (BaseWasteY / 100)
        Dim IsoMercoWastePerc As Double = Base_IsoMercoV_Ore * (BaseWasteY / 100)
        Dim ZydMercoWastePerc As Double = Base_ZydMercoV_Ore * (BaseWasteY / 100)
        Dim MegaMercoWastePerc As Double = Base_MegaMercoV_Ore * (BaseWasteY / 100)
        Dim MorphMercoWastePerc As Double = Base_MorphMercoV_Ore * (BaseWasteY / 100)

        ' Only whole batches of FinalMercoRef units count. For example, MMerco0 = 450 and
        ' FinalMercoRef = 100 give Int(4.5) = 4 batches, and the remaining 50 units add nothing.
        Dim MercoWasteQty As Double = Int(Int(MMerco0) / FinalMercoRef) * MercoWastePerc * (1 - (FeeWaste / 100))
        Dim PyerMercoWasteQty As Double = Int(Int(MMerco0) / FinalMercoRef) * PyerMercoWastePerc * (1 - (FeeWaste / 100))
        Dim MexaMercoWasteQty As Double = Int(Int(MMerco0) / FinalMercoRef) * MexaMercoWastePerc * (1 - (FeeWaste / 100))
        Dim NocxMercoWasteQty As Double = Int(Int(MMerco0) / FinalMercoRef) * NocxMercoWastePerc * (1 - (FeeWaste / 100))
        Dim IsoMercoWasteQty As Double = Int(Int(MMerco0) / FinalMercoRef) * IsoMercoWastePerc * (1 - (FeeWaste / 100))
        Dim ZydMercoWasteQty As Double = Int(Int(MMerco0) / FinalMercoRef) * ZydMercoWastePerc * (1 - (FeeWaste / 100))
        Dim MegaMercoWasteQty As Double = Int(Int(MMerco0) / FinalMercoRef) * MegaMercoWastePerc * (1 - (FeeWaste / 100))
        Dim MorphMercoWasteQty As Double = Int(Int(MMerco0) / FinalMercoRef) * MorphMercoWastePerc * (1 - (FeeWaste / 100))

        ' Grade-5 Merco uses its own yields with the shared waste and fee percentages.
        Dim MercoWastePerc5 As Double = Base_TritMerco5V_Ore * (BaseWasteY / 100)
        Dim PyerMercoWastePerc5 As Double = Base_PyerMerco5V_Ore * (BaseWasteY / 100)
        Dim MexaMercoWastePerc5 As Double = Base_MexaMerco5V_Ore * (BaseWasteY / 100)
        Dim NocxMercoWastePerc5 As Double = Base_NocxMerco5V_Ore * (BaseWasteY / 100)
        Dim IsoMercoWastePerc5 As Double = Base_IsoMerco5V_Ore * (BaseWasteY / 100)
        Dim ZydMercoWastePerc5 As Double = Base_ZydMerco5V_Ore * (BaseWasteY / 100)
        Dim MegaMercoWastePerc5 As Double = Base_MegaMerco5V_Ore * (BaseWasteY / 100)
        Dim MorphMercoWastePerc5 As Double = Base_MorphMerco5V_Ore * (BaseWasteY / 100)

        ' The batch count comes from MMerco5 with the same batch size as the other grades.
        Dim MercoWasteQty5 As Double = Int(Int(MMerco5) / FinalMercoRef) * MercoWastePerc5 * (1 - (FeeWaste / 100))
        Dim PyerMercoWasteQty5 As Double = Int(Int(MMerco5) / FinalMercoRef) * PyerMercoWastePerc5 * (1 - (FeeWaste / 100))
        Dim MexaMercoWasteQty5 As Double = Int(Int(MMerco5) / FinalMercoRef) * MexaMercoWastePerc5 * (1 - (FeeWaste / 100))
        Dim NocxMercoWasteQty5 As Double = Int(Int(MMerco5) / FinalMercoRef) * NocxMercoWastePerc5 * (1 - (FeeWaste / 100))
        Dim IsoMercoWasteQty5 As Double = Int(Int(MMerco5) / FinalMercoRef) * IsoMercoWastePerc5 * (1 - (FeeWaste / 100))
        Dim ZydMercoWasteQty5 As Double = Int(Int(MMerco5) / FinalMercoRef) * ZydMercoWastePerc5 * (1 - (FeeWaste / 100))
        Dim MegaMercoWasteQty5 As Double = Int(Int(MMerco5) / FinalMercoRef) * MegaMercoWastePerc5 * (1 - (FeeWaste / 100))
        Dim MorphMercoWasteQty5 As Double = Int(Int(MMerco5) / FinalMercoRef) * MorphMercoWastePerc5 * (1 - (FeeWaste / 100))


        ' Grade-10 Merco uses the Base_*Merco10V_Ore yields.
        Dim MercoWastePerc10 As Double = Base_TritMerco10V_Ore * (BaseWasteY / 100)
        Dim PyerMercoWastePerc10 As Double = Base_PyerMerco10V_Ore * (BaseWasteY / 100)
        Dim MexaMercoWastePerc10 As Double = Base_MexaMerco10V_Ore * (BaseWasteY / 100)
        Dim NocxMercoWastePerc10 As Double = Base_NocxMerco10V_Ore * (BaseWasteY / 100)
        Dim IsoMercoWastePerc10 As Double = Base_IsoMerco10V_Ore * (BaseWasteY / 100)
        Dim ZydMercoWastePerc10 As Double = Base_ZydMerco10V_Ore * (BaseWasteY / 100)
        Dim MegaMercoWastePerc10 As Double = Base_MegaMerco10V_Ore * (BaseWasteY / 100)
        Dim MorphMercoWastePerc10 As Double = Base_MorphMerco10V_Ore * (BaseWasteY / 100)

        ' The batch count comes from MMerco10. Each quantity is then reduced by FeeWaste percent
        ' like the other grades.
        Dim MercoWasteQty10 As Double = Int(Int(MMerco10) / FinalMercoRef) * MercoWastePerc10 * (1 - (FeeWaste / 100))
        Dim PyerMercoWasteQty10 As Double = Int(Int(MMerco10) / FinalMercoRef) * PyerMercoWastePerc10 * (1 - (FeeWaste / 100))
        Dim MexaMercoWasteQty10 As Double = Int(Int(MMerco10) / FinalMercoRef) * MexaMercoWastePerc10 * (1 - (FeeWaste / 100))
        Dim NocxMercoWasteQty10 As Double = Int(Int(MMerco10) / FinalMercoRef) * NocxMercoWastePerc10 * (1 - (FeeWaste / 100))
        Dim IsoMercoWasteQty10 As Double = Int(Int(MMerco10) / FinalMercoRef) * IsoMercoWastePerc10 * (1 - (FeeWaste / 100))
        Dim ZydMercoWasteQty10 As Double = Int(Int(MMerco10) / FinalMercoRef) * ZydMercoWastePerc10 * (1 - (FeeWaste / 100))
        Dim MegaMercoWasteQty10 As Double = Int(Int(MMerco10) / FinalMercoRef) * MegaMercoWastePerc10 * (1 - (FeeWaste / 100))
        Dim MorphMercoWasteQty10 As Double = Int(Int(MMerco10) / FinalMercoRef) * MorphMercoWastePerc10 * (1 - (FeeWaste / 100))
        '------------------------------------------------------------------------------------------------------------------------------------
        MWTritMerco = MercoWasteQty + MercoWasteQty5 + MercoWasteQty10
        ' As with Arko, the fields are overwritten with the three-grade sum, so MoteurFinalWasteM
        ' reads the latest call's result.
        MWPyerMerco = PyerMercoWasteQty + PyerMercoWasteQty5 + PyerMercoWasteQty10
        MWMexaMerco = MexaMercoWasteQty + MexaMercoWasteQty5 + MexaMercoWasteQty10
        MWNocxMerco = NocxMercoWasteQty + NocxMercoWasteQty5 + NocxMercoWasteQty10
        MWIsoMerco = IsoMercoWasteQty + IsoMercoWasteQty5 + IsoMercoWasteQty10
        MWZydMerco = ZydMercoWasteQty + ZydMercoWasteQty5 + ZydMercoWasteQty10
        MWMegaMerco = MegaMercoWasteQty + MegaMercoWasteQty5 + MegaMercoWasteQty10
        MWMorphMerco = MorphMercoWasteQty + MorphMercoWasteQty5 + MorphMercoWasteQty10

    End Sub

    ''' <summary>
    ''' Builds each mineral's overall waste from the per-ore MW* fields. It reads whatever those
    ''' fields hold at call time, so the per-ore calculations, including the Arko and Merco ones,
    ''' need to run first.
    ''' </summary>
    Sub MoteurFinalWasteM()
        ' Each line adds sixteen per-ore terms and then subtracts the matching MR*_Ore amount,
        ' with no clamp at zero. For example, terms summing to 5000 with MRTrit_Ore = 1200 give
        ' MWTrit = 3800, and an MR*_Ore above the sum yields a negative total.
        MWTrit = MWTritVeld + MWTritScor + MWTritPyro + MWTritPlagio + MWTritKern + MWTritOmber + MWTritJaspet + MWTritHemo + MWTritHedbe + MWTritGneiss + MWTritOchre + MWTritSpod + MWTritCrok + MWTritBistot + MWTritArko + MWTritMerco - MRTrit_Ore
        MWPyer = MWPyerVeld + MWPyerScor + MWPyerPyro + MWPyerPlagio + MWPyerKern + MWPyerOmber + MWPyerJaspet + MWPyerHemo + MWPyerHedbe + MWPyerGneiss + MWPyerOchre + MWPyerSpod + MWPyerCrok + MWPyerBistot + MWPyerArko + MWPyerMerco - MRPyer_Ore
        MWMexa = MWMexaVeld + MWMexaScor + MWMexaPyro + MWMexaPlagio + MWMexaKern + MWMexaOmber + MWMexaJaspet + MWMexaHemo + MWMexaHedbe + MWMexaGneiss + MWMexaOchre + MWMexaSpod + MWMexaCrok + MWMexaBistot + MWMexaArko + MWMexaMerco - MRMexa_Ore
        MWNocx = MWNocxVeld + MWNocxScor + MWNocxPyro + MWNocxPlagio + MWNocxKern + MWNocxOmber + MWNocxJaspet + MWNocxHemo + MWNocxHedbe + MWNocxGneiss + MWNocxOchre + MWNocxSpod + MWNocxCrok + MWNocxBistot + MWNocxArko + MWNocxMerco - MRNocx_Ore
        ' The Iso and Zyd lines list Arko before Bistot, and the Morph line lists Bistot before
        ' Crok. The same sixteen terms are still added, so only the order of floating-point
        ' addition differs.
        MWIso = MWIsoVeld + MWIsoScor + MWIsoPyro + MWIsoPlagio + MWIsoKern + MWIsoOmber + MWIsoJaspet + MWIsoHemo + MWIsoHedbe + MWIsoGneiss + MWIsoOchre + MWIsoSpod + MWIsoCrok + MWIsoArko + MWIsoBistot + MWIsoMerco - MRIso_Ore
        MWZyd = MWZydVeld + MWZydScor + MWZydPyro + MWZydPlagio + MWZydKern + MWZydOmber + MWZydJaspet + MWZydHemo + MWZydHedbe + MWZydGneiss + MWZydOchre + MWZydSpod + MWZydCrok + MWZydArko + MWZydBistot + MWZydMerco - MRZyd_Ore
        MWMega = MWMegaVeld + MWMegaScor + MWMegaPyro + MWMegaPlagio + MWMegaKern + MWMegaOmber + MWMegaJaspet + MWMegaHemo + MWMegaHedbe + MWMegaGneiss + MWMegaOchre + MWMegaSpod + MWMegaCrok + MWMegaBistot + MWMegaArko + MWMegaMerco - MRMega_Ore
        MWMorph = MWMorphVeld + MWMorphScor + MWMorphPyro + MWMorphPlagio + MWMorphKern + MWMorphOmber + MWMorphJaspet + MWMorphHemo + MWMorphHedbe + MWMorphGneiss + MWMorphOchre + MWMorphSpod + MWMorphBistot + MWMorphCrok + MWMorphArko + MWMorphMerco - MRMorph_Ore

    End Sub

    ''' <summary>
    ''' Loads row rownum2 of dtt2 into both the text boxes and the M*Skill byte fields. Calculations
    ''' that read those fields see this row's skills, not later edits typed into the boxes.
    ''' </summary>
    Sub ShowSkill()

        ' rownum2 must lie between 0 and dtt2.Rows.Count - 1, or the Rows indexer throws. A DBNull
        ' in any column makes CStr throw InvalidCastException.
        nickBox.Text = CStr(dtt2.Rows(rownum2).Item("nick"))

        MRefLvlBox.Text = CStr(dtt2.Rows(rownum2).Item("skRefLvl"))
        MRefEffBox.Text = CStr(dtt2.Rows(rownum2).Item("skRefEff"))

        MVeldSkillBox.Text = CStr(dtt2.Rows(rownum2).Item("skVeldspar"))
        MScorSkillBox.Text = CStr(dtt2.Rows(rownum2).Item("skScordite"))
        MPyroSkillBox.Text = CStr(dtt2.Rows(rownum2).Item("skPyroxeres"))
        MPlagioSkillBox.Text = CStr(dtt2.Rows(rownum2).Item("skPlagioclase"))
        MKernSkillBox.Text = CStr(dtt2.Rows(rownum2).Item("skKernite"))
        MOmberSkillBox.Text = CStr(dtt2.Rows(rownum2).Item("skOmber"))
        MJaspetSkillBox.Text = CStr(dtt2.Rows(rownum2).Item("skJaspet"))
        MHemoSkillBox.Text = CStr(dtt2.Rows(rownum2).Item("skHemorphite"))
        MHedbeSkillBox.Text = CStr(dtt2.Rows(rownum2).Item("skHedbergite"))
        MGneissSkillBox.Text = CStr(dtt2.Rows(rownum2).Item("skGneiss"))
        MOchreSkillBox.Text = CStr(dtt2.Rows(rownum2).Item("skDarkOchre"))
        MSpodSkillBox.Text = CStr(dtt2.Rows(rownum2).Item("skSpodumain"))
        MCrokSkillBox.Text = CStr(dtt2.Rows(rownum2).Item("skCrokite"))
        MBistotSkillBox.Text = CStr(dtt2.Rows(rownum2).Item("skBistot"))
        MArkoSkillBox.Text = CStr(dtt2.Rows(rownum2).Item("skArkonor"))
        MMercoSkillBox.Text = CStr(dtt2.Rows(rownum2).Item("skMercoxit"))
        ' Standing is converted with CDec straight into the control's Value. Unlike the skill
        ' columns, it is not copied to a field here.
        MStationStandingBox.Value = CDec(dtt2.Rows(rownum2).Item("skStanding"))


        ' CByte rounds any fractional value to the nearest whole number and throws
        ' OverflowException outside 0 to 255. Every skill column therefore has to hold a value in
        ' that range.
        MRefLvl = CByte(dtt2.Rows(rownum2).Item("skRefLvl"))
        MRefEff = CByte(dtt2.Rows(rownum2).Item("skRefEff"))
        MVeldSkill = CByte(dtt2.Rows(rownum2).Item("skVeldspar"))
        MScorSkill = CByte(dtt2.Rows(rownum2).Item("skScordite"))
        MPyroSkill = CByte(dtt2.Rows(rownum2).Item("skPyroxeres"))
        MPlagioSkill = CByte(dtt2.Rows(rownum2).Item("skPlagioclase"))
        MKernSkill = CByte(dtt2.Rows(rownum2).Item("skKernite"))
        MOmberSkill = CByte(dtt2.Rows(rownum2).Item("skOmber"))
        MJaspetSkill = CByte(dtt2.Rows(rownum2).Item("skJaspet"))
        MHemoSkill = CByte(dtt2.Rows(rownum2).Item("skHemorphite"))
        MHedbeSkill = CByte(dtt2.Rows(rownum2).Item("skHedbergite"))
        MGneissSkill = CByte(dtt2.Rows(rownum2).Item("skGneiss"))
        MOchreSkill = CByte(dtt2.Rows(rownum2).Item("skDarkOchre"))
        MSpodSkill = CByte(dtt2.Rows(rownum2).Item("skSpodumain"))
        MCrokSkill = CByte(dtt2.Rows(rownum2).Item("skCrokite"))
        MBistotSkill = CByte(dtt2.Rows(rownum2).Item("skBistot"))
        MArkoSkill = CByte(dtt2.Rows(rownum2).Item("skArkonor"))
        MMercoSkill = CByte(dtt2.Rows(rownum2).Item("skMercoxit"))

        ' The level is read back from the box just filled from skRefLvl. This method only ever
        ' sets Enabled to True, so the box keeps its previous state for rows whose level is not 5.
        If CDbl(MRefLvlBox.Text) = 5 Then
            MRefEffBox.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Resets the visible boxes for entering a new profile. MStationStandingBox and the M*Skill
    ''' byte fields are left unchanged, so they still hold the last row shown.
    ''' </summary>
    Sub ClearSkill()

        nickBox.Text = ""

        ' The boxes are filled with "0" rather than an empty string, so CDbl or column conversions
        ' on them still parse.
        MRefLvlBox.Text = "0"
        MRefEffBox.Text = "0"

        MVeldSkillBox.Text = "0"
        MScorSkillBox.Text = "0"
        MPyroSkillBox.Text = "0"
        MPlagioSkillBox.Text = "0"
        MKernSkillBox.Text = "0"
        MOmberSkillBox.Text = "0"
        MJaspetSkillBox.Text = "0"
        MHemoSkillBox.Text = "0"
        MHedbeSkillBox.Text = "0"
        MGneissSkillBox.Text = "0"
        MOchreSkillBox.Text = "0"
        MSpodSkillBox.Text = "0"
        MCrokSkillBox.Text = "0"
        MBistotSkillBox.Text = "0"
        MArkoSkillBox.Text = "0"
        MMercoSkillBox.Text = "0"
    End Sub

    ''' <summary>
    ''' Moves back one row. It does nothing at the first row or when rownum2 is already past the
    ''' last row.
    ''' </summary>
    Private Sub prevButt_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles prevButt.Click
        ' With 3 rows, rownum2 = 0 exits and rownum2 = 2 becomes 1 and is shown. On an empty table
        ' Count - 1 is -1, so 0 > -1 exits before any row is read.
        If (rownum2 = 0) Or (rownum2 > dtt2.Rows.Count - 1) Then
            Exit Sub
        Else
            rownum2 = rownum2 - 1
            ShowSkill()
        End If
    End Sub

    ''' <summary>
    ''' Moves forward one row. It stops at the last row and also when rownum2 is already beyond it.
    ''' </summary>
    Private Sub nextButt_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nextButt.Click
        ' With 3 rows, rownum2 = 2 exits and rownum2 = 1 becomes 2 and is shown.
        If (rownum2 = dtt2.Rows.Count - 1) Or (rownum2 > dtt2.Rows.Count - 1) Then
            Exit Sub
        Else
            rownum2 = rownum2 + 1
            ShowSkill()
        End If
    End Sub

    ''' <summary>
    ''' The button's caption holds the Add/Cancel state, so changing the caption text elsewhere
    ''' changes which branch runs.
    ''' </summary>
    Private Sub OK_Button_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Entering Add mode locks navigation, modify and delete so rownum2 cannot move and no
        ' existing row is edited while the boxes are blank. Only save is enabled.
        If OK_Button.Text = "Add" Then
            prevButt.Enabled = False
            nextButt.Enabled = False
            saveButt.Enabled = True
            modifButt.Enabled = False
            deleteButt.Enabled = False
            ClearSkill()

            OK_Button.Text = "Cancel"
        Else
            ' If rownum2 points past the last row, as with an empty table, no row can be shown.
            ' Only save is turned off and the caption restored, while navigation, modify and
            ' delete stay disabled.
            If rownum2 > dtt2.Rows.Count - 1 Then

                saveButt.Enabled = False

                OK_Button.Text = "Add"
            Else

                ' Cancelling returns to the first row rather than the row shown before Add, then
                ' re-enables the buttons that Add mode locked.
                rownum2 = 0
                ShowSkill()

                saveButt.Enabled = False

                OK_Button.Text = "Add"

                prevButt.Enabled = True
                nextButt.Enabled = True
                modifButt.Enabled = True
                deleteButt.Enabled = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Copies the boxes into row rownum2 of tblNick, pushes the change to the database through
    ''' dta2, and reloads the table. rownum2 is not changed, so after the reload it points at
    ''' whatever row the select returns at that position.
    ''' </summary>
    Private Sub modifButt_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles modifButt.Click
        ' rownum2 must be a valid row index, or this throws. The Add handler disables this button
        ' while the boxes are blank.
        dtr2 = dts2.Tables("tblNick").Rows(rownum2)

        dtr2.Item("nick") = nickBox.Text

        ' Text values are assigned to the columns as strings and converted by the DataRow to each
        ' column's type. Text that does not parse as that type throws here, before anything is
        ' sent to the database.
        dtr2.Item("skRefLvl") = MRefLvlBox.Text
        dtr2.Item("skRefEff") = MRefEffBox.Text

        dtr2.Item("skVeldspar") = MVeldSkillBox.Text
        dtr2.Item("skScordite") = MScorSkillBox.Text
        dtr2.Item("skPyroxeres") = MPyroSkillBox.Text
        dtr2.Item("skPlagioclase") = MPlagioSkillBox.Text
        dtr2.Item("skKernite") = MKernSkillBox.Text
        dtr2.Item("skOmber") = MOmberSkillBox.Text
        dtr2.Item("skJaspet") = MJaspetSkillBox.Text
        dtr2.Item("skHemorphite") = MHemoSkillBox.Text
        dtr2.Item("skHedbergite") = MHedbeSkillBox.Text
        dtr2.Item("skGneiss") = MGneissSkillBox.Text
        dtr2.Item("skDarkOchre") = MOchreSkillBox.Text
        dtr2.Item("skSpodumain") = MSpodSkillBox.Text
        dtr2.Item("skCrokite") = MCrokSkillBox.Text
        dtr2.Item("skBistot") = MBistotSkillBox.Text
        dtr2.Item("skArkonor") = MArkoSkillBox.Text
        dtr2.Item("skMercoxit") = MMercoSkillBox.Text

        ' skStanding is written from MStationStandingBox, which ShowSkill loads with the pilot's
        ' standing. Its Value is a number, so the column reads it whatever the culture.
        dtr2.Item("skStanding") = MStationStandingBox.Value

        '--- Persist our data back to our database.

        cmdb2 = New OleDbCommandBuilder(dta2)

        ' The OleDbCommandBuilder created just above generates the UPDATE command for dta2 from
        ' its select. It needs that select to return a primary key or unique column, and it must
        ' exist before Update runs.
        dta2.Update(dts2, "tblNick")

        ' Clearing before Fill keeps rows from the reload from being merged with, or duplicated
        ' alongside, the rows already in the set.
        dts2.Clear()

        dta2.Fill(dts2, "tblNick")

        ' dtt2 is pointed at the reloaded table because ShowSkill and the navigation bounds read
        ' rows through dtt2.
        dtt2 = dts2.Tables("tblNick")
    End Sub


End Class
