Imports Ex5

Public Class Form1Tests
    ''' <summary>
    ''' Each grade is typed into txt_nota and added with its own click of Adicionar.
    ''' </summary>
    Private Shared Sub Grade(ByVal form As Form1, ByVal name As String, ByVal ParamArray grades() As Integer)
        form.txt_nome.Text = name
        For Each value In grades
            form.txt_nota.Text = value.ToString()
            form.bt_adiciona.PerformClick()
        Next
    End Sub

    <Fact>
    Public Sub AnEmptyNameIsRefusedAndANameIsUpperCased()
        Using form = Shown(Of Form1)()
            form.txt_nome.Focus()
            ' Leaving the empty name box shows the warning once.
            Assert.Equal({"Digite o Nome"}, Answer(Sub() form.txt_media.Focus()))
            form.txt_nome.Text = "ana"
            Assert.Empty(Answer(Sub() form.txt_media.Focus()))
            Assert.Equal("ANA", form.txt_nome.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AGradeMustBeANumberFromZeroToOneHundred()
        Using form = Shown(Of Form1)()
            ' Each entry pairs the typed grade with the expected warning, where Nothing means
            ' none. "abc" is not a number, 101 and -1 fall outside the range, and 100 is accepted
            ' as the upper bound.
            For Each entry In {("abc", "Digite um Nota"), ("101", "Digite uma Nota de 0 a 100!"), ("-1", "Digite uma Nota de 0 a 100!"), ("100", Nothing)}
                form.txt_nome.Text = "ANA"
                form.txt_nota.Focus()
                form.txt_nota.Text = entry.Item1
                Dim said = Answer(Sub() form.txt_media.Focus())
                ' The empty array stands for no message at all.
                Assert.Equal(If(entry.Item2 Is Nothing, {}, {entry.Item2}), said)
            Next

            ' Adicionar checks the range too, as Enter on the form clicks it without leaving the box.
            form.txt_nota.Text = "101"
            Assert.Equal({"Digite uma Nota de 0 a 100!"}, Answer(Sub() form.bt_adiciona.PerformClick()))
            ' The refused grade did not reach the grade list.
            Assert.Empty(form.lb_1.Items)
        End Using
    End Sub

    <Fact>
    Public Sub FourGradesGiveTheAverageAndTheStatus()
        Using form = Shown(Of Form1)()
            ' 70 + 71 + 72 + 70 = 283, and 283 / 4 = 70.75, which is shown as "71" and is passing.
            Grade(form, "ANA", 70, 71, 72, 70)
            Assert.Equal("71", form.txt_media.Text)
            Assert.Equal("Aprovado", form.txt_status.Text)
            Assert.Equal(Color.Blue, form.txt_status.ForeColor)
            ' After the fourth grade Adicionar turns off and Cadastrar turns on.
            Assert.False(form.bt_adiciona.Enabled)
            Assert.True(form.bt_cad.Enabled)
            ' Cadastrar clears the form, so the next student starts from empty fields.
            form.bt_cad.PerformClick()

            ' Four grades of 50 average 50, which is failing and shown in red.
            Grade(form, "BIA", 50, 50, 50, 50)
            Assert.Equal("50", form.txt_media.Text)
            Assert.Equal("Reprovado", form.txt_status.Text)
            Assert.Equal(Color.Red, form.txt_status.ForeColor)
        End Using
    End Sub

    <Fact>
    Public Sub CadastrarListsTheStudentCountsAndClearsTheForm()
        Using form = Shown(Of Form1)()
            Grade(form, "ANA", 70, 71, 72, 70)
            form.bt_cad.PerformClick()
            Assert.Equal({"Nome: ANA - Média: 71"}, form.lb_2.Items.Cast(Of String)())
            ' The values are the passed count, the failed count, the highest average and the
            ' lowest average.
            Assert.Equal({"1", "0", "71", "71"}, {form.txt_aprovados.Text, form.txt_reprovados.Text, form.txt_maiornota.Text, form.txt_menornota.Text})
            Assert.Equal({"", "", "", ""}, {form.txt_nome.Text, form.txt_nota.Text, form.txt_media.Text, form.txt_status.Text})
            Assert.Empty(form.lb_1.Items)
            Assert.True(form.bt_adiciona.Enabled)
            Assert.False(form.bt_cad.Enabled)

            Grade(form, "BIA", 50, 50, 50, 50)
            form.bt_cad.PerformClick()
            ' BIA's 50 becomes the lowest average, and ANA's 71 stays the highest.
            Assert.Equal({"1", "1", "71", "50"}, {form.txt_aprovados.Text, form.txt_reprovados.Text, form.txt_maiornota.Text, form.txt_menornota.Text})

            ' The focus waits in the name box for the next student; left empty, that box asks for a name.
            Assert.Same(form.txt_nome, form.ActiveControl)
            form.txt_nome.Text = "CAU"
        End Using
    End Sub
End Class
