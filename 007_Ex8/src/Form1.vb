''' <summary>
''' Keeps a small table of cars in three parallel list boxes for name, year and maker, filled from
''' three text boxes, where row i of each list belongs to the same entry. The key handlers filter
''' typed characters and move focus forward on Enter, ending at the add button, which appends one
''' item to every list together. Selecting a row in any list selects the same index in the other
''' two. Remove and update rely on those indexes staying aligned, and search uses the same row index
''' across all three lists.
''' </summary>
Public Class Form1

    Private Sub txt_carro_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_carro.KeyPress
        ' Only letters, backspace, space and Enter get through; anything else is swallowed by
        ' setting Handled. Enter moves on only when the box already has text.
        If Not (Char.IsLetter(e.KeyChar) Or e.KeyChar = ControlChars.Back Or e.KeyChar = " " Or e.KeyChar = ControlChars.Cr) Then
            e.Handled = True
            txt_carro.Focus()
        ElseIf (e.KeyChar = ControlChars.Cr And txt_carro.Text <> "") Then
            txt_ano.Focus()
        End If
    End Sub

    Private Sub txt_ano_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_ano.KeyPress
        ' Works like the name filter but accepts digits instead of letters; Enter advances to the
        ' maker box only once a year is typed.
        If Not (Char.IsNumber(e.KeyChar) Or e.KeyChar = ControlChars.Back Or e.KeyChar = " " Or e.KeyChar = ControlChars.Cr) Then
            e.Handled = True
            txt_ano.Focus()
        ElseIf (e.KeyChar = ControlChars.Cr And txt_ano.Text <> "") Then
            txt_fabric.Focus()
        End If
    End Sub

    Private Sub txt_fabric_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_fabric.KeyPress
        If Not (Char.IsLetter(e.KeyChar) Or e.KeyChar = ControlChars.Back Or e.KeyChar = " " Or e.KeyChar = ControlChars.Cr) Then
            e.Handled = True
            txt_fabric.Focus()
        ElseIf (e.KeyChar = ControlChars.Cr) Then
            bt_add.Focus()
        End If
    End Sub

    Private Sub bt_add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_add.Click
        ' Rejects the entry if any field is blank, so the three lists always grow by one item
        ' together.
        If (txt_carro.Text = "" Or txt_ano.Text = "" Or txt_fabric.Text = "") Then
            MessageBox.Show("Preencha todos os campos!", "Erro", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        lb_carro.Items.Add(txt_carro.Text)
        lb_ano.Items.Add(txt_ano.Text)
        lb_fabric.Items.Add(txt_fabric.Text)

        txt_carro.Clear()
        txt_ano.Clear()
        txt_fabric.Clear()

        txt_carro.Focus()
    End Sub

    Private Sub lb_carro_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_carro.SelectedIndexChanged
        ' Assigning SelectedIndex on the other lists raises their own handlers, which copy the
        ' same index back, so a click in any list leaves all three on one row.
        lb_ano.SelectedIndex = lb_carro.SelectedIndex
        lb_fabric.SelectedIndex = lb_carro.SelectedIndex
    End Sub

    Private Sub lb_ano_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_ano.SelectedIndexChanged
        lb_carro.SelectedIndex = lb_ano.SelectedIndex
        lb_fabric.SelectedIndex = lb_ano.SelectedIndex
    End Sub

    Private Sub lb_fabric_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_fabric.SelectedIndexChanged
        lb_carro.SelectedIndex = lb_fabric.SelectedIndex
        lb_ano.SelectedIndex = lb_fabric.SelectedIndex
    End Sub

    Private Sub bt_rem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_rem.Click
        ' Removing from lb_carro clears the selection of all three lists, so the index is kept first.
        Dim i As Integer = lb_carro.SelectedIndex
        lb_carro.Items.RemoveAt(i)
        lb_ano.Items.RemoveAt(i)
        lb_fabric.Items.RemoveAt(i)
    End Sub

    Private Sub bt_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_ok.Click
        For i As Integer = 0 To lb_carro.Items.Count - 1
            If (lb_carro.Items(i) = TextBox1.Text) Then
                ' Matches the name exactly. Each hit is shown as name->maker->year, and results
                ' accumulate because ListBox1 is not cleared here.
                ListBox1.Items.Add(lb_carro.Items(i) & "->" & lb_fabric.Items(i) & "->" & lb_ano.Items(i))
            End If
        Next
    End Sub

    Private Sub bt_atl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_atl.Click
        ' Overwrites the selected row in each list with the current text. The shared selection
        ' makes the three indexes equal, and this step has no blank-field check.
        lb_carro.Items(lb_carro.SelectedIndex) = txt_carro.Text
        lb_ano.Items(lb_ano.SelectedIndex) = txt_ano.Text
        lb_fabric.Items(lb_fabric.SelectedIndex) = txt_fabric.Text
    End Sub

    Private Sub cb_campo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
