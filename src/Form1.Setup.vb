' Sets up a form that works with logical expression strings. On load it fills the qwes and repl
' tables with 100 expression strings and their matching answer strings, in ten groups of ten. It
' also builds fixed truth-table grids for two and three variables, then seeds the operator and
' letter tables. Button7 picks one of the ten expressions in group 7 at random, shows it on
' Button8 and keeps its answer in rp. Init_variables rebuilds DataGridView3 for one to three
' variables from num_variables and log_variables. The loop counters i, j, iii and jjj are form
' fields shared by these methods, and InitGrid, InactGrid, InitGrid2 and InactGrid2 index fixed
' rows that must already have been added.
Partial Public Class Form1

    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button48 As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents DataGridView2 As DataGridView
    Friend WithEvents DataGridView3 As DataGridView

    ''' <summary>
    ''' Form-level loop counters, reused by Form1_Load, Init_variables and InactGrid2. A method
    ''' looping on i or j must not call another method that loops on the same field inside that
    ''' loop, or the outer loop's position is overwritten.
    ''' </summary>
    Dim i, j As Integer
    ''' <summary>
    ''' num_job is 0 after load and 1 after Button48 is clicked; num_qv4 is set to 22 by Button7.
    ''' iii and jjj are the counters used by the grid-initialising methods.
    ''' </summary>
    Dim num_job, num_job2, kol_op, num_qv4, jjj, iii As Integer
    ''' <summary>
    ''' kol_stolb is set by Init_variables to the number of variable columns it filled (1, 2 or 3);
    ''' auto_number is zeroed on load.
    ''' </summary>
    Dim kol_stolb, num_variables, auto_number As Integer
    Dim g As Color
    ''' <summary>
    ''' Holds the answer string from repl for the expression currently shown on Button8.
    ''' </summary>
    Dim rp As String
    ''' <summary>
    ''' Starts as "D" on load.
    ''' </summary>
    Dim term_current As String

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        ' A green Button7 ignores clicks entirely, so no new expression is drawn and TextBox2 is
        ' not cleared.
        If Button7.BackColor = Color.Green Then Exit Sub
        Randomize()
        ' A new index is drawn only on the first click, while the button is not yet Azure; later
        ' clicks reuse i_qwes(7), so the same expression stays on screen. Rnd() is in [0, 1), so
        ' Int(10 * Rnd() + 1) gives 1 to 10; for example, Rnd() = 0.37 gives Int(4.7) = 4.
        If Not Button7.BackColor = Color.Azure Then i_qwes(7) = Int(10 * Rnd() + 1)
        Button7.BackColor = Color.Azure
        Button8.Text = qwes(7, i_qwes(7))
        ' The expected answer is taken from the same group and index as the shown expression, so
        ' qwes and repl must stay paired entry for entry.
        rp = repl(7, i_qwes(7))
        TextBox2.Text = ""
        num_qv4 = 22
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If d1 > Date.Parse("10.01.2020") Then Application.Exit()
        g = Color.Green
        ' The tables are indexed (group, variant) from 1, with groups 1 to 10 and variants 1 to
        ' 10. Each repl entry is the answer string for the qwes entry with the same two indices.
        qwes(1, 1) = "(Av-A)^B"
        repl(1, 1) = "B"
        qwes(1, 2) = "(Av-A)vB"
        repl(1, 2) = "1"
        qwes(1, 3) = "(A^-A)^B"
        repl(1, 3) = "0"
        qwes(1, 4) = "(A^-A)vB"
        repl(1, 4) = "B"

        qwes(1, 5) = "AvA^B"
        repl(1, 5) = "A"
        qwes(1, 6) = "A^(AvB)"
        repl(1, 6) = "A"
        qwes(1, 7) = "(Av-A)^(Bv-B)"
        repl(1, 7) = "1"
        qwes(1, 8) = "(Av-A)v(Bv-B)"
        repl(1, 8) = "1"

        qwes(1, 9) = "(A^-A)^(Bv-B)"
        repl(1, 9) = "0"
        qwes(1, 10) = "(A^-A)v(Bv-B)"
        repl(1, 10) = "1"

        qwes(2, 1) = "(Av-AvB)^B"
        repl(2, 1) = "B"
        qwes(2, 2) = "(Av-AvB)vB"
        repl(2, 2) = "1"
        qwes(2, 3) = "(A^-AvB)^B"
        repl(2, 3) = "B"
        qwes(2, 4) = "(A^-AvB)vB"
        repl(2, 4) = "B"

        qwes(2, 5) = "(A^-A^B)^B"
        repl(2, 5) = "0"
        qwes(2, 6) = "(A^-A^B)vB"
        repl(2, 6) = "B"
        qwes(2, 7) = "(Av-AvB)^(Bv-B)"
        repl(2, 7) = "1"
        qwes(2, 8) = "(Av-AvB)v(Bv-B)"
        repl(2, 8) = "1"

        qwes(2, 9) = "(A^-A^B)^(Bv-B)"
        repl(2, 9) = "0"
        qwes(2, 10) = "(A^-A^B)v(Bv-B)"
        repl(2, 10) = "1"

        qwes(3, 1) = "(-(AvB))vB"
        repl(3, 1) = "-AvB"
        qwes(3, 2) = "(-(A^B))^B"
        repl(3, 2) = "-A^B"
        qwes(3, 3) = "(-(AvB))vA"
        repl(3, 3) = "-BvA"
        qwes(3, 4) = "(-(A^B))^A"
        repl(3, 4) = "-B^A"

        qwes(3, 5) = "(-(AvB))v(-(Bv-B))"
        repl(3, 5) = "-A^-B"
        qwes(3, 6) = "(-(A^B))v(-(Bv-B))"
        repl(3, 6) = "-Av-B"
        qwes(3, 7) = "(-(AvB))v(-(Av-A))"
        repl(3, 7) = "-A^-B"
        qwes(3, 8) = "(-(A^B))v(-(Av-A))"
        repl(3, 8) = "-Av-B"

        qwes(3, 9) = "(-(AvB))^(-(B^-B)"
        repl(3, 9) = "-A^-B"
        qwes(3, 10) = "(-(AvB))^(-(A^-A)"
        repl(3, 10) = "-A^-B"

        qwes(4, 1) = "(-A)->BvC"
        repl(4, 1) = "AvBvC"
        qwes(4, 2) = "(-B)->AvC"
        repl(4, 2) = "BvAvC"
        qwes(4, 3) = "(-C)->AvB"
        repl(4, 3) = "CvAvB"
        qwes(4, 4) = "(-A)->B^C"
        repl(4, 4) = "AvB^C"
        qwes(4, 5) = "(-B)->A^C"
        repl(4, 5) = "BvA^C"
        qwes(4, 6) = "(-C)->A^B"
        repl(4, 6) = "CvA^B"

        qwes(4, 7) = "(-(AvB))->B"
        repl(4, 7) = "AvB"
        qwes(4, 8) = "(-(A^B))->C"
        repl(4, 8) = "A^BvC"
        qwes(4, 9) = "(-(AvB))->A"
        repl(4, 9) = "AvB"
        qwes(4, 10) = "(-(AvB))->C"
        repl(4, 10) = "AvBvC"

        qwes(5, 1) = "-(A^Bv-C)"
        repl(5, 1) = "(-Av-B)^C"
        qwes(5, 2) = "-(B^Av-C)"
        repl(5, 2) = "(-Bv-A)^C"
        qwes(5, 3) = "-(C^Av-B)"
        repl(5, 3) = "(-Cv-A)^B"
        qwes(5, 4) = "-((AvB)v-C)"
        repl(5, 4) = "-A^-B^C"
        qwes(5, 5) = "-((CvB)v-A)"
        repl(5, 5) = "-C^-B^A"

        qwes(5, 6) = "-(-Av(BvC))"
        repl(5, 6) = "A^-B^-C"
        qwes(5, 7) = "-(-A^(BvC))"
        repl(5, 7) = "Av-B^-C"
        qwes(5, 8) = "-(-Bv(AvC))"
        repl(5, 8) = "B^-A^-C"
        qwes(5, 9) = "-(-B^(AvC))"
        repl(5, 9) = "Bv-A^-C"
        qwes(5, 10) = "-(-C^(AvB))"
        repl(5, 10) = "Cv-A^-B"
        qwes(6, 1) = "(A^B)v(-A^B)vC"
        repl(6, 1) = "BvC"
        qwes(6, 2) = "(A^B)v(A^-B)vC"
        repl(6, 2) = "AvC"
        qwes(6, 3) = "(A^C)v(-A^C)vB"
        repl(6, 3) = "CvB"
        qwes(6, 4) = "(A^C)v(A^-C)vB"
        repl(6, 4) = "AvB"

        qwes(6, 5) = "(AvB)^(-AvB)^C"
        repl(6, 5) = "B^C"
        qwes(6, 6) = "(AvB)^(Av-B)^C"
        repl(6, 6) = "A^C"
        qwes(6, 7) = "(AvC)^(Av-C)^B"
        repl(6, 7) = "A^B"
        qwes(6, 8) = "(AvC)^(-AvC)^B"
        repl(6, 8) = "C^B"
        qwes(6, 9) = "(BvC)^(-BvC)^A"
        repl(6, 9) = "C^A"
        qwes(6, 10) = "(BvC)^(Bv-C)^A"
        repl(6, 10) = "B^A"

        qwes(7, 1) = "(AvBvC)^(Av-B^-C)"
        repl(7, 1) = "A"
        qwes(7, 2) = "(AvB^C)^(Av-Bv-C)"
        repl(7, 2) = "A"
        qwes(7, 3) = "(AvBvC)^(-A^-BvC)"
        repl(7, 3) = "C"
        qwes(7, 4) = "(A^BvC)^(-Av-BvC)"
        repl(7, 4) = "C"

        qwes(7, 5) = "((AvB)^C)v(-A^-B^C)"
        repl(7, 5) = "C"
        qwes(7, 6) = "(A^B^C)v((-Av-B)^C)"
        repl(7, 6) = "C"
        qwes(7, 7) = "(A^B^C)v((A^(-Bv-C))"
        repl(7, 7) = "A"
        qwes(7, 8) = "(A^(-Bv-C))v((A^B^C))"
        repl(7, 8) = "A"
        qwes(7, 9) = "(C^B^A)v((C^(-Bv-A))"
        repl(7, 9) = "C"
        qwes(7, 10) = "(B^(-Av-C))v((B^A^C))"
        repl(7, 10) = "B"

        qwes(8, 1) = "A<->(AvB)"
        repl(8, 1) = "-BvA"
        qwes(8, 2) = "B<->(AvB)"
        repl(8, 2) = "-AvB"
        qwes(8, 3) = "A<->(A^B)"
        repl(8, 3) = "-AvB"
        qwes(8, 4) = "B<->(A^B)"
        repl(8, 4) = "-BvA"
        qwes(8, 5) = "A<->(AvC)"
        repl(8, 5) = "-CvA"
        qwes(8, 6) = "C<->(AvC)"
        repl(8, 6) = "-AvC"

        qwes(8, 7) = "(AvB)<->A"
        repl(8, 7) = "-BvA"
        qwes(8, 8) = "(AvB)<->B"
        repl(8, 8) = "-AvB"
        qwes(8, 9) = "(A^B)<->B"
        repl(8, 9) = "-BvA"
        qwes(8, 10) = "(A^C)<->C"
        repl(8, 10) = "-CvA"

        qwes(9, 1) = "A^(AvBvC)"
        repl(9, 1) = "A"
        qwes(9, 2) = "B^(AvBvC)"
        repl(9, 2) = "B"
        qwes(9, 3) = "C^(AvBvC)"
        repl(9, 3) = "C"
        qwes(9, 4) = "Av(A^B^C)"
        repl(9, 4) = "A"
        qwes(9, 5) = "Bv(A^B^C)"
        repl(9, 5) = "B"
        qwes(9, 6) = "Cv(A^B^C)"
        repl(9, 6) = "C"

        qwes(9, 7) = "A^(A^BvC)"
        repl(9, 7) = "A^(BvC)"
        qwes(9, 8) = "B^(A^BvC)"
        repl(9, 8) = "B^(AvC)"
        qwes(9, 9) = "C^(A^BvC)"
        repl(9, 9) = "C"
        qwes(9, 10) = "A^(AvB^C)"
        repl(9, 10) = "A"

        qwes(10, 1) = "-(AvB)^A^-BvC"
        repl(10, 1) = "C"
        qwes(10, 2) = "-(AvC)^A^-CvB"
        repl(10, 2) = "B"
        qwes(10, 3) = "-(BvC)^B^-CvA"
        repl(10, 3) = "A"
        qwes(10, 4) = "(-(A^B)vAv-B)^C"
        repl(10, 4) = "C"
        qwes(10, 5) = "(-(A^C)vAv-C)^B"
        repl(10, 5) = "B"
        qwes(10, 6) = "(-(B^C)vBv-C)^A"
        repl(10, 6) = "A"
        qwes(10, 7) = "-(Av-BvC)^(Av-C)"
        repl(10, 7) = "-A^B^-C"
        qwes(10, 8) = "-(Bv-CvA)^(Bv-A)"
        repl(10, 8) = "-B^C^-A"
        qwes(10, 9) = "-(Cv-AvB)^(Cv-B)"
        repl(10, 9) = "-C^A^-B"
        qwes(10, 10) = "-(A^-B^C)^(A^-C)"
        repl(10, 10) = "A^-C"

        ' Rows must be added before InitGrid and InactGrid run, because both write fixed row
        ' indexes 0 to 3 and would fail on a grid with fewer rows.
        For i = 1 To 4
            DataGridView1.Rows.Add()
        Next
        With DataGridView1
            .Columns(0).HeaderText = "A"
            .Columns(1).HeaderText = "B"
        End With
        num_job = 0
        ' InitGrid already zeroes columns 2 to 5, so the following InactGrid call writes the same
        ' zeros again.
        InitGrid()
        InactGrid()
        ' DataGridView2 needs eight rows, one per combination of three inputs, before InitGrid2
        ' and InactGrid2 index rows 0 to 7.
        For i = 1 To 8
            DataGridView2.Rows.Add()
        Next
        With DataGridView2
            .Columns(0).HeaderText = "A"
            .Columns(1).HeaderText = "B"
            .Columns(2).HeaderText = "С"
        End With
        InitGrid2()
        InactGrid2()
        num_job2 = 0
        ' Operator characters stored in order from index 1 to 5.
        priory_op(1) = "-"
        priory_op(2) = "^"
        priory_op(3) = "="
        priory_op(4) = "v"
        priory_op(5) = ">"
        term_current = "D"
        kol_op = 0

        ' Letters A to P at indices 1 to 16, so alfabeta(k) is the k-th capital letter; for
        ' example, alfabeta(4) is "D", the same letter term_current starts with.
        alfabeta(1) = "A"
        alfabeta(2) = "B"
        alfabeta(3) = "C"
        alfabeta(4) = "D"
        alfabeta(5) = "E"
        alfabeta(6) = "F"
        alfabeta(7) = "G"
        alfabeta(8) = "H"
        alfabeta(9) = "I"
        alfabeta(10) = "J"
        alfabeta(11) = "K"
        alfabeta(12) = "L"
        alfabeta(13) = "M"
        alfabeta(14) = "N"
        alfabeta(15) = "O"
        alfabeta(16) = "P"
        auto_number = 0
    End Sub

    Private Sub Form1_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        ' Keeps Label2 60 pixels above the form's outer bottom edge whenever the form is resized.
        Label2.Top = Me.Height - 60
    End Sub

    Private Sub Button48_Click(sender As Object, e As EventArgs) Handles Button48.Click
        With DataGridView1
            ' Only two working columns stay visible after this, because columns 4 and 5 are
            ' hidden. InitGrid then resets the input cells and zeroes all four working columns,
            ' including the hidden ones.
            .Columns(2).HeaderText = "- A"
            .Columns(3).HeaderText = "- A v B"
            .Columns(4).Visible = False
            .Columns(5).Visible = False
        End With
        InitGrid()
        Me.Label10.Text = "- A v B"
        Button48.BackColor = Color.RosyBrown
        num_job = 1
    End Sub

    Sub Init_variables()
        ' Old rows are removed first so the grid ends up with exactly 2, 4 or 8 rows for 1, 2 or 3
        ' variables.
        DataGridView3.Rows.Clear()
        Init_Header()
        ' Any num_variables other than 1, 2 or 3 matches no Case, so no rows are added and
        ' kol_stolb keeps its previous value.
        Select Case num_variables
            Case 1
                For i = 1 To 2
                    DataGridView3.Rows.Add()
                Next
                With DataGridView3
                    .Columns(0).HeaderText = log_variables(1)
                End With
                With DataGridView3
                    .Rows(0).Cells(0).Value = 1
                    .Rows(1).Cells(0).Value = 0
                End With
                kol_stolb = 1
            Case 2
                For i = 1 To 4
                    DataGridView3.Rows.Add()
                Next
                With DataGridView3
                    .Columns(0).HeaderText = log_variables(1)
                    .Columns(1).HeaderText = log_variables(2)
                End With
                With DataGridView3
                    ' With two variables, rows count upward with column 0 as the high bit: 00, 01,
                    ' 10, 11.
                    .Rows(0).Cells(0).Value = 0
                    .Rows(0).Cells(1).Value = 0
                    .Rows(1).Cells(0).Value = 0
                    .Rows(1).Cells(1).Value = 1
                    .Rows(2).Cells(0).Value = 1
                    .Rows(2).Cells(1).Value = 0
                    .Rows(3).Cells(0).Value = 1
                    .Rows(3).Cells(1).Value = 1
                End With
                kol_stolb = 2
            Case 3
                For i = 1 To 8
                    DataGridView3.Rows.Add()
                Next
                With DataGridView3
                    .Columns(0).HeaderText = log_variables(1)
                    .Columns(1).HeaderText = log_variables(2)
                    .Columns(2).HeaderText = log_variables(3)
                End With
                With DataGridView3
                    ' With three variables, the order differs from the two-variable case: column c
                    ' in row k is 1 minus bit c of k, so column 0 toggles fastest and the table
                    ' counts down from 111. For example, row 5 (binary 101) gives 0, 1, 0.
                    .Rows(0).Cells(0).Value = 1
                    .Rows(0).Cells(1).Value = 1
                    .Rows(0).Cells(2).Value = 1
                    .Rows(1).Cells(0).Value = 0
                    .Rows(1).Cells(1).Value = 1
                    .Rows(1).Cells(2).Value = 1
                    .Rows(2).Cells(0).Value = 1
                    .Rows(2).Cells(1).Value = 0
                    .Rows(2).Cells(2).Value = 1
                    .Rows(3).Cells(0).Value = 0
                    .Rows(3).Cells(1).Value = 0
                    .Rows(3).Cells(2).Value = 1
                    .Rows(4).Cells(0).Value = 1
                    .Rows(4).Cells(1).Value = 1
                    .Rows(4).Cells(2).Value = 0
                    .Rows(5).Cells(0).Value = 0
                    .Rows(5).Cells(1).Value = 1
                    .Rows(5).Cells(2).Value = 0
                    .Rows(6).Cells(0).Value = 1
                    .Rows(6).Cells(1).Value = 0
                    .Rows(6).Cells(2).Value = 0
                    .Rows(7).Cells(0).Value = 0
                    .Rows(7).Cells(1).Value = 0
                    .Rows(7).Cells(2).Value = 0
                End With
                kol_stolb = 3
        End Select
        ' Runs last so the read-only flags land on the rows just added.
        InitGrid3()
    End Sub


    Sub InitGrid()
        ' Rows are filled in counting order 00, 01, 10, 11, with column 0 as the high bit. The A
        ' and B cells are locked so only the later columns can be edited.
        With DataGridView1
            .Rows(0).Cells(0).Value = 0
            .Rows(0).Cells(0).ReadOnly = True
            .Rows(0).Cells(1).Value = 0
            .Rows(0).Cells(1).ReadOnly = True

            .Rows(1).Cells(0).Value = 0
            .Rows(1).Cells(0).ReadOnly = True
            .Rows(1).Cells(1).Value = 1
            .Rows(1).Cells(1).ReadOnly = True

            .Rows(2).Cells(0).Value = 1
            .Rows(2).Cells(0).ReadOnly = True
            .Rows(2).Cells(1).Value = 0
            .Rows(2).Cells(1).ReadOnly = True

            .Rows(3).Cells(0).Value = 1
            .Rows(3).Cells(0).ReadOnly = True
            .Rows(3).Cells(1).Value = 1
            .Rows(3).Cells(1).ReadOnly = True

            ' Columns 2 to 5 are reset to 0 in all four rows, so DataGridView1 must have at least
            ' six columns.
            For iii = 2 To 5
                For jjj = 0 To 3
                    .Rows(jjj).Cells(iii).Value = 0
                Next
            Next
        End With
    End Sub
    Sub InitGrid2()
        With DataGridView2
            ' Eight rows count from 000 to 111 with column 0 as the high bit; for example, row 5
            ' is binary 101, giving 1, 0, 1.
            .Rows(0).Cells(0).Value = 0
            .Rows(0).Cells(1).Value = 0
            .Rows(0).Cells(2).Value = 0

            .Rows(1).Cells(0).Value = 0
            .Rows(1).Cells(1).Value = 0
            .Rows(1).Cells(2).Value = 1

            .Rows(2).Cells(0).Value = 0
            .Rows(2).Cells(1).Value = 1
            .Rows(2).Cells(2).Value = 0

            .Rows(3).Cells(0).Value = 0
            .Rows(3).Cells(1).Value = 1
            .Rows(3).Cells(2).Value = 1

            .Rows(4).Cells(0).Value = 1
            .Rows(4).Cells(1).Value = 0
            .Rows(4).Cells(2).Value = 0

            .Rows(5).Cells(0).Value = 1
            .Rows(5).Cells(1).Value = 0
            .Rows(5).Cells(2).Value = 1

            .Rows(6).Cells(0).Value = 1
            .Rows(6).Cells(1).Value = 1
            .Rows(6).Cells(2).Value = 0

            .Rows(7).Cells(0).Value = 1
            .Rows(7).Cells(1).Value = 1
            .Rows(7).Cells(2).Value = 1

            ' Only the three input columns are locked; columns from 3 onward stay editable.
            For iii = 0 To 7
                For jjj = 0 To 2
                    .Rows(iii).Cells(jjj).ReadOnly = True
                Next
            Next
        End With
    End Sub
    ''' <summary>
    ''' Makes the variable columns 0 to num_variables - 1 of DataGridView3 read-only, as InitGrid2
    ''' does for DataGridView2.
    ''' </summary>
    Sub InitGrid3()
        ' num_variables must not exceed the column count of DataGridView3, or the Cells(jjj)
        ' lookup fails.
        For iii = 0 To DataGridView3.Rows.Count - 1
            For jjj = 0 To num_variables - 1
                DataGridView3.Rows(iii).Cells(jjj).ReadOnly = True
            Next
        Next
    End Sub
    Sub InactGrid()
        ' Repeats the zeroing of columns 2 to 5 that InitGrid does, cell by cell, for the same
        ' four rows.
        DataGridView1.Rows(0).Cells(2).Value = 0
        DataGridView1.Rows(0).Cells(3).Value = 0
        DataGridView1.Rows(0).Cells(4).Value = 0
        DataGridView1.Rows(0).Cells(5).Value = 0
        DataGridView1.Rows(1).Cells(2).Value = 0
        DataGridView1.Rows(1).Cells(3).Value = 0
        DataGridView1.Rows(1).Cells(4).Value = 0
        DataGridView1.Rows(1).Cells(5).Value = 0
        DataGridView1.Rows(2).Cells(2).Value = 0
        DataGridView1.Rows(2).Cells(3).Value = 0
        DataGridView1.Rows(2).Cells(4).Value = 0
        DataGridView1.Rows(2).Cells(5).Value = 0
        DataGridView1.Rows(3).Cells(2).Value = 0
        DataGridView1.Rows(3).Cells(3).Value = 0
        DataGridView1.Rows(3).Cells(4).Value = 0
        DataGridView1.Rows(3).Cells(5).Value = 0
    End Sub
    Sub InactGrid2()
        ' Uses the shared i and j fields and writes columns 3 to 11, so DataGridView2 must have at
        ' least twelve columns and eight rows.
        For i = 0 To 7
            For j = 3 To 11
                DataGridView2.Rows(i).Cells(j).Value = 0
            Next
        Next
    End Sub
End Class
