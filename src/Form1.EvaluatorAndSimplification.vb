' Builds a truth table for a logical expression in DataGridView3 and checks typed answers for a
' set of exercises. Brackets are reduced from the innermost stored pair outward: the
' highest-priority operator is picked, the reduced subexpression is swapped for a fresh letter,
' and each swap is logged in s_col. Terminal must put the next letter in s_column(2) before
' change_logical_expression uses it. call_column later maps letters back to grid columns through
' s_col and the column header texts. The remaining handlers insert symbols at the caret, select
' and grade exercises by exact string match, and rename result column headers.
Partial Public Class Form1

    ''' <summary>
    ''' Fills column k_st from operand columns iss1 and iss2 for the operator in log_current, and
    ''' mirrors every row into log_result. Cells hold 0 or 1. Unary "-" reads only iss1. An operator
    ''' outside the five cases leaves the column and log_result untouched.
    ''' </summary>
    Sub Op_execute(k_st As Integer, iss1 As Integer, iss2 As Integer)
        'процедура выполняется для операций не более чем второй ранг
        Dim c1, c2 As Boolean
        Dim num_rows As Integer
        ' There are 2^n rows, indexed 0 to 2^n - 1. For example, three variables give num_rows =
        ' 7, so the loops below visit 8 rows. The one-variable branch gives 1, the same as the
        ' formula.
        If num_variables = 1 Then num_rows = 1 Else num_rows = 2 ^ num_variables - 1
        Select Case log_current
            Case "-"
                For i = 0 To num_rows
                    ' Negation as |x - 1|: a cell of 0 gives |0 - 1| = 1, and a cell of 1 gives |1
                    ' - 1| = 0.
                    DataGridView3.Rows(i).Cells(k_st).Value = Math.Abs(DataGridView3.Rows(i).Cells(iss1).Value - 1)
                    ' log_result keeps the newest column's values row by row, so after the last
                    ' operation it holds the whole expression's result.
                    log_result(i) = DataGridView3.Rows(i).Cells(k_st).Value()
                Next
            Case "v"
                For i = 0 To num_rows
                    ' With operands that are only 0 or 1, a bitwise Or gives the same result as a
                    ' logical OR.
                    DataGridView3.Rows(i).Cells(k_st).Value = DataGridView3.Rows(i).Cells(iss1).Value Or DataGridView3.Rows(i).Cells(iss2).Value
                    log_result(i) = DataGridView3.Rows(i).Cells(k_st).Value()
                Next
            Case "^"
                For i = 0 To num_rows
                    DataGridView3.Rows(i).Cells(k_st).Value = DataGridView3.Rows(i).Cells(iss1).Value And DataGridView3.Rows(i).Cells(iss2).Value
                    log_result(i) = DataGridView3.Rows(i).Cells(k_st).Value()
                Next
            Case ">"
                For i = 0 To num_rows
                    ' Implication is written as (not a) or b. For a = 1 and b = 0: |1 - 1| = 0,
                    ' and 0 Or 0 = 0, the only false row. Every other pair gives 1.
                    DataGridView3.Rows(i).Cells(k_st).Value = Math.Abs(DataGridView3.Rows(i).Cells(iss1).Value - 1) Or DataGridView3.Rows(i).Cells(iss2).Value
                    log_result(i) = DataGridView3.Rows(i).Cells(k_st).Value()
                Next
            Case "="
                For i = 0 To num_rows
                    ' Converting to Boolean makes Not a logical negation rather than a bitwise one
                    ' on the integer.
                    c1 = DataGridView3.Rows(i).Cells(iss1).Value
                    c2 = DataGridView3.Rows(i).Cells(iss2).Value
                    ' Equivalence is written as (a -> b) and (b -> a). CInt(True) is -1 in VB, so
                    ' Math.Abs turns it into 1, while False stays 0. For a = b = 1 the result is
                    ' 1, and for a = 1, b = 0 it is 0.
                    DataGridView3.Rows(i).Cells(k_st).Value = Math.Abs(CInt((Not c1 Or c2) And (c1 Or Not c2)))
                    log_result(i) = DataGridView3.Rows(i).Cells(k_st).Value()
                Next
        End Select
    End Sub
    ''' <summary>
    ''' Finds term_current among alfabeta(4) to alfabeta(16), copies it into s_column(2) as the
    ''' letter for the current substitution, and moves term_current one letter on. If term_current
    ''' is not in that range, neither s_column(2) nor term_current changes. A match at index 16
    ''' reads alfabeta(17).
    ''' </summary>
    Sub Terminal()
        For i As Integer = 4 To 16 'алфавит начинается с буквы "E", отдельно латинские буквы начинаются с "A", i=3 соответствует "D"
            If term_current = alfabeta(i) Then
                s_column(2) = term_current
                term_current = alfabeta(i + 1)
                Exit For
            End If
        Next
    End Sub
    ''' <summary>
    ''' Replaces the first occurrence of s_column(1) with the letter in s_column(2), logs the pair,
    ''' and returns the new text. s_column(1) must occur in the text: otherwise InStr returns 0 and
    ''' Substring is given a negative length.
    ''' </summary>
    Function change_logical_expression(log_expression As String) As String
        Dim ss As Integer = InStr(1, log_expression, s_column(1))
        Dim ss1 As String
        Dim ss2 As Integer
        ' InStr is 1-based and Substring is 0-based, so ss - 1 characters are exactly the text
        ' before the match. For "AvB^C" with s_column(1) = "B^C", ss = 3, the prefix is "Av", and
        ' with letter "E" the result starts "AvE".
        ss1 = log_expression.Substring(0, ss - 1) & s_column(2)
        ' ss2 is the number of characters after the match. For the example above, 5 - 3 - 3 + 1 =
        ' 0, so nothing is appended and the result is "AvE".
        ss2 = Len(log_expression) - ss - Len(s_column(1)) + 1
        ' The tail is read from 0-based index num_current + 1, so it depends on num_current as the
        ' caller left it, not on ss.
        If ss2 > 0 Then ss1 = ss1 & log_expression.Substring(num_current + 1, ss2)
        log_expression = ss1
        ' kol_op is raised first, so s_col rows are 1-based. Row kol_op stores the replaced text
        ' in column 1 and its letter in column 2, which call_column searches later.
        kol_op = kol_op + 1
        s_col(kol_op, 1) = s_column(1)
        s_col(kol_op, 2) = s_column(2)
        Return log_expression
    End Function
    ''' <summary>
    ''' Shows columns 0 through num_variables + num_operations and hides the rest up to index 20, so
    ''' the grid needs at least 21 columns. For example, 3 variables and 4 operations make r = 7:
    ''' columns 0 to 7 are shown and 8 to 20 are hidden.
    ''' </summary>
    Public Sub Init_Header()
        Dim po, r As Integer
        r = num_variables + num_operations
        For po = 0 To r
            ' Str puts a leading space before a positive number, so headers come out as "Column
            ' 1", "Column 2" and so on.
            DataGridView3.Columns(po).HeaderText = "Column" & Str(po + 1)
            DataGridView3.Columns(po).Visible = True
        Next po
        For po = r + 1 To 20
            DataGridView3.Columns(po).Visible = False
        Next po
    End Sub
    ''' <summary>
    ''' Removes bracket pairs from logical_expression by index, from kol_skobok_o down to 1.
    ''' num_skobok(i, 1) and num_skobok(i, 2) are the 1-based positions of the pair's "(" and ")".
    ''' </summary>
    Sub Yes_skob()
        Dim skob_expression, new_expression As String
        Dim ss As Integer
        For i As Integer = kol_skobok_o To 1 Step -1
            ' The length between the brackets is close - open - 1. Because Substring is 0-based,
            ' starting at the 1-based open position begins just after "(". For "(AvB)^C", open = 1
            ' and close = 5, so this takes "AvB".
            ss = num_skobok(i, 2) - num_skobok(i, 1) - 1
            skob_expression = logical_expression.Substring(num_skobok(i, 1), ss)
            ' Keeps reducing until one character is left. The loop ends only when No_skob returns
            ' a string of length 1 or less.
            Do While Len(skob_expression) > 1
                Dim log_scan As String
                log_scan = "-"
                ' Operators are searched in the order -, ^, =, v, >. The first one present is the
                ' next to be reduced, and num_current is its 1-based position in skob_expression.
                Do Until log_scan = "End"
                    ' If none of the five operators is found, log_scan reaches "End", log_current
                    ' and num_current keep their earlier values, and No_skob is still called.
                    ss = InStr(1, skob_expression, log_scan)
                    If ss > 0 Then
                        log_current = log_scan
                        num_current = ss
                        Exit Do
                    Else
                        Select Case log_scan
                            Case "-"
                                log_scan = "^"
                            Case "^"
                                log_scan = "="
                            Case "="
                                log_scan = "v"
                            Case "v"
                                log_scan = ">"
                            Case ">"
                                log_scan = "End"
                        End Select
                    End If
                Loop
                skob_expression = No_skob(skob_expression)
            Loop
            ' Text before "(" plus the reduced inner text plus text after ")". For "(AvB)^C"
            ' reduced to "E": Left(..., 0) is "", and Substring(5, 2) is "^C", giving "E^C".
            new_expression = Microsoft.VisualBasic.Left(logical_expression, num_skobok(i, 1) - 1)
            ss = Len(logical_expression) - num_skobok(i, 2)
            new_expression = new_expression & skob_expression & logical_expression.Substring(num_skobok(i, 2), ss)
            logical_expression = new_expression
            'вставка: изменение нумерация скобок после ликвидации скобки (каждый раз после ликвидации продвигаемся от конца к вершине, не ликвидируя первой скобки)
            For jjj = 1 To i
                ' The span of close - open + 1 characters became a single character, so close -
                ' open characters were removed. Positions to the right of this ")" shift left by
                ' that amount, for example by 4 for "(AvB)". Pairs enclosing this one shift only
                ' their ")". Positions before it, including pair i's own, stay as they are.
                If num_skobok(jjj, 1) > num_skobok(i, 2) Then num_skobok(jjj, 1) = num_skobok(jjj, 1) - (num_skobok(i, 2) - num_skobok(i, 1))
                If num_skobok(jjj, 2) > num_skobok(i, 2) Then num_skobok(jjj, 2) = num_skobok(jjj, 2) - (num_skobok(i, 2) - num_skobok(i, 1))
            Next jjj
            'конец вставки
        Next i
    End Sub
    ''' <summary>
    ''' Returns the grid column index holding the values for letter alfabeta(iis). If nothing
    ''' matches, no value is assigned, so the Integer function returns 0, which looks the same as
    ''' the first variable's column.
    ''' </summary>
    Function call_column(iis As Integer) As Integer
        Dim i2 As Integer
        ' Small indexes are first tried as input variables. Variable i2 sits in 0-based column i2
        ' - 1.
        If iis <= num_variables + 1 Then ' проверка на алфавит
            For i2 = 1 To num_variables
                If log_variables(i2) = alfabeta(iis) Then
                    call_column = i2 - 1
                    Exit Function
                End If
            Next i2
        End If
        ' Otherwise the letter is treated as a substitution result. Its replaced subexpression
        ' s_col(i, 1) is matched against the column header texts from 1 to kol_stolb. This works
        ' only if those headers hold that exact text, and a rename through the buttons below
        ' changes the match.
        For i As Integer = 1 To kol_op
            If s_col(i, 2) = alfabeta(iis) Then
                For ii2 As Integer = 1 To kol_stolb
                    If DataGridView3.Columns(ii2).HeaderText = s_col(i, 1) Then
                        call_column = ii2
                        Exit Function
                    End If
                Next ii2
            End If
        Next i
    End Function
#Region "Форма_Числа_2"
    ''' <summary>
    ''' Inserts a symbol at the caret without replacing any selection: the text is split at
    ''' SelectionStart, the character is placed between the halves, and the caret moves one position
    ''' past it. The handlers down to ToolStripButton20 do the same with their own symbols.
    ''' </summary>
    Private Sub ToolStripButton4_Click_1(sender As Object, e As EventArgs) Handles ToolStripButton4.Click
        l_nuch = TextBox2.SelectionStart
        TextBox2.Text = Microsoft.VisualBasic.Left$(TextBox2.Text, l_nuch) & "A" & Microsoft.VisualBasic.Right$(TextBox2.Text, Len(TextBox2.Text) - l_nuch)
        TextBox2.SelectionStart = l_nuch + 1
        TextBox2.SelectionLength = 0
    End Sub

    Private Sub ToolStripButton5_Click_1(sender As Object, e As EventArgs) Handles ToolStripButton5.Click
        l_nuch = TextBox2.SelectionStart
        TextBox2.Text = Microsoft.VisualBasic.Left$(TextBox2.Text, l_nuch) & "B" & Microsoft.VisualBasic.Right$(TextBox2.Text, Len(TextBox2.Text) - l_nuch)
        TextBox2.SelectionStart = l_nuch + 1
        TextBox2.SelectionLength = 0
    End Sub

    Private Sub ToolStripButton6_Click_1(sender As Object, e As EventArgs) Handles ToolStripButton6.Click
        l_nuch = TextBox2.SelectionStart
        TextBox2.Text = Microsoft.VisualBasic.Left$(TextBox2.Text, l_nuch) & "C" & Microsoft.VisualBasic.Right$(TextBox2.Text, Len(TextBox2.Text) - l_nuch)
        TextBox2.SelectionStart = l_nuch + 1
        TextBox2.SelectionLength = 0
    End Sub

    ''' <summary>
    ''' Brackets are inserted one at a time, so nothing here keeps "(" and ")" balanced.
    ''' </summary>
    Private Sub ToolStripButton14_Click(sender As Object, e As EventArgs) Handles ToolStripButton14.Click
        l_nuch = TextBox2.SelectionStart
        TextBox2.Text = Microsoft.VisualBasic.Left$(TextBox2.Text, l_nuch) & "(" & Microsoft.VisualBasic.Right$(TextBox2.Text, Len(TextBox2.Text) - l_nuch)
        TextBox2.SelectionStart = l_nuch + 1
        TextBox2.SelectionLength = 0
    End Sub

    Private Sub ToolStripButton15_Click(sender As Object, e As EventArgs) Handles ToolStripButton15.Click
        l_nuch = TextBox2.SelectionStart
        TextBox2.Text = Microsoft.VisualBasic.Left$(TextBox2.Text, l_nuch) & ")" & Microsoft.VisualBasic.Right$(TextBox2.Text, Len(TextBox2.Text) - l_nuch)
        TextBox2.SelectionStart = l_nuch + 1
        TextBox2.SelectionLength = 0
    End Sub

    Private Sub ToolStripButton16_Click(sender As Object, e As EventArgs) Handles ToolStripButton16.Click
        l_nuch = TextBox2.SelectionStart
        TextBox2.Text = Microsoft.VisualBasic.Left$(TextBox2.Text, l_nuch) & "-" & Microsoft.VisualBasic.Right$(TextBox2.Text, Len(TextBox2.Text) - l_nuch)
        TextBox2.SelectionStart = l_nuch + 1
        TextBox2.SelectionLength = 0
    End Sub

    Private Sub ToolStripButton17_Click(sender As Object, e As EventArgs) Handles ToolStripButton17.Click
        l_nuch = TextBox2.SelectionStart
        TextBox2.Text = Microsoft.VisualBasic.Left$(TextBox2.Text, l_nuch) & "^" & Microsoft.VisualBasic.Right$(TextBox2.Text, Len(TextBox2.Text) - l_nuch)
        TextBox2.SelectionStart = l_nuch + 1
        TextBox2.SelectionLength = 0
    End Sub

    Private Sub ToolStripButton18_Click(sender As Object, e As EventArgs) Handles ToolStripButton18.Click
        l_nuch = TextBox2.SelectionStart
        TextBox2.Text = Microsoft.VisualBasic.Left$(TextBox2.Text, l_nuch) & "v" & Microsoft.VisualBasic.Right$(TextBox2.Text, Len(TextBox2.Text) - l_nuch)
        TextBox2.SelectionStart = l_nuch + 1
        TextBox2.SelectionLength = 0
    End Sub

    Private Sub ToolStripButton19_Click(sender As Object, e As EventArgs) Handles ToolStripButton19.Click
        l_nuch = TextBox2.SelectionStart
        TextBox2.Text = Microsoft.VisualBasic.Left$(TextBox2.Text, l_nuch) & "0" & Microsoft.VisualBasic.Right$(TextBox2.Text, Len(TextBox2.Text) - l_nuch)
        TextBox2.SelectionStart = l_nuch + 1
        TextBox2.SelectionLength = 0
    End Sub

    Private Sub ToolStripButton20_Click(sender As Object, e As EventArgs) Handles ToolStripButton20.Click
        l_nuch = TextBox2.SelectionStart
        TextBox2.Text = Microsoft.VisualBasic.Left$(TextBox2.Text, l_nuch) & "1" & Microsoft.VisualBasic.Right$(TextBox2.Text, Len(TextBox2.Text) - l_nuch)
        TextBox2.SelectionStart = l_nuch + 1
        TextBox2.SelectionLength = 0
    End Sub

#End Region
#Region "Выборы в НП"
    ''' <summary>
    ''' Opens exercise 1: shows its task text on Button8, marks the button as in progress, clears
    ''' the answer box, and stores 1 in num_qv4 so Button110 knows which answer to check. The
    ''' handlers from Button31 to Button18 below do the same for exercises 2 to 15.
    ''' </summary>
    Private Sub Button30_Click(sender As Object, e As EventArgs) Handles Button30.Click
        Button8.Text = Label37.Text
        Button30.BackColor = Color.RosyBrown
        TextBox2.Text = ""
        num_qv4 = 1
    End Sub

    ''' <summary>
    ''' Grades the answer for the exercise in num_qv4. A match turns its button green, disables it,
    ''' and clears the task text. A wrong answer changes nothing and shows no message.
    ''' </summary>
    Private Sub Button110_Click(sender As Object, e As EventArgs) Handles Button110.Click
        ' Trimming first lets answers with leading or trailing spaces still match. The comparison
        ' is otherwise exact and case-sensitive, so "avb" does not match "AvB".
        TextBox2.Text = TextBox2.Text.Trim
        If d1 > "10.01.2020" Then Application.Exit()
        Select Case num_qv4
            Case 1
                If TextBox2.Text = "A" Then
                    Button30.BackColor = Color.YellowGreen
                    Button30.Enabled = False
                    Button8.Text = ""
                End If
            Case 2
                If TextBox2.Text = "0" Then
                    Button31.BackColor = Color.YellowGreen
                    Button31.Enabled = False
                    Button8.Text = ""
                End If
            Case 3
                ' Disjunction is commutative, so both orderings are accepted. No other form is
                ' accepted, such as one with spaces or brackets.
                If TextBox2.Text = "BvA" Or TextBox2.Text = "AvB" Then
                    Button32.BackColor = Color.YellowGreen
                    Button32.Enabled = False
                    Button8.Text = ""
                End If
            Case 4
                If TextBox2.Text = "BvA" Or TextBox2.Text = "AvB" Then
                    Button28.BackColor = Color.YellowGreen
                    Button28.Enabled = False
                    Button8.Text = ""
                End If
            Case 5
                If TextBox2.Text = "A" Then
                    Button29.BackColor = Color.YellowGreen
                    Button29.Enabled = False
                    Button8.Text = ""
                End If
            Case 6
                ' Here "-" binds only to the letter right after it, so "Av-B" and "-BvA" are the
                ' two accepted orderings of the same disjunction.
                If TextBox2.Text = "Av-B" Or TextBox2.Text = "-BvA" Then
                    Button27.BackColor = Color.YellowGreen
                    Button27.Enabled = False
                    Button8.Text = ""
                End If
            Case 7
                If TextBox2.Text = "A" Then
                    Button26.BackColor = Color.YellowGreen
                    Button26.Enabled = False
                    Button8.Text = ""
                End If
            Case 8
                If TextBox2.Text = "1" Then
                    Button25.BackColor = Color.YellowGreen
                    Button25.Enabled = False
                    Button8.Text = ""
                End If
            Case 9
                If TextBox2.Text = "AvB" Or TextBox2.Text = "BvA" Then
                    Button24.BackColor = Color.YellowGreen
                    Button24.Enabled = False
                    Button8.Text = ""
                End If
            Case 10
                If TextBox2.Text = "1" Then
                    Button23.BackColor = Color.YellowGreen
                    Button23.Enabled = False
                    Button8.Text = ""
                End If
            Case 11
                If TextBox2.Text = "AvB" Or TextBox2.Text = "BvA" Then
                    Button22.BackColor = Color.YellowGreen
                    Button22.Enabled = False
                    Button8.Text = ""
                End If
            Case 12
                If TextBox2.Text = "Av-B" Or TextBox2.Text = "-BvA" Then
                    Button21.BackColor = Color.YellowGreen
                    Button21.Enabled = False
                    Button8.Text = ""
                End If
            Case 13
                If TextBox2.Text = "Bv-A" Or TextBox2.Text = "-AvB" Then
                    Button20.BackColor = Color.YellowGreen
                    Button20.Enabled = False
                    Button8.Text = ""
                End If
            Case 14
                If TextBox2.Text = "B" Then
                    Button19.BackColor = Color.YellowGreen
                    Button19.Enabled = False
                    Button8.Text = ""
                End If
            Case 15
                If TextBox2.Text = "1" Then
                    Button18.BackColor = Color.YellowGreen
                    Button18.Enabled = False
                    Button8.Text = ""
                End If
            Case 16
                ' Exercises 16 to 25 compare against the string in rp instead of a fixed literal,
                ' so rp must hold the expected answer before checking.
                If TextBox2.Text = rp Then
                    Button1.BackColor = Color.YellowGreen
                    Button1.Enabled = False
                    Button8.Text = ""
                End If
            Case 17
                If TextBox2.Text = rp Then
                    Button2.BackColor = Color.YellowGreen
                    Button2.Enabled = False
                    Button8.Text = ""
                End If
            Case 18
                If TextBox2.Text = rp Then
                    Button3.BackColor = Color.YellowGreen
                    Button3.Enabled = False
                    Button8.Text = ""
                End If
            Case 19
                If TextBox2.Text = rp Then
                    Button4.BackColor = Color.YellowGreen
                    Button4.Enabled = False
                    Button8.Text = ""
                End If
            Case 20
                If TextBox2.Text = rp Then
                    Button5.BackColor = Color.YellowGreen
                    Button5.Enabled = False
                    Button8.Text = ""
                End If
            Case 21
                If TextBox2.Text = rp Then
                    Button6.BackColor = Color.YellowGreen
                    Button6.Enabled = False
                    Button8.Text = ""
                End If
            Case 22
                If TextBox2.Text = rp Then
                    Button7.BackColor = Color.YellowGreen
                    Button7.Enabled = False
                    Button8.Text = ""
                End If
            Case 23
                If TextBox2.Text = rp Then
                    Button10.BackColor = Color.YellowGreen
                    Button10.Enabled = False
                    Button8.Text = ""
                End If
            Case 24
                If TextBox2.Text = rp Then
                    Button11.BackColor = Color.YellowGreen
                    Button11.Enabled = False
                    Button8.Text = ""
                End If
            Case 25
                If TextBox2.Text = rp Then
                    Button12.BackColor = Color.YellowGreen
                    Button12.Enabled = False
                    Button8.Text = ""
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Exercise 2: its answer is checked against "0" in case 2 of Button110_Click.
    ''' </summary>
    Private Sub Button31_Click(sender As Object, e As EventArgs) Handles Button31.Click
        Button8.Text = Label38.Text
        Button31.BackColor = Color.RosyBrown
        TextBox2.Text = ""
        num_qv4 = 2
    End Sub

    Private Sub Button32_Click(sender As Object, e As EventArgs) Handles Button32.Click
        Button8.Text = Label39.Text
        Button32.BackColor = Color.RosyBrown
        TextBox2.Text = ""
        num_qv4 = 3
    End Sub

    Private Sub Button28_Click(sender As Object, e As EventArgs) Handles Button28.Click
        Button8.Text = Label40.Text
        Button28.BackColor = Color.RosyBrown
        TextBox2.Text = ""
        num_qv4 = 4
    End Sub

    Private Sub Button29_Click(sender As Object, e As EventArgs) Handles Button29.Click
        Button8.Text = Label41.Text
        Button29.BackColor = Color.RosyBrown
        TextBox2.Text = ""
        num_qv4 = 5
    End Sub

    Private Sub Button27_Click(sender As Object, e As EventArgs) Handles Button27.Click
        Button8.Text = Label42.Text
        Button27.BackColor = Color.RosyBrown
        TextBox2.Text = ""
        num_qv4 = 6
    End Sub

    Private Sub Button26_Click(sender As Object, e As EventArgs) Handles Button26.Click
        Button8.Text = Label43.Text
        Button26.BackColor = Color.RosyBrown
        TextBox2.Text = ""
        num_qv4 = 7
    End Sub

    Private Sub Button25_Click(sender As Object, e As EventArgs) Handles Button25.Click
        Button8.Text = Label44.Text
        Button25.BackColor = Color.RosyBrown
        TextBox2.Text = ""
        num_qv4 = 8
    End Sub

    Private Sub Button24_Click(sender As Object, e As EventArgs) Handles Button24.Click
        Button8.Text = Label45.Text
        Button24.BackColor = Color.RosyBrown
        TextBox2.Text = ""
        num_qv4 = 9
    End Sub

    Private Sub Button23_Click(sender As Object, e As EventArgs) Handles Button23.Click
        Button8.Text = Label46.Text
        Button23.BackColor = Color.RosyBrown
        TextBox2.Text = ""
        num_qv4 = 10
    End Sub

    Private Sub Button22_Click(sender As Object, e As EventArgs) Handles Button22.Click
        Button8.Text = Label47.Text
        Button22.BackColor = Color.RosyBrown
        TextBox2.Text = ""
        num_qv4 = 11
    End Sub

    Private Sub Button21_Click(sender As Object, e As EventArgs) Handles Button21.Click
        Button8.Text = Label48.Text
        Button21.BackColor = Color.RosyBrown
        TextBox2.Text = ""
        num_qv4 = 12
    End Sub

    Private Sub Button20_Click(sender As Object, e As EventArgs) Handles Button20.Click
        Button8.Text = Label49.Text
        Button20.BackColor = Color.RosyBrown
        TextBox2.Text = ""
        num_qv4 = 13
    End Sub

    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        Button8.Text = Label50.Text
        Button19.BackColor = Color.RosyBrown
        TextBox2.Text = ""
        num_qv4 = 14
    End Sub

    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        Button8.Text = Label51.Text
        Button18.BackColor = Color.RosyBrown
        TextBox2.Text = ""
        ' num_qv4 = 15 matches case 15, whose accepted answer is "1".
        num_qv4 = 15
    End Sub

#End Region
#Region "Переименование переменных"
    ''' <summary>
    ''' Renames the first result column after the variables. With 2 variables the variable columns
    ''' are 0 and 1, so it is column 2; with 3 variables it is column 3. For any other variable
    ''' count the header stays unchanged.
    ''' </summary>
    Private Sub Button118_Click(sender As Object, e As EventArgs) Handles Button118.Click
        Select Case num_variables
            Case 2 : DataGridView3.Columns(2).HeaderText = TextBox20.Text
            Case 3 : DataGridView3.Columns(3).HeaderText = TextBox20.Text
        End Select
    End Sub
    ''' <summary>
    ''' Renames the second result column, which is one index after Button118's column for the same
    ''' variable count.
    ''' </summary>
    Private Sub Button117_Click(sender As Object, e As EventArgs) Handles Button117.Click
        Select Case num_variables
            Case 2 : DataGridView3.Columns(3).HeaderText = TextBox19.Text
            Case 3 : DataGridView3.Columns(4).HeaderText = TextBox19.Text
        End Select

    End Sub
    Private Sub Button116_Click(sender As Object, e As EventArgs) Handles Button116.Click
        Select Case num_variables
            Case 2 : DataGridView3.Columns(4).HeaderText = TextBox18.Text
            Case 3 : DataGridView3.Columns(5).HeaderText = TextBox18.Text
        End Select

    End Sub
    Private Sub Button115_Click(sender As Object, e As EventArgs) Handles Button115.Click
        Select Case num_variables
            Case 2 : DataGridView3.Columns(5).HeaderText = TextBox17.Text
            Case 3 : DataGridView3.Columns(6).HeaderText = TextBox17.Text
        End Select
    End Sub
    Private Sub Button114_Click(sender As Object, e As EventArgs) Handles Button114.Click
        Select Case num_variables
            Case 2 : DataGridView3.Columns(6).HeaderText = TextBox16.Text
            Case 3 : DataGridView3.Columns(7).HeaderText = TextBox16.Text
        End Select
    End Sub
    Private Sub Button113_Click(sender As Object, e As EventArgs) Handles Button113.Click
        Select Case num_variables
            Case 2 : DataGridView3.Columns(7).HeaderText = TextBox15.Text
            Case 3 : DataGridView3.Columns(8).HeaderText = TextBox15.Text
        End Select
    End Sub
    Private Sub Button112_Click(sender As Object, e As EventArgs) Handles Button112.Click
        Select Case num_variables
            Case 2 : DataGridView3.Columns(8).HeaderText = TextBox14.Text
            Case 3 : DataGridView3.Columns(9).HeaderText = TextBox14.Text
        End Select
    End Sub
#End Region
End Class
