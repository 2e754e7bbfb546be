''' <summary>
''' Checks the form's multiplication chart by taking its numeric yellow and red buttons, splitting
''' the red ones into a top row and a left column of headers by position, and matching each
''' remaining cell to its nearest headers.
''' </summary>
Public Class ChartTests

    'Every cell of the chart shows its row times its column, read from the red header buttons on its row and above its column.
    <Fact>
    Public Sub EveryCellShowsItsRowTimesItsColumn()
        Using form As New timestables2.Form1()
            Dim chart = form.Controls.OfType(Of Button)().Where(Function(b) (b.BackColor = Color.Yellow OrElse b.BackColor = Color.Red) AndAlso IsNumeric(b.Text)).ToList()
            Dim headers = chart.Where(Function(b) b.BackColor = Color.Red).ToList()
            Dim top = headers.Min(Function(b) b.Top)
            Dim left = headers.Min(Function(b) b.Left)
            ' Red buttons within 10 pixels of the topmost header count as column headers.
            Dim columns = headers.Where(Function(b) b.Top < top + 10).ToList()
            Dim rows = headers.Where(Function(b) b.Left < left + 10).ToList()
            Dim cells = chart.Except(columns).Except(rows).ToList()
            Assert.Equal(12, columns.Count)
            Assert.Equal(12, rows.Count)
            Assert.Equal(144, cells.Count)
            ' Nearest header vertically gives the row and horizontally the column; mismatches are
            ' listed by name and text.
            Dim wrong = cells.Where(Function(c) CInt(c.Text) <> CInt(Nearest(rows, Function(b) Math.Abs(b.Top - c.Top)).Text) * CInt(Nearest(columns, Function(b) Math.Abs(b.Left - c.Left)).Text)).Select(Function(c) c.Name & " " & c.Text).ToList()
            Assert.Empty(wrong)
        End Using
    End Sub

    Private Shared Function Nearest(headers As List(Of Button), distance As Func(Of Button, Integer)) As Button
        ' On a tie the first header in list order wins, because OrderBy is stable.
        Return headers.OrderBy(distance).First()
    End Function

End Class
