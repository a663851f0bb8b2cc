''' <summary>
''' The grid's math helper, made with the number of steps that drawSetup divides each curve into.
''' </summary>
Public Class UserMath
    Public Sub New(ByVal steps As Integer)
    End Sub
End Class
