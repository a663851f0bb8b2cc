''' <summary>
''' Scores a candidate and shows whether they pass. Until a name that is neither empty nor numeric
''' is entered with Enter, every input stays locked. The birth date fills in the age. Changing the
''' grade enables the button once sex, name, age, schooling, marital status and nationality or
''' country are all given. The button adds up partial scores held in class fields, approves when the
''' grade is at least 70 and the total at least 15, then resets the inputs.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Button1 stays disabled here and also after a valid name is entered; only the Nud_nota
    ''' handler enables it.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        gb_1.Enabled = False
        gb_2.Enabled = False
        gb_3.Enabled = False
        lb_dtnasc.Enabled = False
        dtp_nasc.Enabled = False
        lb_idade.Enabled = False
        txt_idade.Enabled = False
        lb_escola.Enabled = False
        cb_escola.Enabled = False
        lb_estcivil.Enabled = False
        cb_estcivil.Enabled = False
        lb_nota.Enabled = False
        Nud_nota.Enabled = False
        lb_pontos.Enabled = False
        txt_pontos.Enabled = False
        lb_status.Enabled = False
        txt_status.Enabled = False
        Button1.Enabled = False
    End Sub

    Private Sub txt_nome_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_nome.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            ' Entering a valid name re-enables the groups, but txt_idade is left disabled because
            ' the age comes only from the date picker.
            If txt_nome.Text = "" Or IsNumeric(txt_nome.Text) Then
                MessageBox.Show("Preenchimento Obrigatório!", "Erro", MessageBoxButtons.OK, MessageBoxIcon.Error)
                txt_nome.Clear()
                txt_nome.Focus()
            Else
                gb_1.Enabled = True
                gb_2.Enabled = True
                gb_3.Enabled = True
                lb_dtnasc.Enabled = True
                dtp_nasc.Enabled = True
                lb_idade.Enabled = True
                txt_idade.Enabled = False
                lb_escola.Enabled = True
                cb_escola.Enabled = True
                lb_estcivil.Enabled = True
                cb_estcivil.Enabled = True
                lb_nota.Enabled = True
                Nud_nota.Enabled = True
                lb_pontos.Enabled = True
                txt_pontos.Enabled = True
                lb_status.Enabled = True
                txt_status.Enabled = True
            End If

        End If
    End Sub
    ''' <summary>
    ''' These hold the partial scores for schooling, marital status, nationality, age and skills.
    ''' Each keeps its value between clicks, so an unmatched schooling or marital status reuses the
    ''' previous candidate's score.
    ''' </summary>
    Dim pontos, pontos2, pontos3, pontos4, pontoshabilidades As Integer
    ''' <summary>
    ''' Adds 2 for a checked skill and subtracts 2 for an unchecked one. For example, two of the
    ''' four checked gives 2+2-2-2=0.
    ''' </summary>
    Private Sub pontuahabilidade(ByVal checkbox As CheckBox)
        If checkbox.Checked = True Then
            pontoshabilidades += 2
        Else
            pontoshabilidades -= 2
        End If
        txt_pontos.Text = pontos + pontos2 + pontoshabilidades + pontos3 + pontos4
    End Sub


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Age 18 to 20 gives -5, 21 to 35 gives -1, 36 or over gives +1, and under 18 gives 0.
        If txt_idade.Text >= 18 And txt_idade.Text <= 20 Then
            pontos4 = -5
        Else
            If txt_idade.Text >= 21 And txt_idade.Text <= 35 Then
                pontos4 = -1
            Else
                If txt_idade.Text >= 36 Then
                    pontos4 = 1
                Else
                    pontos4 = 0
                End If
            End If
        End If

        Dim combo As Object
        combo = cb_escola.SelectedItem
        If combo = "1º Grau Completo" Then
            pontos = 1
        Else
            If combo = "2º Grau Completo" Then
                pontos = 2
            Else
                If combo = "Técnico" Then
                    pontos = 3
                Else
                    If combo = "3º Grau Completo" Then
                        pontos = 4
                    Else
                        If combo = "Pós Graduado" Then
                            pontos = 5
                        Else
                            txt_pontos.Text = "Erro!! Opá!"
                        End If
                    End If
                End If
            End If
        End If

        ' Any other marital status leaves pontos2 unchanged.
        If cb_estcivil.SelectedItem = "Casado" Or cb_estcivil.SelectedItem = "Viúvo" Then
            pontos2 = 5
        Else
            If cb_estcivil.SelectedItem = "Solteiro" Or cb_estcivil.SelectedItem = "Separado" Then
                If rdb_masc.Checked = True Then
                    pontos2 = -2
                Else
                    pontos2 = -1
                End If
            End If
        End If

        If cbx_bras.Checked = True Then
            pontos3 = 10
        Else
            pontos3 = 0

        End If

        pontoshabilidades = 0
        pontuahabilidade(cbx_info)
        pontuahabilidade(cbx_ingles)
        pontuahabilidade(cbx_espanhol)
        pontuahabilidade(cbx_adm)
        ' For example, Técnico 3 + Casado 5 + Brazilian 10 + two skills 0 + age 25 (-1) gives 17.
        ' With a grade of 70, that is Aprovado.
        txt_pontos.Text = pontos + pontos2 + pontoshabilidades + pontos3 + pontos4
        ' The text total is converted to a number for this comparison.
        If Nud_nota.Value >= 70 And txt_pontos.Text >= 15 Then
            txt_status.Text = "Aprovado"
            txt_status.ForeColor = Color.Blue
        Else
            txt_status.Text = "Reprovado"
            txt_status.ForeColor = Color.Red
        End If

        ' The inputs are cleared for the next candidate, but the score and status stay on screen.
        txt_nome.Clear()
        rdb_fem.Checked = False
        rdb_masc.Checked = False
        ' Setting the date can raise dtp_nasc_ValueChanged, which writes an age. The Clear on the
        ' next line must come after it so that the age is left empty.
        dtp_nasc.Value = Date.Now
        txt_idade.Clear()
        cb_escola.SelectedIndex = -1
        cb_estcivil.SelectedIndex = -1
        cbx_bras.Checked = False
        txt_pais.Clear()
        cbx_info.Checked = False
        cbx_ingles.Checked = False
        cbx_espanhol.Checked = False
        cbx_adm.Checked = False
        ' Resetting the grade raises Nud_nota_ValueChanged, but it exits early because both radio
        ' buttons are already unchecked.
        Nud_nota.Value = 0
        Button1.Enabled = False

    End Sub

    Private Sub dtp_nasc_ValueChanged(sender As Object, e As EventArgs) Handles dtp_nasc.ValueChanged
        ' DateDiff by year counts calendar-year boundaries only. The steps below subtract one when
        ' the birthday has not yet come this year. For example, a difference of 24 with birth
        ' month 9 and current month 5 gives 23.
        Dim ano_atual As Integer = DateDiff(DateInterval.Year, dtp_nasc.Value, Date.Now)

        If dtp_nasc.Value.Month > Date.Now.Month Then
            ano_atual -= 1
        Else
            If dtp_nasc.Value.Month = Date.Now.Month Then
                If dtp_nasc.Value.Day > Date.Now.Day Then
                    ano_atual -= 1
                End If
            End If
        End If
        txt_idade.Text = ano_atual
    End Sub

    Private Sub Nud_nota_ValueChanged(sender As Object, e As EventArgs) Handles Nud_nota.ValueChanged
        ' This check runs only when the grade changes. Fields filled in after setting the grade
        ' need the grade changed again to enable the button.
        If rdb_fem.Checked = False And rdb_masc.Checked = False Then
            Exit Sub
        End If
        If txt_nome.Text = "" Or txt_idade.Text = "" Or cb_escola.Text = "" Or cb_estcivil.Text = "" Then
            Exit Sub
        End If

        If cbx_bras.Checked = True Or txt_pais.Text <> "" Then
            Button1.Enabled = True
            Button1.Focus()
        End If

    End Sub

End Class
