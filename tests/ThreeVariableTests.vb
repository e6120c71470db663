''' <summary>
''' These tests cover the three-variable table. An exercise button sets the formula in Label13, and
''' a column is typed into DataGridView2. Button71 then grades the column whose 1-based number is in
''' TextBox12. A graded check, whether right or wrong, resets the typed column to zeros, while a
''' refused or pointless check leaves it untouched.
''' </summary>
Public Class ThreeVariableTests
    <Fact>
    Sub Exercise1IsGradedInTheColumnTyped()
        Dim f = Started()
        Dim g = f.DataGridView2
        Press(f.Button93)
        Assert.Equal("A v B v C", f.Label13.Text)
        ' Column 3 is the fourth column, so TextBox12 must hold "4" to grade it. The pattern
        ' 01111111 is A v B v C over the rows 000 to 111.
        Enter(g, 3, "01111111")
        ' An empty or "0" column number and one outside 1-10 are refused before any grading.
        For Each wrong In {"", "0", "11"}
            f.TextBox12.Text = wrong
            Press(f.Button71)
            Assert.True(f.Button93.Enabled, wrong)
            Assert.Equal("01111111", Column(g, 3))
        Next
        f.TextBox12.Text = "4"
        ' A cell that is not a number is a wrong answer, not a failure of the check.
        g.Rows(0).Cells(3).Value = "x"
        Press(f.Button71)
        Assert.True(f.Button93.Enabled)
        ' The wrong answer costs the typed column, which comes back as zeros.
        Assert.Equal("00000000", Column(g, 3))
        Enter(g, 3, "01111111")
        Press(f.Button71)
        Assert.Equal(Color.YellowGreen, f.Button93.BackColor)
        Assert.False(f.Button93.Enabled)
        ' A correct answer also clears the column and disables the exercise.
        Assert.Equal("00000000", Column(g, 3))
    End Sub

    <Fact>
    Sub AWrongColumnOrNoExerciseMarksNothing()
        Dim f = Started()
        Dim g = f.DataGridView2
        f.TextBox12.Text = "4"
        Enter(g, 3, "01111111")
        Press(f.Button71)
        ' With no exercise chosen, the check grades nothing and the typed values stay.
        Assert.Equal("01111111", Column(g, 3))

        Press(f.Button93)
        Enter(g, 3, "01111111")
        ' Column 5 is named while the answer sits in column 4. The exercise stays open, yet column
        ' 3 is still zeroed.
        f.TextBox12.Text = "5"
        Press(f.Button71)
        Assert.True(f.Button93.Enabled)
        Assert.Equal("00000000", Column(g, 3))
    End Sub

    <Fact>
    Sub ChoosingAnExerciseResetsTheTable()
        Dim f = Started()
        Dim g = f.DataGridView2
        Enter(g, 5, "11111111")
        ' Choosing an exercise zeroes answer columns beyond those the check reads, such as column
        ' 5 here.
        Press(f.Button92)
        Assert.Equal("A ^ B ^ C", f.Label13.Text)
        Assert.Equal("00000000", Column(g, 5))
        Enter(g, 5, "11111111")
        Press(f.Button73)
        Assert.Equal("-(A<->B)->C", f.Label13.Text)
        Assert.Equal("00000000", Column(g, 5))
    End Sub

    <Fact>
    Sub Exercise45IsGraded()
        Dim f = Started()
        Press(f.Button34)
        Assert.Equal("(A <-> B) ^ C", f.Label13.Text)
        ' (A <-> B) is true on rows 000, 001, 110 and 111, and C on odd rows, giving 01000001.
        Enter(f.DataGridView2, 3, "01000001")
        f.TextBox12.Text = "4"
        Press(f.Button71)
        Assert.Equal(Color.YellowGreen, f.Button34.BackColor)
        Assert.False(f.Button34.Enabled)
    End Sub

    <Fact>
    Sub HeaderButtonsCopyTheirBoxes()
        Dim f = Started()
        ' Each pair copies its box's text into the header of column 3 + k, so TextBox1 goes to
        ' column 3 and TextBox11 to column 9.
        Dim pairs = {(f.TextBox1, f.Button102), (f.TextBox4, f.Button103), (f.TextBox5, f.Button104), (f.TextBox6, f.Button105),
                     (f.TextBox7, f.Button106), (f.TextBox10, f.Button107), (f.TextBox11, f.Button108)}
        For k As Integer = 0 To pairs.Length - 1
            pairs(k).Item1.Text = "шаг " & k
            Press(pairs(k).Item2)
            Assert.Equal("шаг " & k, f.DataGridView2.Columns(3 + k).HeaderText)
        Next
    End Sub
End Class
