''' <summary>
''' These tests drive Form1 through its controls and check either the results text box or the text
''' of the MessageBox a button opens. MessageAfter starts a timer before clicking, so its ticks run
''' inside the modal box's message loop, read the box's text and close it, which lets the click
''' return. Each test creates, shows and disposes its own form.
''' </summary>
Public Class Form1Tests

    'Presses the button and returns the text of the MessageBox it opens, closing the box.
    'Under Mono the box is a form in Application.OpenForms with its text in msgbox_text.
    Private Shared Function MessageAfter(form As Form1, button As Button) As String
        Dim text As String = Nothing
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   ' The box is any open form other than the one under test; a
                                   ' tick before the box appears just returns and waits for the
                                   ' next.
                                   Dim box As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f IsNot form)
                                   If box Is Nothing Then Return
                                   ' Stopping first keeps later ticks from searching again.
                                   timer.Stop()
                                   text = CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
                                   box.Close()
                               End Sub
        timer.Start()
        ' This call returns only after the tick closes the box, so text is set by then.
        button.PerformClick()
        timer.Dispose()
        Return text
    End Function

    <Fact>
    Public Sub StartListsTheArrayARowALine()
        Using form As New Form1()
            form.Show()
            ' Two rows of five, each cell followed by a tab, including the last cell before each
            ' newline.
            Assert.Equal("Row1 Col1" & vbTab & "Row1 Col2" & vbTab & "Row1 Col3" & vbTab & "Row1 Col4" & vbTab & "Row1 Col5" & vbTab & vbNewLine &
                         "Row2 Col1" & vbTab & "Row2 Col2" & vbTab & "Row2 Col3" & vbTab & "Row2 Col4" & vbTab & "Row2 Col5" & vbTab & vbNewLine,
                         form.txtResults.Text)
        End Using
    End Sub

    <Fact>
    Public Sub GetElementShowsTheValueAtTheSubscripts()
        Using form As New Form1()
            form.Show()
            ' Subscripts count from zero, so (1, 4) is row 2, column 5.
            form.nudDim1.Value = 1
            form.nudDim2.Value = 4
            Assert.Equal("The value at position (1, 4) is: Row2 Col5", MessageAfter(form, form.btnGetelement))
        End Using
    End Sub

    <Fact>
    Public Sub SearchGivesThePositionOrNotFound()
        Using form As New Form1()
            form.Show()
            form.txtSearchValue.Text = "Row2 Col3"
            Assert.Equal("Row2 Col3 is in position (1, 2)", MessageAfter(form, form.btnSearch))
            form.txtSearchValue.Text = "Row3 Col1"
            ' A value absent from the array gives the not-found message.
            Assert.Equal("Row3 Col1 was not found in the array", MessageAfter(form, form.btnSearch))
        End Using
    End Sub
End Class
