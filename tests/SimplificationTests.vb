Imports System.Reflection

''' <summary>
''' These tests cover the simplification exercises and drills. Each test opens a form with Started,
''' presses enabled buttons, types answers into TextBox2 and reads back colours, Enabled flags and
''' the question shown in Button8. Exercises and drills share Button8 as the question display, and
''' Button110 grades whichever of them was chosen last. Button9 grades only the drill on screen and
''' moves on to the next group. Drill answers are looked up in the form's private qwes and repl
''' arrays, so the tests stay valid whichever question a drill draws.
''' </summary>
Public Class SimplificationTests
    <Fact>
    Sub Exercise1IsGradedByItsAnswer()
        Dim f = Started()
        f.TextBox2.Text = "old"
        ' Choosing an exercise puts its question in Button8 and clears any earlier answer from
        ' TextBox2.
        Press(f.Button30)
        Assert.Equal("Av(A^B)", f.Button8.Text)
        Assert.Equal("", f.TextBox2.Text)
        f.TextBox2.Text = "AvB"
        Press(f.Button110)
        Assert.True(f.Button30.Enabled)
        ' Surrounding spaces do not count against an answer, so " A " passes where "AvB" failed.
        f.TextBox2.Text = " A "
        Press(f.Button110)
        Assert.Equal(Color.YellowGreen, f.Button30.BackColor)
        Assert.False(f.Button30.Enabled)
        ' Once the exercise is solved, Button8 is cleared.
        Assert.Equal("", f.Button8.Text)
    End Sub

    <Fact>
    Sub EveryExerciseButtonShowsItsLabel()
        Dim f = Started()
        Dim buttons = {f.Button30, f.Button31, f.Button32, f.Button28, f.Button29, f.Button27, f.Button26, f.Button25,
                       f.Button24, f.Button23, f.Button22, f.Button21, f.Button20, f.Button19, f.Button18}
        Dim questions = {f.Label37, f.Label38, f.Label39, f.Label40, f.Label41, f.Label42, f.Label43, f.Label44,
                         f.Label45, f.Label46, f.Label47, f.Label48, f.Label49, f.Label50, f.Label51}
        ' The answers line up by index with buttons and questions. The buttons are listed in
        ' exercise order, not in the order of their names, so buttons(k) is exercise k + 1.
        Dim answers = {"A", "0", "AvB", "BvA", "A", "Av-B", "A", "1", "AvB", "1", "BvA", "-BvA", "-AvB", "B", "1"}
        For k As Integer = 0 To 14
            Press(buttons(k))
            Assert.Equal(questions(k).Text, f.Button8.Text)
            f.TextBox2.Text = answers(k)
            Press(f.Button110)
            Assert.False(buttons(k).Enabled, "exercise " & (k + 1))
        Next
    End Sub

    <Fact>
    Sub ToolbarInsertsItsSignAtTheCaret()
        Dim f = Started()
        f.TextBox2.Text = "AB"
        ' The caret sits between A and B, so the "v" sign is inserted there, giving "AvB".
        f.TextBox2.SelectionStart = 1
        f.ToolStripButton18.PerformClick()
        Assert.Equal("AvB", f.TextBox2.Text)
        ' The caret has moved past the inserted "v" to position 2, so the next sign lands there,
        ' turning "AvB" into "AvAB".
        f.ToolStripButton4.PerformClick()
        Assert.Equal("AvAB", f.TextBox2.Text)
    End Sub

    ''' <summary>The answer the program keeps for the question shown in Button8, from group <paramref name="group"/>.</summary>
    Friend Shared Function AnswerShown(f As Form1, group As Integer) As String
        Dim flags = BindingFlags.NonPublic Or BindingFlags.Instance
        ' Both arrays are indexed (group, n), and only n from 1 to 10 is searched. A question
        ' matching none of these makes the helper throw instead of returning an answer.
        Dim qwes = CType(GetType(Form1).GetField("qwes", flags).GetValue(f), String(,))
        Dim repl = CType(GetType(Form1).GetField("repl", flags).GetValue(f), String(,))
        For n As Integer = 1 To 10
            If qwes(group, n) = f.Button8.Text Then Return repl(group, n)
        Next
        Throw New Xunit.Sdk.XunitException("no question of group " & group & " shown: " & f.Button8.Text)
    End Function

    <Fact>
    Sub DrillsMoveFromGroupToGroupUntilPraise()
        Dim f = Started()
        Press(f.Button1)
        Dim shown = f.Button8.Text
        f.TextBox2.Text = "wrong"
        ' A wrong answer keeps the same question on screen and leaves the drill Azure, meaning it
        ' is still open.
        Press(f.Button9)
        Assert.Equal(shown, f.Button8.Text)
        Assert.Equal(Color.Azure, f.Button1.BackColor)

        ' Drill 3 drawn and left open: Ввод checks drill 1, the one on screen.
        Press(f.Button3)
        Press(f.Button1)
        Assert.Equal(Color.Azure, f.Button3.BackColor)

        Dim drills = {f.Button1, f.Button2, f.Button3, f.Button4, f.Button5, f.Button6, f.Button7}
        ' After a correct answer, Button9 itself shows a question from the next group. That is why
        ' the loop presses no drill button, and why it depends on the groups being answered in
        ' order from 1 to 7.
        For group As Integer = 1 To 7
            Assert.Equal(Color.Azure, drills(group - 1).BackColor)
            f.TextBox2.Text = AnswerShown(f, group)
            Press(f.Button9)
            Assert.Equal(Color.Green, drills(group - 1).BackColor)
        Next
        ' The praise text appears only once all seven groups are Green.
        Assert.Equal("Молодец!", f.TextBox3.Text)
    End Sub

    <Fact>
    Sub ADrillIsAlsoGradedByTheCheckButton()
        Dim f = Started()
        Press(f.Button4)
        f.TextBox2.Text = AnswerShown(f, 4)
        ' Graded through Button110, a drill is marked YellowGreen and disabled, unlike the Green
        ' that Button9 gives.
        Press(f.Button110)
        Assert.Equal(Color.YellowGreen, f.Button4.BackColor)
        Assert.False(f.Button4.Enabled)
    End Sub

    <Fact>
    Sub Drills8To10DrawFromTheirGroups()
        Dim f = Started()
        ' Drills 8, 9 and 10 draw from groups 8, 9 and 10, which is what the 8 + k in AnswerShown
        ' relies on.
        Dim drills = {f.Button10, f.Button11, f.Button12}
        For k As Integer = 0 To 2
            Press(drills(k))
            f.TextBox2.Text = AnswerShown(f, 8 + k)
            Press(f.Button110)
            Assert.Equal(Color.YellowGreen, drills(k).BackColor)
            Assert.False(drills(k).Enabled)
        Next
    End Sub

    <Fact>
    Sub Drill10Question10TakesItsSimplifiedForm()
        Dim f = Started()
        ' An Azure drill keeps the question it holds: question 10 of group 10.
        GetType(Form1).GetField("i_qwes", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)(10) = 10
        f.Button12.BackColor = Color.Azure
        Press(f.Button12)
        Assert.Equal("-(A^-B^C)^(A^-C)", f.Button8.Text)
        ' The accepted answer is the simplified form of the question, not the question as shown.
        f.TextBox2.Text = "A^-C"
        Press(f.Button110)
        Assert.Equal(Color.YellowGreen, f.Button12.BackColor)
    End Sub
End Class
