Option Strict On
Public Class Form1

    'Limpa o formulario zerando os campos.
    Private Sub limpar()
        ' Unchecking a checked radio button raises its CheckedChanged handler, which shows the
        ' picture and writes the weight limit again. These lines must stay before hiding pb_1 and
        ' clearing txt_limitepeso, or the cleared form keeps both.
        rdb_nac.Checked = False
        rdb_inter.Checked = False
        pb_1.Visible = False
        mtxt_data.Clear()
        mtxt_hora.Clear()
        mtxt_num.Clear()
        txt_nome.Clear()
        txt_origem.Clear()
        txt_destino.Clear()
        txt_limitepeso.Clear()
        mtxt_cpf.Clear()
        mtxt_data.Focus()
    End Sub

    ' LOSTFOCUS DOS CAMPOS PREENCHIDOS
    ''' <summary>
    ''' True while a field's warning is open: the field that the message box or the focus coming
    ''' back takes it from is then not checked, or the warnings would go on without end.
    ''' </summary>
    Dim avisando As Boolean

    Private Sub mtxt_data_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles mtxt_data.LostFocus
        If mtxt_data.MaskCompleted = False Then
        Else
        End If
    End Sub

    Private Sub mtxt_hora_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles mtxt_hora.LostFocus
        ' MaskCompleted is False while any required mask position is empty, e.g. "12:3_". Focus
        ' then goes back to the field.
        If mtxt_hora.MaskCompleted = False And Not avisando Then
            avisando = True
            MessageBox.Show("Preencha o campo hora", "Aviso")

            mtxt_hora.Focus()
            avisando = False
        End If
    End Sub

    Private Sub mtxt_num_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles mtxt_num.LostFocus
        If mtxt_num.MaskCompleted = False And Not avisando Then
            avisando = True
            MessageBox.Show("Preencha o campo", "Aviso")
            mtxt_num.Focus()
            avisando = False
        End If
    End Sub

    Private Sub mtxt_cpf_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles mtxt_cpf.LostFocus
        If mtxt_cpf.MaskCompleted = False And Not avisando Then
            avisando = True
            MessageBox.Show("Preencha o campo", "Aviso")
            mtxt_cpf.Focus()
            avisando = False
        End If
    End Sub

    Private Sub txt_nome_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_nome.LostFocus
        ' Only an empty string fails. Spaces count as filled.
        If txt_nome.Text = "" And Not avisando Then
            avisando = True
            MessageBox.Show("Não vai pô nome não Zé?!")
            txt_nome.Focus()
            avisando = False
        End If
    End Sub

    Private Sub txt_origem_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_origem.LostFocus
        If txt_origem.Text = "" And Not avisando Then
            avisando = True
            MessageBox.Show("Preencha o campo Zé")
            txt_origem.Focus()
            avisando = False
        End If
    End Sub

    Private Sub txt_destino_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_destino.LostFocus
        If txt_destino.Text = "" And Not avisando Then
            avisando = True
            MessageBox.Show("Preenche Zé!")
            txt_destino.Focus()
            avisando = False
        End If
    End Sub


    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        mtxt_data.Focus() 'cursor no campo data ao abrir

    End Sub

    'Seleção dos com RadioButtons
    Private Sub rdb_nac_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdb_nac.CheckedChanged
        ' The relative path is resolved against the current working directory. A missing file
        ' throws here. The picture shown before is freed, and its file with it.
        If pb_1.Image IsNot Nothing Then pb_1.Image.Dispose()
        pb_1.Image = Image.FromFile("avioes/nacional.jpg") 'imagem 204x156
        pb_1.Visible = True 'torna visível
        txt_limitepeso.Text = "80 Kg" 'peso
    End Sub

    Private Sub rdb_inter_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdb_inter.CheckedChanged
        If pb_1.Image IsNot Nothing Then pb_1.Image.Dispose()
        pb_1.Image = Image.FromFile("avioes/internacional.jpg")
        pb_1.Visible = True
        txt_limitepeso.Text = "160 Kg"
    End Sub

    'Botão Cadastrar
    Private Sub bt_cadastrar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bt_cadastrar.Click
        MessageBox.Show("Cadastro Realizado com Sucesso!", "Mensagem!")
    End Sub

    'Botão Limpar
    Private Sub bt_limpar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bt_limpar.Click
        limpar()
    End Sub

    ' PICTURE CLICK NORMAL,DOUBLE AMPLIADA
    Private Sub pb_1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_1.Click
        pb_1.SizeMode = PictureBoxSizeMode.Normal 'tamanho normal
    End Sub

    Private Sub pb_1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_1.DoubleClick
        pb_1.SizeMode = PictureBoxSizeMode.StretchImage 'ampliada
    End Sub

    'Botão Sair
    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Runs for every close, including the title-bar button and Me.Close. End stops the whole
        ' application at once, so nothing after it runs; No cancels the close.
        If MessageBox.Show("Vai sai memo?", "Sai não!", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
            End 'encerra a aplicação
        Else
            e.Cancel = True 'cancela o fechamento
        End If
    End Sub

    Private Sub bt_sair_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bt_sair.Click
        ' Closing raises FormClosing, which asks for confirmation.
        Me.Close()
    End Sub


    Private Sub mtxt_data_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles mtxt_data.MaskInputRejected

    End Sub
End Class
