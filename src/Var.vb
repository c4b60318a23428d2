Imports System.Data.OleDb 'pour OleDB
''' <summary>
''' Every field here is Shared, so all forms read and write a single copy for the whole run. Nothing
''' resets these fields between calculations. A step that skips assigning a field leaves the
''' previous result there, and later totals will use it. The class can still be instantiated, but an
''' instance gets no separate copy of any field. No field is locked, so code on another thread must
''' not touch them while the UI thread does.
''' </summary>
Public Class Var

    Public Shared ACFeeTax, ACStationStanding As Double

    'Alloys and compounds (TTAlloys)
    Public Shared AlloysVersion As String
    Public Shared Montant_c, VolM3_c, RefinedM3_c, RefiningLvl_c, RefiningEfficiency_c, OreSkill As Double
    Public Shared Base_TritV_Ore, Base_PyerV_Ore, Base_MexaV_Ore, Base_IsoV_Ore, Base_NocxV_Ore, Base_ZydV_Ore, Base_MegaV_Ore, Base_MorphV_Ore As Double
    Public Shared Base_TritY_Ore, Base_PyerY_Ore, Base_MexaY_Ore, Base_IsoY_Ore, Base_NocxY_Ore, Base_ZydY_Ore, Base_MegaY_Ore, Base_MorphY_Ore As Double
    Public Shared Gros_TritY_Ore, Gros_PyerY_Ore, Gros_MexaY_Ore, Gros_IsoY_Ore, Gros_NocxY_Ore, Gros_ZydY_Ore, Gros_MegaY_Ore, Gros_MorphY_Ore As Double
    Public Shared RTrit_ore, RPyer_ore, RMexa_Ore, RIso_Ore, RNocx_Ore, RZyd_Ore, RMega_Ore, RMorph_Ore As Double
    Public Shared WTrit_c, WPyer_c, WMexa_c, WIso_c, WNocx_c, WZyd_c, WMega_c, WMorph_c As Double
    Public Shared RTritIsk, RPyerIsk, RMexaIsk, RIsoIsk, RNocxIsk, RZydIsk, RMegaIsk, RMorphIsk As Double
    Public Shared TritIskBase_c, PyerIskBase_c, MexaIskBase_c, IsoIskBase_c, NocxIskBase_c, ZydIskBase_c, MegaIskBase_c, MorphIskBase_c As Double
    Public Shared TritIskFinal_c, PyerIskFinal_c, MexaIskFinal_c, IsoIskFinal_c, NocxIskFinal_c, ZydIskFinal_c, MegaIskFinal_c, MorphIskFinal_c, TotalIskValue_c As Double

    ''' <summary>
    ''' RT1 to RT105 are separate fields, not an array, so they cannot be filled or cleared in a
    ''' loop; each one is set and read by its name. They start as Nothing, and calling any String
    ''' method on one before it is assigned throws NullReferenceException.
    ''' </summary>
    Public Shared ResultText, RT1, RT2, RT3, RT4, RT5, RT6, RT7, RT8, RT9, RT10, RT11, RT12, RT13, RT14, RT15, RT16, RT17, RT18, RT19, RT20, RT21, RT22, RT23, RT24, RT25, RT26, RT27, RT28, RT29, RT30, RT31, RT32, RT33, RT34, RT35, RT36, RT37, RT38, RT39, RT40, RT41, RT42, RT43, RT44, RT45, RT46, RT47, RT48, RT49, RT50, RT51, RT52, RT53, RT54, RT55, RT56, RT57, RT58, RT59, RT60, RT61, RT62, RT63, RT64, RT65, RT66, RT67, RT68, RT69, RT70, RT71, RT72, RT73, RT74, RT75, RT76, RT77, RT78, RT79, RT80, RT81, RT82, RT83, RT84, RT85, RT86, RT87, RT88, RT89, RT90, RT91, RT92, RT93, RT94, RT95, RT96, RT97, RT98, RT99, RT100, RT101, RT102, RT103, RT104, RT105 As String

    ''' <summary>
    ''' These fee fields are Single, while the tax and standing fields are Double. When a Single
    ''' meets a Double in arithmetic it widens exactly, which exposes its binary rounding: a Single
    ''' 0.05 becomes 0.0500000007450581 as a Double. Round results for display, and never compare
    ''' them for exact equality.
    ''' </summary>
    Public Shared Recycl_Const, Station_Equipment_Var, Station_Fee, Station_Fee_Test As Single 'Fee de la station
    Public Shared MStationEquip_Var As Single 'Fee de la station

    ''' <summary>
    ''' These names use Omb, Jasp, Hedb, Gnei, Ochr and Bist, where the blocks below use Omber,
    ''' Jaspet, Hedbe, Gneiss, Ochre and Bistot. A text search for one spelling misses the other.
    ''' </summary>
    Public Shared VeldRef, ScorRef, PyroRef, PlagioRef, KernRef, OmbRef, JaspRef, HemoRef, HedbRef, GneiRef, OchrRef, SpodRef, CrokRef, BistRef, ArkoRef, MercoRef, Ore_Ref, Final_Ref_Ore As Double
    ''' <summary>
    ''' These volumes start at 0. A ratio taken over a volume that was never loaded gives Infinity
    ''' or NaN rather than an exception, so check for 0 first.
    ''' </summary>
    Public Shared VeldM3, ScorM3, PyroM3, PlagioM3, KernM3, OmbM3, JaspM3, HemoM3, HedbM3, GneiM3, OchrM3, SpodM3, CrokM3, BistM3, ArkoM3, MercoM3, OreM3 As Double

    Public Shared RightOnly As Single

    Public Shared MiskD1, MiskD2, MiskD3, MiskD4, MiskD5, MiskD6, MiskD7, MiskD8, IiskD1, IiskD2, IiskD3, IiskD4, IiskD5, IiskD6, IiskD7, MMiskD1, MMiskD2, MMiskD3, MMiskD4, MMiskD5, MMiskD6, MMiskD7, MMiskD8 As Double
    Public Shared ConvText, ConvBB As Boolean
    ''' <summary>
    ''' Nine fields each for Corp, Par and Rest: one per mineral plus Isk. Participants is a Double,
    ''' so dividing by it when it is 0 gives Infinity, or NaN for 0/0, and no exception. NaN then
    ''' carries into every sum it touches.
    ''' </summary>
    Public Shared CorpTrit, CorpPyer, CorpMexa, CorpIso, CorpNocx, CorpZyd, CorpMega, CorpMorph, CorpIsk, ParTrit, ParPyer, ParMexa, ParIso, ParNocx, ParZyd, ParMega, ParMorph, ParIsk, RestTrit, RestPyer, RestMexa, RestIso, RestNocx, RestZyd, RestMega, RestMorph, RestIsk, Participants, CorpTake As Double

    ''' <summary>
    ''' These start as Nothing until the settings are loaded. Calling a String method on one before
    ''' then throws NullReferenceException.
    ''' </summary>
    Public Shared TooltipsConf, OutputConf, LangConf, LoadDataStartupConf As String

    Public Shared SIToolTip, MMToolTip As Boolean

    Public Shared SIFeeTax, MMFeeTax As Double

    Public Shared AutoSave As Double
    Public Shared nTrit, nPyer, nMexa, nNocx, nIso, nZyd, nMega, nMorph, nVeld, nScor, nPlagio, nPyro, nCTrit, nCPyer, nCMexa, nCNocx, nCIso, nCZyd, nCMega, nCMorph As Double
    Public Shared nVeldTrit, nScorTrit, nScorPyer, nPlagioTrit, nPlagioPyer, nPlagioMexa, nPyroTrit, nPyroPyer, nPyroMexa, nPyroNocx As Double

    ''' <summary>
    ''' There are seven ice names per line, but their order changes from line to line: HelIso comes
    ''' first here, NitroIso first in the R and W lines, and HWater first in the ISK line. Match
    ''' fields by name when copying.
    ''' </summary>
    Public Shared HelIsoM3, StrontM3, HWaterM3, LiOzoneM3, OxyIsoM3, NitroIsoM3, HydroIsoM3 As Double 'Cube de base par glace
    Public Shared RNitroIso, ROxyIso, RLiOzone, RHwater, RStront, RHelIso, RHydroIso As Double
    ''' <summary>
    ''' VB identifiers are case-insensitive, so WNItroIso is the same field as WNitroIso. Declaring
    ''' a new field whose name differs from an existing one only in case is a duplicate declaration.
    ''' </summary>
    Public Shared WNItroIso, WOxyIso, WLiOzone, WHwater, WStront, WHelIso, WHydroIso As Double 'M3 de déchet par glace (de base/brut)
    Public Shared Base_NitroIsoV, Base_OxyIsoV, Base_LiOzoneV, Base_HWaterV, Base_StrontV, Base_HelIsoV, Base_HydroIsoV As Double 'M3 de glace extrait selon centre
    Public Shared Base_NitroIsoY, Base_OxyIsoY, Base_LiOzoneY, Base_HWaterY, Base_StrontY, Base_HelIsoY, Base_HydroIsoY As Double 'M3 de glace extrait selon centre AVEC Yield
    Public Shared Gros_NitroIsoY, Gros_OxyIsoY, Gros_LiOzoneY, Gros_HWaterY, Gros_StrontY, Gros_HelIsoY, Gros_HydroIsoY As Double 'M3 de glace extrait AVEC Yield + bonus allié
    Public Shared Final_NitroIsoY, Final_OxyIsoY, Final_LiOzoneY, Final_HWaterY, Final_StrontY, Final_HelIsoY, Final_HydroIsoY As Double 'M3 final de glace extrait AVEC Yield + bonus allié
    Public Shared VolM3_Ice, RefinedM3_Ice, Ice_Ref, Final_Ref_Ice, MineralIce_Ref, VolM3Base_Ice As Double
    Public Shared Montant_Ice, Montant_IceW As Double
    Public Shared RefiningLvl_Ice, RefiningEfficiency_Ice As Double
    Public Shared IceSkill, HWaterIskBase, HelIsoIskBase, StrontIskBase, LiOzoneIskBase, OxyIsoIskBase, NitroIsoIskBase, HydroIsoIskBase, HWaterIskFinal, HelIsoIskFinal, StrontIskFinal, LiOzoneIskFinal, OxyIsoIskFinal, NitroIsoIskFinal, HydroIsoIskFinal As Double
    Public Shared TotalIskValue_Ice As Double

    Public Shared is1, is2, is3 As Byte

    Public Shared RNitroIsoTax, ROxyIsoTax, RLiOzoneTax, RHwaterTax, RStrontTax, RHelIsoTax, RHydroIsoTax As Double

    Public Shared FichVer As Double

    ''' <summary>
    ''' There are three runs of 16 ore fields, for levels 0, 5 and 10, each run in the same ore
    ''' order.
    ''' </summary>
    Public Shared MVeld0, MScor0, MPyro0, MPlagio0, MKern0, MOmber0, MJaspet0, MHemo0, MHedbe0, MGneiss0, MOchre0, MSpod0, MCrok0, MBistot0, MArko0, MMerco0, MVeld5, MScor5, MPyro5, MPlagio5, MKern5, MOmber5, MJaspet5, MHemo5, MHedbe5, MGneiss5, MOchre5, MSpod5, MCrok5, MBistot5, MArko5, MMerco5, MVeld10, MScor10, MPyro10, MPlagio10, MKern10, MOmber10, MJaspet10, MHemo10, MHedbe10, MGneiss10, MOchre10, MSpod10, MCrok10, MBistot10, MArko10, MMerco10 As Double 'Minérai du moteur
    Public Shared MRTrit_Ore, MRPyer_Ore, MRMexa_Ore, MRIso_Ore, MRNocx_Ore, MRZyd_Ore, MRMega_Ore, MRMorph_Ore As Double 'Pourrentage par ore pour les données M3 moteur
    ''' <summary>
    ''' Byte holds only whole numbers from 0 to 255. A fractional level is rounded half to even, so
    ''' CByte(52.5) gives 52 and CByte(53.5) gives 54. A negative value or one above 255 throws
    ''' OverflowException unless integer overflow checks are turned off. RefiningLvl_Ice and
    ''' RefiningEfficiency_Ice are Double and keep fractions, so ore and ice results can differ by
    ''' that rounding alone.
    ''' </summary>
    Public Shared MRefLvl, MRefEff As Byte
    ''' <summary>
    ''' These are Byte as well, so the same 0 to 255 range and rounding as MRefLvl apply.
    ''' </summary>
    Public Shared mm1, mm2, mm3, mm4, mm5, mm6, mm7, mm8, mm9, mm10, mm11, mm12, mm13, mm14, mm15, mm16, mm17, mm18, mm19 As Byte 'Temp Moteur

    Public Shared TritIskBaseM, PyerIskBaseM, MexaIskBaseM, IsoIskBaseM, NocxIskBaseM, ZydIskBaseM, MegaIskBaseM, MorphIskBaseM As Double
    Public Shared TritIskFinalM, PyerIskFinalM, MexaIskFinalM, IsoIskFinalM, NocxIskFinalM, ZydIskFinalM, MegaIskFinalM, MorphIskFinalM, TotalIskValueM As Double
    Public Shared MRTritIsk, MRPyerIsk, MRMexaIsk, MRIsoIsk, MRNocxIsk, MRZydIsk, MRMegaIsk, MRMorphIsk As Double 'ISK par minéral pour chaque M3 de produit miné par les moteurs

    Public Shared VolTrit, VolPyer, VolMexa, VolIso, VolNocx, VolZyd, VolMega, VolMorph, VolTotal, VolTotalBrut As Double 'M3 généré par les moteurs selon les 8 minéraux
    Public Shared VolVeld, VolScor, VolPyro, VolPlagio, VolKern, VolOmber, VolJaspet, VolHemo, VolHedbe, VolGneiss, VolOchre, VolSpod, VolCrok, VolBistot, VolArko, VolMerco As Double 'M3 générés par les moteurs selon les 16 ores

    Public Shared MVeldSkill As Byte 'Skill Vélds
    ''' <summary>
    ''' Every ore block repeats this layout. First a Byte skill. Then four lines of eight minerals
    ''' (Base_V, Base_Y, Gros_, Final_) for each of levels 0, 5 and 10, where the level-0 names
    ''' carry no digit. Then a FinalRef and eight MR fields. That is 8 × 4 × 3 = 96 stage fields
    ''' plus 10 others per ore, across 16 ores. Adding a mineral means extending every block.
    ''' </summary>
    Public Shared Base_TritVeldV_Ore, Base_PyerVeldV_Ore, Base_MexaVeldV_Ore, Base_IsoVeldV_Ore, Base_NocxVeldV_Ore, Base_ZydVeldV_Ore, Base_MegaVeldV_Ore, Base_MorphVeldV_Ore As Double 'Produced mindiff by minerals for veldspar, ORE
    Public Shared Base_TritVeldY_Ore, Base_PyerVeldY_Ore, Base_MexaVeldY_Ore, Base_IsoVeldY_Ore, Base_NocxVeldY_Ore, Base_ZydVeldY_Ore, Base_MegaVeldY_Ore, Base_MorphVeldY_Ore As Double 'With yield level 0
    Public Shared Gros_TritVeldY_Ore, Gros_PyerVeldY_Ore, Gros_MexaVeldY_Ore, Gros_IsoVeldY_Ore, Gros_NocxVeldY_Ore, Gros_ZydVeldY_Ore, Gros_MegaVeldY_Ore, Gros_MorphVeldY_Ore As Double 'With Yield & Bonus (no skill for vel/brut)
    Public Shared Final_TritVeldY_Ore, Final_PyerVeldY_Ore, Final_MexaVeldY_Ore, Final_IsoVeldY_Ore, Final_NocxVeldY_Ore, Final_ZydVeldY_Ore, Final_MegaVeldY_Ore, Final_MorphVeldY_Ore As Double 'With Bonus, skill (no skill for vel/brut)
    Public Shared Base_TritVeld5V_Ore, Base_PyerVeld5V_Ore, Base_MexaVeld5V_Ore, Base_IsoVeld5V_Ore, Base_NocxVeld5V_Ore, Base_ZydVeld5V_Ore, Base_MegaVeld5V_Ore, Base_MorphVeld5V_Ore As Double 'Produced mindiff by minerals for veldspar, ORE
    Public Shared Base_TritVeld5Y_Ore, Base_PyerVeld5Y_Ore, Base_MexaVeld5Y_Ore, Base_IsoVeld5Y_Ore, Base_NocxVeld5Y_Ore, Base_ZydVeld5Y_Ore, Base_MegaVeld5Y_Ore, Base_MorphVeld5Y_Ore As Double 'With yield level 5
    Public Shared Gros_TritVeld5Y_Ore, Gros_PyerVeld5Y_Ore, Gros_MexaVeld5Y_Ore, Gros_IsoVeld5Y_Ore, Gros_NocxVeld5Y_Ore, Gros_ZydVeld5Y_Ore, Gros_MegaVeld5Y_Ore, Gros_MorphVeld5Y_Ore As Double 'With Yield & Bonus (no skill for vel/brut)
    Public Shared Final_TritVeld5Y_Ore, Final_PyerVeld5Y_Ore, Final_MexaVeld5Y_Ore, Final_IsoVeld5Y_Ore, Final_NocxVeld5Y_Ore, Final_ZydVeld5Y_Ore, Final_MegaVeld5Y_Ore, Final_MorphVeld5Y_Ore As Double 'With Bonus, skill (no skill for vel/brut)
    Public Shared Base_TritVeld10V_Ore, Base_PyerVeld10V_Ore, Base_MexaVeld10V_Ore, Base_IsoVeld10V_Ore, Base_NocxVeld10V_Ore, Base_ZydVeld10V_Ore, Base_MegaVeld10V_Ore, Base_MorphVeld10V_Ore As Double 'Produced mindiff by minerals for veldspar, ORE
    Public Shared Base_TritVeld10Y_Ore, Base_PyerVeld10Y_Ore, Base_MexaVeld10Y_Ore, Base_IsoVeld10Y_Ore, Base_NocxVeld10Y_Ore, Base_ZydVeld10Y_Ore, Base_MegaVeld10Y_Ore, Base_MorphVeld10Y_Ore As Double 'With yield level 10
    Public Shared Gros_TritVeld10Y_Ore, Gros_PyerVeld10Y_Ore, Gros_MexaVeld10Y_Ore, Gros_IsoVeld10Y_Ore, Gros_NocxVeld10Y_Ore, Gros_ZydVeld10Y_Ore, Gros_MegaVeld10Y_Ore, Gros_MorphVeld10Y_Ore As Double 'With Yield & Bonus (no skill for vel/brut)
    Public Shared Final_TritVeld10Y_Ore, Final_PyerVeld10Y_Ore, Final_MexaVeld10Y_Ore, Final_IsoVeld10Y_Ore, Final_NocxVeld10Y_Ore, Final_ZydVeld10Y_Ore, Final_MegaVeld10Y_Ore, Final_MorphVeld10Y_Ore As Double 'With Bonus, skill (no skill for vel/brut)
    Public Shared FinalVeldRef As Double 'Skill Ref
    Public Shared MRTrit_Veld, MRPyer_Veld, MRMexa_Veld, MRIso_Veld, MRNocx_Veld, MRZyd_Veld, MRMega_Veld, MRMorph_Veld As Double 'Pourrentage par ore pour les données M3 moteur

    ''' <summary>
    ''' Each block from here down to Merco follows the Veld layout line for line. Keep all 16 blocks
    ''' in step when one changes.
    ''' </summary>
    Public Shared MScorSkill As Byte 'Refining skill
    Public Shared Base_TritScorV_Ore, Base_PyerScorV_Ore, Base_MexaScorV_Ore, Base_IsoScorV_Ore, Base_NocxScorV_Ore, Base_ZydScorV_Ore, Base_MegaScorV_Ore, Base_MorphScorV_Ore As Double 'Produced mindiff by minerals, ORE
    Public Shared Base_TritScorY_Ore, Base_PyerScorY_Ore, Base_MexaScorY_Ore, Base_IsoScorY_Ore, Base_NocxScorY_Ore, Base_ZydScorY_Ore, Base_MegaScorY_Ore, Base_MorphScorY_Ore As Double 'With yield level 0
    Public Shared Gros_TritScorY_Ore, Gros_PyerScorY_Ore, Gros_MexaScorY_Ore, Gros_IsoScorY_Ore, Gros_NocxScorY_Ore, Gros_ZydScorY_Ore, Gros_MegaScorY_Ore, Gros_MorphScorY_Ore As Double 'With Yield & Bonus (no skill for vel/brut)
    Public Shared Final_TritScorY_Ore, Final_PyerScorY_Ore, Final_MexaScorY_Ore, Final_IsoScorY_Ore, Final_NocxScorY_Ore, Final_ZydScorY_Ore, Final_MegaScorY_Ore, Final_MorphScorY_Ore As Double 'With Bonus, skill (no skill for vel/brut)
    Public Shared Base_TritScor5V_Ore, Base_PyerScor5V_Ore, Base_MexaScor5V_Ore, Base_IsoScor5V_Ore, Base_NocxScor5V_Ore, Base_ZydScor5V_Ore, Base_MegaScor5V_Ore, Base_MorphScor5V_Ore As Double 'Produced mindiff by minerals, ORE
    Public Shared Base_TritScor5Y_Ore, Base_PyerScor5Y_Ore, Base_MexaScor5Y_Ore, Base_IsoScor5Y_Ore, Base_NocxScor5Y_Ore, Base_ZydScor5Y_Ore, Base_MegaScor5Y_Ore, Base_MorphScor5Y_Ore As Double 'With yield level 5
    Public Shared Gros_TritScor5Y_Ore, Gros_PyerScor5Y_Ore, Gros_MexaScor5Y_Ore, Gros_IsoScor5Y_Ore, Gros_NocxScor5Y_Ore, Gros_ZydScor5Y_Ore, Gros_MegaScor5Y_Ore, Gros_MorphScor5Y_Ore As Double 'With Yield & Bonus (no skill for vel/brut)
    Public Shared Final_TritScor5Y_Ore, Final_PyerScor5Y_Ore, Final_MexaScor5Y_Ore, Final_IsoScor5Y_Ore, Final_NocxScor5Y_Ore, Final_ZydScor5Y_Ore, Final_MegaScor5Y_Ore, Final_MorphScor5Y_Ore As Double 'With Bonus, skill (no skill for vel/brut)
    Public Shared Base_TritScor10V_Ore, Base_PyerScor10V_Ore, Base_MexaScor10V_Ore, Base_IsoScor10V_Ore, Base_NocxScor10V_Ore, Base_ZydScor10V_Ore, Base_MegaScor10V_Ore, Base_MorphScor10V_Ore As Double 'Produced mindiff by minerals, ORE
    Public Shared Base_TritScor10Y_Ore, Base_PyerScor10Y_Ore, Base_MexaScor10Y_Ore, Base_IsoScor10Y_Ore, Base_NocxScor10Y_Ore, Base_ZydScor10Y_Ore, Base_MegaScor10Y_Ore, Base_MorphScor10Y_Ore As Double 'With yield level 10
    Public Shared Gros_TritScor10Y_Ore, Gros_PyerScor10Y_Ore, Gros_MexaScor10Y_Ore, Gros_IsoScor10Y_Ore, Gros_NocxScor10Y_Ore, Gros_ZydScor10Y_Ore, Gros_MegaScor10Y_Ore, Gros_MorphScor10Y_Ore As Double 'With Yield & Bonus (no skill for vel/brut)
    Public Shared Final_TritScor10Y_Ore, Final_PyerScor10Y_Ore, Final_MexaScor10Y_Ore, Final_IsoScor10Y_Ore, Final_NocxScor10Y_Ore, Final_ZydScor10Y_Ore, Final_MegaScor10Y_Ore, Final_MorphScor10Y_Ore As Double 'With Bonus, skill (no skill for vel/brut)
    Public Shared FinalScorRef As Double 'Skill Ref
    Public Shared MRTrit_Scor, MRPyer_Scor, MRMexa_Scor, MRIso_Scor, MRNocx_Scor, MRZyd_Scor, MRMega_Scor, MRMorph_Scor As Double 'Pourrentage par ore pour les données M3 moteur

    Public Shared MPyroSkill As Byte 'Refining skill
    Public Shared Base_TritPyroV_Ore, Base_PyerPyroV_Ore, Base_MexaPyroV_Ore, Base_IsoPyroV_Ore, Base_NocxPyroV_Ore, Base_ZydPyroV_Ore, Base_MegaPyroV_Ore, Base_MorphPyroV_Ore As Double 'Produced mindiff by minerals, ORE
    Public Shared Base_TritPyroY_Ore, Base_PyerPyroY_Ore, Base_MexaPyroY_Ore, Base_IsoPyroY_Ore, Base_NocxPyroY_Ore, Base_ZydPyroY_Ore, Base_MegaPyroY_Ore, Base_MorphPyroY_Ore As Double 'With yield level 0
    Public Shared Gros_TritPyroY_Ore, Gros_PyerPyroY_Ore, Gros_MexaPyroY_Ore, Gros_IsoPyroY_Ore, Gros_NocxPyroY_Ore, Gros_ZydPyroY_Ore, Gros_MegaPyroY_Ore, Gros_MorphPyroY_Ore As Double 'With Yield & Bonus (no skill for vel/brut)
    Public Shared Final_TritPyroY_Ore, Final_PyerPyroY_Ore, Final_MexaPyroY_Ore, Final_IsoPyroY_Ore, Final_NocxPyroY_Ore, Final_ZydPyroY_Ore, Final_MegaPyroY_Ore, Final_MorphPyroY_Ore As Double 'With Bonus, skill (no skill for vel/brut)
    Public Shared Base_TritPyro5V_Ore, Base_PyerPyro5V_Ore, Base_MexaPyro5V_Ore, Base_IsoPyro5V_Ore, Base_NocxPyro5V_Ore, Base_ZydPyro5V_Ore, Base_MegaPyro5V_Ore, Base_MorphPyro5V_Ore As Double 'Produced mindiff by minerals, ORE
    Public Shared Base_TritPyro5Y_Ore, Base_PyerPyro5Y_Ore, Base_MexaPyro5Y_Ore, Base_IsoPyro5Y_Ore, Base_NocxPyro5Y_Ore, Base_ZydPyro5Y_Ore, Base_MegaPyro5Y_Ore, Base_MorphPyro5Y_Ore As Double 'With yield level 5
    Public Shared Gros_TritPyro5Y_Ore, Gros_PyerPyro5Y_Ore, Gros_MexaPyro5Y_Ore, Gros_IsoPyro5Y_Ore, Gros_NocxPyro5Y_Ore, Gros_ZydPyro5Y_Ore, Gros_MegaPyro5Y_Ore, Gros_MorphPyro5Y_Ore As Double 'With Yield & Bonus (no skill for vel/brut)
    Public Shared Final_TritPyro5Y_Ore, Final_PyerPyro5Y_Ore, Final_MexaPyro5Y_Ore, Final_IsoPyro5Y_Ore, Final_NocxPyro5Y_Ore, Final_ZydPyro5Y_Ore, Final_MegaPyro5Y_Ore, Final_MorphPyro5Y_Ore As Double 'With Bonus, skill (no skill for vel/brut)
    Public Shared Base_TritPyro10V_Ore, Base_PyerPyro10V_Ore, Base_MexaPyro10V_Ore, Base_IsoPyro10V_Ore, Base_NocxPyro10V_Ore, Base_ZydPyro10V_Ore, Base_MegaPyro10V_Ore, Base_MorphPyro10V_Ore As Double 'Produced mindiff by minerals, ORE
    Public Shared Base_TritPyro10Y_Ore, Base_PyerPyro10Y_Ore, Base_MexaPyro10Y_Ore, Base_IsoPyro10Y_Ore, Base_NocxPyro10Y_Ore, Base_ZydPyro10Y_Ore, Base_MegaPyro10Y_Ore, Base_MorphPyro10Y_Ore As Double 'With yield level 10
    Public Shared Gros_TritPyro10Y_Ore, Gros_PyerPyro10Y_Ore, Gros_MexaPyro10Y_Ore, Gros_IsoPyro10Y_Ore, Gros_NocxPyro10Y_Ore, Gros_ZydPyro10Y_Ore, Gros_MegaPyro10Y_Ore, Gros_MorphPyro10Y_Ore As Double 'With Yield & Bonus (no skill for vel/brut)
    Public Shared Final_TritPyro10Y_Ore, Final_PyerPyro10Y_Ore, Final_MexaPyro10Y_Ore, Final_IsoPyro10Y_Ore, Final_NocxPyro10Y_Ore, Final_ZydPyro10Y_Ore, Final_MegaPyro10Y_Ore, Final_MorphPyro10Y_Ore As Double 'With Bonus, skill (no skill for vel/brut)
    Public Shared FinalPyroRef As Double 'Skill Ref
    Public Shared MRTrit_Pyro, MRPyer_Pyro, MRMexa_Pyro, MRIso_Pyro, MRNocx_Pyro, MRZyd_Pyro, MRMega_Pyro, MRMorph_Pyro As Double 'Pourrentage par ore pour les données M3 moteur

    Public Shared MPlagioSkill As Byte 'Refining skill
    Public Shared Base_TritPlagioV_Ore, Base_PyerPlagioV_Ore, Base_MexaPlagioV_Ore, Base_IsoPlagioV_Ore, Base_NocxPlagioV_Ore, Base_ZydPlagioV_Ore, Base_MegaPlagioV_Ore, Base_MorphPlagioV_Ore As Double 'Produced mindiff by minerals, ORE
    Public Shared Base_TritPlagioY_Ore, Base_PyerPlagioY_Ore, Base_MexaPlagioY_Ore, Base_IsoPlagioY_Ore, Base_NocxPlagioY_Ore, Base_ZydPlagioY_Ore, Base_MegaPlagioY_Ore, Base_MorphPlagioY_Ore As Double 'With yield level 0
    Public Shared Gros_TritPlagioY_Ore, Gros_PyerPlagioY_Ore, Gros_MexaPlagioY_Ore, Gros_IsoPlagioY_Ore, Gros_NocxPlagioY_Ore, Gros_ZydPlagioY_Ore, Gros_MegaPlagioY_Ore, Gros_MorphPlagioY_Ore As Double 'With Yield & Bonus (no skill for vel/brut)
    Public Shared Final_TritPlagioY_Ore, Final_PyerPlagioY_Ore, Final_MexaPlagioY_Ore, Final_IsoPlagioY_Ore, Final_NocxPlagioY_Ore, Final_ZydPlagioY_Ore, Final_MegaPlagioY_Ore, Final_MorphPlagioY_Ore As Double 'With Bonus, skill (no skill for vel/brut)
    Public Shared Base_TritPlagio5V_Ore, Base_PyerPlagio5V_Ore, Base_MexaPlagio5V_Ore, Base_IsoPlagio5V_Ore, Base_NocxPlagio5V_Ore, Base_ZydPlagio5V_Ore, Base_MegaPlagio5V_Ore, Base_MorphPlagio5V_Ore As Double 'Produced mindiff by minerals, ORE
    Public Shared Base_TritPlagio5Y_Ore, Base_PyerPlagio5Y_Ore, Base_MexaPlagio5Y_Ore, Base_IsoPlagio5Y_Ore, Base_NocxPlagio5Y_Ore, Base_ZydPlagio5Y_Ore, Base_MegaPlagio5Y_Ore, Base_MorphPlagio5Y_Ore As Double 'With yield level 5
    Public Shared Gros_TritPlagio5Y_Ore, Gros_PyerPlagio5Y_Ore, Gros_MexaPlagio5Y_Ore, Gros_IsoPlagio5Y_Ore, Gros_NocxPlagio5Y_Ore, Gros_ZydPlagio5Y_Ore, Gros_MegaPlagio5Y_Ore, Gros_MorphPlagio5Y_Ore As Double 'With Yield & Bonus (no skill for vel/brut)
    Public Shared Final_TritPlagio5Y_Ore, Final_PyerPlagio5Y_Ore, Final_MexaPlagio5Y_Ore, Final_IsoPlagio5Y_Ore, Final_NocxPlagio5Y_Ore, Final_ZydPlagio5Y_Ore, Final_MegaPlagio5Y_Ore, Final_MorphPlagio5Y_Ore As Double 'With Bonus, skill (no skill for vel/brut)
    Public Shared Base_TritPlagio10V_Ore, Base_PyerPlagio10V_Ore, Base_MexaPlagio10V_Ore, Base_IsoPlagio10V_Ore, Base_NocxPlagio10V_Ore, Base_ZydPlagio10V_Ore, Base_MegaPlagio10V_Ore, Base_MorphPlagio10V_Ore As Double 'Produced mindiff by minerals, ORE
    Public Shared Base_TritPlagio10Y_Ore, Base_PyerPlagio10Y_Ore, Base_MexaPlagio10Y_Ore, Base_IsoPlagio10Y_Ore, Base_NocxPlagio10Y_Ore, Base_ZydPlagio10Y_Ore, Base_MegaPlagio10Y_Ore, Base_MorphPlagio10Y_Ore As Double 'With yield level 10
    Public Shared Gros_TritPlagio10Y_Ore, Gros_PyerPlagio10Y_Ore, Gros_MexaPlagio10Y_Ore, Gros_IsoPlagio10Y_Ore, Gros_NocxPlagio10Y_Ore, Gros_ZydPlagio10Y_Ore, Gros_MegaPlagio10Y_Ore, Gros_MorphPlagio10Y_Ore As Double 'With Yield & Bonus (no skill for vel/brut)
    Public Shared Final_TritPlagio10Y_Ore, Final_PyerPlagio10Y_Ore, Final_MexaPlagio10Y_Ore, Final_IsoPlagio10Y_Ore, Final_NocxPlagio10Y_Ore, Final_ZydPlagio10Y_Ore, Final_MegaPlagio10Y_Ore, Final_MorphPlagio10Y_Ore As Double 'With Bonus, skill (no skill for vel/brut)
    Public Shared FinalPlagioRef As Double 'Skill Ref
    Public Shared MRTrit_Plagio, MRPyer_Plagio, MRMexa_Plagio, MRIso_Plagio, MRNocx_Plagio, MRZyd_Plagio, MRMega_Plagio, MRMorph_Plagio As Double 'Pourrentage par ore pour les données M3 moteur

    Public Shared MKernSkill As Byte 'Refining skill
    Public Shared Base_TritKernV_Ore, Base_PyerKernV_Ore, Base_MexaKernV_Ore, Base_IsoKernV_Ore, Base_NocxKernV_Ore, Base_ZydKernV_Ore, Base_MegaKernV_Ore, Base_MorphKernV_Ore As Double 'Produced mindiff by minerals, ORE
    Public Shared Base_TritKernY_Ore, Base_PyerKernY_Ore, Base_MexaKernY_Ore, Base_IsoKernY_Ore, Base_NocxKernY_Ore, Base_ZydKernY_Ore, Base_MegaKernY_Ore, Base_MorphKernY_Ore As Double 'With yield level 0
    Public Shared Gros_TritKernY_Ore, Gros_PyerKernY_Ore, Gros_MexaKernY_Ore, Gros_IsoKernY_Ore, Gros_NocxKernY_Ore, Gros_ZydKernY_Ore, Gros_MegaKernY_Ore, Gros_MorphKernY_Ore As Double 'With Yield & Bonus (no skill for vel/brut)
    Public Shared Final_TritKernY_Ore, Final_PyerKernY_Ore, Final_MexaKernY_Ore, Final_IsoKernY_Ore, Final_NocxKernY_Ore, Final_ZydKernY_Ore, Final_MegaKernY_Ore, Final_MorphKernY_Ore As Double 'With Bonus, skill (no skill for vel/brut)
    Public Shared Base_TritKern5V_Ore, Base_PyerKern5V_Ore, Base_MexaKern5V_Ore, Base_IsoKern5V_Ore, Base_NocxKern5V_Ore, Base_ZydKern5V_Ore, Base_MegaKern5V_Ore, Base_MorphKern5V_Ore As Double 'Produced mindiff by minerals, ORE
    Public Shared Base_TritKern5Y_Ore, Base_PyerKern5Y_Ore, Base_MexaKern5Y_Ore, Base_IsoKern5Y_Ore, Base_NocxKern5Y_Ore, Base_ZydKern5Y_Ore, Base_MegaKern5Y_Ore, Base_MorphKern5Y_Ore As Double 'With yield level 5
    Public Shared Gros_TritKern5Y_Ore, Gros_PyerKern5Y_Ore, Gros_MexaKern5Y_Ore, Gros_IsoKern5Y_Ore, Gros_NocxKern5Y_Ore, Gros_ZydKern5Y_Ore, Gros_MegaKern5Y_Ore, Gros_MorphKern5Y_Ore As Double 'With Yield & Bonus (no skill for vel/brut)
    Public Shared Final_TritKern5Y_Ore, Final_PyerKern5Y_Ore, Final_MexaKern5Y_Ore, Final_IsoKern5Y_Ore, Final_NocxKern5Y_Ore, Final_ZydKern5Y_Ore, Final_MegaKern5Y_Ore, Final_MorphKern5Y_Ore As Double 'With Bonus, skill (no skill for vel/brut)
    Public Shared Base_TritKern10V_Ore, Base_PyerKern10V_Ore, Base_MexaKern10V_Ore, Base_IsoKern10V_Ore, Base_NocxKern10V_Ore, Base_ZydKern10V_Ore, Base_MegaKern10V_Ore, Base_MorphKern10V_Ore As Double 'Produced mindiff by minerals, ORE
    Public Shared Base_TritKern10Y_Ore, Base_PyerKern10Y_Ore, Base_MexaKern10Y_Ore, Base_IsoKern10Y_Ore, Base_NocxKern10Y_Ore, Base_ZydKern10Y_Ore, Base_MegaKern10Y_Ore, Base_MorphKern10Y_Ore As Double 'With yield level 10
    Public Shared Gros_TritKern10Y_Ore, Gros_PyerKern10Y_Ore, Gros_MexaKern10Y_Ore, Gros_IsoKern10Y_Ore, Gros_NocxKern10Y_Ore, Gros_ZydKern10Y_Ore, Gros_MegaKern10Y_Ore, Gros_MorphKern10Y_Ore As Double 'With Yield & Bonus (no skill for vel/brut)
    Public Shared Final_TritKern10Y_Ore, Final_PyerKern10Y_Ore, Final_MexaKern10Y_Ore, Final_IsoKern10Y_Ore, Final_NocxKern10Y_Ore, Final_ZydKern10Y_Ore, Final_MegaKern10Y_Ore, Final_MorphKern10Y_Ore As Double 'With Bonus, skill (no skill for vel/brut)
    Public Shared FinalKernRef As Double 'Skill Ref
    Public Shared MRTrit_Kern, MRPyer_Kern, MRMexa_Kern, MRIso_Kern, MRNocx_Kern, MRZyd_Kern, MRMega_Kern, MRMorph_Kern As Double 'Pourrentage par ore pour les données M3 moteur

    Public Shared MOmberSkill As Byte 'Refining skill
    Public Shared Base_TritOmberV_Ore, Base_PyerOmberV_Ore, Base_MexaOmberV_Ore, Base_IsoOmberV_Ore, Base_NocxOmberV_Ore, Base_ZydOmberV_Ore, Base_MegaOmberV_Ore, Base_MorphOmberV_Ore As Double 'Produced mindiff by minerals, ORE
    Public Shared Base_TritOmberY_Ore, Base_PyerOmberY_Ore, Base_MexaOmberY_Ore, Base_IsoOmberY_Ore, Base_NocxOmberY_Ore, Base_ZydOmberY_Ore, Base_MegaOmberY_Ore, Base_MorphOmberY_Ore As Double 'With yield level 0
    Public Shared Gros_TritOmberY_Ore, Gros_PyerOmberY_Ore, Gros_MexaOmberY_Ore, Gros_IsoOmberY_Ore, Gros_NocxOmberY_Ore, Gros_ZydOmberY_Ore, Gros_MegaOmberY_Ore, Gros_MorphOmberY_Ore As Double 'With Yield & Bonus (no skill for vel/brut)
    Public Shared Final_TritOmberY_Ore, Final_PyerOmberY_Ore, Final_MexaOmberY_Ore, Final_IsoOmberY_Ore, Final_NocxOmberY_Ore, Final_ZydOmberY_Ore, Final_MegaOmberY_Ore, Final_MorphOmberY_Ore As Double 'With Bonus, skill (no skill for vel/brut)
    Public Shared Base_TritOmber5V_Ore, Base_PyerOmber5V_Ore, Base_MexaOmber5V_Ore, Base_IsoOmber5V_Ore, Base_NocxOmber5V_Ore, Base_ZydOmber5V_Ore, Base_MegaOmber5V_Ore, Base_MorphOmber5V_Ore As Double 'Produced mindiff by minerals, ORE
    Public Shared Base_TritOmber5Y_Ore, Base_PyerOmber5Y_Ore, Base_MexaOmber5Y_Ore, Base_IsoOmber5Y_Ore, Base_NocxOmber5Y_Ore, Base_ZydOmber5Y_Ore, Base_MegaOmber5Y_Ore, Base_MorphOmber5Y_Ore As Double 'With yield level 5
    Public Shared Gros_TritOmber5Y_Ore, Gros_PyerOmber5Y_Ore, Gros_MexaOmber5Y_Ore, Gros_IsoOmber5Y_Ore, Gros_NocxOmber5Y_Ore, Gros_ZydOmber5Y_Ore, Gros_MegaOmber5Y_Ore, Gros_MorphOmber5Y_Ore As Double 'With Yield & Bonus (no skill for vel/brut)
    Public Shared Final_TritOmber5Y_Ore, Final_PyerOmber5Y_Ore, Final_MexaOmber5Y_Ore, Final_IsoOmber5Y_Ore, Final_NocxOmber5Y_Ore, Final_ZydOmber5Y_Ore, Final_MegaOmber5Y_Ore, Final_MorphOmber5Y_Ore As Double 'With Bonus, skill (no skill for vel/brut)
    Public Shared Base_TritOmber10V_Ore, Base_PyerOmber10V_Ore, Base_MexaOmber10V_Ore, Base_IsoOmber10V_Ore, Base_NocxOmber10V_Ore, Base_ZydOmber10V_Ore, Base_MegaOmber10V_Ore, Base_MorphOmber10V_Ore As Double 'Produced mindiff by minerals, ORE
    Public Shared Base_TritOmber10Y_Ore, Base_PyerOmber10Y_Ore, Base_MexaOmber10Y_Ore, Base_IsoOmber10Y_Ore, Base_NocxOmber10Y_Ore, Base_ZydOmber10Y_Ore, Base_MegaOmber10Y_Ore, Base_MorphOmber10Y_Ore As Double 'With yield level 10
    Public Shared Gros_TritOmber10Y_Ore, Gros_PyerOmber10Y_Ore, Gros_MexaOmber10Y_Ore, Gros_IsoOmber10Y_Ore, Gros_NocxOmber10Y_Ore, Gros_ZydOmber10Y_Ore, Gros_MegaOmber10Y_Ore, Gros_MorphOmber10Y_Ore As Double 'With Yield & Bonus (no skill for vel/brut)
    Public Shared Final_TritOmber10Y_Ore, Final_PyerOmber10Y_Ore, Final_MexaOmber10Y_Ore, Final_IsoOmber10Y_Ore, Final_NocxOmber10Y_Ore, Final_ZydOmber10Y_Ore, Final_MegaOmber10Y_Ore, Final_MorphOmber10Y_Ore As Double 'With Bonus, skill (no skill for vel/brut)
    Public Shared FinalOmberRef As Double 'Skill Ref
    Public Shared MRTrit_Omber, MRPyer_Omber, MRMexa_Omber, MRIso_Omber, MRNocx_Omber, MRZyd_Omber, MRMega_Omber, MRMorph_Omber As Double 'Pourrentage par ore pour les données M3 moteur

    Public Shared MJaspetSkill As Byte 'Refining skill
    Public Shared Base_TritJaspetV_Ore, Base_PyerJaspetV_Ore, Base_MexaJaspetV_Ore, Base_IsoJaspetV_Ore, Base_NocxJaspetV_Ore, Base_ZydJaspetV_Ore, Base_MegaJaspetV_Ore, Base_MorphJaspetV_Ore As Double 'Produced mindiff by minerals, ORE
    Public Shared Base_TritJaspetY_Ore, Base_PyerJaspetY_Ore, Base_MexaJaspetY_Ore, Base_IsoJaspetY_Ore, Base_NocxJaspetY_Ore, Base_ZydJaspetY_Ore, Base_MegaJaspetY_Ore, Base_MorphJaspetY_Ore As Double 'With yield level 0
    Public Shared Gros_TritJaspetY_Ore, Gros_PyerJaspetY_Ore, Gros_MexaJaspetY_Ore, Gros_IsoJaspetY_Ore, Gros_NocxJaspetY_Ore, Gros_ZydJaspetY_Ore, Gros_MegaJaspetY_Ore, Gros_MorphJaspetY_Ore As Double 'With Yield & Bonus (no skill for vel/brut)
    Public Shared Final_TritJaspetY_Ore, Final_PyerJaspetY_Ore, Final_MexaJaspetY_Ore, Final_IsoJaspetY_Ore, Final_NocxJaspetY_Ore, Final_ZydJaspetY_Ore, Final_MegaJaspetY_Ore, Final_MorphJaspetY_Ore As Double 'With Bonus, skill (no skill for vel/brut)
    Public Shared Base_TritJaspet5V_Ore, Base_PyerJaspet5V_Ore, Base_MexaJaspet5V_Ore, Base_IsoJaspet5V_Ore, Base_NocxJaspet5V_Ore, Base_ZydJaspet5V_Ore, Base_MegaJaspet5V_Ore, Base_MorphJaspet5V_Ore As Double 'Produced mindiff by minerals, ORE
    Public Shared Base_TritJaspet5Y_Ore, Base_PyerJaspet5Y_Ore, Base_MexaJaspet5Y_Ore, Base_IsoJaspet5Y_Ore, Base_NocxJaspet5Y_Ore, Base_ZydJaspet5Y_Ore, Base_MegaJaspet5Y_Ore, Base_MorphJaspet5Y_Ore As Double 'With yield level 5
    Public Shared Gros_TritJaspet5Y_Ore, Gros_PyerJaspet5Y_Ore, Gros_MexaJaspet5Y_Ore, Gros_IsoJaspet5Y_Ore, Gros_NocxJaspet5Y_Ore, Gros_ZydJaspet5Y_Ore, Gros_MegaJaspet5Y_Ore, Gros_MorphJaspet5Y_Ore As Double 'With Yield & Bonus (no skill for vel/brut)
    Public Shared Final_TritJaspet5Y_Ore, Final_PyerJaspet5Y_Ore, Final_MexaJaspet5Y_Ore, Final_IsoJaspet5Y_Ore, Final_NocxJaspet5Y_Ore, Final_ZydJaspet5Y_Ore, Final_MegaJaspet5Y_Ore, Final_MorphJaspet5Y_Ore As Double 'With Bonus, skill (no skill for vel/brut)
    Public Shared Base_TritJaspet10V_Ore, Base_PyerJaspet10V_Ore, Base_MexaJaspet10V_Ore, Base_IsoJaspet10V_Ore, Base_NocxJaspet10V_Ore, Base_ZydJaspet10V_Ore, Base_MegaJaspet10V_Ore, Base_MorphJaspet10V_Ore As Double 'Produced mindiff by minerals, ORE
    Public Shared Base_TritJaspet10Y_Ore, Base_PyerJaspet10Y_Ore, Base_MexaJaspet10Y_Ore, Base_IsoJaspet10Y_Ore, Base_NocxJaspet10Y_Ore, Base_ZydJaspet10Y_Ore, Base_MegaJaspet10Y_Ore, Base_MorphJaspet10Y_Ore As Double 'With yield level 10
    Public Shared Gros_TritJaspet10Y_Ore, Gros_PyerJaspet10Y_Ore, Gros_MexaJaspet10Y_Ore, Gros_IsoJaspet10Y_Ore, Gros_NocxJaspet10Y_Ore, Gros_ZydJaspet10Y_Ore, Gros_MegaJaspet10Y_Ore, Gros_MorphJaspet10Y_Ore As Double 'With Yield & Bonus (no skill for vel/brut)
    Public Shared Final_TritJaspet10Y_Ore, Final_PyerJaspet10Y_Ore, Final_MexaJaspet10Y_Ore, Final_IsoJaspet10Y_Ore, Final_NocxJaspet10Y_Ore, Final_ZydJaspet10Y_Ore, Final_MegaJaspet10Y_Ore, Final_MorphJaspet10Y_Ore As Double 'With Bonus, skill (no skill for vel/brut)
    Public Shared FinalJaspetRef As Double 'Skill Ref
    Public Shared MRTrit_Jaspet, MRPyer_Jaspet, MRMexa_Jaspet, MRIso_Jaspet, MRNocx_Jaspet, MRZyd_Jaspet, MRMega_Jaspet, MRMorph_Jaspet As Double 'Pourrentage par ore pour les données M3 moteur

    Public Shared MHemoSkill As Byte 'Refining skill
    Public Shared Base_TritHemoV_Ore, Base_PyerHemoV_Ore, Base_MexaHemoV_Ore, Base_IsoHemoV_Ore, Base_NocxHemoV_Ore, Base_ZydHemoV_Ore, Base_MegaHemoV_Ore, Base_MorphHemoV_Ore As Double 'Produced mindiff by minerals, ORE
    Public Shared Base_TritHemoY_Ore, Base_PyerHemoY_Ore, Base_MexaHemoY_Ore, Base_IsoHemoY_Ore, Base_NocxHemoY_Ore, Base_ZydHemoY_Ore, Base_MegaHemoY_Ore, Base_MorphHemoY_Ore As Double 'With yield level 0
    Public Shared Gros_TritHemoY_Ore, Gros_PyerHemoY_Ore, Gros_MexaHemoY_Ore, Gros_IsoHemoY_Ore, Gros_NocxHemoY_Ore, Gros_ZydHemoY_Ore, Gros_MegaHemoY_Ore, Gros_MorphHemoY_Ore As Double 'With Yield & Bonus (no skill for vel/brut)
    Public Shared Final_TritHemoY_Ore, Final_PyerHemoY_Ore, Final_MexaHemoY_Ore, Final_IsoHemoY_Ore, Final_NocxHemoY_Ore, Final_ZydHemoY_Ore, Final_MegaHemoY_Ore, Final_MorphHemoY_Ore As Double 'With Bonus, skill (no skill for vel/brut)
    Public Shared Base_TritHemo5V_Ore, Base_PyerHemo5V_Ore, Base_MexaHemo5V_Ore, Base_IsoHemo5V_Ore, Base_NocxHemo5V_Ore, Base_ZydHemo5V_Ore, Base_MegaHemo5V_Ore, Base_MorphHemo5V_Ore As Double 'Produced mindiff by minerals, ORE
    Public Shared Base_TritHemo5Y_Ore, Base_PyerHemo5Y_Ore, Base_MexaHemo5Y_Ore, Base_IsoHemo5Y_Ore, Base_NocxHemo5Y_Ore, Base_ZydHemo5Y_Ore, Base_MegaHemo5Y_Ore, Base_MorphHemo5Y_Ore As Double 'With yield level 5
    Public Shared Gros_TritHemo5Y_Ore, Gros_PyerHemo5Y_Ore, Gros_MexaHemo5Y_Ore, Gros_IsoHemo5Y_Ore, Gros_NocxHemo5Y_Ore, Gros_ZydHemo5Y_Ore, Gros_MegaHemo5Y_Ore, Gros_MorphHemo5Y_Ore As Double 'With Yield & Bonus (no skill for vel/brut)
    Public Shared Final_TritHemo5Y_Ore, Final_PyerHemo5Y_Ore, Final_MexaHemo5Y_Ore, Final_IsoHemo5Y_Ore, Final_NocxHemo5Y_Ore, Final_ZydHemo5Y_Ore, Final_MegaHemo5Y_Ore, Final_MorphHemo5Y_Ore As Double 'With Bonus, skill (no skill for vel/brut)
    Public Shared Base_TritHemo10V_Ore, Base_PyerHemo10V_Ore, Base_MexaHemo10V_Ore, Base_IsoHemo10V_Ore, Base_NocxHemo10V_Ore, Base_ZydHemo10V_Ore, Base_MegaHemo10V_Ore, Base_MorphHemo10V_Ore As Double 'Produced mindiff by minerals, ORE
    Public Shared Base_TritHemo10Y_Ore, Base_PyerHemo10Y_Ore, Base_MexaHemo10Y_Ore, Base_IsoHemo10Y_Ore, Base_NocxHemo10Y_Ore, Base_ZydHemo10Y_Ore, Base_MegaHemo10Y_Ore, Base_MorphHemo10Y_Ore As Double 'With yield level 10
    Public Shared Gros_TritHemo10Y_Ore, Gros_PyerHemo10Y_Ore, Gros_MexaHemo10Y_Ore, Gros_IsoHemo10Y_Ore, Gros_NocxHemo10Y_Ore, Gros_ZydHemo10Y_Ore, Gros_MegaHemo10Y_Ore, Gros_MorphHemo10Y_Ore As Double 'With Yield & Bonus (no skill for vel/brut)
    Public Shared Final_TritHemo10Y_Ore, Final_PyerHemo10Y_Ore, Final_MexaHemo10Y_Ore, Final_IsoHemo10Y_Ore, Final_NocxHemo10Y_Ore, Final_ZydHemo10Y_Ore, Final_MegaHemo10Y_Ore, Final_MorphHemo10Y_Ore As Double 'With Bonus, skill (no skill for vel/brut)
    Public Shared FinalHemoRef As Double 'Skill Ref
    Public Shared MRTrit_Hemo, MRPyer_Hemo, MRMexa_Hemo, MRIso_Hemo, MRNocx_Hemo, MRZyd_Hemo, MRMega_Hemo, MRMorph_Hemo As Double 'Pourrentage par ore pour les données M3 moteur

    Public Shared MHedbeSkill As Byte 'Refining skill
    Public Shared Base_TritHedbeV_Ore, Base_PyerHedbeV_Ore, Base_MexaHedbeV_Ore, Base_IsoHedbeV_Ore, Base_NocxHedbeV_Ore, Base_ZydHedbeV_Ore, Base_MegaHedbeV_Ore, Base_MorphHedbeV_Ore As Double 'Produced mindiff by minerals, ORE
    Public Shared Base_TritHedbeY_Ore, Base_PyerHedbeY_Ore, Base_MexaHedbeY_Ore, Base_IsoHedbeY_Ore, Base_NocxHedbeY_Ore, Base_ZydHedbeY_Ore, Base_MegaHedbeY_Ore, Base_MorphHedbeY_Ore As Double 'With yield level 0
    Public Shared Gros_TritHedbeY_Ore, Gros_PyerHedbeY_Ore, Gros_MexaHedbeY_Ore, Gros_IsoHedbeY_Ore, Gros_NocxHedbeY_Ore, Gros_ZydHedbeY_Ore, Gros_MegaHedbeY_Ore, Gros_MorphHedbeY_Ore As Double 'With Yield & Bonus (no skill for vel/brut)
    Public Shared Final_TritHedbeY_Ore, Final_PyerHedbeY_Ore, Final_MexaHedbeY_Ore, Final_IsoHedbeY_Ore, Final_NocxHedbeY_Ore, Final_ZydHedbeY_Ore, Final_MegaHedbeY_Ore, Final_MorphHedbeY_Ore As Double 'With Bonus, skill (no skill for vel/brut)
    Public Shared Base_TritHedbe5V_Ore, Base_PyerHedbe5V_Ore, Base_MexaHedbe5V_Ore, Base_IsoHedbe5V_Ore, Base_NocxHedbe5V_Ore, Base_ZydHedbe5V_Ore, Base_MegaHedbe5V_Ore, Base_MorphHedbe5V_Ore As Double 'Produced mindiff by minerals, ORE
    Public Shared Base_TritHedbe5Y_Ore, Base_PyerHedbe5Y_Ore, Base_MexaHedbe5Y_Ore, Base_IsoHedbe5Y_Ore, Base_NocxHedbe5Y_Ore, Base_ZydHedbe5Y_Ore, Base_MegaHedbe5Y_Ore, Base_MorphHedbe5Y_Ore As Double 'With yield level 5
    Public Shared Gros_TritHedbe5Y_Ore, Gros_PyerHedbe5Y_Ore, Gros_MexaHedbe5Y_Ore, Gros_IsoHedbe5Y_Ore, Gros_NocxHedbe5Y_Ore, Gros_ZydHedbe5Y_Ore, Gros_MegaHedbe5Y_Ore, Gros_MorphHedbe5Y_Ore As Double 'With Yield & Bonus (no skill for vel/brut)
    Public Shared Final_TritHedbe5Y_Ore, Final_PyerHedbe5Y_Ore, Final_MexaHedbe5Y_Ore, Final_IsoHedbe5Y_Ore, Final_NocxHedbe5Y_Ore, Final_ZydHedbe5Y_Ore, Final_MegaHedbe5Y_Ore, Final_MorphHedbe5Y_Ore As Double 'With Bonus, skill (no skill for vel/brut)
    Public Shared Base_TritHedbe10V_Ore, Base_PyerHedbe10V_Ore, Base_MexaHedbe10V_Ore, Base_IsoHedbe10V_Ore, Base_NocxHedbe10V_Ore, Base_ZydHedbe10V_Ore, Base_MegaHedbe10V_Ore, Base_MorphHedbe10V_Ore As Double 'Produced mindiff by minerals, ORE
    Public Shared Base_TritHedbe10Y_Ore, Base_PyerHedbe10Y_Ore, Base_MexaHedbe10Y_Ore, Base_IsoHedbe10Y_Ore, Base_NocxHedbe10Y_Ore, Base_ZydHedbe10Y_Ore, Base_MegaHedbe10Y_Ore, Base_MorphHedbe10Y_Ore As Double 'With yield level 10
    Public Shared Gros_TritHedbe10Y_Ore, Gros_PyerHedbe10Y_Ore, Gros_MexaHedbe10Y_Ore, Gros_IsoHedbe10Y_Ore, Gros_NocxHedbe10Y_Ore, Gros_ZydHedbe10Y_Ore, Gros_MegaHedbe10Y_Ore, Gros_MorphHedbe10Y_Ore As Double 'With Yield & Bonus (no skill for vel/brut)
    Public Shared Final_TritHedbe10Y_Ore, Final_PyerHedbe10Y_Ore, Final_MexaHedbe10Y_Ore, Final_IsoHedbe10Y_Ore, Final_NocxHedbe10Y_Ore, Final_ZydHedbe10Y_Ore, Final_MegaHedbe10Y_Ore, Final_MorphHedbe10Y_Ore As Double 'With Bonus, skill (no skill for vel/brut)
    Public Shared FinalHedbeRef As Double 'Skill Ref
    Public Shared MRTrit_Hedbe, MRPyer_Hedbe, MRMexa_Hedbe, MRIso_Hedbe, MRNocx_Hedbe, MRZyd_Hedbe, MRMega_Hedbe, MRMorph_Hedbe As Double 'Pourrentage par ore pour les données M3 moteur

    Public Shared MGneissSkill As Byte 'Refining skill
    Public Shared Base_TritGneissV_Ore, Base_PyerGneissV_Ore, Base_MexaGneissV_Ore, Base_IsoGneissV_Ore, Base_NocxGneissV_Ore, Base_ZydGneissV_Ore, Base_MegaGneissV_Ore, Base_MorphGneissV_Ore As Double 'Produced mindiff by minerals, ORE
    Public Shared Base_TritGneissY_Ore, Base_PyerGneissY_Ore, Base_MexaGneissY_Ore, Base_IsoGneissY_Ore, Base_NocxGneissY_Ore, Base_ZydGneissY_Ore, Base_MegaGneissY_Ore, Base_MorphGneissY_Ore As Double 'With yield level 0
    Public Shared Gros_TritGneissY_Ore, Gros_PyerGneissY_Ore, Gros_MexaGneissY_Ore, Gros_IsoGneissY_Ore, Gros_NocxGneissY_Ore, Gros_ZydGneissY_Ore, Gros_MegaGneissY_Ore, Gros_MorphGneissY_Ore As Double 'With Yield & Bonus (no skill for vel/brut)
    Public Shared Final_TritGneissY_Ore, Final_PyerGneissY_Ore, Final_MexaGneissY_Ore, Final_IsoGneissY_Ore, Final_NocxGneissY_Ore, Final_ZydGneissY_Ore, Final_MegaGneissY_Ore, Final_MorphGneissY_Ore As Double 'With Bonus, skill (no skill for vel/brut)
    Public Shared Base_TritGneiss5V_Ore, Base_PyerGneiss5V_Ore, Base_MexaGneiss5V_Ore, Base_IsoGneiss5V_Ore, Base_NocxGneiss5V_Ore, Base_ZydGneiss5V_Ore, Base_MegaGneiss5V_Ore, Base_MorphGneiss5V_Ore As Double 'Produced mindiff by minerals, ORE
    Public Shared Base_TritGneiss5Y_Ore, Base_PyerGneiss5Y_Ore, Base_MexaGneiss5Y_Ore, Base_IsoGneiss5Y_Ore, Base_NocxGneiss5Y_Ore, Base_ZydGneiss5Y_Ore, Base_MegaGneiss5Y_Ore, Base_MorphGneiss5Y_Ore As Double 'With yield level 5
    Public Shared Gros_TritGneiss5Y_Ore, Gros_PyerGneiss5Y_Ore, Gros_MexaGneiss5Y_Ore, Gros_IsoGneiss5Y_Ore, Gros_NocxGneiss5Y_Ore, Gros_ZydGneiss5Y_Ore, Gros_MegaGneiss5Y_Ore, Gros_MorphGneiss5Y_Ore As Double 'With Yield & Bonus (no skill for vel/brut)
    Public Shared Final_TritGneiss5Y_Ore, Final_PyerGneiss5Y_Ore, Final_MexaGneiss5Y_Ore, Final_IsoGneiss5Y_Ore, Final_NocxGneiss5Y_Ore, Final_ZydGneiss5Y_Ore, Final_MegaGneiss5Y_Ore, Final_MorphGneiss5Y_Ore As Double 'With Bonus, skill (no skill for vel/brut)
    Public Shared Base_TritGneiss10V_Ore, Base_PyerGneiss10V_Ore, Base_MexaGneiss10V_Ore, Base_IsoGneiss10V_Ore, Base_NocxGneiss10V_Ore, Base_ZydGneiss10V_Ore, Base_MegaGneiss10V_Ore, Base_MorphGneiss10V_Ore As Double 'Produced mindiff by minerals, ORE
    Public Shared Base_TritGneiss10Y_Ore, Base_PyerGneiss10Y_Ore, Base_MexaGneiss10Y_Ore, Base_IsoGneiss10Y_Ore, Base_NocxGneiss10Y_Ore, Base_ZydGneiss10Y_Ore, Base_MegaGneiss10Y_Ore, Base_MorphGneiss10Y_Ore As Double 'With yield level 10
    Public Shared Gros_TritGneiss10Y_Ore, Gros_PyerGneiss10Y_Ore, Gros_MexaGneiss10Y_Ore, Gros_IsoGneiss10Y_Ore, Gros_NocxGneiss10Y_Ore, Gros_ZydGneiss10Y_Ore, Gros_MegaGneiss10Y_Ore, Gros_MorphGneiss10Y_Ore As Double 'With Yield & Bonus (no skill for vel/brut)
    Public Shared Final_TritGneiss10Y_Ore, Final_PyerGneiss10Y_Ore, Final_MexaGneiss10Y_Ore, Final_IsoGneiss10Y_Ore, Final_NocxGneiss10Y_Ore, Final_ZydGneiss10Y_Ore, Final_MegaGneiss10Y_Ore, Final_MorphGneiss10Y_Ore As Double 'With Bonus, skill (no skill for vel/brut)
    Public Shared FinalGneissRef As Double 'Skill Ref
    Public Shared MRTrit_Gneiss, MRPyer_Gneiss, MRMexa_Gneiss, MRIso_Gneiss, MRNocx_Gneiss, MRZyd_Gneiss, MRMega_Gneiss, MRMorph_Gneiss As Double 'Pourrentage par ore pour les données M3 moteur

    Public Shared MOchreSkill As Byte 'Refining skill
    Public Shared Base_TritOchreV_Ore, Base_PyerOchreV_Ore, Base_MexaOchreV_Ore, Base_IsoOchreV_Ore, Base_NocxOchreV_Ore, Base_ZydOchreV_Ore, Base_MegaOchreV_Ore, Base_MorphOchreV_Ore As Double 'Produced mindiff by minerals, ORE
    Public Shared Base_TritOchreY_Ore, Base_PyerOchreY_Ore, Base_MexaOchreY_Ore, Base_IsoOchreY_Ore, Base_NocxOchreY_Ore, Base_ZydOchreY_Ore, Base_MegaOchreY_Ore, Base_MorphOchreY_Ore As Double 'With yield level 0
    Public Shared Gros_TritOchreY_Ore, Gros_PyerOchreY_Ore, Gros_MexaOchreY_Ore, Gros_IsoOchreY_Ore, Gros_NocxOchreY_Ore, Gros_ZydOchreY_Ore, Gros_MegaOchreY_Ore, Gros_MorphOchreY_Ore As Double 'With Yield & Bonus (no skill for vel/brut)
    Public Shared Final_TritOchreY_Ore, Final_PyerOchreY_Ore, Final_MexaOchreY_Ore, Final_IsoOchreY_Ore, Final_NocxOchreY_Ore, Final_ZydOchreY_Ore, Final_MegaOchreY_Ore, Final_MorphOchreY_Ore As Double 'With Bonus, skill (no skill for vel/brut)
    Public Shared Base_TritOchre5V_Ore, Base_PyerOchre5V_Ore, Base_MexaOchre5V_Ore, Base_IsoOchre5V_Ore, Base_NocxOchre5V_Ore, Base_ZydOchre5V_Ore, Base_MegaOchre5V_Ore, Base_MorphOchre5V_Ore As Double 'Produced mindiff by minerals, ORE
    Public Shared Base_TritOchre5Y_Ore, Base_PyerOchre5Y_Ore, Base_MexaOchre5Y_Ore, Base_IsoOchre5Y_Ore, Base_NocxOchre5Y_Ore, Base_ZydOchre5Y_Ore, Base_MegaOchre5Y_Ore, Base_MorphOchre5Y_Ore As Double 'With yield level 5
    Public Shared Gros_TritOchre5Y_Ore, Gros_PyerOchre5Y_Ore, Gros_MexaOchre5Y_Ore, Gros_IsoOchre5Y_Ore, Gros_NocxOchre5Y_Ore, Gros_ZydOchre5Y_Ore, Gros_MegaOchre5Y_Ore, Gros_MorphOchre5Y_Ore As Double 'With Yield & Bonus (no skill for vel/brut)
    Public Shared Final_TritOchre5Y_Ore, Final_PyerOchre5Y_Ore, Final_MexaOchre5Y_Ore, Final_IsoOchre5Y_Ore, Final_NocxOchre5Y_Ore, Final_ZydOchre5Y_Ore, Final_MegaOchre5Y_Ore, Final_MorphOchre5Y_Ore As Double 'With Bonus, skill (no skill for vel/brut)
    Public Shared Base_TritOchre10V_Ore, Base_PyerOchre10V_Ore, Base_MexaOchre10V_Ore, Base_IsoOchre10V_Ore, Base_NocxOchre10V_Ore, Base_ZydOchre10V_Ore, Base_MegaOchre10V_Ore, Base_MorphOchre10V_Ore As Double 'Produced mindiff by minerals, ORE
    Public Shared Base_TritOchre10Y_Ore, Base_PyerOchre10Y_Ore, Base_MexaOchre10Y_Ore, Base_IsoOchre10Y_Ore, Base_NocxOchre10Y_Ore, Base_ZydOchre10Y_Ore, Base_MegaOchre10Y_Ore, Base_MorphOchre10Y_Ore As Double 'With yield level 10
    Public Shared Gros_TritOchre10Y_Ore, Gros_PyerOchre10Y_Ore, Gros_MexaOchre10Y_Ore, Gros_IsoOchre10Y_Ore, Gros_NocxOchre10Y_Ore, Gros_ZydOchre10Y_Ore, Gros_MegaOchre10Y_Ore, Gros_MorphOchre10Y_Ore As Double 'With Yield & Bonus (no skill for vel/brut)
    Public Shared Final_TritOchre10Y_Ore, Final_PyerOchre10Y_Ore, Final_MexaOchre10Y_Ore, Final_IsoOchre10Y_Ore, Final_NocxOchre10Y_Ore, Final_ZydOchre10Y_Ore, Final_MegaOchre10Y_Ore, Final_MorphOchre10Y_Ore As Double 'With Bonus, skill (no skill for vel/brut)
    Public Shared FinalOchreRef As Double 'Skill Ref
    Public Shared MRTrit_Ochre, MRPyer_Ochre, MRMexa_Ochre, MRIso_Ochre, MRNocx_Ochre, MRZyd_Ochre, MRMega_Ochre, MRMorph_Ochre As Double 'Pourrentage par ore pour les données M3 moteur

    Public Shared MSpodSkill As Byte 'Refining skill
    Public Shared Base_TritSpodV_Ore, Base_PyerSpodV_Ore, Base_MexaSpodV_Ore, Base_IsoSpodV_Ore, Base_NocxSpodV_Ore, Base_ZydSpodV_Ore, Base_MegaSpodV_Ore, Base_MorphSpodV_Ore As Double 'Produced mindiff by minerals, ORE
    Public Shared Base_TritSpodY_Ore, Base_PyerSpodY_Ore, Base_MexaSpodY_Ore, Base_IsoSpodY_Ore, Base_NocxSpodY_Ore, Base_ZydSpodY_Ore, Base_MegaSpodY_Ore, Base_MorphSpodY_Ore As Double 'With yield level 0
    Public Shared Gros_TritSpodY_Ore, Gros_PyerSpodY_Ore, Gros_MexaSpodY_Ore, Gros_IsoSpodY_Ore, Gros_NocxSpodY_Ore, Gros_ZydSpodY_Ore, Gros_MegaSpodY_Ore, Gros_MorphSpodY_Ore As Double 'With Yield & Bonus (no skill for vel/brut)
    Public Shared Final_TritSpodY_Ore, Final_PyerSpodY_Ore, Final_MexaSpodY_Ore, Final_IsoSpodY_Ore, Final_NocxSpodY_Ore, Final_ZydSpodY_Ore, Final_MegaSpodY_Ore, Final_MorphSpodY_Ore As Double 'With Bonus, skill (no skill for vel/brut)
    Public Shared Base_TritSpod5V_Ore, Base_PyerSpod5V_Ore, Base_MexaSpod5V_Ore, Base_IsoSpod5V_Ore, Base_NocxSpod5V_Ore, Base_ZydSpod5V_Ore, Base_MegaSpod5V_Ore, Base_MorphSpod5V_Ore As Double 'Produced mindiff by minerals, ORE
    Public Shared Base_TritSpod5Y_Ore, Base_PyerSpod5Y_Ore, Base_MexaSpod5Y_Ore, Base_IsoSpod5Y_Ore, Base_NocxSpod5Y_Ore, Base_ZydSpod5Y_Ore, Base_MegaSpod5Y_Ore, Base_MorphSpod5Y_Ore As Double 'With yield level 5
    Public Shared Gros_TritSpod5Y_Ore, Gros_PyerSpod5Y_Ore, Gros_MexaSpod5Y_Ore, Gros_IsoSpod5Y_Ore, Gros_NocxSpod5Y_Ore, Gros_ZydSpod5Y_Ore, Gros_MegaSpod5Y_Ore, Gros_MorphSpod5Y_Ore As Double 'With Yield & Bonus (no skill for vel/brut)
    Public Shared Final_TritSpod5Y_Ore, Final_PyerSpod5Y_Ore, Final_MexaSpod5Y_Ore, Final_IsoSpod5Y_Ore, Final_NocxSpod5Y_Ore, Final_ZydSpod5Y_Ore, Final_MegaSpod5Y_Ore, Final_MorphSpod5Y_Ore As Double 'With Bonus, skill (no skill for vel/brut)
    Public Shared Base_TritSpod10V_Ore, Base_PyerSpod10V_Ore, Base_MexaSpod10V_Ore, Base_IsoSpod10V_Ore, Base_NocxSpod10V_Ore, Base_ZydSpod10V_Ore, Base_MegaSpod10V_Ore, Base_MorphSpod10V_Ore As Double 'Produced mindiff by minerals, ORE
    Public Shared Base_TritSpod10Y_Ore, Base_PyerSpod10Y_Ore, Base_MexaSpod10Y_Ore, Base_IsoSpod10Y_Ore, Base_NocxSpod10Y_Ore, Base_ZydSpod10Y_Ore, Base_MegaSpod10Y_Ore, Base_MorphSpod10Y_Ore As Double 'With yield level 10
    Public Shared Gros_TritSpod10Y_Ore, Gros_PyerSpod10Y_Ore, Gros_MexaSpod10Y_Ore, Gros_IsoSpod10Y_Ore, Gros_NocxSpod10Y_Ore, Gros_ZydSpod10Y_Ore, Gros_MegaSpod10Y_Ore, Gros_MorphSpod10Y_Ore As Double 'With Yield & Bonus (no skill for vel/brut)
    Public Shared Final_TritSpod10Y_Ore, Final_PyerSpod10Y_Ore, Final_MexaSpod10Y_Ore, Final_IsoSpod10Y_Ore, Final_NocxSpod10Y_Ore, Final_ZydSpod10Y_Ore, Final_MegaSpod10Y_Ore, Final_MorphSpod10Y_Ore As Double 'With Bonus, skill (no skill for vel/brut)
    Public Shared FinalSpodRef As Double 'Skill Ref
    Public Shared MRTrit_Spod, MRPyer_Spod, MRMexa_Spod, MRIso_Spod, MRNocx_Spod, MRZyd_Spod, MRMega_Spod, MRMorph_Spod As Double 'Pourrentage par ore pour les données M3 moteur

    Public Shared MCrokSkill As Byte 'Refining skill
    Public Shared Base_TritCrokV_Ore, Base_PyerCrokV_Ore, Base_MexaCrokV_Ore, Base_IsoCrokV_Ore, Base_NocxCrokV_Ore, Base_ZydCrokV_Ore, Base_MegaCrokV_Ore, Base_MorphCrokV_Ore As Double 'Produced mindiff by minerals, ORE
    Public Shared Base_TritCrokY_Ore, Base_PyerCrokY_Ore, Base_MexaCrokY_Ore, Base_IsoCrokY_Ore, Base_NocxCrokY_Ore, Base_ZydCrokY_Ore, Base_MegaCrokY_Ore, Base_MorphCrokY_Ore As Double 'With yield level 0
    Public Shared Gros_TritCrokY_Ore, Gros_PyerCrokY_Ore, Gros_MexaCrokY_Ore, Gros_IsoCrokY_Ore, Gros_NocxCrokY_Ore, Gros_ZydCrokY_Ore, Gros_MegaCrokY_Ore, Gros_MorphCrokY_Ore As Double 'With Yield & Bonus (no skill for vel/brut)
    Public Shared Final_TritCrokY_Ore, Final_PyerCrokY_Ore, Final_MexaCrokY_Ore, Final_IsoCrokY_Ore, Final_NocxCrokY_Ore, Final_ZydCrokY_Ore, Final_MegaCrokY_Ore, Final_MorphCrokY_Ore As Double 'With Bonus, skill (no skill for vel/brut)
    Public Shared Base_TritCrok5V_Ore, Base_PyerCrok5V_Ore, Base_MexaCrok5V_Ore, Base_IsoCrok5V_Ore, Base_NocxCrok5V_Ore, Base_ZydCrok5V_Ore, Base_MegaCrok5V_Ore, Base_MorphCrok5V_Ore As Double 'Produced mindiff by minerals, ORE
    Public Shared Base_TritCrok5Y_Ore, Base_PyerCrok5Y_Ore, Base_MexaCrok5Y_Ore, Base_IsoCrok5Y_Ore, Base_NocxCrok5Y_Ore, Base_ZydCrok5Y_Ore, Base_MegaCrok5Y_Ore, Base_MorphCrok5Y_Ore As Double 'With yield level 5
    Public Shared Gros_TritCrok5Y_Ore, Gros_PyerCrok5Y_Ore, Gros_MexaCrok5Y_Ore, Gros_IsoCrok5Y_Ore, Gros_NocxCrok5Y_Ore, Gros_ZydCrok5Y_Ore, Gros_MegaCrok5Y_Ore, Gros_MorphCrok5Y_Ore As Double 'With Yield & Bonus (no skill for vel/brut)
    Public Shared Final_TritCrok5Y_Ore, Final_PyerCrok5Y_Ore, Final_MexaCrok5Y_Ore, Final_IsoCrok5Y_Ore, Final_NocxCrok5Y_Ore, Final_ZydCrok5Y_Ore, Final_MegaCrok5Y_Ore, Final_MorphCrok5Y_Ore As Double 'With Bonus, skill (no skill for vel/brut)
    Public Shared Base_TritCrok10V_Ore, Base_PyerCrok10V_Ore, Base_MexaCrok10V_Ore, Base_IsoCrok10V_Ore, Base_NocxCrok10V_Ore, Base_ZydCrok10V_Ore, Base_MegaCrok10V_Ore, Base_MorphCrok10V_Ore As Double 'Produced mindiff by minerals, ORE
    Public Shared Base_TritCrok10Y_Ore, Base_PyerCrok10Y_Ore, Base_MexaCrok10Y_Ore, Base_IsoCrok10Y_Ore, Base_NocxCrok10Y_Ore, Base_ZydCrok10Y_Ore, Base_MegaCrok10Y_Ore, Base_MorphCrok10Y_Ore As Double 'With yield level 10
    Public Shared Gros_TritCrok10Y_Ore, Gros_PyerCrok10Y_Ore, Gros_MexaCrok10Y_Ore, Gros_IsoCrok10Y_Ore, Gros_NocxCrok10Y_Ore, Gros_ZydCrok10Y_Ore, Gros_MegaCrok10Y_Ore, Gros_MorphCrok10Y_Ore As Double 'With Yield & Bonus (no skill for vel/brut)
    Public Shared Final_TritCrok10Y_Ore, Final_PyerCrok10Y_Ore, Final_MexaCrok10Y_Ore, Final_IsoCrok10Y_Ore, Final_NocxCrok10Y_Ore, Final_ZydCrok10Y_Ore, Final_MegaCrok10Y_Ore, Final_MorphCrok10Y_Ore As Double 'With Bonus, skill (no skill for vel/brut)
    Public Shared FinalCrokRef As Double 'Skill Ref
    Public Shared MRTrit_Crok, MRPyer_Crok, MRMexa_Crok, MRIso_Crok, MRNocx_Crok, MRZyd_Crok, MRMega_Crok, MRMorph_Crok As Double 'Pourrentage par ore pour les données M3 moteur

    Public Shared MBistotSkill As Byte 'Refining skill
    Public Shared Base_TritBistotV_Ore, Base_PyerBistotV_Ore, Base_MexaBistotV_Ore, Base_IsoBistotV_Ore, Base_NocxBistotV_Ore, Base_ZydBistotV_Ore, Base_MegaBistotV_Ore, Base_MorphBistotV_Ore As Double 'Produced mindiff by minerals, ORE
    Public Shared Base_TritBistotY_Ore, Base_PyerBistotY_Ore, Base_MexaBistotY_Ore, Base_IsoBistotY_Ore, Base_NocxBistotY_Ore, Base_ZydBistotY_Ore, Base_MegaBistotY_Ore, Base_MorphBistotY_Ore As Double 'With yield level 0
    Public Shared Gros_TritBistotY_Ore, Gros_PyerBistotY_Ore, Gros_MexaBistotY_Ore, Gros_IsoBistotY_Ore, Gros_NocxBistotY_Ore, Gros_ZydBistotY_Ore, Gros_MegaBistotY_Ore, Gros_MorphBistotY_Ore As Double 'With Yield & Bonus (no skill for vel/brut)
    Public Shared Final_TritBistotY_Ore, Final_PyerBistotY_Ore, Final_MexaBistotY_Ore, Final_IsoBistotY_Ore, Final_NocxBistotY_Ore, Final_ZydBistotY_Ore, Final_MegaBistotY_Ore, Final_MorphBistotY_Ore As Double 'With Bonus, skill (no skill for vel/brut)
    Public Shared Base_TritBistot5V_Ore, Base_PyerBistot5V_Ore, Base_MexaBistot5V_Ore, Base_IsoBistot5V_Ore, Base_NocxBistot5V_Ore, Base_ZydBistot5V_Ore, Base_MegaBistot5V_Ore, Base_MorphBistot5V_Ore As Double 'Produced mindiff by minerals, ORE
    Public Shared Base_TritBistot5Y_Ore, Base_PyerBistot5Y_Ore, Base_MexaBistot5Y_Ore, Base_IsoBistot5Y_Ore, Base_NocxBistot5Y_Ore, Base_ZydBistot5Y_Ore, Base_MegaBistot5Y_Ore, Base_MorphBistot5Y_Ore As Double 'With yield level 5
    Public Shared Gros_TritBistot5Y_Ore, Gros_PyerBistot5Y_Ore, Gros_MexaBistot5Y_Ore, Gros_IsoBistot5Y_Ore, Gros_NocxBistot5Y_Ore, Gros_ZydBistot5Y_Ore, Gros_MegaBistot5Y_Ore, Gros_MorphBistot5Y_Ore As Double 'With Yield & Bonus (no skill for vel/brut)
    Public Shared Final_TritBistot5Y_Ore, Final_PyerBistot5Y_Ore, Final_MexaBistot5Y_Ore, Final_IsoBistot5Y_Ore, Final_NocxBistot5Y_Ore, Final_ZydBistot5Y_Ore, Final_MegaBistot5Y_Ore, Final_MorphBistot5Y_Ore As Double 'With Bonus, skill (no skill for vel/brut)
    Public Shared Base_TritBistot10V_Ore, Base_PyerBistot10V_Ore, Base_MexaBistot10V_Ore, Base_IsoBistot10V_Ore, Base_NocxBistot10V_Ore, Base_ZydBistot10V_Ore, Base_MegaBistot10V_Ore, Base_MorphBistot10V_Ore As Double 'Produced mindiff by minerals, ORE
    Public Shared Base_TritBistot10Y_Ore, Base_PyerBistot10Y_Ore, Base_MexaBistot10Y_Ore, Base_IsoBistot10Y_Ore, Base_NocxBistot10Y_Ore, Base_ZydBistot10Y_Ore, Base_MegaBistot10Y_Ore, Base_MorphBistot10Y_Ore As Double 'With yield level 10
    Public Shared Gros_TritBistot10Y_Ore, Gros_PyerBistot10Y_Ore, Gros_MexaBistot10Y_Ore, Gros_IsoBistot10Y_Ore, Gros_NocxBistot10Y_Ore, Gros_ZydBistot10Y_Ore, Gros_MegaBistot10Y_Ore, Gros_MorphBistot10Y_Ore As Double 'With Yield & Bonus (no skill for vel/brut)
    Public Shared Final_TritBistot10Y_Ore, Final_PyerBistot10Y_Ore, Final_MexaBistot10Y_Ore, Final_IsoBistot10Y_Ore, Final_NocxBistot10Y_Ore, Final_ZydBistot10Y_Ore, Final_MegaBistot10Y_Ore, Final_MorphBistot10Y_Ore As Double 'With Bonus, skill (no skill for vel/brut)
    Public Shared FinalBistotRef As Double 'Skill Ref
    Public Shared MRTrit_Bistot, MRPyer_Bistot, MRMexa_Bistot, MRIso_Bistot, MRNocx_Bistot, MRZyd_Bistot, MRMega_Bistot, MRMorph_Bistot As Double 'Pourrentage par ore pour les données M3 moteur

    Public Shared MArkoSkill As Byte 'Refining skill
    Public Shared Base_TritArkoV_Ore, Base_PyerArkoV_Ore, Base_MexaArkoV_Ore, Base_IsoArkoV_Ore, Base_NocxArkoV_Ore, Base_ZydArkoV_Ore, Base_MegaArkoV_Ore, Base_MorphArkoV_Ore As Double 'Produced mindiff by minerals, ORE
    Public Shared Base_TritArkoY_Ore, Base_PyerArkoY_Ore, Base_MexaArkoY_Ore, Base_IsoArkoY_Ore, Base_NocxArkoY_Ore, Base_ZydArkoY_Ore, Base_MegaArkoY_Ore, Base_MorphArkoY_Ore As Double 'With yield level 0
    Public Shared Gros_TritArkoY_Ore, Gros_PyerArkoY_Ore, Gros_MexaArkoY_Ore, Gros_IsoArkoY_Ore, Gros_NocxArkoY_Ore, Gros_ZydArkoY_Ore, Gros_MegaArkoY_Ore, Gros_MorphArkoY_Ore As Double 'With Yield & Bonus (no skill for vel/brut)
    Public Shared Final_TritArkoY_Ore, Final_PyerArkoY_Ore, Final_MexaArkoY_Ore, Final_IsoArkoY_Ore, Final_NocxArkoY_Ore, Final_ZydArkoY_Ore, Final_MegaArkoY_Ore, Final_MorphArkoY_Ore As Double 'With Bonus, skill (no skill for vel/brut)
    Public Shared Base_TritArko5V_Ore, Base_PyerArko5V_Ore, Base_MexaArko5V_Ore, Base_IsoArko5V_Ore, Base_NocxArko5V_Ore, Base_ZydArko5V_Ore, Base_MegaArko5V_Ore, Base_MorphArko5V_Ore As Double 'Produced mindiff by minerals, ORE
    Public Shared Base_TritArko5Y_Ore, Base_PyerArko5Y_Ore, Base_MexaArko5Y_Ore, Base_IsoArko5Y_Ore, Base_NocxArko5Y_Ore, Base_ZydArko5Y_Ore, Base_MegaArko5Y_Ore, Base_MorphArko5Y_Ore As Double 'With yield level 5
    Public Shared Gros_TritArko5Y_Ore, Gros_PyerArko5Y_Ore, Gros_MexaArko5Y_Ore, Gros_IsoArko5Y_Ore, Gros_NocxArko5Y_Ore, Gros_ZydArko5Y_Ore, Gros_MegaArko5Y_Ore, Gros_MorphArko5Y_Ore As Double 'With Yield & Bonus (no skill for vel/brut)
    Public Shared Final_TritArko5Y_Ore, Final_PyerArko5Y_Ore, Final_MexaArko5Y_Ore, Final_IsoArko5Y_Ore, Final_NocxArko5Y_Ore, Final_ZydArko5Y_Ore, Final_MegaArko5Y_Ore, Final_MorphArko5Y_Ore As Double 'With Bonus, skill (no skill for vel/brut)
    Public Shared Base_TritArko10V_Ore, Base_PyerArko10V_Ore, Base_MexaArko10V_Ore, Base_IsoArko10V_Ore, Base_NocxArko10V_Ore, Base_ZydArko10V_Ore, Base_MegaArko10V_Ore, Base_MorphArko10V_Ore As Double 'Produced mindiff by minerals, ORE
    Public Shared Base_TritArko10Y_Ore, Base_PyerArko10Y_Ore, Base_MexaArko10Y_Ore, Base_IsoArko10Y_Ore, Base_NocxArko10Y_Ore, Base_ZydArko10Y_Ore, Base_MegaArko10Y_Ore, Base_MorphArko10Y_Ore As Double 'With yield level 10
    Public Shared Gros_TritArko10Y_Ore, Gros_PyerArko10Y_Ore, Gros_MexaArko10Y_Ore, Gros_IsoArko10Y_Ore, Gros_NocxArko10Y_Ore, Gros_ZydArko10Y_Ore, Gros_MegaArko10Y_Ore, Gros_MorphArko10Y_Ore As Double 'With Yield & Bonus (no skill for vel/brut)
    Public Shared Final_TritArko10Y_Ore, Final_PyerArko10Y_Ore, Final_MexaArko10Y_Ore, Final_IsoArko10Y_Ore, Final_NocxArko10Y_Ore, Final_ZydArko10Y_Ore, Final_MegaArko10Y_Ore, Final_MorphArko10Y_Ore As Double 'With Bonus, skill (no skill for vel/brut)
    Public Shared FinalArkoRef As Double 'Skill Ref
    Public Shared MRTrit_Arko, MRPyer_Arko, MRMexa_Arko, MRIso_Arko, MRNocx_Arko, MRZyd_Arko, MRMega_Arko, MRMorph_Arko As Double 'Pourrentage par ore pour les données M3 moteur

    Public Shared MMercoSkill As Byte 'Refining skill
    Public Shared Base_TritMercoV_Ore, Base_PyerMercoV_Ore, Base_MexaMercoV_Ore, Base_IsoMercoV_Ore, Base_NocxMercoV_Ore, Base_ZydMercoV_Ore, Base_MegaMercoV_Ore, Base_MorphMercoV_Ore As Double 'Produced mindiff by minerals, ORE
    Public Shared Base_TritMercoY_Ore, Base_PyerMercoY_Ore, Base_MexaMercoY_Ore, Base_IsoMercoY_Ore, Base_NocxMercoY_Ore, Base_ZydMercoY_Ore, Base_MegaMercoY_Ore, Base_MorphMercoY_Ore As Double 'With yield level 0
    Public Shared Gros_TritMercoY_Ore, Gros_PyerMercoY_Ore, Gros_MexaMercoY_Ore, Gros_IsoMercoY_Ore, Gros_NocxMercoY_Ore, Gros_ZydMercoY_Ore, Gros_MegaMercoY_Ore, Gros_MorphMercoY_Ore As Double 'With Yield & Bonus (no skill for vel/brut)
    Public Shared Final_TritMercoY_Ore, Final_PyerMercoY_Ore, Final_MexaMercoY_Ore, Final_IsoMercoY_Ore, Final_NocxMercoY_Ore, Final_ZydMercoY_Ore, Final_MegaMercoY_Ore, Final_MorphMercoY_Ore As Double 'With Bonus, skill (no skill for vel/brut)
    Public Shared Base_TritMerco5V_Ore, Base_PyerMerco5V_Ore, Base_MexaMerco5V_Ore, Base_IsoMerco5V_Ore, Base_NocxMerco5V_Ore, Base_ZydMerco5V_Ore, Base_MegaMerco5V_Ore, Base_MorphMerco5V_Ore As Double 'Produced mindiff by minerals, ORE
    Public Shared Base_TritMerco5Y_Ore, Base_PyerMerco5Y_Ore, Base_MexaMerco5Y_Ore, Base_IsoMerco5Y_Ore, Base_NocxMerco5Y_Ore, Base_ZydMerco5Y_Ore, Base_MegaMerco5Y_Ore, Base_MorphMerco5Y_Ore As Double 'With yield level 5
    Public Shared Gros_TritMerco5Y_Ore, Gros_PyerMerco5Y_Ore, Gros_MexaMerco5Y_Ore, Gros_IsoMerco5Y_Ore, Gros_NocxMerco5Y_Ore, Gros_ZydMerco5Y_Ore, Gros_MegaMerco5Y_Ore, Gros_MorphMerco5Y_Ore As Double 'With Yield & Bonus (no skill for vel/brut)
    Public Shared Final_TritMerco5Y_Ore, Final_PyerMerco5Y_Ore, Final_MexaMerco5Y_Ore, Final_IsoMerco5Y_Ore, Final_NocxMerco5Y_Ore, Final_ZydMerco5Y_Ore, Final_MegaMerco5Y_Ore, Final_MorphMerco5Y_Ore As Double 'With Bonus, skill (no skill for vel/brut)
    Public Shared Base_TritMerco10V_Ore, Base_PyerMerco10V_Ore, Base_MexaMerco10V_Ore, Base_IsoMerco10V_Ore, Base_NocxMerco10V_Ore, Base_ZydMerco10V_Ore, Base_MegaMerco10V_Ore, Base_MorphMerco10V_Ore As Double 'Produced mindiff by minerals, ORE
    Public Shared Base_TritMerco10Y_Ore, Base_PyerMerco10Y_Ore, Base_MexaMerco10Y_Ore, Base_IsoMerco10Y_Ore, Base_NocxMerco10Y_Ore, Base_ZydMerco10Y_Ore, Base_MegaMerco10Y_Ore, Base_MorphMerco10Y_Ore As Double 'With yield level 10
    Public Shared Gros_TritMerco10Y_Ore, Gros_PyerMerco10Y_Ore, Gros_MexaMerco10Y_Ore, Gros_IsoMerco10Y_Ore, Gros_NocxMerco10Y_Ore, Gros_ZydMerco10Y_Ore, Gros_MegaMerco10Y_Ore, Gros_MorphMerco10Y_Ore As Double 'With Yield & Bonus (no skill for vel/brut)
    Public Shared Final_TritMerco10Y_Ore, Final_PyerMerco10Y_Ore, Final_MexaMerco10Y_Ore, Final_IsoMerco10Y_Ore, Final_NocxMerco10Y_Ore, Final_ZydMerco10Y_Ore, Final_MegaMerco10Y_Ore, Final_MorphMerco10Y_Ore As Double 'With Bonus, skill (no skill for vel/brut)
    Public Shared FinalMercoRef As Double 'Skill Ref
    Public Shared MRTrit_Merco, MRPyer_Merco, MRMexa_Merco, MRIso_Merco, MRNocx_Merco, MRZyd_Merco, MRMega_Merco, MRMorph_Merco As Double 'Pourrentage par ore pour les données M3 moteur

    ''' <summary>
    ''' Every calculation reads and writes these same three fields. When two calculations run one
    ''' after the other, only the last one's values remain.
    ''' </summary>
    Public Shared FeeWaste, MoteurWasteCalculSM, BaseWasteY As Double 'Utilisé partout
    'Base data by refined minerals (Veld, Scor, Pyro, Plagio, Kern, Omber, Jaspet, Hemoret, Hedbe, Gneiss, Ochre, Spod, Krok, Bistot, Arko, Merco ORE) = 0% RW + 4% Waste
    'with TE/ME
    'RW, Racial rig bonus etc should be calculated later somewhere normal (*mult at the end)
    'With yield/quantity level 0 - 10. A bonus modifier and a skill modifier are added afterwards
    'REMEMBER : 0% Fee and Tax at 0% Cerno data!
    Public Shared MWTrit, MWPyer, MWMexa, MWNocx, MWIso, MWZyd, MWMega, MWMorph As Double
    ''' <summary>
    ''' The MW groups list Nocx before Iso. The Base_, Gros_, Final_, MR, Vol and Corp groups list
    ''' Iso before Nocx. When copying values between groups, match fields by name, never by their
    ''' position in a declaration line.
    ''' </summary>
    Public Shared MWTritVeld, MWPyerVeld, MWMexaVeld, MWNocxVeld, MWIsoVeld, MWZydVeld, MWMegaVeld, MWMorphVeld As Double
    Public Shared MWTritScor, MWPyerScor, MWMexaScor, MWNocxScor, MWIsoScor, MWZydScor, MWMegaScor, MWMorphScor As Double
    Public Shared MWTritPyro, MWPyerPyro, MWMexaPyro, MWNocxPyro, MWIsoPyro, MWZydPyro, MWMegaPyro, MWMorphPyro As Double
    Public Shared MWTritPlagio, MWPyerPlagio, MWMexaPlagio, MWNocxPlagio, MWIsoPlagio, MWZydPlagio, MWMegaPlagio, MWMorphPlagio As Double
    Public Shared MWTritKern, MWPyerKern, MWMexaKern, MWNocxKern, MWIsoKern, MWZydKern, MWMegaKern, MWMorphKern As Double
    Public Shared MWTritOmber, MWPyerOmber, MWMexaOmber, MWNocxOmber, MWIsoOmber, MWZydOmber, MWMegaOmber, MWMorphOmber As Double
    Public Shared MWTritJaspet, MWPyerJaspet, MWMexaJaspet, MWNocxJaspet, MWIsoJaspet, MWZydJaspet, MWMegaJaspet, MWMorphJaspet As Double
    Public Shared MWTritHemo, MWPyerHemo, MWMexaHemo, MWNocxHemo, MWIsoHemo, MWZydHemo, MWMegaHemo, MWMorphHemo As Double
    Public Shared MWTritHedbe, MWPyerHedbe, MWMexaHedbe, MWNocxHedbe, MWIsoHedbe, MWZydHedbe, MWMegaHedbe, MWMorphHedbe As Double
    Public Shared MWTritGneiss, MWPyerGneiss, MWMexaGneiss, MWNocxGneiss, MWIsoGneiss, MWZydGneiss, MWMegaGneiss, MWMorphGneiss As Double
    Public Shared MWTritOchre, MWPyerOchre, MWMexaOchre, MWNocxOchre, MWIsoOchre, MWZydOchre, MWMegaOchre, MWMorphOchre As Double
    Public Shared MWTritSpod, MWPyerSpod, MWMexaSpod, MWNocxSpod, MWIsoSpod, MWZydSpod, MWMegaSpod, MWMorphSpod As Double
    Public Shared MWTritCrok, MWPyerCrok, MWMexaCrok, MWNocxCrok, MWIsoCrok, MWZydCrok, MWMegaCrok, MWMorphCrok As Double
    Public Shared MWTritBistot, MWPyerBistot, MWMexaBistot, MWNocxBistot, MWIsoBistot, MWZydBistot, MWMegaBistot, MWMorphBistot As Double
    Public Shared MWTritArko, MWPyerArko, MWMexaArko, MWNocxArko, MWIsoArko, MWZydArko, MWMegaArko, MWMorphArko As Double
    Public Shared MWTritMerco, MWPyerMerco, MWMexaMerco, MWNocxMerco, MWIsoMerco, MWZydMerco, MWMegaMerco, MWMorphMerco As Double

    ''' <summary>
    ''' Nocx comes before Iso here as well, unlike the MR ratio groups above.
    ''' </summary>
    Public Shared MRTritTax_Ore, MRPyerTax_Ore, MRMexaTax_Ore, MRNocxTax_Ore, MRIsoTax_Ore, MRZydTax_Ore, MRMegaTax_Ore, MRMorphTax_Ore As Double

    ''' <summary>
    ''' Same pattern as the RT fields: one field per text, with no array or index, so adding a text
    ''' means declaring a new numbered field. ChoosedLang and LangPath are Strings too, because in
    ''' VB.NET every name in a declaration list takes the As type at its end.
    ''' </summary>
    Public Shared ChoosedLang, LangPath, lg1, lg2, lg3, lg4, lg5, lg6, lg7, lg8, lg9, lg10, lg11, lg12, lg13, lg14, lg15, lg16, lg17, lg18, lg19, lg20, lg21, lg22, lg23, lg24, lg25, lg26, lg27, lg28, lg29, lg30, lg31, lg32, lg33, lg34, lg35, lg36, lg37, lg38, lg39, lg40, lg41, lg42, lg43, lg44, lg45, lg46, lg47, lg48, lg49, lg50, lg51, lg52, lg53, lg54, lg55, lg56, lg57, lg58, lg59, lg60, lg61, lg62, lg63, lg64, lg65, lg66, lg67, lg68, lg69, lg70, lg71, lg72, lg73, lg74, lg75, lg76, lg77, lg78, lg79, lg80, lg81, lg82, lg83, lg84, lg85, lg86, lg87, lg88, lg89, lg90, lg91, lg92, lg93, lg94, lg95, lg96, lg97, lg98, lg99, lg100, lg101, lg102, lg103, lg104, lg105, lg106, lg107, lg108, lg109, lg110, lg111, lg112, lg113, lg114, lg115, lg116, lg117, lg118, lg119, lg120, lg121, lg122, lg123, lg124, lg125, lg126, lg127, lg128, lg129, lg130, lg131, lg132, lg133, lg134, lg135, lg136, lg137, lg138, lg139, lg140, lg141, lg142, lg143, lg144, lg145, lg146, lg147, lg148, lg149, lg150 As String

    ''' <summary>
    ''' The text that Lang loaded into the field lgN, for the forms that ask for it by number.
    ''' </summary>
    Public Shared Function lg(ByVal n As Integer) As String
        Return CStr(GetType(Var).GetField("lg" & n).GetValue(Nothing))
    End Function

    'Pour mes variables BDDs
    Public Shared dts As New DataSet 'pour fichier BDD standard
    ''' <summary>
    ''' Only dts and dts2 are created when the class is first used. Every other database object here
    ''' stays Nothing until assigned, and calling a member of one before then throws
    ''' NullReferenceException. Filling a table name that already exists in dts adds rows to it
    ''' instead of replacing them, or merges by primary key if one is set. Clear a table before
    ''' reloading it.
    ''' </summary>
    Public Shared cnx As OleDbConnection 'permet de se connecter à la base (dans mon cas : une bdd access)
    ''' <summary>
    ''' Running this command directly needs cnx to be open. The adapter's Fill, by contrast, opens a
    ''' closed connection and closes it again by itself, and leaves an already open one open.
    ''' </summary>
    Public Shared cmd As OleDbCommand ' permet de gérer les requêtes sql
    Public Shared dta As OleDbDataAdapter ' récupère les données de la base
    ''' <summary>
    ''' One query string is shared per database. A routine that sets sql and then calls another
    ''' routine that also sets it will find the second text there afterwards. Set it and run it
    ''' within the same step.
    ''' </summary>
    Public Shared sql As String 'requetes
    Public Shared dtt As DataTable 'pour parcourir les données de la base
    ''' <summary>
    ''' This holds a reference to a row in its table, not a copy. After the table is cleared or
    ''' refilled, it still points at the old, removed row.
    ''' </summary>
    Public Shared dtr As DataRow 'pour parcoir les donnés de la base
    Public Shared rownum As Integer
    ''' <summary>
    ''' The connection copies this string when it is built from it, so changing cnxstr later does
    ''' not move an existing cnx to another database.
    ''' </summary>
    Public Shared cnxstr As String 'chaine de connexion
    ''' <summary>
    ''' The builder derives insert, update and delete commands from dta's select command. It must be
    ''' attached to the adapter that ran that select. The select must return a primary key or a
    ''' unique column, or no update and delete commands are generated. After dta is given a
    ''' different select command, call RefreshSchema on the builder so its generated commands follow
    ''' it.
    ''' </summary>
    Public Shared cmdb As OleDbCommandBuilder

    ''' <summary>
    ''' The objects ending in 2 serve the save database and form a separate set from the ones above.
    ''' Keep each set together: an adapter, builder or command from one set used with the other
    ''' set's connection or DataSet reads or writes the other database.
    ''' </summary>
    Public Shared dts2 As New DataSet 'Pour la BDD sauvegardes
    ''' <summary>
    ''' This is a separate connection, so the save database can be opened and closed without
    ''' touching cnx.
    ''' </summary>
    Public Shared cnx2 As OleDbConnection 'permet de se connecter à la base (dans mon cas : une bdd access)
    Public Shared cmd2 As OleDbCommand ' permet de gérer les requêtes sql
    Public Shared dta2 As OleDbDataAdapter ' récupère les données de la base
    Public Shared sql2 As String 'requetes
    Public Shared dtt2 As DataTable 'pour parcourir les données de la base
    Public Shared dtr2 As DataRow 'pour parcoir les donnés de la base
    Public Shared rownum2 As Integer
    Public Shared cnxstr2 As String 'chaine de connexion
    Public Shared cmdb2 As OleDbCommandBuilder

End Class
