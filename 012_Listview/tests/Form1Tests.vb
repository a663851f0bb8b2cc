Imports Listview

Public Class Form1Tests
    Private Shared Sub Add(ByVal form As Form1, ByVal name As String, ByVal option_ As RadioButton)
        ' Passing Nothing leaves the sex options untouched, so a test can add a person with
        ' neither option chosen.
        If option_ IsNot Nothing Then option_.PerformClick()
        form.txtNome.Text = name
        form.txtEndereco.Text = "Rua " & name
        form.txtTelefone.Text = "555-" & name
        form.Button1.PerformClick()
    End Sub

    <Fact>
    Public Sub EachPersonIsARowWithTheImageOfTheirSex()
        Using form = Shown(Of Form1)()
            Add(form, "ANA", form.optFem)
            Add(form, "BRUNO", form.optMasc)
            Assert.Equal("2", form.Label5.Text)

            Dim rows = form.ListView1.Items.Cast(Of ListViewItem)().ToArray()
            ' optFem gives image 0 and optMasc gives image 1, in the order the people were added.
            Assert.Equal({0, 1}, rows.Select(Function(row) row.ImageIndex))
            ' The cells of a row are the name, the address and the phone, in that order.
            Assert.Equal({"BRUNO", "Rua BRUNO", "555-BRUNO"}, rows(1).SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(cell) cell.Text))
        End Using
    End Sub

    <Fact>
    Public Sub APersonWithNoSexChosenGetsTheSecondImage()
        Using form = Shown(Of Form1)()
            Add(form, "CAU", Nothing)
            ' With no option chosen, the row still gets image 1, the same image as optMasc.
            Assert.Equal(1, form.ListView1.Items(0).ImageIndex)
            Assert.Equal("1", form.Label5.Text)
        End Using
    End Sub
End Class
