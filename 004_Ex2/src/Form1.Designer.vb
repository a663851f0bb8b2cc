Option Strict On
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.txt_nome = New System.Windows.Forms.TextBox
        Me.rdb_nac = New System.Windows.Forms.RadioButton
        Me.rdb_inter = New System.Windows.Forms.RadioButton
        Me.txt_origem = New System.Windows.Forms.TextBox
        Me.txt_destino = New System.Windows.Forms.TextBox
        Me.txt_limitepeso = New System.Windows.Forms.TextBox
        Me.bt_cadastrar = New System.Windows.Forms.Button
        Me.iml_1 = New System.Windows.Forms.ImageList(Me.components)
        Me.bt_limpar = New System.Windows.Forms.Button
        Me.bt_sair = New System.Windows.Forms.Button
        Me.pb_1 = New System.Windows.Forms.PictureBox
        Me.lbl_data = New System.Windows.Forms.Label
        Me.lbl_hora = New System.Windows.Forms.Label
        Me.lbl_num = New System.Windows.Forms.Label
        Me.lbl_origem = New System.Windows.Forms.Label
        Me.lbl_destino = New System.Windows.Forms.Label
        Me.lbl_limitepeso = New System.Windows.Forms.Label
        Me.lbl_cpf = New System.Windows.Forms.Label
        Me.lbl_nome = New System.Windows.Forms.Label
        Me.mtxt_hora = New System.Windows.Forms.MaskedTextBox
        Me.mtxt_num = New System.Windows.Forms.MaskedTextBox
        Me.mtxt_cpf = New System.Windows.Forms.MaskedTextBox
        Me.mtxt_data = New System.Windows.Forms.MaskedTextBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.pb_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txt_nome
        '
        Me.txt_nome.Font = New System.Drawing.Font("Lucida Calligraphy", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_nome.ForeColor = System.Drawing.Color.SteelBlue
        Me.txt_nome.Location = New System.Drawing.Point(201, 88)
        Me.txt_nome.Multiline = True
        Me.txt_nome.Name = "txt_nome"
        Me.txt_nome.Size = New System.Drawing.Size(228, 20)
        Me.txt_nome.TabIndex = 4
        '
        'rdb_nac
        '
        Me.rdb_nac.AutoSize = True
        Me.rdb_nac.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb_nac.ForeColor = System.Drawing.Color.White
        Me.rdb_nac.Location = New System.Drawing.Point(60, 138)
        Me.rdb_nac.Name = "rdb_nac"
        Me.rdb_nac.Size = New System.Drawing.Size(81, 17)
        Me.rdb_nac.TabIndex = 5
        Me.rdb_nac.TabStop = True
        Me.rdb_nac.Text = "Nacional"
        Me.rdb_nac.UseVisualStyleBackColor = True
        '
        'rdb_inter
        '
        Me.rdb_inter.AutoSize = True
        Me.rdb_inter.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb_inter.ForeColor = System.Drawing.Color.White
        Me.rdb_inter.Location = New System.Drawing.Point(201, 138)
        Me.rdb_inter.Name = "rdb_inter"
        Me.rdb_inter.Size = New System.Drawing.Size(113, 17)
        Me.rdb_inter.TabIndex = 6
        Me.rdb_inter.TabStop = True
        Me.rdb_inter.Text = "Internacional"
        Me.rdb_inter.UseVisualStyleBackColor = True
        '
        'txt_origem
        '
        Me.txt_origem.Font = New System.Drawing.Font("Lucida Calligraphy", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_origem.ForeColor = System.Drawing.Color.SteelBlue
        Me.txt_origem.Location = New System.Drawing.Point(60, 210)
        Me.txt_origem.Multiline = True
        Me.txt_origem.Name = "txt_origem"
        Me.txt_origem.Size = New System.Drawing.Size(169, 20)
        Me.txt_origem.TabIndex = 7
        '
        'txt_destino
        '
        Me.txt_destino.Font = New System.Drawing.Font("Lucida Calligraphy", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_destino.ForeColor = System.Drawing.Color.SteelBlue
        Me.txt_destino.Location = New System.Drawing.Point(248, 210)
        Me.txt_destino.Multiline = True
        Me.txt_destino.Name = "txt_destino"
        Me.txt_destino.Size = New System.Drawing.Size(181, 20)
        Me.txt_destino.TabIndex = 8
        '
        'txt_limitepeso
        '
        Me.txt_limitepeso.Font = New System.Drawing.Font("Lucida Calligraphy", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_limitepeso.ForeColor = System.Drawing.Color.SteelBlue
        Me.txt_limitepeso.Location = New System.Drawing.Point(60, 267)
        Me.txt_limitepeso.Multiline = True
        Me.txt_limitepeso.Name = "txt_limitepeso"
        Me.txt_limitepeso.Size = New System.Drawing.Size(60, 20)
        Me.txt_limitepeso.TabIndex = 9
        '
        'bt_cadastrar
        '
        Me.bt_cadastrar.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt_cadastrar.ForeColor = System.Drawing.Color.White
        Me.bt_cadastrar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bt_cadastrar.ImageIndex = 0
        Me.bt_cadastrar.ImageList = Me.iml_1
        Me.bt_cadastrar.Location = New System.Drawing.Point(332, 325)
        Me.bt_cadastrar.Name = "bt_cadastrar"
        Me.bt_cadastrar.Size = New System.Drawing.Size(116, 23)
        Me.bt_cadastrar.TabIndex = 10
        Me.bt_cadastrar.Text = "Cadastrar"
        Me.bt_cadastrar.UseVisualStyleBackColor = True
        '
        'iml_1
        '
        Me.iml_1.ImageStream = CType(resources.GetObject("iml_1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.iml_1.TransparentColor = System.Drawing.Color.Transparent
        Me.iml_1.Images.SetKeyName(0, "ApplicationIcon.ico")
        Me.iml_1.Images.SetKeyName(1, "Macros.ico")
        Me.iml_1.Images.SetKeyName(2, "Sair.ico")
        '
        'bt_limpar
        '
        Me.bt_limpar.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt_limpar.ForeColor = System.Drawing.Color.White
        Me.bt_limpar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bt_limpar.ImageIndex = 1
        Me.bt_limpar.ImageList = Me.iml_1
        Me.bt_limpar.Location = New System.Drawing.Point(332, 387)
        Me.bt_limpar.Name = "bt_limpar"
        Me.bt_limpar.Size = New System.Drawing.Size(116, 23)
        Me.bt_limpar.TabIndex = 11
        Me.bt_limpar.Text = "Limpar"
        Me.bt_limpar.UseVisualStyleBackColor = True
        '
        'bt_sair
        '
        Me.bt_sair.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt_sair.ForeColor = System.Drawing.Color.White
        Me.bt_sair.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bt_sair.ImageIndex = 2
        Me.bt_sair.ImageList = Me.iml_1
        Me.bt_sair.Location = New System.Drawing.Point(332, 448)
        Me.bt_sair.Name = "bt_sair"
        Me.bt_sair.Size = New System.Drawing.Size(116, 23)
        Me.bt_sair.TabIndex = 12
        Me.bt_sair.Text = "Sair"
        Me.bt_sair.UseVisualStyleBackColor = True
        '
        'pb_1
        '
        Me.pb_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pb_1.Location = New System.Drawing.Point(60, 315)
        Me.pb_1.Name = "pb_1"
        Me.pb_1.Size = New System.Drawing.Size(204, 156)
        Me.pb_1.TabIndex = 6
        Me.pb_1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pb_1, "Clique para normal e duplo clique para ampliada.")
        Me.pb_1.UseWaitCursor = True
        '
        'lbl_data
        '
        Me.lbl_data.AutoSize = True
        Me.lbl_data.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_data.ForeColor = System.Drawing.Color.White
        Me.lbl_data.Location = New System.Drawing.Point(57, 9)
        Me.lbl_data.Name = "lbl_data"
        Me.lbl_data.Size = New System.Drawing.Size(89, 13)
        Me.lbl_data.TabIndex = 7
        Me.lbl_data.Text = "Data do Vôo:"
        '
        'lbl_hora
        '
        Me.lbl_hora.AutoSize = True
        Me.lbl_hora.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_hora.ForeColor = System.Drawing.Color.White
        Me.lbl_hora.Location = New System.Drawing.Point(187, 9)
        Me.lbl_hora.Name = "lbl_hora"
        Me.lbl_hora.Size = New System.Drawing.Size(90, 13)
        Me.lbl_hora.TabIndex = 7
        Me.lbl_hora.Text = "Hora do Vôo:"
        '
        'lbl_num
        '
        Me.lbl_num.AutoSize = True
        Me.lbl_num.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_num.ForeColor = System.Drawing.Color.White
        Me.lbl_num.Location = New System.Drawing.Point(314, 9)
        Me.lbl_num.Name = "lbl_num"
        Me.lbl_num.Size = New System.Drawing.Size(110, 13)
        Me.lbl_num.TabIndex = 7
        Me.lbl_num.Text = "Número do Vôo:"
        '
        'lbl_origem
        '
        Me.lbl_origem.AutoSize = True
        Me.lbl_origem.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_origem.ForeColor = System.Drawing.Color.White
        Me.lbl_origem.Location = New System.Drawing.Point(57, 194)
        Me.lbl_origem.Name = "lbl_origem"
        Me.lbl_origem.Size = New System.Drawing.Size(58, 13)
        Me.lbl_origem.TabIndex = 7
        Me.lbl_origem.Text = "Origem:"
        '
        'lbl_destino
        '
        Me.lbl_destino.AutoSize = True
        Me.lbl_destino.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_destino.ForeColor = System.Drawing.Color.White
        Me.lbl_destino.Location = New System.Drawing.Point(245, 194)
        Me.lbl_destino.Name = "lbl_destino"
        Me.lbl_destino.Size = New System.Drawing.Size(60, 13)
        Me.lbl_destino.TabIndex = 7
        Me.lbl_destino.Text = "Destino:"
        '
        'lbl_limitepeso
        '
        Me.lbl_limitepeso.AutoSize = True
        Me.lbl_limitepeso.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_limitepeso.ForeColor = System.Drawing.Color.White
        Me.lbl_limitepeso.Location = New System.Drawing.Point(57, 251)
        Me.lbl_limitepeso.Name = "lbl_limitepeso"
        Me.lbl_limitepeso.Size = New System.Drawing.Size(106, 13)
        Me.lbl_limitepeso.TabIndex = 7
        Me.lbl_limitepeso.Text = "Limite de Peso:"
        '
        'lbl_cpf
        '
        Me.lbl_cpf.AutoSize = True
        Me.lbl_cpf.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_cpf.ForeColor = System.Drawing.Color.White
        Me.lbl_cpf.Location = New System.Drawing.Point(57, 70)
        Me.lbl_cpf.Name = "lbl_cpf"
        Me.lbl_cpf.Size = New System.Drawing.Size(35, 13)
        Me.lbl_cpf.TabIndex = 7
        Me.lbl_cpf.Text = "CPF:"
        '
        'lbl_nome
        '
        Me.lbl_nome.AutoSize = True
        Me.lbl_nome.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_nome.ForeColor = System.Drawing.Color.White
        Me.lbl_nome.Location = New System.Drawing.Point(198, 71)
        Me.lbl_nome.Name = "lbl_nome"
        Me.lbl_nome.Size = New System.Drawing.Size(48, 13)
        Me.lbl_nome.TabIndex = 7
        Me.lbl_nome.Text = "Nome:"
        '
        'mtxt_hora
        '
        Me.mtxt_hora.ForeColor = System.Drawing.Color.SteelBlue
        Me.mtxt_hora.Location = New System.Drawing.Point(190, 27)
        Me.mtxt_hora.Mask = "00:00"
        Me.mtxt_hora.Name = "mtxt_hora"
        Me.mtxt_hora.Size = New System.Drawing.Size(39, 20)
        Me.mtxt_hora.TabIndex = 1
        Me.mtxt_hora.ValidatingType = GetType(Date)
        '
        'mtxt_num
        '
        Me.mtxt_num.ForeColor = System.Drawing.Color.SteelBlue
        Me.mtxt_num.Location = New System.Drawing.Point(317, 27)
        Me.mtxt_num.Mask = "00000"
        Me.mtxt_num.Name = "mtxt_num"
        Me.mtxt_num.Size = New System.Drawing.Size(42, 20)
        Me.mtxt_num.TabIndex = 2
        Me.mtxt_num.ValidatingType = GetType(Integer)
        '
        'mtxt_cpf
        '
        Me.mtxt_cpf.ForeColor = System.Drawing.Color.SteelBlue
        Me.mtxt_cpf.Location = New System.Drawing.Point(60, 88)
        Me.mtxt_cpf.Mask = "000.000.000 - 00"
        Me.mtxt_cpf.Name = "mtxt_cpf"
        Me.mtxt_cpf.Size = New System.Drawing.Size(92, 20)
        Me.mtxt_cpf.TabIndex = 3
        '
        'mtxt_data
        '
        Me.mtxt_data.ForeColor = System.Drawing.Color.SteelBlue
        Me.mtxt_data.Location = New System.Drawing.Point(60, 27)
        Me.mtxt_data.Mask = "00/00/0000"
        Me.mtxt_data.Name = "mtxt_data"
        Me.mtxt_data.Size = New System.Drawing.Size(71, 20)
        Me.mtxt_data.TabIndex = 0
        Me.mtxt_data.ValidatingType = GetType(Date)
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(505, 499)
        Me.Controls.Add(Me.mtxt_data)
        Me.Controls.Add(Me.mtxt_num)
        Me.Controls.Add(Me.mtxt_hora)
        Me.Controls.Add(Me.mtxt_cpf)
        Me.Controls.Add(Me.lbl_limitepeso)
        Me.Controls.Add(Me.lbl_destino)
        Me.Controls.Add(Me.lbl_num)
        Me.Controls.Add(Me.lbl_origem)
        Me.Controls.Add(Me.lbl_hora)
        Me.Controls.Add(Me.lbl_nome)
        Me.Controls.Add(Me.lbl_cpf)
        Me.Controls.Add(Me.lbl_data)
        Me.Controls.Add(Me.pb_1)
        Me.Controls.Add(Me.bt_sair)
        Me.Controls.Add(Me.bt_limpar)
        Me.Controls.Add(Me.bt_cadastrar)
        Me.Controls.Add(Me.txt_limitepeso)
        Me.Controls.Add(Me.txt_destino)
        Me.Controls.Add(Me.txt_origem)
        Me.Controls.Add(Me.rdb_inter)
        Me.Controls.Add(Me.rdb_nac)
        Me.Controls.Add(Me.txt_nome)
        Me.Name = "Form1"
        Me.Text = "Compra de Passagem Aérea"
        CType(Me.pb_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txt_nome As System.Windows.Forms.TextBox
    Friend WithEvents rdb_nac As System.Windows.Forms.RadioButton
    Friend WithEvents rdb_inter As System.Windows.Forms.RadioButton
    Friend WithEvents txt_origem As System.Windows.Forms.TextBox
    Friend WithEvents txt_destino As System.Windows.Forms.TextBox
    Friend WithEvents txt_limitepeso As System.Windows.Forms.TextBox
    Friend WithEvents bt_cadastrar As System.Windows.Forms.Button
    Friend WithEvents bt_limpar As System.Windows.Forms.Button
    Friend WithEvents bt_sair As System.Windows.Forms.Button
    Friend WithEvents pb_1 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_data As System.Windows.Forms.Label
    Friend WithEvents lbl_hora As System.Windows.Forms.Label
    Friend WithEvents lbl_num As System.Windows.Forms.Label
    Friend WithEvents lbl_origem As System.Windows.Forms.Label
    Friend WithEvents lbl_destino As System.Windows.Forms.Label
    Friend WithEvents lbl_limitepeso As System.Windows.Forms.Label
    Friend WithEvents lbl_cpf As System.Windows.Forms.Label
    Friend WithEvents lbl_nome As System.Windows.Forms.Label
    Friend WithEvents iml_1 As System.Windows.Forms.ImageList
    Friend WithEvents mtxt_hora As System.Windows.Forms.MaskedTextBox
    Friend WithEvents mtxt_num As System.Windows.Forms.MaskedTextBox
    Friend WithEvents mtxt_cpf As System.Windows.Forms.MaskedTextBox
    Friend WithEvents mtxt_data As System.Windows.Forms.MaskedTextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip

End Class
