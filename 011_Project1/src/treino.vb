' Keeps two parallel lists, names and ages, that stay aligned by index, plus a running age total
' used to show the count and the average age. Adding appends to both lists, removing deletes the
' same index from both after confirmation, clicking a name loads that entry for removal, and the
' clear handler restores add mode.
Option Strict Off
Option Explicit On

Public Class treino
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Running sum of every age in lstIdade; for example, ages 20 and 30 give 50, shown as average
    ''' 25.00.
    ''' </summary>
    Dim Soma As Single

    Private Sub cmdAdiciona_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdiciona.Click
        lstNome.Items.Add(txtNome.Text)
        lstIdade.Items.Add(numIdade.Value)
        ' The clear handler blanks txtQtd and txtMedia, so both are refilled after it.
        cmdLimpar_Click(sender, e)
        txtQtd.Text = lstNome.Items.Count
        Soma = Soma + numIdade.Value
        txtMedia.Text = FormatNumber(Soma / lstIdade.Items.Count, 2)
    End Sub
    Private Sub cmdRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRemove.Click
        If Me.lstNome.SelectedItem <> "" Then
            If MsgBox("Confirma", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Deseja Excluir?") = MsgBoxResult.Yes Then
                Dim Idade As Integer = lstIdade.SelectedItem
                Soma = Soma - Idade
                ' Both removals use lstNome's index, so the age goes first while the name is still
                ' selected.
                lstIdade.Items.RemoveAt(lstNome.SelectedIndex)
                lstNome.Items.RemoveAt(lstNome.SelectedIndex)
                cmdLimpar_Click(sender, e)
                txtMedia.Text = FormatNumber(Soma / lstIdade.Items.Count, 2)
            End If
        End If
        txtQtd.Text = lstNome.Items.Count
    End Sub
    Private Sub lstNome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstNome.Click
        ' Mirrors the name's row so the age read below belongs to the same entry.
        lstIdade.SelectedIndex = lstNome.SelectedIndex
        txtNome.Text = lstNome.SelectedItem
        numIdade.Value = lstIdade.SelectedItem
        ' Switches to remove mode until the clear handler switches back.
        cmdRemove.Enabled = True
        cmdAdiciona.Enabled = False
    End Sub
    Private Sub lstIdade_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstIdade.Click
        lstNome.SelectedIndex = lstIdade.SelectedIndex
    End Sub
    Private Sub cmdLimpar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLimpar.Click
        txtQtd.Text = ""
        txtMedia.Text = ""
        cmdRemove.Enabled = False
        cmdAdiciona.Enabled = True
    End Sub
End Class
