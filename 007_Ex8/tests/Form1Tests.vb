Imports Ex8

Public Class Form1Tests
    ''' <summary>
    ''' The texts are set directly, so the boxes' key filters do not apply, and then bt_add is
    ''' clicked.
    ''' </summary>
    Private Shared Sub Add(ByVal form As Form1, ByVal car As String, ByVal year As String, ByVal maker As String)
        form.txt_carro.Text = car
        form.txt_ano.Text = year
        form.txt_fabric.Text = maker
        form.bt_add.PerformClick()
    End Sub

    ''' <summary>Gol, Uno and Ka, with the years and makers named after them.</summary>
    Private Shared Function WithThreeCars() As Form1
        Dim form = Shown(Of Form1)()
        For Each car In {"Gol", "Uno", "Ka"}
            ' Years like "GolY" are set through Text, which the digit filter of the year box never
            ' sees.
            Add(form, car, car & "Y", car & "F")
        Next
        Return form
    End Function

    Private Shared Function Rows(ByVal form As Form1) As String()
        ' Each list becomes one comma-joined string, in the order car, year, maker.
        Return {String.Join(",", form.lb_carro.Items.Cast(Of String)()), String.Join(",", form.lb_ano.Items.Cast(Of String)()), String.Join(",", form.lb_fabric.Items.Cast(Of String)())}
    End Function

    <Fact>
    Public Sub TheBoxesTakeTheirKindOfKeysAndEnterMovesOn()
        Using form = Shown(Of Form1)()
            form.txt_carro.Focus()
            ' The digit is dropped from the car name, and Enter moves the focus to the year.
            Press(form.txt_carro, "Gol1" & vbCr)
            Assert.Same(form.txt_ano, form.ActiveControl)
            ' The letter is dropped from the year, keeping only "2010".
            Press(form.txt_ano, "20a10" & vbCr)
            Assert.Same(form.txt_fabric, form.ActiveControl)
            ' Enter in the maker box moves the focus on to the add button.
            Press(form.txt_fabric, "VW2" & vbCr)
            Assert.Same(form.bt_add, form.ActiveControl)
            Assert.Equal({"Gol", "2010", "VW"}, {form.txt_carro.Text, form.txt_ano.Text, form.txt_fabric.Text})
        End Using
    End Sub

    <Fact>
    Public Sub AddWithAnEmptyFieldIsRefused()
        Using form = Shown(Of Form1)()
            form.txt_carro.Text = "Gol"
            form.txt_fabric.Text = "VW"
            ' The year is left empty, so the add is refused and no row is added.
            Assert.Equal({"Preencha todos os campos!"}, Answer(Sub() form.bt_add.PerformClick()))
            Assert.Empty(form.lb_carro.Items)
        End Using
    End Sub

    <Fact>
    Public Sub AddFillsTheThreeListsAndEmptiesTheBoxes()
        Using form = Shown(Of Form1)()
            Add(form, "Gol", "2010", "VW")
            Assert.Equal({"Gol", "2010", "VW"}, Rows(form))
            ' A successful add empties the three boxes.
            Assert.Equal({"", "", ""}, {form.txt_carro.Text, form.txt_ano.Text, form.txt_fabric.Text})
        End Using
    End Sub

    <Fact>
    Public Sub SelectingInOneListSelectsTheRowInTheOthers()
        Using form = WithThreeCars()
            ' Each list is set to 2 and then to 1, so every set is a change that the other two
            ' lists follow.
            For Each list In {form.lb_carro, form.lb_ano, form.lb_fabric}
                list.SelectedIndex = 2
                Assert.Equal({2, 2, 2}, {form.lb_carro.SelectedIndex, form.lb_ano.SelectedIndex, form.lb_fabric.SelectedIndex})
                list.SelectedIndex = 1
                Assert.Equal({1, 1, 1}, {form.lb_carro.SelectedIndex, form.lb_ano.SelectedIndex, form.lb_fabric.SelectedIndex})
            Next
        End Using
    End Sub

    <Fact>
    Public Sub OkListsEachCarOfTheSearchedName()
        Using form = Shown(Of Form1)()
            Add(form, "Gol", "2010", "VW")
            Add(form, "Uno", "2012", "Fiat")
            Add(form, "Gol", "2015", "VW")
            form.TextBox1.Text = "Gol"
            form.bt_ok.PerformClick()
            ' Only the Gol rows are listed, in the order they were added, each written as car,
            ' maker, year.
            Assert.Equal({"Gol->VW->2010", "Gol->VW->2015"}, form.ListBox1.Items.Cast(Of String)())
        End Using
    End Sub

    <Fact>
    Public Sub RemoverTakesTheSelectedRowOutOfAllThreeLists()
        Using form = WithThreeCars()
            ' Index 1 is Uno, so Gol and Ka remain in each list.
            form.lb_carro.SelectedIndex = 1
            form.bt_rem.PerformClick()
            Assert.Equal({"Gol,Ka", "GolY,KaY", "GolF,KaF"}, Rows(form))
        End Using
    End Sub

    <Fact>
    Public Sub AtualizarRewritesTheSelectedRowInAllThreeLists()
        Using form = WithThreeCars()
            ' The row is selected through the year list. Atualizar then rewrites row 1 of all
            ' three lists from the boxes.
            form.lb_ano.SelectedIndex = 1
            form.txt_carro.Text = "Palio"
            form.txt_ano.Text = "2011"
            form.txt_fabric.Text = "Fiat"
            form.bt_atl.PerformClick()
            Assert.Equal({"Gol,Palio,Ka", "GolY,2011,KaY", "GolF,Fiat,KaF"}, Rows(form))
        End Using
    End Sub
End Class
