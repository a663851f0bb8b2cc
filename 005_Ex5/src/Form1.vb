''' <summary>
''' Collects four grades per student, averages them and records the student with a pass or fail
''' status. Leaving the name box uppercases the name, and each grade is checked to be numeric and
''' within 0 to 100. Each Add click adds the grade to a running total. The fourth grade computes the
''' average, updates the pass and fail counts and the highest and lowest averages, and locks Add
''' until Register is clicked. Register logs the name and average, shows the totals and clears the
''' per-student state for the next student.
''' </summary>
Public Class Form1
    Dim quatronotas, media, mainot, qa, qr As Integer
    Dim soma As Single
    ''' <summary>
    ''' Starts at 100, the top of the grade range, so the first average below 100 replaces it;
    ''' mainot starts at 0 for the opposite reason.
    ''' </summary>
    Dim mennot As Integer = 100

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txt_nome.Focus()
    End Sub

    Private Sub txt_nome_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_nome.LostFocus
        If txt_nome.Text = "" Then
            MessageBox.Show("Digite o Nome", "Erro", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txt_nome.Focus()
        Else
            txt_nome.Text = UCase(txt_nome.Text)
            txt_nota.Focus()
        End If
    End Sub

    Private Sub txt_nota_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txt_nota.Validating
        If Not IsNumeric(txt_nota.Text) Then
            MessageBox.Show("Digite um Nota", "Erro", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txt_nota.Focus()
        ElseIf txt_nota.Text < 0 Or txt_nota.Text > 100 Then
            MessageBox.Show("Digite uma Nota de 0 a 100!", "Erro", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txt_nota.SelectAll()
            txt_nota.Focus()
        End If
    End Sub

    Private Sub bt_adiciona_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_adiciona.Click
        ' The same checks run again here so an invalid grade returns before it reaches the counter
        ' or the total.
        If Not IsNumeric(txt_nota.Text) Then
            MessageBox.Show("Digite um Nota", "Erro", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txt_nota.Focus()
            Exit Sub
        ElseIf txt_nota.Text < 0 Or txt_nota.Text > 100 Then
            MessageBox.Show("Digite uma Nota de 0 a 100!", "Erro", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txt_nota.SelectAll()
            txt_nota.Focus()
            Exit Sub
        End If
        Dim n As Single = txt_nota.Text
        ' Counts the grades of the current student and is reset to 0 on the fourth.
        quatronotas = quatronotas + 1
        If quatronotas <= 4 Then
            lb_1.Items.Add(txt_nota.Text)
            txt_nota.Focus()
            txt_nota.SelectAll()
            ' soma is a Single, so a fractional grade is added to the total as it is.
            soma = soma + n
            If quatronotas = 4 Then
                quatronotas = 0
                ' media is an Integer, so the quotient is rounded: grades 70, 70, 69, 70 sum to
                ' 279, and 279 / 4 = 69.75 becomes 70, which passes.
                media = soma / 4
                txt_media.Text = media
                ' Add stays disabled until Register runs, so a fifth grade cannot start a new
                ' count before this student is saved.
                bt_adiciona.Enabled = False
                bt_cad.Enabled = True
                bt_cad.Focus()
                If media >= 70 Then
                    txt_status.Text = "Aprovado"
                    qa = qa + 1
                    txt_status.ForeColor = Color.Blue
                Else
                    txt_status.Text = "Reprovado"
                    qr = qr + 1
                    txt_status.ForeColor = Color.Red
                End If
                ' Highest and lowest are updated from each student's average as soon as it is
                ' computed, before Register is clicked.
                If media > mainot Then
                    mainot = media
                End If
                If media < mennot Then
                    mennot = media
                End If
            End If
        End If

    End Sub

    Private Sub bt_cad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_cad.Click
        lb_2.Items.Add("Nome: " & txt_nome.Text & " - Média: " & txt_media.Text)
        ' qa and qr were already incremented when the average was computed, so this only displays
        ' them.
        txt_aprovados.Text = qa
        txt_reprovados.Text = qr
        txt_nome.Clear()
        txt_nota.Clear()
        txt_media.Clear()
        txt_status.Clear()
        lb_1.Items.Clear()
        txt_nome.Focus()
        bt_cad.Enabled = False
        bt_adiciona.Enabled = True
        ' Clearing the total and average lets the next four grades start from zero.
        soma = 0
        media = 0
        If lb_2.Items.Count = 0 Then
            mainot = media
            mennot = media
            If media > mainot Then
                mainot = media
            End If
            If media < mennot Then
                mennot = media
            End If
        End If
        txt_maiornota.Text = mainot
        txt_menornota.Text = mennot
    End Sub
End Class
