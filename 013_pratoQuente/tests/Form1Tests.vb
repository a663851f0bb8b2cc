Imports prato_Quente

Public Class Form1Tests
    <Fact>
    Public Sub ChoosingADishShowsItsSideAndPrice()
        Using form = Shown(Of Form1)()
            Assert.Equal({"Picanha", "Dobradinha", "Camarão na Moranga"}, form.cmbPratos.Items.Cast(Of String)())

            ' Unlike Click, a change of SelectedItem raises the selection events by itself, so
            ' setting it is enough to update the side and price labels.
            form.cmbPratos.SelectedItem = "Dobradinha"
            Assert.Equal("Arroz branco e salada mista", form.lblAcompanhamento.Text)
            ' The expected price uses R$ and a comma even though Shown sets the invariant culture
            ' on the thread.
            Assert.Equal("R$ 31,00", form.lblValor.Text)

            form.cmbPratos.SelectedItem = "Camarão na Moranga"
            Assert.Equal("Arroz branco e batata palha", form.lblAcompanhamento.Text)
            Assert.Equal("R$ 42,00", form.lblValor.Text)
        End Using
    End Sub
End Class
