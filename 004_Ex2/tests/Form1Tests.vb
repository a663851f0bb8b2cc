Imports Ex2

Public Class Form1Tests
    ''' <summary>Puts the focus in a field, then moves it to the date, whose leaving checks nothing.</summary>
    Private Shared Function Leave(ByVal form As Form1, ByVal field As Control) As List(Of String)
        ' Focusing the field first makes the following move to the date a real leave of that
        ' field.
        field.Focus()
        Return Answer(Sub()
                          form.mtxt_data.Focus()
                          Application.DoEvents()
                      End Sub)
    End Function

    <Fact>
    Public Sub TheFlightKindShowsThePictureAndTheWeightLimit()
        Using form = Shown(Of Form1)()
            ' The national flight shows its picture and the 80 Kg limit, and the international one
            ' changes the limit to 160 Kg.
            form.rdb_nac.PerformClick()
            Assert.True(form.pb_1.Visible)
            Assert.NotNull(form.pb_1.Image)
            Assert.Equal("80 Kg", form.txt_limitepeso.Text)
            form.rdb_inter.PerformClick()
            Assert.Equal("160 Kg", form.txt_limitepeso.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AClickShowsThePictureNormalAndADoubleClickStretchesIt()
        Using form = Shown(Of Form1)()
            form.rdb_nac.PerformClick()
            ' A double-click stretches the picture, and a single click sets it back to Normal.
            Raise(form.pb_1, "DoubleClick")
            Assert.Equal(PictureBoxSizeMode.StretchImage, form.pb_1.SizeMode)
            Raise(form.pb_1, "Click")
            Assert.Equal(PictureBoxSizeMode.Normal, form.pb_1.SizeMode)
        End Using
    End Sub

    <Fact>
    Public Sub AnIncompleteOrEmptyFieldSaysSoAndTakesTheFocusBack()
        ' Leaving for another empty field warns of the one left alone, and only once. The hour is
        ' then filled, or closing the form would warn again.
        Using form = Shown(Of Form1)()
            form.mtxt_hora.Focus()
            form.mtxt_hora.Text = "12"
            Dim said = Answer(Sub() form.mtxt_num.Focus())
            ' The control is captured before the hour is completed, so it shows where the warning
            ' left the focus.
            Dim focused = form.ActiveControl
            form.mtxt_hora.Text = "1230"
            Assert.Equal({"Preencha o campo hora"}, said)
            Assert.Same(form.mtxt_hora, focused)
        End Using

        ' The messages are listed in the same order as the fields on the next lines, so index n
        ' pairs each field with its warning.
        Dim messages = {"Preencha o campo hora", "Preencha o campo", "Preencha o campo", "Não vai pô nome não Zé?!", "Preencha o campo Zé", "Preenche Zé!"}
        For n = 0 To messages.Length - 1
            Using form = Shown(Of Form1)()
                Dim field = {form.mtxt_hora, form.mtxt_num, form.mtxt_cpf, form.txt_nome, form.txt_origem, form.txt_destino}(n)
                ' Leaving the empty field gives only its own warning and sends the focus back to
                ' it.
                Assert.Equal({messages(n)}, Leave(form, field))
                Assert.Same(field, form.ActiveControl)
                ' The same eleven digits fill every field, masked or not, and the second leave
                ' then warns of nothing.
                field.Text = "12345678901"
                Assert.Empty(Leave(form, field))
            End Using
        Next
    End Sub

    <Fact>
    Public Sub CadastrarConfirms()
        Using form = Shown(Of Form1)()
            Assert.Equal({"Cadastro Realizado com Sucesso!"}, Answer(Sub() form.bt_cadastrar.PerformClick()))
        End Using
    End Sub

    <Fact>
    Public Sub LimparEmptiesTheForm()
        Using form = Shown(Of Form1)()
            ' International is chosen so that Limpar has a checked radio button and a visible
            ' picture to undo.
            form.rdb_inter.PerformClick()
            form.mtxt_data.Text = "10032026"
            form.mtxt_hora.Text = "1230"
            form.mtxt_num.Text = "12345"
            form.mtxt_cpf.Text = "12345678901"
            form.txt_nome.Text = "ANA"
            form.txt_origem.Text = "Recife"
            form.txt_destino.Text = "Lisboa"
            form.bt_limpar.PerformClick()
            Assert.False(form.rdb_nac.Checked)
            Assert.False(form.rdb_inter.Checked)
            Assert.False(form.pb_1.Visible)
            For Each field As Control In {form.mtxt_data, form.mtxt_hora, form.mtxt_num, form.mtxt_cpf, form.txt_nome, form.txt_origem, form.txt_destino, form.txt_limitepeso}
                ' Trimming the mask's literal characters and spaces lets an emptied masked box
                ' compare equal to "".
                Assert.Equal("", CType(field, TextBoxBase).Text.Trim("/"c, ":"c, "."c, "-"c, " "c))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ClosingAsksAndNoKeepsTheFormOpen()
        Using form = Shown(Of Form1)()
            ' The close question is answered No, and the form must stay visible.
            Assert.Equal({"Vai sai memo?"}, Answer(Sub() form.Close(), DialogResult.No))
            Assert.True(form.Visible)
        End Using
    End Sub
End Class
