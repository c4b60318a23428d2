' Handles the options and persisted data of the TTMineralsM form: tooltip display, language
' choice, loading and saving form values, and splitting a refining result between a corp share and
' participants. Loading reads row 0 of the shared table dtt into both the on-screen boxes and the
' byte fields used elsewhere. Saving writes the boxes back into row 0 of "tblData" in dts, pushes
' the change through the adapter dta, and reloads so that dtt points at the fresh table. The
' language menu hands off to frmMainMDI for loading and culture, then relabels this form through
' LangMM and TooltipSet. SharingOutput reads the MR*_Ore totals and TotalIskValueM, so they must
' be computed before it is called.
Partial Public Class TTMineralsM
    Inherits System.Windows.Forms.Form

   ''' <summary>
   ''' Sets tooltip texts only while MMShowTT is checked; when it is unchecked the old texts stay
   ''' attached and are only hidden through ToolTip.Active. Option and skill boxes get localized lg
   ''' strings. The three ore boxes per mineral (suffixes 0, 5 and 10) get fixed English variant
   ''' names that do not change with the language. Because the texts are read from the lg fields at
   ''' call time, this must run again after any language reload.
   ''' </summary>
   Sub TooltipSet()
      If MMShowTT.Checked = True Then
            ToolTip.SetToolTip(Me.MStationStandingBox, lg55)
            ToolTip.SetToolTip(Me.MStationEquipBox, lg56)
            ToolTip.SetToolTip(Me.MRefLvlBox, lg57)
            ToolTip.SetToolTip(Me.MRefEffBox, lg58)
            ToolTip.SetToolTip(Me.MResetButton, lg54)
            ToolTip.SetToolTip(Me.MRefineButton, lg60)
            ToolTip.SetToolTip(Me.gboxResultWindowM, lg62)
            ToolTip.SetToolTip(Me.MVeldSkillBox, lg64)
            ToolTip.SetToolTip(Me.MScorSkillBox, lg65)
            ToolTip.SetToolTip(Me.MPyroSkillBox, lg66)
            ToolTip.SetToolTip(Me.MPlagioSkillBox, lg67)
            ToolTip.SetToolTip(Me.MKernSkillBox, lg68)
            ToolTip.SetToolTip(Me.MOmberSkillBox, lg69)
            ToolTip.SetToolTip(Me.MJaspetSkillBox, lg70)
            ToolTip.SetToolTip(Me.MHemoSkillBox, lg71)
            ToolTip.SetToolTip(Me.MHedbeSkillBox, lg72)
            ToolTip.SetToolTip(Me.MGneissSkillBox, lg73)
            ToolTip.SetToolTip(Me.MOchreSkillBox, lg74)
            ToolTip.SetToolTip(Me.MSpodSkillBox, lg75)
            ToolTip.SetToolTip(Me.MCrokSkillBox, lg76)
            ToolTip.SetToolTip(Me.MBistotSkillBox, lg77)
            ToolTip.SetToolTip(Me.MArkoSkillBox, lg78)
            ToolTip.SetToolTip(Me.MMercoSkillBox, lg79)
            ToolTip.SetToolTip(Me.MVeld0Box, "Veldspar")
            ToolTip.SetToolTip(Me.MVeld5Box, "Concentrated Veldspar")
            ToolTip.SetToolTip(Me.MVeld10Box, "Dense Veldspar")
            ToolTip.SetToolTip(Me.MScor0Box, "Scordite")
            ToolTip.SetToolTip(Me.MScor5Box, "Condensed Scordite")
            ToolTip.SetToolTip(Me.MScor10Box, "Massive Scordite")
            ToolTip.SetToolTip(Me.MPyro0Box, "Pyroxeres")
            ToolTip.SetToolTip(Me.MPyro5Box, "Solid Pyroxeres")
            ToolTip.SetToolTip(Me.MPyro10Box, "Viscous Pyroxeres")
            ToolTip.SetToolTip(Me.MPlagio0Box, "Plagioclase")
            ToolTip.SetToolTip(Me.MPlagio5Box, "Azure Plagioclase")
            ToolTip.SetToolTip(Me.MPlagio10Box, "Rich Plagioclase")
            ToolTip.SetToolTip(Me.MKern0Box, "Kernite")
            ToolTip.SetToolTip(Me.MKern5Box, "Luminous Kernite")
            ToolTip.SetToolTip(Me.MKern10Box, "Fiery Kernite")
            ToolTip.SetToolTip(Me.MOmber0Box, "Omber")
            ToolTip.SetToolTip(Me.MOmber5Box, "Silvery Omber")
            ToolTip.SetToolTip(Me.MOmber10Box, "Golden Omber")
            ToolTip.SetToolTip(Me.MJaspet0Box, "Jaspet")
            ToolTip.SetToolTip(Me.MJaspet5Box, "Pure Jaspet")
            ToolTip.SetToolTip(Me.MJaspet10Box, "Pristine Jaspet")
            ToolTip.SetToolTip(Me.MHemo0Box, "Hemorphite")
            ToolTip.SetToolTip(Me.MHemo5Box, "Vivid Hemorphite")
            ToolTip.SetToolTip(Me.MHemo10Box, "Radiant Hemorphite")
            ToolTip.SetToolTip(Me.MHedbe0Box, "Hedbergite")
            ToolTip.SetToolTip(Me.MHedbe5Box, "Vitric Hedbergite")
            ToolTip.SetToolTip(Me.MHedbe10Box, "Glazed Hedbergite")
            ToolTip.SetToolTip(Me.MGneiss0Box, "Gneiss")
            ToolTip.SetToolTip(Me.MGneiss5Box, "Iridscent Gneiss")
            ToolTip.SetToolTip(Me.MGneiss10Box, "Prismatic Gneiss")
            ToolTip.SetToolTip(Me.MOchre0Box, "Dark Ochre")
            ToolTip.SetToolTip(Me.MOchre5Box, "Onyx Ochre")
            ToolTip.SetToolTip(Me.MOchre10Box, "Obsidian Ochre")
            ToolTip.SetToolTip(Me.MSpod0Box, "Spodumain")
            ToolTip.SetToolTip(Me.MSpod5Box, "Bright Spodumain")
            ToolTip.SetToolTip(Me.MSpod10Box, "Gleaming Spodumain")
            ToolTip.SetToolTip(Me.MCrok0Box, "Crokite")
            ToolTip.SetToolTip(Me.MCrok5Box, "Sharp Crokite")
            ToolTip.SetToolTip(Me.MCrok10Box, "Crystalline Crokite")
            ToolTip.SetToolTip(Me.MBistot0Box, "Bistot")
            ToolTip.SetToolTip(Me.MBistot5Box, "Triclinic Bistot")
            ToolTip.SetToolTip(Me.MBistot10Box, "Monoclinic Bistot")
            ToolTip.SetToolTip(Me.MArko0Box, "Arkonor")
            ToolTip.SetToolTip(Me.MArko5Box, "Crimson Arkonor")
            ToolTip.SetToolTip(Me.MArko10Box, "Prime Arkonor")
            ToolTip.SetToolTip(Me.MMerco0Box, "Mercoxit")
            ToolTip.SetToolTip(Me.MMerco5Box, "Magma Mercoxit")
            ToolTip.SetToolTip(Me.MMerco10Box, "Vitreous Mercoxit")
            ToolTip.SetToolTip(Me.MMFeeTaxBox, lg85)
            ToolTip.SetToolTip(Me.ButonCalculIsk, lg63)
         End If
   End Sub

   ''' <summary>
   ''' Keeps the two menu items mutually exclusive and mirrors the choice in MMToolTip. LoadConfig
   ''' reads the same choice back from "cfgToolTipMM".
   ''' </summary>
   Private Sub MMShowTT_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MMShowTT.Click
      ToolTip.Active = True
      ' The check is set before TooltipSet is called, because TooltipSet does nothing unless
      ' MMShowTT is checked.
      MMShowTT.Checked = True
      MMHideTT.Checked = False
      TooltipSet()
      MMToolTip = True
   End Sub

   Private Sub MMHideTT_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MMHideTT.Click
      ToolTip.Active = False
      MMShowTT.Checked = False
      MMHideTT.Checked = True
      ' With MMShowTT just unchecked, TooltipSet makes no changes here. Hiding relies only on
      ' ToolTip.Active being False.
      TooltipSet()
      MMToolTip = False
   End Sub
   ''' <summary>
   ''' The dialog opens in the "lang" folder under the program's start path and accepts one existing
   ''' .emt file. On OK, ChoosedLang takes the full file path. Any exception is shown in a message
   ''' box instead of leaving the handler. The reload steps below then run whether the dialog was
   ''' confirmed, cancelled or failed. After a cancel, frmMainMDI.Lang() runs with the ChoosedLang
   ''' already set.
   ''' </summary>
   Private Sub LanguagesToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LanguagesToolStripMenuItem.Click
      Dim StartPath As String = Application.StartupPath.ToString & "\lang\"
      Try
         With frmMainMDI.odlgTextFile
            .CheckFileExists = True
            .CheckPathExists = True
            .DefaultExt = "emt"
            .DereferenceLinks = True
            .Filter = "Lang Files (*.emt)|*.emt"
            .Multiselect = False
            .RestoreDirectory = True
            .ShowHelp = True
            .ShowReadOnly = False
            .ReadOnlyChecked = False
            .InitialDirectory = StartPath
            .Title = lg81
            .ValidateNames = True
            If .ShowDialog = Windows.Forms.DialogResult.OK Then
               Try
                  ChoosedLang = .FileName
               Catch ex As Exception
                  Throw ex
               End Try
            End If
         End With
      Catch ex As Exception
         MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, frmMainMDI.Text)
      End Try
      Call frmMainMDI.Lang()
      ' This runs after frmMainMDI.Lang(), so lg2 is read after that call. If lg2 is not a valid
      ' culture name, its error is shown and the culture is kept. The new culture changes how this
      ' thread formats and parses numbers in CStr, CDec and similar conversions.
      frmMainMDI.SetCulture()
      ' LangMM and then TooltipSet run after the main form has loaded the language. This lets this
      ' form's captions and tooltips pick up the new lg values.
      Call LangMM()
      Call TooltipSet()
   End Sub
   ''' <summary>
   ''' Requires dtt to hold at least one row. Only the tooltip flag, the language path and the two
   ''' menu checks are set here. The flag decides which of the pair is checked, so exactly one is
   ''' checked afterwards.
   ''' </summary>
   Private Sub LoadConfig()
      MMToolTip = CBool(dtt.Rows(0).Item("cfgToolTipMM"))
      ChoosedLang = CStr(dtt.Rows(0).Item("cfgLang"))
      If MMToolTip = True Then
         MMHideTT.Checked = False
         MMShowTT.Checked = True
      Else
         MMShowTT.Checked = False
         MMHideTT.Checked = True
      End If
   End Sub
   Private Sub SaveConfigurationToolStripMenuItem_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveConfigurationToolStripMenuItem.Click
      ' The main form's configuration is saved first. SaveDataMM then writes this form's values
      ' and reloads dts, replacing dtt.
      Call frmMainMDI.SaveConfig()
      Call SaveDataMM()
   End Sub
   ''' <summary>
   ''' Reads every value from row 0 of dtt. A null cell would make the conversions throw. The text
   ''' boxes receive the stored values as text. The same columns are converted again into byte
   ''' fields, so the calculation does not depend on parsing the boxes.
   ''' </summary>
   Public Sub LoadDataMM()
            TritIskBaseBoxM.Text = CStr(dtt.Rows(0).Item("TritIsk"))
            PyerIskBaseBoxM.Text = CStr(dtt.Rows(0).Item("PyerIsk"))
            MexaIskBaseBoxM.Text = CStr(dtt.Rows(0).Item("MexaIsk"))
            IsoIskBaseBoxM.Text = CStr(dtt.Rows(0).Item("IsoIsk"))
            NocxIskBaseBoxM.Text = CStr(dtt.Rows(0).Item("NocxIsk"))
            ZydIskBaseBoxM.Text = CStr(dtt.Rows(0).Item("ZydIsk"))
            MegaIskBaseBoxM.Text = CStr(dtt.Rows(0).Item("MegaIsk"))
            MorphIskBaseBoxM.Text = CStr(dtt.Rows(0).Item("MorphIsk"))
            ' The standing box takes a decimal, unlike the other option boxes, which take text.
            MStationStandingBox.Value = CDec(dtt.Rows(0).Item("skStanding"))
            MRefLvlBox.Text = CStr(dtt.Rows(0).Item("skRefLvl"))
            MRefEffBox.Text = CStr(dtt.Rows(0).Item("skRefEff"))

            OutputSel.Text = CStr(dtt.Rows(0).Item("skOutputSel"))

            MVeldSkillBox.Text = CStr(dtt.Rows(0).Item("skVeldspar"))
            MScorSkillBox.Text = CStr(dtt.Rows(0).Item("skScordite"))
            MPyroSkillBox.Text = CStr(dtt.Rows(0).Item("skPyroxeres"))
            MPlagioSkillBox.Text = CStr(dtt.Rows(0).Item("skPlagioclase"))
            MKernSkillBox.Text = CStr(dtt.Rows(0).Item("skKernite"))
            MOmberSkillBox.Text = CStr(dtt.Rows(0).Item("skOmber"))
            MJaspetSkillBox.Text = CStr(dtt.Rows(0).Item("skJaspet"))
            MHemoSkillBox.Text = CStr(dtt.Rows(0).Item("skHemorphite"))
            MHedbeSkillBox.Text = CStr(dtt.Rows(0).Item("skHedbergite"))
            MGneissSkillBox.Text = CStr(dtt.Rows(0).Item("skGneiss"))
            MOchreSkillBox.Text = CStr(dtt.Rows(0).Item("skDarkOchre"))
            MSpodSkillBox.Text = CStr(dtt.Rows(0).Item("skSpodumain"))
            MCrokSkillBox.Text = CStr(dtt.Rows(0).Item("skCrokite"))
            MBistotSkillBox.Text = CStr(dtt.Rows(0).Item("skBistot"))
            MArkoSkillBox.Text = CStr(dtt.Rows(0).Item("skArkonor"))
            MMercoSkillBox.Text = CStr(dtt.Rows(0).Item("skMercoxit"))

            ' _____________________________Convert to AppVar

            MRefLvl = CByte(dtt.Rows(0).Item("skRefLvl"))
            MRefEff = CByte(dtt.Rows(0).Item("skRefEff"))

            MVeldSkill = CByte(dtt.Rows(0).Item("skVeldspar"))
            MScorSkill = CByte(dtt.Rows(0).Item("skScordite"))
            MPyroSkill = CByte(dtt.Rows(0).Item("skPyroxeres"))
            MPlagioSkill = CByte(dtt.Rows(0).Item("skPlagioclase"))
            MKernSkill = CByte(dtt.Rows(0).Item("skKernite"))
            MOmberSkill = CByte(dtt.Rows(0).Item("skOmber"))
            MJaspetSkill = CByte(dtt.Rows(0).Item("skJaspet"))
            MHemoSkill = CByte(dtt.Rows(0).Item("skHemorphite"))
            MHedbeSkill = CByte(dtt.Rows(0).Item("skHedbergite"))
            MGneissSkill = CByte(dtt.Rows(0).Item("skGneiss"))
            MOchreSkill = CByte(dtt.Rows(0).Item("skDarkOchre"))
            MSpodSkill = CByte(dtt.Rows(0).Item("skSpodumain"))
            MCrokSkill = CByte(dtt.Rows(0).Item("skCrokite"))
            MBistotSkill = CByte(dtt.Rows(0).Item("skBistot"))
            MArkoSkill = CByte(dtt.Rows(0).Item("skArkonor"))
            MMercoSkill = CByte(dtt.Rows(0).Item("skMercoxit"))

            ' The box text is compared with the number 5 by converting it to a number. The
            ' efficiency box is only ever enabled here, never disabled. For example, a level of 3
            ' leaves it in whatever state it already had.
            If (MRefLvlBox.Text = 5) Then
            MRefEffBox.Enabled = True
            End If
   End Sub
   ''' <summary>
   ''' Writes to dts rather than dtt, but both refer to the same "tblData" table until the reload at
   ''' the end. Numeric boxes store .Value, and the option and skill boxes store .Text.
   ''' </summary>
   Sub SaveDataMM()
            dtr = dts.Tables("tblData").Rows(0)

            dtr.Item("TritIsk") = TritIskBaseBoxM.Value
            dtr.Item("PyerIsk") = PyerIskBaseBoxM.Value
            dtr.Item("MexaIsk") = MexaIskBaseBoxM.Value
            dtr.Item("IsoIsk") = IsoIskBaseBoxM.Value
            dtr.Item("NocxIsk") = NocxIskBaseBoxM.Value
            dtr.Item("ZydIsk") = ZydIskBaseBoxM.Value
            dtr.Item("MegaIsk") = MegaIskBaseBoxM.Value
            dtr.Item("MorphIsk") = MorphIskBaseBoxM.Value

            dtr.Item("skStanding") = MStationStandingBox.Value
            dtr.Item("skRefLvl") = MRefLvlBox.Text
            dtr.Item("skRefEff") = MRefEffBox.Text

            dtr.Item("skOutputSel") = OutputSel.Text

            dtr.Item("skVeldspar") = MVeldSkillBox.Text
            dtr.Item("skScordite") = MScorSkillBox.Text
            dtr.Item("skPyroxeres") = MPyroSkillBox.Text
            dtr.Item("skPlagioclase") = MPlagioSkillBox.Text
            dtr.Item("skKernite") = MKernSkillBox.Text
            dtr.Item("skOmber") = MOmberSkillBox.Text
            dtr.Item("skJaspet") = MJaspetSkillBox.Text
            dtr.Item("skHemorphite") = MHemoSkillBox.Text
            dtr.Item("skHedbergite") = MHedbeSkillBox.Text
            dtr.Item("skGneiss") = MGneissSkillBox.Text
            dtr.Item("skDarkOchre") = MOchreSkillBox.Text
            dtr.Item("skSpodumain") = MSpodSkillBox.Text
            dtr.Item("skCrokite") = MCrokSkillBox.Text
            dtr.Item("skBistot") = MBistotSkillBox.Text
            dtr.Item("skArkonor") = MArkoSkillBox.Text
            dtr.Item("skMercoxit") = MMercoSkillBox.Text

            ' The command builder must exist before Update, because it creates the update command
            ' for the adapter from its select command. Without it, Update has no command for the
            ' changed row.
            cmdb = New OleDb.OleDbCommandBuilder(dta)
            dta.Update(dts, "tblData")
            ' Clear and Fill reload the table from the data source. dtt is then reassigned, so
            ' later reads of dtt go through dts as it is after the reload.
            dts.Clear()
            dta.Fill(dts, "tblData")
            dtt = dts.Tables("tblData")
   End Sub
   Private Sub ShareBool_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ShareBool.CheckedChanged
      ' bool is always True, so the second case matches a checked box. The corp-take and
      ' participant controls, with their labels, are enabled only while sharing is checked.
      Dim bool = True
      Select Case ShareBool.Checked
         Case False
            CorpTakeBox.Enabled = False
            ParticipantsBox.Enabled = False
            lblCorpTake.Enabled = False
            lblMembers.Enabled = False
         Case bool
            CorpTakeBox.Enabled = True
            ParticipantsBox.Enabled = True
            lblCorpTake.Enabled = True
            lblMembers.Enabled = True
      End Select
   End Sub
   ''' <summary>
   ''' CorpTake is a percentage taken off the top, and what remains is divided evenly by
   ''' Participants. For example, with MRTrit_Ore = 1000, CorpTake = 10 and Participants = 3:
   ''' CorpTrit = 100, RestTrit = 900, ParTrit = 300. No rounding is done here. All results go into
   ''' class fields for other code to display.
   ''' </summary>
   Sub SharingOutput()
      CorpTake = CorpTakeBox.Value
      Participants = ParticipantsBox.Value

      ' The division by 100 comes before the multiplication. A CorpTake of 100 gives the corp the
      ' whole amount and leaves a rest of zero.
      CorpTrit = MRTrit_Ore / 100 * CorpTake
      CorpPyer = MRPyer_Ore / 100 * CorpTake
      CorpMexa = MRMexa_Ore / 100 * CorpTake
      CorpNocx = MRNocx_Ore / 100 * CorpTake
      CorpIso = MRIso_Ore / 100 * CorpTake
      CorpZyd = MRZyd_Ore / 100 * CorpTake
      CorpMega = MRMega_Ore / 100 * CorpTake
      CorpMorph = MRMorph_Ore / 100 * CorpTake
      CorpIsk = TotalIskValueM / 100 * CorpTake

      RestTrit = MRTrit_Ore - CorpTrit
      RestPyer = MRPyer_Ore - CorpPyer
      RestMexa = MRMexa_Ore - CorpMexa
      RestNocx = MRNocx_Ore - CorpNocx
      RestIso = MRIso_Ore - CorpIso
      RestZyd = MRZyd_Ore - CorpZyd
      RestMega = MRMega_Ore - CorpMega
      RestMorph = MRMorph_Ore - CorpMorph
      RestIsk = TotalIskValueM - CorpIsk


      ' Each share divides by Participants as read from ParticipantsBox. The box's allowed range
      ' decides whether zero can reach this division.
      ParTrit = RestTrit / Participants
      ParPyer = RestPyer / Participants
      ParMexa = RestMexa / Participants
      ParNocx = RestNocx / Participants
      ParIso = RestIso / Participants
      ParZyd = RestZyd / Participants
      ParMega = RestMega / Participants
      ParMorph = RestMorph / Participants
      ParIsk = RestIsk / Participants


   End Sub

End Class
