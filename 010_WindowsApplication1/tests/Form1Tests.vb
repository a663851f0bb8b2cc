Imports WindowsApplication1

Public Class Form1Tests
    ''' <summary>
    ''' Adds one bill the way a user does: pick the type, set the amount, then click Button1.
    ''' </summary>
    Private Shared Sub Add(ByVal form As Form1, ByVal type As String, ByVal amount As Decimal)
        form.cmbTipo.SelectedItem = type
        form.numValor.Value = amount
        form.Button1.PerformClick()
    End Sub

    ''' <summary>Salary 1000 with Luz 100 and Água 50.50.</summary>
    Private Shared Function WithTwoBills() As Form1
        Dim form = Shown(Of Form1)()
        form.numSal.Value = 1000
        Add(form, "Luz", 100)
        Add(form, "Água", 50.5D)
        Return form
    End Function

    <Fact>
    Public Sub LoadingShowsTheMonthAndTheBillTypes()
        Using form = Shown(Of Form1)()
            ' Compares against the full name of today's month, written in the invariant culture
            ' that Shown sets on the thread.
            Assert.Equal(Date.Today.ToString("MMMM"), form.label1.Text)
            Assert.Equal({"Água", "Luz", "Telefone", "Condomínio", "Extra", "Escola"}, form.cmbTipo.Items.Cast(Of String)())
        End Using
    End Sub

    <Fact>
    Public Sub AdicionarWithoutATypeOrAnAmountIsRefused()
        Using form = Shown(Of Form1)()
            form.numValor.Value = 10
            ' The first click has an amount but no type, and the second has a type but amount 0;
            ' each must open only this one message and add no row.
            Assert.Equal({"Preencha os campos"}, Answer(Sub() form.Button1.PerformClick()))
            form.cmbTipo.SelectedItem = "Luz"
            form.numValor.Value = 0
            Assert.Equal({"Preencha os campos"}, Answer(Sub() form.Button1.PerformClick()))
            Assert.Empty(form.lstTipo.Items)
        End Using
    End Sub

    <Fact>
    Public Sub ABlankTypeIsRefusedAfterABill()
        Using form = Shown(Of Form1)()
            Add(form, "Luz", 100)
            ' After a bill is added, the type box is expected to be blank, so a click with only an
            ' amount must be refused and the list must keep its one row.
            Assert.Equal("", form.cmbTipo.Text)
            form.numValor.Value = 20
            Assert.Equal({"Preencha os campos"}, Answer(Sub() form.Button1.PerformClick()))
            Assert.Equal({"Luz"}, form.lstTipo.Items.Cast(Of String)())
        End Using
    End Sub

    <Fact>
    Public Sub BillsAreCountedTotalledAndTakenFromTheSalary()
        Using form = WithTwoBills()
            Assert.Equal({"Luz", "Água"}, form.lstTipo.Items.Cast(Of String)())
            Assert.Equal("2", form.lblQtd.Text)
            ' Worked numbers: the total is 100 + 50.5 = 150.5 and the balance is 1000 - 150.5 =
            ' 849.5, shown with a dot because of the invariant culture.
            Assert.Equal("150.5", form.lblTP.Text)
            Assert.Equal("849.5", form.lblSaldo.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SelectingABillInEitherListSelectsItInTheOther()
        Using form = WithTwoBills()
            form.lstTipo.SelectedIndex = 1
            ' Setting SelectedIndex does not raise Click, so Raise calls OnClick to run the
            ' handler that moves the other list to the same row.
            Raise(form.lstTipo, "Click")
            Assert.Equal(1, form.lstValor.SelectedIndex)
            form.lstValor.SelectedIndex = 0
            Raise(form.lstValor, "Click")
            Assert.Equal(0, form.lstTipo.SelectedIndex)
        End Using
    End Sub

    <Fact>
    Public Sub RemoverTakesTheBillOutOfBothListsTheTotalAndTheBalance()
        Using form = WithTwoBills()
            form.lstTipo.SelectedIndex = 1
            Raise(form.lstTipo, "Click")
            ' The arrow key takes the selection back up to Luz.
            form.lstValor.SelectedIndex = 0
            Raise(form.lstValor, "KeyUp", New KeyEventArgs(Keys.Up))
            ' Button2 must take out the row the key moved to, Luz at index 0, not the Água row
            ' picked by the earlier click; that leaves 150.5 - 100 = 50.5 in total and 1000 - 50.5
            ' = 949.5 as the balance.
            form.Button2.PerformClick()
            Assert.Equal({"Água"}, form.lstTipo.Items.Cast(Of String)())
            Assert.Equal(1, form.lstValor.Items.Count)
            Assert.Equal("1", form.lblQtd.Text)
            Assert.Equal("50.5", form.lblTP.Text)
            Assert.Equal("949.5", form.lblSaldo.Text)
        End Using
    End Sub
End Class
