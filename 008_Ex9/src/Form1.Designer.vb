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

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.txt_mes = New System.Windows.Forms.TextBox
        Me.txt_despesa = New System.Windows.Forms.TextBox
        Me.dtp_venc = New System.Windows.Forms.DateTimePicker
        Me.bt_add = New System.Windows.Forms.Button
        Me.bt_atu = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Chx_pago = New System.Windows.Forms.CheckBox
        Me.bt_atual = New System.Windows.Forms.Panel
        Me.masc_valor = New System.Windows.Forms.TextBox
        Me.lb_1 = New System.Windows.Forms.ListBox
        Me.lb_2 = New System.Windows.Forms.ListBox
        Me.bt_pesquisar = New System.Windows.Forms.Button
        Me.dtp_data = New System.Windows.Forms.DateTimePicker
        Me.Label5 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label11 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.txt_vnpagas = New System.Windows.Forms.TextBox
        Me.txt_qnpagas = New System.Windows.Forms.TextBox
        Me.txt_ttotal = New System.Windows.Forms.TextBox
        Me.txt_qtotal = New System.Windows.Forms.TextBox
        Me.txt_vpagas = New System.Windows.Forms.TextBox
        Me.txt_qpagas = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.bt_fechar = New System.Windows.Forms.Button
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.bt_atual.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.SuspendLayout()
        '
        'txt_mes
        '
        Me.txt_mes.Location = New System.Drawing.Point(78, 10)
        Me.txt_mes.Name = "txt_mes"
        Me.txt_mes.Size = New System.Drawing.Size(100, 20)
        Me.txt_mes.TabIndex = 0
        '
        'txt_despesa
        '
        Me.txt_despesa.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt_despesa.Location = New System.Drawing.Point(255, 10)
        Me.txt_despesa.Name = "txt_despesa"
        Me.txt_despesa.Size = New System.Drawing.Size(202, 20)
        Me.txt_despesa.TabIndex = 3
        Me.txt_despesa.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'dtp_venc
        '
        Me.dtp_venc.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtp_venc.Location = New System.Drawing.Point(79, 61)
        Me.dtp_venc.Name = "dtp_venc"
        Me.dtp_venc.Size = New System.Drawing.Size(100, 20)
        Me.dtp_venc.TabIndex = 3
        '
        'bt_add
        '
        Me.bt_add.ForeColor = System.Drawing.Color.Black
        Me.bt_add.Location = New System.Drawing.Point(300, 61)
        Me.bt_add.Name = "bt_add"
        Me.bt_add.Size = New System.Drawing.Size(75, 23)
        Me.bt_add.TabIndex = 6
        Me.bt_add.Text = "Adicionar "
        Me.bt_add.UseVisualStyleBackColor = True
        '
        'bt_atu
        '
        Me.bt_atu.ForeColor = System.Drawing.Color.Black
        Me.bt_atu.Location = New System.Drawing.Point(381, 61)
        Me.bt_atu.Name = "bt_atu"
        Me.bt_atu.Size = New System.Drawing.Size(75, 23)
        Me.bt_atu.TabIndex = 7
        Me.bt_atu.Text = "Atualizar"
        Me.bt_atu.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(2, 39)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(76, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Valor      R$"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(2, 66)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(77, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Vencimento:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(2, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(30, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Mês"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(200, 17)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Despesa"
        '
        'Chx_pago
        '
        Me.Chx_pago.AutoSize = True
        Me.Chx_pago.ForeColor = System.Drawing.Color.Black
        Me.Chx_pago.Location = New System.Drawing.Point(195, 65)
        Me.Chx_pago.Name = "Chx_pago"
        Me.Chx_pago.Size = New System.Drawing.Size(55, 17)
        Me.Chx_pago.TabIndex = 5
        Me.Chx_pago.Text = "Pago"
        Me.Chx_pago.UseVisualStyleBackColor = True
        '
        'bt_atual
        '
        Me.bt_atual.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.bt_atual.Controls.Add(Me.Chx_pago)
        Me.bt_atual.Controls.Add(Me.Label3)
        Me.bt_atual.Controls.Add(Me.Label4)
        Me.bt_atual.Controls.Add(Me.Label1)
        Me.bt_atual.Controls.Add(Me.Label2)
        Me.bt_atual.Controls.Add(Me.bt_atu)
        Me.bt_atual.Controls.Add(Me.bt_add)
        Me.bt_atual.Controls.Add(Me.dtp_venc)
        Me.bt_atual.Controls.Add(Me.txt_despesa)
        Me.bt_atual.Controls.Add(Me.masc_valor)
        Me.bt_atual.Controls.Add(Me.txt_mes)
        Me.bt_atual.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt_atual.ForeColor = System.Drawing.Color.White
        Me.bt_atual.Location = New System.Drawing.Point(10, 13)
        Me.bt_atual.Name = "bt_atual"
        Me.bt_atual.Size = New System.Drawing.Size(467, 91)
        Me.bt_atual.TabIndex = 0
        '
        'masc_valor
        '
        Me.masc_valor.Location = New System.Drawing.Point(78, 36)
        Me.masc_valor.Name = "masc_valor"
        Me.masc_valor.Size = New System.Drawing.Size(100, 20)
        Me.masc_valor.TabIndex = 1
        '
        'lb_1
        '
        Me.lb_1.FormattingEnabled = True
        Me.lb_1.Location = New System.Drawing.Point(5, 22)
        Me.lb_1.Name = "lb_1"
        Me.lb_1.Size = New System.Drawing.Size(195, 147)
        Me.lb_1.TabIndex = 0
        '
        'lb_2
        '
        Me.lb_2.FormattingEnabled = True
        Me.lb_2.Location = New System.Drawing.Point(15, 63)
        Me.lb_2.Name = "lb_2"
        Me.lb_2.Size = New System.Drawing.Size(195, 108)
        Me.lb_2.TabIndex = 2
        '
        'bt_pesquisar
        '
        Me.bt_pesquisar.ForeColor = System.Drawing.Color.Black
        Me.bt_pesquisar.Location = New System.Drawing.Point(70, 37)
        Me.bt_pesquisar.Name = "bt_pesquisar"
        Me.bt_pesquisar.Size = New System.Drawing.Size(75, 23)
        Me.bt_pesquisar.TabIndex = 1
        Me.bt_pesquisar.Text = "Pesquisar"
        Me.bt_pesquisar.UseVisualStyleBackColor = True
        '
        'dtp_data
        '
        Me.dtp_data.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtp_data.Location = New System.Drawing.Point(70, 11)
        Me.dtp_data.Name = "dtp_data"
        Me.dtp_data.Size = New System.Drawing.Size(98, 20)
        Me.dtp_data.TabIndex = 0
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(28, 15)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(34, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Data"
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.lb_1)
        Me.Panel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel2.ForeColor = System.Drawing.Color.White
        Me.Panel2.Location = New System.Drawing.Point(10, 110)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(214, 182)
        Me.Panel2.TabIndex = 1
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(5, 4)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(111, 13)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "Lista de Despesas"
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.dtp_data)
        Me.Panel3.Controls.Add(Me.bt_pesquisar)
        Me.Panel3.Controls.Add(Me.lb_2)
        Me.Panel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel3.ForeColor = System.Drawing.Color.White
        Me.Panel3.Location = New System.Drawing.Point(251, 108)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(227, 184)
        Me.Panel3.TabIndex = 2
        '
        'txt_vnpagas
        '
        Me.txt_vnpagas.Location = New System.Drawing.Point(75, 50)
        Me.txt_vnpagas.Name = "txt_vnpagas"
        Me.txt_vnpagas.Size = New System.Drawing.Size(73, 20)
        Me.txt_vnpagas.TabIndex = 2
        '
        'txt_qnpagas
        '
        Me.txt_qnpagas.Location = New System.Drawing.Point(156, 50)
        Me.txt_qnpagas.Name = "txt_qnpagas"
        Me.txt_qnpagas.Size = New System.Drawing.Size(73, 20)
        Me.txt_qnpagas.TabIndex = 3
        '
        'txt_ttotal
        '
        Me.txt_ttotal.Location = New System.Drawing.Point(75, 76)
        Me.txt_ttotal.Name = "txt_ttotal"
        Me.txt_ttotal.Size = New System.Drawing.Size(73, 20)
        Me.txt_ttotal.TabIndex = 4
        '
        'txt_qtotal
        '
        Me.txt_qtotal.Location = New System.Drawing.Point(156, 76)
        Me.txt_qtotal.Name = "txt_qtotal"
        Me.txt_qtotal.Size = New System.Drawing.Size(73, 20)
        Me.txt_qtotal.TabIndex = 5
        '
        'txt_vpagas
        '
        Me.txt_vpagas.Location = New System.Drawing.Point(75, 24)
        Me.txt_vpagas.Name = "txt_vpagas"
        Me.txt_vpagas.Size = New System.Drawing.Size(73, 20)
        Me.txt_vpagas.TabIndex = 0
        '
        'txt_qpagas
        '
        Me.txt_qpagas.Location = New System.Drawing.Point(156, 24)
        Me.txt_qpagas.Name = "txt_qpagas"
        Me.txt_qpagas.Size = New System.Drawing.Size(73, 20)
        Me.txt_qpagas.TabIndex = 1
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(5, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(42, 13)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "Pagas"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(5, 49)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(69, 13)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Não Pagas"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(5, 75)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(36, 13)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "Total"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(92, 8)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(36, 13)
        Me.Label9.TabIndex = 13
        Me.Label9.Text = "Valor"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(169, 8)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(31, 13)
        Me.Label10.TabIndex = 13
        Me.Label10.Text = "Qtd."
        '
        'bt_fechar
        '
        Me.bt_fechar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt_fechar.ForeColor = System.Drawing.Color.Black
        Me.bt_fechar.Location = New System.Drawing.Point(332, 353)
        Me.bt_fechar.Name = "bt_fechar"
        Me.bt_fechar.Size = New System.Drawing.Size(75, 23)
        Me.bt_fechar.TabIndex = 4
        Me.bt_fechar.Text = "Fechar"
        Me.bt_fechar.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel4.Controls.Add(Me.Label8)
        Me.Panel4.Controls.Add(Me.Label7)
        Me.Panel4.Controls.Add(Me.Label10)
        Me.Panel4.Controls.Add(Me.Label9)
        Me.Panel4.Controls.Add(Me.Label6)
        Me.Panel4.Controls.Add(Me.txt_qpagas)
        Me.Panel4.Controls.Add(Me.txt_qtotal)
        Me.Panel4.Controls.Add(Me.txt_vpagas)
        Me.Panel4.Controls.Add(Me.txt_ttotal)
        Me.Panel4.Controls.Add(Me.txt_qnpagas)
        Me.Panel4.Controls.Add(Me.txt_vnpagas)
        Me.Panel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel4.ForeColor = System.Drawing.Color.White
        Me.Panel4.Location = New System.Drawing.Point(10, 307)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(249, 109)
        Me.Panel4.TabIndex = 3
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Transparent
        Me.Panel5.Controls.Add(Me.Panel4)
        Me.Panel5.Controls.Add(Me.bt_fechar)
        Me.Panel5.Controls.Add(Me.Panel3)
        Me.Panel5.Controls.Add(Me.Panel2)
        Me.Panel5.Controls.Add(Me.bt_atual)
        Me.Panel5.Location = New System.Drawing.Point(16, 9)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(490, 429)
        Me.Panel5.TabIndex = 0
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(521, 453)
        Me.Controls.Add(Me.Panel5)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cadastro de Despesas"
        Me.bt_atual.ResumeLayout(False)
        Me.bt_atual.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txt_mes As System.Windows.Forms.TextBox
    Friend WithEvents txt_despesa As System.Windows.Forms.TextBox
    Friend WithEvents dtp_venc As System.Windows.Forms.DateTimePicker
    Friend WithEvents bt_add As System.Windows.Forms.Button
    Friend WithEvents bt_atu As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Chx_pago As System.Windows.Forms.CheckBox
    Friend WithEvents bt_atual As System.Windows.Forms.Panel
    Friend WithEvents lb_1 As System.Windows.Forms.ListBox
    Friend WithEvents lb_2 As System.Windows.Forms.ListBox
    Friend WithEvents bt_pesquisar As System.Windows.Forms.Button
    Friend WithEvents dtp_data As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents txt_vnpagas As System.Windows.Forms.TextBox
    Friend WithEvents txt_qnpagas As System.Windows.Forms.TextBox
    Friend WithEvents txt_ttotal As System.Windows.Forms.TextBox
    Friend WithEvents txt_qtotal As System.Windows.Forms.TextBox
    Friend WithEvents txt_vpagas As System.Windows.Forms.TextBox
    Friend WithEvents txt_qpagas As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents bt_fechar As System.Windows.Forms.Button
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents masc_valor As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

End Class
