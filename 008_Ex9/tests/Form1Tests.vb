Imports Ex9

Public Class Form1Tests
    Private Shared ReadOnly Due As Date = New Date(2026, 3, 10)

    Private Shared Function Opened() As Form1
        Dim form = Shown(Of Form1)()
        ' The timer is stopped so that the title animation cannot change form.Text during a test;
        ' the timer test raises Tick by hand instead.
        form.Timer1.Stop()
        Return form
    End Function

    Private Shared Sub Add(ByVal form As Form1, ByVal name As String, ByVal month As String, ByVal amount As String, ByVal paid As Boolean, ByVal dueDate As Date)
        form.txt_despesa.Text = name
        ' The box is cleared before the keys are pressed, so the typed month replaces the old one
        ' and passes through the key filter.
        form.txt_mes.Clear()
        Press(form.txt_mes, month)
        form.masc_valor.Clear()
        Press(form.masc_valor, amount)
        form.dtp_venc.Value = dueDate
        form.Chx_pago.Checked = paid
        form.bt_add.PerformClick()
    End Sub

    ''' <summary>Luz, month 1, 100, paid, due on Due, and Água, month 1, 50, not paid, due a day later.</summary>
    Private Shared Function WithTwoExpenses() As Form1
        Dim form = Opened()
        ' Luz is paid and due on Due, while Água is unpaid and due a day later.
        Add(form, "Luz", "1", "100", True, Due)
        Add(form, "Água", "1", "50", False, Due.AddDays(1))
        Return form
    End Function

    Private Shared Function Totals(ByVal form As Form1) As String()
        ' The order is paid value, paid count, unpaid value, unpaid count, total value and total
        ' count.
        Return {form.txt_vpagas.Text, form.txt_qpagas.Text, form.txt_vnpagas.Text, form.txt_qnpagas.Text, form.txt_ttotal.Text, form.txt_qtotal.Text}
    End Function

    <Fact>
    Public Sub AddedExpensesAreListedAndTotalled()
        Using form = WithTwoExpenses()
            Assert.Equal({"Luz", "Água"}, form.lb_1.Items.Cast(Of String)())
            ' 100 paid in 1, 50 unpaid in 1, so 150 in 2 in total.
            Assert.Equal({"100", "1", "50", "1", "150", "2"}, Totals(form))

            ' An expense without a name, month or amount is refused, when added or updated.
            For Each blank In {"name", "month", "amount"}
                ' Each pass leaves exactly one of name, month or amount blank.
                Assert.Equal({"Digite Novamente!"}, Answer(Sub() Add(form, If(blank = "name", "", "Gás"), If(blank = "month", "", "2"), If(blank = "amount", "", "30"), False, Due)))
            Next
            form.lb_1.SelectedIndex = 0
            form.txt_despesa.Text = ""
            ' Atualizar refuses a blank name too.
            Assert.Equal({"Digite Novamente!"}, Answer(Sub() form.bt_atu.PerformClick()))
            Add(form, "Gás", "2", "30", False, Due)
            ' After the refusals, a complete expense is still added as the third row.
            Assert.Equal({"Luz", "Água", "Gás"}, form.lb_1.Items.Cast(Of String)())
        End Using
    End Sub

    <Fact>
    Public Sub AMonthOutsideOneToTwelveIsRefused()
        Using form = Opened()
            form.txt_mes.Focus()
            form.txt_mes.Text = "13"
            ' The warning may be shown more than once while the focus moves, so only its distinct
            ' text is checked.
            Assert.Equal("Digite Novamente!", Answer(Sub() form.masc_valor.Focus()).Distinct().Single())
            ' The refused month is also erased from the box.
            Assert.Equal("", form.txt_mes.Text)
        End Using
    End Sub

    <Fact>
    Public Sub MonthAndAmountTakeOnlyDigits()
        Using form = Opened()
            ' The letters and the dots are dropped, leaving "1" and "50".
            Press(form.txt_mes, "1a.")
            Press(form.masc_valor, "5x.0")
            Assert.Equal("1", form.txt_mes.Text)
            Assert.Equal("50", form.masc_valor.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SelectingAnExpenseFillsTheFields()
        Using form = WithTwoExpenses()
            form.lb_1.SelectedIndex = 0
            Assert.Equal("Luz", form.txt_despesa.Text)
            Assert.Equal("1", form.txt_mes.Text)
            Assert.Equal("100", form.masc_valor.Text)
            Assert.Equal(Due, form.dtp_venc.Value)
            Assert.True(form.Chx_pago.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub AtualizarChangesTheSelectedExpense()
        Using form = WithTwoExpenses()
            form.lb_1.SelectedIndex = 1
            form.txt_despesa.Text = "Gás"
            form.masc_valor.Text = "70"
            form.Chx_pago.Checked = True
            form.bt_atu.PerformClick()
            Assert.Equal({"Luz", "Gás"}, form.lb_1.Items.Cast(Of String)())
            ' Água becomes Gás at 70 and paid, so both expenses are paid: 100 + 70 = 170 in 2,
            ' with nothing unpaid.
            Assert.Equal({"170", "2", "0", "0", "170", "2"}, Totals(form))
        End Using
    End Sub

    <Fact>
    Public Sub PesquisarListsTheExpensesDueThatDay()
        Using form = WithTwoExpenses()
            ' Only Água falls due a day after Due, and it is listed as unpaid.
            form.dtp_data.Value = Due.AddDays(1)
            form.bt_pesquisar.PerformClick()
            Assert.Equal({"Água Não Paga"}, form.lb_2.Items.Cast(Of String)())
        End Using
    End Sub

    <Fact>
    Public Sub TheTimerTypesTheTitleOutAndErasesIt()
        Using form = Opened()
            Dim title As String = form.Text
            ' The title grows one character per tick from "" and then shrinks back to "", with the
            ' full title shown on two ticks in a row. A 3-letter title would give 8 steps of 0, 1,
            ' 2, 3, 3, 2, 1 and 0 characters.
            Dim expected As New List(Of String) From {""}
            For n = 1 To title.Length
                expected.Add(title.Substring(0, n))
            Next
            For n = title.Length To 0 Step -1
                expected.Add(title.Substring(0, n))
            Next
            Dim seen As New List(Of String)
            For Each step_ In expected
                ' One Tick is raised for each expected step.
                Raise(form.Timer1, "Tick")
                seen.Add(form.Text)
            Next
            Assert.Equal(expected, seen)
        End Using
    End Sub

    <Fact>
    Public Sub FecharAsksAndClosesOnlyOnYes()
        Using form = Opened()
            ' Answering No keeps the form open, and only Yes closes it.
            Assert.Equal({"Você deseja realmente fechar?"}, Answer(Sub() form.bt_fechar.PerformClick(), DialogResult.No))
            Assert.True(form.Visible)
            Answer(Sub() form.bt_fechar.PerformClick(), DialogResult.Yes)
            Assert.False(form.Visible)
        End Using
    End Sub
End Class
