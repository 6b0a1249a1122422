Public Class frmMassCalculator
    Private Sub chkAlim_CheckedChanged(sender As Object, e As EventArgs) Handles chkAlim.CheckedChanged
        ' The calculation never reads unchecked boxes. Writing "0" on uncheck restores the box's
        ' designer text, so a later check starts from zero.
        If chkAlim.Checked = True Then
            txtAlim.Visible = True

        Else
            txtAlim.Visible = False
            txtAlim.Text = "0"
        End If
        ' Focus only succeeds while the box is visible, so it puts the cursor in a box just shown
        ' and has no effect after hiding.
        txtAlim.Focus()
    End Sub

    Private Sub chkConc_CheckedChanged(sender As Object, e As EventArgs) Handles chkConc.CheckedChanged
        If chkConc.Checked = True Then
            txtConc.Visible = True
        Else
            txtConc.Visible = False
            txtConc.Text = "0"
        End If
        txtConc.Focus()
    End Sub

    Private Sub chkRej_CheckedChanged(sender As Object, e As EventArgs) Handles chkRej.CheckedChanged
        If chkRej.Checked = True Then
            txtRej.Visible = True
        Else
            txtRej.Visible = False
            txtRej.Text = "0"
        End If
        txtRej.Focus()
    End Sub

    Private Sub chkRecmass_CheckedChanged(sender As Object, e As EventArgs) Handles chkRecmass.CheckedChanged
        If chkRecmass.Checked = True Then
            txtRecmass.Visible = True
        Else
            txtRecmass.Visible = False
            txtRecmass.Text = "0"
        End If
        txtRecmass.Focus()
    End Sub

    Private Sub chkMet_CheckedChanged(sender As Object, e As EventArgs) Handles chkMet.CheckedChanged
        If chkMet.Checked = True Then
            txtRecmet.Visible = True
        Else
            txtRecmet.Visible = False
            txtRecmet.Text = "0"
        End If
        txtRecmet.Focus()
    End Sub

    Private Sub chkTa_CheckedChanged(sender As Object, e As EventArgs) Handles chkTa.CheckedChanged
        If chkTa.Checked = True Then
            txtTa.Visible = True
        Else
            txtTa.Visible = False
            txtTa.Text = "0"
        End If
        txtTa.Focus()
    End Sub

    Private Sub chkTc_CheckedChanged(sender As Object, e As EventArgs) Handles chkTc.CheckedChanged
        If chkTc.Checked = True Then
            txtTc.Visible = True
        Else
            txtTc.Visible = False
            txtTc.Text = "0"
        End If
        txtTc.Focus()
    End Sub

    Private Sub chkTr_CheckedChanged(sender As Object, e As EventArgs) Handles chkTr.CheckedChanged
        If chkTr.Checked = True Then
            txtTr.Visible = True
        Else
            txtTr.Visible = False
            txtTr.Text = "0"
        End If
        txtTr.Focus()
    End Sub

    Private Sub chkUtilAlim_CheckedChanged(sender As Object, e As EventArgs) Handles chkUtilAlim.CheckedChanged
        If chkUtilAlim.Checked = True Then
            txtUtilAlim.Visible = True
        Else
            txtUtilAlim.Visible = False
            txtUtilAlim.Text = "0"
        End If
        txtUtilAlim.Focus()
    End Sub

    Private Sub chkUtilConc_CheckedChanged(sender As Object, e As EventArgs) Handles chkUtilConc.CheckedChanged
        If chkUtilConc.Checked = True Then
            txtUtilConc.Visible = True
        Else
            txtUtilConc.Visible = False
            txtUtilConc.Text = "0"
        End If
        txtUtilConc.Focus()
    End Sub

    Private Sub chkUtilRej_CheckedChanged(sender As Object, e As EventArgs) Handles chkUtilRej.CheckedChanged
        If chkUtilRej.Checked = True Then
            txtUtilRej.Visible = True
        Else
            txtUtilRej.Visible = False
            txtUtilRej.Text = "0"
        End If
        txtUtilRej.Focus()
    End Sub

    Private Sub btnCalculate_Click(sender As Object, e As EventArgs) Handles btnCalculate.Click
        ' All eleven values start at zero, and every rule below treats zero as unknown. An entered
        ' 0 therefore cannot be told apart from a missing value and may be overwritten.
        Dim Alim, Conc, Rej, Recmass, Recmet, ta, tc, tr, UtilAlim, UtilConc, UtilRej As Double
        Dim Message As String
        Dim counter As Integer = 0
        ' Each pass applies every rule once, top to bottom, so a value found by a later rule only
        ' reaches the earlier rules on the next pass. 26 passes (counter 0 to 25) always run, with
        ' no check for whether the values have stopped changing.
        Do
            '"Orbita" os dados da tabela circularmente
            If chkAlim.Checked = True Then
                ' The String to Double conversion is implicit and follows the current culture.
                ' Empty or non-numeric text reads as 0, that is, as unknown.
                Alim = If(IsNumeric(txtAlim.Text), txtAlim.Text, 0)
            End If

            If chkConc.Checked = True Then
                Conc = If(IsNumeric(txtConc.Text), txtConc.Text, 0)
            End If

            If chkRej.Checked = True Then
                Rej = If(IsNumeric(txtRej.Text), txtRej.Text, 0)
            End If

            If chkRecmass.Checked = True Then
                Recmass = If(IsNumeric(txtRecmass.Text), txtRecmass.Text, 0)
            End If

            If chkMet.Checked = True Then
                Recmet = If(IsNumeric(txtRecmet.Text), txtRecmet.Text, 0)
            End If

            If chkTa.Checked = True Then
                ta = If(IsNumeric(txtTa.Text), txtTa.Text, 0)
            End If

            If chkTc.Checked = True Then
                tc = If(IsNumeric(txtTc.Text), txtTc.Text, 0)
            End If

            If chkTr.Checked = True Then
                tr = If(IsNumeric(txtTr.Text), txtTr.Text, 0)
            End If

            If chkUtilAlim.Checked = True Then
                UtilAlim = If(IsNumeric(txtUtilAlim.Text), txtUtilAlim.Text, 0)
            End If

            If chkUtilConc.Checked = True Then
                UtilConc = If(IsNumeric(txtUtilConc.Text), txtUtilConc.Text, 0)
            End If

            If chkUtilRej.Checked = True Then
                UtilRej = If(IsNumeric(txtUtilRej.Text), txtUtilRej.Text, 0)
            End If

            '"Quebra do calculo"
            If Conc <> 0 And Rej <> 0 Then 'Cálculando em "L", através de Conc e Rejeito
                Alim = Conc + Rej
            End If

            If Alim <> 0 And Conc <> 0 Then 'Cálculando Rejeito, a partir de "L" e Conc
                Rej = Alim - Conc
            End If

            If Alim <> 0 And Rej <> 0 Then 'Cálculando Conc, a partir de "L" e Rejeito
                Conc = Alim - Rej
            End If

            ' Worked through the rules: feed 100 and concentrate 30 give tailings 70 and mass
            ' recovery 30. Feed grade 5 gives contained feed 5, and concentrate grade 15 gives
            ' contained concentrate 4.5, so metal recovery is 90 and contained tailings 0.5.
            If Alim <> 0 And Conc <> 0 Then 'Cálculando Recmass (Recuperação mássica)
                Recmass = ((Conc / Alim) * 100)
            End If

            If Recmass <> 0 And Conc <> 0 Then 'Cálculando "L" através de R ass. e Conc
                Alim = ((Conc / Recmass) * 100)
            End If

            If Recmass <> 0 And Alim <> 0 Then 'Cálculando Conc, através de L e Recmass
                Conc = Alim * Recmass / 100
            End If

            ' Every division is preceded by a <> 0 test on its divisor, so no rule divides by
            ' zero.
            If UtilAlim <> 0 And UtilConc <> 0 Then 'Cálculando Recmet, através do Util. Alim. e Util. Conc.
                Recmet = UtilConc / UtilAlim * 100
            End If

            If Recmet <> 0 And UtilConc <> 0 Then 'Cálculando Util. Alim. através da Recmet e Util. Conc.
                UtilAlim = UtilConc / Recmet * 100
            End If

            If Recmet <> 0 And UtilAlim <> 0 Then 'Cacluando Util. Conc. através de Recmet e Util. Alim.
                UtilConc = UtilAlim * Recmet / 100
            End If

            If UtilAlim <> 0 And Alim <> 0 Then 'Cálculando Teor Alim através Util. Alim. e L.
                ta = UtilAlim / Alim * 100
            End If

            If UtilAlim <> 0 And ta <> 0 Then 'Cálculando "L" através Util. Alim. e Teor Alim.
                Alim = UtilAlim / ta * 100
            End If

            If ta <> 0 And Alim <> 0 Then 'Cálculando Util. Alim. através Teor Alim. e L.
                UtilAlim = Alim * ta / 100
            End If

            If UtilConc <> 0 And Conc <> 0 Then 'Cálculando Teor Conc. através Util Conc. e Conc.
                tc = UtilConc / Conc * 100
            End If

            If UtilConc <> 0 And tc <> 0 Then 'Cálculando Conc. através Util. Conc. e Teor Conc.
                Conc = UtilConc / tc * 100
            End If

            If tc <> 0 And Conc <> 0 Then 'Cálculando Util. Conc. através Teor Conc. eConc.
                UtilConc = Conc * tc / 100
            End If

            If UtilRej <> 0 And Rej <> 0 Then 'Cálculando Teor Rej. através Util Rej. e Rej.
                tr = UtilRej / Rej * 100
            End If

            If UtilRej <> 0 And tr <> 0 Then 'Cálculando Rej. através Util. Rej. e Teor Rej.
                Rej = UtilRej / tr * 100
            End If

            If tr <> 0 And Rej <> 0 Then 'Cálculando Util. Rej. através Teor Rej. eRej.
                UtilRej = Rej * tr / 100
            End If

            ' These three rules keep UtilAlim = UtilConc + UtilRej. A negative result is kept,
            ' since the tests only exclude zero.
            If UtilAlim <> 0 And UtilConc <> 0 Then 'Cálculando Util. Rej. através Util. Alim. eConc.
                UtilRej = UtilAlim - UtilConc
            End If

            If UtilAlim <> 0 And UtilRej <> 0 Then 'Cálculando Util. Conc. através Util. Alim. e Rej.
                UtilConc = UtilAlim - UtilRej
            End If

            If UtilRej <> 0 And UtilConc <> 0 Then 'Cálculando Util. Alim. através Util. Rej. eUti. Conc
                UtilAlim = UtilConc + UtilRej
            End If

            ' Metal recovery equals mass recovery times tc/ta, because each contained mass is mass
            ' times grade/100. Mass recovery 20 with tc 30 and ta 10 gives 60.
            If Recmass <> 0 And tc <> 0 And ta <> 0 Then 'Cálculando Recmet, através de Rec Mass. Tc e Ta
                Recmet = Recmass * (tc / ta)
            End If

            If Recmet <> 0 And tc <> 0 And ta <> 0 Then 'Cálculando Rec. Mass. através de Rec. Met., Tc e Ta
                Recmass = Recmet / (tc / ta)
            End If

            counter += 1
        Loop Until counter > 25

        Message = "Um ou mais parâmetros resultaram em zero, reveja os valores digitados se você precisa do cálculo completo."

        ' Zeros and negative results raise the message, as the help on error messages says.
        If Alim <= 0 Or Conc <= 0 Or Rej <= 0 Or Recmass <= 0 Or Recmet <= 0 Or ta <= 0 Or tc <= 0 Or tr <= 0 Or UtilAlim <= 0 Or UtilConc <= 0 Or UtilRej <= 0 Then
            MessageBox.Show(Message)
        End If

        ' Results are written back through a Double to String conversion in the current culture,
        ' the same culture the loop reads with.
        txtAlim.Text = Math.Round(Alim, 2)
        txtConc.Text = Math.Round(Conc, 2)
        txtRej.Text = Math.Round(Rej, 2)
        txtRecmass.Text = Math.Round(Recmass, 2)
        txtRecmet.Text = Math.Round(Recmet, 2)
        txtTa.Text = Math.Round(ta, 2)
        txtTc.Text = Math.Round(tc, 2)
        txtTr.Text = Math.Round(tr, 2)
        txtUtilAlim.Text = Math.Round(UtilAlim, 2)
        txtUtilConc.Text = Math.Round(UtilConc, 2)
        txtUtilRej.Text = Math.Round(UtilRej, 2)

        ' Where Math.Round has "2" in my case is the number of houses to what you want to round. 
        ' Can see for example that, value 2 => Value = Math.Round (Value, 2)
        ' Have value = 51,23192381 => 51.23 => Math.Round (Value, 2)
        ' Have value = 51,23792381 => 51.24 => Math.Round (Value, 2)

        txtAlim.Visible = True
        txtConc.Visible = True
        txtRej.Visible = True
        txtRecmass.Visible = True
        txtRecmet.Visible = True
        txtTa.Visible = True
        txtTc.Visible = True
        txtTr.Visible = True
        txtUtilAlim.Visible = True
        txtUtilConc.Visible = True
        txtUtilRej.Visible = True

        txtAlim.ReadOnly = True
        txtConc.ReadOnly = True
        txtRej.ReadOnly = True
        txtRecmass.ReadOnly = True
        txtRecmet.ReadOnly = True
        txtTa.ReadOnly = True
        txtTc.ReadOnly = True
        txtTr.ReadOnly = True
        txtUtilAlim.ReadOnly = True
        txtUtilConc.ReadOnly = True
        txtUtilRej.ReadOnly = True

    End Sub

    Private Sub CriadorToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CriadorToolStripMenuItem.Click
        frmCreator.Show()
    End Sub

    ''' <summary>
    ''' Returns every box to its designer state: text "0", editable, unchecked and hidden.
    ''' </summary>
    Private Sub btnclear_Click(sender As Object, e As EventArgs) Handles btnclear.Click
        txtAlim.Text = 0
        txtConc.Text = 0
        txtRej.Text = 0
        txtRecmass.Text = 0
        txtRecmet.Text = 0
        txtTa.Text = 0
        txtTc.Text = 0
        txtTr.Text = 0
        txtUtilAlim.Text = 0
        txtUtilConc.Text = 0
        txtUtilRej.Text = 0

        txtAlim.ReadOnly = False
        txtConc.ReadOnly = False
        txtRej.ReadOnly = False
        txtRecmass.ReadOnly = False
        txtRecmet.ReadOnly = False
        txtTa.ReadOnly = False
        txtTc.ReadOnly = False
        txtTr.ReadOnly = False
        txtUtilAlim.ReadOnly = False
        txtUtilConc.ReadOnly = False
        txtUtilRej.ReadOnly = False


        ' Setting Checked to False raises CheckedChanged only for boxes that were checked. Those
        ' handlers hide the box and write "0", which the surrounding lines repeat for every box.
        chkAlim.Checked = False
        chkConc.Checked = False
        chkRej.Checked = False
        chkRecmass.Checked = False
        chkMet.Checked = False
        chkTa.Checked = False
        chkTc.Checked = False
        chkTr.Checked = False
        chkUtilAlim.Checked = False
        chkUtilConc.Checked = False
        chkUtilRej.Checked = False

        txtAlim.Visible = False
        txtConc.Visible = False
        txtRej.Visible = False
        txtRecmass.Visible = False
        txtRecmet.Visible = False
        txtTa.Visible = False
        txtTc.Visible = False
        txtTr.Visible = False
        txtUtilAlim.Visible = False
        txtUtilConc.Visible = False
        txtUtilRej.Visible = False

    End Sub

    Private Sub btnFluxograma_Click(sender As Object, e As EventArgs) Handles btnFluxograma.Click
        frmFluxograma.Show()
    End Sub

    ''' <summary>
    ''' Fills every box with one random set of values for an exercise, derived through the same
    ''' rules as the calculation, then locks the boxes as a calculation does.
    ''' </summary>
    Private Sub btnCreateRandom_Click(sender As Object, e As EventArgs) Handles btnCreateRandom.Click
        Dim RandomNumbers As New Random()
        txtAlim.Visible = True
        txtConc.Visible = True
        txtRej.Visible = True
        txtRecmass.Visible = True
        txtRecmet.Visible = True
        txtTa.Visible = True
        txtTc.Visible = True
        txtTr.Visible = True
        txtUtilAlim.Visible = True
        txtUtilConc.Visible = True
        txtUtilRej.Visible = True

        Dim alimrandom As Double
        ' Random.Next excludes its upper bound, so the feed is 240 to 999 times a factor of 1.00
        ' to 1.99, about 240 to 1988.
        alimrandom = RandomNumbers.Next(240, 1000) * (RandomNumbers.Next(100, 200) / 100)
        txtAlim.Text = alimrandom

        Dim concrandom As Double
        Dim rejrandom As Double
        ' The concentrate is 40 to 74 percent of the feed.
        concrandom = alimrandom * RandomNumbers.Next(40, 75) / 100
        Dim ta, tr, tc, recmass, recmet, utilalim, UtilConc, UtilRej As Double
        Dim Message As String

        ' ta is drawn from 5 to 19 and tc from 15 to 84. The ta written here is overwritten by the
        ' rounded value at the end.
        ta = RandomNumbers.Next(5, 20)
        txtTa.Text = ta
        tc = RandomNumbers.Next(15, 85)

        Dim counter As Integer = 0
        Do
            ' Contained metal in the feed must exceed that in the concentrate, so the tailings
            ' keep a positive share: feed 500 at ta 10 against concentrate 250 at tc 15 gives 5000
            ' > 3750. Once the test passes, tc is no longer redrawn. If it never passes in 501
            ' tries, the last draw stays.
            If alimrandom * ta > concrandom * tc Then
                txtTc.Text = tc
            Else
                tc = RandomNumbers.Next(6, 85)
            End If
            counter += 1
        Loop Until counter > 500


        Dim counter2 As Integer = 0
        Do
            ' rejrandom is still zero on the first pass, so this rule is skipped and the next
            ' one sets it to feed minus concentrate.
            If concrandom <> 0 And rejrandom <> 0 Then 'Cálculando em "L", através de Conc e Rejeito
                alimrandom = concrandom + rejrandom
            End If

            If alimrandom <> 0 And concrandom <> 0 Then 'Cálculando Rejeito, a partir de "L" e Conc
                rejrandom = alimrandom - concrandom
            End If

            If alimrandom <> 0 And rejrandom <> 0 Then 'Cálculando Conc, a partir de "L" e Rejeito
                concrandom = alimrandom - rejrandom
            End If

            If alimrandom <> 0 And concrandom <> 0 Then 'Cálculando Recmass (Recuperação mássica)
                recmass = concrandom / alimrandom * 100
            End If

            If recmass <> 0 And concrandom <> 0 Then 'Cálculando "L" através de R ass. e Conc
                alimrandom = concrandom / recmass * 100
            End If

            If recmass <> 0 And alimrandom <> 0 Then 'Cálculando Conc, através de L e Recmass
                concrandom = (alimrandom * recmass) / 100
            End If

            If utilalim <> 0 And UtilConc <> 0 Then 'Cálculando Recmet, através do Util. Alim. e Util. Conc.
                recmet = UtilConc / utilalim * 100
            End If

            If recmet <> 0 And UtilConc <> 0 Then 'Cálculando Util. Alim. através da Recmet e Util. Conc.
                utilalim = UtilConc / recmet * 100
            End If

            If recmet <> 0 And utilalim <> 0 Then 'Cacluando Util. Conc. através de Recmet e Util. Alim.
                UtilConc = utilalim * recmet / 100
            End If

            If utilalim <> 0 And alimrandom <> 0 Then 'Cálculando Teor Alim através Util. Alim. e L.
                ta = utilalim / alimrandom * 100
            End If

            If utilalim <> 0 And ta <> 0 Then 'Cálculando "L" através Util. Alim. e Teor Alim.
                alimrandom = utilalim / ta * 100
            End If

            If ta <> 0 And alimrandom <> 0 Then 'Cálculando Util. Alim. através Teor Alim. e L.
                utilalim = alimrandom * ta / 100
            End If

            If UtilConc <> 0 And concrandom <> 0 Then 'Cálculando Teor Conc. através Util Conc. e Conc.
                tc = UtilConc / concrandom * 100
            End If

            If UtilConc <> 0 And tc <> 0 Then 'Cálculando Conc. através Util. Conc. e Teor Conc.
                concrandom = UtilConc / tc * 100
            End If

            If tc <> 0 And concrandom <> 0 Then 'Cálculando Util. Conc. através Teor Conc. eConc.
                UtilConc = concrandom * tc / 100
            End If

            If UtilRej <> 0 And rejrandom <> 0 Then 'Cálculando Teor Rej. através Util Rej. e Rej.
                tr = UtilRej / rejrandom * 100
            End If

            If UtilRej <> 0 And tr <> 0 Then 'Cálculando Rej. através Util. Rej. e Teor Rej.
                rejrandom = UtilRej / tr * 100
            End If

            If tr <> 0 And rejrandom <> 0 Then 'Cálculando Util. Rej. através Teor Rej. eRej.
                UtilRej = rejrandom * tr / 100
            End If

            If utilalim <> 0 And UtilConc <> 0 Then 'Cálculando Util. Rej. através Util. Alim. eConc.
                UtilRej = utilalim - UtilConc
            End If

            If utilalim <> 0 And UtilRej <> 0 Then 'Cálculando Util. Conc. através Util. Alim. e Rej.
                UtilConc = utilalim - UtilRej
            End If

            If UtilRej <> 0 And UtilConc <> 0 Then 'Cálculando Util. Alim. através Util. Rej. eUti. Conc
                utilalim = UtilConc + UtilRej
            End If

            If recmass <> 0 And tc <> 0 And ta <> 0 Then 'Cálculando Recmet, através de Rec Mass. Tc e Ta
                recmet = recmass * (tc / ta)
            End If

            If recmet <> 0 And tc <> 0 And ta <> 0 Then 'Cálculando Rec. Mass. através de Rec. Met., Tc e Ta
                recmass = recmet / (tc / ta)
            End If

            Dim counter3 As Integer = 0

            ' On the first outer pass tr is still zero, because UtilRej is only set after the tr
            ' rules. So every one of the 1001 passes here draws a new tc from 20 to 89. Later
            ' outer passes recompute tc from UtilConc and the concentrate before reaching this
            ' loop.
            Do
                If tr > 0 Then
                    txtTc.Text = tc
                Else
                    tc = RandomNumbers.Next(20, 90)
                End If
                counter3 += 1
            Loop Until counter3 > 1000

            counter2 += 1
        Loop Until counter2 > 25

        Message = "Um ou mais parâmetros resultaram em zero ou valores negativos, reveja os valores digitados se você precisa do cálculo completo"

        ' Like the calculation, this check also flags negative values, which arise when the
        ' contained tailings mass comes out below zero.
        If alimrandom <= 0 Or concrandom <= 0 Or rejrandom <= 0 Or recmass <= 0 Or recmet <= 0 Or ta <= 0 Or tc <= 0 Or tr <= 0 Or utilalim <= 0 Or UtilConc <= 0 Or UtilRej <= 0 Then
            MessageBox.Show(Message)
        End If

        txtAlim.Text = Math.Round(alimrandom, 2)
        txtConc.Text = Math.Round(concrandom, 2)
        txtRej.Text = Math.Round(rejrandom, 2)
        txtRecmass.Text = Math.Round(recmass, 2)
        txtRecmet.Text = Math.Round(recmet, 2)
        txtTa.Text = Math.Round(ta, 2)
        txtTc.Text = Math.Round(tc, 2)
        txtTr.Text = Math.Round(tr, 2)
        txtUtilAlim.Text = Math.Round(utilalim, 2)
        txtUtilConc.Text = Math.Round(UtilConc, 2)
        txtUtilRej.Text = Math.Round(UtilRej, 2)

        txtAlim.Visible = True
        txtConc.Visible = True
        txtRej.Visible = True
        txtRecmass.Visible = True
        txtRecmet.Visible = True
        txtTa.Visible = True
        txtTc.Visible = True
        txtTr.Visible = True
        txtUtilAlim.Visible = True
        txtUtilConc.Visible = True
        txtUtilRej.Visible = True

        txtAlim.ReadOnly = True
        txtConc.ReadOnly = True
        txtRej.ReadOnly = True
        txtRecmass.ReadOnly = True
        txtRecmet.ReadOnly = True
        txtTa.ReadOnly = True
        txtTc.ReadOnly = True
        txtTr.ReadOnly = True
        txtUtilAlim.ReadOnly = True
        txtUtilConc.ReadOnly = True
        txtUtilRej.ReadOnly = True

    End Sub

    Private Sub ComoUtilizarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ComoUtilizarToolStripMenuItem.Click
        Dim msg1 As String
        Dim msg2 As String
        Dim msg3 As String
        Dim msg4 As String
        Dim msg5 As String
        msg1 = "1 - Marque somente as variáveis que você possui"
        msg2 = "2- Insira os valores que você tem nas caixas de texto que aparecerão"
        msg3 = "3- Clique no botao na parte de baixo para calcular o restante dos valores (eles aparecerão automaticamente nas devidas caixas"
        msg4 = "4- Clique no botao resetar antes de comecar um novo calculo"
        msg5 = "Obs.: É possível gerar valores aleatórios para todas as caixas de uma vez, se for o caso de elaboração de um exercício"

        MessageBox.Show(msg1 & Environment.NewLine & Environment.NewLine & msg2 & Environment.NewLine & Environment.NewLine & msg3 &
                        Environment.NewLine & Environment.NewLine & msg4 & Environment.NewLine & Environment.NewLine & msg5, "Ajuda")
    End Sub

    Private Sub MensagensDeErroToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MensagensDeErroToolStripMenuItem.Click
        Dim msgeMsg2 As String
        Dim msgeMsg3 As String
        Dim msgeMsg4 As String
        msgeMsg2 = "A mensagem de erro aparece automaticamene caso um dos valores finais tenho sido igual ou menor à zero"
        msgeMsg3 = "Se você precisa dessas variáveis reveja os valores que você entrou no programa e tente novamente"
        msgeMsg4 = "Caso você não precise dessas variáveis apenas ignore a mensagem de erro"
        MessageBox.Show(msgeMsg2 & Environment.NewLine & Environment.NewLine & msgeMsg3 & Environment.NewLine & Environment.NewLine & msgeMsg4,
                        "Ajuda")
    End Sub

    Private Sub bntWrittenExc_Click(sender As Object, e As EventArgs) Handles bntWrittenExc.Click
        Dim alimentacao As String = txtAlim.Text
        Dim concentrado As String = txtConc.Text
        Dim rejeito As String = txtRej.Text
        Dim tAlimentacao As String = txtTa.Text
        Dim tConcetrado As String = txtTc.Text
        Dim tRejeito As String = txtTr.Text
        Dim utilAlim As String = txtUtilAlim.Text
        Dim utilConc As String = txtUtilConc.Text
        Dim utilRej As String = txtUtilRej.Text
        Dim recupCFMassa As String = txtRecmass.Text
        Dim reccupCFMetal As String = txtRecmet.Text
        Dim msgMsg1 As String = "Suponha que você trabalha em uma planta de beneficiamento,
        a qual  é alimentada com "
        Dim msgMsg2 As String = "t/h. Sabe-se que essa alimentação possui "
        Dim msgMsg3 As String = "% de sólidos, e que o teor é de "
        Dim msgMsg4 As String = "%. Se a planta possui uma recuperação mássica de "
        Dim msgMsg5 As String = "%. E o teor no rejeito é de "
        Dim msgMsg6 As String = "%. Calcule:"
        Dim msgMsga As String = "a) O teor no concentrado"
        Dim msgMsgb As String = "b) O volume de água que vai para a barragem"
        Dim msgMsgc As String = "c) A recuperação metalúrgica"
        Dim msgMsgFinal As String = "Esses valores de recuperação em massa e metalúrgica estão bons?"
        Dim RandomNumbers As New Random()
        MessageBox.Show(msgMsg1 & alimentacao & msgMsg2 & RandomNumbers.Next(20, 60) & msgMsg3 & tAlimentacao & msgMsg4 & recupCFMassa & msgMsg5 & tRejeito & msgMsg6 &
                        Environment.NewLine & msgMsga & Environment.NewLine & msgMsgb & Environment.NewLine & msgMsgc & Environment.NewLine & Environment.NewLine & msgMsgFinal, "Ex. Escrito")

    End Sub
End Class
