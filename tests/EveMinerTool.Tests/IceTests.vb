''' <summary>
''' Drives the Ice Refining window through the harness: each case starts the program with the
''' English language file and opens the window from the main toolbar. It then sets inputs, clicks
''' buttons and asserts inside one Run call, so every control is touched on the program's own
''' thread. Open must be called before a Run block, never inside one, because it makes Run calls of
''' its own and the single worker thread would then wait on itself.
''' </summary>
Public Class IceTests

    ' Starts the program and opens the Ice Refining window from the main window's toolbar.
    Private Shared Function Open() As TTMineralsI
        ' Passing LangFile makes the harness choose the English file if the language dialog opens
        ' while the main window loads, and the data file is first replaced by the shipped one.
        Dim Main As frmMainMDI = Start(language:=LangFile)
        Return OpenChild(Of TTMineralsI)(Main, Main.SIce)
    End Function

    <Fact>
    Public Sub RefineGivesEachIceTypeItsProducts()
        ' 10 units, equipment 50, standing 0 (fee 5%), skills 0: each product is
        ' Int(base amount * 10 * 0.875 * 0.95). Columns: heavy water, liquid ozone, strontium,
        ' then the isotope box and its amount ("" where the ice gives none).
        Dim Expected As String()() = {
            New String() {"415", "207", "8", "Oxy", "2,493"},
            New String() {"623", "332", "8", "Oxy", "2,909"},
            New String() {"415", "207", "8", "Hel", "2,493"},
            New String() {"623", "332", "8", "Hel", "2,909"},
            New String() {"4,156", "8,312", "415", "", ""},
            New String() {"2,078", "4,156", "623", "", ""},
            New String() {"415", "207", "8", "Hydro", "2,493"},
            New String() {"623", "332", "8", "Hydro", "2,909"},
            New String() {"831", "2,078", "831", "", ""},
            New String() {"8,312", "4,156", "207", "", ""},
            New String() {"415", "207", "8", "Nitro", "2,493"},
            New String() {"623", "332", "8", "Nitro", "2,909"}}
        Dim Ice As TTMineralsI = Open()
        Run(Sub()
                For Index As Integer = 0 To 11
                    Ice.IceList.SelectedIndex = Index
                    Ice.MontantIce.Text = "10"
                    Ice.RefineButton_Ice.PerformClick()
                    Dim Isotopes As New Dictionary(Of String, String) From {
                        {"Oxy", Ice.OxyIsoBox_Ice.Text}, {"Hel", Ice.HelIsoBox_Ice.Text},
                        {"Hydro", Ice.HydroIsoBox_Ice.Text}, {"Nitro", Ice.NitroIsoBox_Ice.Text}}
                    Dim Row As String() = Expected(Index)
                    Assert.Equal({Row(0), Row(1), Row(2)}, {Ice.HWaterBox_Ice.Text, Ice.LiOzoneBox_Ice.Text, Ice.StrontBox_Ice.Text})
                    For Each Isotope As KeyValuePair(Of String, String) In Isotopes
                        ' Only the isotope box named in column four may hold an amount; for rows
                        ' with "" no key matches, so all four boxes must read "0".
                        Assert.Equal(If(Isotope.Key = Row(3), Row(4), "0"), Isotope.Value)
                    Next
                Next
                ' Blue Ice again: loss, values and refined volume.
                Ice.IceList.SelectedIndex = 0
                ' MontantIce still holds "10" from the last loop pass, so this refines the same
                ' amount again.
                Ice.RefineButton_Ice.PerformClick()
                Assert.Equal("85", Ice.WHWaterBox_Ice.Text)
                ' For 415 units of heavy water, 41,500.00 works out to 100 per unit at the default
                ' price.
                Assert.Equal("41,500.00", Ice.HWaterIskFinalBox_Ice.Text)
                Assert.Equal("1,046,110.00", Ice.TotalIskValueBox_Ice.Text)
                Assert.Equal("647", Ice.Ref_Volume_Ice.Text)
            End Sub)
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub RefineReadsTheAmountsNumberAndRefusesLessThanOneUnit()
        Dim Ice As TTMineralsI = Open()
        Run(Sub()
                Ice.IceList.SelectedIndex = 0
                ' A word follows the number here; getting the same 415 as for plain "10" shows
                ' that only the number is used.
                Ice.MontantIce.Text = "10 units"
                Ice.RefineButton_Ice.PerformClick()
                Assert.Equal("415", Ice.HWaterBox_Ice.Text)
                ' A negative amount is below one unit, so the amount box is set back to "0" and
                ' the results read "0". Because Messages must equal a single entry, this click
                ' alone raises the message box and the first click raises none.
                Ice.MontantIce.Text = "-5"
                Ice.RefineButton_Ice.PerformClick()
                Assert.Equal("0", Ice.MontantIce.Text)
                Assert.Equal("0", Ice.HWaterBox_Ice.Text)
            End Sub)
        Assert.Equal({"Minimum 1 Units to refine"}, Messages)
    End Sub

    <Fact>
    Public Sub CalculateIskUsesThePriceBoxes()
        Dim Ice As TTMineralsI = Open()
        Run(Sub()
                Ice.IceList.SelectedIndex = 0
                Ice.MontantIce.Text = "10"
                Ice.RefineButton_Ice.PerformClick()
                ' Doubling the heavy water price from 100 to 200 doubles that line to 83,000.00
                ' and raises the total by 41,500.00, from 1,046,110.00 to 1,087,610.00.
                Ice.HWaterIskBaseBox_Ice.Value = 200D
                Ice.ButonCalculIsk_Ice.PerformClick()
                Assert.Equal("83,000.00", Ice.HWaterIskFinalBox_Ice.Text)
                Assert.Equal("1,087,610.00", Ice.TotalIskValueBox_Ice.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub ResetEmptiesInputsAndResults()
        Dim Ice As TTMineralsI = Open()
        Run(Sub()
                Ice.IceList.SelectedIndex = 0
                Ice.MontantIce.Text = "10"
                Ice.RefineButton_Ice.PerformClick()
                Ice.Reset_Value_Ice.PerformClick()
                Assert.Equal("", Ice.MontantIce.Text)
                Assert.Equal("", Ice.HWaterBox_Ice.Text)
                Assert.Equal("", Ice.WHWaterBox_Ice.Text)
                Assert.Equal("", Ice.TotalIskValueBox_Ice.Text)
                Assert.Equal("", Ice.Ref_Volume_Ice.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub TooltipsShowAndHide()
        Dim Ice As TTMineralsI = Open()
        Run(Sub()
                Ice.SIHideTT.PerformClick()
                Assert.False(Ice.ToolTip.Active)
                Assert.False(SIToolTip)
                Ice.SIShowTT.PerformClick()
                Assert.True(Ice.ToolTip.Active)
                ' After showing, the tip on the ice list is lg51 as loaded from the English file.
                Assert.Equal(lg51, Ice.ToolTip.GetToolTip(Ice.IceList))
            End Sub)
    End Sub

    <Fact>
    Public Sub LanguageMenuLoadsChosenFile()
        Dim Ice As TTMineralsI = Open()
        Dim Other As String = LangFileWith(32, "Glace")
        ' These are set after Open because Start overwrote FileAnswer with LangFile and zeroed the
        ' dialog count.
        FileAnswer = Other
        FileDialogs = 0
        Run(Sub() Ice.LanguagesToolStripMenuItem.PerformClick())
        Assert.Equal(1, FileDialogs)
        Assert.Equal("Glace", Ice.gboxIce.Text)
    End Sub
End Class
