Public Class Form3

    Private Sub btnFechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFechar.Click
        frm3.Dispose()
        frm3 = Nothing
    End Sub

    Private Sub Form3_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        frm3.Dispose()  ' está dá problema por que o objeto está nulo e não lhe libertei a memória
        frm3 = Nothing
    End Sub

    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' x lives in Module1, so the count survives closing and reopening this window.
        x = x + 1
        Label1.Text = x
    End Sub
End Class
