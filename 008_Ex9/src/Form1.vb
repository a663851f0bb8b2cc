''' <summary>
''' Keeps up to 501 expenses in a string table and lets the user add, edit, total and search them by
''' due date. Adding or updating writes one row, then atulb1 rebuilds lb_1 from the table and
''' varrervetor recomputes paid and unpaid counts and sums. Rows are filled in order from 0, and
''' both of those scans stop at the first row with an empty name, so a list index in lb_1 is also
''' the row index used for editing. A timer animates the window title by typing it out and erasing
''' it one character per tick.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Rows 0 to 500, columns 1 to 5: name, month, amount, due date, paid flag (1 or 0), all held
    ''' as text; column 0 is not used.
    ''' </summary>
    Dim despesas(500, 5) As String
    ''' <summary>
    ''' Next free row; only vetadd advances it.
    ''' </summary>
    Dim cont As Integer
    ''' <summary>
    ''' x1 counts characters typed so far in the title animation and x2 counts those left while
    ''' erasing; x1boll is True during typing.
    ''' </summary>
    Dim x1, x2 As Integer
    Dim x1boll As Boolean
    Dim nomeini, nomeval As String
    Dim letras As Integer


    ''' <summary>
    ''' The month, amount and date are converted to text on storage, and later code converts them
    ''' back for sums and comparisons.
    ''' </summary>
    Private Sub vetadd(ByVal despesa As String, ByVal mes As Integer, ByVal valor As Double, ByVal vencimento As Date, ByVal paga As Integer)
        despesas(cont, 1) = despesa
        despesas(cont, 2) = mes
        despesas(cont, 3) = valor
        despesas(cont, 4) = vencimento
        despesas(cont, 5) = paga
        cont = cont + 1
        atulb1()
    End Sub

    ''' <summary>
    ''' Rows whose flag equals 1 count as paid and all others as unpaid. For example, rows of 10
    ''' paid and 5.5 unpaid give one paid worth 10, one unpaid worth 5.5, and a total of 2 worth
    ''' 15.5.
    ''' </summary>
    Private Sub varrervetor()
        Dim cont1 As Integer = 0
        Dim cont2 As Integer
        Dim cont3 As Integer
        Dim totqtotal As Integer
        Dim totqnpagas As Integer
        Dim totqpagas As Integer
        Dim totvtotal As Double
        Dim totvnpagas As Double
        Dim totvpagas As Double
        Do Until cont1 > 500
            If despesas(cont1, 1) <> "" Then
                If despesas(cont1, 5) = 1 Then
                    cont3 = cont3 + 1
                    totvpagas = totvpagas + despesas(cont1, 3)
                Else
                    cont2 = cont2 + 1
                    totvnpagas = totvnpagas + despesas(cont1, 3)
                End If
            Else
                Exit Do
            End If
            cont1 = cont1 + 1
        Loop
        totqtotal = cont3 + cont2
        totvtotal = totvpagas + totvnpagas
        txt_vpagas.Text = totvpagas
        txt_qpagas.Text = cont3
        txt_vnpagas.Text = totvnpagas
        txt_qnpagas.Text = cont2
        txt_ttotal.Text = totvtotal
        txt_qtotal.Text = totqtotal
    End Sub

    ''' <summary>
    ''' Lists names in row order, so list index i is row i.
    ''' </summary>
    Private Sub atulb1()
        lb_1.Items.Clear()
        Dim cont As Integer = 0

        Do Until cont > 500

            If despesas(cont, 1) <> "" Then
                lb_1.Items.Add(despesas(cont, 1))
            Else
                Exit Do
            End If
            cont = cont + 1
        Loop
    End Sub

    ''' <summary>
    ''' Reads one character at a time with Mid, which returns an empty string past the end; the loop
    ''' stops there or at 5000. For example, "Ab c" gives 4.
    ''' </summary>
    Public Function qtdletras(ByVal texto As String)
        Dim qtd As Integer
        Dim i As Integer = 1
        Do Until i > 5000
            If Mid(texto, i, 1) <> "" Then
                qtd = qtd + 1
            Else
                Exit Do
            End If
            i = i + 1
        Loop
        Return qtd
    End Function

    ''' <summary>
    ''' Stores the starting title and its length for Timer1_Tick, which rebuilds the title from
    ''' them.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Focus()
        nomeini = Text
        letras = qtdletras(Text)

    End Sub

    Private Sub txt_mes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_mes.KeyPress
        ' Keys that are not in the allowed set are swallowed. The Delete key types no character.
        If Not (Char.IsNumber(e.KeyChar) Or e.KeyChar = ChrW(Keys.Back) Or e.KeyChar = ChrW(Keys.Tab) Or e.KeyChar = ChrW(Keys.Enter)) Then
            e.Handled = True
        Else
            ' Enter moves on to the amount only when a month has been typed.
            If e.KeyChar = ChrW(Keys.Enter) And txt_mes.Text <> "" Then
                masc_valor.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs when either the month or the amount box loses focus; an empty month takes the focus
    ''' back.
    ''' </summary>
    Private Sub txt_mes_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_mes.LostFocus, masc_valor.LostFocus
        If txt_mes.Text = "" Then
            txt_mes.Focus()
        Else
            ' Comparing the text with numbers converts it to a number, so "0" and "13" are
            ' rejected and "12" passes.
            If txt_mes.Text < 1 Or txt_mes.Text > 12 Then
                MessageBox.Show("Digite Novamente!", "Erro", MessageBoxButtons.OK, MessageBoxIcon.Error)
                txt_mes.Clear()
                txt_mes.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Accepts only digits, Backspace and Enter; Enter moves to the due date once an amount is
    ''' typed.
    ''' </summary>
    Private Sub masc_valor_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles masc_valor.KeyPress
        If Not (Char.IsNumber(e.KeyChar) Or e.KeyChar = ChrW(Keys.Back) Or e.KeyChar = ChrW(Keys.Enter)) Then
            e.Handled = True
        Else
            If e.KeyChar = ChrW(Keys.Enter) And masc_valor.Text <> "" Then
                dtp_venc.Focus()
            End If
        End If
    End Sub

    Private Sub masc_valor_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        If masc_valor.Text = "" Then
            masc_valor.Focus()
        Else
            dtp_venc.Focus()
        End If
    End Sub


    ''' <summary>
    ''' Says so when the name, month or amount is empty: an empty name would end the list there,
    ''' and an empty month or amount is no number.
    ''' </summary>
    Private Function campovazio() As Boolean
        If txt_despesa.Text = "" Or txt_mes.Text = "" Or masc_valor.Text = "" Then
            MessageBox.Show("Digite Novamente!", "Erro", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return True
        End If
        Return False
    End Function

    Private Sub bt_add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_add.Click
        If campovazio() Then
            Exit Sub
        End If
        If Chx_pago.Checked Then
            ' The month and amount text are converted to Integer and Double by vetadd's
            ' parameters; campovazio has already ruled out empty text.
            vetadd(txt_despesa.Text, txt_mes.Text, masc_valor.Text, dtp_venc.Value.Date, 1)
        Else
            vetadd(txt_despesa.Text, txt_mes.Text, masc_valor.Text, dtp_venc.Value.Date, 0)
        End If
        ' vetadd has already refreshed the list; this refreshes the totals.
        varrervetor()
    End Sub


    Private Sub bt_fechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_fechar.Click
        Dim decisao As Windows.Forms.DialogResult
        decisao = MessageBox.Show("Você deseja realmente fechar?", "", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If decisao = DialogResult.Yes Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Checks every row, not just up to the first empty name, and lists each named row whose due
    ''' date equals the picked date, with its paid status.
    ''' </summary>
    Private Sub bt_pesquisar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_pesquisar.Click
        lb_2.Items.Clear()
        Dim cont As Integer = 0
        Do Until cont > 500
            If despesas(cont, 1) <> "" Then
                If despesas(cont, 4) = dtp_data.Value.Date Then
                    If despesas(cont, 5) = 1 Then
                        lb_2.Items.Add(despesas(cont, 1) & " Paga")
                    Else
                        lb_2.Items.Add(despesas(cont, 1) & " Não Paga")
                    End If

                End If
            End If
            cont = cont + 1
        Loop
    End Sub

    Private Sub lb_1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_1.SelectedIndexChanged
        ' Clearing the list in atulb1 can raise this event with no selection, hence the guard.
        If lb_1.SelectedIndex < 0 Then
            Exit Sub
        End If
        txt_despesa.Text = despesas(lb_1.SelectedIndex, 1)
        txt_mes.Text = despesas(lb_1.SelectedIndex, 2)
        masc_valor.Text = despesas(lb_1.SelectedIndex, 3)
        ' The stored text is converted back to a Date.
        dtp_venc.Value = despesas(lb_1.SelectedIndex, 4)
        If despesas(lb_1.SelectedIndex, 5) = 1 Then
            Chx_pago.Checked = True
        Else
            Chx_pago.Checked = False
        End If
    End Sub

    Private Sub bt_atu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_atu.Click
        If lb_1.SelectedIndex < 0 Then
            Exit Sub
        End If
        If campovazio() Then
            Exit Sub
        End If
        despesas(lb_1.SelectedIndex, 1) = txt_despesa.Text
        despesas(lb_1.SelectedIndex, 2) = txt_mes.Text
        despesas(lb_1.SelectedIndex, 3) = masc_valor.Text
        despesas(lb_1.SelectedIndex, 4) = dtp_venc.Value.Date
        If Chx_pago.Checked Then
            despesas(lb_1.SelectedIndex, 5) = 1
        Else
            despesas(lb_1.SelectedIndex, 5) = 0
        End If
        ' Rebuilding the list shows the new name and clears the selection.
        atulb1()
        varrervetor()

    End Sub

    ''' <summary>
    ''' For a title "Ab", ticks show "", "A", "Ab", "Ab" (typing ends), "A", "", "" (typing
    ''' restarts), and then the cycle repeats.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If x1boll = True Then
            If x1 < letras Then
                x1 = x1 + 1
                nomeval = nomeval & Mid(nomeini, x1, 1)
            Else
                x2 = letras
                x1boll = False
            End If
        Else
            If x2 > 0 Then
                x2 = x2 - 1
                nomeval = ""
                ' Rebuilds the first x2 characters from the start, because nomeval is only ever
                ' extended, not trimmed.
                For i = 1 To x2
                    nomeval = nomeval & Mid(nomeini, i, 1)
                Next
            Else
                x1 = 0
                x1boll = True
            End If
        End If
        Text = nomeval
    End Sub

    Private Sub Panel5_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel5.Paint

    End Sub
End Class
