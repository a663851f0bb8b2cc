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
        Me.txt_carro = New System.Windows.Forms.TextBox
        Me.txt_ano = New System.Windows.Forms.TextBox
        Me.txt_fabric = New System.Windows.Forms.TextBox
        Me.bt_add = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lb_carro = New System.Windows.Forms.ListBox
        Me.lb_ano = New System.Windows.Forms.ListBox
        Me.lb_fabric = New System.Windows.Forms.ListBox
        Me.bt_ok = New System.Windows.Forms.Button
        Me.gb_pesquisa = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.bt_rem = New System.Windows.Forms.Button
        Me.bt_atl = New System.Windows.Forms.Button
        Me.gb_pesquisa.SuspendLayout()
        Me.SuspendLayout()
        '
        'txt_carro
        '
        Me.txt_carro.Location = New System.Drawing.Point(92, 37)
        Me.txt_carro.Name = "txt_carro"
        Me.txt_carro.Size = New System.Drawing.Size(100, 20)
        Me.txt_carro.TabIndex = 0
        '
        'txt_ano
        '
        Me.txt_ano.Location = New System.Drawing.Point(262, 34)
        Me.txt_ano.Name = "txt_ano"
        Me.txt_ano.Size = New System.Drawing.Size(100, 20)
        Me.txt_ano.TabIndex = 1
        '
        'txt_fabric
        '
        Me.txt_fabric.Location = New System.Drawing.Point(92, 84)
        Me.txt_fabric.Name = "txt_fabric"
        Me.txt_fabric.Size = New System.Drawing.Size(100, 20)
        Me.txt_fabric.TabIndex = 2
        '
        'bt_add
        '
        Me.bt_add.Location = New System.Drawing.Point(262, 81)
        Me.bt_add.Name = "bt_add"
        Me.bt_add.Size = New System.Drawing.Size(75, 23)
        Me.bt_add.TabIndex = 3
        Me.bt_add.Text = "Add"
        Me.bt_add.UseVisualStyleBackColor = True
        '
        'bt_rem
        '
        Me.bt_rem.Location = New System.Drawing.Point(262, 110)
        Me.bt_rem.Name = "bt_rem"
        Me.bt_rem.Size = New System.Drawing.Size(75, 23)
        Me.bt_rem.TabIndex = 13
        Me.bt_rem.Text = "Remover"
        Me.bt_rem.UseVisualStyleBackColor = True
        '
        'bt_atl
        '
        Me.bt_atl.Location = New System.Drawing.Point(343, 110)
        Me.bt_atl.Name = "bt_atl"
        Me.bt_atl.Size = New System.Drawing.Size(75, 23)
        Me.bt_atl.TabIndex = 14
        Me.bt_atl.Text = "Atualizar"
        Me.bt_atl.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(55, 41)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Carro:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(233, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(29, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Ano:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(30, 87)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Fabricante:"
        '
        'lb_carro
        '
        Me.lb_carro.FormattingEnabled = True
        Me.lb_carro.Location = New System.Drawing.Point(30, 164)
        Me.lb_carro.Name = "lb_carro"
        Me.lb_carro.Size = New System.Drawing.Size(120, 95)
        Me.lb_carro.TabIndex = 6
        '
        'lb_ano
        '
        Me.lb_ano.FormattingEnabled = True
        Me.lb_ano.Location = New System.Drawing.Point(183, 164)
        Me.lb_ano.Name = "lb_ano"
        Me.lb_ano.Size = New System.Drawing.Size(120, 95)
        Me.lb_ano.TabIndex = 7
        '
        'lb_fabric
        '
        Me.lb_fabric.FormattingEnabled = True
        Me.lb_fabric.Location = New System.Drawing.Point(331, 164)
        Me.lb_fabric.Name = "lb_fabric"
        Me.lb_fabric.Size = New System.Drawing.Size(120, 95)
        Me.lb_fabric.TabIndex = 8
        '
        'bt_ok
        '
        Me.bt_ok.Location = New System.Drawing.Point(67, 56)
        Me.bt_ok.Name = "bt_ok"
        Me.bt_ok.Size = New System.Drawing.Size(75, 23)
        Me.bt_ok.TabIndex = 3
        Me.bt_ok.Text = "OK"
        Me.bt_ok.UseVisualStyleBackColor = True
        '
        'gb_pesquisa
        '
        Me.gb_pesquisa.Controls.Add(Me.Label5)
        Me.gb_pesquisa.Controls.Add(Me.ListBox1)
        Me.gb_pesquisa.Controls.Add(Me.TextBox1)
        Me.gb_pesquisa.Controls.Add(Me.bt_ok)
        Me.gb_pesquisa.Controls.Add(Me.Label4)
        Me.gb_pesquisa.Location = New System.Drawing.Point(31, 289)
        Me.gb_pesquisa.Name = "gb_pesquisa"
        Me.gb_pesquisa.Size = New System.Drawing.Size(419, 154)
        Me.gb_pesquisa.TabIndex = 9
        Me.gb_pesquisa.TabStop = False
        Me.gb_pesquisa.Text = "Pesquisa"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(26, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(35, 13)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Carro:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(30, 148)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(35, 13)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "Carro:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(328, 148)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(60, 13)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "Fabricante:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(185, 148)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(29, 13)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "Ano:"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(67, 16)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(86, 20)
        Me.TextBox1.TabIndex = 10
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(268, 31)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(120, 95)
        Me.ListBox1.TabIndex = 11
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(267, 19)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(90, 13)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Carro Pesquisado"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(488, 455)
        Me.Controls.Add(Me.gb_pesquisa)
        Me.Controls.Add(Me.lb_fabric)
        Me.Controls.Add(Me.lb_ano)
        Me.Controls.Add(Me.lb_carro)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.bt_add)
        Me.Controls.Add(Me.bt_rem)
        Me.Controls.Add(Me.bt_atl)
        Me.Controls.Add(Me.txt_fabric)
        Me.Controls.Add(Me.txt_ano)
        Me.Controls.Add(Me.txt_carro)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Form1"
        Me.Opacity = 0.9
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Automóveis S/A."
        Me.gb_pesquisa.ResumeLayout(False)
        Me.gb_pesquisa.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txt_carro As System.Windows.Forms.TextBox
    Friend WithEvents txt_ano As System.Windows.Forms.TextBox
    Friend WithEvents txt_fabric As System.Windows.Forms.TextBox
    Friend WithEvents bt_add As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lb_carro As System.Windows.Forms.ListBox
    Friend WithEvents lb_ano As System.Windows.Forms.ListBox
    Friend WithEvents lb_fabric As System.Windows.Forms.ListBox
    Friend WithEvents bt_ok As System.Windows.Forms.Button
    Friend WithEvents gb_pesquisa As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents bt_rem As System.Windows.Forms.Button
    Friend WithEvents bt_atl As System.Windows.Forms.Button

End Class
