''' <summary>
''' Gives immediate visual feedback while a form is filled in: the name box is shaded only while it
''' has focus, the phone label follows the residential or commercial choice, and gp1's colour
''' follows the gender choice. The exit button closes the form, and the register button shows a
''' fixed confirmation message.
''' </summary>
Public Class Form1
    Private Sub txt_nome_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_nome.GotFocus
        txt_nome.BackColor = Color.Gainsboro
    End Sub

    Private Sub txt_nome_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_nome.LostFocus
        ' Restoring white here pairs with the GotFocus shading.
        txt_nome.BackColor = Color.White
    End Sub

    Private Sub rdb_res_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdb_res.Click
        ' The label keeps this text until the other phone option is clicked.
        lbl_tel.Text = "Telefone Residencial"
    End Sub

    Private Sub rdb_com_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdb_com.Click
        lbl_tel.Text = "Telefone Comercial"
    End Sub

    Private Sub rdb_masc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdb_masc.Click
        gp1.BackColor = Color.SteelBlue
    End Sub

    Private Sub rdb_fem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdb_fem.Click
        ' Each colour persists until the other option is clicked.
        gp1.BackColor = Color.Pink
    End Sub

    Private Sub btnSair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSair.Click
        Me.Close()
    End Sub

    Private Sub btnCadastrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCadastrar.Click
        MessageBox.Show("Dados Cadastrados com Sucesso")

    End Sub
End Class
