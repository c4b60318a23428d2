Imports System.Data.SqlClient
Partial Public Class TTMineralsM
    Inherits System.Windows.Forms.Form

#Region "M) Moteur de Calcul Final (avec le prix de référence des minerais choisis)"

    '******************************************************************************
    '**********************MOTEUR FINAL - PLAGIOCLASE******************************
    '******************************************************************************
    Public Sub MoteurFinalMPlagio()

        'CHECK IF STATION MONEY FEE !!
        If MMFeeTax > 0 Then
            ' Station_Fee is only overwritten when MMFeeTax is above zero. A zero or negative
            ' MMFeeTax leaves whatever fee was stored before, including one set by an earlier call
            ' of any of these four subs. It has to be set before the mineral lines below, since
            ' all eight read it. Each grade (0, 5 and 10) is worked out on its own. Int(amount /
            ' FinalPlagioRef) keeps only whole refining batches, so ore short of one batch gives
            ' nothing. The batches are multiplied by the mineral yield and by (1 - Station_Fee /
            ' 100), then truncated again for each grade before the three grades are added.
            ' Example: MPlagio0 = 1050, FinalPlagioRef = 100, yield 107 and fee 5 give Int(1050 /
            ' 100) = 10 batches, then 10 * 107 * 0.95 = 1016.5, kept as 1016. Because each grade
            ' is truncated separately, the sum can come out up to two units below truncating the
            ' combined total once. A fee of 100 gives zero of every mineral.
            Station_Fee = MMFeeTax
        End If

        'Recyclage de 1 M3 de Trit Brut en Trit Raffiné -**/+****R
        MRTrit_Plagio = Int(Int(MPlagio0 / FinalPlagioRef) * Gros_TritPlagioY_Ore * (1 - ((Station_Fee) / 100))) + Int(Int(MPlagio5 / FinalPlagioRef) * Gros_TritPlagio5Y_Ore * (1 - ((Station_Fee) / 100))) + Int(Int(MPlagio10 / FinalPlagioRef) * Gros_TritPlagio10Y_Ore * (1 - ((Station_Fee) / 100)))

        'Recyclage de 1 M3 de Pyer Brut en Pyerite Raffinée - *///*R
        MRPyer_Plagio = Int(Int(MPlagio0 / FinalPlagioRef) * Gros_PyerPlagioY_Ore * (1 - ((Station_Fee) / 100))) + Int(Int(MPlagio5 / FinalPlagioRef) * Gros_PyerPlagio5Y_Ore * (1 - ((Station_Fee) / 100))) + Int(Int(MPlagio10 / FinalPlagioRef) * Gros_PyerPlagio10Y_Ore * (1 - ((Station_Fee) / 100)))

        'Recyclage de 1 M3 de Mex Brut en Mexallon Brut -**/+****R
        MRMexa_Plagio = Int(Int(MPlagio0 / FinalPlagioRef) * Gros_MexaPlagioY_Ore * (1 - ((Station_Fee) / 100))) + Int(Int(MPlagio5 / FinalPlagioRef) * Gros_MexaPlagio5Y_Ore * (1 - ((Station_Fee) / 100))) + Int(Int(MPlagio10 / FinalPlagioRef) * Gros_MexaPlagio10Y_Ore * (1 - ((Station_Fee) / 100)))

        'Recyclage de 1 M3 Nocxium Brut en Nocxium Raffiné
        MRNocx_Plagio = Int(Int(MPlagio0 / FinalPlagioRef) * Gros_NocxPlagioY_Ore * (1 - ((Station_Fee) / 100))) + Int(Int(MPlagio5 / FinalPlagioRef) * Gros_NocxPlagio5Y_Ore * (1 - ((Station_Fee) / 100))) + Int(Int(MPlagio10 / FinalPlagioRef) * Gros_NocxPlagio10Y_Ore * (1 - ((Station_Fee) / 100)))

        'Recyclage de 1 M3 de Isogen Brut en Isogen Raffiné
        MRIso_Plagio = Int(Int(MPlagio0 / FinalPlagioRef) * Gros_IsoPlagioY_Ore * (1 - ((Station_Fee) / 100))) + Int(Int(MPlagio5 / FinalPlagioRef) * Gros_IsoPlagio5Y_Ore * (1 - ((Station_Fee) / 100))) + Int(Int(MPlagio10 / FinalPlagioRef) * Gros_IsoPlagio10Y_Ore * (1 - ((Station_Fee) / 100)))

        'Recyclage de 1 M3 Zyd Brut en Zyd, Pure -**/+**/+***R
        MRZyd_Plagio = Int(Int(MPlagio0 / FinalPlagioRef) * Gros_ZydPlagioY_Ore * (1 - ((Station_Fee) / 100))) + Int(Int(MPlagio5 / FinalPlagioRef) * Gros_ZydPlagio5Y_Ore * (1 - ((Station_Fee) / 100))) + Int(Int(MPlagio10 / FinalPlagioRef) * Gros_ZydPlagio10Y_Ore * (1 - ((Station_Fee) / 100)))

        'Recyclage de 1 M3 de Mega Brut en Megacyte, Net -**/+***R
        MRMega_Plagio = Int(Int(MPlagio0 / FinalPlagioRef) * Gros_MegaPlagioY_Ore * (1 - ((Station_Fee) / 100))) + Int(Int(MPlagio5 / FinalPlagioRef) * Gros_MegaPlagio5Y_Ore * (1 - ((Station_Fee) / 100))) + Int(Int(MPlagio10 / FinalPlagioRef) * Gros_MegaPlagio10Y_Ore * (1 - ((Station_Fee) / 100)))

        'Recyclage de 1 M3 de Morph Brut en Morphite Pure -**/+***R
        MRMorph_Plagio = Int(Int(MPlagio0 / FinalPlagioRef) * Gros_MorphPlagioY_Ore * (1 - ((Station_Fee) / 100))) + Int(Int(MPlagio5 / FinalPlagioRef) * Gros_MorphPlagio5Y_Ore * (1 - ((Station_Fee) / 100))) + Int(Int(MPlagio10 / FinalPlagioRef) * Gros_MorphPlagio10Y_Ore * (1 - ((Station_Fee) / 100)))

    End Sub

    '******************************************************************************
    '*************************MOTEUR FINAL - KERN**********************************
    '******************************************************************************
    Public Sub MoteurFinalMKern()
        'CHECK IF STATION MONEY FEE !!
        If MMFeeTax > 0 Then
            ' These are the same steps as the Plagioclase sub, using the Kern amounts,
            ' FinalKernRef and the Kern yields. The fee rule is the same: only a positive MMFeeTax
            ' replaces the stored Station_Fee, so this must run before the eight mineral lines.
            ' Whole batches are counted per grade. With FinalKernRef = 100, MKern5 = 99 gives
            ' Int(0.99) = 0 batches and adds nothing to any mineral, whatever its yield.
            Station_Fee = MMFeeTax
        End If

        'Recyclage de 1 M3 de Trit Brut en Trit Raffiné 
        MRTrit_Kern = Int(Int(MKern0 / FinalKernRef) * Gros_TritKernY_Ore * (1 - ((Station_Fee) / 100))) + Int(Int(MKern5 / FinalKernRef) * Gros_TritKern5Y_Ore * (1 - ((Station_Fee) / 100))) + Int(Int(MKern10 / FinalKernRef) * Gros_TritKern10Y_Ore * (1 - ((Station_Fee) / 100)))
        
        'Recyclage de 1 M3 de Pyer Brut en Pyerite Raffinée 
        MRPyer_Kern = Int(Int(MKern0 / FinalKernRef) * Gros_PyerKernY_Ore * (1 - ((Station_Fee) / 100))) + Int(Int(MKern5 / FinalKernRef) * Gros_PyerKern5Y_Ore * (1 - ((Station_Fee) / 100))) + Int(Int(MKern10 / FinalKernRef) * Gros_PyerKern10Y_Ore * (1 - ((Station_Fee) / 100)))
        
        'Recyclage de 1 M3 de Mex Brut en Mexallon Brut 
        MRMexa_Kern = Int(Int(MKern0 / FinalKernRef) * Gros_MexaKernY_Ore * (1 - ((Station_Fee) / 100))) + Int(Int(MKern5 / FinalKernRef) * Gros_MexaKern5Y_Ore * (1 - ((Station_Fee) / 100))) + Int(Int(MKern10 / FinalKernRef) * Gros_MexaKern10Y_Ore * (1 - ((Station_Fee) / 100)))
        
        'Recyclage de 1 M3 Nocxium Brut en Nocxium Raffiné
        MRNocx_Kern = Int(Int(MKern0 / FinalKernRef) * Gros_NocxKernY_Ore * (1 - ((Station_Fee) / 100))) + Int(Int(MKern5 / FinalKernRef) * Gros_NocxKern5Y_Ore * (1 - ((Station_Fee) / 100))) + Int(Int(MKern10 / FinalKernRef) * Gros_NocxKern10Y_Ore * (1 - ((Station_Fee) / 100)))
        
        'Recyclage de 1 M3 de Isogen Brut en Isogen Raffiné
        MRIso_Kern = Int(Int(MKern0 / FinalKernRef) * Gros_IsoKernY_Ore * (1 - ((Station_Fee) / 100))) + Int(Int(MKern5 / FinalKernRef) * Gros_IsoKern5Y_Ore * (1 - ((Station_Fee) / 100))) + Int(Int(MKern10 / FinalKernRef) * Gros_IsoKern10Y_Ore * (1 - ((Station_Fee) / 100)))
        
        'Recyclage de 1 M3 Zyd Brut en Zyd, Pure
        MRZyd_Kern = Int(Int(MKern0 / FinalKernRef) * Gros_ZydKernY_Ore * (1 - ((Station_Fee) / 100))) + Int(Int(MKern5 / FinalKernRef) * Gros_ZydKern5Y_Ore * (1 - ((Station_Fee) / 100))) + Int(Int(MKern10 / FinalKernRef) * Gros_ZydKern10Y_Ore * (1 - ((Station_Fee) / 100)))
        
        'Recyclage de 1 M3 de Mega Brut en Megacyte, Net 
        MRMega_Kern = Int(Int(MKern0 / FinalKernRef) * Gros_MegaKernY_Ore * (1 - ((Station_Fee) / 100))) + Int(Int(MKern5 / FinalKernRef) * Gros_MegaKern5Y_Ore * (1 - ((Station_Fee) / 100))) + Int(Int(MKern10 / FinalKernRef) * Gros_MegaKern10Y_Ore * (1 - ((Station_Fee) / 100)))
        
        'Recyclage de 1 M3 de Morph Brut en Morphite Pure
        MRMorph_Kern = Int(Int(MKern0 / FinalKernRef) * Gros_MorphKernY_Ore * (1 - ((Station_Fee) / 100))) + Int(Int(MKern5 / FinalKernRef) * Gros_MorphKern5Y_Ore * (1 - ((Station_Fee) / 100))) + Int(Int(MKern10 / FinalKernRef) * Gros_MorphKern10Y_Ore * (1 - ((Station_Fee) / 100)))
    End Sub
    '******************************************************************************
    '*************************MOTEUR FINAL - OMBER*********************************
    '******************************************************************************
    Public Sub MoteurFinalMOmber()

        'CHECK IF STATION MONEY FEE !!
        If MMFeeTax > 0 Then
            ' This is the Omber version of the same calculation, with MOmber0, MOmber5, MOmber10
            ' and FinalOmberRef. Station_Fee keeps its earlier value unless MMFeeTax is positive.
            ' Example for one grade: MOmber10 = 350, FinalOmberRef = 100, yield 400 and fee 10
            ' give Int(3.5) = 3 batches, then 3 * 400 * 0.9 = 1080. The half batch left over is
            ' dropped.
            Station_Fee = MMFeeTax
        End If

        'Recyclage de 1 M3 de Trit Brut en Trit Raffiné 
        MRTrit_Omber = Int(Int(MOmber0 / FinalOmberRef) * Gros_TritOmberY_Ore * (1 - ((Station_Fee) / 100))) + Int(Int(MOmber5 / FinalOmberRef) * Gros_TritOmber5Y_Ore * (1 - ((Station_Fee) / 100))) + Int(Int(MOmber10 / FinalOmberRef) * Gros_TritOmber10Y_Ore * (1 - ((Station_Fee) / 100)))
        
        'Recyclage de 1 M3 de Pyer Brut en Pyerite Raffinée 
        MRPyer_Omber = Int(Int(MOmber0 / FinalOmberRef) * Gros_PyerOmberY_Ore * (1 - ((Station_Fee) / 100))) + Int(Int(MOmber5 / FinalOmberRef) * Gros_PyerOmber5Y_Ore * (1 - ((Station_Fee) / 100))) + Int(Int(MOmber10 / FinalOmberRef) * Gros_PyerOmber10Y_Ore * (1 - ((Station_Fee) / 100)))
        
        'Recyclage de 1 M3 de Mex Brut en Mexallon Brut 
        MRMexa_Omber = Int(Int(MOmber0 / FinalOmberRef) * Gros_MexaOmberY_Ore * (1 - ((Station_Fee) / 100))) + Int(Int(MOmber5 / FinalOmberRef) * Gros_MexaOmber5Y_Ore * (1 - ((Station_Fee) / 100))) + Int(Int(MOmber10 / FinalOmberRef) * Gros_MexaOmber10Y_Ore * (1 - ((Station_Fee) / 100)))
        
        'Recyclage de 1 M3 Nocxium Brut en Nocxium Raffiné
        MRNocx_Omber = Int(Int(MOmber0 / FinalOmberRef) * Gros_NocxOmberY_Ore * (1 - ((Station_Fee) / 100))) + Int(Int(MOmber5 / FinalOmberRef) * Gros_NocxOmber5Y_Ore * (1 - ((Station_Fee) / 100))) + Int(Int(MOmber10 / FinalOmberRef) * Gros_NocxOmber10Y_Ore * (1 - ((Station_Fee) / 100)))
        
        'Recyclage de 1 M3 de Isogen Brut en Isogen Raffiné
        MRIso_Omber = Int(Int(MOmber0 / FinalOmberRef) * Gros_IsoOmberY_Ore * (1 - ((Station_Fee) / 100))) + Int(Int(MOmber5 / FinalOmberRef) * Gros_IsoOmber5Y_Ore * (1 - ((Station_Fee) / 100))) + Int(Int(MOmber10 / FinalOmberRef) * Gros_IsoOmber10Y_Ore * (1 - ((Station_Fee) / 100)))
        
        'Recyclage de 1 M3 Zyd Brut en Zyd, Pure
        MRZyd_Omber = Int(Int(MOmber0 / FinalOmberRef) * Gros_ZydOmberY_Ore * (1 - ((Station_Fee) / 100))) + Int(Int(MOmber5 / FinalOmberRef) * Gros_ZydOmber5Y_Ore * (1 - ((Station_Fee) / 100))) + Int(Int(MOmber10 / FinalOmberRef) * Gros_ZydOmber10Y_Ore * (1 - ((Station_Fee) / 100)))
        
        'Recyclage de 1 M3 de Mega Brut en Megacyte, Net
        MRMega_Omber = Int(Int(MOmber0 / FinalOmberRef) * Gros_MegaOmberY_Ore * (1 - ((Station_Fee) / 100))) + Int(Int(MOmber5 / FinalOmberRef) * Gros_MegaOmber5Y_Ore * (1 - ((Station_Fee) / 100))) + Int(Int(MOmber10 / FinalOmberRef) * Gros_MegaOmber10Y_Ore * (1 - ((Station_Fee) / 100)))
        
        'Recyclage de 1 M3 de Morph Brut en Morphite Pure
        MRMorph_Omber = Int(Int(MOmber0 / FinalOmberRef) * Gros_MorphOmberY_Ore * (1 - ((Station_Fee) / 100))) + Int(Int(MOmber5 / FinalOmberRef) * Gros_MorphOmber5Y_Ore * (1 - ((Station_Fee) / 100))) + Int(Int(MOmber10 / FinalOmberRef) * Gros_MorphOmber10Y_Ore * (1 - ((Station_Fee) / 100)))


    End Sub


    '******************************************************************************
    '************************MOTEUR FINAL - JASPET*********************************
    '******************************************************************************
    Public Sub MoteurFinalMJaspet()

        'CHECK IF STATION MONEY FEE !!
        If MMFeeTax > 0 Then
            ' This is the Jaspet version of the same calculation, with MJaspet0, MJaspet5,
            ' MJaspet10 and FinalJaspetRef. As in the other three subs, a zero or negative
            ' MMFeeTax leaves the previous Station_Fee in place rather than clearing it. The fee
            ' is applied to each grade before its result is truncated, not to the final sum.
            Station_Fee = MMFeeTax
        End If

        'Recyclage de 1 M3 de Trit Brut en Trit Raffiné 
        MRTrit_Jaspet = Int(Int(MJaspet0 / FinalJaspetRef) * Gros_TritJaspetY_Ore * (1 - ((Station_Fee) / 100))) + Int(Int(MJaspet5 / FinalJaspetRef) * Gros_TritJaspet5Y_Ore * (1 - ((Station_Fee) / 100))) + Int(Int(MJaspet10 / FinalJaspetRef) * Gros_TritJaspet10Y_Ore * (1 - ((Station_Fee) / 100)))
        
        'Recyclage de 1 M3 de Pyer Brut en Pyerite Raffinée 
        MRPyer_Jaspet = Int(Int(MJaspet0 / FinalJaspetRef) * Gros_PyerJaspetY_Ore * (1 - ((Station_Fee) / 100))) + Int(Int(MJaspet5 / FinalJaspetRef) * Gros_PyerJaspet5Y_Ore * (1 - ((Station_Fee) / 100))) + Int(Int(MJaspet10 / FinalJaspetRef) * Gros_PyerJaspet10Y_Ore * (1 - ((Station_Fee) / 100)))
        
        'Recyclage de 1 M3 de Mex Brut en Mexallon Brut 
        MRMexa_Jaspet = Int(Int(MJaspet0 / FinalJaspetRef) * Gros_MexaJaspetY_Ore * (1 - ((Station_Fee) / 100))) + Int(Int(MJaspet5 / FinalJaspetRef) * Gros_MexaJaspet5Y_Ore * (1 - ((Station_Fee) / 100))) + Int(Int(MJaspet10 / FinalJaspetRef) * Gros_MexaJaspet10Y_Ore * (1 - ((Station_Fee) / 100)))
        
        'Recyclage de 1 M3 Nocxium Brut en Nocxium Raffiné
        MRNocx_Jaspet = Int(Int(MJaspet0 / FinalJaspetRef) * Gros_NocxJaspetY_Ore * (1 - ((Station_Fee) / 100))) + Int(Int(MJaspet5 / FinalJaspetRef) * Gros_NocxJaspet5Y_Ore * (1 - ((Station_Fee) / 100))) + Int(Int(MJaspet10 / FinalJaspetRef) * Gros_NocxJaspet10Y_Ore * (1 - ((Station_Fee) / 100)))
        
        'Recyclage de 1 M3 de Isogen Brut en Isogen Raffiné
        MRIso_Jaspet = Int(Int(MJaspet0 / FinalJaspetRef) * Gros_IsoJaspetY_Ore * (1 - ((Station_Fee) / 100))) + Int(Int(MJaspet5 / FinalJaspetRef) * Gros_IsoJaspet5Y_Ore * (1 - ((Station_Fee) / 100))) + Int(Int(MJaspet10 / FinalJaspetRef) * Gros_IsoJaspet10Y_Ore * (1 - ((Station_Fee) / 100)))
        
        'Recyclage de 1 M3 Zyd Brut en Zyd, Pure
        MRZyd_Jaspet = Int(Int(MJaspet0 / FinalJaspetRef) * Gros_ZydJaspetY_Ore * (1 - ((Station_Fee) / 100))) + Int(Int(MJaspet5 / FinalJaspetRef) * Gros_ZydJaspet5Y_Ore * (1 - ((Station_Fee) / 100))) + Int(Int(MJaspet10 / FinalJaspetRef) * Gros_ZydJaspet10Y_Ore * (1 - ((Station_Fee) / 100)))
        
        'Recyclage de 1 M3 de Mega Brut en Megacyte, Net 
        MRMega_Jaspet = Int(Int(MJaspet0 / FinalJaspetRef) * Gros_MegaJaspetY_Ore * (1 - ((Station_Fee) / 100))) + Int(Int(MJaspet5 / FinalJaspetRef) * Gros_MegaJaspet5Y_Ore * (1 - ((Station_Fee) / 100))) + Int(Int(MJaspet10 / FinalJaspetRef) * Gros_MegaJaspet10Y_Ore * (1 - ((Station_Fee) / 100)))
        
        'Recyclage de 1 M3 de Morph Brut en Morphite Pure
        MRMorph_Jaspet = Int(Int(MJaspet0 / FinalJaspetRef) * Gros_MorphJaspetY_Ore * (1 - ((Station_Fee) / 100))) + Int(Int(MJaspet5 / FinalJaspetRef) * Gros_MorphJaspet5Y_Ore * (1 - ((Station_Fee) / 100))) + Int(Int(MJaspet10 / FinalJaspetRef) * Gros_MorphJaspet10Y_Ore * (1 - ((Station_Fee) / 100)))

    End Sub
#End Region

End Class
