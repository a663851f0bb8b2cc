Imports WindowsApplication1

Public Class Form3Tests
    ''' <summary>
    ''' The new window is stored in frm3 before it is shown, because the close tests check that
    ''' closing the window sets frm3 back to Nothing.
    ''' </summary>
    Private Shared Function Opened() As Form3
        frm3 = New Form3()
        frm3.Show()
        Return frm3
    End Function

    <Fact>
    Public Sub SomaCountsOnFromModule1AcrossWindows()
        ' x outlives every window, so it is reset to 0 first; otherwise counts left by other tests
        ' would shift every expected label.
        x = 0
        Dim form = Opened()
        form.Button1.PerformClick()
        Assert.Equal("1", form.Label1.Text)
        form.Button1.PerformClick()
        form.Button1.PerformClick()
        Assert.Equal("3", form.Label1.Text)
        form.btnFechar.PerformClick()

        ' The fresh window carries on from x = 3, so one click shows 4 rather than 1, which shows
        ' the count is not kept per window.
        form = Opened()
        form.Button1.PerformClick()
        Assert.Equal("4", form.Label1.Text)
        Assert.Equal(4, x)
        form.btnFechar.PerformClick()
    End Sub

    <Fact>
    Public Sub FecharDisposesTheWindowAndClearsFrm3()
        Dim form = Opened()
        form.btnFechar.PerformClick()
        Assert.True(form.IsDisposed)
        Assert.Null(frm3)
    End Sub

    <Fact>
    Public Sub ClosingByTheTitleBarDisposesTheWindowAndClearsFrm3()
        Dim form = Opened()
        ' Close takes the title-bar path instead of btnFechar, but must leave the same result.
        form.Close()
        Assert.True(form.IsDisposed)
        Assert.Null(frm3)
    End Sub
End Class
