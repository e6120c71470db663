' Grades one answer column of DataGridView2 against a fixed expected column chosen by the task
' number held in num_job2. Button71_Click reads a 1-based column number from TextBox12, checks
' that it lies between 1 and 10, and stores it 0-based in n_result. A Select Case on num_job2 then
' picks one of 45 expected eight-value patterns for rows 0 to 7. On a full match, that task's
' button turns YellowGreen and is disabled, and num_job2 drops to 0, so a further click reaches
' Case Else until num_job2 holds 1 to 45 again. InactGrid2 is called after every graded case,
' whether or not the column matched.
Imports System.Math
Partial Public Class Form1

    ''' <summary>
    ''' The 0-based index of the result column that Button71 grades.
    ''' </summary>
    Dim n_result As Integer

    ''' <summary>
    ''' The handler runs two input checks and then one grading pass. The shown code gives no
    ''' feedback for a mismatch; only a match changes the task's button. Each comparison in a case
    ''' reads the same column index n_result, so the chosen column must exist in every one of rows 0
    ''' to 7.
    ''' </summary>
    Private Sub Button71_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button71.Click
        ' Or evaluates both sides. The text test is exact, so entries such as "00", " 0" or "abc"
        ' pass this test. Val turns each of them into 0, and the range check below rejects them
        ' with the second message.
        If TextBox12.Text = "" Or TextBox12.Text = "0" Then
            MsgBox("Введите номер результирующего столбца", MsgBoxStyle.DefaultButton2, "Сообщение об ошибке1")
        Else
            ' Val reads the leading number and ignores the rest: "4x" gives 4 and passes, while
            ' "11", "-2" and "0.5" fail. Both messages ask for the same thing and differ only in
            ' their caption, which shows which check stopped the input.
            If Val(TextBox12.Text) < 1 Or Val(TextBox12.Text) > 10 Then
                MsgBox("Введите номер результирующего столбца", MsgBoxStyle.DefaultButton2, "Сообщение об ошибке2")
            Else
                ' Val returns a Double, so a fractional entry is rounded on the implicit
                ' conversion to Integer. For example, "2.7" gives 1.7, which becomes 2 and grades
                ' the third column. An entry of 10 gives index 9, so the grid needs at least ten
                ' columns for every accepted number to name a cell.
                n_result = Val(TextBox12.Text) - 1

                ' Only InvalidCastException is caught. Any other exception raised while reading
                ' the grid, such as an index past the last row or column, leaves the handler
                ' without the InactGrid2 call.
                Try
                    ' Each case from 1 to 45 names one expected pattern and one button to mark.
                    ' The value 0 is what every successful case writes back, and it has no case of
                    ' its own.
                    Select Case num_job2
                        'задание 1
                        Case 1
                            With DataGridView2
                                ' Rows 0 to 7 hold the eight input combinations of a three-variable
                                ' table, so the grid needs at least eight rows. Cell values are
                                ' Object, so each comparison is late bound. A numeric string such as
                                ' "1" equals 1, a value of Nothing counts as 0, and text that is not a
                                ' number throws InvalidCastException, which the Catch below takes as
                                ' a wrong answer. And does not short-circuit, so all eight cells are
                                ' read even after the first mismatch.
                                If .Rows(0).Cells(n_result).Value = 0 And .Rows(1).Cells(n_result).Value = 1 And .Rows(2).Cells(n_result).Value = 1 And .Rows(3).Cells(n_result).Value = 1 And .Rows(4).Cells(n_result).Value = 1 And .Rows(5).Cells(n_result).Value = 1 And .Rows(6).Cells(n_result).Value = 1 And .Rows(7).Cells(n_result).Value = 1 Then
                                    ' YellowGreen is the only visible sign of a pass. Disabling
                                    ' the button keeps it from raising Click again.
                                    Button93.BackColor = Color.YellowGreen  'выполняем при условии
                                    Button93.Enabled = False
                                    ' With num_job2 back at 0, pressing Button71 again reaches
                                    ' Case Else instead of regrading the same task.
                                    num_job2 = 0
                                End If
                            End With
                            ' This call sits outside the If, so it runs after a match and after a
                            ' mismatch alike. On a match, num_job2 has already been set to 0 when
                            ' it runs.
                            InactGrid2()
                        Case 2
                            With DataGridView2
                                ' Read top-down from row 0, the expected column is 00000001, so
                                ' only row 7 holds 1. For example, a column ending in 2 fails at
                                ' row 7, because 2 equals neither 0 nor 1; nothing is marked, and
                                ' only InactGrid2 runs. Case 18 expects this same pattern.
                                If .Rows(0).Cells(n_result).Value = 0 And .Rows(1).Cells(n_result).Value = 0 And .Rows(2).Cells(n_result).Value = 0 And .Rows(3).Cells(n_result).Value = 0 And .Rows(4).Cells(n_result).Value = 0 And .Rows(5).Cells(n_result).Value = 0 And .Rows(6).Cells(n_result).Value = 0 And .Rows(7).Cells(n_result).Value = 1 Then
                                    Button92.BackColor = Color.YellowGreen  'выполняем при условии
                                    Button92.Enabled = False
                                    num_job2 = 0
                                End If
                            End With
                            InactGrid2()
                        Case 3
                            With DataGridView2
                                ' Expected column 00011111: rows 0 to 2 hold 0 and rows 3 to 7
                                ' hold 1. A single differing row leaves Button91 unchanged.
                                If .Rows(0).Cells(n_result).Value = 0 And .Rows(1).Cells(n_result).Value = 0 And .Rows(2).Cells(n_result).Value = 0 And .Rows(3).Cells(n_result).Value = 1 And .Rows(4).Cells(n_result).Value = 1 And .Rows(5).Cells(n_result).Value = 1 And .Rows(6).Cells(n_result).Value = 1 And .Rows(7).Cells(n_result).Value = 1 Then
                                    Button91.BackColor = Color.YellowGreen  'выполняем при условии
                                    Button91.Enabled = False
                                    num_job2 = 0
                                End If
                            End With
                            InactGrid2()
                        Case 4
                            With DataGridView2
                                ' Expected column 10101011: the values alternate from row 0 to row
                                ' 6, and row 7 breaks the alternation with a second 1. Case 35
                                ' expects the same eight values.
                                If .Rows(0).Cells(n_result).Value = 1 And .Rows(1).Cells(n_result).Value = 0 And .Rows(2).Cells(n_result).Value = 1 And .Rows(3).Cells(n_result).Value = 0 And .Rows(4).Cells(n_result).Value = 1 And .Rows(5).Cells(n_result).Value = 0 And .Rows(6).Cells(n_result).Value = 1 And .Rows(7).Cells(n_result).Value = 1 Then
                                    Button90.BackColor = Color.YellowGreen  'выполняем при условии
                                    Button90.Enabled = False
                                    num_job2 = 0
                                End If
                            End With
                            InactGrid2()
                        Case 5
                            With DataGridView2
                                ' Expected column 11010101. Apart from row 1, it is the
                                ' one's-complement of case 4's column, so the two tasks cannot
                                ' both pass with the same filled column.
                                If .Rows(0).Cells(n_result).Value = 1 And .Rows(1).Cells(n_result).Value = 1 And .Rows(2).Cells(n_result).Value = 0 And .Rows(3).Cells(n_result).Value = 1 And .Rows(4).Cells(n_result).Value = 0 And .Rows(5).Cells(n_result).Value = 1 And .Rows(6).Cells(n_result).Value = 0 And .Rows(7).Cells(n_result).Value = 1 Then
                                    Button89.BackColor = Color.YellowGreen  'выполняем при условии
                                    Button89.Enabled = False
                                    num_job2 = 0
                                End If
                            End With
                            InactGrid2()
                        Case 6
                            With DataGridView2
                                ' Expected column 01010100: odd rows 1, 3 and 5 hold 1, and row 7,
                                ' although odd, holds 0.
                                If .Rows(0).Cells(n_result).Value = 0 And .Rows(1).Cells(n_result).Value = 1 And .Rows(2).Cells(n_result).Value = 0 And .Rows(3).Cells(n_result).Value = 1 And .Rows(4).Cells(n_result).Value = 0 And .Rows(5).Cells(n_result).Value = 1 And .Rows(6).Cells(n_result).Value = 0 And .Rows(7).Cells(n_result).Value = 0 Then
                                    Button88.BackColor = Color.YellowGreen  'выполняем при условии
                                    Button88.Enabled = False
                                    num_job2 = 0
                                End If
                            End With
                            InactGrid2()
                        Case 7
                            With DataGridView2
                                ' Expected column 11111011, so row 5 is the only 0. A column of
                                ' all ones fails at row 5 alone.
                                If .Rows(0).Cells(n_result).Value = 1 And .Rows(1).Cells(n_result).Value = 1 And .Rows(2).Cells(n_result).Value = 1 And .Rows(3).Cells(n_result).Value = 1 And .Rows(4).Cells(n_result).Value = 1 And .Rows(5).Cells(n_result).Value = 0 And .Rows(6).Cells(n_result).Value = 1 And .Rows(7).Cells(n_result).Value = 1 Then
                                    Button87.BackColor = Color.YellowGreen  'выполняем при условии
                                    Button87.Enabled = False
                                    num_job2 = 0
                                End If
                            End With
                            InactGrid2()
                        Case 8
                            With DataGridView2
                                ' Expected column 10001111: row 0 and rows 4 to 7 hold 1, and rows
                                ' 1 to 3 hold 0.
                                If .Rows(0).Cells(n_result).Value = 1 And .Rows(1).Cells(n_result).Value = 0 And .Rows(2).Cells(n_result).Value = 0 And .Rows(3).Cells(n_result).Value = 0 And .Rows(4).Cells(n_result).Value = 1 And .Rows(5).Cells(n_result).Value = 1 And .Rows(6).Cells(n_result).Value = 1 And .Rows(7).Cells(n_result).Value = 1 Then
                                    Button86.BackColor = Color.YellowGreen  'выполняем при условии
                                    Button86.Enabled = False
                                    num_job2 = 0
                                End If
                            End With
                            InactGrid2()
                        Case 9
                            With DataGridView2
                                ' Expected column 00001110: only rows 4, 5 and 6 hold 1. Row 7
                                ' must be 0, so 00001111 does not pass.
                                If .Rows(0).Cells(n_result).Value = 0 And .Rows(1).Cells(n_result).Value = 0 And .Rows(2).Cells(n_result).Value = 0 And .Rows(3).Cells(n_result).Value = 0 And .Rows(4).Cells(n_result).Value = 1 And .Rows(5).Cells(n_result).Value = 1 And .Rows(6).Cells(n_result).Value = 1 And .Rows(7).Cells(n_result).Value = 0 Then
                                    Button85.BackColor = Color.YellowGreen  'выполняем при условии
                                    Button85.Enabled = False
                                    num_job2 = 0
                                End If
                            End With
                            InactGrid2()
                        Case 10
                            With DataGridView2
                                ' Expected column 00001000, so row 4 is the only 1. Case 24 has
                                ' the same shape with the 1 at row 3.
                                If .Rows(0).Cells(n_result).Value = 0 And .Rows(1).Cells(n_result).Value = 0 And .Rows(2).Cells(n_result).Value = 0 And .Rows(3).Cells(n_result).Value = 0 And .Rows(4).Cells(n_result).Value = 1 And .Rows(5).Cells(n_result).Value = 0 And .Rows(6).Cells(n_result).Value = 0 And .Rows(7).Cells(n_result).Value = 0 Then
                                    Button84.BackColor = Color.YellowGreen  'выполняем при условии
                                    Button84.Enabled = False
                                    num_job2 = 0
                                End If
                            End With
                            InactGrid2()
                        Case 11
                            With DataGridView2
                                ' Expected column 10111010, with 0 at rows 1, 5 and 7. Case 17
                                ' expects the same pattern, so one filled column satisfies either
                                ' task number.
                                If .Rows(0).Cells(n_result).Value = 1 And .Rows(1).Cells(n_result).Value = 0 And .Rows(2).Cells(n_result).Value = 1 And .Rows(3).Cells(n_result).Value = 1 And .Rows(4).Cells(n_result).Value = 1 And .Rows(5).Cells(n_result).Value = 0 And .Rows(6).Cells(n_result).Value = 1 And .Rows(7).Cells(n_result).Value = 0 Then
                                    Button83.BackColor = Color.YellowGreen  'выполняем при условии
                                    Button83.Enabled = False
                                    num_job2 = 0
                                End If
                            End With
                            InactGrid2()
                        Case 12
                            With DataGridView2
                                ' Expected column 00010101: rows 3, 5 and 7 hold 1. Case 14
                                ' compares against the identical pattern.
                                If .Rows(0).Cells(n_result).Value = 0 And .Rows(1).Cells(n_result).Value = 0 And .Rows(2).Cells(n_result).Value = 0 And .Rows(3).Cells(n_result).Value = 1 And .Rows(4).Cells(n_result).Value = 0 And .Rows(5).Cells(n_result).Value = 1 And .Rows(6).Cells(n_result).Value = 0 And .Rows(7).Cells(n_result).Value = 1 Then
                                    Button82.BackColor = Color.YellowGreen  'выполняем при условии
                                    Button82.Enabled = False
                                    num_job2 = 0
                                End If
                            End With
                            InactGrid2()
                        Case 13
                            With DataGridView2
                                ' Expected column 11111000: rows 0 to 4 hold 1 and rows 5 to 7
                                ' hold 0.
                                If .Rows(0).Cells(n_result).Value = 1 And .Rows(1).Cells(n_result).Value = 1 And .Rows(2).Cells(n_result).Value = 1 And .Rows(3).Cells(n_result).Value = 1 And .Rows(4).Cells(n_result).Value = 1 And .Rows(5).Cells(n_result).Value = 0 And .Rows(6).Cells(n_result).Value = 0 And .Rows(7).Cells(n_result).Value = 0 Then
                                    Button81.BackColor = Color.YellowGreen  'выполняем при условии
                                    Button81.Enabled = False
                                    num_job2 = 0
                                End If
                            End With
                            InactGrid2()
                        Case 14
                            With DataGridView2
                                ' Expected column 00010101, the same eight values as case 12. Only
                                ' the button marked on a match differs, Button80 here.
                                If .Rows(0).Cells(n_result).Value = 0 And .Rows(1).Cells(n_result).Value = 0 And .Rows(2).Cells(n_result).Value = 0 And .Rows(3).Cells(n_result).Value = 1 And .Rows(4).Cells(n_result).Value = 0 And .Rows(5).Cells(n_result).Value = 1 And .Rows(6).Cells(n_result).Value = 0 And .Rows(7).Cells(n_result).Value = 1 Then
                                    Button80.BackColor = Color.YellowGreen  'выполняем при условии
                                    Button80.Enabled = False
                                    num_job2 = 0
                                End If
                            End With
                            InactGrid2()
                        Case 15
                            With DataGridView2
                                ' Expected column 00001011: rows 4, 6 and 7 hold 1. A column with
                                ' row 5 set to 1 fails on that row alone.
                                If .Rows(0).Cells(n_result).Value = 0 And .Rows(1).Cells(n_result).Value = 0 And .Rows(2).Cells(n_result).Value = 0 And .Rows(3).Cells(n_result).Value = 0 And .Rows(4).Cells(n_result).Value = 1 And .Rows(5).Cells(n_result).Value = 0 And .Rows(6).Cells(n_result).Value = 1 And .Rows(7).Cells(n_result).Value = 1 Then
                                    Button79.BackColor = Color.YellowGreen  'выполняем при условии
                                    Button79.Enabled = False
                                    num_job2 = 0
                                End If
                            End With
                            InactGrid2()
                        Case 16
                            With DataGridView2
                                ' Expected column 10101000: rows 0, 2 and 4 hold 1, and rows 5 to
                                ' 7 are all 0.
                                If .Rows(0).Cells(n_result).Value = 1 And .Rows(1).Cells(n_result).Value = 0 And .Rows(2).Cells(n_result).Value = 1 And .Rows(3).Cells(n_result).Value = 0 And .Rows(4).Cells(n_result).Value = 1 And .Rows(5).Cells(n_result).Value = 0 And .Rows(6).Cells(n_result).Value = 0 And .Rows(7).Cells(n_result).Value = 0 Then
                                    Button78.BackColor = Color.YellowGreen  'выполняем при условии
                                    Button78.Enabled = False
                                    num_job2 = 0
                                End If
                            End With
                            InactGrid2()
                        Case 17
                            With DataGridView2
                                ' Expected column 10111010, identical to case 11. The match marks
                                ' Button77.
                                If .Rows(0).Cells(n_result).Value = 1 And .Rows(1).Cells(n_result).Value = 0 And .Rows(2).Cells(n_result).Value = 1 And .Rows(3).Cells(n_result).Value = 1 And .Rows(4).Cells(n_result).Value = 1 And .Rows(5).Cells(n_result).Value = 0 And .Rows(6).Cells(n_result).Value = 1 And .Rows(7).Cells(n_result).Value = 0 Then
                                    Button77.BackColor = Color.YellowGreen  'выполняем при условии
                                    Button77.Enabled = False
                                    num_job2 = 0
                                End If
                            End With
                            InactGrid2()
                        Case 18
                            With DataGridView2
                                ' Expected column 00000001, identical to case 2. A column with any
                                ' 1 above row 7 fails.
                                If .Rows(0).Cells(n_result).Value = 0 And .Rows(1).Cells(n_result).Value = 0 And .Rows(2).Cells(n_result).Value = 0 And .Rows(3).Cells(n_result).Value = 0 And .Rows(4).Cells(n_result).Value = 0 And .Rows(5).Cells(n_result).Value = 0 And .Rows(6).Cells(n_result).Value = 0 And .Rows(7).Cells(n_result).Value = 1 Then
                                    Button76.BackColor = Color.YellowGreen  'выполняем при условии
                                    Button76.Enabled = False
                                    num_job2 = 0
                                End If
                            End With
                            InactGrid2()
                        Case 19
                            With DataGridView2
                                ' Expected column 10100010: rows 0, 2 and 6 hold 1 and the other
                                ' five rows hold 0. Case 22 ends the first run of buttons, which
                                ' counts down from Button93; from case 23 the numbering runs
                                ' upward from Button94.
                                If .Rows(0).Cells(n_result).Value = 1 And .Rows(1).Cells(n_result).Value = 0 And .Rows(2).Cells(n_result).Value = 1 And .Rows(3).Cells(n_result).Value = 0 And .Rows(4).Cells(n_result).Value = 0 And .Rows(5).Cells(n_result).Value = 0 And .Rows(6).Cells(n_result).Value = 1 And .Rows(7).Cells(n_result).Value = 0 Then
                                    Button75.BackColor = Color.YellowGreen  'выполняем при условии
                                    Button75.Enabled = False
                                    num_job2 = 0
                                End If
                            End With
                            InactGrid2()
                        Case 20
                            With DataGridView2
                                ' Expected column 01101001: rows 1, 2, 4 and 7 hold 1. Cases 32,
                                ' 33 and 43 expect exactly this column too, so four task numbers
                                ' share one answer.
                                If .Rows(0).Cells(n_result).Value = 0 And .Rows(1).Cells(n_result).Value = 1 And .Rows(2).Cells(n_result).Value = 1 And .Rows(3).Cells(n_result).Value = 0 And .Rows(4).Cells(n_result).Value = 1 And .Rows(5).Cells(n_result).Value = 0 And .Rows(6).Cells(n_result).Value = 0 And .Rows(7).Cells(n_result).Value = 1 Then
                                    Button74.BackColor = Color.YellowGreen  'выполняем при условии
                                    Button74.Enabled = False
                                    num_job2 = 0
                                End If
                            End With
                            InactGrid2()
                        Case 21
                            With DataGridView2
                                ' Expected column 11010111, with 0 only at rows 2 and 4. Case 26
                                ' uses the same pattern.
                                If .Rows(0).Cells(n_result).Value = 1 And .Rows(1).Cells(n_result).Value = 1 And .Rows(2).Cells(n_result).Value = 0 And .Rows(3).Cells(n_result).Value = 1 And .Rows(4).Cells(n_result).Value = 0 And .Rows(5).Cells(n_result).Value = 1 And .Rows(6).Cells(n_result).Value = 1 And .Rows(7).Cells(n_result).Value = 1 Then
                                    Button73.BackColor = Color.YellowGreen  'выполняем при условии
                                    Button73.Enabled = False
                                    num_job2 = 0
                                End If
                            End With
                            InactGrid2()
                        Case 22
                            With DataGridView2
                                ' Expected column 01011001: rows 1, 3, 4 and 7 hold 1. Case 36
                                ' checks the same eight values.
                                If .Rows(0).Cells(n_result).Value = 0 And .Rows(1).Cells(n_result).Value = 1 And .Rows(2).Cells(n_result).Value = 0 And .Rows(3).Cells(n_result).Value = 1 And .Rows(4).Cells(n_result).Value = 1 And .Rows(5).Cells(n_result).Value = 0 And .Rows(6).Cells(n_result).Value = 0 And .Rows(7).Cells(n_result).Value = 1 Then
                                    Button72.BackColor = Color.YellowGreen  'выполняем при условии
                                    Button72.Enabled = False
                                    num_job2 = 0
                                End If
                            End With
                            InactGrid2()
                        Case 23
                            With DataGridView2
                                ' Expected column 01010110: rows 1, 3, 5 and 6 hold 1. From this
                                ' case the marked buttons run upward, Button94 here through
                                ' Button101 at case 30.
                                If .Rows(0).Cells(n_result).Value = 0 And .Rows(1).Cells(n_result).Value = 1 And .Rows(2).Cells(n_result).Value = 0 And .Rows(3).Cells(n_result).Value = 1 And .Rows(4).Cells(n_result).Value = 0 And .Rows(5).Cells(n_result).Value = 1 And .Rows(6).Cells(n_result).Value = 1 And .Rows(7).Cells(n_result).Value = 0 Then
                                    Button94.BackColor = Color.YellowGreen  'выполняем при условии
                                    Button94.Enabled = False
                                    num_job2 = 0
                                End If
                            End With
                            InactGrid2()
                        Case 24
                            With DataGridView2
                                ' Expected column 00010000, so row 3 is the only 1. Any other
                                ' single 1 fails.
                                If .Rows(0).Cells(n_result).Value = 0 And .Rows(1).Cells(n_result).Value = 0 And .Rows(2).Cells(n_result).Value = 0 And .Rows(3).Cells(n_result).Value = 1 And .Rows(4).Cells(n_result).Value = 0 And .Rows(5).Cells(n_result).Value = 0 And .Rows(6).Cells(n_result).Value = 0 And .Rows(7).Cells(n_result).Value = 0 Then
                                    Button95.BackColor = Color.YellowGreen  'выполняем при условии
                                    Button95.Enabled = False
                                    num_job2 = 0
                                End If
                            End With
                            InactGrid2()
                        Case 25
                            With DataGridView2
                                ' Expected column 01000001: only rows 1 and 7 hold 1. Case 45
                                ' expects the same column.
                                If .Rows(0).Cells(n_result).Value = 0 And .Rows(1).Cells(n_result).Value = 1 And .Rows(2).Cells(n_result).Value = 0 And .Rows(3).Cells(n_result).Value = 0 And .Rows(4).Cells(n_result).Value = 0 And .Rows(5).Cells(n_result).Value = 0 And .Rows(6).Cells(n_result).Value = 0 And .Rows(7).Cells(n_result).Value = 1 Then
                                    Button96.BackColor = Color.YellowGreen  'выполняем при условии
                                    Button96.Enabled = False
                                    num_job2 = 0
                                End If
                            End With
                            InactGrid2()
                        Case 26
                            With DataGridView2
                                ' Expected column 11010111, the same as case 21. A matching column
                                ' therefore passes whichever of the two task numbers num_job2
                                ' holds.
                                If .Rows(0).Cells(n_result).Value = 1 And .Rows(1).Cells(n_result).Value = 1 And .Rows(2).Cells(n_result).Value = 0 And .Rows(3).Cells(n_result).Value = 1 And .Rows(4).Cells(n_result).Value = 0 And .Rows(5).Cells(n_result).Value = 1 And .Rows(6).Cells(n_result).Value = 1 And .Rows(7).Cells(n_result).Value = 1 Then
                                    Button97.BackColor = Color.YellowGreen  'выполняем при условии
                                    Button97.Enabled = False
                                    num_job2 = 0
                                End If
                            End With
                            InactGrid2()
                        Case 27
                            With DataGridView2
                                ' Expected column 10011010: rows 0, 3, 4 and 6 hold 1 and rows 1,
                                ' 2, 5 and 7 hold 0.
                                If .Rows(0).Cells(n_result).Value = 1 And .Rows(1).Cells(n_result).Value = 0 And .Rows(2).Cells(n_result).Value = 0 And .Rows(3).Cells(n_result).Value = 1 And .Rows(4).Cells(n_result).Value = 1 And .Rows(5).Cells(n_result).Value = 0 And .Rows(6).Cells(n_result).Value = 1 And .Rows(7).Cells(n_result).Value = 0 Then
                                    Button98.BackColor = Color.YellowGreen  'выполняем при условии
                                    Button98.Enabled = False
                                    num_job2 = 0
                                End If
                            End With
                            InactGrid2()
                        Case 28
                            With DataGridView2
                                ' Expected column 10111110, so rows 1 and 7 are the only zeros.
                                ' Case 30 repeats this pattern.
                                If .Rows(0).Cells(n_result).Value = 1 And .Rows(1).Cells(n_result).Value = 0 And .Rows(2).Cells(n_result).Value = 1 And .Rows(3).Cells(n_result).Value = 1 And .Rows(4).Cells(n_result).Value = 1 And .Rows(5).Cells(n_result).Value = 1 And .Rows(6).Cells(n_result).Value = 1 And .Rows(7).Cells(n_result).Value = 0 Then
                                    Button99.BackColor = Color.YellowGreen  'выполняем при условии
                                    Button99.Enabled = False
                                    num_job2 = 0
                                End If
                            End With
                            InactGrid2()
                        Case 29
                            With DataGridView2
                                ' Expected column 00100000, so row 2 is the only 1. Case 41 is its
                                ' one's-complement, with row 2 as the only 0.
                                If .Rows(0).Cells(n_result).Value = 0 And .Rows(1).Cells(n_result).Value = 0 And .Rows(2).Cells(n_result).Value = 1 And .Rows(3).Cells(n_result).Value = 0 And .Rows(4).Cells(n_result).Value = 0 And .Rows(5).Cells(n_result).Value = 0 And .Rows(6).Cells(n_result).Value = 0 And .Rows(7).Cells(n_result).Value = 0 Then
                                    Button100.BackColor = Color.YellowGreen  'выполняем при условии
                                    Button100.Enabled = False
                                    num_job2 = 0
                                End If
                            End With
                            InactGrid2()
                        Case 30
                            With DataGridView2
                                ' Expected column 10111110, matching case 28 value for value. The
                                ' success path marks Button101, the last of the upward run.
                                If .Rows(0).Cells(n_result).Value = 1 And .Rows(1).Cells(n_result).Value = 0 And .Rows(2).Cells(n_result).Value = 1 And .Rows(3).Cells(n_result).Value = 1 And .Rows(4).Cells(n_result).Value = 1 And .Rows(5).Cells(n_result).Value = 1 And .Rows(6).Cells(n_result).Value = 1 And .Rows(7).Cells(n_result).Value = 0 Then
                                    Button101.BackColor = Color.YellowGreen  'выполняем при условии
                                    Button101.Enabled = False
                                    num_job2 = 0
                                End If
                            End With
                            InactGrid2()
                        Case 31
                            With DataGridView2
                                ' Expected column 01101010: rows 1, 2, 4 and 6 hold 1. It differs
                                ' from case 20 only in rows 6 and 7. Button129 stands alone here;
                                ' from case 32 the buttons count down from Button47.
                                If .Rows(0).Cells(n_result).Value = 0 And .Rows(1).Cells(n_result).Value = 1 And .Rows(2).Cells(n_result).Value = 1 And .Rows(3).Cells(n_result).Value = 0 And .Rows(4).Cells(n_result).Value = 1 And .Rows(5).Cells(n_result).Value = 0 And .Rows(6).Cells(n_result).Value = 1 And .Rows(7).Cells(n_result).Value = 0 Then
                                    Button129.BackColor = Color.YellowGreen  'выполняем при условии
                                    Button129.Enabled = False
                                    num_job2 = 0
                                End If
                            End With
                            InactGrid2()
                        Case 32
                            With DataGridView2
                                ' Expected column 01101001, the pattern shared with cases 20, 33
                                ' and 43. The match marks Button47.
                                If .Rows(0).Cells(n_result).Value = 0 And .Rows(1).Cells(n_result).Value = 1 And .Rows(2).Cells(n_result).Value = 1 And .Rows(3).Cells(n_result).Value = 0 And .Rows(4).Cells(n_result).Value = 1 And .Rows(5).Cells(n_result).Value = 0 And .Rows(6).Cells(n_result).Value = 0 And .Rows(7).Cells(n_result).Value = 1 Then
                                    Button47.BackColor = Color.YellowGreen  'выполняем при условии
                                    Button47.Enabled = False
                                    num_job2 = 0
                                End If
                            End With
                            InactGrid2()
                        Case 33
                            With DataGridView2
                                ' Expected column 01101001 again, identical to case 32 just above.
                                ' Only the marked button, Button46, differs.
                                If .Rows(0).Cells(n_result).Value = 0 And .Rows(1).Cells(n_result).Value = 1 And .Rows(2).Cells(n_result).Value = 1 And .Rows(3).Cells(n_result).Value = 0 And .Rows(4).Cells(n_result).Value = 1 And .Rows(5).Cells(n_result).Value = 0 And .Rows(6).Cells(n_result).Value = 0 And .Rows(7).Cells(n_result).Value = 1 Then
                                    Button46.BackColor = Color.YellowGreen  'выполняем при условии
                                    Button46.Enabled = False
                                    num_job2 = 0
                                End If
                            End With
                            InactGrid2()
                        Case 34
                            With DataGridView2
                                ' Expected column 00101010: rows 2, 4 and 6 hold 1. Case 44
                                ' differs only at row 6.
                                If .Rows(0).Cells(n_result).Value = 0 And .Rows(1).Cells(n_result).Value = 0 And .Rows(2).Cells(n_result).Value = 1 And .Rows(3).Cells(n_result).Value = 0 And .Rows(4).Cells(n_result).Value = 1 And .Rows(5).Cells(n_result).Value = 0 And .Rows(6).Cells(n_result).Value = 1 And .Rows(7).Cells(n_result).Value = 0 Then
                                    Button45.BackColor = Color.YellowGreen  'выполняем при условии
                                    Button45.Enabled = False
                                    num_job2 = 0
                                End If
                            End With
                            InactGrid2()
                        Case 35
                            With DataGridView2
                                ' Expected column 10101011, identical to case 4. Because And does
                                ' not short-circuit, all eight rows are compared here too, even
                                ' when row 0 already differs.
                                If .Rows(0).Cells(n_result).Value = 1 And .Rows(1).Cells(n_result).Value = 0 And .Rows(2).Cells(n_result).Value = 1 And .Rows(3).Cells(n_result).Value = 0 And .Rows(4).Cells(n_result).Value = 1 And .Rows(5).Cells(n_result).Value = 0 And .Rows(6).Cells(n_result).Value = 1 And .Rows(7).Cells(n_result).Value = 1 Then
                                    Button44.BackColor = Color.YellowGreen  'выполняем при условии
                                    Button44.Enabled = False
                                    num_job2 = 0
                                End If
                            End With
                            InactGrid2()
                        Case 36
                            With DataGridView2
                                ' Expected column 01011001, the same as case 22. The match marks
                                ' Button43.
                                If .Rows(0).Cells(n_result).Value = 0 And .Rows(1).Cells(n_result).Value = 1 And .Rows(2).Cells(n_result).Value = 0 And .Rows(3).Cells(n_result).Value = 1 And .Rows(4).Cells(n_result).Value = 1 And .Rows(5).Cells(n_result).Value = 0 And .Rows(6).Cells(n_result).Value = 0 And .Rows(7).Cells(n_result).Value = 1 Then
                                    Button43.BackColor = Color.YellowGreen  'выполняем при условии
                                    Button43.Enabled = False
                                    num_job2 = 0
                                End If
                            End With
                            InactGrid2()
                        Case 37
                            With DataGridView2
                                ' Expected column 10100110: rows 0, 2, 5 and 6 hold 1. Case 38
                                ' differs from it only in rows 2 and 3.
                                If .Rows(0).Cells(n_result).Value = 1 And .Rows(1).Cells(n_result).Value = 0 And .Rows(2).Cells(n_result).Value = 1 And .Rows(3).Cells(n_result).Value = 0 And .Rows(4).Cells(n_result).Value = 0 And .Rows(5).Cells(n_result).Value = 1 And .Rows(6).Cells(n_result).Value = 1 And .Rows(7).Cells(n_result).Value = 0 Then
                                    Button42.BackColor = Color.YellowGreen  'выполняем при условии
                                    Button42.Enabled = False
                                    num_job2 = 0
                                End If
                            End With
                            InactGrid2()
                        Case 38
                            With DataGridView2
                                ' Expected column 10010110: rows 0, 3, 5 and 6 hold 1 and the
                                ' other rows hold 0.
                                If .Rows(0).Cells(n_result).Value = 1 And .Rows(1).Cells(n_result).Value = 0 And .Rows(2).Cells(n_result).Value = 0 And .Rows(3).Cells(n_result).Value = 1 And .Rows(4).Cells(n_result).Value = 0 And .Rows(5).Cells(n_result).Value = 1 And .Rows(6).Cells(n_result).Value = 1 And .Rows(7).Cells(n_result).Value = 0 Then
                                    Button41.BackColor = Color.YellowGreen  'выполняем при условии
                                    Button41.Enabled = False
                                    num_job2 = 0
                                End If
                            End With
                            InactGrid2()
                        Case 39
                            With DataGridView2
                                ' Expected column 01010110, identical to case 23. A match marks
                                ' Button40.
                                If .Rows(0).Cells(n_result).Value = 0 And .Rows(1).Cells(n_result).Value = 1 And .Rows(2).Cells(n_result).Value = 0 And .Rows(3).Cells(n_result).Value = 1 And .Rows(4).Cells(n_result).Value = 0 And .Rows(5).Cells(n_result).Value = 1 And .Rows(6).Cells(n_result).Value = 1 And .Rows(7).Cells(n_result).Value = 0 Then
                                    Button40.BackColor = Color.YellowGreen  'выполняем при условии
                                    Button40.Enabled = False
                                    num_job2 = 0
                                End If
                            End With
                            InactGrid2()
                        Case 40
                            With DataGridView2
                                ' Expected column 00000100, so row 5 is the only 1. It is the
                                ' one's-complement of case 7's column.
                                If .Rows(0).Cells(n_result).Value = 0 And .Rows(1).Cells(n_result).Value = 0 And .Rows(2).Cells(n_result).Value = 0 And .Rows(3).Cells(n_result).Value = 0 And .Rows(4).Cells(n_result).Value = 0 And .Rows(5).Cells(n_result).Value = 1 And .Rows(6).Cells(n_result).Value = 0 And .Rows(7).Cells(n_result).Value = 0 Then
                                    Button39.BackColor = Color.YellowGreen  'выполняем при условии
                                    Button39.Enabled = False
                                    num_job2 = 0
                                End If
                            End With
                            InactGrid2()
                        Case 41
                            With DataGridView2
                                ' Expected column 11011111, so row 2 is the only 0. A column of
                                ' all ones fails at that single row.
                                If .Rows(0).Cells(n_result).Value = 1 And .Rows(1).Cells(n_result).Value = 1 And .Rows(2).Cells(n_result).Value = 0 And .Rows(3).Cells(n_result).Value = 1 And .Rows(4).Cells(n_result).Value = 1 And .Rows(5).Cells(n_result).Value = 1 And .Rows(6).Cells(n_result).Value = 1 And .Rows(7).Cells(n_result).Value = 1 Then
                                    Button38.BackColor = Color.YellowGreen  'выполняем при условии
                                    Button38.Enabled = False
                                    num_job2 = 0
                                End If
                            End With
                            InactGrid2()
                        Case 42
                            With DataGridView2
                                ' Expected column 01110101: rows 1, 2, 3, 5 and 7 hold 1, and rows
                                ' 0, 4 and 6 hold 0.
                                If .Rows(0).Cells(n_result).Value = 0 And .Rows(1).Cells(n_result).Value = 1 And .Rows(2).Cells(n_result).Value = 1 And .Rows(3).Cells(n_result).Value = 1 And .Rows(4).Cells(n_result).Value = 0 And .Rows(5).Cells(n_result).Value = 1 And .Rows(6).Cells(n_result).Value = 0 And .Rows(7).Cells(n_result).Value = 1 Then
                                    Button37.BackColor = Color.YellowGreen  'выполняем при условии
                                    Button37.Enabled = False
                                    num_job2 = 0
                                End If
                            End With
                            InactGrid2()
                        Case 43
                            With DataGridView2
                                ' Expected column 01101001, the fourth case to use this pattern,
                                ' after cases 20, 32 and 33. The match marks Button36.
                                If .Rows(0).Cells(n_result).Value = 0 And .Rows(1).Cells(n_result).Value = 1 And .Rows(2).Cells(n_result).Value = 1 And .Rows(3).Cells(n_result).Value = 0 And .Rows(4).Cells(n_result).Value = 1 And .Rows(5).Cells(n_result).Value = 0 And .Rows(6).Cells(n_result).Value = 0 And .Rows(7).Cells(n_result).Value = 1 Then
                                    Button36.BackColor = Color.YellowGreen  'выполняем при условии
                                    Button36.Enabled = False
                                    num_job2 = 0
                                End If
                            End With
                            InactGrid2()
                        Case 44
                            With DataGridView2
                                ' Expected column 00101000: only rows 2 and 4 hold 1. A filled
                                ' column that passes case 34 fails here at row 6.
                                If .Rows(0).Cells(n_result).Value = 0 And .Rows(1).Cells(n_result).Value = 0 And .Rows(2).Cells(n_result).Value = 1 And .Rows(3).Cells(n_result).Value = 0 And .Rows(4).Cells(n_result).Value = 1 And .Rows(5).Cells(n_result).Value = 0 And .Rows(6).Cells(n_result).Value = 0 And .Rows(7).Cells(n_result).Value = 0 Then
                                    Button35.BackColor = Color.YellowGreen  'выполняем при условии
                                    Button35.Enabled = False
                                    num_job2 = 0
                                End If
                            End With
                            InactGrid2()
                        Case 45
                            With DataGridView2
                                ' Expected column 01000001, the same as case 25. This is the
                                ' highest task number handled, and its match marks Button34.
                                If .Rows(0).Cells(n_result).Value = 0 And .Rows(1).Cells(n_result).Value = 1 And .Rows(2).Cells(n_result).Value = 0 And .Rows(3).Cells(n_result).Value = 0 And .Rows(4).Cells(n_result).Value = 0 And .Rows(5).Cells(n_result).Value = 0 And .Rows(6).Cells(n_result).Value = 0 And .Rows(7).Cells(n_result).Value = 1 Then
                                    Button34.BackColor = Color.YellowGreen  'выполняем при условии
                                    Button34.Enabled = False
                                    num_job2 = 0
                                End If
                            End With
                            InactGrid2()
                        Case Else
                            ' Reached when num_job2 is 0, as after any pass, or lies outside 1 to
                            ' 45. The grid is not read here, so a bad cell cannot raise
                            ' InvalidCastException on this path. InactGrid2 is not called either.
                            MsgBox("Недопустимое значение столбца", MsgBoxStyle.DefaultButton2, "Сообщение об ошибке")
                    End Select
                Catch ex As InvalidCastException
                    ' A cell that is not a number is a wrong answer, and the table is reset as after one.
                    InactGrid2()
                End Try
            End If
        End If
    End Sub
End Class
