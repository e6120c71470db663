' Runs a set of question drills on Form1, using each button's BackColor as its state: Green means
' solved and the click does nothing, Azure means active and keeps its current question, and any
' other colour makes the next click draw a new one. A drill click picks an index from 1 to 10 into
' i_qwes for its row, shows qwes(row, index) on Button8, stores repl(row, index) in rp, clears
' TextBox2 and records its code in num_qv4. Button9 works out which drill is active, checks
' TextBox2 against repl, turns that drill Green and opens the next one through its click handler.
' It shows praise once Buttons 1 to 7 all match g.
Imports System.ComponentModel
Imports System.Drawing.Color
Imports System.Drawing.Drawing2D
Imports System.Drawing
Partial Public Class Form1

    ''' <summary>
    ''' Columns, labels, picture boxes and buttons are declared WithEvents so that Handles clauses
    ''' elsewhere in Form1 can bind to their events.
    ''' </summary>
    Friend WithEvents Column23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents Button39 As System.Windows.Forms.Button
    Friend WithEvents Button40 As System.Windows.Forms.Button
    Friend WithEvents Button41 As System.Windows.Forms.Button
    Friend WithEvents Button42 As System.Windows.Forms.Button
    Friend WithEvents Button43 As System.Windows.Forms.Button
    Friend WithEvents Button44 As System.Windows.Forms.Button
    Friend WithEvents Button45 As System.Windows.Forms.Button
    Friend WithEvents Button46 As System.Windows.Forms.Button
    Friend WithEvents Button47 As System.Windows.Forms.Button
    Friend WithEvents Button129 As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label

#Region "Глобальные объявления"
#End Region

    ''' <summary>
    ''' Closes the whole application when d1 compares later than the parsed literal; otherwise it
    ''' replaces whatever PictureBox1 loaded with the embedded resource image.
    ''' </summary>
    Private Sub PictureBox1_LoadCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs) Handles PictureBox1.LoadCompleted
        If d1 > Date.Parse("10.01.2020") Then Application.Exit()
        PictureBox1.Image = My.Resources.основные_законы_алгебры
    End Sub 'Загрузка изображения

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The exit test needs all three parts of d1 to exceed their limits at once, since each And
        ' must be true.
        If d1.Year > 2019 And d1.Month > 2 And d1.Day > 28 Then Application.Exit()
        Randomize()
        ' Rnd() is in [0, 1), so Int(Rnd() * 10 + 1) falls in 1 to 10; for example, 0.37 gives
        ' 4.7, which truncates to 4. Here the draw runs before the Green test, so a click on an
        ' already solved Button1 still replaces i_qwes(1), although its question is not shown
        ' again.
        If Button1.BackColor <> Azure Then i_qwes(1) = Int(Rnd() * 10 + 1)
        If Button1.BackColor = Green Then
        Else
            Button1.BackColor = Azure
            Button8.Text = qwes(1, i_qwes(1))
            rp = repl(1, i_qwes(1))
            TextBox2.Text = ""
            ' 16 minus 15 gives 1, which tells Button9 to grade row 1 even if another drill button
            ' is also Azure.
            num_qv4 = 16
        End If
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click  'Кнопка Ввод
        ' The checks run in order and a later match overwrites an earlier one, so with several
        ' Azure buttons the highest numbered one is chosen. If none is Azure and num_qv4 is
        ' outside 16 to 22, i keeps whatever it held before.
        If Button1.BackColor = Azure Then i = 1
        If Button2.BackColor = Azure Then i = 2
        If Button3.BackColor = Azure Then i = 3
        If Button4.BackColor = Azure Then i = 4
        If Button5.BackColor = Azure Then i = 5
        If Button6.BackColor = Azure Then i = 6
        If Button7.BackColor = Azure Then i = 7
        ' The drill on screen wins over one left Azure behind it: Buttons 1 to 7 set num_qv4 to 16
        ' through 22 when they show their question.
        If num_qv4 >= 16 And num_qv4 <= 22 Then i = num_qv4 - 15
        Select Case i
            Case 1
                ' A wrong answer changes nothing: the drill stays Azure, keeps its question, and
                ' the typed text stays in TextBox2 for another try.
                If TextBox2.Text = repl(1, i_qwes(1)) Then
                    Button1.BackColor = Green
                    ' Calling Button2_Click directly moves the learner on. Because Button2 is not
                    ' yet Azure, that call draws a fresh question and sets num_qv4 to 17, so the
                    ' next Enter grades row 2. If Button2 is already Green, the call does nothing
                    ' and num_qv4 stays at 16.
                    Button2_Click(sender, e)
                End If
            Case 2
                If TextBox2.Text = repl(2, i_qwes(2)) Then
                    Button2.BackColor = Green
                    Button3_Click(sender, e)
                End If
            Case 3
                If TextBox2.Text = repl(3, i_qwes(3)) Then
                    Button3.BackColor = Green
                    Button4_Click(sender, e)
                End If
            Case 4
                If TextBox2.Text = repl(4, i_qwes(4)) Then
                    Button4.BackColor = Green
                    Button5_Click(sender, e)
                End If
            Case 5
                If TextBox2.Text = repl(5, i_qwes(5)) Then
                    Button5.BackColor = Green
                    Button6_Click(sender, e)
                End If
            Case 6
                If TextBox2.Text = repl(6, i_qwes(6)) Then
                    Button6.BackColor = Green
                    Button7_Click(sender, e)
                End If
            ' Row 7 is the last drill in the chain, so a correct answer here only turns Button7
            ' Green and opens nothing further.
            Case 7
                If TextBox2.Text = repl(7, i_qwes(7)) Then
                    Button7.BackColor = Green
                End If
        End Select
        ' Praise is checked after every answer, so the drills may be answered in any order.
        If Button1.BackColor = g And Button2.BackColor = g And Button3.BackColor = g And Button4.BackColor = g And Button5.BackColor = g And Button6.BackColor = g And Button7.BackColor = g Then
            TextBox3.Text = "Молодец!"
        End If
    End Sub

    ''' <summary>
    ''' Buttons 2 to 6 share the same pattern. A Green button is ignored. An Azure button re-shows
    ''' its current question without a new draw, so clicking it twice keeps, say, index 4 instead of
    ''' changing it. Any other colour draws a new index first.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If Button2.BackColor = Green Then
        Else
            Randomize()
            If Button2.BackColor <> Azure Then i_qwes(2) = Int(Rnd() * 10 + 1)
            Button2.BackColor = Azure
            Button8.Text = qwes(2, i_qwes(2))
            rp = repl(2, i_qwes(2))
            TextBox2.Text = ""
            ' Button9 turns 17 back into row 2 by subtracting 15.
            num_qv4 = 17
        End If
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If Button3.BackColor = Green Then
        Else
            Randomize()
            If Button3.BackColor <> Azure Then i_qwes(3) = Int(Rnd() * 10 + 1)
            Button3.BackColor = Azure
            Button8.Text = qwes(3, i_qwes(3))
            rp = repl(3, i_qwes(3))
            TextBox2.Text = ""
            ' 18 selects row 3 in Button9.
            num_qv4 = 18
        End If
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If Button4.BackColor = Green Then
        Else
            Randomize()
            If Button4.BackColor <> Azure Then i_qwes(4) = Int(Rnd() * 10 + 1)
            Button4.BackColor = Azure
            Button8.Text = qwes(4, i_qwes(4))
            rp = repl(4, i_qwes(4))
            TextBox2.Text = ""
            ' 19 selects row 4 in Button9.
            num_qv4 = 19
        End If
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        If Button5.BackColor = Green Then
        Else
            Randomize()
            If Button5.BackColor <> Azure Then i_qwes(5) = Int(Rnd() * 10 + 1)
            Button5.BackColor = Azure
            Button8.Text = qwes(5, i_qwes(5))
            rp = repl(5, i_qwes(5))
            TextBox2.Text = ""
            ' 20 selects row 5 in Button9.
            num_qv4 = 20
        End If
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        If Button6.BackColor = Green Then
        Else
            Randomize()
            If Button6.BackColor <> Azure Then i_qwes(6) = Int(Rnd() * 10 + 1)
            Button6.BackColor = Azure
            Button8.Text = qwes(6, i_qwes(6))
            rp = repl(6, i_qwes(6))
            TextBox2.Text = ""
            ' 21 selects row 6 in Button9.
            num_qv4 = 21
        End If
    End Sub

    ''' <summary>
    ''' Buttons 10 to 12 follow the same pattern, but they use question rows 8 to 10.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        If Button10.BackColor = Green Then
        Else
            Randomize()
            If Button10.BackColor <> Azure Then i_qwes(8) = Int(Rnd() * 10 + 1)
            Button10.BackColor = Azure
            Button8.Text = qwes(8, i_qwes(8))
            rp = repl(8, i_qwes(8))
            TextBox2.Text = ""
            ' 23 minus 15 is 8, which lies outside the 16 to 22 window that Button9 checks.
            ' Button9's Azure scan also covers only Buttons 1 to 7, so this row is not graded
            ' there.
            num_qv4 = 23
        End If
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        If Button11.BackColor = Green Then
        Else
            Randomize()
            If Button11.BackColor <> Azure Then i_qwes(9) = Int(Rnd() * 10 + 1)
            Button11.BackColor = Azure
            Button8.Text = qwes(9, i_qwes(9))
            rp = repl(9, i_qwes(9))
            TextBox2.Text = ""
            ' 24 matches the row 9 used by this button, offset by 15.
            num_qv4 = 24
        End If
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        If Button12.BackColor = Green Then
        Else
            Randomize()
            If Button12.BackColor <> Azure Then i_qwes(10) = Int(Rnd() * 10 + 1)
            Button12.BackColor = Azure
            Button8.Text = qwes(10, i_qwes(10))
            rp = repl(10, i_qwes(10))
            TextBox2.Text = ""
            ' 25 matches the row 10 used by this button, offset by 15.
            num_qv4 = 25
        End If
    End Sub

End Class
