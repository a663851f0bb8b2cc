Imports ex1

Public Class Form1Tests
    <Fact>
    Public Sub TheNameBoxIsGreyWhileItHasTheFocus()
        Using form = Shown(Of Form1)()
            ' Focusing txt_end first makes the move to txt_nome a real entry, so its Enter handler
            ' runs.
            form.txt_end.Focus()
            form.txt_nome.Focus()
            Assert.Equal(Color.Gainsboro, form.txt_nome.BackColor)
            form.txt_end.Focus()
            Assert.Equal(Color.White, form.txt_nome.BackColor)
        End Using
    End Sub

    <Fact>
    Public Sub ThePhoneKindNamesThePhoneLabel()
        Using form = Shown(Of Form1)()
            ' Each radio click rewrites the phone label for its kind.
            form.rdb_com.PerformClick()
            Assert.Equal("Telefone Comercial", form.lbl_tel.Text)
            form.rdb_res.PerformClick()
            Assert.Equal("Telefone Residencial", form.lbl_tel.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TheSexColoursItsGroup()
        Using form = Shown(Of Form1)()
            form.rdb_masc.PerformClick()
            Assert.Equal(Color.SteelBlue, form.gp1.BackColor)
            form.rdb_fem.PerformClick()
            Assert.Equal(Color.Pink, form.gp1.BackColor)
        End Using
    End Sub

    <Fact>
    Public Sub CadastrarConfirmsAndSairCloses()
        Using form = Shown(Of Form1)()
            ' Cadastrar shows this single confirmation and nothing else.
            Assert.Equal({"Dados Cadastrados com Sucesso"}, Answer(Sub() form.btnCadastrar.PerformClick()))
            form.btnSair.PerformClick()
            ' Sair leaves the form hidden.
            Assert.False(form.Visible)
        End Using
    End Sub
End Class
