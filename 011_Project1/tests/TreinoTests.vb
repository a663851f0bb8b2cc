Imports Project1

Public Class TreinoTests
    ''' <summary>The form with the people of the given ages, named after their ages.</summary>
    Private Shared Function WithAges(ByVal ParamArray ages() As Integer) As treino
        Dim form = Shown(Of treino)()
        For Each age In ages
            form.txtNome.Text = "P" & age
            form.numIdade.Value = age
            form.cmdAdiciona.PerformClick()
        Next
        Return form
    End Function

    Private Shared Sub ClickName(ByVal form As treino, ByVal index As Integer)
        form.lstNome.SelectedIndex = index
        ' Setting SelectedIndex does not raise Click, so the handler that fills the fields and
        ' swaps the buttons is run through Raise.
        Raise(form.lstNome, "Click")
    End Sub

    <Fact>
    Public Sub AdicionarListsThePersonAndShowsCountAndAverage()
        Using form = WithAges(20, 31)
            Assert.Equal({"P20", "P31"}, form.lstNome.Items.Cast(Of String)())
            ' The ages are expected back as Decimal items, which is the type of
            ' NumericUpDown.Value, so they are cast to Decimal and not to Integer.
            Assert.Equal({20D, 31D}, form.lstIdade.Items.Cast(Of Decimal)())
            Assert.Equal("2", form.txtQtd.Text)
            ' The average is (20 + 31) / 2 = 25.5, shown with two decimals as 25.50.
            Assert.Equal("25.50", form.txtMedia.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ClickingANameFillsTheFieldsAndSwapsTheButtons()
        Using form = WithAges(20, 31)
            ClickName(form, 0)
            Assert.Equal("P20", form.txtNome.Text)
            Assert.Equal(20, form.numIdade.Value)
            Assert.Equal(0, form.lstIdade.SelectedIndex)
            Assert.True(form.cmdRemove.Enabled)
            Assert.False(form.cmdAdiciona.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub RemoverAsksAndOnYesTakesThePersonOut()
        Using form = WithAges(20, 31, 40)
            ClickName(form, 2)
            ' Answering No must leave all three people: the count stays 3 and the average stays
            ' (20 + 31 + 40) / 3 = 30.333..., shown as 30.33.
            Assert.Equal({"Confirma"}, Answer(Sub() form.cmdRemove.PerformClick(), DialogResult.No))
            Assert.Equal(3, form.lstNome.Items.Count)
            Assert.Equal("3", form.txtQtd.Text)
            Assert.Equal("30.33", form.txtMedia.Text)

            Answer(Sub() form.cmdRemove.PerformClick(), DialogResult.Yes)
            ' On Yes the clicked row, P40, leaves both lists, and the figures return to the
            ' two-person values.
            Assert.Equal({"P20", "P31"}, form.lstNome.Items.Cast(Of String)())
            Assert.Equal(2, form.lstIdade.Items.Count)
            Assert.Equal("2", form.txtQtd.Text)
            Assert.Equal("25.50", form.txtMedia.Text)
        End Using
    End Sub

    <Fact>
    Public Sub RemoverTakesOutTheAgeOfTheRowNotTheOneInTheBox()
        Using form = WithAges(20, 31, 40)
            ClickName(form, 2)
            ' The expected 25.50 is the average of 20 and 31, so it holds only if the age of row 2
            ' (40) is taken out, not the 10 typed into the box.
            form.numIdade.Value = 10
            Answer(Sub() form.cmdRemove.PerformClick(), DialogResult.Yes)
            Assert.Equal("25.50", form.txtMedia.Text)
        End Using
    End Sub

    <Fact>
    Public Sub LimparEmptiesTheResultsAndTurnsTheButtonsBack()
        Using form = WithAges(20, 31)
            ClickName(form, 1)
            ' A name is clicked first so that the buttons are in their swapped state, and the test
            ' can then see Limpar turn them back.
            form.cmdLimpar.PerformClick()
            Assert.Equal("", form.txtQtd.Text)
            Assert.Equal("", form.txtMedia.Text)
            Assert.False(form.cmdRemove.Enabled)
            Assert.True(form.cmdAdiciona.Enabled)
        End Using
    End Sub
End Class
