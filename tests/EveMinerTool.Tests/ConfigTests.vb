''' <summary>
''' Checks that settings made in one start of the program are stored and come back in the next: the
''' language file, the minerals window and the ice window. Other tests cover language files that are
''' refused, name an unknown culture or have been moved, and a second copy started beside a running
''' one. Start answers the language file dialog with its language argument, where Nothing cancels,
''' and fresh:=False starts over what the previous start stored.
''' </summary>
Public Class ConfigTests

    ''' <summary>
    ''' Reads a column from the first row of the stored tblData table, where the saved language path
    ''' is kept.
    ''' </summary>
    Private Shared Function Stored(ByVal column As String) As Object
        Return StoredTable("tblData").Rows(0)(column)
    End Function

    ''' <summary>
    ''' Runs once answering the language dialog with LangFile and once cancelling it.
    ''' </summary>
    <Theory>
    <InlineData(True)>
    <InlineData(False)>
    Public Sub FirstRunAsksForLanguageSavesChoiceAndNextStartAsksNothing(ByVal choose As Boolean)
        Dim Main As frmMainMDI = Start(language:=If(choose, LangFile, Nothing))
        Assert.Equal(1, FileDialogs)
        Assert.Empty(Messages)
        ' Cancelling keeps the English file beside the program.
        Dim Expected As String = If(choose, LangFile, Folder & "\lang\lang-en.emt")
        ' The saved path is the chosen one, or the English default after a cancel.
        Assert.Equal(Expected, Stored("cfgLang"))
        ' lg1 holds line one of the loaded file, the header the refusal test alters.
        Assert.Equal("LangFile for EMT1.4", lg1)
        ' The culture comes out as en-US once the file has been loaded.
        Run(Sub() Assert.Equal("en-US", Threading.Thread.CurrentThread.CurrentCulture.Name))

        ' A second start over the stored data asks nothing, reloads the saved path and still shows
        ' English menu text.
        Main = Start(fresh:=False)
        Assert.Equal(0, FileDialogs)
        Assert.Equal(Expected, ChoosedLang)
        Assert.Equal("About", Main.AboutToolStripMenuItem1.Text)
    End Sub

    <Fact>
    Public Sub LanguageFileWithWrongFirstLineIsRefused()
        ' A file whose line one carries the EMT1.3 header is refused with one message, and the
        ' menus stay in English.
        Dim Main As frmMainMDI = Start(language:=LangFileWith(1, "LangFile for EMT1.3"))
        Assert.Equal({"Incorrect Lang File"}, Messages)
        Assert.Equal("Check for new version", Main.CheckForNewVersionToolStripMenuItem.Text)
    End Sub

    <Fact>
    Public Sub LanguageFileWithUnknownCultureKeepsTheCurrentOne()
        ' A known culture is set first, so the test can see that an unknown name leaves it in
        ' place.
        Run(Sub() Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("fr-FR"))
        Dim Main As frmMainMDI = Start(language:=LangFileWith(2, "xx-Nowhere"))
        Assert.Single(Messages)
        OpenChild(Of TTMineralsM)(Main, Main.MMinerals)
        Assert.Equal(2, Messages.Count)
        Run(Sub() Assert.Equal("fr-FR", Threading.Thread.CurrentThread.CurrentCulture.Name))
    End Sub

    <Fact>
    Public Sub MovedLanguageFileIsAskedForAgain()
        ' A valid language file whose path is deleted once the first start has stored it.
        Dim Moved As String = LangFileWith(1, "LangFile for EMT1.4")
        Start(language:=Moved)
        File.Delete(Moved)
        Start(fresh:=False, language:=LangFile)
        ' The missing path gives this one message, a new file dialog, and the new path stored and
        ' loaded.
        Assert.Equal({"Directory Changed, Reloading Lang File..."}, Messages)
        Assert.Equal(1, FileDialogs)
        Assert.Equal(LangFile, Stored("cfgLang"))
        Assert.Equal("Help", lg48)
    End Sub

    ''' <summary>
    ''' Runs xdotool, waits at most 30 seconds, kills it if still running and returns its trimmed
    ''' output; with search --sync that output is the id of the window found.
    ''' </summary>
    Private Shared Function XDo(ByVal arguments As String) As String
        Dim Tool As Process = Process.Start(New ProcessStartInfo("xdotool", arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        If Not Tool.WaitForExit(30000) Then Tool.Kill()
        XDo = Tool.StandardOutput.ReadToEnd.Trim
    End Function

    ' Runs the program as its start command does, in its own process.
    Private Shared Function Copy() As Process
        Return Process.Start(New ProcessStartInfo(Path.Combine(Folder, "EveMinerTool"), "EveMinerTool.exe") With {.UseShellExecute = False, .WorkingDirectory = Folder})
    End Function

    <Fact>
    Public Sub SecondCopySaysItIsAlreadyRunningAndEnds()
        ' Restores the untouched database so that the first copy starts as on a first run.
        File.Copy(Path.Combine(Folder, "pristine", "emt.mdb"), DataFile, True)
        Dim First As Process = Copy()
        Try
            ' The first copy is past its check once it asks for a language file.
            Assert.NotEmpty(XDo("search --sync --name ""^Language Configuration$"""))
            ' The second copy's message box must appear and keep it running until the box is
            ' dismissed.
            Dim Second As Process = Copy()
            Dim Box As String = XDo("search --sync --name ""^Eve Miner Tool$""")
            Assert.False(Second.HasExited)
            ' Pressing Return on that box must end the second copy within 30 seconds.
            XDo("windowfocus --sync " & Box & " key Return")
            Assert.True(Second.WaitForExit(30000))
        Finally
            ' Ends the first copy even when an assertion fails.
            First.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub MineralsConfigurationIsSavedAndComesBack()
        Dim Main As frmMainMDI = Start(language:=LangFile)
        Run(Sub()
                Main.MMinerals.PerformClick()
                Dim Minerals As TTMineralsM = Main.MdiChildren.OfType(Of TTMineralsM).Single
                ' Sets every field the test later reads back, chooses hidden tooltips, then saves.
                Minerals.TritIskBaseBoxM.Value = 2.5D
                Minerals.MorphIskBaseBoxM.Value = 15000D
                Minerals.MStationStandingBox.Value = 4.5D
                Minerals.MRefLvlBox.Text = "5"
                Minerals.MRefEffBox.Text = "3"
                Minerals.OutputSel.Text = "BBCode"
                Minerals.MVeldSkillBox.Text = "4"
                Minerals.MMercoSkillBox.Text = "2"
                Minerals.MMHideTT.PerformClick()
                Minerals.SaveConfigurationToolStripMenuItem.PerformClick()
            End Sub)

        ' Restarts over the saved data and reopens the window to read each value back.
        Main = Start(fresh:=False)
        Run(Sub()
                Main.MMinerals.PerformClick()
                Dim Minerals As TTMineralsM = Main.MdiChildren.OfType(Of TTMineralsM).Single
                Assert.Equal(2.5D, Minerals.TritIskBaseBoxM.Value)
                Assert.Equal(15000D, Minerals.MorphIskBaseBoxM.Value)
                Assert.Equal(4.5D, Minerals.MStationStandingBox.Value)
                Assert.Equal("5", Minerals.MRefLvlBox.Text)
                Assert.Equal("3", Minerals.MRefEffBox.Text)
                Assert.True(Minerals.MRefEffBox.Enabled)
                Assert.Equal("BBCode", Minerals.OutputSel.Text)
                Assert.Equal("4", Minerals.MVeldSkillBox.Text)
                Assert.Equal("2", Minerals.MMercoSkillBox.Text)
                ' MVeldSkill follows the skill box that was loaded.
                Assert.Equal(4, CInt(MVeldSkill))
                Assert.True(Minerals.MMHideTT.Checked)
                Assert.False(Minerals.MMShowTT.Checked)
            End Sub)
        ' Neither start showed any message.
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub IceConfigurationIsSavedAndComesBack()
        Dim Main As frmMainMDI = Start(language:=LangFile)
        Run(Sub()
                Main.SIce.PerformClick()
                Dim Ice As TTMineralsI = Main.MdiChildren.OfType(Of TTMineralsI).Single
                Ice.HWaterIskBaseBox_Ice.Value = 120D
                Ice.HydroIsoIskBaseBox_Ice.Value = 410D
                Ice.SIHideTT.PerformClick()
                Ice.SaveConfigurationToolStripMenuItem.PerformClick()
            End Sub)

        Main = Start(fresh:=False)
        Run(Sub()
                Main.SIce.PerformClick()
                Dim Ice As TTMineralsI = Main.MdiChildren.OfType(Of TTMineralsI).Single
                Assert.Equal(120D, Ice.HWaterIskBaseBox_Ice.Value)
                Assert.Equal(410D, Ice.HydroIsoIskBaseBox_Ice.Value)
                ' StrontIskBaseBox_Ice was not edited and comes back as 1500.
                Assert.Equal(1500D, Ice.StrontIskBaseBox_Ice.Value)
                Assert.True(Ice.SIHideTT.Checked)
            End Sub)
        Assert.Empty(Messages)
    End Sub
End Class
