''' <summary>
''' Main stores a new Form3 in frm3 and runs it as the main window.
''' </summary>
Module Module1
    Public frm2 As Form2
    Public frm3 As Form3
    ''' <summary>
    ''' Form3's Button1 increments this and shows it in Label1.
    ''' </summary>
    Public x As Integer

    Public Sub Main()
        frm3 = New Form3()
        Application.Run(frm3)
    End Sub
End Module
