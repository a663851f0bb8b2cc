Imports Ex_Extra_7

''' <summary>
''' Each test drives the form through its controls as a user would, by clicking buttons and radio
''' buttons and setting values, and then reads the results back from the boxes and the four lists.
''' </summary>
Public Class Form1Tests
    ''' <summary>
    ''' Add fills the three fields, clicks a radio button for the sex so that its click handlers
    ''' run, picks the status by its item text, and then clicks Adicionar.
    ''' </summary>
    Private Shared Sub Add(ByVal form As Form1, ByVal name As String, ByVal age As String, ByVal man As Boolean, ByVal status As String)
        form.txt_nome.Text = name
        form.txt_idade.Text = age
        If man Then form.rb_masc.PerformClick() Else form.rb_fem.PerformClick()
        form.cbx_estciv.SelectedItem = status
        form.btnAdicionar.PerformClick()
    End Sub

    ''' <summary>ANA, 20, woman, married, and BRUNO, 31, man, single.</summary>
    Private Shared Function WithTwoPeople() As Form1
        ' The caller disposes the returned form in its own Using block.
        Dim form = Shown(Of Form1)()
        Add(form, "ANA", "20", False, "Casado(a)")
        Add(form, "BRUNO", "31", True, "Solteiro(a)")
        Return form
    End Function

    ''' <summary>
    ''' The order is women, men, average age, married, single and divorced counts, then the married,
    ''' single and divorced percentages.
    ''' </summary>
    Private Shared Function Statistics(ByVal form As Form1) As String()
        Return {form.txt_mulheres.Text, form.txt_homens.Text, form.txt_mediaidade.Text, form.txt_casados.Text, form.qtd_solteiros.Text,
                form.qtd_divorciados.Text, form.txt_pcasados.Text, form.txt_psolteiros.Text, form.txt_pdivorciados.Text}
    End Function

    ''' <summary>
    ''' CStr turns each list item into a string, so a list can be compared with a plain String
    ''' array.
    ''' </summary>
    Private Shared Function Rows(ByVal list As ListBox) As String()
        Return list.Items.Cast(Of Object)().Select(Function(item) CStr(item)).ToArray()
    End Function

    <Fact>
    Public Sub TheNameTakesLettersAndSpacesAndIsUpperCasedOnLeaving()
        Using form = Shown(Of Form1)()
            form.txt_nome.Focus()
            ' The digit "1" and the "!" are dropped while typing, and the letters and the space
            ' are kept, so the text becomes "ana b".
            Press(form.txt_nome, "ana 1!b")
            Assert.Equal("ana b", form.txt_nome.Text)
            ' Upper-casing happens only when the focus leaves the box, so the text stays
            ' lower-case until this move.
            form.txt_idade.Focus()
            Assert.Equal("ANA B", form.txt_nome.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TheBirthDateGivesTheAgeAndTheHoliday()
        Using form = Shown(Of Form1)()
            form.dtpNascimento.Value = Date.Today.AddYears(-30)
            Assert.Equal("30", form.txt_idade.Text)
            ' With the birthday one month later in the year, it has not come yet, so a birth 25
            ' years back still gives 24.
            form.dtpNascimento.Value = Date.Today.AddYears(-25).AddMonths(1)
            Assert.Equal("24", form.txt_idade.Text)
            ' One day short of the birthday is enough to give 24 instead of 25.
            form.dtpNascimento.Value = Date.Today.AddYears(-25).AddDays(1)
            Assert.Equal("24", form.txt_idade.Text)
            ' Only month and day select the holiday, so the year is fixed. The last entry is a day
            ' next to a holiday, and it checks that the label is cleared to "".
            Dim holidays = {(12, 25, "Natal!"), (1, 1, "Ano Novo"), (9, 7, "Independência!"), (11, 15, "Proclamação da República"), (4, 19, "Dia do Índio!"), (4, 20, "")}
            For Each holiday In holidays
                form.dtpNascimento.Value = New Date(2000, holiday.Item1, holiday.Item2)
                Assert.Equal(holiday.Item3, form.txt_feri.Text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub AdicionarNeedsNameAgeAndStatus()
        Using form = Shown(Of Form1)()
            ' Each pass blanks exactly one of the three inputs, and a SelectedIndex of -1 leaves
            ' the status empty.
            For Each missing In {"name", "age", "status"}
                form.txt_nome.Text = If(missing = "name", "", "ANA")
                form.txt_idade.Text = If(missing = "age", "", "20")
                form.cbx_estciv.SelectedIndex = If(missing = "status", -1, 0)
                Assert.Equal({"Todos os campos devem ser preenchidos..."}, Answer(Sub() form.btnAdicionar.PerformClick()))
            Next
            ' None of the three refused clicks added a row.
            Assert.Empty(form.lstNome.Items)
        End Using
    End Sub

    <Fact>
    Public Sub AdicionarFillsTheStatistics()
        Using form = WithTwoPeople()
            Assert.Equal({"ANA", "BRUNO"}, Rows(form.lstNome))
            Assert.Equal({"Feminino", "Masculino"}, Rows(form.lstSexo))
            ' ANA (20, woman, married) and BRUNO (31, man, single) give 1 and 1, an average of (20
            ' + 31) / 2 = 25.5, counts of 1, 1 and 0, and 1 of 2 = 50% for married and for single.
            Assert.Equal({"1", "1", "25.5", "1", "1", "0", "50", "50", "0"}, Statistics(form))
        End Using
    End Sub

    <Fact>
    Public Sub SelectingARowInAnyListSelectsItInAllFour()
        Using form = WithTwoPeople()
            ' Remover stays disabled until a row is selected.
            Assert.False(form.btnRemover.Enabled)
            ' Each list is moved to 1 and then to 0, so every set is a real change and its
            ' selection handler fires each time.
            For Each list In {form.lstNome, form.lstIdade, form.lstSexo, form.lstEstCiv}
                list.SelectedIndex = 1
                Assert.Equal({1, 1, 1, 1}, {form.lstNome.SelectedIndex, form.lstIdade.SelectedIndex, form.lstSexo.SelectedIndex, form.lstEstCiv.SelectedIndex})
                list.SelectedIndex = 0
                Assert.Equal({0, 0, 0, 0}, {form.lstNome.SelectedIndex, form.lstIdade.SelectedIndex, form.lstSexo.SelectedIndex, form.lstEstCiv.SelectedIndex})
            Next
            Assert.True(form.btnRemover.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub RemoverTakesTheRowOutOfAllFourAndRedoesTheStatistics()
        Using form = Shown(Of Form1)()
            Add(form, "ANA", "20", False, "Casado(a)")
            Add(form, "BIA", "40", False, "Separado(a)")
            Add(form, "CAU", "31", True, "Solteiro(a)")
            ' BIA is selected by name in lstNome, and the other lists follow to the same row, so
            ' Remover takes out row 1.
            form.lstNome.SelectedItem = "BIA"
            form.btnRemover.PerformClick()
            Assert.Equal({"ANA", "CAU"}, Rows(form.lstNome))
            Assert.Equal({"20", "31"}, Rows(form.lstIdade))
            Assert.Equal({"Feminino", "Masculino"}, Rows(form.lstSexo))
            Assert.Equal({"Casado(a)", "Solteiro(a)"}, Rows(form.lstEstCiv))
            ' ANA 20 and CAU 31 remain, which gives an average of 25.5. Separado(a) leaves with
            ' BIA, so the third count and percentage drop to 0, and 1 of 2 remaining gives 50%.
            Assert.Equal({"1", "1", "25.5", "1", "1", "0", "50", "50", "0"}, Statistics(form))
            ' After the removal no row is selected, so Remover is disabled again.
            Assert.False(form.btnRemover.Enabled)
        End Using
    End Sub
End Class
