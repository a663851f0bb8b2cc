' A Windows form that logs occurrences as rows of lv_1. Enter moves from the date to the requester
' field and from there to the occurrence field, and the Validating handlers move the focus the
' same way. Enter in the occurrence field adds a row with the clock time, requester, occurrence
' and a pending "X", then refreshes the counters. Clicking the list flips the pending mark of the
' selected rows. The shared counter cont must equal the number of rows in lv_1, because lvadd uses
' it to find the row it has just added.
Partial Public Class Form1

    ''' <summary>
    ''' cont is only ever increased, once per row in lvadd, so it stays in step with lv_1 only while
    ''' lvadd is the only code that adds rows and no rows are removed.
    ''' </summary>
    Dim cont, i As Integer

    'Pula da Data para Solicitante ao teclar Enter
    Private Sub masc_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles masc_data.KeyPress
        ' An empty field keeps the focus, so Enter cannot skip the date.
        If e.KeyChar = ControlChars.Cr Then
            If masc_data.Text = "" Then
                masc_data.Focus()
            Else : txt_solic.Focus()
            End If
        End If
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        masc_data.Focus()
    End Sub

    Private Sub masc_data_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles masc_data.Validating
        ' MaskCompleted only checks that every digit of 00/00/0000 is filled, not that the date
        ' exists; SelectAll lets the retyped date replace the old one. The focus is still moving
        ' while this runs, so it is set once that move is done.
        If masc_data.MaskCompleted = True Then
            BeginInvoke(New MethodInvoker(AddressOf txt_solic.Focus))
        Else
            BeginInvoke(New MethodInvoker(AddressOf masc_data.Focus))
            masc_data.SelectAll()
        End If
    End Sub

    Private Sub txt_solic_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_solic.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            If txt_solic.Text = "" Then
                txt_solic.Focus()
            Else : txt_ocorre.Focus()

            End If
        End If
    End Sub

    Private Sub txt_solic_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_solic.LostFocus
        ' The requester is upper-cased on leaving the field, before lvadd reads it into a row.
        txt_solic.Text = UCase(txt_solic.Text)
    End Sub

    Private Sub txt_solic_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txt_solic.Validating
        ' As with the date, the focus is set once its move is done. An incomplete date keeps the
        ' focus first, or the two fields would take it from each other without end.
        If txt_solic.Text <> "" Then
            BeginInvoke(New MethodInvoker(AddressOf txt_ocorre.Focus))
        ElseIf masc_data.MaskCompleted Then
            BeginInvoke(New MethodInvoker(AddressOf txt_solic.Focus))
        End If
    End Sub

    ''' <summary>
    ''' Counts rows by icon: lvadd gives priority rows image 0 and all others image 1. For example,
    ''' images 0, 1, 0 show 2 and 1.
    ''' </summary>
    Private Sub prioridade()

        Dim contA, contB As Integer

        For i As Integer = 0 To lv_1.Items.Count - 1
            If lv_1.Items.Item(i).ImageIndex = 0 Then
                contA += 1
            Else
                contB += 1
            End If
        Next

        txt_qtdpa.Text = contA
        txt_qtdpb.Text = contB

    End Sub

    ''' <summary>
    ''' Column 3 holds the pending mark. Rows marked "X", "", "X" show 2 pending out of 3
    ''' occurrences.
    ''' </summary>
    Private Sub atualizar()

        Dim cpendente As Integer

        For i As Integer = 0 To lv_1.Items.Count - 1
            If lv_1.Items.Item(i).SubItems(3).Text = "X" Then
                cpendente += 1
            End If
        Next

        txt_qtdpend.Text = cpendente
        txt_qtdocorre.Text = lv_1.Items.Count

    End Sub

    Private Sub lbl_hora_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_hora.TextChanged, Timer1.Tick
        ' Each tick writes the time, which raises TextChanged once more. That second write gives
        ' the same text, so the chain stops.
        lbl_hora.Text = DateTime.Now.ToLongTimeString
    End Sub

    ''' <summary>
    ''' Flips each selected row between "X" and "". This changes only the pending count, never the
    ''' icons.
    ''' </summary>
    Private Sub trocax()
        Dim ent As Integer

        For ent = 0 To lv_1.Items.Count - 1
            If lv_1.Items(ent).Selected = True Then
                If lv_1.Items.Item(ent).SubItems(3).Text = "X" Then
                    lv_1.Items.Item(ent).SubItems(3).Text = ""
                Else : lv_1.Items.Item(ent).SubItems(3).Text = "X"
                End If
            End If
        Next

    End Sub

    ''' <summary>
    ''' The columns are added in the order time, requester, occurrence, pending, which is the order
    ''' atualizar relies on when it reads column 3. The new row is found at index cont, which works
    ''' because Add places it at the end.
    ''' </summary>
    Private Sub lvadd(ByVal hora As String, ByVal solicitante As String, ByVal ocorrencia As String, ByVal pendente As String, ByVal CheckBox_Prioridade As CheckBox)
        If CheckBox_Prioridade.Checked = True Then

            lv_1.Items.Add(hora, 0)
            lv_1.Items.Item(cont).SubItems.Add(solicitante)
            lv_1.Items.Item(cont).SubItems.Add(ocorrencia)
            lv_1.Items.Item(cont).SubItems.Add(pendente)
            cont += 1

        Else
            lv_1.Items.Add(hora, 1)
            lv_1.Items.Item(cont).SubItems.Add(solicitante)
            lv_1.Items.Item(cont).SubItems.Add(ocorrencia)
            lv_1.Items.Item(cont).SubItems.Add(pendente)

            cont += 1

        End If
    End Sub

    Private Sub bt_sair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_sair.Click
        Me.Close()
    End Sub

    Private Sub lv_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lv_1.Click

        ' trocax must run first so that atualizar counts the marks after they have changed.
        trocax()
        atualizar()

    End Sub

    Private Sub txt_ocorre_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_ocorre.LostFocus
        txt_ocorre.Text = UCase(txt_ocorre.Text)
    End Sub

    Private Sub txt_ocorre_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_ocorre.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            ' Every new row starts as pending, and the input fields are not cleared afterwards.
            lvadd(lbl_hora.Text, txt_solic.Text, txt_ocorre.Text, "X", cbx_prio)
            atualizar()
            prioridade()
        End If
    End Sub
End Class
