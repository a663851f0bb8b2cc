Imports Ex10

Public Class Form1Tests
    ''' <summary>
    ''' The call is added by Enter in the occurrence box, not by a button. Every call uses the same
    ''' occurrence text.
    ''' </summary>
    Private Shared Sub AddCall(ByVal form As Form1, ByVal requester As String, ByVal high As Boolean)
        form.txt_solic.Text = requester
        form.txt_ocorre.Text = "queda de energia"
        form.cbx_prio.Checked = high
        Press(form.txt_ocorre, vbCr)
    End Sub

    ''' <summary>Calls of ANA (high priority), BIA (low) and CAU (high).</summary>
    Private Shared Function WithThreeCalls() As Form1
        Dim form = Shown(Of Form1)()
        AddCall(form, "ANA", True)
        AddCall(form, "BIA", False)
        AddCall(form, "CAU", True)
        Return form
    End Function

    ''' <summary>
    ''' The order is total calls, pending, high priority and low priority.
    ''' </summary>
    Private Shared Function Counts(ByVal form As Form1) As String()
        Return {form.txt_qtdocorre.Text, form.txt_qtdpend.Text, form.txt_qtdpa.Text, form.txt_qtdpb.Text}
    End Function

    <Fact>
    Public Sub AnIncompleteDateTakesTheFocusBackAndACompleteOneGoesOnToSolicitante()
        Using form = Shown(Of Form1)()
            form.masc_data.Focus()
            ' "1203" leaves the date mask incomplete.
            form.masc_data.Text = "1203"
            form.txt_ocorre.Focus()
            ' DoEvents runs the queued messages, so any focus change made on leaving the box has
            ' happened before ActiveControl is read.
            Application.DoEvents()
            Assert.Same(form.masc_data, form.ActiveControl)
            ' On return the whole mask is selected, ready to be typed over.
            Assert.Equal(form.masc_data.Mask.Length, form.masc_data.SelectionLength)

            form.masc_data.Text = "12032026"
            form.txt_ocorre.Focus()
            Application.DoEvents()
            Assert.Same(form.txt_solic, form.ActiveControl)
        End Using
    End Sub

    <Fact>
    Public Sub EnterInSolicitanteMovesOnOnlyWithTextAndBothNamesAreUpperCased()
        Using form = Shown(Of Form1)()
            form.txt_solic.Focus()
            ' Enter in an empty requester box keeps the focus there.
            Press(form.txt_solic, vbCr)
            Assert.Same(form.txt_solic, form.ActiveControl)
            Press(form.txt_solic, "ana" & vbCr)
            Assert.Same(form.txt_ocorre, form.ActiveControl)
            Assert.Equal("ANA", form.txt_solic.Text)

            ' The occurrence box is upper-cased when it loses the focus, as the requester box is.
            Press(form.txt_ocorre, "falta luz")
            form.txt_solic.Focus()
            Assert.Equal("FALTA LUZ", form.txt_ocorre.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TabOutOfSolicitanteMovesOnOnlyWithText()
        Using form = Shown(Of Form1)()
            form.masc_data.Text = "12032026"
            form.txt_solic.Focus()
            Application.DoEvents()
            ' SelectNextControl makes the same move as Tab. With the requester box empty, the
            ' focus must stay.
            form.SelectNextControl(form.txt_solic, True, True, True, True)
            Application.DoEvents()
            Assert.Same(form.txt_solic, form.ActiveControl)
            form.txt_solic.Text = "ANA"
            form.SelectNextControl(form.txt_solic, True, True, True, True)
            Application.DoEvents()
            Assert.Same(form.txt_ocorre, form.ActiveControl)
        End Using
    End Sub

    <Fact>
    Public Sub EnterInOcorrenciaAddsAPendingRowWithItsPriority()
        Using form = WithThreeCalls()
            Dim first = form.lv_1.Items(0)
            ' The first row's cells are the time from lbl_hora, the requester, the occurrence and
            ' the "X" pending mark.
            Assert.Equal({form.lbl_hora.Text, "ANA", "queda de energia", "X"}, first.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(cell) cell.Text))
            ' High priority takes image 0 and low takes 1, so ANA, BIA and CAU give 0, 1 and 0.
            Assert.Equal({0, 1, 0}, form.lv_1.Items.Cast(Of ListViewItem)().Select(Function(row) row.ImageIndex))
            ' Three calls, all three pending, two high (ANA and CAU) and one low (BIA).
            Assert.Equal({"3", "3", "2", "1"}, Counts(form))

            ' The clock goes on while the form stays open, and a later call takes its time.
            Dim opened = form.lbl_hora.Text
            ' The loop keeps pumping messages for 1.5 seconds so that the clock label can move on;
            ' a plain sleep would block the form's thread.
            Dim later = Date.Now.AddSeconds(1.5)
            Do While Date.Now < later
                Application.DoEvents()
            Loop
            AddCall(form, "DAN", False)
            ' Row 3 is DAN, stamped with the later time.
            Assert.NotEqual(opened, form.lv_1.Items(3).Text)
        End Using
    End Sub

    <Fact>
    Public Sub AClickTogglesThePendingMarkOfTheSelectedRow()
        Using form = WithThreeCalls()
            form.lv_1.Items(1).Selected = True
            ' The click acts on the selected row, BIA. Clearing its mark lowers the pending count
            ' from 3 to 2.
            Raise(form.lv_1, "Click")
            Assert.Equal("", form.lv_1.Items(1).SubItems(3).Text)
            Assert.Equal("2", form.txt_qtdpend.Text)
            ' A second click puts the mark back, and the count returns to 3.
            Raise(form.lv_1, "Click")
            Assert.Equal("X", form.lv_1.Items(1).SubItems(3).Text)
            Assert.Equal("3", form.txt_qtdpend.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TheFormPaintsItsGridAndSairClosesIt()
        Using form = Shown(Of Form1)()
            Assert.Equal("Ex10", form.Text)
            Using surface = form.CreateGraphics()
                ' Paint is raised with a Graphics of the form itself. The step passes as long as
                ' handling it throws nothing.
                Raise(form, "Paint", New PaintEventArgs(surface, form.ClientRectangle))
            End Using
            form.bt_sair.PerformClick()
            Assert.False(form.Visible)
        End Using
    End Sub
End Class
