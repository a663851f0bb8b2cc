<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: O procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txt_nome = New System.Windows.Forms.TextBox()
        Me.lb_nome = New System.Windows.Forms.Label()
        Me.rdb_fem = New System.Windows.Forms.RadioButton()
        Me.rdb_masc = New System.Windows.Forms.RadioButton()
        Me.gb_1 = New System.Windows.Forms.GroupBox()
        Me.cbx_info = New System.Windows.Forms.CheckBox()
        Me.cbx_ingles = New System.Windows.Forms.CheckBox()
        Me.cbx_espanhol = New System.Windows.Forms.CheckBox()
        Me.cbx_adm = New System.Windows.Forms.CheckBox()
        Me.gb_2 = New System.Windows.Forms.GroupBox()
        Me.txt_idade = New System.Windows.Forms.TextBox()
        Me.lb_idade = New System.Windows.Forms.Label()
        Me.cbx_bras = New System.Windows.Forms.CheckBox()
        Me.txt_pais = New System.Windows.Forms.TextBox()
        Me.lb_pais = New System.Windows.Forms.Label()
        Me.gb_3 = New System.Windows.Forms.GroupBox()
        Me.txt_pontos = New System.Windows.Forms.TextBox()
        Me.txt_status = New System.Windows.Forms.TextBox()
        Me.lb_pontos = New System.Windows.Forms.Label()
        Me.lb_status = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.dtp_nasc = New System.Windows.Forms.DateTimePicker()
        Me.cb_escola = New System.Windows.Forms.ComboBox()
        Me.cb_estcivil = New System.Windows.Forms.ComboBox()
        Me.Nud_nota = New System.Windows.Forms.NumericUpDown()
        Me.lb_nota = New System.Windows.Forms.Label()
        Me.lb_dtnasc = New System.Windows.Forms.Label()
        Me.lb_escola = New System.Windows.Forms.Label()
        Me.lb_estcivil = New System.Windows.Forms.Label()
        Me.gb_1.SuspendLayout()
        Me.gb_2.SuspendLayout()
        Me.gb_3.SuspendLayout()
        CType(Me.Nud_nota, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txt_nome
        '
        Me.txt_nome.Location = New System.Drawing.Point(79, 25)
        Me.txt_nome.Name = "txt_nome"
        Me.txt_nome.Size = New System.Drawing.Size(202, 20)
        Me.txt_nome.TabIndex = 0
        '
        'lb_nome
        '
        Me.lb_nome.AutoSize = True
        Me.lb_nome.Location = New System.Drawing.Point(26, 28)
        Me.lb_nome.Name = "lb_nome"
        Me.lb_nome.Size = New System.Drawing.Size(35, 13)
        Me.lb_nome.TabIndex = 1
        Me.lb_nome.Text = "Nome"
        '
        'rdb_fem
        '
        Me.rdb_fem.AutoSize = True
        Me.rdb_fem.Location = New System.Drawing.Point(21, 22)
        Me.rdb_fem.Name = "rdb_fem"
        Me.rdb_fem.Size = New System.Drawing.Size(45, 17)
        Me.rdb_fem.TabIndex = 0
        Me.rdb_fem.TabStop = True
        Me.rdb_fem.Text = "Fem"
        Me.rdb_fem.UseVisualStyleBackColor = True
        '
        'rdb_masc
        '
        Me.rdb_masc.AutoSize = True
        Me.rdb_masc.Location = New System.Drawing.Point(100, 22)
        Me.rdb_masc.Name = "rdb_masc"
        Me.rdb_masc.Size = New System.Drawing.Size(51, 17)
        Me.rdb_masc.TabIndex = 1
        Me.rdb_masc.TabStop = True
        Me.rdb_masc.Text = "Masc"
        Me.rdb_masc.UseVisualStyleBackColor = True
        '
        'gb_1
        '
        Me.gb_1.Controls.Add(Me.rdb_masc)
        Me.gb_1.Controls.Add(Me.rdb_fem)
        Me.gb_1.Location = New System.Drawing.Point(93, 51)
        Me.gb_1.Name = "gb_1"
        Me.gb_1.Size = New System.Drawing.Size(167, 53)
        Me.gb_1.TabIndex = 1
        Me.gb_1.TabStop = False
        Me.gb_1.Text = "Sexo"
        '
        'cbx_info
        '
        Me.cbx_info.AutoSize = True
        Me.cbx_info.Location = New System.Drawing.Point(28, 27)
        Me.cbx_info.Name = "cbx_info"
        Me.cbx_info.Size = New System.Drawing.Size(78, 17)
        Me.cbx_info.TabIndex = 0
        Me.cbx_info.Text = "Informática"
        Me.cbx_info.UseVisualStyleBackColor = True
        '
        'cbx_ingles
        '
        Me.cbx_ingles.AutoSize = True
        Me.cbx_ingles.Location = New System.Drawing.Point(28, 50)
        Me.cbx_ingles.Name = "cbx_ingles"
        Me.cbx_ingles.Size = New System.Drawing.Size(54, 17)
        Me.cbx_ingles.TabIndex = 1
        Me.cbx_ingles.Text = "Inglês"
        Me.cbx_ingles.UseVisualStyleBackColor = True
        '
        'cbx_espanhol
        '
        Me.cbx_espanhol.AutoSize = True
        Me.cbx_espanhol.Location = New System.Drawing.Point(28, 73)
        Me.cbx_espanhol.Name = "cbx_espanhol"
        Me.cbx_espanhol.Size = New System.Drawing.Size(70, 17)
        Me.cbx_espanhol.TabIndex = 2
        Me.cbx_espanhol.Text = "Espanhol"
        Me.cbx_espanhol.UseVisualStyleBackColor = True
        '
        'cbx_adm
        '
        Me.cbx_adm.AutoSize = True
        Me.cbx_adm.Location = New System.Drawing.Point(28, 96)
        Me.cbx_adm.Name = "cbx_adm"
        Me.cbx_adm.Size = New System.Drawing.Size(92, 17)
        Me.cbx_adm.TabIndex = 3
        Me.cbx_adm.Text = "Administração"
        Me.cbx_adm.UseVisualStyleBackColor = True
        '
        'gb_2
        '
        Me.gb_2.Controls.Add(Me.cbx_adm)
        Me.gb_2.Controls.Add(Me.cbx_espanhol)
        Me.gb_2.Controls.Add(Me.cbx_ingles)
        Me.gb_2.Controls.Add(Me.cbx_info)
        Me.gb_2.Location = New System.Drawing.Point(396, 28)
        Me.gb_2.Name = "gb_2"
        Me.gb_2.Size = New System.Drawing.Size(136, 132)
        Me.gb_2.TabIndex = 7
        Me.gb_2.TabStop = False
        Me.gb_2.Text = "Requisitos"
        '
        'txt_idade
        '
        Me.txt_idade.Enabled = False
        Me.txt_idade.Location = New System.Drawing.Point(206, 126)
        Me.txt_idade.Name = "txt_idade"
        Me.txt_idade.Size = New System.Drawing.Size(100, 20)
        Me.txt_idade.TabIndex = 6
        '
        'lb_idade
        '
        Me.lb_idade.AutoSize = True
        Me.lb_idade.Location = New System.Drawing.Point(203, 111)
        Me.lb_idade.Name = "lb_idade"
        Me.lb_idade.Size = New System.Drawing.Size(34, 13)
        Me.lb_idade.TabIndex = 7
        Me.lb_idade.Text = "Idade"
        '
        'cbx_bras
        '
        Me.cbx_bras.AutoSize = True
        Me.cbx_bras.Location = New System.Drawing.Point(19, 25)
        Me.cbx_bras.Name = "cbx_bras"
        Me.cbx_bras.Size = New System.Drawing.Size(68, 17)
        Me.cbx_bras.TabIndex = 0
        Me.cbx_bras.Text = "Brasileiro"
        Me.cbx_bras.UseVisualStyleBackColor = True
        '
        'txt_pais
        '
        Me.txt_pais.Location = New System.Drawing.Point(19, 71)
        Me.txt_pais.Name = "txt_pais"
        Me.txt_pais.Size = New System.Drawing.Size(100, 20)
        Me.txt_pais.TabIndex = 1
        '
        'lb_pais
        '
        Me.lb_pais.AutoSize = True
        Me.lb_pais.Location = New System.Drawing.Point(18, 56)
        Me.lb_pais.Name = "lb_pais"
        Me.lb_pais.Size = New System.Drawing.Size(29, 13)
        Me.lb_pais.TabIndex = 10
        Me.lb_pais.Text = "País"
        '
        'gb_3
        '
        Me.gb_3.Controls.Add(Me.lb_pais)
        Me.gb_3.Controls.Add(Me.txt_pais)
        Me.gb_3.Controls.Add(Me.cbx_bras)
        Me.gb_3.Location = New System.Drawing.Point(29, 246)
        Me.gb_3.Name = "gb_3"
        Me.gb_3.Size = New System.Drawing.Size(161, 105)
        Me.gb_3.TabIndex = 6
        Me.gb_3.TabStop = False
        Me.gb_3.Text = "Nacionalidade"
        '
        'txt_pontos
        '
        Me.txt_pontos.Location = New System.Drawing.Point(403, 271)
        Me.txt_pontos.Name = "txt_pontos"
        Me.txt_pontos.Size = New System.Drawing.Size(100, 20)
        Me.txt_pontos.TabIndex = 14
        Me.txt_pontos.Text = "0"
        '
        'txt_status
        '
        Me.txt_status.Location = New System.Drawing.Point(403, 297)
        Me.txt_status.Name = "txt_status"
        Me.txt_status.Size = New System.Drawing.Size(100, 20)
        Me.txt_status.TabIndex = 15
        '
        'lb_pontos
        '
        Me.lb_pontos.AutoSize = True
        Me.lb_pontos.Location = New System.Drawing.Point(362, 275)
        Me.lb_pontos.Name = "lb_pontos"
        Me.lb_pontos.Size = New System.Drawing.Size(40, 13)
        Me.lb_pontos.TabIndex = 13
        Me.lb_pontos.Text = "Pontos"
        '
        'lb_status
        '
        Me.lb_status.AutoSize = True
        Me.lb_status.Location = New System.Drawing.Point(362, 300)
        Me.lb_status.Name = "lb_status"
        Me.lb_status.Size = New System.Drawing.Size(37, 13)
        Me.lb_status.TabIndex = 13
        Me.lb_status.Text = "Status"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(403, 396)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 13
        Me.Button1.Text = "Situação"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'dtp_nasc
        '
        Me.dtp_nasc.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtp_nasc.Location = New System.Drawing.Point(81, 127)
        Me.dtp_nasc.Name = "dtp_nasc"
        Me.dtp_nasc.Size = New System.Drawing.Size(109, 20)
        Me.dtp_nasc.TabIndex = 3
        '
        'cb_escola
        '
        Me.cb_escola.FormattingEnabled = True
        Me.cb_escola.Items.AddRange(New Object() {"1º Grau Completo", "2º Grau Completo", "Técnico", "3º Grau Completo", "Pós Graduado"})
        Me.cb_escola.Location = New System.Drawing.Point(81, 164)
        Me.cb_escola.Name = "cb_escola"
        Me.cb_escola.Size = New System.Drawing.Size(109, 21)
        Me.cb_escola.TabIndex = 4
        '
        'cb_estcivil
        '
        Me.cb_estcivil.FormattingEnabled = True
        Me.cb_estcivil.Items.AddRange(New Object() {"Casado", "Solteiro", "Viúvo", "Separado"})
        Me.cb_estcivil.Location = New System.Drawing.Point(79, 201)
        Me.cb_estcivil.Name = "cb_estcivil"
        Me.cb_estcivil.Size = New System.Drawing.Size(111, 21)
        Me.cb_estcivil.TabIndex = 5
        '
        'Nud_nota
        '
        Me.Nud_nota.Location = New System.Drawing.Point(403, 244)
        Me.Nud_nota.Name = "Nud_nota"
        Me.Nud_nota.Size = New System.Drawing.Size(100, 20)
        Me.Nud_nota.TabIndex = 12
        '
        'lb_nota
        '
        Me.lb_nota.AutoSize = True
        Me.lb_nota.Location = New System.Drawing.Point(362, 246)
        Me.lb_nota.Name = "lb_nota"
        Me.lb_nota.Size = New System.Drawing.Size(30, 13)
        Me.lb_nota.TabIndex = 13
        Me.lb_nota.Text = "Nota"
        '
        'lb_dtnasc
        '
        Me.lb_dtnasc.AutoSize = True
        Me.lb_dtnasc.Location = New System.Drawing.Point(11, 129)
        Me.lb_dtnasc.Name = "lb_dtnasc"
        Me.lb_dtnasc.Size = New System.Drawing.Size(61, 13)
        Me.lb_dtnasc.TabIndex = 18
        Me.lb_dtnasc.Text = "Data Nasc:"
        '
        'lb_escola
        '
        Me.lb_escola.AutoSize = True
        Me.lb_escola.Location = New System.Drawing.Point(11, 168)
        Me.lb_escola.Name = "lb_escola"
        Me.lb_escola.Size = New System.Drawing.Size(68, 13)
        Me.lb_escola.TabIndex = 18
        Me.lb_escola.Text = "Escolaridade"
        '
        'lb_estcivil
        '
        Me.lb_estcivil.AutoSize = True
        Me.lb_estcivil.Location = New System.Drawing.Point(17, 204)
        Me.lb_estcivil.Name = "lb_estcivil"
        Me.lb_estcivil.Size = New System.Drawing.Size(62, 13)
        Me.lb_estcivil.TabIndex = 18
        Me.lb_estcivil.Text = "Estado Civil"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(553, 627)
        Me.Controls.Add(Me.lb_estcivil)
        Me.Controls.Add(Me.lb_escola)
        Me.Controls.Add(Me.lb_dtnasc)
        Me.Controls.Add(Me.Nud_nota)
        Me.Controls.Add(Me.cb_estcivil)
        Me.Controls.Add(Me.cb_escola)
        Me.Controls.Add(Me.dtp_nasc)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.lb_status)
        Me.Controls.Add(Me.lb_nota)
        Me.Controls.Add(Me.lb_pontos)
        Me.Controls.Add(Me.txt_status)
        Me.Controls.Add(Me.txt_pontos)
        Me.Controls.Add(Me.gb_3)
        Me.Controls.Add(Me.lb_idade)
        Me.Controls.Add(Me.txt_idade)
        Me.Controls.Add(Me.gb_2)
        Me.Controls.Add(Me.gb_1)
        Me.Controls.Add(Me.lb_nome)
        Me.Controls.Add(Me.txt_nome)
        Me.Name = "Form1"
        Me.Text = "Concurso Público"
        Me.gb_1.ResumeLayout(False)
        Me.gb_1.PerformLayout()
        Me.gb_2.ResumeLayout(False)
        Me.gb_2.PerformLayout()
        Me.gb_3.ResumeLayout(False)
        Me.gb_3.PerformLayout()
        CType(Me.Nud_nota, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txt_nome As System.Windows.Forms.TextBox
    Friend WithEvents lb_nome As System.Windows.Forms.Label
    Friend WithEvents rdb_fem As System.Windows.Forms.RadioButton
    Friend WithEvents rdb_masc As System.Windows.Forms.RadioButton
    Friend WithEvents gb_1 As System.Windows.Forms.GroupBox
    Friend WithEvents cbx_info As System.Windows.Forms.CheckBox
    Friend WithEvents cbx_ingles As System.Windows.Forms.CheckBox
    Friend WithEvents cbx_espanhol As System.Windows.Forms.CheckBox
    Friend WithEvents cbx_adm As System.Windows.Forms.CheckBox
    Friend WithEvents gb_2 As System.Windows.Forms.GroupBox
    Friend WithEvents txt_idade As System.Windows.Forms.TextBox
    Friend WithEvents lb_idade As System.Windows.Forms.Label
    Friend WithEvents cbx_bras As System.Windows.Forms.CheckBox
    Friend WithEvents txt_pais As System.Windows.Forms.TextBox
    Friend WithEvents lb_pais As System.Windows.Forms.Label
    Friend WithEvents gb_3 As System.Windows.Forms.GroupBox
    Friend WithEvents txt_pontos As System.Windows.Forms.TextBox
    Friend WithEvents txt_status As System.Windows.Forms.TextBox
    Friend WithEvents lb_pontos As System.Windows.Forms.Label
    Friend WithEvents lb_status As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents dtp_nasc As System.Windows.Forms.DateTimePicker
    Friend WithEvents cb_escola As System.Windows.Forms.ComboBox
    Friend WithEvents cb_estcivil As System.Windows.Forms.ComboBox
    Friend WithEvents Nud_nota As System.Windows.Forms.NumericUpDown
    Friend WithEvents lb_nota As System.Windows.Forms.Label
    Friend WithEvents lb_dtnasc As System.Windows.Forms.Label
    Friend WithEvents lb_escola As System.Windows.Forms.Label
    Friend WithEvents lb_estcivil As System.Windows.Forms.Label

End Class
