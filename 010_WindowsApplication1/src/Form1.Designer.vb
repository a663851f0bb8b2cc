<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.label1 = New System.Windows.Forms.TextBox()
        Me.lblSal = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.numSal = New System.Windows.Forms.NumericUpDown()
        Me.cmbTipo = New System.Windows.Forms.ComboBox()
        Me.numValor = New System.Windows.Forms.NumericUpDown()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.lstTipo = New System.Windows.Forms.ListBox()
        Me.lstValor = New System.Windows.Forms.ListBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblQtd = New System.Windows.Forms.Label()
        Me.lblTP = New System.Windows.Forms.Label()
        Me.lblSaldo = New System.Windows.Forms.Label()
        CType(Me.numSal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numValor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'label1
        '
        Me.label1.Location = New System.Drawing.Point(145, 12)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(100, 20)
        Me.label1.TabIndex = 0
        '
        'lblSal
        '
        Me.lblSal.AutoSize = True
        Me.lblSal.Location = New System.Drawing.Point(23, 76)
        Me.lblSal.Name = "lblSal"
        Me.lblSal.Size = New System.Drawing.Size(39, 13)
        Me.lblSal.TabIndex = 1
        Me.lblSal.Text = "Salário"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(23, 103)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(28, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Tipo"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(23, 132)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(31, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Valor"
        '
        'numSal
        '
        Me.numSal.DecimalPlaces = 2
        Me.numSal.Location = New System.Drawing.Point(68, 74)
        Me.numSal.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.numSal.Name = "numSal"
        Me.numSal.Size = New System.Drawing.Size(120, 20)
        Me.numSal.TabIndex = 4
        '
        'cmbTipo
        '
        Me.cmbTipo.FormattingEnabled = True
        Me.cmbTipo.Location = New System.Drawing.Point(68, 103)
        Me.cmbTipo.Name = "cmbTipo"
        Me.cmbTipo.Size = New System.Drawing.Size(121, 21)
        Me.cmbTipo.TabIndex = 5
        '
        'numValor
        '
        Me.numValor.DecimalPlaces = 2
        Me.numValor.Location = New System.Drawing.Point(67, 132)
        Me.numValor.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numValor.Name = "numValor"
        Me.numValor.Size = New System.Drawing.Size(120, 20)
        Me.numValor.TabIndex = 6
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(244, 76)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "Adicionar"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(244, 122)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 8
        Me.Button2.Text = "Remover"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'lstTipo
        '
        Me.lstTipo.FormattingEnabled = True
        Me.lstTipo.Location = New System.Drawing.Point(26, 238)
        Me.lstTipo.Name = "lstTipo"
        Me.lstTipo.Size = New System.Drawing.Size(120, 95)
        Me.lstTipo.TabIndex = 9
        '
        'lstValor
        '
        Me.lstValor.FormattingEnabled = True
        Me.lstValor.Location = New System.Drawing.Point(213, 238)
        Me.lstValor.Name = "lstValor"
        Me.lstValor.Size = New System.Drawing.Size(120, 95)
        Me.lstValor.TabIndex = 10
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(376, 250)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(74, 13)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "Qtde de Itens:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(376, 280)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(74, 13)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Total a Pagar:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(376, 306)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(37, 13)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "Saldo:"
        '
        'lblQtd
        '
        Me.lblQtd.AutoSize = True
        Me.lblQtd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblQtd.Location = New System.Drawing.Point(453, 250)
        Me.lblQtd.Name = "lblQtd"
        Me.lblQtd.Size = New System.Drawing.Size(41, 15)
        Me.lblQtd.TabIndex = 14
        Me.lblQtd.Text = "Label7"
        '
        'lblTP
        '
        Me.lblTP.AutoSize = True
        Me.lblTP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTP.Location = New System.Drawing.Point(453, 280)
        Me.lblTP.Name = "lblTP"
        Me.lblTP.Size = New System.Drawing.Size(41, 15)
        Me.lblTP.TabIndex = 15
        Me.lblTP.Text = "Label8"
        '
        'lblSaldo
        '
        Me.lblSaldo.AutoSize = True
        Me.lblSaldo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSaldo.Location = New System.Drawing.Point(453, 306)
        Me.lblSaldo.Name = "lblSaldo"
        Me.lblSaldo.Size = New System.Drawing.Size(41, 15)
        Me.lblSaldo.TabIndex = 16
        Me.lblSaldo.Text = "Label9"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(507, 359)
        Me.Controls.Add(Me.lblSaldo)
        Me.Controls.Add(Me.lblTP)
        Me.Controls.Add(Me.lblQtd)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lstValor)
        Me.Controls.Add(Me.lstTipo)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.numValor)
        Me.Controls.Add(Me.cmbTipo)
        Me.Controls.Add(Me.numSal)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblSal)
        Me.Controls.Add(Me.label1)
        Me.Name = "Form1"
        Me.Text = "Form1"
        CType(Me.numSal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numValor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents label1 As System.Windows.Forms.TextBox
    Friend WithEvents lblSal As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents numSal As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmbTipo As System.Windows.Forms.ComboBox
    Friend WithEvents numValor As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents lstTipo As System.Windows.Forms.ListBox
    Friend WithEvents lstValor As System.Windows.Forms.ListBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblQtd As System.Windows.Forms.Label
    Friend WithEvents lblTP As System.Windows.Forms.Label
    Friend WithEvents lblSaldo As System.Windows.Forms.Label

End Class
