<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFluxograma
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grpboxLegenda = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.grpboxAlimentacao = New System.Windows.Forms.GroupBox()
        Me.txtSolAlim = New System.Windows.Forms.TextBox()
        Me.txtPolpaAlim = New System.Windows.Forms.TextBox()
        Me.txtperctSolAlim = New System.Windows.Forms.TextBox()
        Me.txtAguaAlim = New System.Windows.Forms.TextBox()
        Me.txtTeorA = New System.Windows.Forms.TextBox()
        Me.txtMUAlim = New System.Windows.Forms.TextBox()
        Me.txtDPolpaAlim = New System.Windows.Forms.TextBox()
        Me.txtVolPolpaAlim = New System.Windows.Forms.TextBox()
        Me.grpboxConcentrado = New System.Windows.Forms.GroupBox()
        Me.txtSolConc = New System.Windows.Forms.TextBox()
        Me.txtPolpaConc = New System.Windows.Forms.TextBox()
        Me.txtPerctSolConc = New System.Windows.Forms.TextBox()
        Me.txtVolAguaCon = New System.Windows.Forms.TextBox()
        Me.txtTeorC = New System.Windows.Forms.TextBox()
        Me.txtMUConc = New System.Windows.Forms.TextBox()
        Me.txtDPolpaConc = New System.Windows.Forms.TextBox()
        Me.txtVolPolpaConc = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.txtSolRej = New System.Windows.Forms.TextBox()
        Me.txtPolpaRej = New System.Windows.Forms.TextBox()
        Me.txtPerctSolRej = New System.Windows.Forms.TextBox()
        Me.txtVolAguaRej = New System.Windows.Forms.TextBox()
        Me.txtTeorR = New System.Windows.Forms.TextBox()
        Me.txtMURej = New System.Windows.Forms.TextBox()
        Me.txtDPolpaRej = New System.Windows.Forms.TextBox()
        Me.txtVolPolpaRej = New System.Windows.Forms.TextBox()
        Me.btnCalculate = New System.Windows.Forms.Button()
        Me.btnBack = New System.Windows.Forms.Button()
        Me.btnCloseAll = New System.Windows.Forms.Button()
        Me.radSaveConc = New System.Windows.Forms.RadioButton()
        Me.radSaveRej = New System.Windows.Forms.RadioButton()
        Me.btnReset = New System.Windows.Forms.Button()
        Me.grpboxLegenda.SuspendLayout()
        Me.grpboxAlimentacao.SuspendLayout()
        Me.grpboxConcentrado.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpboxLegenda
        '
        Me.grpboxLegenda.Controls.Add(Me.Label8)
        Me.grpboxLegenda.Controls.Add(Me.Label1)
        Me.grpboxLegenda.Controls.Add(Me.Label7)
        Me.grpboxLegenda.Controls.Add(Me.Label2)
        Me.grpboxLegenda.Controls.Add(Me.Label6)
        Me.grpboxLegenda.Controls.Add(Me.Label3)
        Me.grpboxLegenda.Controls.Add(Me.Label5)
        Me.grpboxLegenda.Controls.Add(Me.Label4)
        Me.grpboxLegenda.Location = New System.Drawing.Point(9, 20)
        Me.grpboxLegenda.Margin = New System.Windows.Forms.Padding(2)
        Me.grpboxLegenda.Name = "grpboxLegenda"
        Me.grpboxLegenda.Padding = New System.Windows.Forms.Padding(2)
        Me.grpboxLegenda.Size = New System.Drawing.Size(163, 95)
        Me.grpboxLegenda.TabIndex = 9
        Me.grpboxLegenda.TabStop = False
        Me.grpboxLegenda.Text = "Legenda"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(82, 70)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(69, 15)
        Me.Label8.TabIndex = 18
        Me.Label8.Text = "m3/h polpa"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(5, 26)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(62, 15)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "t/h solidos"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(5, 70)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(51, 15)
        Me.Label7.TabIndex = 17
        Me.Label7.Text = "d  polpa"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(82, 26)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(54, 15)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "t/h polpa"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(82, 56)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(63, 15)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "massa util"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(5, 40)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(57, 15)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "%solidos"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(5, 56)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(28, 15)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "teor"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(82, 40)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(66, 15)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "m3/h agua"
        '
        'grpboxAlimentacao
        '
        Me.grpboxAlimentacao.Controls.Add(Me.txtSolAlim)
        Me.grpboxAlimentacao.Controls.Add(Me.txtPolpaAlim)
        Me.grpboxAlimentacao.Controls.Add(Me.txtperctSolAlim)
        Me.grpboxAlimentacao.Controls.Add(Me.txtAguaAlim)
        Me.grpboxAlimentacao.Controls.Add(Me.txtTeorA)
        Me.grpboxAlimentacao.Controls.Add(Me.txtMUAlim)
        Me.grpboxAlimentacao.Controls.Add(Me.txtDPolpaAlim)
        Me.grpboxAlimentacao.Controls.Add(Me.txtVolPolpaAlim)
        Me.grpboxAlimentacao.Location = New System.Drawing.Point(205, 61)
        Me.grpboxAlimentacao.Margin = New System.Windows.Forms.Padding(2)
        Me.grpboxAlimentacao.Name = "grpboxAlimentacao"
        Me.grpboxAlimentacao.Padding = New System.Windows.Forms.Padding(2)
        Me.grpboxAlimentacao.Size = New System.Drawing.Size(190, 128)
        Me.grpboxAlimentacao.TabIndex = 10
        Me.grpboxAlimentacao.TabStop = False
        Me.grpboxAlimentacao.Text = "Alimentação"
        '
        'txtSolAlim
        '
        Me.txtSolAlim.Location = New System.Drawing.Point(20, 26)
        Me.txtSolAlim.Margin = New System.Windows.Forms.Padding(2)
        Me.txtSolAlim.Name = "txtSolAlim"
        Me.txtSolAlim.ReadOnly = True
        Me.txtSolAlim.Size = New System.Drawing.Size(79, 21)
        Me.txtSolAlim.TabIndex = 11
        Me.txtSolAlim.Text = "0"
        Me.txtSolAlim.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPolpaAlim
        '
        Me.txtPolpaAlim.Location = New System.Drawing.Point(103, 26)
        Me.txtPolpaAlim.Margin = New System.Windows.Forms.Padding(2)
        Me.txtPolpaAlim.Name = "txtPolpaAlim"
        Me.txtPolpaAlim.ReadOnly = True
        Me.txtPolpaAlim.Size = New System.Drawing.Size(79, 21)
        Me.txtPolpaAlim.TabIndex = 12
        Me.txtPolpaAlim.Text = "0"
        Me.txtPolpaAlim.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtperctSolAlim
        '
        Me.txtperctSolAlim.Location = New System.Drawing.Point(20, 50)
        Me.txtperctSolAlim.Margin = New System.Windows.Forms.Padding(2)
        Me.txtperctSolAlim.Name = "txtperctSolAlim"
        Me.txtperctSolAlim.ReadOnly = True
        Me.txtperctSolAlim.Size = New System.Drawing.Size(79, 21)
        Me.txtperctSolAlim.TabIndex = 13
        Me.txtperctSolAlim.Text = "0"
        Me.txtperctSolAlim.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAguaAlim
        '
        Me.txtAguaAlim.Location = New System.Drawing.Point(103, 50)
        Me.txtAguaAlim.Margin = New System.Windows.Forms.Padding(2)
        Me.txtAguaAlim.Name = "txtAguaAlim"
        Me.txtAguaAlim.ReadOnly = True
        Me.txtAguaAlim.Size = New System.Drawing.Size(79, 21)
        Me.txtAguaAlim.TabIndex = 14
        Me.txtAguaAlim.Text = "0"
        Me.txtAguaAlim.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTeorA
        '
        Me.txtTeorA.Location = New System.Drawing.Point(20, 74)
        Me.txtTeorA.Margin = New System.Windows.Forms.Padding(2)
        Me.txtTeorA.Name = "txtTeorA"
        Me.txtTeorA.ReadOnly = True
        Me.txtTeorA.Size = New System.Drawing.Size(79, 21)
        Me.txtTeorA.TabIndex = 15
        Me.txtTeorA.Text = "0"
        Me.txtTeorA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMUAlim
        '
        Me.txtMUAlim.Location = New System.Drawing.Point(103, 74)
        Me.txtMUAlim.Margin = New System.Windows.Forms.Padding(2)
        Me.txtMUAlim.Name = "txtMUAlim"
        Me.txtMUAlim.ReadOnly = True
        Me.txtMUAlim.Size = New System.Drawing.Size(79, 21)
        Me.txtMUAlim.TabIndex = 16
        Me.txtMUAlim.Text = "0"
        Me.txtMUAlim.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDPolpaAlim
        '
        Me.txtDPolpaAlim.Location = New System.Drawing.Point(20, 98)
        Me.txtDPolpaAlim.Margin = New System.Windows.Forms.Padding(2)
        Me.txtDPolpaAlim.Name = "txtDPolpaAlim"
        Me.txtDPolpaAlim.ReadOnly = True
        Me.txtDPolpaAlim.Size = New System.Drawing.Size(79, 21)
        Me.txtDPolpaAlim.TabIndex = 17
        Me.txtDPolpaAlim.Text = "0"
        Me.txtDPolpaAlim.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtVolPolpaAlim
        '
        Me.txtVolPolpaAlim.Location = New System.Drawing.Point(103, 98)
        Me.txtVolPolpaAlim.Margin = New System.Windows.Forms.Padding(2)
        Me.txtVolPolpaAlim.Name = "txtVolPolpaAlim"
        Me.txtVolPolpaAlim.ReadOnly = True
        Me.txtVolPolpaAlim.Size = New System.Drawing.Size(79, 21)
        Me.txtVolPolpaAlim.TabIndex = 18
        Me.txtVolPolpaAlim.Text = "0"
        Me.txtVolPolpaAlim.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'grpboxConcentrado
        '
        Me.grpboxConcentrado.Controls.Add(Me.txtSolConc)
        Me.grpboxConcentrado.Controls.Add(Me.txtPolpaConc)
        Me.grpboxConcentrado.Controls.Add(Me.txtPerctSolConc)
        Me.grpboxConcentrado.Controls.Add(Me.txtVolAguaCon)
        Me.grpboxConcentrado.Controls.Add(Me.txtTeorC)
        Me.grpboxConcentrado.Controls.Add(Me.txtMUConc)
        Me.grpboxConcentrado.Controls.Add(Me.txtDPolpaConc)
        Me.grpboxConcentrado.Controls.Add(Me.txtVolPolpaConc)
        Me.grpboxConcentrado.Location = New System.Drawing.Point(29, 212)
        Me.grpboxConcentrado.Margin = New System.Windows.Forms.Padding(2)
        Me.grpboxConcentrado.Name = "grpboxConcentrado"
        Me.grpboxConcentrado.Padding = New System.Windows.Forms.Padding(2)
        Me.grpboxConcentrado.Size = New System.Drawing.Size(190, 128)
        Me.grpboxConcentrado.TabIndex = 11
        Me.grpboxConcentrado.TabStop = False
        Me.grpboxConcentrado.Text = "Concentrado (Saída 1)"
        '
        'txtSolConc
        '
        Me.txtSolConc.Location = New System.Drawing.Point(20, 26)
        Me.txtSolConc.Margin = New System.Windows.Forms.Padding(2)
        Me.txtSolConc.Name = "txtSolConc"
        Me.txtSolConc.ReadOnly = True
        Me.txtSolConc.Size = New System.Drawing.Size(79, 21)
        Me.txtSolConc.TabIndex = 11
        Me.txtSolConc.Text = "0"
        Me.txtSolConc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPolpaConc
        '
        Me.txtPolpaConc.Location = New System.Drawing.Point(103, 26)
        Me.txtPolpaConc.Margin = New System.Windows.Forms.Padding(2)
        Me.txtPolpaConc.Name = "txtPolpaConc"
        Me.txtPolpaConc.ReadOnly = True
        Me.txtPolpaConc.Size = New System.Drawing.Size(79, 21)
        Me.txtPolpaConc.TabIndex = 12
        Me.txtPolpaConc.Text = "0"
        Me.txtPolpaConc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPerctSolConc
        '
        Me.txtPerctSolConc.Location = New System.Drawing.Point(20, 50)
        Me.txtPerctSolConc.Margin = New System.Windows.Forms.Padding(2)
        Me.txtPerctSolConc.Name = "txtPerctSolConc"
        Me.txtPerctSolConc.ReadOnly = True
        Me.txtPerctSolConc.Size = New System.Drawing.Size(79, 21)
        Me.txtPerctSolConc.TabIndex = 13
        Me.txtPerctSolConc.Text = "0"
        Me.txtPerctSolConc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtVolAguaCon
        '
        Me.txtVolAguaCon.Location = New System.Drawing.Point(103, 50)
        Me.txtVolAguaCon.Margin = New System.Windows.Forms.Padding(2)
        Me.txtVolAguaCon.Name = "txtVolAguaCon"
        Me.txtVolAguaCon.ReadOnly = True
        Me.txtVolAguaCon.Size = New System.Drawing.Size(79, 21)
        Me.txtVolAguaCon.TabIndex = 14
        Me.txtVolAguaCon.Text = "0"
        Me.txtVolAguaCon.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTeorC
        '
        Me.txtTeorC.Location = New System.Drawing.Point(20, 74)
        Me.txtTeorC.Margin = New System.Windows.Forms.Padding(2)
        Me.txtTeorC.Name = "txtTeorC"
        Me.txtTeorC.ReadOnly = True
        Me.txtTeorC.Size = New System.Drawing.Size(79, 21)
        Me.txtTeorC.TabIndex = 15
        Me.txtTeorC.Text = "0"
        Me.txtTeorC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMUConc
        '
        Me.txtMUConc.Location = New System.Drawing.Point(103, 74)
        Me.txtMUConc.Margin = New System.Windows.Forms.Padding(2)
        Me.txtMUConc.Name = "txtMUConc"
        Me.txtMUConc.ReadOnly = True
        Me.txtMUConc.Size = New System.Drawing.Size(79, 21)
        Me.txtMUConc.TabIndex = 16
        Me.txtMUConc.Text = "0"
        Me.txtMUConc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDPolpaConc
        '
        Me.txtDPolpaConc.Location = New System.Drawing.Point(20, 98)
        Me.txtDPolpaConc.Margin = New System.Windows.Forms.Padding(2)
        Me.txtDPolpaConc.Name = "txtDPolpaConc"
        Me.txtDPolpaConc.ReadOnly = True
        Me.txtDPolpaConc.Size = New System.Drawing.Size(79, 21)
        Me.txtDPolpaConc.TabIndex = 17
        Me.txtDPolpaConc.Text = "0"
        Me.txtDPolpaConc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtVolPolpaConc
        '
        Me.txtVolPolpaConc.Location = New System.Drawing.Point(103, 98)
        Me.txtVolPolpaConc.Margin = New System.Windows.Forms.Padding(2)
        Me.txtVolPolpaConc.Name = "txtVolPolpaConc"
        Me.txtVolPolpaConc.ReadOnly = True
        Me.txtVolPolpaConc.Size = New System.Drawing.Size(79, 21)
        Me.txtVolPolpaConc.TabIndex = 18
        Me.txtVolPolpaConc.Text = "0"
        Me.txtVolPolpaConc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtSolRej)
        Me.GroupBox3.Controls.Add(Me.txtPolpaRej)
        Me.GroupBox3.Controls.Add(Me.txtPerctSolRej)
        Me.GroupBox3.Controls.Add(Me.txtVolAguaRej)
        Me.GroupBox3.Controls.Add(Me.txtTeorR)
        Me.GroupBox3.Controls.Add(Me.txtMURej)
        Me.GroupBox3.Controls.Add(Me.txtDPolpaRej)
        Me.GroupBox3.Controls.Add(Me.txtVolPolpaRej)
        Me.GroupBox3.Location = New System.Drawing.Point(366, 212)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox3.Size = New System.Drawing.Size(190, 128)
        Me.GroupBox3.TabIndex = 12
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Rejeito (Saída 2)"
        '
        'txtSolRej
        '
        Me.txtSolRej.Location = New System.Drawing.Point(20, 26)
        Me.txtSolRej.Margin = New System.Windows.Forms.Padding(2)
        Me.txtSolRej.Name = "txtSolRej"
        Me.txtSolRej.ReadOnly = True
        Me.txtSolRej.Size = New System.Drawing.Size(79, 21)
        Me.txtSolRej.TabIndex = 11
        Me.txtSolRej.Text = "0"
        Me.txtSolRej.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPolpaRej
        '
        Me.txtPolpaRej.Location = New System.Drawing.Point(103, 26)
        Me.txtPolpaRej.Margin = New System.Windows.Forms.Padding(2)
        Me.txtPolpaRej.Name = "txtPolpaRej"
        Me.txtPolpaRej.ReadOnly = True
        Me.txtPolpaRej.Size = New System.Drawing.Size(79, 21)
        Me.txtPolpaRej.TabIndex = 12
        Me.txtPolpaRej.Text = "0"
        Me.txtPolpaRej.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPerctSolRej
        '
        Me.txtPerctSolRej.Location = New System.Drawing.Point(20, 50)
        Me.txtPerctSolRej.Margin = New System.Windows.Forms.Padding(2)
        Me.txtPerctSolRej.Name = "txtPerctSolRej"
        Me.txtPerctSolRej.ReadOnly = True
        Me.txtPerctSolRej.Size = New System.Drawing.Size(79, 21)
        Me.txtPerctSolRej.TabIndex = 13
        Me.txtPerctSolRej.Text = "0"
        Me.txtPerctSolRej.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtVolAguaRej
        '
        Me.txtVolAguaRej.Location = New System.Drawing.Point(103, 50)
        Me.txtVolAguaRej.Margin = New System.Windows.Forms.Padding(2)
        Me.txtVolAguaRej.Name = "txtVolAguaRej"
        Me.txtVolAguaRej.ReadOnly = True
        Me.txtVolAguaRej.Size = New System.Drawing.Size(79, 21)
        Me.txtVolAguaRej.TabIndex = 14
        Me.txtVolAguaRej.Text = "0"
        Me.txtVolAguaRej.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTeorR
        '
        Me.txtTeorR.Location = New System.Drawing.Point(20, 74)
        Me.txtTeorR.Margin = New System.Windows.Forms.Padding(2)
        Me.txtTeorR.Name = "txtTeorR"
        Me.txtTeorR.ReadOnly = True
        Me.txtTeorR.Size = New System.Drawing.Size(79, 21)
        Me.txtTeorR.TabIndex = 15
        Me.txtTeorR.Text = "0"
        Me.txtTeorR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMURej
        '
        Me.txtMURej.Location = New System.Drawing.Point(103, 74)
        Me.txtMURej.Margin = New System.Windows.Forms.Padding(2)
        Me.txtMURej.Name = "txtMURej"
        Me.txtMURej.ReadOnly = True
        Me.txtMURej.Size = New System.Drawing.Size(79, 21)
        Me.txtMURej.TabIndex = 16
        Me.txtMURej.Text = "0"
        Me.txtMURej.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDPolpaRej
        '
        Me.txtDPolpaRej.Location = New System.Drawing.Point(20, 98)
        Me.txtDPolpaRej.Margin = New System.Windows.Forms.Padding(2)
        Me.txtDPolpaRej.Name = "txtDPolpaRej"
        Me.txtDPolpaRej.ReadOnly = True
        Me.txtDPolpaRej.Size = New System.Drawing.Size(79, 21)
        Me.txtDPolpaRej.TabIndex = 17
        Me.txtDPolpaRej.Text = "0"
        Me.txtDPolpaRej.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtVolPolpaRej
        '
        Me.txtVolPolpaRej.Location = New System.Drawing.Point(103, 98)
        Me.txtVolPolpaRej.Margin = New System.Windows.Forms.Padding(2)
        Me.txtVolPolpaRej.Name = "txtVolPolpaRej"
        Me.txtVolPolpaRej.ReadOnly = True
        Me.txtVolPolpaRej.Size = New System.Drawing.Size(79, 21)
        Me.txtVolPolpaRej.TabIndex = 18
        Me.txtVolPolpaRej.Text = "0"
        Me.txtVolPolpaRej.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnCalculate
        '
        Me.btnCalculate.Location = New System.Drawing.Point(249, 238)
        Me.btnCalculate.Margin = New System.Windows.Forms.Padding(2)
        Me.btnCalculate.Name = "btnCalculate"
        Me.btnCalculate.Size = New System.Drawing.Size(97, 44)
        Me.btnCalculate.TabIndex = 13
        Me.btnCalculate.Text = "Calcular"
        Me.btnCalculate.UseVisualStyleBackColor = True
        '
        'btnBack
        '
        Me.btnBack.Location = New System.Drawing.Point(485, 34)
        Me.btnBack.Margin = New System.Windows.Forms.Padding(2)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(61, 26)
        Me.btnBack.TabIndex = 14
        Me.btnBack.Text = "<  Voltar"
        Me.btnBack.UseVisualStyleBackColor = True
        '
        'btnCloseAll
        '
        Me.btnCloseAll.Location = New System.Drawing.Point(461, 91)
        Me.btnCloseAll.Margin = New System.Windows.Forms.Padding(2)
        Me.btnCloseAll.Name = "btnCloseAll"
        Me.btnCloseAll.Size = New System.Drawing.Size(86, 39)
        Me.btnCloseAll.TabIndex = 15
        Me.btnCloseAll.Text = "Fechar tudo"
        Me.btnCloseAll.UseVisualStyleBackColor = True
        '
        'radSaveConc
        '
        Me.radSaveConc.AutoSize = True
        Me.radSaveConc.Location = New System.Drawing.Point(29, 358)
        Me.radSaveConc.Margin = New System.Windows.Forms.Padding(2)
        Me.radSaveConc.Name = "radSaveConc"
        Me.radSaveConc.Size = New System.Drawing.Size(193, 19)
        Me.radSaveConc.TabIndex = 16
        Me.radSaveConc.TabStop = True
        Me.radSaveConc.Text = "Salvar Valores do Concentrado"
        Me.radSaveConc.UseVisualStyleBackColor = True
        '
        'radSaveRej
        '
        Me.radSaveRej.AutoSize = True
        Me.radSaveRej.Location = New System.Drawing.Point(366, 358)
        Me.radSaveRej.Margin = New System.Windows.Forms.Padding(2)
        Me.radSaveRej.Name = "radSaveRej"
        Me.radSaveRej.Size = New System.Drawing.Size(162, 19)
        Me.radSaveRej.TabIndex = 17
        Me.radSaveRej.TabStop = True
        Me.radSaveRej.Text = "Salvar Valores do Rejeito"
        Me.radSaveRej.UseVisualStyleBackColor = True
        '
        'btnReset
        '
        Me.btnReset.Location = New System.Drawing.Point(249, 350)
        Me.btnReset.Margin = New System.Windows.Forms.Padding(2)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(97, 26)
        Me.btnReset.TabIndex = 18
        Me.btnReset.Text = "Resetar"
        Me.btnReset.UseVisualStyleBackColor = True
        '
        'frmFluxograma
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(565, 393)
        Me.Controls.Add(Me.btnReset)
        Me.Controls.Add(Me.radSaveRej)
        Me.Controls.Add(Me.radSaveConc)
        Me.Controls.Add(Me.btnCloseAll)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.btnCalculate)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.grpboxConcentrado)
        Me.Controls.Add(Me.grpboxAlimentacao)
        Me.Controls.Add(Me.grpboxLegenda)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmFluxograma"
        Me.Text = "Fluxograma"
        Me.grpboxLegenda.ResumeLayout(False)
        Me.grpboxLegenda.PerformLayout()
        Me.grpboxAlimentacao.ResumeLayout(False)
        Me.grpboxAlimentacao.PerformLayout()
        Me.grpboxConcentrado.ResumeLayout(False)
        Me.grpboxConcentrado.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grpboxLegenda As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents grpboxAlimentacao As System.Windows.Forms.GroupBox
    Friend WithEvents txtSolAlim As System.Windows.Forms.TextBox
    Friend WithEvents txtPolpaAlim As System.Windows.Forms.TextBox
    Friend WithEvents txtperctSolAlim As System.Windows.Forms.TextBox
    Friend WithEvents txtAguaAlim As System.Windows.Forms.TextBox
    Friend WithEvents txtTeorA As System.Windows.Forms.TextBox
    Friend WithEvents txtMUAlim As System.Windows.Forms.TextBox
    Friend WithEvents txtDPolpaAlim As System.Windows.Forms.TextBox
    Friend WithEvents txtVolPolpaAlim As System.Windows.Forms.TextBox
    Friend WithEvents grpboxConcentrado As System.Windows.Forms.GroupBox
    Friend WithEvents txtSolConc As System.Windows.Forms.TextBox
    Friend WithEvents txtPolpaConc As System.Windows.Forms.TextBox
    Friend WithEvents txtPerctSolConc As System.Windows.Forms.TextBox
    Friend WithEvents txtVolAguaCon As System.Windows.Forms.TextBox
    Friend WithEvents txtTeorC As System.Windows.Forms.TextBox
    Friend WithEvents txtMUConc As System.Windows.Forms.TextBox
    Friend WithEvents txtDPolpaConc As System.Windows.Forms.TextBox
    Friend WithEvents txtVolPolpaConc As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents txtSolRej As System.Windows.Forms.TextBox
    Friend WithEvents txtPolpaRej As System.Windows.Forms.TextBox
    Friend WithEvents txtPerctSolRej As System.Windows.Forms.TextBox
    Friend WithEvents txtVolAguaRej As System.Windows.Forms.TextBox
    Friend WithEvents txtTeorR As System.Windows.Forms.TextBox
    Friend WithEvents txtMURej As System.Windows.Forms.TextBox
    Friend WithEvents txtDPolpaRej As System.Windows.Forms.TextBox
    Friend WithEvents txtVolPolpaRej As System.Windows.Forms.TextBox
    Friend WithEvents btnCalculate As System.Windows.Forms.Button
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents btnCloseAll As System.Windows.Forms.Button
    Friend WithEvents radSaveConc As System.Windows.Forms.RadioButton
    Friend WithEvents radSaveRej As System.Windows.Forms.RadioButton
    Friend WithEvents btnReset As System.Windows.Forms.Button
End Class
