' Gives Form1 its three-variable logic exercises and a parser for an expression typed in
' TextBox13. Each preset button puts one expression in Label13, sets num_job2 and rebuilds
' DataGridView2 through Init_tab2, and each toolbar button inserts one symbol at the caret of
' TextBox13. Button109_Click checks the typed text in a fixed order: no inner spaces, then the
' variables A, B and C, then the operators, then the bracket counts. It stops at the first check
' that fails. It then repeatedly picks an operator, trying '-', '^', '=', 'v', '>' in that order,
' and No_skob computes that subexpression into a new DataGridView3 column while
' change_logical_expression rewrites the string. The counters, position arrays, log_current and
' num_current are shared form fields, so clear_all runs before each parse.
Partial Public Class Form1

    Friend WithEvents Button72 As System.Windows.Forms.Button
    Friend WithEvents Button73 As System.Windows.Forms.Button
    Friend WithEvents Button74 As System.Windows.Forms.Button
    Friend WithEvents Button75 As System.Windows.Forms.Button
    Friend WithEvents Button76 As System.Windows.Forms.Button
    Friend WithEvents Button77 As System.Windows.Forms.Button
    Friend WithEvents Button78 As System.Windows.Forms.Button
    Friend WithEvents Button79 As System.Windows.Forms.Button
    Friend WithEvents Button80 As System.Windows.Forms.Button
    Friend WithEvents Button81 As System.Windows.Forms.Button
    Friend WithEvents Button82 As System.Windows.Forms.Button
    Friend WithEvents Button83 As System.Windows.Forms.Button
    Friend WithEvents Button84 As System.Windows.Forms.Button
    Friend WithEvents Button85 As System.Windows.Forms.Button
    Friend WithEvents Button86 As System.Windows.Forms.Button
    Friend WithEvents Button87 As System.Windows.Forms.Button
    Friend WithEvents Button88 As System.Windows.Forms.Button
    Friend WithEvents Button89 As System.Windows.Forms.Button
    Friend WithEvents Button90 As System.Windows.Forms.Button
    Friend WithEvents Button91 As System.Windows.Forms.Button
    Friend WithEvents Button92 As System.Windows.Forms.Button
    Friend WithEvents Button101 As System.Windows.Forms.Button
    Friend WithEvents Button100 As System.Windows.Forms.Button
    Friend WithEvents Button99 As System.Windows.Forms.Button
    Friend WithEvents Button98 As System.Windows.Forms.Button
    Friend WithEvents Button97 As System.Windows.Forms.Button
    Friend WithEvents Button96 As System.Windows.Forms.Button
    Friend WithEvents Button95 As System.Windows.Forms.Button
    Friend WithEvents Button94 As System.Windows.Forms.Button
    ''' <summary>
    ''' Input box for the typed expression: Button109_Click parses it, and every toolbar handler
    ''' inserts into it at the caret.
    ''' </summary>
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Label31 to Label36 and Label93 show the parser's diagnostics: counts of variables,
    ''' operations and brackets, the variables and operations found, and the bracket positions.
    ''' </summary>
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label

#Region "Конкретные задачи"


    ''' <summary>
    ''' Each preset button shows its expression in Label13, marks itself with RosyBrown and stores
    ''' its task number in num_job2 (2 to 45).
    ''' </summary>
    Private Sub Button92_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button92.Click
        Label13.Text = "A ^ B ^ C"
        Button92.BackColor = Color.RosyBrown
        num_job2 = 2
        Init_tab2()
    End Sub

    Private Sub Button91_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button91.Click
        Label13.Text = "A v B ^ C"
        Button91.BackColor = Color.RosyBrown
        num_job2 = 3
        Init_tab2()
    End Sub

    Private Sub Button90_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button90.Click
        Label13.Text = "A ^ B v - C"
        Button90.BackColor = Color.RosyBrown
        num_job2 = 4
        Init_tab2()
    End Sub

    Private Sub Button89_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button89.Click
        Label13.Text = "-(A v B) v C"
        Button89.BackColor = Color.RosyBrown
        num_job2 = 5
        Init_tab2()
    End Sub

    Private Sub Button88_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button88.Click
        Label13.Text = "-(A ^ B) ^ C"
        Button88.BackColor = Color.RosyBrown
        num_job2 = 6
        Init_tab2()
    End Sub

    Private Sub Button87_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button87.Click
        Label13.Text = "- A v B v - C"
        Button87.BackColor = Color.RosyBrown
        num_job2 = 7
        Init_tab2()
    End Sub

    Private Sub Button86_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button86.Click
        Label13.Text = "A v - B ^ - C"
        Button86.BackColor = Color.RosyBrown
        num_job2 = 8
        Init_tab2()
    End Sub

    Private Sub Button85_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button85.Click
        Label13.Text = "-(A -> (B^C))"
        Button85.BackColor = Color.RosyBrown
        num_job2 = 9
        Init_tab2()
    End Sub

    Private Sub Button84_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button84.Click
        Label13.Text = "-(-A v B)^ -C"
        Button84.BackColor = Color.RosyBrown
        num_job2 = 10
        Init_tab2()
    End Sub

    Private Sub Button83_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button83.Click
        Label13.Text = "(-A -> -B)-> -C"
        Button83.BackColor = Color.RosyBrown
        num_job2 = 11
        Init_tab2()
    End Sub

    Private Sub Button82_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button82.Click
        Label13.Text = "(-A -> B)^C"
        Button82.BackColor = Color.RosyBrown
        num_job2 = 12
        Init_tab2()
    End Sub

    Private Sub Button81_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button81.Click
        Label13.Text = "A ->(- B ^ - C)"
        Button81.BackColor = Color.RosyBrown
        num_job2 = 13
        Init_tab2()
    End Sub

    Private Sub Button80_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button80.Click
        Label13.Text = "-((A v B)-> - C)"
        Button80.BackColor = Color.RosyBrown
        num_job2 = 14
        Init_tab2()
    End Sub

    Private Sub Button79_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button79.Click
        Label13.Text = "-(-A v -B ^ C)"
        Button79.BackColor = Color.RosyBrown
        num_job2 = 15
        Init_tab2()
    End Sub

    Private Sub Button78_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button78.Click
        Label13.Text = "-(-(A ^ B) -> C)"
        Button78.BackColor = Color.RosyBrown
        num_job2 = 16
        Init_tab2()
    End Sub

    Private Sub Button77_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button77.Click
        Label13.Text = "(-(-A ^ B)) -> -C"
        Button77.BackColor = Color.RosyBrown
        Init_tab2()
        num_job2 = 17
    End Sub

    Private Sub Button76_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button76.Click
        Label13.Text = "-(A -> -( B ^ C))"
        Button76.BackColor = Color.RosyBrown
        num_job2 = 18
        Init_tab2()
    End Sub

    Private Sub Button75_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button75.Click
        Label13.Text = "-(A ^ -B) ^ -C"
        Button75.BackColor = Color.RosyBrown
        num_job2 = 19
        Init_tab2()
    End Sub

    Private Sub Button74_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button74.Click
        Label13.Text = "(A<->B)<->C"
        Button74.BackColor = Color.RosyBrown
        num_job2 = 20
        Init_tab2()
    End Sub

    Private Sub Button73_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button73.Click
        Label13.Text = "-(A<->B)->C"
        Button73.BackColor = Color.RosyBrown
        num_job2 = 21
        Init_tab2()
    End Sub

    Private Sub Button72_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button72.Click
        Label13.Text = "(-A v B)<->C"
        Button72.BackColor = Color.RosyBrown
        num_job2 = 22
        Init_tab2()
    End Sub

    Private Sub Button94_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button94.Click
        Label13.Text = "(A ^ B)<->-C"
        Button94.BackColor = Color.RosyBrown
        num_job2 = 23
        Init_tab2()
    End Sub

    Private Sub Button95_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button95.Click
        Label13.Text = "-(A v -B)^C"
        Button95.BackColor = Color.RosyBrown
        num_job2 = 24
        Init_tab2()
    End Sub

    Private Sub Button96_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button96.Click
        Label13.Text = "-(-A <-> B)^C"
        Button96.BackColor = Color.RosyBrown
        num_job2 = 25
        Init_tab2()
    End Sub

    Private Sub Button97_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button97.Click
        Label13.Text = "-(A <-> -B) v C"
        Button97.BackColor = Color.RosyBrown
        num_job2 = 26
        Init_tab2()
    End Sub

    Private Sub Button98_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button98.Click
        Label13.Text = "(-A ^ B) <-> C"
        Button98.BackColor = Color.RosyBrown
        num_job2 = 27
        Init_tab2()
    End Sub

    Private Sub Button99_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button99.Click
        Label13.Text = "(A <-> -B)v -C"
        Button99.BackColor = Color.RosyBrown
        num_job2 = 28
        Init_tab2()
    End Sub

    Private Sub Button100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button100.Click
        Label13.Text = "-(A v -B)^ -C"
        Button100.BackColor = Color.RosyBrown
        num_job2 = 29
        Init_tab2()
    End Sub

    Private Sub Button101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button101.Click
        Label13.Text = "-((A <-> B)^ C)"
        Button101.BackColor = Color.RosyBrown
        num_job2 = 30
        Init_tab2()
    End Sub

    Private Sub Button129_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button129.Click
        ' From task 31 on, Label13 shows ⊕, ↓ and |, which are not among the symbols the toolbar
        ' inserts or the parser scans for.
        Label13.Text = "(A v B) ⊕ C"
        Button129.BackColor = Color.RosyBrown
        num_job2 = 31
        Init_tab2()
    End Sub

    Private Sub Button47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button47.Click
        Label13.Text = "A ⊕ (B ⊕ C)"
        Button47.BackColor = Color.RosyBrown
        num_job2 = 32
        Init_tab2()
    End Sub

    Private Sub Button46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button46.Click
        Label13.Text = "(A ⊕ B) ⊕ C"
        Button46.BackColor = Color.RosyBrown
        num_job2 = 33
        Init_tab2()
    End Sub

    Private Sub Button45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button45.Click
        Label13.Text = "(A ↓ B) ↓ C"
        Button45.BackColor = Color.RosyBrown
        num_job2 = 34
        Init_tab2()
    End Sub

    Private Sub Button44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button44.Click
        Label13.Text = "(A | B) | C"
        Button44.BackColor = Color.RosyBrown
        num_job2 = 35
        Init_tab2()
    End Sub

    Private Sub Button43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button43.Click
        Label13.Text = "(A -> B) <-> C"
        Button43.BackColor = Color.RosyBrown
        num_job2 = 36
        Init_tab2()
    End Sub

    Private Sub Button42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button42.Click
        Label13.Text = "(A -> B) ⊕ C"
        Button42.BackColor = Color.RosyBrown
        num_job2 = 37
        Init_tab2()
    End Sub

    Private Sub Button41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button41.Click
        Label13.Text = "A ⊕ (B <-> C)"
        Button41.BackColor = Color.RosyBrown
        num_job2 = 38
        Init_tab2()
    End Sub

    Private Sub Button40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button40.Click
        Label13.Text = "(A ^ B) ⊕ C"
        Button40.BackColor = Color.RosyBrown
        num_job2 = 39
        Init_tab2()
    End Sub

    Private Sub Button39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button39.Click
        Label13.Text = "(A | C) ↓ B"
        Button39.BackColor = Color.RosyBrown
        num_job2 = 40
        Init_tab2()
    End Sub

    Private Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button38.Click
        Label13.Text = "(A ↓ C) | B"
        Button38.BackColor = Color.RosyBrown
        num_job2 = 41
        Init_tab2()
    End Sub

    Private Sub Button37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button37.Click
        Label13.Text = "(B -> A) -> C"
        Button37.BackColor = Color.RosyBrown
        num_job2 = 42
        Init_tab2()
    End Sub

    Private Sub Button36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button36.Click
        Label13.Text = "(A ⊕ C) ⊕ B"
        Button36.BackColor = Color.RosyBrown
        num_job2 = 43
        Init_tab2()
    End Sub

    Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click
        Label13.Text = "(A <-> B) ↓ C"
        Button35.BackColor = Color.RosyBrown
        num_job2 = 44
        Init_tab2()
    End Sub

    Private Sub Button34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button34.Click
        Label13.Text = "(A <-> B) ^ C"
        Button34.BackColor = Color.RosyBrown
        num_job2 = 45
        Init_tab2()
    End Sub

    ''' <summary>
    ''' Resets DataGridView2 for the exercise just chosen: fresh variable columns, answer columns
    ''' zeroed.
    ''' </summary>
    Sub Init_tab2()
        InitGrid2()
        InactGrid2()
    End Sub

#End Region

#Region "Панель инструментов"

    ''' <summary>
    ''' Inserts at the caret: the text before the caret, then the symbol, then the rest. With 'AvB'
    ''' and the caret at 1, Left gives 'A' and Right(3 - 1) gives 'vB', so the text becomes 'A', the
    ''' symbol, 'vB', and the caret moves to 2, just after the new character. A selection is not
    ''' replaced; the symbol goes in before it.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        l_nuch = TextBox13.SelectionStart
        TextBox13.Text = Strings.Left(TextBox13.Text, l_nuch) + "A" + Strings.Right(TextBox13.Text, Len(TextBox13.Text) - l_nuch)
        TextBox13.SelectionStart = l_nuch + 1 : TextBox1.SelectionLength = 0
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        l_nuch = TextBox13.SelectionStart
        TextBox13.Text = Strings.Left(TextBox13.Text, l_nuch) + "B" + Strings.Right(TextBox13.Text, Len(TextBox13.Text) - l_nuch)
        TextBox13.SelectionStart = l_nuch + 1 : TextBox1.SelectionLength = 0
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        l_nuch = TextBox13.SelectionStart
        TextBox13.Text = Strings.Left(TextBox13.Text, l_nuch) + "C" + Strings.Right(TextBox13.Text, Len(TextBox13.Text) - l_nuch)
        TextBox13.SelectionStart = l_nuch + 1 : TextBox1.SelectionLength = 0
    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        l_nuch = TextBox13.SelectionStart
        TextBox13.Text = Strings.Left(TextBox13.Text, l_nuch) + "D" + Strings.Right(TextBox13.Text, Len(TextBox13.Text) - l_nuch)
        TextBox13.SelectionStart = l_nuch + 1 : TextBox1.SelectionLength = 0
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        l_nuch = TextBox13.SelectionStart
        TextBox13.Text = Strings.Left(TextBox13.Text, l_nuch) + "E" + Strings.Right(TextBox13.Text, Len(TextBox13.Text) - l_nuch)
        TextBox13.SelectionStart = l_nuch + 1 : TextBox1.SelectionLength = 0
    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        l_nuch = TextBox13.SelectionStart
        TextBox13.Text = Strings.Left(TextBox13.Text, l_nuch) + "F" + Strings.Right(TextBox13.Text, Len(TextBox13.Text) - l_nuch)
        TextBox13.SelectionStart = l_nuch + 1 : TextBox1.SelectionLength = 0
    End Sub

    ''' <summary>
    ''' Brackets are inserted one at a time, so balance is not kept while typing; kol_skobok
    ''' compares the counts later.
    ''' </summary>
    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        l_nuch = TextBox13.SelectionStart
        TextBox13.Text = Strings.Left(TextBox13.Text, l_nuch) + "(" + Strings.Right(TextBox13.Text, Len(TextBox13.Text) - l_nuch)
        TextBox13.SelectionStart = l_nuch + 1 : TextBox1.SelectionLength = 0
    End Sub

    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        l_nuch = TextBox13.SelectionStart
        TextBox13.Text = Strings.Left(TextBox13.Text, l_nuch) + ")" + Strings.Right(TextBox13.Text, Len(TextBox13.Text) - l_nuch)
        TextBox13.SelectionStart = l_nuch + 1 : TextBox1.SelectionLength = 0
    End Sub

    ''' <summary>
    ''' '-' is unary: No_skob takes only the character right after it as its operand.
    ''' </summary>
    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        l_nuch = TextBox13.SelectionStart
        TextBox13.Text = Strings.Left(TextBox13.Text, l_nuch) + "-" + Strings.Right(TextBox13.Text, Len(TextBox13.Text) - l_nuch)
        TextBox13.SelectionStart = l_nuch + 1 : TextBox1.SelectionLength = 0
    End Sub

    Private Sub ToolStripButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton10.Click
        l_nuch = TextBox13.SelectionStart
        TextBox13.Text = Strings.Left(TextBox13.Text, l_nuch) + "^" + Strings.Right(TextBox13.Text, Len(TextBox13.Text) - l_nuch)
        TextBox13.SelectionStart = l_nuch + 1 : TextBox1.SelectionLength = 0
    End Sub

    Private Sub ToolStripButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton11.Click
        l_nuch = TextBox13.SelectionStart
        TextBox13.Text = Strings.Left(TextBox13.Text, l_nuch) + "v" + Strings.Right(TextBox13.Text, Len(TextBox13.Text) - l_nuch)
        TextBox13.SelectionStart = l_nuch + 1 : TextBox1.SelectionLength = 0
    End Sub

    ''' <summary>
    ''' The parser's operator alphabet is single characters, '-', '^', '=', 'v' and '&gt;', so the
    ''' toolbar inserts '&gt;' and '=' rather than the '-&gt;' and '&lt;-&gt;' forms shown in
    ''' Label13.
    ''' </summary>
    Private Sub ToolStripButton12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton12.Click
        l_nuch = TextBox13.SelectionStart
        TextBox13.Text = Strings.Left(TextBox13.Text, l_nuch) + ">" + Strings.Right(TextBox13.Text, Len(TextBox13.Text) - l_nuch)
        TextBox13.SelectionStart = l_nuch + 1 : TextBox1.SelectionLength = 0
    End Sub

    Private Sub ToolStripButton13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton13.Click
        l_nuch = TextBox13.SelectionStart
        TextBox13.Text = Strings.Left(TextBox13.Text, l_nuch) + "=" + Strings.Right(TextBox13.Text, Len(TextBox13.Text) - l_nuch)
        TextBox13.SelectionStart = l_nuch + 1 : TextBox1.SelectionLength = 0
    End Sub

#End Region

    ''' <summary>
    ''' Set by Button109_Click to one more than the operation count.
    ''' </summary>
    Private kkl_op As Integer
    ''' <summary>
    ''' Holds each check's return value in turn: the variable count, the operation count, then
    ''' kol_skobok's status code.
    ''' </summary>
    Private l_pos As Integer
    Private num_operations As Integer                               ' переменная: количество операций в логическом выражении
    Private kol_skobok_o As Integer, kol_skobok_z As Integer        ' переменные: количество скобок открывающих, закрывающих
    ''' <summary>
    ''' Caret position saved by the toolbar handlers before they reassign TextBox13.Text, because
    ''' assigning Text moves the caret to the start.
    ''' </summary>
    Private l_nuch As Integer
    Private logical_expression As String                            ' строка: логическое выражение
    Private log_current As String                                   ' строка: текущий знак логической операции

    ''' <summary>
    ''' Parses and evaluates the typed expression. Each check ends the handler on failure; the
    ''' checks show their own message box, except the space test, which exits silently.
    ''' </summary>
    Private Sub Button109_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button109.Click

        ' Trim removes only outer spaces; an inner space still stops parsing below.
        TextBox13.Text = TextBox13.Text.Trim()

        term_current = "D"      ' сохраняем начальное состояние автомата: начальное состояние D
        kol_op = 0              ' количество обработанных лог. операций на начальном этапе = 0

        ' The parser works on this copy; No_skob rewrites it, while TextBox13 keeps what was
        ' typed.
        logical_expression = TextBox13.Text

        ' The resets come before any check, so old counts and results never mix with a new
        ' expression, even one that is rejected.
        clear_all()             ' очистка переменных        
        Init_auto()             ' инициализация автомата
        Zapoln_result()


        ' A space inside the expression ends parsing with no message, and the labels keep their
        ' previous text.
        If InStr(1, logical_expression, " ") > 0 Then
            Exit Sub
        End If

        ' kol_logical_variable shows its own message and returns 0 both when no variable is found
        ' and when two variables sit side by side.
        l_pos = kol_logical_variable()
        Label31.Text = "Количество логических переменных " & Str(l_pos)
        If l_pos = 0 Then
            Exit Sub
        End If

        ' kol_logical_operation returns 0 after its own message when there is no operator or when
        ' two listed operators are adjacent.
        l_pos = kol_logical_operation()
        kkl_op = l_pos + 1
        Label32.Text = "Количество логических операций " & Str(l_pos)
        If l_pos = 0 Then
            Exit Sub
        End If

        ' Runs only after the variables and operations have passed their checks.
        Init_variables()

        ' kol_skobok returns 10 when the counts of '(' and ')' differ, else 0; Label33 and Label34
        ' are filled either way.
        l_pos = kol_skobok()
        Label33.Text = "Количество левых скобок " & Str(kol_skobok_o)
        Label34.Text = "Количество правых скобок " & Str(kol_skobok_z)
        If l_pos = 10 Then
            Exit Sub
        End If

        ' Yes_skob is called only when at least one '(' exists.
        If kol_skobok_o > 0 Then
            Yes_skob()
        End If

        ' Each pass handles one operation, and the loop ends once change_logical_expression has
        ' left a single character.
        Do While Len(logical_expression) > 1

            Dim log_scan As String
            ' Operator kinds are tried in the order '-', '^', '=', 'v', '>', and the first kind
            ' present wins; within that kind InStr takes the leftmost. For 'AvB^C' there is no
            ' '-', and '^' is found at 4, so log_current becomes '^' and num_current becomes 4.
            log_scan = "-"
            Dim n_lp As Integer

            Do While log_scan <> "End"
                n_lp = InStr(1, logical_expression, log_scan)
                If n_lp > 0 Then
                    log_current = log_scan
                    ' num_current is InStr's 1-based position, which No_skob turns into 0-based
                    ' Substring indexes.
                    num_current = n_lp
                    Exit Do
                End If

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
            Loop

            ' No_skob reads log_current and num_current from the fields set just above.
            logical_expression = No_skob(logical_expression)

        Loop

    End Sub

    ''' <summary>
    ''' Zeroes the parser's counters and arrays, so a second expression starts clean. kol_skobok
    ''' takes a non-zero num_skobok(j, 2) for an already matched bracket.
    ''' </summary>
    Sub clear_all()
        num_variables = 0
        num_operations = 0
        kol_skobok_o = 0
        kol_skobok_z = 0
        Array.Clear(num_skobok, 0, num_skobok.Length)
        Array.Clear(s_col, 0, s_col.Length)
        Array.Clear(s_column, 0, s_column.Length)
        ' Array.Clear sets numeric entries to 0 and string entries, such as these variable
        ' letters, to Nothing.
        Array.Clear(log_variables, 0, log_variables.Length)
        Array.Clear(num_log_variables, 0, num_log_variables.Length)
        Array.Clear(log_operations, 0, log_operations.Length)
        Array.Clear(num_log_operations, 0, num_log_operations.Length)
    End Sub

    ''' <summary>
    ''' Empties DataGridView3, so an expression that is then rejected leaves no old table.
    ''' </summary>
    Sub Init_auto()
        DataGridView3.Rows.Clear()
    End Sub

    ''' <summary>
    ''' Empties log_result at the start of every parse run by Button109_Click.
    ''' </summary>
    Sub Zapoln_result()
        Array.Clear(log_result, 0, log_result.Length)
    End Sub

#Region "Работа с лог. переменными"

    Private num_current As Integer                                   ' переменная: текущий номер позиции в лог. выражении    

    ''' <summary>
    ''' Records the first position of A, B and C, in that order, so num_variables ends between 0 and
    ''' 3, and later occurrences of a letter are not stored. Returns the count, or 0 after a
    ''' message.
    ''' </summary>
    Public Function kol_logical_variable() As Integer
        num_variables = 0
        Dim var_scan As String = "A"

        Do While var_scan <> "End"
            ' InStr from 1 finds only the first occurrence of the letter.
            iii = InStr(1, logical_expression, var_scan)
            If iii > 0 Then
                num_variables = num_variables + 1
                log_variables(num_variables) = var_scan
                num_log_variables(num_variables) = iii
            End If

            Select Case var_scan
                Case "A"
                    var_scan = "B"
                Case "B"
                    var_scan = "C"
                Case "C"
                    var_scan = "End"
            End Select
        Loop

        If num_variables = 0 Then
            MsgBox("В логическом выражении отсутствуют логические переменные", MsgBoxStyle.DefaultButton2, "Сообщение об ошибке")
            Return 0
        Else
            ' Compares every pair of found variables by their first positions. jjj starts at iii,
            ' so each variable also meets itself with a difference of 0. For 'AB^C', A is at 1 and
            ' B at 2, a difference of 1, so the expression is rejected.
            For iii = 1 To num_variables
                For jjj = iii To num_variables
                    If Math.Abs(num_log_variables(iii) - num_log_variables(jjj)) = 1 Then
                        MsgBox("В логическом выражении отсутствуют логическая операция между переменными", MsgBoxStyle.DefaultButton2, "Сообщение об ошибке")
                        Return 0
                    End If
                Next
            Next

            ' Label35 lists the variables in A, B, C order, not in the order they appear in the
            ' expression.
            Label35.Text = "Переменные: "
            For jjj = 1 To num_variables
                Label35.Text = Label35.Text & " " & log_variables(jjj)
            Next
            Return num_variables
        End If
    End Function

#End Region

#Region "Работа с лог. операциями"

    ''' <summary>
    ''' Collects every occurrence of each operator, grouped by kind in the order '-', '^', '=', 'v',
    ''' '&gt;', with their positions in num_log_operations. Returns the total, or 0 after a message.
    ''' </summary>
    Public Function kol_logical_operation() As Integer
        num_operations = 0
        Dim n_start As Integer
        ' n_end is one past the last character, so the scan covers positions 1 to Len.
        Dim n_end As Integer = Len(logical_expression) + 1
        Dim n_pos As Integer
        Dim op_scan As String = "-"

        Do While op_scan <> "End"
            n_start = 1
            ' After a hit the scan resumes just past it. After a miss it steps by one, each later
            ' InStr again returning 0, until n_start reaches n_end.
            Do While n_start < n_end
                n_pos = InStr(n_start, logical_expression, op_scan)
                If n_pos > 0 Then
                    num_operations = num_operations + 1
                    log_operations(num_operations) = op_scan
                    num_log_operations(num_operations) = n_pos
                    n_start = n_pos + 1
                Else
                    n_start = n_start + 1
                End If
            Loop

            Select Case op_scan
                Case "-"
                    op_scan = "^"
                Case "^"
                    op_scan = "="
                Case "="
                    op_scan = "v"
                Case "v"
                    op_scan = ">"
                Case ">"
                    op_scan = "End"
            End Select
        Loop

        If num_operations = 0 Then
            MsgBox("В логическом выражении отсутствуют логические операции", MsgBoxStyle.DefaultButton2, "Сообщение об ошибке")
            Return 0
        Else
            ' Only neighbours in the collected list are compared, and only when the later-listed
            ' one sits exactly one place to the right. '--A' lists '-' at 1 and 2, a difference of
            ' 1, and is rejected; 'A^-B' lists '-' at 3 then '^' at 2, a difference of -1, and
            ' passes.
            For iii = 1 To num_operations - 1
                If num_log_operations(iii + 1) - num_log_operations(iii) = 1 Then
                    MsgBox("В логическом выражении логические операции стоят рядом", MsgBoxStyle.DefaultButton2, "Сообщение об ошибке")
                    Return 0
                End If
            Next

            ' Label36 lists the operations grouped by kind, not in the order they appear.
            Label36.Text = "Операции: "
            For i = 1 To num_operations
                Label36.Text = Label36.Text & " " & log_operations(i)
            Next
            Return num_operations
        End If
    End Function

#End Region

    ''' <summary>
    ''' Pairs each ')' with a '(' and returns 10 when the numbers of '(' and ')' differ, else 0.
    ''' num_skobok(k, 1) holds the position of the k-th '(', and num_skobok(k, 2) the position of
    ''' its matching ')', or 0 while unmatched.
    ''' </summary>
    Public Function kol_skobok() As Integer
        Dim n_skob As Integer
        kol_skobok_o = 0
        kol_skobok_z = 0
        Dim n_start As Integer = 1
        Dim j As Integer
        Dim n_end As Integer = Len(logical_expression) + 1
        Dim n_min As Integer
        Dim n_pos As Integer

        ' First pass: positions of each '(' in left-to-right order.
        Do While n_start < n_end
            n_pos = InStr(n_start, logical_expression, "(")
            If n_pos > 0 Then
                kol_skobok_o = kol_skobok_o + 1
                num_skobok(kol_skobok_o, 1) = n_pos
                n_start = n_pos + 1
            Else
                n_start = n_start + 1
            End If
        Loop

        n_start = 1
        Do While n_start < n_end
            n_pos = InStr(n_start, logical_expression, ")")
            If n_pos > 0 Then
                kol_skobok_z = kol_skobok_z + 1
                ' n_min starts at n_end, which is larger than any distance within the string, so
                ' the first candidate always replaces it.
                n_min = n_end
                ' Picks, among the unmatched '(' left of this ')', the one at the smallest
                ' distance, which is the nearest. For '((A^B)vC)', the ')' at 6 sees distances 5
                ' and 4 and takes the '(' at 2; the ')' at 9 then has only the '(' at 1 left.
                For j = 1 To kol_skobok_o
                    If n_min > n_pos - num_skobok(j, 1) And num_skobok(j, 2) = 0 And n_pos > num_skobok(j, 1) Then
                        n_min = n_pos - num_skobok(j, 1)
                        n_skob = j
                    End If
                Next
                num_skobok(n_skob, 2) = n_pos
                n_start = n_pos + 1
            Else
                n_start = n_start + 1
            End If
        Loop

        ' Shows the first five bracket pairs; slots beyond the brackets found show 0.
        Label93.Text = "Скобки: " & Str(num_skobok(1, 1)) & Str(num_skobok(1, 2)) & Str(num_skobok(2, 1)) & Str(num_skobok(2, 2)) & Str(num_skobok(3, 1)) & Str(num_skobok(3, 2)) & Str(num_skobok(4, 1)) & Str(num_skobok(4, 2)) & Str(num_skobok(5, 1)) & Str(num_skobok(5, 2))

        ' Only the counts are compared here, not the order of the brackets.
        If kol_skobok_o <> kol_skobok_z Then
            MsgBox("В логическом выражении количество левых и правых скобок не совпадает", MsgBoxStyle.DefaultButton2, "Сообщение об ошибке")
            Return 10
        Else
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Evaluates the operation chosen by Button109_Click into DataGridView3 column kol_stolb, heads
    ''' that column with the subexpression text, and returns the expression as rewritten by
    ''' change_logical_expression. Because num_current is 1-based, Substring(num_current, 1) is the
    ''' character right after the operator and Substring(num_current - 2, 1) the one right before
    ''' it.
    ''' </summary>
    Public Function No_skob(ByVal log_expression As String) As String
        Dim k As Integer
        Dim n_col1 As Integer = 0
        Dim n_col2 As Integer = 0

        ' Negation takes one operand. For '-A' with num_current 1, the operand is 'A' and the
        ' header is '-A'.
        If log_current = "-" Then
            s_column(1) = log_current & log_expression.Substring(num_current, 1)
            Terminal()
            DataGridView3.Columns(kol_stolb).HeaderText = s_column(1)
            ' After Exit For, k keeps the index of the matching alfabeta entry, and call_column
            ' maps that index to a grid column.
            For k = 1 To 16
                If alfabeta(k) = log_expression.Substring(num_current, 1) Then
                    n_col1 = k
                    Exit For
                End If
            Next
            n_col1 = call_column(k)
            ' The single operand column is passed twice, because Op_execute takes two source
            ' columns.
            Op_execute(kol_stolb, n_col1, n_col1)
            log_expression = change_logical_expression(log_expression)
            ' kol_stolb advances only after the rewrite, so each reduced operation gets the next
            ' column.
            kol_stolb = kol_stolb + 1
            Return log_expression
        Else
            ' Binary case: for 'AvB^C' with num_current 4, the header is 'B^C', built from index
            ' 2, the operator and index 4.
            s_column(1) = log_expression.Substring(num_current - 2, 1) & log_current & log_expression.Substring(num_current, 1)
            Terminal()
            DataGridView3.Columns(kol_stolb).HeaderText = s_column(1)
            ' Two separate lookups follow: k from the first loop gives the left operand's column,
            ' and k from the second loop gives the right operand's.
            For k = 1 To 16
                If alfabeta(k) = log_expression.Substring(num_current - 2, 1) Then
                    Exit For
                End If
            Next
            n_col1 = call_column(k)
            For k = 1 To 16
                If alfabeta(k) = log_expression.Substring(num_current, 1) Then
                    Exit For
                End If
            Next
            n_col2 = call_column(k)
            Op_execute(kol_stolb, n_col1, n_col2)
            log_expression = change_logical_expression(log_expression)
            kol_stolb = kol_stolb + 1
            Return log_expression
        End If
    End Function

End Class
