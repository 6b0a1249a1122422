''' <summary>
''' Drives the flowsheet window through its buttons and checks the feed, concentrate and tailings
''' boxes it fills. Each test opens a fresh window through ShownFlowsheet. Calculate resets the
''' window, types sixteen values by box position and clicks Calcular inside Boxes, so it returns
''' every message box that click showed. Example supplies one worked case, and the balance, reset
''' and back tests start from its results.
''' </summary>
Public Class FlowsheetTests
    Inherits FormsTest

    ' The eight boxes of a stream, in the order its group holds them: solids, pulp, % solids,
    ' water, grade, contained mass, pulp density and pulp volume.
    Private Shared Function Values(stream As GroupBox) As String()
        Return stream.Controls.OfType(Of TextBox)().Select(Function(box) box.Text).ToArray()
    End Function

    ' The 24 boxes of feed, concentrate and tailings.
    Private Shared Function AllBoxes(flux As frmFluxograma) As IEnumerable(Of TextBox)
        Return {flux.grpboxAlimentacao, flux.grpboxConcentrado, flux.GroupBox3}.SelectMany(Function(g) g.Controls.OfType(Of TextBox)())
    End Function

    ' Unlocks the window with Resetar, types the feed and concentrate values and clicks Calcular.
    Private Function Calculate(flux As frmFluxograma, feed As String(), concentrate As String()) As List(Of String())
        ' A previous calculation leaves every box read-only, so the reset has to come first or the
        ' typed values would not take.
        flux.btnReset.PerformClick()
        For i = 0 To 7
            ' Boxes are reached by their index in the group's Controls order, so feed(i) must
            ' follow the order given above Values.
            flux.grpboxAlimentacao.Controls.OfType(Of TextBox)()(i).Text = feed(i)
            flux.grpboxConcentrado.Controls.OfType(Of TextBox)()(i).Text = concentrate(i)
        Next
        Return Boxes(Sub() flux.btnCalculate.PerformClick())
    End Function

    Private Function Example(flux As frmFluxograma, Optional concentrateDensity As String = "1.25") As List(Of String())
        ' Feed: 100 t solids at 50% solids, grade 2, density 1.5. Concentrate: 20 t at 40%, grade
        ' 8, density 1.25. Zeros are left for the program to derive.
        Return Calculate(flux, {"100", "0", "50", "0", "2", "0", "1.5", "0"}, {"20", "0", "40", "0", "8", "0", concentrateDensity, "0"})
    End Function

    <Fact>
    Public Sub CalculateBalancesTheThreeStreams()
        Dim flux = ShownFlowsheet()
        ' An empty list means the click raised no message box.
        Assert.Empty(Example(flux))
        ' 100 t at 50% gives pulp 200 and water 100, contained mass 100×2/100 = 2, and volume
        ' 200/1.5 = 133.33.
        Assert.Equal({"100", "200", "50", "100", "2", "2", "1.5", "133.33"}, Values(flux.grpboxAlimentacao))
        Assert.Equal({"20", "50", "40", "30", "8", "1.6", "1.25", "40"}, Values(flux.grpboxConcentrado))
        ' Tailings are feed minus concentrate: solids 80, pulp 150, so 80/150 = 53.33% solids.
        ' Contained mass is 2 − 1.6 = 0.4, so the grade is 0.5. Volume is 133.33 − 40 = 93.33, so
        ' density is 150/93.33 ≈ 1.61.
        Assert.Equal({"80", "150", "53.33", "70", "0.5", "0.4", "1.61", "93.33"}, Values(flux.GroupBox3))
        Assert.All(AllBoxes(flux), Sub(box) Assert.True(box.ReadOnly, box.Name))
    End Sub

    <Fact>
    Public Sub CalculateWithoutConcentrateDensityWarnsOfZeros()
        ' Single also asserts that exactly one box appeared.
        Dim box = Example(ShownFlowsheet(), concentrateDensity:="").Single()
        Assert.Equal("Um ou mais parâmetros resultaram em zero, reveja os valores digitados se você precisa do cálculo completo.", box(0))
    End Sub

    <Fact>
    Public Sub CalculateWorksBackFromPulpWaterContainedMassAndVolume()
        Dim flux = ShownFlowsheet()
        ' Feed solids, % solids, grade and density are left at zero and must come from pulp 200,
        ' water 100, contained mass 2 and volume 160.
        Assert.Empty(Calculate(flux, {"0", "200", "0", "100", "0", "2", "0", "160"}, {"20", "0", "40", "0", "8", "0", "0", "40"}))
        ' Solids are 200 − 100 = 100, grade 2/100×100 = 2 and density 200/160 = 1.25.
        Assert.Equal({"100", "200", "50", "100", "2", "2", "1.25", "160"}, Values(flux.grpboxAlimentacao))
        Assert.Equal({"20", "50", "40", "30", "8", "1.6", "1.25", "40"}, Values(flux.grpboxConcentrado))
        ' Tailings volume is 160 − 40 = 120, so density is 150/120 = 1.25.
        Assert.Equal({"80", "150", "53.33", "70", "0.5", "0.4", "1.25", "120"}, Values(flux.GroupBox3))
    End Sub

    <Theory>
    <InlineData("radSaveRej")>
    <InlineData("radSaveConc")>
    <InlineData(Nothing)>
    Public Sub ResetCarriesTheChosenOutputIntoTheFeed(chosen As String)
        Dim flux = ShownFlowsheet()
        Example(flux)
        ' With no radio button chosen, the feed is expected to come back as eight zeros like the
        ' other streams.
        Dim kept = If(chosen = "radSaveRej", Values(flux.GroupBox3), If(chosen = "radSaveConc", Values(flux.grpboxConcentrado), Enumerable.Repeat("0", 8).ToArray()))
        ' Controls(name) looks only among the form's direct children.
        If chosen IsNot Nothing Then CType(flux.Controls(chosen), RadioButton).Checked = True
        flux.btnReset.PerformClick()
        Assert.Equal(kept, Values(flux.grpboxAlimentacao))
        Assert.Equal(Enumerable.Repeat("0", 16), Values(flux.grpboxConcentrado).Concat(Values(flux.GroupBox3)))
        Assert.All(AllBoxes(flux), Sub(box) Assert.False(box.ReadOnly, box.Name))
        Assert.False(flux.radSaveConc.Checked Or flux.radSaveRej.Checked)
    End Sub

    <Fact>
    Public Sub BackHidesTheFlowsheetAndKeepsItsValues()
        Dim flux = ShownFlowsheet()
        Example(flux)
        flux.btnBack.PerformClick()
        Assert.False(flux.Visible)
        Assert.True(Forms.frmMassCalculator.Visible)
        Forms.frmMassCalculator.btnFluxograma.PerformClick()
        ' Same instance, so the button re-shows the hidden window instead of building a new one,
        ' and the values survive.
        Assert.Same(flux, Forms.frmFluxograma)
        Assert.True(flux.Visible)
        Assert.Equal("93.33", flux.txtVolPolpaRej.Text)
    End Sub

    <Fact>
    Public Sub CloseAllClosesBothWindows()
        Dim flux = ShownFlowsheet()
        Dim main = Forms.frmMassCalculator
        flux.btnCloseAll.PerformClick()
        ' And evaluates both sides, so each window is checked.
        Assert.True(flux.IsDisposed And main.IsDisposed)
    End Sub
End Class
