''' <summary>
''' The stored labels count from 1 but the subscripts count from 0, so my2DArray(0, 0) holds "Row1
''' Col1" and my2DArray(1, 4) holds "Row2 Col5".
''' </summary>
Public Class Form1
    'make an array that has two dimensions
    'Visual studio calls dimension 1 the rows and dimension 2 the columns.
    'Thinking of the array in terms of a table with rows and columns will help you understand the logic
    'of working with arrays.  Think of the first number in the bracket as the row and the second number in the 
    'bracket as the column.
    '       Col0      Col1     Col2      Col3      Col4
    'Row0| Value    Value    Value     Value     Value
    'Row1| Value    Value    Value     Value     Value
    'I am declaring it up here on the form (class) level to make the array variable 
    'available to both the load and click events.
    'Use the first number for the number of ROWS
    'Use the second number for the number of COLUMNS
    Dim my2DArray(,) As String = New String(1, 4) {{"Row1 Col1", "Row1 Col2", "Row1 Col3", "Row1 Col4", "Row1 Col5"}, _
                                                   {"Row2 Col1", "Row2 Col2", "Row2 Col3", "Row2 Col4", "Row2 Col5"}}

    ''' <summary>
    ''' GetUpperBound returns the last index, not the length, so the loops run 0 To 1 and 0 To 4,
    ''' covering all 2 x 5 = 10 cells.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'make sure the textbox is blank
        txtResults.Text = ""

        'my 2D array is really composed of an array of 1D arrays
        'the dimensions of the array correspond to the index's range
        'like this:
        '0,0  is row 0 col 0
        '0,1  is row 0 col 1
        '0,2  is row 0 col 2
        '0,3  is row 0 col 3
        '0,4  is row 0 col 4

        '1,0  is row 1 col 0
        '1,1  is row 1 col 1
        '1,2  is row 1 col 2
        '1,3  is row 1 col 3
        '1,4  is row 1 col 4

        'you are going to end up with a nested loop
        'the outer loop is for the rows and the inner loop is for the columns.

        'Outer loop starting with 0 for row
        For intRow = 0 To my2DArray.GetUpperBound(0)
            'Inner loop starting with 0 for column
            For intColumn = 0 To my2DArray.GetUpperBound(1)
                ' Every cell, including the last in a row, gets a tab after it, so each line ends
                ' with a tab before the newline.
                txtResults.Text &= my2DArray(intRow, intColumn) & vbTab
            Next
            'This will be executed when the inner loop ends
            'This will keep each new row from running the output back to the same line
            txtResults.Text &= vbNewLine 'or vbCrLf
        Next

    End Sub

    ''' <summary>
    ''' The designer caps nudDim1 at 1 and nudDim2 at 4, matching GetUpperBound(0) and
    ''' GetUpperBound(1). If the array is resized, those maximums must change too, or a subscript
    ''' past the bounds throws IndexOutOfRangeException here.
    ''' </summary>
    Private Sub btnGetelement_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetelement.Click
        'This will get whatever is at the array subscripts.
        'You will tell it where to get the item by giving it two pieces of information.
        'These pieces of information are the row (dimension 1) and the column (dimension 2).
        'The easiest way I know of for you to do this is by using the numeric updown object.
        'First set the maximum value of the numericupdown object to the appropriate upper bound of the array.
        'Be sure and also set the minimum value to zero.
        'The nud will not ALLOW the user to enter subscripts that are outside the bounds of the array.

        'these are simply holding variables.  Not needed, but it keeps the code from looking like Russion gibberish
        'but because the nud object returns a decimal value, you have to convert it to an integer because the
        'array subscripts require integers.
        Dim intRow As Integer = Convert.ToInt32(nudDim1.Value)
        ' The designer leaves both controls at whole steps from 0, so the conversion never has a
        ' fraction to round.
        Dim intCol As Integer = Convert.ToInt32(nudDim2.Value)

        'Here is actually getting the item through the subscripts.
        Dim strTemp As String = my2DArray(intRow, intCol)

        'This is NOT necessary performing the array functionaility,
        'it will remind you of what your working with, though.
        MessageBox.Show("The value at position (" & nudDim1.Value.ToString & ", " & nudDim2.Value.ToString & ") is: " & strTemp)

    End Sub

    ''' <summary>
    ''' Scans row by row and stops at the first match, so when a value appears more than once only
    ''' the lowest row, then lowest column, is reported. An empty search box matches no cell and
    ''' ends with the not-found message.
    ''' </summary>
    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        'The whole idea of this is to search a two dimentional array
        'for a specific value
        'this will again require a nested loop because you can't search this 
        'type of array like you can a one dimentional array.

        'Outer loop starting with 0 for row
        For intRow = 0 To my2DArray.GetUpperBound(0)
            'Inner loop starting with 0 for column
            For intColumn = 0 To my2DArray.GetUpperBound(1)
                'now check to see if the value in the array is the value looking for.
                'if it is we can display a message and 
                'end both loops here with exit sub to exit the sub
                If my2DArray(intRow, intColumn) = txtSearchValue.Text Then
                    'if we get this far the value was found, display a message
                    MessageBox.Show(txtSearchValue.Text & " is in position (" & intRow.ToString & ", " & intColumn.ToString & ")")
                    'We also know that the value can not be in any more 
                    'than the one position.  Arrays will allow duplicates, though.
                    'exit the sub because we are done
                    Exit Sub
                End If
            Next
        Next

        'This line will be excuted if the value is not found in the
        'array.  Because if it was found, we would have exited the sub.
        MessageBox.Show(txtSearchValue.Text & " was not found in the array")
    End Sub
End Class
