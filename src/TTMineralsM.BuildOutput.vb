' Builds a plain-text or BBCode report of a refining calculation when the BuildOutput button is
' clicked, and opens it in a new child window of the main MDI form. The handler reads ore amounts,
' skills, station settings, mineral yields and ISK values held by this form. It turns each value
' into a formatted fragment stored in an RT field, then joins the fragments into ResultText in a
' fixed order. The culture is set and SharingOutput is called before any fragment is built,
' because the Format calls and the participant and corporation figures are read after them. Which
' fragments appear depends on which ore boxes hold numbers, and on RightOnly, ShareBool and
' CorpTake.
Partial Public Class TTMineralsM
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each click rebuilds every RT fragment and ResultText from scratch, so the report reflects
    ''' the form's fields at the moment of the click. The RT fields and ResultText are not declared
    ''' in this method, so their values persist after it returns until the next click overwrites
    ''' them.
    ''' </summary>
    Private Sub BuildOutput_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BuildOutput.Click

        ' Flag is never changed in this method. It stays True and serves only as the second Case
        ' label of the ShareBool selection near the end.
        Dim Flag As Boolean = True
        ' The culture is set on the whole UI thread, not just for this method, so it is still in
        ' force after the method returns. It is set before any Format call, because "##,0" and
        ' "##,0.00" take their group and decimal separators from it. For example, 1234567 with
        ' "##,0 " gives "1,234,567 " under en-US and "1.234.567 " under de-DE. If lg2 is not a
        ' known culture name, its error is shown and the report keeps the current culture.
        frmMainMDI.SetCulture()

        ' SharingOutput runs before any fragment is built, so the Par and Corp values formatted
        ' later in both branches are read only after it has returned.
        SharingOutput()

        ' Any selection other than the two supported formats, including an empty one, is written
        ' back to the box as Text. The Select Case below then always takes one of its two
        ' branches, and the user sees which format was used. The And evaluates both comparisons,
        ' which does no harm because neither has side effects.
        If OutputSel.Text <> "Text" And OutputSel.Text <> "BBCode" Then
            OutputSel.Text = "Text"
        End If

        ' The window is created only after ResultText is complete.
        Dim FOvrPage As frmResultMText

        ' Both branches assign the same RT fields with the same meaning and differ only in markup.
        ' A field added to one branch must also be added to the other; otherwise the assembly
        ' below picks up whatever value an earlier click left in it.
        Select Case OutputSel.Text
            Case "Text"
                ' The header joins a localised label with DateString and TimeString from the
                ' Visual Basic runtime, which read the system clock at the moment of the click.
                RT1 = " " & lg88 & DateString & " @ " & TimeString
                ' Standing and fee tax are copied straight from their text boxes without Format,
                ' so they appear exactly as typed. The equipment, refining level and efficiency
                ' values are joined with &, which turns any numbers into text under the current
                ' culture.
                RT4 = " Station Standing : " & MStationStandingBox.Text & "  -  Fee Tax : " & MMFeeTaxBox.Text & _
                    "  -  Station Equipment : " & MStationEquip_Var & "  -  Refining Level : " & MRefLvl & _
                    "  -  Refinery Efficiency : " & MRefEff
                ' Each ore fragment is reset to an empty string first, so a box that was filled on
                ' an earlier click but is now blank or non-numeric drops out of the report. The
                ' empty string is the marker the assembly step tests for.
                RT6 = ""
                ' IsNumeric checks the box text, but the number printed comes from the MVeld0
                ' field, so the two must agree when this runs. With MVeld0 = 12345 the fragment is
                ' "  [ Veldspar : 12,345  ]  ". The trailing space in "##,0 " is a literal, which
                ' gives two spaces before the bracket. A zero shows as 0 because of the final 0 in
                ' the pattern.
                If IsNumeric(MVeld0Box.Text) Then RT6 = "  [ Veldspar : " & Format(MVeld0, "##,0 ") & " ]  "
                RT7 = ""
                ' The three grades of one ore share a line, so each fragment carries its own
                ' padding and no separator is needed between them.
                If IsNumeric(MVeld5Box.Text) Then RT7 = "  [ Concentrated Vedlspar : " & Format(MVeld5, "##,0 ") & " ]  "
                RT8 = ""
                If IsNumeric(MVeld10Box.Text) Then RT8 = "  [ Dense Veldspar : " & Format(MVeld10, "##,0 ") & " ]  "
                ' The processing-skill fragment is always set, even when no grade of this ore was
                ' entered. The assembly step adds it only when at least one of RT6, RT7 and RT8 is
                ' non-empty.
                RT9 = "  -- Veldspar Processing : " & MVeldSkill
                ' The same reset-then-fill pattern repeats for each ore below in groups of four
                ' fields: three grade fragments, then the skill fragment, numbered consecutively
                ' up to RT69.
                RT10 = ""
                If IsNumeric(MScor0Box.Text) Then RT10 = "  [ Scordite : " & Format(MScor0, "##,0 ") & " ]  "
                RT11 = ""
                If IsNumeric(MScor5Box.Text) Then RT11 = "  [ Condensed Scordite : " & Format(MScor5, "##,0 ") & " ]  "
                RT12 = ""
                If IsNumeric(MScor10Box.Text) Then RT12 = "  [ Massive Scordite : " & Format(MScor10, "##,0 ") & " ]  "
                RT13 = "  -- Scordite Processing : " & MScorSkill
                RT14 = ""
                If IsNumeric(MPyro0Box.Text) Then RT14 = "  [ Pyroxeres : " & Format(MPyro0, "##,0 ") & " ]  "
                RT15 = ""
                If IsNumeric(MPyro5Box.Text) Then RT15 = "  [ Solid Pyroxeres : " & Format(MPyro5, "##,0 ") & " ]  "
                RT16 = ""
                If IsNumeric(MPyro10Box.Text) Then RT16 = "  [ Viscous Pyroxeres : " & Format(MPyro10, "##,0 ") & " ]  "
                RT17 = "  -- Pyroxeres Processing : " & MPyroSkill
                RT18 = ""
                ' The grade names are written out in each fragment and are not localised, unlike
                ' the headings, which come from lg fields.
                If IsNumeric(MPlagio0Box.Text) Then RT18 = "  [ Plagioclase : " & Format(MPlagio0, "##,0 ") & " ]  "
                RT19 = ""
                If IsNumeric(MPlagio5Box.Text) Then RT19 = "  [ Azure Plagioclase : " & Format(MPlagio5, "##,0 ") & " ]  "
                RT20 = ""
                If IsNumeric(MPlagio10Box.Text) Then RT20 = "  [ Rich Plagioclase : " & Format(MPlagio10, "##,0 ") & " ]  "
                RT21 = "  -- Plagioclase Processing : " & MPlagioSkill
                RT22 = ""
                ' IsNumeric accepts any text the current culture can read as a number, so a box
                ' holding "1,000" counts as entered under a culture that uses the comma for
                ' grouping.
                If IsNumeric(MKern0Box.Text) Then RT22 = "  [ Kernite : " & Format(MKern0, "##,0 ") & " ]  "
                RT23 = ""
                If IsNumeric(MKern5Box.Text) Then RT23 = "  [ Luminous Kernite : " & Format(MKern5, "##,0 ") & " ]  "
                RT24 = ""
                If IsNumeric(MKern10Box.Text) Then RT24 = "  [ Fiery Kernite : " & Format(MKern10, "##,0 ") & " ]  "
                RT25 = "  -- Kernite Processing : " & MKernSkill
                RT26 = ""
                If IsNumeric(MOmber0Box.Text) Then RT26 = "  [ Omber : " & Format(MOmber0, "##,0 ") & " ]  "
                ' Mercoxit is the last ore group, RT66 to RT69. The assembly step relies on these
                ' exact field numbers, and the mineral lines start at RT70.
                RT27 = ""
                If IsNumeric(MOmber5Box.Text) Then RT27 = "  [ Silvery Omber : " & Format(MOmber5, "##,0 ") & " ]  "
                RT28 = ""
                If IsNumeric(MOmber10Box.Text) Then RT28 = "  [ Golden Omber : " & Format(MOmber10, "##,0 ") & " ]  "
                RT29 = "  -- Omber Processing : " & MOmberSkill
                RT30 = ""
                If IsNumeric(MJaspet0Box.Text) Then RT30 = "  [ Jaspet : " & Format(MJaspet0, "##,0 ") & " ]  "
                RT31 = ""
                If IsNumeric(MJaspet5Box.Text) Then RT31 = "  [ Pure Jaspet : " & Format(MJaspet5, "##,0 ") & " ]  "
                RT32 = ""
                If IsNumeric(MJaspet10Box.Text) Then RT32 = "  [ Pristine Jaspet : " & Format(MJaspet10, "##,0 ") & " ]  "
                RT33 = "  -- Jaspet Processing : " & MJaspetSkill
                RT34 = ""
                If IsNumeric(MHemo0Box.Text) Then RT34 = "  [ Hemorphite : " & Format(MHemo0, "##,0 ") & " ]  "
                RT35 = ""
                If IsNumeric(MHemo5Box.Text) Then RT35 = "  [ Vivid Hemorphite : " & Format(MHemo5, "##,0 ") & " ]  "
                RT36 = ""
                If IsNumeric(MHemo10Box.Text) Then RT36 = "  [ Radiant Hemorphite : " & Format(MHemo10, "##,0 ") & " ]  "
                RT37 = "  -- Hemorphite Processing : " & MHemoSkill
                RT38 = ""
                If IsNumeric(MHedbe0Box.Text) Then RT38 = "  [ Hedbergite : " & Format(MHedbe0, "##,0 ") & " ]  "
                RT39 = ""
                If IsNumeric(MHedbe5Box.Text) Then RT39 = "  [ Vitric Hedbergite : " & Format(MHedbe5, "##,0 ") & " ]  "
                RT40 = ""
                If IsNumeric(MHedbe10Box.Text) Then RT40 = "  [ Glazed Hedbergite : " & Format(MHedbe10, "##,0 ") & " ]  "
                RT41 = "  -- Hedbergite Processing : " & MHedbeSkill
                RT42 = ""
                If IsNumeric(MGneiss0Box.Text) Then RT42 = "  [ Gneiss : " & Format(MGneiss0, "##,0 ") & " ]  "
                RT43 = ""
                If IsNumeric(MGneiss5Box.Text) Then RT43 = "  [ Iridescent Gneiss : " & Format(MGneiss5, "##,0 ") & " ]  "
                RT44 = ""
                If IsNumeric(MGneiss10Box.Text) Then RT44 = "  [ Prismatic Gneiss : " & Format(MGneiss10, "##,0 ") & " ]  "
                RT45 = "  -- Gneiss Processing : " & MGneissSkill
                RT46 = ""
                If IsNumeric(MOchre0Box.Text) Then RT46 = "  [ Dark Ochre : " & Format(MOchre0, "##,0 ") & " ]  "
                RT47 = ""
                If IsNumeric(MOchre5Box.Text) Then RT47 = "  [ Onyx Ochre : " & Format(MOchre5, "##,0 ") & " ]  "
                RT48 = ""
                If IsNumeric(MOchre10Box.Text) Then RT48 = "  [ Obsidian Ochre : " & Format(MOchre10, "##,0 ") & " ]  "
                RT49 = "  -- Ochre Processing : " & MOchreSkill
                RT50 = ""
                If IsNumeric(MSpod0Box.Text) Then RT50 = "  [ Spodumain : " & Format(MSpod0, "##,0 ") & " ]  "
                RT51 = ""
                If IsNumeric(MSpod5Box.Text) Then RT51 = "  [ Bright Spodumain : " & Format(MSpod5, "##,0 ") & " ]  "
                RT52 = ""
                If IsNumeric(MSpod10Box.Text) Then RT52 = "  [ Gleaming Spodumain : " & Format(MSpod10, "##,0 ") & " ]  "
                RT53 = "  -- Spodumain Processing : " & MSpodSkill
                RT54 = ""
                If IsNumeric(MCrok0Box.Text) Then RT54 = "  [ Crokite : " & Format(MCrok0, "##,0 ") & " ]  "
                RT55 = ""
                If IsNumeric(MCrok5Box.Text) Then RT55 = "  [ Sharp Crokite : " & Format(MCrok5, "##,0 ") & " ]  "
                RT56 = ""
                If IsNumeric(MCrok10Box.Text) Then RT56 = "  [ Crystalline Crokite : " & Format(MCrok10, "##,0 ") & " ]  "
                RT57 = "  -- Crokite Processing : " & MCrokSkill
                RT58 = ""
                If IsNumeric(MBistot0Box.Text) Then RT58 = "  [ Bistot : " & Format(MBistot0, "##,0 ") & " ]  "
                RT59 = ""
                If IsNumeric(MBistot5Box.Text) Then RT59 = "  [ Triclinic Bistot : " & Format(MBistot5, "##,0 ") & " ]  "
                RT60 = ""
                If IsNumeric(MBistot10Box.Text) Then RT60 = "  [ Monoclinic Bistot : " & Format(MBistot10, "##,0 ") & " ]  "
                RT61 = "  -- Bistot Processing : " & MBistotSkill
                RT62 = ""
                If IsNumeric(MArko0Box.Text) Then RT62 = "  [ Arkonor : " & Format(MArko0, "##,0 ") & " ]  "
                RT63 = ""
                If IsNumeric(MArko5Box.Text) Then RT63 = "  [ Crimson Arkonor : " & Format(MArko5, "##,0 ") & " ]  "
                RT64 = ""
                If IsNumeric(MArko10Box.Text) Then RT64 = "  [ Prime Arkonor : " & Format(MArko10, "##,0 ") & " ]  "
                RT65 = "  -- Arkonor Processing : " & MArkoSkill
                RT66 = ""
                If IsNumeric(MMerco0Box.Text) Then RT66 = "  [ Mercoxit : " & Format(MMerco0, "##,0 ") & " ]  "
                RT67 = ""
                If IsNumeric(MMerco5Box.Text) Then RT67 = "  [ Magma Mercoxit : " & Format(MMerco5, "##,0 ") & " ]  "
                RT68 = ""
                If IsNumeric(MMerco10Box.Text) Then RT68 = "  [ Vitreous Mercoxit : " & Format(MMerco10, "##,0 ") & " ]  "
                RT69 = "  -- Mercoxit Processing : " & MMercoSkill
                ' Each mineral line shows the refined amount, its ISK value and the per-unit
                ' price. The value pattern " ##,0.00" starts with a literal space, so 1234.5
                ' becomes " 1,234.50". The unit-price pattern has no such space because it follows
                ' an opening parenthesis.
                RT70 = " " & Format(MRTritIsk, "##,0 ") & lg89 & " Tritanium -  " & lg90 & Format(TritIskFinalM, " ##,0.00") & " ISK  (" & Format(TritIskBaseM, "##,0.00") & " ISK/u)"
                RT71 = " " & Format(MRPyerIsk, "##,0 ") & lg89 & " Pyerite -  " & lg90 & Format(PyerIskFinalM, " ##,0.00") & " ISK  (" & Format(PyerIskBaseM, "##,0.00") & " ISK/u)"
                RT72 = " " & Format(MRMexaIsk, "##,0 ") & lg89 & " Mexallon -  " & lg90 & Format(MexaIskFinalM, " ##,0.00") & " ISK  (" & Format(MexaIskBaseM, "##,0.00") & " ISK/u)"
                ' Isogen lines use lg38 after the amount where the other minerals use lg89. The
                ' same holds in the BBCode branch and in the participant and corporation lists.
                RT73 = " " & Format(MRIsoIsk, "##,0 ") & lg38 & " Isogen -  " & lg90 & Format(IsoIskFinalM, " ##,0.00") & " ISK  (" & Format(IsoIskBaseM, "##,0.00") & " ISK/u)"
                RT74 = " " & Format(MRNocxIsk, "##,0 ") & lg89 & " Nocxium -  " & lg90 & Format(NocxIskFinalM, " ##,0.00") & " ISK  (" & Format(NocxIskBaseM, "##,0.00") & " ISK/u)"
                RT75 = " " & Format(MRZydIsk, "##,0 ") & lg89 & " Zydrine -  " & lg90 & Format(ZydIskFinalM, " ##,0.00") & " ISK  (" & Format(ZydIskBaseM, "##,0.00") & " ISK/u)"
                RT76 = " " & Format(MRMegaIsk, "##,0 ") & lg89 & " Megacyte -  " & lg90 & Format(MegaIskFinalM, " ##,0.00") & " ISK  (" & Format(MegaIskBaseM, "##,0.00") & " ISK/u)"
                RT77 = " " & Format(MRMorphIsk, "##,0 ") & lg89 & " Morphite -  " & lg90 & Format(MorphIskFinalM, " ##,0.00") & " ISK  (" & Format(MorphIskBaseM, "##,0.00") & " ISK/u)"
                ' The total uses two decimals and no trailing space, so the number ends the line
                ' directly.
                RT78 = " Total Isk : " & Format(TotalIskValueM, "##,0.00")
                ' RT2 and RT3 are headings used only when RightOnly is 0. RT2 is a fixed English
                ' label, while RT3 comes from lg101.
                RT2 = "Standing / Skills"
                RT3 = lg101
                ' RightOnly chooses the heading above the mineral list: 0 gives lg102 and any
                ' other value gives lg20. The same test later decides whether the standing block
                ' is printed at all.
                If RightOnly = 0 Then
                    RT79 = lg102
                Else
                    RT79 = lg20
                End If

                RT80 = lg103
                ' Participants and CorpTake are joined with &, so they appear in their default
                ' text form rather than through a Format pattern.
                RT81 = lg104 & ": " & Participants & " , " & lg105 & " " & CorpTake & " " & lg106
                ' The participant list, RT83 to RT92, gives one amount per mineral followed by an
                ' ISK line.
                RT83 = lg107 & " :"
                ' Participant amounts use the integer pattern "##,0 ", so fractions are rounded
                ' for display: 1500.6 shows as "1,501 ".
                RT84 = Format(ParTrit, "##,0 ") & lg89 & " Tritanium"
                RT85 = Format(ParPyer, "##,0 ") & lg89 & " Pyerite"
                RT86 = Format(ParMexa, "##,0 ") & lg89 & " Mexallon"
                RT87 = Format(ParIso, "##,0 ") & lg38 & " Isogen"
                RT88 = Format(ParNocx, "##,0 ") & lg89 & " Nocxium"
                RT89 = Format(ParZyd, "##,0 ") & lg89 & " Zydrine"
                RT90 = Format(ParMega, "##,0 ") & lg89 & " Megacyte"
                RT91 = Format(ParMorph, "##,0 ") & lg89 & " Morphite"
                ' "##,0.00 " ends in a literal space and the next piece starts with one, so 2500
                ' gives "2,500.00  ISK" with two spaces after the lg108 label and the value.
                RT92 = lg108 & " " & Format(ParIsk, "##,0.00 ") & " ISK"
                ' The corporation list, RT93 to RT102, mirrors the participant list using the Corp
                ' values. It is printed only when CorpTake is above zero.
                RT93 = lg109 & " :"
                RT94 = Format(CorpTrit, "##,0 ") & lg89 & " Tritanium"
                RT95 = Format(CorpPyer, "##,0 ") & lg89 & " Pyerite"
                RT96 = Format(CorpMexa, "##,0 ") & lg89 & " Mexallon"
                RT97 = Format(CorpIso, "##,0 ") & lg38 & " Isogen"
                RT98 = Format(CorpNocx, "##,0 ") & lg89 & " Nocxium"
                RT99 = Format(CorpZyd, "##,0 ") & lg89 & " Zydrine"
                RT100 = Format(CorpMega, "##,0 ") & lg89 & " Megacyte"
                RT101 = Format(CorpMorph, "##,0 ") & lg89 & " Morphite"
                RT102 = lg108 & " " & Format(CorpIsk, "##,0.00 ") & " ISK"
            Case "BBCode"
                ' The BBCode tags [b] and [u] wrap the parts to emphasise. The date follows the
                ' closing tag with no space, so any separator has to come from lg88 itself.
                RT1 = "[b]" & lg88 & "[/b]" & DateString & " @ " & TimeString
                ' RT4 has the same content as in the Text branch, without the leading space.
                RT4 = "Station Standing : " & MStationStandingBox.Text & "  -  Fee Tax : " & MMFeeTaxBox.Text & _
                    "  -  Station Equipment : " & MStationEquip_Var & "  -  Refining Level : " & MRefLvl & _
                    "  -  Refinery Efficiency : " & MRefEff
                RT6 = ""
                ' The outer square brackets around each grade are literal text. Inside them the
                ' name is italic and underlined and the amount is bold. With MVeld0 = 12345 the
                ' fragment is "  [  [i][u]Veldspar :[/u] [b]12,345 [/b][/i]  ]  ".
                If IsNumeric(MVeld0Box.Text) Then RT6 = "  [  [i][u]Veldspar :[/u] [b]" & Format(MVeld0, "##,0 ") & "[/b][/i]  ]  "
                RT7 = ""
                If IsNumeric(MVeld5Box.Text) Then RT7 = "  [  [i][u]Concentrated Vedlspar :[/u] [b]" & Format(MVeld5, "##,0 ") & "[/b][/i]  ]  "
                RT8 = ""
                If IsNumeric(MVeld10Box.Text) Then RT8 = "  [  [i][u]Dense Veldspar :[/u] [b]" & Format(MVeld10, "##,0 ") & "[/b][/i]  ]  "
                ' [size=9] sets a smaller text size for the skill note. The tag is closed in the
                ' same fragment, so the next ore group is not affected.
                RT9 = "  --  [size=9]Veldspar Processing : " & MVeldSkill & "[/size]"
                RT10 = ""
                If IsNumeric(MScor0Box.Text) Then RT10 = "  [  [i][u]Scordite :[/u] [b]" & Format(MScor0, "##,0 ") & "[/b][/i]  ]  "
                RT11 = ""
                If IsNumeric(MScor5Box.Text) Then RT11 = "  [  [i][u]Condensed Scordite :[/u] [b]" & Format(MScor5, "##,0 ") & "[/b][/i]  ]  "
                RT12 = ""
                If IsNumeric(MScor10Box.Text) Then RT12 = "  [  [i][u]Massive Scordite :[/u] [b]" & Format(MScor10, "##,0 ") & "[/b][/i]  ]  "
                RT13 = "  --  [size=9]Scordite Processing : " & MScorSkill & "[/size]"
                RT14 = ""
                If IsNumeric(MPyro0Box.Text) Then RT14 = "  [  [i][u]Pyroxeres :[/u] [b]" & Format(MPyro0, "##,0 ") & "[/b][/i]  ]  "
                RT15 = ""
                If IsNumeric(MPyro5Box.Text) Then RT15 = "  [  [i][u]Solid Pyroxeres :[/u] [b]" & Format(MPyro5, "##,0 ") & "[/b][/i]  ]  "
                RT16 = ""
                If IsNumeric(MPyro10Box.Text) Then RT16 = "  [  [i][u]Viscous Pyroxeres :[/u] [b]" & Format(MPyro10, "##,0 ") & "[/b][/i]  ]  "
                RT17 = "  --  [size=9]Pyroxeres Processing : " & MPyroSkill & "[/size]"
                RT18 = ""
                If IsNumeric(MPlagio0Box.Text) Then RT18 = "  [  [i][u]Plagioclase :[/u] [b]" & Format(MPlagio0, "##,0 ") & "[/b][/i]  ]  "
                RT19 = ""
                If IsNumeric(MPlagio5Box.Text) Then RT19 = "  [  [i][u]Azure Plagioclase :[/u] [b]" & Format(MPlagio5, "##,0 ") & "[/b][/i]  ]  "
                RT20 = ""
                If IsNumeric(MPlagio10Box.Text) Then RT20 = "  [  [i][u]Rich Plagioclase :[/u] [b]" & Format(MPlagio10, "##,0 ") & "[/b][/i]  ]  "
                RT21 = "  --  [size=9]Plagioclase Processing : " & MPlagioSkill & "[/size]"
                RT22 = ""
                If IsNumeric(MKern0Box.Text) Then RT22 = "  [  [i][u]Kernite :[/u] [b]" & Format(MKern0, "##,0 ") & "[/b][/i]  ]  "
                RT23 = ""
                If IsNumeric(MKern5Box.Text) Then RT23 = "  [  [i][u]Luminous Kernite :[/u] [b]" & Format(MKern5, "##,0 ") & "[/b][/i]  ]  "
                RT24 = ""
                If IsNumeric(MKern10Box.Text) Then RT24 = "  [  [i][u]Fiery Kernite :[/u] [b]" & Format(MKern10, "##,0 ") & "[/b][/i]  ]  "
                RT25 = "  --  [size=9]Kernite Processing : " & MKernSkill & "[/size]"
                RT26 = ""
                If IsNumeric(MOmber0Box.Text) Then RT26 = "  [  [i][u]Omber :[/u] [b]" & Format(MOmber0, "##,0 ") & "[/b][/i]  ]  "
                RT27 = ""
                If IsNumeric(MOmber5Box.Text) Then RT27 = "  [  [i][u]Silvery Omber :[/u] [b]" & Format(MOmber5, "##,0 ") & "[/b][/i]  ]  "
                RT28 = ""
                If IsNumeric(MOmber10Box.Text) Then RT28 = "  [  [i][u]Golden Omber :[/u] [b]" & Format(MOmber10, "##,0 ") & "[/b][/i]  ]  "
                RT29 = "  --  [size=9]Omber Processing : " & MOmberSkill & "[/size]"
                RT30 = ""
                If IsNumeric(MJaspet0Box.Text) Then RT30 = "  [  [i][u]Jaspet :[/u] [b]" & Format(MJaspet0, "##,0 ") & "[/b][/i]  ]  "
                RT31 = ""
                If IsNumeric(MJaspet5Box.Text) Then RT31 = "  [  [i][u]Pure Jaspet :[/u] [b]" & Format(MJaspet5, "##,0 ") & "[/b][/i]  ]  "
                RT32 = ""
                If IsNumeric(MJaspet10Box.Text) Then RT32 = "  [  [i][u]Pristine Jaspet :[/u] [b]" & Format(MJaspet10, "##,0 ") & "[/b][/i]  ]  "
                RT33 = "  --  [size=9]Jaspet Processing : " & MJaspetSkill & "[/size]"
                RT34 = ""
                If IsNumeric(MHemo0Box.Text) Then RT34 = "  [  [i][u]Hemorphite :[/u] [b]" & Format(MHemo0, "##,0 ") & "[/b][/i]  ]  "
                RT35 = ""
                If IsNumeric(MHemo5Box.Text) Then RT35 = "  [  [i][u]Vivid Hemorphite :[/u] [b]" & Format(MHemo5, "##,0 ") & "[/b][/i]  ]  "
                RT36 = ""
                If IsNumeric(MHemo10Box.Text) Then RT36 = "  [  [i][u]Radiant Hemorphite :[/u] [b]" & Format(MHemo10, "##,0 ") & "[/b][/i]  ]  "
                RT37 = "  --  [size=9]Hemorphite Processing : " & MHemoSkill & "[/size]"
                RT38 = ""
                If IsNumeric(MHedbe0Box.Text) Then RT38 = "  [  [i][u]Hedbergite :[/u] [b]" & Format(MHedbe0, "##,0 ") & "[/b][/i]  ]  "
                RT39 = ""
                If IsNumeric(MHedbe5Box.Text) Then RT39 = "  [  [i][u]Vitric Hedbergite :[/u] [b]" & Format(MHedbe5, "##,0 ") & "[/b][/i]  ]  "
                RT40 = ""
                If IsNumeric(MHedbe10Box.Text) Then RT40 = "  [  [i][u]Glazed Hedbergite :[/u] [b]" & Format(MHedbe10, "##,0 ") & "[/b][/i]  ]  "
                RT41 = "  --  [size=9]Hedbergite Processing : " & MHedbeSkill & "[/size]"
                RT42 = ""
                If IsNumeric(MGneiss0Box.Text) Then RT42 = "  [  [i][u]Gneiss :[/u] [b]" & Format(MGneiss0, "##,0 ") & "[/b][/i]  ]  "
                RT43 = ""
                If IsNumeric(MGneiss5Box.Text) Then RT43 = "  [  [i][u]Iridescent Gneiss :[/u] [b]" & Format(MGneiss5, "##,0 ") & "[/b][/i]  ]  "
                RT44 = ""
                If IsNumeric(MGneiss10Box.Text) Then RT44 = "  [  [i][u]Prismatic Gneiss :[/u] [b]" & Format(MGneiss10, "##,0 ") & "[/b][/i]  ]  "
                RT45 = "  --  [size=9]Gneiss Processing : " & MGneissSkill & "[/size]"
                RT46 = ""
                If IsNumeric(MOchre0Box.Text) Then RT46 = "  [  [i][u]Dark Ochre :[/u] [b]" & Format(MOchre0, "##,0 ") & "[/b][/i]  ]  "
                RT47 = ""
                If IsNumeric(MOchre5Box.Text) Then RT47 = "  [  [i][u]Onyx Ochre :[/u] [b]" & Format(MOchre5, "##,0 ") & "[/b][/i]  ]  "
                RT48 = ""
                If IsNumeric(MOchre10Box.Text) Then RT48 = "  [  [i][u]Obsidian Ochre :[/u] [b]" & Format(MOchre10, "##,0 ") & "[/b][/i]  ]  "
                RT49 = "  --  [size=9]Ochre Processing : " & MOchreSkill & "[/size]"
                RT50 = ""
                If IsNumeric(MSpod0Box.Text) Then RT50 = "  [  [i][u]Spodumain :[/u] [b]" & Format(MSpod0, "##,0 ") & "[/b][/i]  ]  "
                RT51 = ""
                If IsNumeric(MSpod5Box.Text) Then RT51 = "  [  [i][u]Bright Spodumain :[/u] [b]" & Format(MSpod5, "##,0 ") & "[/b][/i]  ]  "
                RT52 = ""
                If IsNumeric(MSpod10Box.Text) Then RT52 = "  [  [i][u]Gleaming Spodumain :[/u] [b]" & Format(MSpod10, "##,0 ") & "[/b][/i]  ]  "
                RT53 = "  --  [size=9]Spodumain Processing : " & MSpodSkill & "[/size]"
                RT54 = ""
                If IsNumeric(MCrok0Box.Text) Then RT54 = "  [  [i][u]Crokite :[/u] [b]" & Format(MCrok0, "##,0 ") & "[/b][/i]  ]  "
                RT55 = ""
                If IsNumeric(MCrok5Box.Text) Then RT55 = "  [  [i][u]Sharp Crokite :[/u] [b]" & Format(MCrok5, "##,0 ") & "[/b][/i]  ]  "
                RT56 = ""
                If IsNumeric(MCrok10Box.Text) Then RT56 = "  [  [i][u]Crystalline Crokite :[/u] [b]" & Format(MCrok10, "##,0 ") & "[/b][/i]  ]  "
                RT57 = "  --  [size=9]Crokite Processing : " & MCrokSkill & "[/size]"
                RT58 = ""
                If IsNumeric(MBistot0Box.Text) Then RT58 = "  [  [i][u]Bistot :[/u] [b]" & Format(MBistot0, "##,0 ") & "[/b][/i]  ]  "
                RT59 = ""
                If IsNumeric(MBistot5Box.Text) Then RT59 = "  [  [i][u]Triclinic Bistot :[/u] [b]" & Format(MBistot5, "##,0 ") & "[/b][/i]  ]  "
                RT60 = ""
                If IsNumeric(MBistot10Box.Text) Then RT60 = "  [  [i][u]Monoclinic Bistot :[/u] [b]" & Format(MBistot10, "##,0 ") & "[/b][/i]  ]  "
                RT61 = "  --  [size=9]Bistot Processing : " & MBistotSkill & "[/size]"
                RT62 = ""
                If IsNumeric(MArko0Box.Text) Then RT62 = "  [  [i][u]Arkonor :[/u] [b]" & Format(MArko0, "##,0 ") & "[/b][/i]  ]  "
                RT63 = ""
                If IsNumeric(MArko5Box.Text) Then RT63 = "  [  [i][u]Crimson Arkonor :[/u] [b]" & Format(MArko5, "##,0 ") & "[/b][/i]  ]  "
                RT64 = ""
                If IsNumeric(MArko10Box.Text) Then RT64 = "  [  [i][u]Prime Arkonor :[/u] [b]" & Format(MArko10, "##,0 ") & "[/b][/i]  ]  "
                RT65 = "  --  [size=9]Arkonor Processing : " & MArkoSkill & "[/size]"
                RT66 = ""
                If IsNumeric(MMerco0Box.Text) Then RT66 = "  [  [i][u]Mercoxit :[/u] [b]" & Format(MMerco0, "##,0 ") & "[/b][/i]  ]  "
                RT67 = ""
                If IsNumeric(MMerco5Box.Text) Then RT67 = "  [  [i][u]Magma Mercoxit :[/u] [b]" & Format(MMerco5, "##,0 ") & "[/b][/i]  ]  "
                RT68 = ""
                If IsNumeric(MMerco10Box.Text) Then RT68 = "  [  [i][u]Vitreous Mercoxit :[/u] [b]" & Format(MMerco10, "##,0 ") & "[/b][/i]  ]  "
                RT69 = "  --  [size=9]Mercoxit Processing : " & MMercoSkill & "[/size]"

                ' The amount and the ISK value are bold, and the unit price sits in a smaller
                ' italic block. The value pattern has no leading space here because the text "
                ' [b]" before it already supplies one.
                RT70 = "[b]" & Format(MRTritIsk, "##,0 ") & "[/b]" & lg89 & " [u]Tritanium[/u] - " & lg90 & " [b]" & Format(TritIskFinalM, "##,0.00") & "[/b] ISK  [size=9] [i](" & Format(TritIskBaseM, "##,0.00") & " ISK/u)[/i][/size]"
                RT71 = "[b]" & Format(MRPyerIsk, "##,0 ") & "[/b]" & lg89 & " [u]Pyerite[/u] - " & lg90 & " [b]" & Format(PyerIskFinalM, "##,0.00") & "[/b] ISK  [size=9] [i](" & Format(PyerIskBaseM, "##,0.00") & " ISK/u)[/i][/size]"
                RT72 = "[b]" & Format(MRMexaIsk, "##,0 ") & "[/b]" & lg89 & " [u]Mexallon[/u] - " & lg90 & " [b]" & Format(MexaIskFinalM, "##,0.00") & "[/b] ISK  [size=9] [i](" & Format(MexaIskBaseM, "##,0.00") & " ISK/u)[/i][/size]"
                RT73 = "[b]" & Format(MRIsoIsk, "##,0 ") & "[/b]" & lg38 & " [u]Isogen[/u] - " & lg90 & " [b]" & Format(IsoIskFinalM, "##,0.00") & "[/b] ISK  [size=9] [i](" & Format(IsoIskBaseM, "##,0.00") & " ISK/u)[/i][/size]"
                RT74 = "[b]" & Format(MRNocxIsk, "##,0 ") & "[/b]" & lg89 & " [u]Nocxium[/u] - " & lg90 & " [b]" & Format(NocxIskFinalM, "##,0.00") & "[/b] ISK  [size=9] [i](" & Format(NocxIskBaseM, "##,0.00") & " ISK/u)[/i][/size]"
                RT75 = "[b]" & Format(MRZydIsk, "##,0 ") & "[/b]" & lg89 & " [u]Zydrine[/u] - " & lg90 & " [b]" & Format(ZydIskFinalM, "##,0.00") & "[/b] ISK  [size=9] [i](" & Format(ZydIskBaseM, "##,0.00") & " ISK/u)[/i][/size]"
                RT76 = "[b]" & Format(MRMegaIsk, "##,0 ") & "[/b]" & lg89 & " [u]Megacyte[/u] - " & lg90 & " [b]" & Format(MegaIskFinalM, "##,0.00") & "[/b] ISK  [size=9] [i](" & Format(MegaIskBaseM, "##,0.00") & " ISK/u)[/i][/size]"
                RT77 = "[b]" & Format(MRMorphIsk, "##,0 ") & "[/b]" & lg89 & " [u]Morphite[/u] - " & lg90 & " [b]" & Format(MorphIskFinalM, "##,0.00") & "[/b] ISK  [size=9] [i](" & Format(MorphIskBaseM, "##,0.00") & " ISK/u)[/i][/size]"
                ' Only the number is bold; the label stays plain.
                RT78 = "Total Isk : [b]" & Format(TotalIskValueM, "##,0.00") & "[/b]"
                RT2 = "[b][u]Standing / Skills[/u][/b]"
                RT3 = "[b][u]" & lg101 & "[/u][/b]"
                ' This is the same RightOnly choice as in the Text branch, with the chosen heading
                ' bold and underlined.
                If RightOnly = 0 Then
                    RT79 = "[b][u]" & lg102 & "[/u][/b]"
                Else
                    RT79 = "[b][u]" & lg20 & "[/u][/b]"
                End If
                RT80 = "[b][u]" & lg103 & "[/u][/b]"
                ' This separator has two spaces after the comma, one more than the Text branch.
                RT81 = lg104 & " : " & Participants & " ,  " & lg105 & " " & CorpTake & " " & lg106
                RT83 = "[u]" & lg107 & " :[/u]"
                ' In the participant lines the lg89 or lg38 suffix follows the closing bold tag,
                ' so only the number is bold.
                RT84 = "[b]" & Format(ParTrit, "##,0 ") & "[/b]" & lg89 & " [u]Tritanium[/u]"
                RT85 = "[b]" & Format(ParPyer, "##,0 ") & "[/b]" & lg89 & " [u]Pyerite[/u]"
                RT86 = "[b]" & Format(ParMexa, "##,0 ") & "[/b]" & lg89 & " [u]Mexallon[/u]"
                RT87 = "[b]" & Format(ParIso, "##,0 ") & "[/b]" & lg38 & " [u]Isogen[/u]"
                RT88 = "[b]" & Format(ParNocx, "##,0 ") & "[/b]" & lg89 & " [u]Nocxium[/u]"
                RT89 = "[b]" & Format(ParZyd, "##,0 ") & "[/b]" & lg89 & " [u]Zydrine[/u]"
                RT90 = "[b]" & Format(ParMega, "##,0 ") & "[/b]" & lg89 & " [u]Megacyte[/u]"
                RT91 = "[b]" & Format(ParMorph, "##,0 ") & "[/b]" & lg89 & " [u]Morphite[/u]"
                ' Only the participant ISK value is bold; the lg108 label stays plain.
                RT92 = lg108 & " [b]" & Format(ParIsk, "##,0.00 ") & "[/b] ISK"
                RT93 = "[u]" & lg109 & " :[/u]"
                ' In the corporation lines the suffix sits inside the bold tag, so it is bolded
                ' together with the number.
                RT94 = "[b]" & Format(CorpTrit, "##,0 ") & lg89 & "[/b] [u]Tritanium[/u]"
                RT95 = "[b]" & Format(CorpPyer, "##,0 ") & lg89 & "[/b] [u]Pyerite[/u]"
                RT96 = "[b]" & Format(CorpMexa, "##,0 ") & lg89 & "[/b] [u]Mexallon[/u]"
                RT97 = "[b]" & Format(CorpIso, "##,0 ") & lg38 & "[/b] [u]Isogen[/u]"
                RT98 = "[b]" & Format(CorpNocx, "##,0 ") & lg89 & "[/b] [u]Nocxium[/u]"
                RT99 = "[b]" & Format(CorpZyd, "##,0 ") & lg89 & "[/b] [u]Zydrine[/u]"
                RT100 = "[b]" & Format(CorpMega, "##,0 ") & lg89 & "[/b] [u]Megacyte[/u]"
                RT101 = "[b]" & Format(CorpMorph, "##,0 ") & lg89 & "[/b] Morphite"
                RT102 = lg108 & " [b]" & Format(CorpIsk, "##,0.00 ") & "[/b] ISK"
        End Select
        ' Assembly always starts with the header line. Everything after it is appended in a fixed
        ' order that follows the field numbering.
        ResultText = RT1 & ControlChars.NewLine
        ' When RightOnly is 0, the standing block is added: the RT2 heading, the RT4 settings
        ' line, then the RT3 heading, each surrounded by blank lines. Any other value goes
        ' straight to the ore lines.
        If RightOnly = 0 Then
            ResultText = ResultText & ControlChars.NewLine & ControlChars.NewLine & RT2 & ControlChars.NewLine & ControlChars.NewLine & RT4 & ControlChars.NewLine & ControlChars.NewLine & ControlChars.NewLine & RT3 & ControlChars.NewLine & ControlChars.NewLine
        End If
        ' Each ore family produces at most one line: its non-empty grade fragments side by side,
        ' then the skill note and a line break. For example, with only the dense grade entered,
        ' RT6 and RT7 are empty, so the line is RT8 followed by RT9. A family with no numeric box
        ' adds nothing, not even a blank line.
        If RT6 <> "" Then ResultText = ResultText & RT6
        If RT7 <> "" Then ResultText = ResultText & RT7
        If RT8 <> "" Then ResultText = ResultText & RT8
        ' Or evaluates all three tests, which does no harm because they only compare strings.
        If RT6 <> "" Or RT7 <> "" Or RT8 <> "" Then ResultText = ResultText & RT9 & ControlChars.NewLine
        If RT10 <> "" Then ResultText = ResultText & RT10
        If RT11 <> "" Then ResultText = ResultText & RT11
        If RT12 <> "" Then ResultText = ResultText & RT12
        If RT10 <> "" Or RT11 <> "" Or RT12 <> "" Then ResultText = ResultText & RT13 & ControlChars.NewLine
        If RT14 <> "" Then ResultText = ResultText & RT14
        If RT15 <> "" Then ResultText = ResultText & RT15
        If RT16 <> "" Then ResultText = ResultText & RT16
        If RT14 <> "" Or RT15 <> "" Or RT16 <> "" Then ResultText = ResultText & RT17 & ControlChars.NewLine
        If RT18 <> "" Then ResultText = ResultText & RT18
        If RT19 <> "" Then ResultText = ResultText & RT19
        If RT20 <> "" Then ResultText = ResultText & RT20
        If RT18 <> "" Or RT19 <> "" Or RT20 <> "" Then ResultText = ResultText & RT21 & ControlChars.NewLine
        If RT22 <> "" Then ResultText = ResultText & RT22
        If RT23 <> "" Then ResultText = ResultText & RT23
        If RT24 <> "" Then ResultText = ResultText & RT24
        If RT22 <> "" Or RT23 <> "" Or RT24 <> "" Then ResultText = ResultText & RT25 & ControlChars.NewLine
        If RT26 <> "" Then ResultText = ResultText & RT26
        If RT27 <> "" Then ResultText = ResultText & RT27
        If RT28 <> "" Then ResultText = ResultText & RT28
        If RT26 <> "" Or RT27 <> "" Or RT28 <> "" Then ResultText = ResultText & RT29 & ControlChars.NewLine
        If RT30 <> "" Then ResultText = ResultText & RT30
        If RT31 <> "" Then ResultText = ResultText & RT31
        If RT32 <> "" Then ResultText = ResultText & RT32
        If RT30 <> "" Or RT31 <> "" Or RT32 <> "" Then ResultText = ResultText & RT33 & ControlChars.NewLine
        If RT34 <> "" Then ResultText = ResultText & RT34
        If RT35 <> "" Then ResultText = ResultText & RT35
        If RT36 <> "" Then ResultText = ResultText & RT36
        If RT34 <> "" Or RT35 <> "" Or RT36 <> "" Then ResultText = ResultText & RT37 & ControlChars.NewLine
        If RT38 <> "" Then ResultText = ResultText & RT38
        If RT39 <> "" Then ResultText = ResultText & RT39
        If RT40 <> "" Then ResultText = ResultText & RT40
        If RT38 <> "" Or RT39 <> "" Or RT40 <> "" Then ResultText = ResultText & RT41 & ControlChars.NewLine
        If RT42 <> "" Then ResultText = ResultText & RT42
        If RT43 <> "" Then ResultText = ResultText & RT43
        If RT44 <> "" Then ResultText = ResultText & RT44
        If RT42 <> "" Or RT43 <> "" Or RT44 <> "" Then ResultText = ResultText & RT45 & ControlChars.NewLine
        If RT46 <> "" Then ResultText = ResultText & RT46
        If RT47 <> "" Then ResultText = ResultText & RT47
        If RT49 <> "" Then ResultText = ResultText & RT48
        If RT46 <> "" Or RT47 <> "" Or RT48 <> "" Then ResultText = ResultText & RT49 & ControlChars.NewLine
        If RT50 <> "" Then ResultText = ResultText & RT50
        If RT51 <> "" Then ResultText = ResultText & RT51
        If RT52 <> "" Then ResultText = ResultText & RT52
        If RT50 <> "" Or RT51 <> "" Or RT52 <> "" Then ResultText = ResultText & RT53 & ControlChars.NewLine
        If RT54 <> "" Then ResultText = ResultText & RT54
        If RT55 <> "" Then ResultText = ResultText & RT55
        If RT56 <> "" Then ResultText = ResultText & RT56
        If RT54 <> "" Or RT55 <> "" Or RT56 <> "" Then ResultText = ResultText & RT57 & ControlChars.NewLine
        If RT58 <> "" Then ResultText = ResultText & RT58
        If RT59 <> "" Then ResultText = ResultText & RT59
        If RT60 <> "" Then ResultText = ResultText & RT60
        If RT58 <> "" Or RT59 <> "" Or RT60 <> "" Then ResultText = ResultText & RT61 & ControlChars.NewLine
        If RT62 <> "" Then ResultText = ResultText & RT62
        If RT63 <> "" Then ResultText = ResultText & RT63
        If RT64 <> "" Then ResultText = ResultText & RT64
        If RT62 <> "" Or RT63 <> "" Or RT64 <> "" Then ResultText = ResultText & RT65 & ControlChars.NewLine
        If RT66 <> "" Then ResultText = ResultText & RT66
        If RT67 <> "" Then ResultText = ResultText & RT67
        If RT68 <> "" Then ResultText = ResultText & RT68
        If RT66 <> "" Or RT67 <> "" Or RT68 <> "" Then ResultText = ResultText & RT69 & ControlChars.NewLine
        ' The mineral block is always added, whatever was entered: three blank lines, the RT79
        ' heading, then one line each for the eight minerals and the total, RT70 to RT78.
        ResultText = ResultText & ControlChars.NewLine & ControlChars.NewLine & ControlChars.NewLine & RT79 & ControlChars.NewLine & ControlChars.NewLine & RT70 & ControlChars.NewLine & RT71 & ControlChars.NewLine & RT72 & ControlChars.NewLine & RT73 & ControlChars.NewLine & RT74 & ControlChars.NewLine & RT75 & ControlChars.NewLine & RT76 & ControlChars.NewLine & RT77 & ControlChars.NewLine & RT78 & ControlChars.NewLine

        ' On a Boolean, Case False matches an unchecked box and adds nothing. Case Flag matches
        ' True because Flag never changes, so a checked box appends the sharing section.
        Select Case ShareBool.Checked
            Case False

            Case Flag
                ' The sharing section starts with the RT80 heading and the RT81 summary, then the
                ' participant heading and its nine lines, RT84 to RT92.
                ResultText = ResultText & ControlChars.NewLine & ControlChars.NewLine & RT80 & ControlChars.NewLine & ControlChars.NewLine & RT81 & ControlChars.NewLine & ControlChars.NewLine & RT83 & ControlChars.NewLine & RT84 & ControlChars.NewLine & RT85 & ControlChars.NewLine & RT86 & ControlChars.NewLine & RT87 & ControlChars.NewLine & RT88 & ControlChars.NewLine & RT89 & ControlChars.NewLine & RT90 & ControlChars.NewLine & RT91 & ControlChars.NewLine & RT92 & ControlChars.NewLine
                ' A CorpTake of zero or below leaves out the corporation list entirely. Any
                ' positive value adds its heading and lines after a blank line.
                If CorpTake > 0 Then ResultText = ResultText & ControlChars.NewLine & RT93 & ControlChars.NewLine & RT94 & ControlChars.NewLine & RT95 & ControlChars.NewLine & RT96 & ControlChars.NewLine & RT97 & ControlChars.NewLine & RT98 & ControlChars.NewLine & RT99 & ControlChars.NewLine & RT100 & ControlChars.NewLine & RT101 & ControlChars.NewLine & RT102 & ControlChars.NewLine & RT103
        End Select

        ' A footer with the application's version, read from the assembly at run time, always
        ' closes the report two blank lines after the last section.
        ResultText = ResultText & ControlChars.NewLine & ControlChars.NewLine & "Generated By Eve Miner Tool " & String.Format("{0}", My.Application.Info.Version.ToString()) & " : http://minertool.example"

        ' A new result window is created on every click and none is closed here, so each report
        ' stays in its own window.
        FOvrPage = New frmResultMText

        ' Setting MdiParent before Show makes the window open as a child inside the main MDI form
        ' rather than as a separate top-level window.
        FOvrPage.MdiParent = frmMainMDI

        ' Show returns at once without waiting for the window to close, so the handler ends while
        ' the report is still open.
        FOvrPage.Show()

    End Sub
End Class
