<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form1 overrides dispose to clean up the component list.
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
        Me.txt_end = New System.Windows.Forms.TextBox
        Me.txt_cidade = New System.Windows.Forms.TextBox
        Me.txt_estado = New System.Windows.Forms.TextBox
        Me.txt_tel = New System.Windows.Forms.TextBox
        Me.lbl_nome = New System.Windows.Forms.Label
        Me.lbl_end = New System.Windows.Forms.Label
        Me.lbl_cidade = New System.Windows.Forms.Label
        Me.lbl_estado = New System.Windows.Forms.Label
        Me.lbl_tel = New System.Windows.Forms.Label
        Me.rdb_masc = New System.Windows.Forms.RadioButton
        Me.rdb_fem = New System.Windows.Forms.RadioButton
        Me.gp1 = New System.Windows.Forms.GroupBox
        Me.rdb_res = New System.Windows.Forms.RadioButton
        Me.rdb_com = New System.Windows.Forms.RadioButton
        Me.btnSair = New System.Windows.Forms.Button
        Me.cb1 = New System.Windows.Forms.CheckBox
        Me.cb2 = New System.Windows.Forms.CheckBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.btnCadastrar = New System.Windows.Forms.Button
        Me.gp1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'txt_nome
        '
        Me.txt_nome.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_nome.Location = New System.Drawing.Point(108, 33)
        Me.txt_nome.Name = "txt_nome"
        Me.txt_nome.Size = New System.Drawing.Size(167, 21)
        Me.txt_nome.TabIndex = 0
        '
        'txt_end
        '
        Me.txt_end.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_end.Location = New System.Drawing.Point(108, 72)
        Me.txt_end.Name = "txt_end"
        Me.txt_end.Size = New System.Drawing.Size(167, 21)
        Me.txt_end.TabIndex = 3
        '
        'txt_cidade
        '
        Me.txt_cidade.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_cidade.Location = New System.Drawing.Point(108, 113)
        Me.txt_cidade.Name = "txt_cidade"
        Me.txt_cidade.Size = New System.Drawing.Size(167, 21)
        Me.txt_cidade.TabIndex = 4
        '
        'txt_estado
        '
        Me.txt_estado.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_estado.Location = New System.Drawing.Point(108, 153)
        Me.txt_estado.Name = "txt_estado"
        Me.txt_estado.Size = New System.Drawing.Size(167, 21)
        Me.txt_estado.TabIndex = 5
        '
        'txt_tel
        '
        Me.txt_tel.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_tel.Location = New System.Drawing.Point(108, 192)
        Me.txt_tel.Name = "txt_tel"
        Me.txt_tel.Size = New System.Drawing.Size(167, 21)
        Me.txt_tel.TabIndex = 6
        '
        'lbl_nome
        '
        Me.lbl_nome.AutoSize = True
        Me.lbl_nome.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_nome.ForeColor = System.Drawing.SystemColors.Desktop
        Me.lbl_nome.Location = New System.Drawing.Point(14, 37)
        Me.lbl_nome.Name = "lbl_nome"
        Me.lbl_nome.Size = New System.Drawing.Size(39, 13)
        Me.lbl_nome.TabIndex = 1
        Me.lbl_nome.Text = "Nome"
        '
        'lbl_end
        '
        Me.lbl_end.AutoSize = True
        Me.lbl_end.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_end.ForeColor = System.Drawing.SystemColors.Desktop
        Me.lbl_end.Location = New System.Drawing.Point(14, 76)
        Me.lbl_end.Name = "lbl_end"
        Me.lbl_end.Size = New System.Drawing.Size(61, 13)
        Me.lbl_end.TabIndex = 1
        Me.lbl_end.Text = "Endereço"
        '
        'lbl_cidade
        '
        Me.lbl_cidade.AutoSize = True
        Me.lbl_cidade.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_cidade.ForeColor = System.Drawing.SystemColors.Desktop
        Me.lbl_cidade.Location = New System.Drawing.Point(14, 117)
        Me.lbl_cidade.Name = "lbl_cidade"
        Me.lbl_cidade.Size = New System.Drawing.Size(46, 13)
        Me.lbl_cidade.TabIndex = 1
        Me.lbl_cidade.Text = "Cidade"
        '
        'lbl_estado
        '
        Me.lbl_estado.AutoSize = True
        Me.lbl_estado.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_estado.ForeColor = System.Drawing.SystemColors.Desktop
        Me.lbl_estado.Location = New System.Drawing.Point(14, 157)
        Me.lbl_estado.Name = "lbl_estado"
        Me.lbl_estado.Size = New System.Drawing.Size(46, 13)
        Me.lbl_estado.TabIndex = 1
        Me.lbl_estado.Text = "Estado"
        '
        'lbl_tel
        '
        Me.lbl_tel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_tel.ForeColor = System.Drawing.SystemColors.Desktop
        Me.lbl_tel.Location = New System.Drawing.Point(14, 187)
        Me.lbl_tel.Name = "lbl_tel"
        Me.lbl_tel.Size = New System.Drawing.Size(88, 34)
        Me.lbl_tel.TabIndex = 1
        Me.lbl_tel.Text = "Telefone Residencial"
        '
        'rdb_masc
        '
        Me.rdb_masc.AutoSize = True
        Me.rdb_masc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb_masc.ForeColor = System.Drawing.Color.Black
        Me.rdb_masc.Location = New System.Drawing.Point(43, 17)
        Me.rdb_masc.Name = "rdb_masc"
        Me.rdb_masc.Size = New System.Drawing.Size(51, 17)
        Me.rdb_masc.TabIndex = 1
        Me.rdb_masc.TabStop = True
        Me.rdb_masc.Text = "Masc"
        Me.rdb_masc.UseVisualStyleBackColor = True
        '
        'rdb_fem
        '
        Me.rdb_fem.AutoSize = True
        Me.rdb_fem.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb_fem.ForeColor = System.Drawing.Color.Black
        Me.rdb_fem.Location = New System.Drawing.Point(43, 40)
        Me.rdb_fem.Name = "rdb_fem"
        Me.rdb_fem.Size = New System.Drawing.Size(45, 17)
        Me.rdb_fem.TabIndex = 2
        Me.rdb_fem.TabStop = True
        Me.rdb_fem.Text = "Fem"
        Me.rdb_fem.UseVisualStyleBackColor = True
        '
        'gp1
        '
        Me.gp1.BackColor = System.Drawing.Color.Silver
        Me.gp1.Controls.Add(Me.rdb_fem)
        Me.gp1.Controls.Add(Me.rdb_masc)
        Me.gp1.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gp1.ForeColor = System.Drawing.Color.White
        Me.gp1.Location = New System.Drawing.Point(303, 19)
        Me.gp1.Name = "gp1"
        Me.gp1.Size = New System.Drawing.Size(152, 70)
        Me.gp1.TabIndex = 3
        Me.gp1.TabStop = False
        Me.gp1.Text = "Sexo"
        '
        'rdb_res
        '
        Me.rdb_res.AutoSize = True
        Me.rdb_res.Checked = True
        Me.rdb_res.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb_res.Location = New System.Drawing.Point(303, 183)
        Me.rdb_res.Name = "rdb_res"
        Me.rdb_res.Size = New System.Drawing.Size(80, 17)
        Me.rdb_res.TabIndex = 7
        Me.rdb_res.TabStop = True
        Me.rdb_res.Text = "Residencial"
        Me.rdb_res.UseVisualStyleBackColor = True
        '
        'rdb_com
        '
        Me.rdb_com.AutoSize = True
        Me.rdb_com.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb_com.Location = New System.Drawing.Point(303, 206)
        Me.rdb_com.Name = "rdb_com"
        Me.rdb_com.Size = New System.Drawing.Size(71, 17)
        Me.rdb_com.TabIndex = 8
        Me.rdb_com.TabStop = True
        Me.rdb_com.Text = "Comercial"
        Me.rdb_com.UseVisualStyleBackColor = True
        '
        'btnSair
        '
        Me.btnSair.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSair.ForeColor = System.Drawing.SystemColors.Desktop
        Me.btnSair.Image = My.Resources.Resources.TRFFC14
        Me.btnSair.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSair.Location = New System.Drawing.Point(253, 354)
        Me.btnSair.Name = "btnSair"
        Me.btnSair.Size = New System.Drawing.Size(115, 31)
        Me.btnSair.TabIndex = 15
        Me.btnSair.Text = "&Sair"
        Me.btnSair.UseVisualStyleBackColor = True
        '
        'cb1
        '
        Me.cb1.AutoSize = True
        Me.cb1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb1.Location = New System.Drawing.Point(30, 11)
        Me.cb1.Name = "cb1"
        Me.cb1.Size = New System.Drawing.Size(84, 17)
        Me.cb1.TabIndex = 9
        Me.cb1.Text = "Musculação"
        Me.cb1.UseVisualStyleBackColor = True
        '
        'cb2
        '
        Me.cb2.AutoSize = True
        Me.cb2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb2.Location = New System.Drawing.Point(30, 34)
        Me.cb2.Name = "cb2"
        Me.cb2.Size = New System.Drawing.Size(70, 17)
        Me.cb2.TabIndex = 10
        Me.cb2.Text = "Ginástica"
        Me.cb2.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.cb2)
        Me.Panel1.Controls.Add(Me.cb1)
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.Location = New System.Drawing.Point(14, 259)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(441, 67)
        Me.Panel1.TabIndex = 8
        '
        'btnCadastrar
        '
        Me.btnCadastrar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCadastrar.ForeColor = System.Drawing.SystemColors.Desktop
        Me.btnCadastrar.Image = My.Resources.Resources.CHECKMRK
        Me.btnCadastrar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCadastrar.Location = New System.Drawing.Point(83, 354)
        Me.btnCadastrar.Name = "btnCadastrar"
        Me.btnCadastrar.Size = New System.Drawing.Size(116, 31)
        Me.btnCadastrar.TabIndex = 13
        Me.btnCadastrar.Text = "Cadastrar"
        Me.btnCadastrar.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(469, 430)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.btnSair)
        Me.Controls.Add(Me.btnCadastrar)
        Me.Controls.Add(Me.rdb_com)
        Me.Controls.Add(Me.rdb_res)
        Me.Controls.Add(Me.gp1)
        Me.Controls.Add(Me.lbl_tel)
        Me.Controls.Add(Me.lbl_estado)
        Me.Controls.Add(Me.lbl_cidade)
        Me.Controls.Add(Me.lbl_end)
        Me.Controls.Add(Me.lbl_nome)
        Me.Controls.Add(Me.txt_tel)
        Me.Controls.Add(Me.txt_estado)
        Me.Controls.Add(Me.txt_cidade)
        Me.Controls.Add(Me.txt_end)
        Me.Controls.Add(Me.txt_nome)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Form1"
        Me.Text = "Academia de Ginástica"
        Me.gp1.ResumeLayout(False)
        Me.gp1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txt_nome As System.Windows.Forms.TextBox
    Friend WithEvents txt_end As System.Windows.Forms.TextBox
    Friend WithEvents txt_cidade As System.Windows.Forms.TextBox
    Friend WithEvents txt_estado As System.Windows.Forms.TextBox
    Friend WithEvents txt_tel As System.Windows.Forms.TextBox
    Friend WithEvents lbl_nome As System.Windows.Forms.Label
    Friend WithEvents lbl_end As System.Windows.Forms.Label
    Friend WithEvents lbl_cidade As System.Windows.Forms.Label
    Friend WithEvents lbl_estado As System.Windows.Forms.Label
    Friend WithEvents lbl_tel As System.Windows.Forms.Label
    Friend WithEvents rdb_masc As System.Windows.Forms.RadioButton
    Friend WithEvents rdb_fem As System.Windows.Forms.RadioButton
    Friend WithEvents gp1 As System.Windows.Forms.GroupBox
    Friend WithEvents rdb_res As System.Windows.Forms.RadioButton
    Friend WithEvents rdb_com As System.Windows.Forms.RadioButton
    Friend WithEvents btnCadastrar As System.Windows.Forms.Button
    Friend WithEvents btnSair As System.Windows.Forms.Button
    Friend WithEvents cb1 As System.Windows.Forms.CheckBox
    Friend WithEvents cb2 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel

End Class
