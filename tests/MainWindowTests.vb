''' <summary>
''' Exercises the main mass-balance window through its check boxes, text boxes, buttons and menus.
''' Each test gets the shown default instance from ShownMain. Calculate ticks each given box, types
''' its value and clicks Calcular inside Boxes, so it returns any message boxes raised. The expected
''' results are hand-checked balances of feed, concentrate, tailings, grades and contained masses.
''' </summary>
Public Class MainWindowTests
    Inherits FormsTest

    ' Ticks the boxes named, types each value into its box and clicks Calcular.
    Private Function Calculate(main As frmMassCalculator, ParamArray given As Object()) As List(Of String())
        ' given is read in triples of check box, text box and value, so its length must be a
        ' multiple of three.
        For i = 0 To given.Length - 1 Step 3
            CType(given(i), CheckBox).Checked = True
            CType(given(i + 1), TextBox).Text = given(i + 2)
        Next
        Return Boxes(Sub() main.btnCalculate.PerformClick())
    End Function

    <Fact>
    Public Sub StartOpensTheMainWindow()
        ' The application object from the program's own My namespace, whose Run starts the program
        ' as a normal launch would.
        Dim app = The_Mass_Balance_Calculator.My.MyProject.Application
        Dim opened As Form = Nothing
        Using timer As New Timer With {.Interval = 100}
            ' The tick runs inside Run's message loop. Closing the main window ends Run, so the
            ' test would otherwise block.
            AddHandler timer.Tick, Sub()
                                       ' Stopped first so the handler acts once even if closing
                                       ' pumps further messages.
                                       timer.Stop()
                                       ' SingleOrDefault throws if more than one window is
                                       ' visible, so exactly one window must be showing.
                                       opened = Application.OpenForms.Cast(Of Form).SingleOrDefault(Function(f) f.Visible)
                                       Assert.Same(Forms.frmMassCalculator, opened)
                                       opened?.Close()
                                   End Sub
            timer.Start()
            app.Run({})
        End Using
        Assert.IsType(Of frmMassCalculator)(opened)
        Assert.Equal("Falta o nome aqui... ", opened.Text)
    End Sub

    <Fact>
    Public Sub TickingShowsItsBoxAndUntickingHidesItAndWritesZero()
        Dim main = ShownMain()
        Dim pairs = {(main.chkAlim, main.txtAlim), (main.chkConc, main.txtConc), (main.chkRej, main.txtRej),
                     (main.chkRecmass, main.txtRecmass), (main.chkMet, main.txtRecmet), (main.chkTa, main.txtTa),
                     (main.chkTc, main.txtTc), (main.chkTr, main.txtTr), (main.chkUtilAlim, main.txtUtilAlim),
                     (main.chkUtilConc, main.txtUtilConc), (main.chkUtilRej, main.txtUtilRej)}
        ' Each pair is ticked, edited and unticked in turn, checking that unticking both hides the
        ' box and clears it to "0", not to the typed 12.
        For Each pair In pairs
            pair.Item1.Checked = True
            Assert.True(pair.Item2.Visible, pair.Item1.Name)
            pair.Item2.Text = "12"
            pair.Item1.Checked = False
            Assert.False(pair.Item2.Visible, pair.Item1.Name)
            Assert.Equal("0", pair.Item2.Text)
        Next
    End Sub

    <Fact>
    Public Sub CalculateBalancesFeedConcentrateAndGrades()
        Dim main = ShownMain()
        Dim boxes = Calculate(main, main.chkAlim, main.txtAlim, "100", main.chkConc, main.txtConc, "30",
                              main.chkTa, main.txtTa, "5", main.chkTc, main.txtTc, "15")
        Assert.Empty(boxes)
        ' Tailings 100 − 30 = 70. Mass recovery 30/100 = 30%. Contained masses 5, 4.5 and 0.5.
        ' Tailings grade 0.5/70×100 ≈ 0.71. Metal recovery 4.5/5 = 90%.
        Assert.Equal({"100", "30", "70", "30", "90", "5", "15", "0.71", "5", "4.5", "0.5"},
                     {main.txtAlim.Text, main.txtConc.Text, main.txtRej.Text, main.txtRecmass.Text, main.txtRecmet.Text,
                      main.txtTa.Text, main.txtTc.Text, main.txtTr.Text, main.txtUtilAlim.Text, main.txtUtilConc.Text, main.txtUtilRej.Text})
        ' Calculating locks inputs and derived boxes alike and reveals derived boxes that were
        ' never ticked.
        Assert.True(main.txtRej.Visible And main.txtRej.ReadOnly And main.txtAlim.ReadOnly)
    End Sub

    <Fact>
    Public Sub CalculateWithTooFewValuesWarnsOfZeros()
        Dim main = ShownMain()
        ' The feed grade is ticked but left empty. This is enough to split the mass but not the
        ' grades, so a warning is expected.
        Dim boxes = Calculate(main, main.chkAlim, main.txtAlim, "250", main.chkRecmass, main.txtRecmass, "20", main.chkTa, main.txtTa, "")
        ' 20% of 250 is 50, leaving 200 for tailings.
        Assert.Equal("50", main.txtConc.Text)
        Assert.Equal("200", main.txtRej.Text)
        Assert.Equal("0", main.txtTa.Text)
        Assert.Equal("Um ou mais parâmetros resultaram em zero, reveja os valores digitados se você precisa do cálculo completo.", boxes.Single()(0))
    End Sub

    <Fact>
    Public Sub CalculateFindsMetalRecoveryFromMassRecoveryAndGrades()
        Dim main = ShownMain()
        Calculate(main, main.chkRecmass, main.txtRecmass, "20", main.chkTc, main.txtTc, "30", main.chkTa, main.txtTa, "10")
        ' 20% × 30 / 10 = 60%.
        Assert.Equal("60", main.txtRecmet.Text)
    End Sub

    <Fact>
    Public Sub CalculateWorksBackFromContainedMasses()
        Dim main = ShownMain()
        ' Given only contained masses and the two product grades, the masses are worked backwards.
        Dim boxes = Calculate(main, main.chkUtilConc, main.txtUtilConc, "4.5", main.chkUtilRej, main.txtUtilRej, "0.5",
                              main.chkTc, main.txtTc, "15", main.chkTr, main.txtTr, "0.5")
        Assert.Empty(boxes)
        ' 4.5/15×100 = 30 t concentrate and 0.5/0.5×100 = 100 t tailings. This gives feed 130 and
        ' contained 5, so the feed grade is 5/130×100 ≈ 3.85 and metal recovery 4.5/5 = 90%.
        Assert.Equal({"130", "30", "100", "5", "3.85", "90"},
                     {main.txtAlim.Text, main.txtConc.Text, main.txtRej.Text, main.txtUtilAlim.Text, main.txtTa.Text, main.txtRecmet.Text})
    End Sub

    <Fact>
    Public Sub ResetReturnsEveryBoxToZeroEditableUntickedAndHidden()
        Dim main = ShownMain()
        Calculate(main, main.chkAlim, main.txtAlim, "100", main.chkConc, main.txtConc, "30",
                  main.chkTa, main.txtTa, "5", main.chkTc, main.txtTc, "15")
        ' btnclear is the main window's reset, as named.
        main.btnclear.PerformClick()
        For Each box In main.Controls.OfType(Of TextBox)()
            Assert.Equal("0", box.Text)
            ' Or fails the test if a box is either still read-only or still visible.
            Assert.False(box.ReadOnly Or box.Visible, box.Name)
        Next
        Assert.DoesNotContain(main.Controls.OfType(Of CheckBox)(), Function(c) c.Checked)
    End Sub

    <Fact>
    Public Sub RandomValuesFillLockAndKeepTheBalance()
        Dim main = ShownMain()
        ' Wrapped in Boxes so that any message box the click shows is closed instead of blocking
        ' the test.
        Boxes(Sub() main.btnCreateRandom.PerformClick())
        For Each box In main.Controls.OfType(Of TextBox)()
            Assert.True(box.Visible And box.ReadOnly And CDbl(box.Text) <> 0, box.Name)
        Next
        ' The tolerance allows for each displayed value being rounded to two decimals.
        Assert.InRange(CDbl(main.txtAlim.Text) - CDbl(main.txtConc.Text) - CDbl(main.txtRej.Text), -0.011, 0.011)
        Assert.InRange(CDbl(main.txtUtilAlim.Text) - CDbl(main.txtUtilConc.Text) - CDbl(main.txtUtilRej.Text), -0.011, 0.011)
    End Sub

    <Fact>
    Public Sub WrittenExerciseShowsTheGeneratedValues()
        Dim main = ShownMain()
        Boxes(Sub() main.btnCreateRandom.PerformClick())
        ' The exercise text must come from the same random values now shown in the boxes.
        Dim box = Boxes(Sub() main.bntWrittenExc.PerformClick()).Single()
        ' Group 2, % solids, has no box to compare with, so it is only checked for range below.
        Dim m = Regex.Match(box(0), "com (.+)t/h\. Sabe-se que essa alimentação possui (\d+)% de sólidos, e que o teor é de (.+)%\. " &
                            "Se a planta possui uma recuperação mássica de (.+)%\. E o teor no rejeito é de (.+)%\. Calcule:")
        Assert.Equal({main.txtAlim.Text, main.txtTa.Text, main.txtRecmass.Text, main.txtTr.Text},
                     {m.Groups(1).Value, m.Groups(3).Value, m.Groups(4).Value, m.Groups(5).Value})
        Assert.InRange(CInt(m.Groups(2).Value), 20, 59)
        ' The empty element makes a blank line before "Esses valores".
        Assert.Contains(String.Join(Environment.NewLine, "a) O teor no concentrado", "b) O volume de água que vai para a barragem",
                                    "c) A recuperação metalúrgica", "", "Esses valores"), box(0))
        Assert.Equal("Ex. Escrito", box(1))
    End Sub

    <Fact>
    Public Sub HelpMenuShowsItsTexts()
        Dim main = ShownMain()
        ' Each menu item is expected to show exactly one box with caption "Ajuda".
        Dim use = Boxes(Sub() main.ComoUtilizarToolStripMenuItem.PerformClick()).Single()
        Dim errors = Boxes(Sub() main.MensagensDeErroToolStripMenuItem.PerformClick()).Single()
        Assert.StartsWith("1 - Marque somente as variáveis que você possui", use(0))
        Assert.StartsWith("A mensagem de erro aparece", errors(0))
        Assert.Equal({"Ajuda", "Ajuda"}, {use(1), errors(1)})
    End Sub

    <Fact>
    Public Sub CreatorMenuOpensTheCreatorWindow()
        ShownMain().CriadorToolStripMenuItem.PerformClick()
        Assert.True(Forms.frmCreator.Visible)
        Assert.Equal("Criador", Forms.frmCreator.Text)
        ' The label text is set on load from the product name and version.
        Assert.StartsWith("The Mass Balance Calculator ", Forms.frmCreator.lblCreator.Text)
    End Sub

    <Fact>
    Public Sub FlowsheetButtonOpensTheFlowsheetWindow()
        ' ShownFlowsheet clicks btnFluxograma on the shown main window.
        Assert.True(ShownFlowsheet().Visible)
    End Sub
End Class
