<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMassCalculator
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMassCalculator))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.AjudaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ComoUtilizarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MensagensDeErroToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SobreOProgramaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CriadorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnFluxograma = New System.Windows.Forms.Button()
        Me.chkUtilRej = New System.Windows.Forms.CheckBox()
        Me.chkUtilConc = New System.Windows.Forms.CheckBox()
        Me.chkUtilAlim = New System.Windows.Forms.CheckBox()
        Me.btnclear = New System.Windows.Forms.Button()
        Me.chkTr = New System.Windows.Forms.CheckBox()
        Me.chkTc = New System.Windows.Forms.CheckBox()
        Me.chkTa = New System.Windows.Forms.CheckBox()
        Me.chkMet = New System.Windows.Forms.CheckBox()
        Me.chkRecmass = New System.Windows.Forms.CheckBox()
        Me.chkRej = New System.Windows.Forms.CheckBox()
        Me.chkConc = New System.Windows.Forms.CheckBox()
        Me.chkAlim = New System.Windows.Forms.CheckBox()
        Me.btnCalculate = New System.Windows.Forms.Button()
        Me.txtAlim = New System.Windows.Forms.TextBox()
        Me.txtConc = New System.Windows.Forms.TextBox()
        Me.txtRej = New System.Windows.Forms.TextBox()
        Me.txtRecmass = New System.Windows.Forms.TextBox()
        Me.txtRecmet = New System.Windows.Forms.TextBox()
        Me.txtTr = New System.Windows.Forms.TextBox()
        Me.txtTc = New System.Windows.Forms.TextBox()
        Me.txtTa = New System.Windows.Forms.TextBox()
        Me.txtUtilAlim = New System.Windows.Forms.TextBox()
        Me.txtUtilConc = New System.Windows.Forms.TextBox()
        Me.txtUtilRej = New System.Windows.Forms.TextBox()
        Me.btnCreateRandom = New System.Windows.Forms.Button()
        Me.bntWrittenExc = New System.Windows.Forms.Button()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AjudaToolStripMenuItem, Me.SobreOProgramaToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(6, 3, 0, 3)
        Me.MenuStrip1.Size = New System.Drawing.Size(851, 25)
        Me.MenuStrip1.TabIndex = 16
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'AjudaToolStripMenuItem
        '
        Me.AjudaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ComoUtilizarToolStripMenuItem, Me.MensagensDeErroToolStripMenuItem})
        Me.AjudaToolStripMenuItem.Name = "AjudaToolStripMenuItem"
        Me.AjudaToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.AjudaToolStripMenuItem.Size = New System.Drawing.Size(50, 19)
        Me.AjudaToolStripMenuItem.Text = "&Ajuda"
        '
        'ComoUtilizarToolStripMenuItem
        '
        Me.ComoUtilizarToolStripMenuItem.Name = "ComoUtilizarToolStripMenuItem"
        Me.ComoUtilizarToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.ComoUtilizarToolStripMenuItem.Text = "Como utilizar?"
        '
        'MensagensDeErroToolStripMenuItem
        '
        Me.MensagensDeErroToolStripMenuItem.Name = "MensagensDeErroToolStripMenuItem"
        Me.MensagensDeErroToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.MensagensDeErroToolStripMenuItem.Text = "Mensagens de erro"
        '
        'SobreOProgramaToolStripMenuItem
        '
        Me.SobreOProgramaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CriadorToolStripMenuItem})
        Me.SobreOProgramaToolStripMenuItem.Name = "SobreOProgramaToolStripMenuItem"
        Me.SobreOProgramaToolStripMenuItem.Size = New System.Drawing.Size(114, 19)
        Me.SobreOProgramaToolStripMenuItem.Text = "&Sobre o programa"
        '
        'CriadorToolStripMenuItem
        '
        Me.CriadorToolStripMenuItem.Name = "CriadorToolStripMenuItem"
        Me.CriadorToolStripMenuItem.Size = New System.Drawing.Size(113, 22)
        Me.CriadorToolStripMenuItem.Text = "Cria&dor"
        '
        'btnFluxograma
        '
        Me.btnFluxograma.Location = New System.Drawing.Point(45, 437)
        Me.btnFluxograma.Name = "btnFluxograma"
        Me.btnFluxograma.Size = New System.Drawing.Size(144, 89)
        Me.btnFluxograma.TabIndex = 129
        Me.btnFluxograma.Text = "Meu Exercicio é de Fluxograma!!!"
        Me.btnFluxograma.UseVisualStyleBackColor = True
        '
        'chkUtilRej
        '
        Me.chkUtilRej.AutoSize = True
        Me.chkUtilRej.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkUtilRej.Location = New System.Drawing.Point(585, 266)
        Me.chkUtilRej.Name = "chkUtilRej"
        Me.chkUtilRej.Size = New System.Drawing.Size(134, 24)
        Me.chkUtilRej.TabIndex = 125
        Me.chkUtilRej.Text = "Massa Útil Rej."
        Me.chkUtilRej.UseVisualStyleBackColor = True
        '
        'chkUtilConc
        '
        Me.chkUtilConc.AutoSize = True
        Me.chkUtilConc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkUtilConc.Location = New System.Drawing.Point(585, 163)
        Me.chkUtilConc.Name = "chkUtilConc"
        Me.chkUtilConc.Size = New System.Drawing.Size(147, 24)
        Me.chkUtilConc.TabIndex = 124
        Me.chkUtilConc.Text = "Massa Útil Conc."
        Me.chkUtilConc.UseVisualStyleBackColor = True
        '
        'chkUtilAlim
        '
        Me.chkUtilAlim.AutoSize = True
        Me.chkUtilAlim.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkUtilAlim.Location = New System.Drawing.Point(585, 55)
        Me.chkUtilAlim.Name = "chkUtilAlim"
        Me.chkUtilAlim.Size = New System.Drawing.Size(140, 24)
        Me.chkUtilAlim.TabIndex = 123
        Me.chkUtilAlim.Text = "Massa Útil Alim."
        Me.chkUtilAlim.UseVisualStyleBackColor = True
        '
        'btnclear
        '
        Me.btnclear.Location = New System.Drawing.Point(458, 460)
        Me.btnclear.Name = "btnclear"
        Me.btnclear.Size = New System.Drawing.Size(106, 43)
        Me.btnclear.TabIndex = 122
        Me.btnclear.Text = "Resetar"
        Me.btnclear.UseVisualStyleBackColor = True
        '
        'chkTr
        '
        Me.chkTr.AutoSize = True
        Me.chkTr.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkTr.Location = New System.Drawing.Point(316, 266)
        Me.chkTr.Name = "chkTr"
        Me.chkTr.Size = New System.Drawing.Size(92, 24)
        Me.chkTr.TabIndex = 112
        Me.chkTr.Text = "Teor Rej."
        Me.chkTr.UseVisualStyleBackColor = True
        '
        'chkTc
        '
        Me.chkTc.AutoSize = True
        Me.chkTc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkTc.Location = New System.Drawing.Point(316, 163)
        Me.chkTc.Name = "chkTc"
        Me.chkTc.Size = New System.Drawing.Size(105, 24)
        Me.chkTc.TabIndex = 111
        Me.chkTc.Text = "Teor Conc."
        Me.chkTc.UseVisualStyleBackColor = True
        '
        'chkTa
        '
        Me.chkTa.AutoSize = True
        Me.chkTa.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkTa.Location = New System.Drawing.Point(316, 55)
        Me.chkTa.Name = "chkTa"
        Me.chkTa.Size = New System.Drawing.Size(98, 24)
        Me.chkTa.TabIndex = 110
        Me.chkTa.Text = "Teor Alim."
        Me.chkTa.UseVisualStyleBackColor = True
        '
        'chkMet
        '
        Me.chkMet.AutoSize = True
        Me.chkMet.Location = New System.Drawing.Point(316, 356)
        Me.chkMet.Name = "chkMet"
        Me.chkMet.Size = New System.Drawing.Size(136, 24)
        Me.chkMet.TabIndex = 109
        Me.chkMet.Text = "Rec. Metal. (%)"
        Me.chkMet.UseVisualStyleBackColor = True
        '
        'chkRecmass
        '
        Me.chkRecmass.AutoSize = True
        Me.chkRecmass.Location = New System.Drawing.Point(45, 356)
        Me.chkRecmass.Name = "chkRecmass"
        Me.chkRecmass.Size = New System.Drawing.Size(140, 24)
        Me.chkRecmass.TabIndex = 108
        Me.chkRecmass.Text = "Rec. Massa (%)"
        Me.chkRecmass.UseVisualStyleBackColor = True
        '
        'chkRej
        '
        Me.chkRej.AutoSize = True
        Me.chkRej.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkRej.Location = New System.Drawing.Point(45, 266)
        Me.chkRej.Name = "chkRej"
        Me.chkRej.Size = New System.Drawing.Size(78, 24)
        Me.chkRej.TabIndex = 107
        Me.chkRej.Text = "Rejeito" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.chkRej.UseVisualStyleBackColor = True
        '
        'chkConc
        '
        Me.chkConc.AutoSize = True
        Me.chkConc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkConc.Location = New System.Drawing.Point(45, 163)
        Me.chkConc.Name = "chkConc"
        Me.chkConc.Size = New System.Drawing.Size(120, 24)
        Me.chkConc.TabIndex = 106
        Me.chkConc.Text = "Concentrado"
        Me.chkConc.UseVisualStyleBackColor = True
        '
        'chkAlim
        '
        Me.chkAlim.AutoSize = True
        Me.chkAlim.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkAlim.Location = New System.Drawing.Point(45, 55)
        Me.chkAlim.Name = "chkAlim"
        Me.chkAlim.Size = New System.Drawing.Size(116, 24)
        Me.chkAlim.TabIndex = 105
        Me.chkAlim.Text = "Alimentação"
        Me.chkAlim.UseVisualStyleBackColor = True
        '
        'btnCalculate
        '
        Me.btnCalculate.BackColor = System.Drawing.Color.Orange
        Me.btnCalculate.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnCalculate.Location = New System.Drawing.Point(636, 378)
        Me.btnCalculate.Name = "btnCalculate"
        Me.btnCalculate.Size = New System.Drawing.Size(128, 68)
        Me.btnCalculate.TabIndex = 115
        Me.btnCalculate.Text = "Calcular"
        Me.btnCalculate.UseVisualStyleBackColor = False
        '
        'txtAlim
        '
        Me.txtAlim.Location = New System.Drawing.Point(192, 55)
        Me.txtAlim.Name = "txtAlim"
        Me.txtAlim.Size = New System.Drawing.Size(100, 26)
        Me.txtAlim.TabIndex = 130
        Me.txtAlim.Text = "0"
        Me.txtAlim.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAlim.Visible = False
        '
        'txtConc
        '
        Me.txtConc.Location = New System.Drawing.Point(192, 163)
        Me.txtConc.Name = "txtConc"
        Me.txtConc.Size = New System.Drawing.Size(100, 26)
        Me.txtConc.TabIndex = 131
        Me.txtConc.Text = "0"
        Me.txtConc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtConc.Visible = False
        '
        'txtRej
        '
        Me.txtRej.Location = New System.Drawing.Point(192, 266)
        Me.txtRej.Name = "txtRej"
        Me.txtRej.Size = New System.Drawing.Size(100, 26)
        Me.txtRej.TabIndex = 132
        Me.txtRej.Text = "0"
        Me.txtRej.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtRej.Visible = False
        '
        'txtRecmass
        '
        Me.txtRecmass.Location = New System.Drawing.Point(192, 354)
        Me.txtRecmass.Name = "txtRecmass"
        Me.txtRecmass.Size = New System.Drawing.Size(100, 26)
        Me.txtRecmass.TabIndex = 133
        Me.txtRecmass.Text = "0"
        Me.txtRecmass.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtRecmass.Visible = False
        '
        'txtRecmet
        '
        Me.txtRecmet.Location = New System.Drawing.Point(464, 354)
        Me.txtRecmet.Name = "txtRecmet"
        Me.txtRecmet.Size = New System.Drawing.Size(100, 26)
        Me.txtRecmet.TabIndex = 134
        Me.txtRecmet.Text = "0"
        Me.txtRecmet.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtRecmet.Visible = False
        '
        'txtTr
        '
        Me.txtTr.Location = New System.Drawing.Point(464, 266)
        Me.txtTr.Name = "txtTr"
        Me.txtTr.Size = New System.Drawing.Size(100, 26)
        Me.txtTr.TabIndex = 135
        Me.txtTr.Text = "0"
        Me.txtTr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTr.Visible = False
        '
        'txtTc
        '
        Me.txtTc.Location = New System.Drawing.Point(464, 163)
        Me.txtTc.Name = "txtTc"
        Me.txtTc.Size = New System.Drawing.Size(100, 26)
        Me.txtTc.TabIndex = 136
        Me.txtTc.Text = "0"
        Me.txtTc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTc.Visible = False
        '
        'txtTa
        '
        Me.txtTa.Location = New System.Drawing.Point(464, 55)
        Me.txtTa.Name = "txtTa"
        Me.txtTa.Size = New System.Drawing.Size(100, 26)
        Me.txtTa.TabIndex = 137
        Me.txtTa.Text = "0"
        Me.txtTa.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTa.Visible = False
        '
        'txtUtilAlim
        '
        Me.txtUtilAlim.Location = New System.Drawing.Point(740, 55)
        Me.txtUtilAlim.Name = "txtUtilAlim"
        Me.txtUtilAlim.Size = New System.Drawing.Size(100, 26)
        Me.txtUtilAlim.TabIndex = 138
        Me.txtUtilAlim.Text = "0"
        Me.txtUtilAlim.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtUtilAlim.Visible = False
        '
        'txtUtilConc
        '
        Me.txtUtilConc.Location = New System.Drawing.Point(740, 163)
        Me.txtUtilConc.Name = "txtUtilConc"
        Me.txtUtilConc.Size = New System.Drawing.Size(100, 26)
        Me.txtUtilConc.TabIndex = 139
        Me.txtUtilConc.Text = "0"
        Me.txtUtilConc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtUtilConc.Visible = False
        '
        'txtUtilRej
        '
        Me.txtUtilRej.Location = New System.Drawing.Point(740, 266)
        Me.txtUtilRej.Name = "txtUtilRej"
        Me.txtUtilRej.Size = New System.Drawing.Size(100, 26)
        Me.txtUtilRej.TabIndex = 140
        Me.txtUtilRej.Text = "0"
        Me.txtUtilRej.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtUtilRej.Visible = False
        '
        'btnCreateRandom
        '
        Me.btnCreateRandom.Location = New System.Drawing.Point(664, 484)
        Me.btnCreateRandom.Name = "btnCreateRandom"
        Me.btnCreateRandom.Size = New System.Drawing.Size(166, 53)
        Me.btnCreateRandom.TabIndex = 142
        Me.btnCreateRandom.Text = "Gerar Valores (Ramdom)"
        Me.btnCreateRandom.UseVisualStyleBackColor = True
        '
        'bntWrittenExc
        '
        Me.bntWrittenExc.Location = New System.Drawing.Point(508, 511)
        Me.bntWrittenExc.Name = "bntWrittenExc"
        Me.bntWrittenExc.Size = New System.Drawing.Size(128, 25)
        Me.bntWrittenExc.TabIndex = 143
        Me.bntWrittenExc.Text = "Ex. Escrito"
        Me.bntWrittenExc.UseVisualStyleBackColor = True
        '
        'frmMassCalculator
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(851, 556)
        Me.Controls.Add(Me.bntWrittenExc)
        Me.Controls.Add(Me.btnCreateRandom)
        Me.Controls.Add(Me.txtUtilRej)
        Me.Controls.Add(Me.txtUtilConc)
        Me.Controls.Add(Me.txtUtilAlim)
        Me.Controls.Add(Me.txtTa)
        Me.Controls.Add(Me.txtTc)
        Me.Controls.Add(Me.txtTr)
        Me.Controls.Add(Me.txtRecmet)
        Me.Controls.Add(Me.txtRecmass)
        Me.Controls.Add(Me.txtRej)
        Me.Controls.Add(Me.txtConc)
        Me.Controls.Add(Me.txtAlim)
        Me.Controls.Add(Me.btnFluxograma)
        Me.Controls.Add(Me.chkUtilRej)
        Me.Controls.Add(Me.chkUtilConc)
        Me.Controls.Add(Me.chkUtilAlim)
        Me.Controls.Add(Me.btnclear)
        Me.Controls.Add(Me.chkTr)
        Me.Controls.Add(Me.chkTc)
        Me.Controls.Add(Me.chkTa)
        Me.Controls.Add(Me.chkMet)
        Me.Controls.Add(Me.chkRecmass)
        Me.Controls.Add(Me.chkRej)
        Me.Controls.Add(Me.chkConc)
        Me.Controls.Add(Me.chkAlim)
        Me.Controls.Add(Me.btnCalculate)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "frmMassCalculator"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Falta o nome aqui... "
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents AjudaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SobreOProgramaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CriadorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnFluxograma As Button
    Friend WithEvents chkUtilRej As CheckBox
    Friend WithEvents chkUtilConc As CheckBox
    Friend WithEvents chkUtilAlim As CheckBox
    Friend WithEvents btnclear As Button
    Friend WithEvents chkTr As CheckBox
    Friend WithEvents chkTc As CheckBox
    Friend WithEvents chkTa As CheckBox
    Friend WithEvents chkMet As CheckBox
    Friend WithEvents chkRecmass As CheckBox
    Friend WithEvents chkRej As CheckBox
    Friend WithEvents chkConc As CheckBox
    Friend WithEvents chkAlim As CheckBox
    Friend WithEvents btnCalculate As Button
    Friend WithEvents txtAlim As TextBox
    Friend WithEvents txtConc As TextBox
    Friend WithEvents txtRej As TextBox
    Friend WithEvents txtRecmass As TextBox
    Friend WithEvents txtRecmet As TextBox
    Friend WithEvents txtTr As TextBox
    Friend WithEvents txtTc As TextBox
    Friend WithEvents txtTa As TextBox
    Friend WithEvents txtUtilAlim As TextBox
    Friend WithEvents txtUtilConc As TextBox
    Friend WithEvents txtUtilRej As TextBox
    Friend WithEvents btnCreateRandom As Button
    Friend WithEvents ComoUtilizarToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MensagensDeErroToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents bntWrittenExc As Button
End Class
