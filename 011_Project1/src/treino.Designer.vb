<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class treino
#Region "Windows Form Designer generated code "
	Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents cmdLimpar As System.Windows.Forms.Button
	Public WithEvents cmdRemove As System.Windows.Forms.Button
	Public WithEvents cmdAdiciona As System.Windows.Forms.Button
	Public WithEvents txtNome As System.Windows.Forms.TextBox
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	Friend WithEvents lstNome As System.Windows.Forms.ListBox
	Friend WithEvents lstIdade As System.Windows.Forms.ListBox
	Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	Friend WithEvents Label4 As System.Windows.Forms.Label
	Friend WithEvents txtQtd As System.Windows.Forms.TextBox
	Friend WithEvents Label5 As System.Windows.Forms.Label
	Friend WithEvents txtMedia As System.Windows.Forms.TextBox
	Friend WithEvents numIdade As System.Windows.Forms.NumericUpDown
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.numIdade = New System.Windows.Forms.NumericUpDown
        Me.cmdLimpar = New System.Windows.Forms.Button
        Me.cmdRemove = New System.Windows.Forms.Button
        Me.cmdAdiciona = New System.Windows.Forms.Button
        Me.txtNome = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.lstNome = New System.Windows.Forms.ListBox
        Me.lstIdade = New System.Windows.Forms.ListBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtMedia = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtQtd = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Frame1.SuspendLayout()
        CType(Me.numIdade, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.numIdade)
        Me.Frame1.Controls.Add(Me.cmdLimpar)
        Me.Frame1.Controls.Add(Me.cmdRemove)
        Me.Frame1.Controls.Add(Me.cmdAdiciona)
        Me.Frame1.Controls.Add(Me.txtNome)
        Me.Frame1.Controls.Add(Me.Label2)
        Me.Frame1.Controls.Add(Me.Label1)
        Me.Frame1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(8, 8)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(247, 162)
        Me.Frame1.TabIndex = 1
        Me.Frame1.TabStop = false
        '
        'numIdade
        '
        Me.numIdade.Location = New System.Drawing.Point(60, 49)
        Me.numIdade.Name = "numIdade"
        Me.numIdade.Size = New System.Drawing.Size(82, 20)
        Me.numIdade.TabIndex = 29
        '
        'cmdLimpar
        '
        Me.cmdLimpar.BackColor = System.Drawing.SystemColors.Control
        Me.cmdLimpar.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdLimpar.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLimpar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdLimpar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdLimpar.ImageIndex = 2
        Me.cmdLimpar.Location = New System.Drawing.Point(128, 131)
        Me.cmdLimpar.Name = "cmdLimpar"
        Me.cmdLimpar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdLimpar.Size = New System.Drawing.Size(97, 25)
        Me.cmdLimpar.TabIndex = 28
        Me.cmdLimpar.Text = "Limpar Lista"
        Me.cmdLimpar.UseVisualStyleBackColor = false
        '
        'cmdRemove
        '
        Me.cmdRemove.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRemove.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRemove.Enabled = false
        Me.cmdRemove.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRemove.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRemove.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdRemove.ImageIndex = 1
        Me.cmdRemove.Location = New System.Drawing.Point(128, 93)
        Me.cmdRemove.Name = "cmdRemove"
        Me.cmdRemove.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRemove.Size = New System.Drawing.Size(97, 25)
        Me.cmdRemove.TabIndex = 11
        Me.cmdRemove.Text = "Remover"
        Me.cmdRemove.UseVisualStyleBackColor = false
        '
        'cmdAdiciona
        '
        Me.cmdAdiciona.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAdiciona.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAdiciona.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAdiciona.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAdiciona.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdAdiciona.ImageIndex = 0
        Me.cmdAdiciona.Location = New System.Drawing.Point(19, 93)
        Me.cmdAdiciona.Name = "cmdAdiciona"
        Me.cmdAdiciona.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAdiciona.Size = New System.Drawing.Size(97, 25)
        Me.cmdAdiciona.TabIndex = 10
        Me.cmdAdiciona.Text = "Adicionar"
        Me.cmdAdiciona.UseVisualStyleBackColor = false
        '
        'txtNome
        '
        Me.txtNome.AcceptsReturn = true
        Me.txtNome.BackColor = System.Drawing.SystemColors.Window
        Me.txtNome.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNome.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNome.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNome.Location = New System.Drawing.Point(60, 24)
        Me.txtNome.MaxLength = 0
        Me.txtNome.Name = "txtNome"
        Me.txtNome.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtNome.Size = New System.Drawing.Size(129, 20)
        Me.txtNome.TabIndex = 7
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(8, 49)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(49, 17)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Idade:"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(8, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(57, 17)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Nome:"
        '
        'lstNome
        '
        Me.lstNome.Location = New System.Drawing.Point(8, 176)
        Me.lstNome.Name = "lstNome"
        Me.lstNome.Size = New System.Drawing.Size(142, 173)
        Me.lstNome.TabIndex = 2
        '
        'lstIdade
        '
        Me.lstIdade.Location = New System.Drawing.Point(158, 176)
        Me.lstIdade.Name = "lstIdade"
        Me.lstIdade.Size = New System.Drawing.Size(97, 173)
        Me.lstIdade.TabIndex = 3
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtMedia)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.txtQtd)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 360)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(212, 84)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = false
        '
        'txtMedia
        '
        Me.txtMedia.Location = New System.Drawing.Point(133, 46)
        Me.txtMedia.Name = "txtMedia"
        Me.txtMedia.Size = New System.Drawing.Size(56, 20)
        Me.txtMedia.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(37, 46)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(96, 16)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Média Idade"
        '
        'txtQtd
        '
        Me.txtQtd.Location = New System.Drawing.Point(133, 19)
        Me.txtQtd.Name = "txtQtd"
        Me.txtQtd.Size = New System.Drawing.Size(56, 20)
        Me.txtQtd.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(37, 19)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 16)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Quantidade:"
        '
        'treino
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(273, 459)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.lstIdade)
        Me.Controls.Add(Me.lstNome)
        Me.Controls.Add(Me.Frame1)
        Me.Name = "treino"
        Me.Text = "Cadastro"
        Me.Frame1.ResumeLayout(false)
        Me.Frame1.PerformLayout
        CType(Me.numIdade, System.ComponentModel.ISupportInitialize).EndInit
        Me.GroupBox1.ResumeLayout(false)
        Me.GroupBox1.PerformLayout
        Me.ResumeLayout(false)

    End Sub
#End Region
End Class
