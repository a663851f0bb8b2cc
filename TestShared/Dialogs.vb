Imports System.Reflection

' Windows Forms runs on one display: the tests of a program run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Answers the message boxes that a test's action opens, as a user would, and tells what they said.
''' </summary>
Public Module Dialogs
    ''' <summary>
    ''' Runs action; each message box it opens is read, then answered with the next of answers
    ''' (OK once none is left). Returns the texts of the boxes in the order they opened.
    ''' </summary>
    Public Function Answer(ByVal action As Action, ByVal ParamArray answers() As DialogResult) As List(Of String)
        Dim said As New List(Of String)
        Dim ticker As New Timer With {.Interval = 50}
        AddHandler ticker.Tick,
            Sub()
                For Each box As Form In Application.OpenForms
                    If box.GetType().Name = "MessageBoxForm" AndAlso box.Visible AndAlso box.DialogResult = DialogResult.None Then
                        said.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
                        box.DialogResult = If(said.Count <= answers.Length, answers(said.Count - 1), DialogResult.OK)
                        Exit For
                    End If
                Next
            End Sub
        ticker.Start()
        Try
            action()
        Finally
            ticker.Dispose()
        End Try
        Return said
    End Function
End Module
