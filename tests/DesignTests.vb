''' <summary>
''' Drives the activated sludge design form through a DesignRun harness and checks the summary text
''' it writes into the workbook. Each test opens its own DesignRun in a Using block, sets text boxes
''' or checks options by control name, clicks btnDesign, then reads cells back as strings. Click
''' returns the messages raised during the click, so an empty result means the design ran without
''' warnings. The expected cell text includes label, spacing and number format, so a layout change
''' breaks these assertions.
''' </summary>
Public Class DesignTests

    <Fact>
    Public Sub WritesTheSummaryIntoSheet1()
        Using run As New DesignRun
            Assert.Empty(run.Click("btnDesign"))
            Assert.Equal("Process Design Summary Sheet", run.Cell("A1"))
            Assert.Equal("As Process Category:   Non-nitrifying process", run.Cell("A21"))
            Assert.Equal("Sludge age (d)   4.56", run.Cell("F20"))
            Assert.Equal("Reactor total vol. (m^3)   6,212.20", run.Cell("F24"))
            Assert.Equal("Total sludge (kg/d)              4,084", run.Cell("F47"))
        End Using
    End Sub

End Class

Public Class ProcessTypeTests

    <Fact>
    Public Sub NitrifyingNitrifiesTheTkn()
        Using run As New DesignRun
            ' CObj defers the Checked lookup to run time, so Box only needs to return a control
            ' that has that property.
            CObj(run.Box("rbNit")).Checked = True
            Assert.Empty(run.Click("btnDesign"))
            Assert.Equal("As Process Category:   Nitrifying process", run.Cell("A21"))
            ' The non-nitrifying default gives 4.56 days, so choosing nitrification roughly
            ' doubles the sludge age to 9.13.
            Assert.Equal("Sludge age (d)   9.13", run.Cell("F20"))
            Assert.Equal("Effluent NO3-N (mg/l)   44.00", run.Cell("A32"))
        End Using
    End Sub

    <Fact>
    Public Sub NitrogenRemovalDesignsForTheEnteredTn()
        Using run As New DesignRun
            CObj(run.Box("rbNRem")).Checked = True
            ' The second argument to Click is the reply to the TN prompt this option raises. The
            ' resulting effluent NO3-N of 8.00 differs from the 44.00 of plain nitrification.
            Assert.Empty(run.Click("btnDesign", "10"))
            Assert.Equal("As Process Category:   Nitrogen-removal process", run.Cell("A21"))
            Assert.Equal("Effluent NO3-N (mg/l)   8.00", run.Cell("A32"))
            Assert.Equal("Internal recycle ratio   3.25", run.Cell("F26"))
            Assert.Equal("Peak O2 demand (kgO2/h)   275.39", run.Cell("F38"))
        End Using
    End Sub

    <Fact>
    Public Sub NitrogenRemovalHoldsTheAnoxicShareAtHalfWhenBodIsShort()
        Using run As New DesignRun
            CObj(run.Box("rbNRem")).Checked = True
            run.Box("txtPETKN").Text = "20"
            ' Raising txtPETKN to 20 makes the click report one warning, yet the design still
            ' writes the sheet, with the anoxic share held at 0.50.
            Assert.Equal({"Insufficient BODc for required denitrification"}, run.Click("btnDesign", "10"))
            Assert.Equal("Anoxic vol/total vol. ratio   0.50", run.Cell("F25"))
        End Using
    End Sub

End Class

Public Class OptionTests

    <Fact>
    Public Sub PstRemovesPartOfTheLoad()
        Using run As New DesignRun
            run.Box("txtPST").Text = "1"
            ' The messages from Click go unchecked here; only the written cells are asserted.
            run.Click("btnDesign")
            Assert.Equal("No. of PSTs   1", run.Cell("F6"))
            Assert.Equal("BOD removal (%)   29.0", run.Cell("F8"))
        End Using
    End Sub

    <Fact>
    Public Sub AnaerobicSelectorIsSizedAndTakesUpMoreP()
        Using run As New DesignRun
            CObj(run.Box("cbAnaerSel")).Checked = True
            run.Click("btnDesign")
            Assert.Equal("No. of Anaerobic selectors   1", run.Cell("F15"))
            Assert.Equal("Total selector vol (m^3)   500.0", run.Cell("F17"))
            Assert.Equal("Effluent P (mg/l)   4.95", run.Cell("A40"))
        End Using
    End Sub

    <Theory>
    <InlineData("cbFe", "Fe dose (gFe/PE)   3.02")>
    <InlineData("cbAl", "Al dose (gAl/PE)   1.47")>
    Public Sub PrecipitationMeetsTheEffluentPLimit(ByVal precipitant As String, ByVal dose As String)
        Using run As New DesignRun
            CObj(run.Box(precipitant)).Checked = True
            ' Both precipitants meet the 1 mg/l limit exactly, and only the dose line in A41
            ' differs between the Fe and Al cases.
            run.Box("txtEP").Text = "1"
            run.Click("btnDesign")
            Assert.Equal("Effl. P limit (mg/l)   1", run.Cell("A27"))
            Assert.Equal("Effluent P (mg/l)   1.00", run.Cell("A40"))
            Assert.Equal(dose, run.Cell("A41"))
        End Using
    End Sub

End Class

Public Class CheckTests

    <Theory>
    <InlineData("TxtSWH", "3.5", "Side wall height should be in the range 1.5m to 3.0m")>
    <InlineData("txtMLSS", "4500", "MLSS should be in the range 2.5m to 4.0 kg/m^3")>
    Public Sub OutOfRangeShowsAMessageAndLeavesTheWorkbookUnwritten(ByVal box As String, ByVal value As String, ByVal message As String)
        Using run As New DesignRun
            run.Box(box).Text = value
            Assert.Equal({message}, run.Click("btnDesign"))
            ' An empty A1 shows that a range check stops the design before anything is written.
            Assert.Equal("", run.Cell("A1"))
        End Using
    End Sub

    <Fact>
    Public Sub EmptyTnPromptLeavesTheWorkbookUnwritten()
        Using run As New DesignRun
            CObj(run.Box("rbNRem")).Checked = True
            ' An empty reply to the prompt cancels the design quietly, giving no messages and an
            ' empty sheet.
            Assert.Empty(run.Click("btnDesign", ""))
            Assert.Equal("", run.Cell("A1"))
        End Using
    End Sub

End Class
