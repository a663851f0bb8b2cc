<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txt_nome = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txt_idade = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txt_mulheres = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txt_homens = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txt_casados = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.qtd_solteiros = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.qtd_divorciados = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txt_pcasados = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txt_psolteiros = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txt_pdivorciados = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txt_mediaidade = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.dtpNascimento = New System.Windows.Forms.DateTimePicker
        Me.Label12 = New System.Windows.Forms.Label
        Me.cbx_estciv = New System.Windows.Forms.ComboBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.lstNome = New System.Windows.Forms.ListBox
        Me.lstIdade = New System.Windows.Forms.ListBox
        Me.lstSexo = New System.Windows.Forms.ListBox
        Me.lstEstCiv = New System.Windows.Forms.ListBox
        Me.gb_1 = New System.Windows.Forms.GroupBox
        Me.rb_masc = New System.Windows.Forms.RadioButton
        Me.rb_fem = New System.Windows.Forms.RadioButton
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.btnAdicionar = New System.Windows.Forms.Button
        Me.btnRemover = New System.Windows.Forms.Button
        Me.txt_feri = New System.Windows.Forms.TextBox
        Me.bt_estat = New System.Windows.Forms.Button
        Me.gb_1.SuspendLayout()
        Me.SuspendLayout()
        '
        'txt_nome
        '
        Me.txt_nome.Location = New System.Drawing.Point(105, 27)
        Me.txt_nome.Name = "txt_nome"
        Me.txt_nome.Size = New System.Drawing.Size(231, 20)
        Me.txt_nome.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(24, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Nome"
        '
        'txt_idade
        '
        Me.txt_idade.Location = New System.Drawing.Point(105, 81)
        Me.txt_idade.Name = "txt_idade"
        Me.txt_idade.ReadOnly = True
        Me.txt_idade.Size = New System.Drawing.Size(69, 20)
        Me.txt_idade.TabIndex = 501
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(24, 84)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(34, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Idade"
        '
        'txt_mulheres
        '
        Me.txt_mulheres.Location = New System.Drawing.Point(530, 207)
        Me.txt_mulheres.Name = "txt_mulheres"
        Me.txt_mulheres.ReadOnly = True
        Me.txt_mulheres.Size = New System.Drawing.Size(64, 20)
        Me.txt_mulheres.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(441, 212)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Qtd Mulheres"
        '
        'txt_homens
        '
        Me.txt_homens.Location = New System.Drawing.Point(530, 233)
        Me.txt_homens.Name = "txt_homens"
        Me.txt_homens.ReadOnly = True
        Me.txt_homens.Size = New System.Drawing.Size(64, 20)
        Me.txt_homens.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(441, 236)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(66, 13)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Qtd Homens"
        '
        'txt_casados
        '
        Me.txt_casados.Location = New System.Drawing.Point(530, 285)
        Me.txt_casados.Name = "txt_casados"
        Me.txt_casados.ReadOnly = True
        Me.txt_casados.Size = New System.Drawing.Size(64, 20)
        Me.txt_casados.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(441, 288)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(68, 13)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Qtd Casados"
        '
        'qtd_solteiros
        '
        Me.qtd_solteiros.Location = New System.Drawing.Point(530, 311)
        Me.qtd_solteiros.Name = "qtd_solteiros"
        Me.qtd_solteiros.ReadOnly = True
        Me.qtd_solteiros.Size = New System.Drawing.Size(64, 20)
        Me.qtd_solteiros.TabIndex = 8
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(441, 314)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(67, 13)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Qtd Solteiros"
        '
        'qtd_divorciados
        '
        Me.qtd_divorciados.Location = New System.Drawing.Point(530, 337)
        Me.qtd_divorciados.Name = "qtd_divorciados"
        Me.qtd_divorciados.ReadOnly = True
        Me.qtd_divorciados.Size = New System.Drawing.Size(64, 20)
        Me.qtd_divorciados.TabIndex = 9
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(441, 340)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(83, 13)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Qtd Divorciados"
        '
        'txt_pcasados
        '
        Me.txt_pcasados.Location = New System.Drawing.Point(530, 363)
        Me.txt_pcasados.Name = "txt_pcasados"
        Me.txt_pcasados.ReadOnly = True
        Me.txt_pcasados.Size = New System.Drawing.Size(64, 20)
        Me.txt_pcasados.TabIndex = 10
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(441, 366)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(59, 13)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "% Casados"
        '
        'txt_psolteiros
        '
        Me.txt_psolteiros.Location = New System.Drawing.Point(530, 389)
        Me.txt_psolteiros.Name = "txt_psolteiros"
        Me.txt_psolteiros.ReadOnly = True
        Me.txt_psolteiros.Size = New System.Drawing.Size(64, 20)
        Me.txt_psolteiros.TabIndex = 11
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(441, 392)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(58, 13)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "% Solteiros"
        '
        'txt_pdivorciados
        '
        Me.txt_pdivorciados.Location = New System.Drawing.Point(530, 415)
        Me.txt_pdivorciados.Name = "txt_pdivorciados"
        Me.txt_pdivorciados.ReadOnly = True
        Me.txt_pdivorciados.Size = New System.Drawing.Size(64, 20)
        Me.txt_pdivorciados.TabIndex = 12
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(441, 418)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(74, 13)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "% Divorciados"
        '
        'txt_mediaidade
        '
        Me.txt_mediaidade.Location = New System.Drawing.Point(530, 259)
        Me.txt_mediaidade.Name = "txt_mediaidade"
        Me.txt_mediaidade.ReadOnly = True
        Me.txt_mediaidade.Size = New System.Drawing.Size(64, 20)
        Me.txt_mediaidade.TabIndex = 6
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(441, 262)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(66, 13)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "Média Idade"
        '
        'dtpNascimento
        '
        Me.dtpNascimento.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpNascimento.Location = New System.Drawing.Point(105, 53)
        Me.dtpNascimento.Name = "dtpNascimento"
        Me.dtpNascimento.Size = New System.Drawing.Size(231, 20)
        Me.dtpNascimento.TabIndex = 1
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(24, 57)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(58, 13)
        Me.Label12.TabIndex = 1
        Me.Label12.Text = "Data Nasc"
        '
        'cbx_estciv
        '
        Me.cbx_estciv.FormattingEnabled = True
        Me.cbx_estciv.Items.AddRange(New Object() {"Solteiro(a)", "Casado(a)", "Separado(a)"})
        Me.cbx_estciv.Location = New System.Drawing.Point(105, 111)
        Me.cbx_estciv.Name = "cbx_estciv"
        Me.cbx_estciv.Size = New System.Drawing.Size(161, 21)
        Me.cbx_estciv.TabIndex = 2
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(24, 114)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(62, 13)
        Me.Label13.TabIndex = 1
        Me.Label13.Text = "Estado Civil"
        '
        'lstNome
        '
        Me.lstNome.FormattingEnabled = True
        Me.lstNome.Location = New System.Drawing.Point(27, 240)
        Me.lstNome.Name = "lstNome"
        Me.lstNome.Size = New System.Drawing.Size(88, 160)
        Me.lstNome.TabIndex = 4
        '
        'lstIdade
        '
        Me.lstIdade.FormattingEnabled = True
        Me.lstIdade.Location = New System.Drawing.Point(121, 240)
        Me.lstIdade.Name = "lstIdade"
        Me.lstIdade.Size = New System.Drawing.Size(88, 160)
        Me.lstIdade.TabIndex = 4
        '
        'lstSexo
        '
        Me.lstSexo.FormattingEnabled = True
        Me.lstSexo.Location = New System.Drawing.Point(215, 240)
        Me.lstSexo.Name = "lstSexo"
        Me.lstSexo.Size = New System.Drawing.Size(88, 160)
        Me.lstSexo.TabIndex = 4
        '
        'lstEstCiv
        '
        Me.lstEstCiv.FormattingEnabled = True
        Me.lstEstCiv.Location = New System.Drawing.Point(309, 240)
        Me.lstEstCiv.Name = "lstEstCiv"
        Me.lstEstCiv.Size = New System.Drawing.Size(88, 160)
        Me.lstEstCiv.TabIndex = 4
        '
        'gb_1
        '
        Me.gb_1.Controls.Add(Me.rb_masc)
        Me.gb_1.Controls.Add(Me.rb_fem)
        Me.gb_1.Location = New System.Drawing.Point(20, 141)
        Me.gb_1.Name = "gb_1"
        Me.gb_1.Size = New System.Drawing.Size(325, 56)
        Me.gb_1.TabIndex = 3
        Me.gb_1.TabStop = False
        Me.gb_1.Text = "Sexo"
        '
        'rb_masc
        '
        Me.rb_masc.AutoSize = True
        Me.rb_masc.Location = New System.Drawing.Point(115, 19)
        Me.rb_masc.Name = "rb_masc"
        Me.rb_masc.Size = New System.Drawing.Size(73, 17)
        Me.rb_masc.TabIndex = 1
        Me.rb_masc.TabStop = True
        Me.rb_masc.Text = "Masculino"
        Me.rb_masc.UseVisualStyleBackColor = True
        '
        'rb_fem
        '
        Me.rb_fem.AutoSize = True
        Me.rb_fem.Checked = True
        Me.rb_fem.Location = New System.Drawing.Point(27, 19)
        Me.rb_fem.Name = "rb_fem"
        Me.rb_fem.Size = New System.Drawing.Size(67, 17)
        Me.rb_fem.TabIndex = 0
        Me.rb_fem.TabStop = True
        Me.rb_fem.Text = "Feminino"
        Me.rb_fem.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(24, 214)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(35, 13)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "Nome"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(118, 214)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(34, 13)
        Me.Label15.TabIndex = 1
        Me.Label15.Text = "Idade"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(212, 214)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(31, 13)
        Me.Label16.TabIndex = 1
        Me.Label16.Text = "Sexo"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(306, 214)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(62, 13)
        Me.Label17.TabIndex = 1
        Me.Label17.Text = "Estado Civil"
        '
        'btnAdicionar
        '
        Me.btnAdicionar.Location = New System.Drawing.Point(462, 17)
        Me.btnAdicionar.Name = "btnAdicionar"
        Me.btnAdicionar.Size = New System.Drawing.Size(67, 38)
        Me.btnAdicionar.TabIndex = 6
        Me.btnAdicionar.Text = "Adicionar"
        Me.btnAdicionar.UseVisualStyleBackColor = True
        '
        'btnRemover
        '
        Me.btnRemover.Enabled = False
        Me.btnRemover.Location = New System.Drawing.Point(462, 71)
        Me.btnRemover.Name = "btnRemover"
        Me.btnRemover.Size = New System.Drawing.Size(67, 38)
        Me.btnRemover.TabIndex = 6
        Me.btnRemover.Text = "Remover"
        Me.btnRemover.UseVisualStyleBackColor = True
        '
        'txt_feri
        '
        Me.txt_feri.Location = New System.Drawing.Point(180, 81)
        Me.txt_feri.Name = "txt_feri"
        Me.txt_feri.ReadOnly = True
        Me.txt_feri.Size = New System.Drawing.Size(156, 20)
        Me.txt_feri.TabIndex = 500
        '
        'bt_estat
        '
        Me.bt_estat.Location = New System.Drawing.Point(462, 125)
        Me.bt_estat.Name = "bt_estat"
        Me.bt_estat.Size = New System.Drawing.Size(67, 38)
        Me.bt_estat.TabIndex = 502
        Me.bt_estat.Text = "Estatística"
        Me.bt_estat.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(616, 445)
        Me.Controls.Add(Me.bt_estat)
        Me.Controls.Add(Me.btnRemover)
        Me.Controls.Add(Me.btnAdicionar)
        Me.Controls.Add(Me.txt_feri)
        Me.Controls.Add(Me.gb_1)
        Me.Controls.Add(Me.lstEstCiv)
        Me.Controls.Add(Me.lstSexo)
        Me.Controls.Add(Me.lstIdade)
        Me.Controls.Add(Me.lstNome)
        Me.Controls.Add(Me.cbx_estciv)
        Me.Controls.Add(Me.dtpNascimento)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txt_mediaidade)
        Me.Controls.Add(Me.txt_pdivorciados)
        Me.Controls.Add(Me.txt_psolteiros)
        Me.Controls.Add(Me.txt_pcasados)
        Me.Controls.Add(Me.qtd_divorciados)
        Me.Controls.Add(Me.qtd_solteiros)
        Me.Controls.Add(Me.txt_casados)
        Me.Controls.Add(Me.txt_homens)
        Me.Controls.Add(Me.txt_mulheres)
        Me.Controls.Add(Me.txt_idade)
        Me.Controls.Add(Me.txt_nome)
        Me.Name = "Form1"
        Me.Text = "Estatística"
        Me.gb_1.ResumeLayout(False)
        Me.gb_1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txt_nome As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txt_idade As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txt_mulheres As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txt_homens As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txt_casados As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents qtd_solteiros As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents qtd_divorciados As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txt_pcasados As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txt_psolteiros As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txt_pdivorciados As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txt_mediaidade As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents dtpNascimento As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents cbx_estciv As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents lstNome As System.Windows.Forms.ListBox
    Friend WithEvents lstIdade As System.Windows.Forms.ListBox
    Friend WithEvents lstSexo As System.Windows.Forms.ListBox
    Friend WithEvents lstEstCiv As System.Windows.Forms.ListBox
    Friend WithEvents gb_1 As System.Windows.Forms.GroupBox
    Friend WithEvents rb_masc As System.Windows.Forms.RadioButton
    Friend WithEvents rb_fem As System.Windows.Forms.RadioButton
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents btnAdicionar As System.Windows.Forms.Button
    Friend WithEvents btnRemover As System.Windows.Forms.Button
    Friend WithEvents txt_feri As System.Windows.Forms.TextBox
    Friend WithEvents bt_estat As System.Windows.Forms.Button

End Class
