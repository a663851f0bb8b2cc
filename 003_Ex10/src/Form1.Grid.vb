Imports System.Math
Imports System.Windows.Forms

Partial Public Class Form1
    Private _Graphic As Graphics
    Private _Pen As Pen
    Private _UserMath As UserMath
    ''' <summary>The two factors of the grid's spacing, set in drawSetup.</summary>
    Private y(2) As Single
    ''' <summary>Pixels per grid unit: the grid spans 10 units, so it stays inside the form.</summary>
    Private Shadows scale As Single = 30

    Private Sub Form1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        _Graphic = MyBase.CreateGraphics
        _Pen = New Pen(Color.Green)

        _UserMath = New UserMath(100)

        drawSetup()
        _Pen.Dispose()
        _Graphic.Dispose()

    End Sub

    Private Sub drawSetup()
        Dim i As Integer
        Dim n As Single
        y(1) = 1
        y(2) = 2

        For i = 1 To 5
            ' With y(1)=1, y(2)=2, line i runs at height 2 * i * scale.
            _Graphic.DrawLine(Pens.Black, 0, i * y(1) * y(2) * scale, y(2) * scale, i * y(1) * y(2) * scale)
            _Graphic.DrawLine(Pens.Black, i * y(1) * scale, 0, i * y(1) * y(2) * scale, y(2) * scale)

        Next
        For i = 1 To 10

            n = 100

            For j = 1 To n
                ' n is a Single, so j / n stays fractional and DrawLine takes Singles; each segment
                ' steps 2 * scale / 100 on both axes.
                _Graphic.DrawLine(Pens.Black, j / n * y(1) * y(2) * scale, i / n * y(1) * y(2) * scale, (j + 1) / n * y(1) * y(2) * scale, (i + 1) / n * y(1) * y(2) * scale)

            Next


        Next

    End Sub
End Class
