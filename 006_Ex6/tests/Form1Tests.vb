Imports Ex6

Public Class Form1Tests
    ''' <summary>Everything that Situação needs but the grade: age 25, Técnico, Casado, Brasileiro, two skills.</summary>
    Private Shared Sub Fill(ByVal form As Form1)
        ' The name is entered with Enter, which is the step that unlocks the rest of the form.
        Press(form.txt_nome, "ANA" & vbCr)
        form.rdb_fem.PerformClick()
        form.dtp_nasc.Value = Date.Today.AddYears(-25)
        form.cb_escola.SelectedItem = "Técnico"
        form.cb_estcivil.SelectedItem = "Casado"
        form.cbx_bras.Checked = True
        form.cbx_info.Checked = True
        form.cbx_ingles.Checked = True
    End Sub

    <Fact>
    Public Sub AnEmptyOrNumericNameIsRefusedAndARealOneUnlocksTheForm()
        Using form = Shown(Of Form1)()
            ' Both an empty name and the digits "123" get the same warning and leave the groups
            ' locked.
            Assert.Equal({"Preenchimento Obrigatório!"}, Answer(Sub() Press(form.txt_nome, vbCr)))
            form.txt_nome.Text = "123"
            Assert.Equal({"Preenchimento Obrigatório!"}, Answer(Sub() Press(form.txt_nome, vbCr)))
            Assert.False(form.gb_1.Enabled)
            Assert.False(form.cb_escola.Enabled)

            ' A real name raises no message and enables the groups, the school combo and the
            ' grade.
            Assert.Empty(Answer(Sub() Press(form.txt_nome, "ANA" & vbCr)))
            Assert.True(form.gb_1.Enabled)
            Assert.True(form.cb_escola.Enabled)
            Assert.True(form.Nud_nota.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub TheBirthDateGivesTheAge()
        Using form = Shown(Of Form1)()
            form.dtp_nasc.Value = Date.Today.AddYears(-25)
            Assert.Equal("25", form.txt_idade.Text)
            ' One day short of the birthday gives 24, not 25.
            form.dtp_nasc.Value = Date.Today.AddYears(-25).AddDays(1)
            Assert.Equal("24", form.txt_idade.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TheGradeUnlocksSituacaoOnlyOnceEverythingIsFilled()
        Using form = Shown(Of Form1)()
            Fill(form)
            ' Unchecking Brasileiro while the country box is empty leaves the form incomplete, so
            ' a grade of 70 does not enable Button1.
            form.cbx_bras.Checked = False
            form.Nud_nota.Value = 70
            Assert.False(form.Button1.Enabled)

            form.txt_pais.Text = "Chile"
            ' The grade moves to 71 rather than being set to 70 again, because NumericUpDown
            ' raises ValueChanged only when the value changes.
            form.Nud_nota.Value = 71
            Assert.True(form.Button1.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub SituacaoScoresTheCandidateAndClearsTheInputs()
        Using form = Shown(Of Form1)()
            Fill(form)
            form.Nud_nota.Value = 70
            form.Button1.PerformClick()
            ' Fill plus a grade of 70 scores 17, which passes.
            Assert.Equal("17", form.txt_pontos.Text)
            Assert.Equal("Aprovado", form.txt_status.Text)
            Assert.Equal("", form.txt_nome.Text)
            Assert.Equal("", form.txt_idade.Text)
            Assert.Equal(-1, form.cb_escola.SelectedIndex)
            Assert.False(form.cbx_bras.Checked)
            Assert.False(form.cbx_info.Checked)
            ' The grade is reset to 0 with the other inputs.
            Assert.Equal(0, form.Nud_nota.Value)

            ' A second candidate, aged 16, takes no age points from the first.
            Fill(form)
            ' The age from Fill is overwritten with 16 before scoring.
            form.dtp_nasc.Value = Date.Today.AddYears(-16)
            form.Nud_nota.Value = 60
            form.Button1.PerformClick()
            Assert.Equal("18", form.txt_pontos.Text)
            Assert.Equal("Reprovado", form.txt_status.Text)
        End Using
    End Sub
End Class
