''' <summary>
''' Drives the form's expression builder: each build fills TextBox13, presses Button109 and checks
''' DataGridView3 together with the count labels. Column contents are compared as strings of 0 and
''' 1, one character per row, and Headers joins the column titles. Each test starts from a form
''' returned by Started. Several tests build twice on one form to check that the second build
''' replaces the first.
''' </summary>
Public Class BuilderTests
    ''' <summary>
    ''' The text is set before the press, so the build reads the new expression from TextBox13.
    ''' </summary>
    Private Shared Function Build(f As Form1, expression As String) As DataGridView
        f.TextBox13.Text = expression
        Press(f.Button109)
        Return f.DataGridView3
    End Function

    ''' <summary>
    ''' The bound last is inclusive, so passing 5 joins six headers with "|".
    ''' </summary>
    Private Shared Function Headers(g As DataGridView, last As Integer) As String
        Dim s As New List(Of String)
        For c As Integer = 0 To last
            s.Add(g.Columns(c).HeaderText)
        Next
        Return String.Join("|", s)
    End Function

    <Fact>
    Sub BuildsOneColumnPerOperationAfterTheVariables()
        Dim f = Started()
        Dim g = Build(f, "(AvB)^-C")
        ' Rows count down with A changing fastest.
        Assert.Equal("10101010", Column(g, 0))
        Assert.Equal("11001100", Column(g, 1))
        Assert.Equal("11110000", Column(g, 2))
        ' The operation columns follow the three variables. The values show that D^E combines
        ' columns 3 and 4: 11101110 and 00001111 give 00001110.
        Assert.Equal("A|B|C|AvB|-C|D^E", Headers(g, 5))
        Assert.Equal("11101110", Column(g, 3))
        Assert.Equal("00001111", Column(g, 4))
        Assert.Equal("00001110", Column(g, 5))
        Assert.Equal("Количество логических переменных  3", f.Label31.Text)
        Assert.Equal("Количество логических операций  3", f.Label32.Text)
        Assert.Equal("Количество левых скобок  1", f.Label33.Text)
        Assert.Equal("Количество правых скобок  1", f.Label34.Text)
        Assert.Equal("Переменные:  A B C", f.Label35.Text)
        Assert.Equal("Операции:  - ^ v", f.Label36.Text)
        ' In "(AvB)^-C" the bracket pair sits at positions 1 and 5, counting from 1, and the
        ' remaining slots stay 0.
        Assert.Equal("Скобки:  1 5 0 0 0 0 0 0 0 0", f.Label93.Text)
        Assert.True(g.Rows(0).Cells(0).ReadOnly)
    End Sub

    <Fact>
    Sub ASecondExpressionStartsClean()
        Dim f = Started()
        Build(f, "(AvB)^-C")
        Dim g = Build(f, "-(A^B)")
        ' Two variables give 4 rows, so none of the previous expression's 8 rows remain.
        Assert.Equal(4, g.Rows.Count)
        Assert.Equal("A|B|A^B|-D", Headers(g, 3))
        Assert.Equal("0001", Column(g, 2))
        Assert.Equal("1110", Column(g, 3))
        Assert.Equal("Скобки:  2 6 0 0 0 0 0 0 0 0", f.Label93.Text)
    End Sub

    <Fact>
    Sub BinaryOperationsOfTwoVariables()
        Dim f = Started()
        Dim g = Build(f, "A>B")
        ' The rows run (A,B) = 11, 01, 10, 00. A>B is therefore 1101, false only when A=1 and B=0,
        ' and A=B is 1001.
        Assert.Equal("1101", Column(g, 2))
        g = Build(f, "A=B")
        Assert.Equal("1001", Column(g, 2))
    End Sub

    <Fact>
    Sub ARejectedExpressionComputesNoResult()
        Dim f = Started()
        ' No variable, no operation, two variables side by side: each stops before the table.
        For Each bad In {"-()", "A", "ABvC"}
            ' A valid build comes first, so a count of zero rows shows that the rejection cleared
            ' the table.
            Build(f, "AvB")
            Assert.Equal(0, Build(f, bad).Rows.Count)
        Next

        ' An unclosed bracket is still built: the variable columns get values, but the result
        ' column stays empty.
        Dim g = Build(f, "(AvB")
        Assert.Equal("Количество левых скобок  1", f.Label33.Text)
        Assert.Equal("Количество правых скобок  0", f.Label34.Text)
        Assert.Equal("0011", Column(g, 0))
        Assert.Equal("", Column(g, 2))
    End Sub

    <Fact>
    Sub ToolbarInsertsItsSignAtTheCaret()
        Dim f = Started()
        f.TextBox13.Text = "AB"
        ' Each toolbar sign lands at the caret, and the caret moves past it: "v" goes in at 1,
        ' then "(" at 2 and "C" at 3.
        f.TextBox13.SelectionStart = 1
        f.ToolStripButton11.PerformClick()
        Assert.Equal("AvB", f.TextBox13.Text)
        f.ToolStripButton7.PerformClick()
        f.ToolStripButton3.PerformClick()
        Assert.Equal("Av(CB", f.TextBox13.Text)
    End Sub

    <Fact>
    Sub RenameButtonsNameTheResultColumns()
        Dim f = Started()
        Build(f, "AvB")
        f.TextBox20.Text = "A или B"
        Press(f.Button118)
        Assert.Equal("A или B", f.DataGridView3.Columns(2).HeaderText)
        ' With three variables in columns 0 to 2, column 4 is the second operation column.
        Build(f, "-AvC^B")
        f.TextBox19.Text = "X"
        Press(f.Button117)
        Assert.Equal("X", f.DataGridView3.Columns(4).HeaderText)
    End Sub
End Class
