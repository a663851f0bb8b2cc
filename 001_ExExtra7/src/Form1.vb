''' <summary>
''' Collects each person's name, age, sex and civil status into four list boxes, one row per index,
''' and shows counts, mean age and percentages in text boxes. The rows stay aligned because removal
''' works on all four lists at the same index, and each list's selection handler copies its index to
''' the other three. The statistics routine rescans every list from scratch, so it can run after any
''' change. Picking a birth date fills the age box that the add routine reads, and it labels a few
''' fixed-date holidays.
''' </summary>
Public Class Form1
    Private Sub ValidacaoCampo()
    End Sub

    Private Sub txt_nome_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_nome.KeyPress, txt_feri.KeyPress
        ' Setting Handled discards any key other than a letter, backspace or space, so digits and
        ' punctuation never reach either box.
        If Not (Char.IsLetter(e.KeyChar) Or e.KeyChar = ControlChars.Back Or e.KeyChar = " "c) Then
            e.Handled = True
            CType(sender, Control).Focus()
        End If
    End Sub

    Private Sub txt_nome_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_nome.LostFocus
        ' Converting to capitals when the field loses focus means the name is stored in the list
        ' in capitals whatever was typed.
        txt_nome.Text = UCase(txt_nome.Text)
    End Sub

    Private Sub bt_add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdicionar.Click
        ' Only name, age and civil status are checked; txt_idade is filled by the birth date
        ' handler below.
        If txt_nome.Text = "" Or txt_idade.Text = "" Or cbx_estciv.Text = "" Then
            MessageBox.Show("Todos os campos devem ser preenchidos...")
        Else

            lstNome.Items.Add(txt_nome.Text)
            lstIdade.Items.Add(txt_idade.Text)

            If rb_masc.Checked Then
                lstSexo.Items.Add("Masculino")
            ElseIf rb_fem.Checked Then
                lstSexo.Items.Add("Feminino")
            End If

            lstEstCiv.Items.Add(cbx_estciv.Text)

        End If

    End Sub

    ''' <summary>
    ''' This also handles the add button, and Remover calls it once the row is gone, so the
    ''' statistics are redone on every change to the lists.
    ''' </summary>
    Private Sub bt_estat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdicionar.Click, bt_estat.Click
        Dim casados, H As Integer
        Dim soma As Double
        Dim M, solt, divor As Integer
        For i = 0 To lstSexo.Items.Count - 1
            ' The comparison is on exact text, so only the two literals written by the add routine
            ' are counted.
            If lstSexo.Items(i) = "Feminino" Then
                M += 1
            ElseIf lstSexo.Items(i) = "Masculino" Then
                H += 1
            End If
        Next
        txt_homens.Text = H
        txt_mulheres.Text = M


        For i = 0 To lstIdade.Items.Count - 1
            ' Each item is the age text, converted to Double through late binding; ages 20, 30 and
            ' 40 sum to 90.
            soma += lstIdade.Items(i)
        Next


        ' 90 / 3 gives 30; with empty lists this is 0 / 0 in Double, which gives NaN rather than
        ' an exception.
        soma /= lstIdade.Items.Count
        txt_mediaidade.Text = soma


        For i = 0 To lstEstCiv.Items.Count - 1
            ' This must match the combo box text exactly, including the (a) suffix, or the row is
            ' counted in none of the three totals.
            If lstEstCiv.Items(i) = "Casado(a)" Then
                casados = casados + 1
            End If
        Next
        txt_casados.Text = casados


        For i = 0 To lstEstCiv.Items.Count - 1
            If lstEstCiv.Items(i) = "Solteiro(a)" Then
                solt = solt + 1
            End If
        Next
        qtd_solteiros.Text = solt


        For i = 0 To lstEstCiv.Items.Count - 1
            If lstEstCiv.Items(i) = "Separado(a)" Then
                divor = divor + 1
            End If
        Next
        qtd_divorciados.Text = divor

        ' The / operator always divides as Double, so 1 married person out of 3 rows gives 33.33…
        ' rather than 33.
        txt_pcasados.Text = (casados * 100) / lstEstCiv.Items.Count

        txt_psolteiros.Text = (solt * 100) / lstEstCiv.Items.Count
        txt_pdivorciados.Text = (divor * 100) / lstEstCiv.Items.Count

    End Sub

    Private Sub bt_rem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemover.Click
        ' Removing a row clears the selection of all four lists, so its index is kept first.
        Dim i As Integer = lstNome.SelectedIndex
        ' RemoveAt needs a valid index; the lstNome selection handler enables the button only
        ' while a row is selected.
        lstNome.Items.RemoveAt(i)
        lstIdade.Items.RemoveAt(i)
        lstSexo.Items.RemoveAt(i)
        lstEstCiv.Items.RemoveAt(i)
        bt_estat_Click(sender, e)
    End Sub

    Private Sub lb_nome_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstNome.SelectedIndexChanged
        ' Setting the other lists' indices fires their own handlers, which write the same index
        ' back, so a click in any column selects the whole row.
        lstIdade.SelectedIndex = lstNome.SelectedIndex
        lstSexo.SelectedIndex = lstNome.SelectedIndex
        lstEstCiv.SelectedIndex = lstNome.SelectedIndex
        ' Selections made in the other lists reach this handler through the index they set on
        ' lstNome, so this line keeps the button in step with every list.
        btnRemover.Enabled = lstNome.SelectedIndex <> -1
    End Sub

    Private Sub lb_idade_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstIdade.SelectedIndexChanged
        lstNome.SelectedIndex = lstIdade.SelectedIndex
        lstSexo.SelectedIndex = lstIdade.SelectedIndex
        lstEstCiv.SelectedIndex = lstIdade.SelectedIndex
    End Sub

    Private Sub lb_sexo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstSexo.SelectedIndexChanged
        lstNome.SelectedIndex = lstSexo.SelectedIndex
        lstIdade.SelectedIndex = lstSexo.SelectedIndex
        lstEstCiv.SelectedIndex = lstSexo.SelectedIndex
    End Sub

    Private Sub lb_estciv_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstEstCiv.SelectedIndexChanged
        lstNome.SelectedIndex = lstEstCiv.SelectedIndex
        lstIdade.SelectedIndex = lstEstCiv.SelectedIndex
        lstSexo.SelectedIndex = lstEstCiv.SelectedIndex
    End Sub

    Private Sub dtpNascimento_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpNascimento.ValueChanged

        ' DateDiff by year counts year boundaries crossed, not full years, so the checks below
        ' subtract one while this year's birthday is still ahead; for example, a birth in October
        ' with today in June gives one less.
        Dim idade As Integer = DateDiff(DateInterval.Year, dtpNascimento.Value, DateTime.Now)

        If dtpNascimento.Value.Month > DateTime.Now.Month Then
            idade -= 1

        ElseIf dtpNascimento.Value.Month = DateTime.Now.Month And dtpNascimento.Value.Day > DateTime.Now.Day Then
            idade -= 1
        End If


        txt_idade.Text = idade

        ' Clearing first stops an earlier holiday label from remaining when the new date matches
        ' none.
        txt_feri.Text = ""

        ' Only these five exact month and day pairs set a label; the year is ignored.
        Select Case dtpNascimento.Value.Month
            Case 12
                If dtpNascimento.Value.Day = 25 Then
                    txt_feri.Text = "Natal!"
                End If
            Case 1
                If dtpNascimento.Value.Day = 1 Then
                    txt_feri.Text = "Ano Novo"
                End If

            Case 9
                If dtpNascimento.Value.Day = 7 Then
                    txt_feri.Text = "Independência!"
                End If

            Case 11
                If dtpNascimento.Value.Day = 15 Then
                    txt_feri.Text = "Proclamação da República"
                End If

            Case 4
                If dtpNascimento.Value.Day = 19 Then
                    txt_feri.Text = "Dia do Índio!"
                End If
        End Select
    End Sub
End Class
