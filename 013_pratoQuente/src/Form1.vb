Public Class Form1

    ''' <summary>
    ''' Nothing is selected at start, so both labels stay empty until a pick.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'ComboBox deixa pré-carregado na Tela
        cmbPratos.Items.Add("Picanha")
        cmbPratos.Items.Add("Dobradinha")
        cmbPratos.Items.Add("Camarão na Moranga")
    End Sub


    ' Base do Código para Seleção de "Prato Quente", consulta dados e resultado na tela

    Private Sub cmbPratos_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbPratos.SelectedIndexChanged
        ' Case texts must match the items added in Form1_Load exactly; an item without a Case
        ' leaves both labels showing the previous dish.
        Select Case cmbPratos.SelectedItem
            Case "Picanha"
                lblAcompanhamento.Text = "Salada de agrião com cebola"
                lblValor.Text = "R$ 27,00"

            Case "Dobradinha"
                lblAcompanhamento.Text = "Arroz branco e salada mista"
                lblValor.Text = "R$ 31,00"

            Case "Camarão na Moranga"
                lblAcompanhamento.Text = "Arroz branco e batata palha"
                lblValor.Text = "R$ 42,00"

        End Select
    End Sub
End Class
