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
        Me.txt_solic = New System.Windows.Forms.TextBox
        Me.txt_ocorre = New System.Windows.Forms.TextBox
        Me.txt_qtdpend = New System.Windows.Forms.TextBox
        Me.txt_qtdpa = New System.Windows.Forms.TextBox
        Me.txt_qtdpb = New System.Windows.Forms.TextBox
        Me.bt_sair = New System.Windows.Forms.Button
        Me.lv_1 = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.cbx_prio = New System.Windows.Forms.CheckBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.txt_qtdocorre = New System.Windows.Forms.TextBox
        Me.masc_data = New System.Windows.Forms.MaskedTextBox
        Me.lbl_hora = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'txt_solic
        '
        Me.txt_solic.Location = New System.Drawing.Point(88, 57)
        Me.txt_solic.Name = "txt_solic"
        Me.txt_solic.Size = New System.Drawing.Size(201, 20)
        Me.txt_solic.TabIndex = 1
        '
        'txt_ocorre
        '
        Me.txt_ocorre.Location = New System.Drawing.Point(88, 100)
        Me.txt_ocorre.Name = "txt_ocorre"
        Me.txt_ocorre.Size = New System.Drawing.Size(357, 20)
        Me.txt_ocorre.TabIndex = 3
        '
        'txt_qtdpend
        '
        Me.txt_qtdpend.Location = New System.Drawing.Point(436, 216)
        Me.txt_qtdpend.Name = "txt_qtdpend"
        Me.txt_qtdpend.Size = New System.Drawing.Size(64, 20)
        Me.txt_qtdpend.TabIndex = 6
        '
        'txt_qtdpa
        '
        Me.txt_qtdpa.Location = New System.Drawing.Point(176, 326)
        Me.txt_qtdpa.Name = "txt_qtdpa"
        Me.txt_qtdpa.Size = New System.Drawing.Size(80, 20)
        Me.txt_qtdpa.TabIndex = 7
        '
        'txt_qtdpb
        '
        Me.txt_qtdpb.Location = New System.Drawing.Point(277, 326)
        Me.txt_qtdpb.Name = "txt_qtdpb"
        Me.txt_qtdpb.Size = New System.Drawing.Size(80, 20)
        Me.txt_qtdpb.TabIndex = 8
        '
        'bt_sair
        '
        Me.bt_sair.Location = New System.Drawing.Point(436, 264)
        Me.bt_sair.Name = "bt_sair"
        Me.bt_sair.Size = New System.Drawing.Size(64, 23)
        Me.bt_sair.TabIndex = 9
        Me.bt_sair.Text = "Sair"
        Me.bt_sair.UseVisualStyleBackColor = True
        '
        'lv_1
        '
        Me.lv_1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4})
        Me.lv_1.FullRowSelect = True
        Me.lv_1.GridLines = True
        Me.lv_1.Location = New System.Drawing.Point(84, 149)
        Me.lv_1.Name = "lv_1"
        Me.lv_1.Size = New System.Drawing.Size(330, 138)
        Me.lv_1.SmallImageList = Me.ImageList1
        Me.lv_1.TabIndex = 4
        Me.lv_1.UseCompatibleStateImageBehavior = False
        Me.lv_1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Hora"
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Solicitante"
        Me.ColumnHeader2.Width = 75
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Ocorrência"
        Me.ColumnHeader3.Width = 70
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Pendente"
        Me.ColumnHeader4.Width = 140
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "backover.JPG")
        Me.ImageList1.Images.SetKeyName(1, "backover2.JPG")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(176, 313)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Qtd PA"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(274, 313)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Qtd PB"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(41, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(33, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Data:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(15, 103)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(62, 13)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Ocorrência:"
        '
        'cbx_prio
        '
        Me.cbx_prio.AutoSize = True
        Me.cbx_prio.Location = New System.Drawing.Point(320, 59)
        Me.cbx_prio.Name = "cbx_prio"
        Me.cbx_prio.Size = New System.Drawing.Size(94, 17)
        Me.cbx_prio.TabIndex = 2
        Me.cbx_prio.Text = "Prioridade Alta"
        Me.cbx_prio.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(433, 141)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(82, 13)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "Qtd Ocorrência:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(433, 200)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(58, 13)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "Pendentes"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(18, 60)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Solicitante"
        '
        'txt_qtdocorre
        '
        Me.txt_qtdocorre.Location = New System.Drawing.Point(436, 157)
        Me.txt_qtdocorre.Name = "txt_qtdocorre"
        Me.txt_qtdocorre.Size = New System.Drawing.Size(64, 20)
        Me.txt_qtdocorre.TabIndex = 5
        '
        'masc_data
        '
        Me.masc_data.Location = New System.Drawing.Point(88, 12)
        Me.masc_data.Mask = "00/00/0000"
        Me.masc_data.Name = "masc_data"
        Me.masc_data.Size = New System.Drawing.Size(69, 20)
        Me.masc_data.TabIndex = 0
        Me.masc_data.ValidatingType = GetType(Date)
        '
        'lbl_hora
        '
        Me.lbl_hora.AutoSize = True
        Me.lbl_hora.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_hora.Location = New System.Drawing.Point(205, 15)
        Me.lbl_hora.Name = "lbl_hora"
        Me.lbl_hora.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_hora.Size = New System.Drawing.Size(39, 13)
        Me.lbl_hora.TabIndex = 10
        Me.lbl_hora.Text = "Label8"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(522, 358)
        Me.Controls.Add(Me.lbl_hora)
        Me.Controls.Add(Me.masc_data)
        Me.Controls.Add(Me.cbx_prio)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lv_1)
        Me.Controls.Add(Me.bt_sair)
        Me.Controls.Add(Me.txt_ocorre)
        Me.Controls.Add(Me.txt_solic)
        Me.Controls.Add(Me.txt_qtdpb)
        Me.Controls.Add(Me.txt_qtdpa)
        Me.Controls.Add(Me.txt_qtdpend)
        Me.Controls.Add(Me.txt_qtdocorre)
        Me.Name = "Form1"
        Me.Text = "Ex10"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txt_solic As System.Windows.Forms.TextBox
    Friend WithEvents txt_ocorre As System.Windows.Forms.TextBox
    Friend WithEvents txt_qtdpend As System.Windows.Forms.TextBox
    Friend WithEvents txt_qtdpa As System.Windows.Forms.TextBox
    Friend WithEvents txt_qtdpb As System.Windows.Forms.TextBox
    Friend WithEvents bt_sair As System.Windows.Forms.Button
    Friend WithEvents lv_1 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cbx_prio As System.Windows.Forms.CheckBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txt_qtdocorre As System.Windows.Forms.TextBox
    Friend WithEvents masc_data As System.Windows.Forms.MaskedTextBox
    Friend WithEvents lbl_hora As System.Windows.Forms.Label
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

End Class
