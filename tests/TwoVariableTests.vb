''' <summary>
''' These tests cover the two-variable table. An exercise button sets the formula in Label10, the
''' helper-column headers and which columns are visible. Button70 then grades the visible columns of
''' DataGridView1 over the rows AB = 00, 01, 10, 11. A failed check zeroes the answer columns, and a
''' solved exercise is disabled and no longer graded.
''' </summary>
Public Class TwoVariableTests
    <Fact>
    Sub Exercise1IsGradedByItsTable()
        Dim f = Started()
        Dim g = f.DataGridView1
        Press(f.Button48)
        Assert.Equal("- A v B", f.Label10.Text)
        Assert.Equal("- A", g.Columns(2).HeaderText)
        Assert.Equal("- A v B", g.Columns(3).HeaderText)
        Assert.False(g.Columns(4).Visible)

        Enter(g, 2, "1100")
        Enter(g, 3, "1100")
        ' Column 3 is wrong in its last row. With -A = 1100 and B = 0101, -A v B is 1101, not
        ' 1100.
        Press(f.Button70)
        Assert.True(f.Button48.Enabled)
        ' The failed check zeroes the typed column.
        Assert.Equal("0000", Column(g, 3))

        Enter(g, 2, "1100")
        Enter(g, 3, "1101")
        Press(f.Button70)
        Assert.Equal(Color.YellowGreen, f.Button48.BackColor)
        Assert.False(f.Button48.Enabled)

        ' The exercise is done: checking again grades nothing and leaves the table alone.
        Enter(g, 2, "1111")
        Press(f.Button70)
        Assert.Equal("1111", Column(g, 2))

        ' A cell that is not a number is a wrong answer, not a failure of the check.
        Press(f.Button49)
        Enter(g, 2, "0011")
        g.Rows(0).Cells(2).Value = "x"
        Press(f.Button70)
        Assert.True(f.Button49.Enabled)
        Assert.Equal("0000", Column(g, 2))
    End Sub

    <Fact>
    Sub ExerciseButtonsSetTheirOwnLayout()
        Dim f = Started()
        Dim g = f.DataGridView1
        Press(f.Button59)
        Assert.Equal("- (- A v B)", f.Label10.Text)
        Assert.True(g.Columns(4).Visible)
        ' A <-> B is true where A equals B, so the rows read 1001. Only column 2 is graded.
        Press(f.Button67)
        Assert.Equal("A <-> B", g.Columns(2).HeaderText)
        Assert.False(g.Columns(3).Visible)
        Enter(g, 2, "1001")
        Press(f.Button70)
        Assert.False(f.Button67.Enabled)
    End Sub

    <Fact>
    Sub Exercise23ReadsFourColumns()
        Dim f = Started()
        Dim g = f.DataGridView1
        Press(f.Button121)
        Assert.Equal("- A -> - (A v B)", f.Label10.Text)
        Assert.Equal("- (A v B)", g.Columns(4).HeaderText)
        ' Four columns are read here, all for the rows 00 to 11. -A = 1100, A v B = 0111 and -(A v
        ' B) = 1000. The implication -A -> -(A v B) is false only in row 01, giving 1011.
        Assert.True(g.Columns(5).Visible)
        Enter(g, 2, "1100")
        Enter(g, 3, "0111")
        Enter(g, 4, "1000")
        Enter(g, 5, "1011")
        Press(f.Button70)
        Assert.False(f.Button121.Enabled)
    End Sub

    <Fact>
    Sub Exercise33UsesTheShefferStroke()
        Dim f = Started()
        Dim g = f.DataGridView1
        Press(f.Button121)
        ' Button16 hides column 5 again after Button121 showed it.
        Press(f.Button16)
        Assert.Equal("- A | (A <-> B)", f.Label10.Text)
        Assert.False(g.Columns(5).Visible)
        Enter(g, 2, "1100")
        Enter(g, 3, "1001")
        Enter(g, 4, "0111")
        ' -A | (A <-> B) is NAND of 1100 and 1001: it is 0 only in row 00, where both are 1, so it
        ' reads 0111, typed into column 4.
        Press(f.Button70)
        Assert.Equal(Color.YellowGreen, f.Button16.BackColor)
        Assert.False(f.Button16.Enabled)
    End Sub
End Class
