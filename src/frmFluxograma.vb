''' <summary>
''' Solves the balance of one separation step in which the Alim stream splits into a Conc stream and
''' a Rej stream, each described by the same eight quantities. The calculate handler reads all 24
''' boxes into local doubles. It applies balance and ratio rules over many passes, writes the
''' results back rounded, and locks the boxes. Only the reset handler unlocks them; it either zeroes
''' everything or, when a radio button is checked, carries one output stream into the Alim boxes so
''' the next step can be chained. The remaining two buttons move between this form and
''' frmMassCalculator, or close both.
''' </summary>
Public Class frmFluxograma
    
    ''' <summary>
    ''' Works out the missing values of one separation step. A zero in any box counts as unknown, so
    ''' a real zero can't be entered as a given. The Text to Double conversions below use the
    ''' current culture, and empty or non-numeric text reads as 0, so as unknown.
    ''' </summary>
    Private Sub btnCalculate_Click(sender As Object, e As EventArgs) Handles btnCalculate.Click

        'Se a roti for selecionada, e uma ou mais células não possuirem valores, o programa, divide, multiplica ou subtrai para 
        'descobrir o que falta.

        Dim SolAlim As Double = If(IsNumeric(txtSolAlim.Text), txtSolAlim.Text, 0)
        Dim PolpaAlim As Double = If(IsNumeric(txtPolpaAlim.Text), txtPolpaAlim.Text, 0)
        Dim PerctSolAlim As Double = If(IsNumeric(txtperctSolAlim.Text), txtperctSolAlim.Text, 0)
        Dim AguaAlim As Double = If(IsNumeric(txtAguaAlim.Text), txtAguaAlim.Text, 0)
        Dim MUAlim As Double = If(IsNumeric(txtMUAlim.Text), txtMUAlim.Text, 0)
        Dim TeorA As Double = If(IsNumeric(txtTeorA.Text), txtTeorA.Text, 0)
        Dim DPolpaAlim As Double = If(IsNumeric(txtDPolpaAlim.Text), txtDPolpaAlim.Text, 0)
        Dim VolPolpaAlim As Double = If(IsNumeric(txtVolPolpaAlim.Text), txtVolPolpaAlim.Text, 0)

        Dim SolConc As Double = If(IsNumeric(txtSolConc.Text), txtSolConc.Text, 0)
        Dim PolpaConc As Double = If(IsNumeric(txtPolpaConc.Text), txtPolpaConc.Text, 0)
        Dim PerctSolConc As Double = If(IsNumeric(txtPerctSolConc.Text), txtPerctSolConc.Text, 0)
        ' The Conc and Rej water values are read from txtVolAguaCon and txtVolAguaRej and later
        ' written back to those same boxes, unlike the Alim water value, which uses txtAguaAlim.
        Dim AguaConc As Double = If(IsNumeric(txtVolAguaCon.Text), txtVolAguaCon.Text, 0)
        Dim MUConc As Double = If(IsNumeric(txtMUConc.Text), txtMUConc.Text, 0)
        Dim TeorC As Double = If(IsNumeric(txtTeorC.Text), txtTeorC.Text, 0)
        Dim DPolpaConc As Double = If(IsNumeric(txtDPolpaConc.Text), txtDPolpaConc.Text, 0)
        Dim VolPolpaConc As Double = If(IsNumeric(txtVolPolpaConc.Text), txtVolPolpaConc.Text, 0)

        Dim SolRej As Double = If(IsNumeric(txtSolRej.Text), txtSolRej.Text, 0)
        Dim PolpaRej As Double = If(IsNumeric(txtPolpaRej.Text), txtPolpaRej.Text, 0)
        Dim PerctSolRej As Double = If(IsNumeric(txtPerctSolRej.Text), txtPerctSolRej.Text, 0)
        Dim AguaRej As Double = If(IsNumeric(txtVolAguaRej.Text), txtVolAguaRej.Text, 0)
        Dim MURej As Double = If(IsNumeric(txtMURej.Text), txtMURej.Text, 0)
        Dim TeorR As Double = If(IsNumeric(txtTeorR.Text), txtTeorR.Text, 0)
        Dim DPolpaRej As Double = If(IsNumeric(txtDPolpaRej.Text), txtDPolpaRej.Text, 0)
        Dim VolPolpaRej As Double = If(IsNumeric(txtVolPolpaRej.Text), txtVolPolpaRej.Text, 0)

        ' Each pass applies every rule once, in a fixed order. A value found late in a pass, such
        ' as Polpa from a percentage, reaches the stream balances at the top only on the next
        ' pass, so the 26 passes let chains of deductions spread. A rule fires whenever both its
        ' inputs are nonzero, so it also overwrites a typed value: with SolAlim 100, SolConc 30
        ' and SolRej 50 all entered, the first rule sets SolRej to 70.
        For i As Integer = 0 To 25

            ' Sol balance across streams: Alim is the sum of Conc and Rej, so any two give the
            ' third. For example, SolConc 30 and SolRej 70 give SolAlim 100. The same three-rule
            ' pattern follows for Polpa, Agua, MU and VolPolpa.
            If SolAlim <> 0 And SolConc <> 0 Then
                SolRej = SolAlim - SolConc
            End If
            If SolAlim <> 0 And SolRej <> 0 Then
                SolConc = SolAlim - SolRej
            End If
            If SolConc <> 0 And SolRej <> 0 Then
                SolAlim = SolConc + SolRej
            End If
            ' Polpa balances across the streams in the same way. A Polpa value found here also
            ' feeds the density, percentage and water rules further down in this pass.
            If PolpaAlim <> 0 And PolpaConc <> 0 Then
                PolpaRej = PolpaAlim - PolpaConc
            End If
            If PolpaAlim <> 0 And PolpaRej <> 0 Then
                PolpaConc = PolpaAlim - PolpaRej
            End If
            If PolpaConc <> 0 And PolpaRej <> 0 Then
                PolpaAlim = PolpaConc + PolpaRej
            End If
            ' This is the water balance, feed against the two outputs.
            If AguaAlim <> 0 And AguaConc <> 0 Then
                AguaRej = AguaAlim - AguaConc
            End If
            If AguaAlim <> 0 And AguaRej <> 0 Then
                AguaConc = AguaAlim - AguaRej
            End If
            If AguaConc <> 0 And AguaRej <> 0 Then
                AguaAlim = AguaConc + AguaRej
            End If
            ' MU balances across the streams like Sol does. Inside each stream, MU is tied to Sol
            ' through Teor in the rules further down.
            If MUAlim <> 0 And MUConc <> 0 Then
                MURej = MUAlim - MUConc
            End If
            If MUAlim <> 0 And MURej <> 0 Then
                MUConc = MUAlim - MURej
            End If
            If MUConc <> 0 And MURej <> 0 Then
                MUAlim = MUConc + MURej
            End If
            ' VolPolpa is summed across the streams like the mass quantities, so a volume found
            ' from density in one pass can complete the third stream in the next.
            If VolPolpaAlim <> 0 And VolPolpaConc <> 0 Then
                VolPolpaRej = VolPolpaAlim - VolPolpaConc
            End If
            If VolPolpaAlim <> 0 And VolPolpaRej <> 0 Then
                VolPolpaConc = VolPolpaAlim - VolPolpaRej
            End If
            If VolPolpaConc <> 0 And VolPolpaRej <> 0 Then
                VolPolpaAlim = VolPolpaConc + VolPolpaRej
            End If

            ' Per stream, VolPolpa equals Polpa divided by DPolpa; PolpaAlim 400 with DPolpaAlim 2
            ' gives VolPolpaAlim 200. Every divisor in these rules is tested nonzero in the same
            ' condition, so none of the divisions can divide by zero.
            If DPolpaAlim <> 0 And PolpaAlim <> 0 Then
                VolPolpaAlim = PolpaAlim / DPolpaAlim
            End If
            If DPolpaAlim <> 0 And VolPolpaAlim <> 0 Then
                PolpaAlim = VolPolpaAlim * DPolpaAlim
            End If
            If PolpaAlim <> 0 And VolPolpaAlim <> 0 Then
                DPolpaAlim = PolpaAlim / VolPolpaAlim
            End If

            ' The same density relation for the Conc stream. Here, PolpaConc 120 with DPolpaConc
            ' 1.5 gives VolPolpaConc 80.
            If DPolpaConc <> 0 And PolpaConc <> 0 Then
                VolPolpaConc = PolpaConc / DPolpaConc
            End If
            If DPolpaConc <> 0 And VolPolpaConc <> 0 Then
                PolpaConc = VolPolpaConc * DPolpaConc
            End If
            If PolpaConc <> 0 And VolPolpaConc <> 0 Then
                DPolpaConc = PolpaConc / VolPolpaConc
            End If

            ' The same density relation for the Rej stream. When two of its three values are
            ' known, the third is filled.
            If DPolpaRej <> 0 And PolpaRej <> 0 Then
                VolPolpaRej = PolpaRej / DPolpaRej
            End If
            If DPolpaRej <> 0 And VolPolpaRej <> 0 Then
                PolpaRej = VolPolpaRej * DPolpaRej
            End If
            If PolpaRej <> 0 And VolPolpaRej <> 0 Then
                DPolpaRej = PolpaRej / VolPolpaRej
            End If

            ' PerctSol is Sol as a percentage of Polpa. SolAlim 100 with PerctSolAlim 25 gives
            ' PolpaAlim 100 * 100 / 25 = 400. The third rule then recomputes the percentage from
            ' that pair, which leaves it unchanged when the first rule has just run.
            If PerctSolAlim <> 0 And SolAlim <> 0 Then
                PolpaAlim = SolAlim * 100 / PerctSolAlim
            End If
            If PerctSolAlim <> 0 And PolpaAlim <> 0 Then
                SolAlim = PolpaAlim * PerctSolAlim / 100
            End If
            If PolpaAlim <> 0 And SolAlim <> 0 Then
                PerctSolAlim = SolAlim / PolpaAlim * 100
            End If

            ' The same percentage relation for Conc. SolConc 30 with PerctSolConc 25 gives
            ' PolpaConc 120.
            If PerctSolConc <> 0 And SolConc <> 0 Then
                PolpaConc = SolConc * 100 / PerctSolConc
            End If
            If PerctSolConc <> 0 And PolpaConc <> 0 Then
                SolConc = PolpaConc * PerctSolConc / 100
            End If
            If PolpaConc <> 0 And SolConc <> 0 Then
                PerctSolConc = SolConc / PolpaConc * 100
            End If

            ' The same percentage relation for Rej. It also lets a Polpa found in one pass yield
            ' the Sol needed by the balances in the next.
            If PerctSolRej <> 0 And SolRej <> 0 Then
                PolpaRej = SolRej * 100 / PerctSolRej
            End If
            If PerctSolRej <> 0 And PolpaRej <> 0 Then
                SolRej = PolpaRej * PerctSolRej / 100
            End If
            If PolpaRej <> 0 And SolRej <> 0 Then
                PerctSolRej = SolRej / PolpaRej * 100
            End If

            ' Teor is MU as a percentage of Sol. SolAlim 100 with TeorA 2 gives MUAlim 2, and
            ' MUAlim 2 with TeorA 2 gives SolAlim back as 100.
            If TeorA <> 0 And SolAlim <> 0 Then
                MUAlim = SolAlim * TeorA / 100
            End If
            If TeorA <> 0 And MUAlim <> 0 Then
                SolAlim = MUAlim * 100 / TeorA
            End If
            If SolAlim <> 0 And MUAlim <> 0 Then
                TeorA = MUAlim / SolAlim * 100
            End If

            ' The same relation for Conc. SolConc 30 with TeorC 10 gives MUConc 3.
            If TeorC <> 0 And SolConc <> 0 Then
                MUConc = SolConc * TeorC / 100
            End If
            If TeorC <> 0 And MUConc <> 0 Then
                SolConc = MUConc * 100 / TeorC
            End If
            If SolConc <> 0 And MUConc <> 0 Then
                TeorC = MUConc / SolConc * 100
            End If

            ' The same relation for Rej. With MU known in the other two streams, the MU balance
            ' above supplies MURej, and from that this rule can yield SolRej when TeorR is given.
            If TeorR <> 0 And SolRej <> 0 Then
                MURej = SolRej * TeorR / 100
            End If
            If TeorR <> 0 And MURej <> 0 Then
                SolRej = MURej * 100 / TeorR
            End If
            If SolRej <> 0 And MURej <> 0 Then
                TeorR = MURej / SolRej * 100
            End If

            ' Within a stream, Polpa is Sol plus Agua. Continuing the example, PolpaAlim 400 and
            ' SolAlim 100 give AguaAlim 300. That AguaAlim reaches the Agua balance at the top of
            ' the loop only on the following pass.
            If PolpaAlim <> 0 And SolAlim <> 0 Then
                AguaAlim = PolpaAlim - SolAlim
            End If
            If PolpaAlim <> 0 And AguaAlim <> 0 Then
                SolAlim = PolpaAlim - AguaAlim
            End If
            If SolAlim <> 0 And AguaAlim <> 0 Then
                PolpaAlim = SolAlim + AguaAlim
            End If

            ' The same split for Conc. PolpaConc 120 and SolConc 30 give AguaConc 90.
            If PolpaConc <> 0 And SolConc <> 0 Then
                AguaConc = PolpaConc - SolConc
            End If
            If PolpaConc <> 0 And AguaConc <> 0 Then
                SolConc = PolpaConc - AguaConc
            End If
            If SolConc <> 0 And AguaConc <> 0 Then
                PolpaConc = SolConc + AguaConc
            End If

            ' The same split for Rej. These are the last rules of a pass, so their results are
            ' used by the earlier rules only when the loop comes round again.
            If PolpaRej <> 0 And SolRej <> 0 Then
                AguaRej = PolpaRej - SolRej
            End If
            If PolpaRej <> 0 And AguaRej <> 0 Then
                SolRej = PolpaRej - AguaRej
            End If
            If SolRej <> 0 And AguaRej <> 0 Then
                PolpaRej = SolRej + AguaRej
            End If

        Next

        ' Results are rounded to two decimals and turned into text through an implicit Double to
        ' String conversion in the current culture, matching how the next click reads them. Any
        ' quantity never determined shows 0.
        txtPolpaAlim.Text = Math.Round(PolpaAlim, 2)
        txtSolAlim.Text = Math.Round(SolAlim, 2)
        txtAguaAlim.Text = Math.Round(AguaAlim, 2)
        txtperctSolAlim.Text = Math.Round(PerctSolAlim, 2)
        txtTeorA.Text = Math.Round(TeorA, 2)
        txtMUAlim.Text = Math.Round(MUAlim, 2)
        txtDPolpaAlim.Text = Math.Round(DPolpaAlim, 2)
        txtVolPolpaAlim.Text = Math.Round(VolPolpaAlim, 2)

        txtPolpaConc.Text = Math.Round(PolpaConc, 2)
        txtSolConc.Text = Math.Round(SolConc, 2)
        txtVolAguaCon.Text = Math.Round(AguaConc, 2)
        txtPerctSolConc.Text = Math.Round(PerctSolConc, 2)
        txtTeorC.Text = Math.Round(TeorC, 2)
        txtMUConc.Text = Math.Round(MUConc, 2)
        txtDPolpaConc.Text = Math.Round(DPolpaConc, 2)
        txtVolPolpaConc.Text = Math.Round(VolPolpaConc, 2)

        txtPolpaRej.Text = Math.Round(PolpaRej, 2)
        txtSolRej.Text = Math.Round(SolRej, 2)
        txtVolAguaRej.Text = Math.Round(AguaRej, 2)
        txtPerctSolRej.Text = Math.Round(PerctSolRej, 2)
        txtTeorR.Text = Math.Round(TeorR, 2)
        txtMURej.Text = Math.Round(MURej, 2)
        txtDPolpaRej.Text = Math.Round(DPolpaRej, 2)
        txtVolPolpaRej.Text = Math.Round(VolPolpaRej, 2)

        ' Locks every box so the solved values can't be edited in place. btnReset_Click is the
        ' only handler here that sets ReadOnly back to False.
        txtPolpaAlim.ReadOnly = True
        txtSolAlim.ReadOnly = True
        txtAguaAlim.ReadOnly = True
        txtperctSolAlim.ReadOnly = True
        txtTeorA.ReadOnly = True
        txtMUAlim.ReadOnly = True
        txtDPolpaAlim.ReadOnly = True
        txtVolPolpaAlim.ReadOnly = True

        txtPolpaConc.ReadOnly = True
        txtSolConc.ReadOnly = True
        txtVolAguaCon.ReadOnly = True
        txtPerctSolConc.ReadOnly = True
        txtTeorC.ReadOnly = True
        txtMUConc.ReadOnly = True
        txtDPolpaConc.ReadOnly = True
        txtVolPolpaConc.ReadOnly = True

        txtPolpaRej.ReadOnly = True
        txtSolRej.ReadOnly = True
        txtVolAguaRej.ReadOnly = True
        txtPerctSolRej.ReadOnly = True
        txtTeorR.ReadOnly = True
        txtMURej.ReadOnly = True
        txtDPolpaRej.ReadOnly = True
        txtVolPolpaRej.ReadOnly = True

        ' Warns when any of the 24 values is still zero after all passes, whether because the
        ' given values were not enough to find it or because a result came out exactly zero. The
        ' results stay written and locked either way.
        If SolAlim = 0 Or PolpaAlim = 0 Or PerctSolAlim = 0 Or AguaAlim = 0 Or MUAlim = 0 Or TeorA = 0 Or DPolpaAlim = 0 Or VolPolpaAlim = 0 Or SolConc = 0 Or PolpaConc = 0 Or PerctSolConc = 0 Or AguaConc = 0 Or MUConc = 0 Or TeorC = 0 Or DPolpaConc = 0 Or VolPolpaConc = 0 Or SolRej = 0 Or PolpaRej = 0 Or PerctSolRej = 0 Or AguaRej = 0 Or MURej = 0 Or TeorR = 0 Or DPolpaRej = 0 Or VolPolpaRej = 0 Then

            MessageBox.Show("Um ou mais parâmetros resultaram em zero, reveja os valores digitados se você precisa do cálculo completo.")
            'O uso do 'if...then...end if' aqui permitiu com que caso um resultado fosse zero, uma mensagem fosse exibida.

        End If

    End Sub

    ''' <summary>
    ''' Closes this form first, then frmMassCalculator.
    ''' </summary>
    Private Sub btnCloseAll_Click(sender As Object, e As EventArgs) Handles btnCloseAll.Click

        Me.Close()
        frmMassCalculator.Close()
        'Comandos escolhidos para fechar todas as telas abertas

    End Sub

    ''' <summary>
    ''' Hides rather than closes, so the entered and computed values and the read-only state are
    ''' still there when the form is shown again.
    ''' </summary>
    Private Sub btnBack_Click(sender As Object, e As EventArgs) Handles btnBack.Click

        Me.Hide()
        frmMassCalculator.Show()
        'Comandos usados para esconder a tela completa de fluxos, permitindo-o reabrir a mesma em seguida

    End Sub

    ''' <summary>
    ''' Unlocks all boxes, then rebuilds the inputs for the next step. With radSaveConc checked the
    ''' Conc values become the Alim values, with radSaveRej the Rej values do; both output streams
    ''' are then set to 0. With neither checked, everything is set to 0. Since the calculate handler
    ''' reads 0 as unknown, the carried stream is the only given until the user types more.
    ''' </summary>
    Private Sub btnReset_Click(sender As Object, e As EventArgs) Handles btnReset.Click

        txtPolpaAlim.ReadOnly = False
        txtSolAlim.ReadOnly = False
        txtAguaAlim.ReadOnly = False
        txtperctSolAlim.ReadOnly = False
        txtTeorA.ReadOnly = False
        txtMUAlim.ReadOnly = False
        txtDPolpaAlim.ReadOnly = False
        txtVolPolpaAlim.ReadOnly = False

        txtPolpaConc.ReadOnly = False
        txtSolConc.ReadOnly = False
        txtVolAguaCon.ReadOnly = False
        txtPerctSolConc.ReadOnly = False
        txtTeorC.ReadOnly = False
        txtMUConc.ReadOnly = False
        txtDPolpaConc.ReadOnly = False
        txtVolPolpaConc.ReadOnly = False

        txtPolpaRej.ReadOnly = False
        txtSolRej.ReadOnly = False
        txtVolAguaRej.ReadOnly = False
        txtPerctSolRej.ReadOnly = False
        txtTeorR.ReadOnly = False
        txtMURej.ReadOnly = False
        txtDPolpaRej.ReadOnly = False
        txtVolPolpaRej.ReadOnly = False
        'Comando para desbloquear os campos, que foram travados após o cálculo, para os mesmos se tornarem editáveis de novo.

        If radSaveConc.Checked = True Then
            ' Copies the box text as it stands, so the carried values are the two-decimal rounded
            ' figures, not the unrounded doubles from the calculation.
            txtPolpaAlim.Text = txtPolpaConc.Text
            txtSolAlim.Text = txtSolConc.Text
            txtAguaAlim.Text = txtVolAguaCon.Text
            txtperctSolAlim.Text = txtPerctSolConc.Text
            txtTeorA.Text = txtTeorC.Text
            txtMUAlim.Text = txtMUConc.Text
            txtDPolpaAlim.Text = txtDPolpaConc.Text
            txtVolPolpaAlim.Text = txtVolPolpaConc.Text

            ' The outputs are cleared only after their values were copied above; clearing them
            ' first would carry zeros into the Alim boxes.
            txtPolpaConc.Text = "0"
            txtSolConc.Text = "0"
            txtVolAguaCon.Text = "0"
            txtPerctSolConc.Text = "0"
            txtTeorC.Text = "0"
            txtMUConc.Text = "0"
            txtDPolpaConc.Text = "0"
            txtVolPolpaConc.Text = "0"

            txtPolpaRej.Text = "0"
            txtSolRej.Text = "0"
            txtVolAguaRej.Text = "0"
            txtPerctSolRej.Text = "0"
            txtTeorR.Text = "0"
            txtMURej.Text = "0"
            txtDPolpaRej.Text = "0"
            txtVolPolpaRej.Text = "0"
            'Função para manter os valores de uma saída do bloco anterior, zerando os dados das saídas do bloco atual
        End If

        ' The same carry as the Conc case, but taking the Rej boxes as the new Alim values. The
        ' copy again comes before the output boxes are cleared.
        If radSaveRej.Checked = True Then
            txtPolpaAlim.Text = txtPolpaRej.Text
            txtSolAlim.Text = txtSolRej.Text
            txtAguaAlim.Text = txtVolAguaRej.Text
            txtperctSolAlim.Text = txtPerctSolRej.Text
            txtTeorA.Text = txtTeorR.Text
            txtMUAlim.Text = txtMURej.Text
            txtDPolpaAlim.Text = txtDPolpaRej.Text
            txtVolPolpaAlim.Text = txtVolPolpaRej.Text

            txtPolpaConc.Text = "0"
            txtSolConc.Text = "0"
            txtVolAguaCon.Text = "0"
            txtPerctSolConc.Text = "0"
            txtTeorC.Text = "0"
            txtMUConc.Text = "0"
            txtDPolpaConc.Text = "0"
            txtVolPolpaConc.Text = "0"

            txtPolpaRej.Text = "0"
            txtSolRej.Text = "0"
            txtVolAguaRej.Text = "0"
            txtPerctSolRej.Text = "0"
            txtTeorR.Text = "0"
            txtMURej.Text = "0"
            txtDPolpaRej.Text = "0"
            txtVolPolpaRej.Text = "0"
            'Função para manter os valores de uma saída do bloco anterior, zerando os dados das saídas do bloco atual
        End If

        ' With no stream chosen, nothing is carried and all 24 boxes start the next step unknown.
        If radSaveConc.Checked = False And radSaveRej.Checked = False Then
            txtPolpaAlim.Text = "0"
            txtSolAlim.Text = "0"
            txtAguaAlim.Text = "0"
            txtperctSolAlim.Text = "0"
            txtTeorA.Text = "0"
            txtMUAlim.Text = "0"
            txtDPolpaAlim.Text = "0"
            txtVolPolpaAlim.Text = "0"

            txtPolpaConc.Text = "0"
            txtSolConc.Text = "0"
            txtVolAguaCon.Text = "0"
            txtPerctSolConc.Text = "0"
            txtTeorC.Text = "0"
            txtMUConc.Text = "0"
            txtDPolpaConc.Text = "0"
            txtVolPolpaConc.Text = "0"

            txtPolpaRej.Text = "0"
            txtSolRej.Text = "0"
            txtVolAguaRej.Text = "0"
            txtPerctSolRej.Text = "0"
            txtTeorR.Text = "0"
            txtMURej.Text = "0"
            txtDPolpaRej.Text = "0"
            txtVolPolpaRej.Text = "0"
        End If
        'Caso nenhuma opçãoe tenha sido selecionada, o programa apenas zera todas as células.

        radSaveConc.Checked = False
        ' Both radio buttons are cleared after each reset, so the next reset zeroes everything
        ' unless one is checked again.
        radSaveRej.Checked = False

    End Sub

End Class
