''' <summary>
''' Each click adds one ListView row of name, address and phone, with image index 0 when optFem is
''' checked and 1 otherwise, then shows the row count in Label5.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Index of the row being added, matching Items only while rows come solely from this handler;
    ''' after two clicks it is 2.
    ''' </summary>
    Dim i As Integer

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        If optFem.Checked = True Then
            ListView1.Items.Add(txtNome.Text, 0)
            ListView1.Items(i).SubItems.Add(txtEndereco.Text)
            ListView1.Items(i).SubItems.Add(txtTelefone.Text)
        Else
            ListView1.Items.Add(txtNome.Text, 1)
            ListView1.Items(i).SubItems.Add(txtEndereco.Text)
            ListView1.Items(i).SubItems.Add(txtTelefone.Text)
        End If
        Label5.Text = ListView1.Items.Count
        i = i + 1
    End Sub
End Class
