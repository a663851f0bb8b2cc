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
        Me.txt_nota = New System.Windows.Forms.TextBox
        Me.txt_media = New System.Windows.Forms.TextBox
        Me.txt_status = New System.Windows.Forms.TextBox
        Me.lb_1 = New System.Windows.Forms.ListBox
        Me.lb_2 = New System.Windows.Forms.ListBox
        Me.txt_aprovados = New System.Windows.Forms.TextBox
        Me.txt_reprovados = New System.Windows.Forms.TextBox
        Me.txt_maiornota = New System.Windows.Forms.TextBox
        Me.txt_menornota = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.bt_cad = New System.Windows.Forms.Button
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.bt_adiciona = New System.Windows.Forms.Button
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'txt_nome
        '
        Me.txt_nome.Location = New System.Drawing.Point(85, 28)
        Me.txt_nome.Name = "txt_nome"
        Me.txt_nome.Size = New System.Drawing.Size(292, 20)
        Me.txt_nome.TabIndex = 0
        '
        'txt_nota
        '
        Me.txt_nota.Location = New System.Drawing.Point(62, 6)
        Me.txt_nota.Name = "txt_nota"
        Me.txt_nota.Size = New System.Drawing.Size(100, 20)
        Me.txt_nota.TabIndex = 1
        '
        'txt_media
        '
        Me.txt_media.Location = New System.Drawing.Point(62, 38)
        Me.txt_media.Name = "txt_media"
        Me.txt_media.Size = New System.Drawing.Size(100, 20)
        Me.txt_media.TabIndex = 3
        '
        'txt_status
        '
        Me.txt_status.Location = New System.Drawing.Point(62, 68)
        Me.txt_status.Name = "txt_status"
        Me.txt_status.Size = New System.Drawing.Size(100, 20)
        Me.txt_status.TabIndex = 4
        '
        'lb_1
        '
        Me.lb_1.FormattingEnabled = True
        Me.lb_1.Location = New System.Drawing.Point(209, 6)
        Me.lb_1.Name = "lb_1"
        Me.lb_1.Size = New System.Drawing.Size(145, 82)
        Me.lb_1.TabIndex = 5
        '
        'lb_2
        '
        Me.lb_2.FormattingEnabled = True
        Me.lb_2.Location = New System.Drawing.Point(38, 237)
        Me.lb_2.Name = "lb_2"
        Me.lb_2.Size = New System.Drawing.Size(158, 108)
        Me.lb_2.TabIndex = 7
        '
        'txt_aprovados
        '
        Me.txt_aprovados.Location = New System.Drawing.Point(323, 237)
        Me.txt_aprovados.Name = "txt_aprovados"
        Me.txt_aprovados.Size = New System.Drawing.Size(49, 20)
        Me.txt_aprovados.TabIndex = 8
        Me.txt_aprovados.Text = "0"
        '
        'txt_reprovados
        '
        Me.txt_reprovados.Location = New System.Drawing.Point(323, 263)
        Me.txt_reprovados.Name = "txt_reprovados"
        Me.txt_reprovados.Size = New System.Drawing.Size(49, 20)
        Me.txt_reprovados.TabIndex = 9
        Me.txt_reprovados.Text = "0"
        '
        'txt_maiornota
        '
        Me.txt_maiornota.Location = New System.Drawing.Point(323, 289)
        Me.txt_maiornota.Name = "txt_maiornota"
        Me.txt_maiornota.Size = New System.Drawing.Size(49, 20)
        Me.txt_maiornota.TabIndex = 10
        Me.txt_maiornota.Text = "0"
        '
        'txt_menornota
        '
        Me.txt_menornota.Location = New System.Drawing.Point(323, 315)
        Me.txt_menornota.Name = "txt_menornota"
        Me.txt_menornota.Size = New System.Drawing.Size(49, 20)
        Me.txt_menornota.TabIndex = 11
        Me.txt_menornota.Text = "0"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(37, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Nome:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(239, 240)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(78, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Qtd Aprovados"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(232, 267)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Qtd Reprovados"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(258, 292)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(59, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Maior Nota"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(254, 318)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(63, 13)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Menor Nota"
        '
        'bt_cad
        '
        Me.bt_cad.Enabled = False
        Me.bt_cad.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt_cad.ImageIndex = 1
        Me.bt_cad.ImageList = Me.ImageList1
        Me.bt_cad.Location = New System.Drawing.Point(164, 189)
        Me.bt_cad.Name = "bt_cad"
        Me.bt_cad.Size = New System.Drawing.Size(83, 30)
        Me.bt_cad.TabIndex = 6
        Me.bt_cad.Text = "Cadastrar"
        Me.bt_cad.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bt_cad.UseVisualStyleBackColor = True
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "seta.bmp")
        Me.ImageList1.Images.SetKeyName(1, "CHECKMRK.ICO")
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(19, 9)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(33, 13)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "Nota:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(13, 41)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(39, 13)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "Média:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 71)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(37, 13)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "Status"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.bt_adiciona)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.lb_1)
        Me.Panel1.Controls.Add(Me.txt_status)
        Me.Panel1.Controls.Add(Me.txt_media)
        Me.Panel1.Controls.Add(Me.txt_nota)
        Me.Panel1.Location = New System.Drawing.Point(23, 77)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(361, 97)
        Me.Panel1.TabIndex = 9
        '
        'bt_adiciona
        '
        Me.bt_adiciona.ImageIndex = 0
        Me.bt_adiciona.ImageList = Me.ImageList1
        Me.bt_adiciona.Location = New System.Drawing.Point(168, 33)
        Me.bt_adiciona.Name = "bt_adiciona"
        Me.bt_adiciona.Size = New System.Drawing.Size(35, 29)
        Me.bt_adiciona.TabIndex = 2
        Me.bt_adiciona.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AcceptButton = Me.bt_adiciona
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(411, 365)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.bt_cad)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txt_menornota)
        Me.Controls.Add(Me.txt_maiornota)
        Me.Controls.Add(Me.txt_reprovados)
        Me.Controls.Add(Me.txt_aprovados)
        Me.Controls.Add(Me.lb_2)
        Me.Controls.Add(Me.txt_nome)
        Me.Name = "Form1"
        Me.Text = "Controle de Notas"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txt_nome As System.Windows.Forms.TextBox
    Friend WithEvents txt_nota As System.Windows.Forms.TextBox
    Friend WithEvents txt_media As System.Windows.Forms.TextBox
    Friend WithEvents txt_status As System.Windows.Forms.TextBox
    Friend WithEvents lb_1 As System.Windows.Forms.ListBox
    Friend WithEvents lb_2 As System.Windows.Forms.ListBox
    Friend WithEvents txt_aprovados As System.Windows.Forms.TextBox
    Friend WithEvents txt_reprovados As System.Windows.Forms.TextBox
    Friend WithEvents txt_maiornota As System.Windows.Forms.TextBox
    Friend WithEvents txt_menornota As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents bt_cad As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents bt_adiciona As System.Windows.Forms.Button
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList

End Class
