''' <summary>
''' Keeps a running list of monthly bills in two parallel list boxes, one holding each bill's type
''' and one its amount at the same index. The field soma holds the total, saldo the salary minus
''' that total, and pegaValor the amount of the selected bill, which removal subtracts.
''' </summary>
Public Class Form1
    Dim soma As Single
    Dim pegaValor As Single
    Dim saldo As Single

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        label1.Text = Format(Date.Today, "MMMM")

        cmbTipo.Items.Add("Água")
        cmbTipo.Items.Add("Luz")
        cmbTipo.Items.Add("Telefone")
        cmbTipo.Items.Add("Condomínio")
        cmbTipo.Items.Add("Extra")
        cmbTipo.Items.Add("Escola")

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Entry is refused when no type is chosen or the amount is zero.
        If cmbTipo.SelectedIndex = -1 Or numValor.Value = 0 Then
            MessageBox.Show("Preencha os campos")
        Else
            lstValor.Items.Add(numValor.Value)
            lstTipo.Items.Add(cmbTipo.Text)
            soma += numValor.Value

            cmbTipo.SelectedIndex = -1
            numValor.Value = 0

            lblQtd.Text = lstTipo.Items.Count
            lblTP.Text = soma
            ' Balance is recomputed from the salary field on each add, e.g. salary 1000 minus
            ' total 350 shows 650.
            saldo = numSal.Value - soma
            lblSaldo.Text = saldo
        End If
    End Sub

    Private Sub lstTipo_Click(sender As Object, e As EventArgs) Handles lstTipo.Click, lstTipo.KeyUp
        ' Mirror the selection so both lists mark the same bill, and keep its amount for removal;
        ' the arrow keys move it too.
        lstValor.SelectedIndex = lstTipo.SelectedIndex
        pegaValor = lstValor.SelectedItem
    End Sub

    Private Sub lstValor_Click(sender As Object, e As EventArgs) Handles lstValor.Click, lstValor.KeyUp

        lstTipo.SelectedIndex = lstValor.SelectedIndex
        pegaValor = lstValor.SelectedItem
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If lstValor.SelectedIndex = -1 Or lstTipo.SelectedIndex = -1 Then Exit Sub
        soma = soma - pegaValor
        lblTP.Text = soma
        ' Removal adjusts the stored balance instead of re-reading the salary field.
        saldo = saldo + pegaValor
        lblSaldo.Text = saldo
        ' Each list removes at its own index, and selection keeps both indices equal, so the lists
        ' stay aligned.
        lstValor.Items.RemoveAt(lstValor.SelectedIndex)
        lstTipo.Items.RemoveAt(lstTipo.SelectedIndex)
        lblQtd.Text = lstValor.Items.Count
    End Sub
End Class
