Imports System.Globalization
Imports System.Reflection
Imports System.Threading

''' <summary>
''' Input as a user gives it: each event runs through the control's own On... method, so the
''' program's handlers run as they do for a real key or click.
''' </summary>
Public Module Input
    ''' <summary>
    ''' Creates a form and shows it, as the program opens it; numbers and dates are written in the
    ''' invariant culture.
    ''' </summary>
    Public Function Shown(Of T As {Form, New})() As T
        Thread.CurrentThread.CurrentCulture = CultureInfo.InvariantCulture
        Dim form As New T()
        form.Show()
        Return form
    End Function

    ''' <summary>Raises an event, such as Click, Tick or Paint, with its data (none by default).</summary>
    Public Sub Raise(ByVal target As Object, ByVal name As String, Optional ByVal args As EventArgs = Nothing)
        If args Is Nothing Then args = EventArgs.Empty
        target.GetType().GetMethod("On" & name, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {args.GetType()}, Nothing).Invoke(target, {args})
    End Sub

    ''' <summary>
    ''' Types keys into a box: each one runs the KeyPress handlers, and a printable key that they
    ''' do not swallow is added to the text.
    ''' </summary>
    Public Sub Press(ByVal box As Control, ByVal keys As String)
        For Each key As Char In keys
            Dim e As New KeyPressEventArgs(key)
            Raise(box, "KeyPress", e)
            If Not e.Handled AndAlso Not Char.IsControl(key) Then box.Text &= key
        Next
    End Sub
End Module
