Partial Public Class Form1

    ''' <summary>
    ''' Only Button107_Click assigns this, with 7.
    ''' </summary>
    Dim num_col As Integer

    ''' <summary>
    ''' Declaring these fields WithEvents is what lets the Handles clauses in this class attach. If
    ''' one of these fields is later given a different control, its handlers move to that control.
    ''' While a field is Nothing, its handler cannot run.
    ''' </summary>
    Friend WithEvents Button54 As System.Windows.Forms.Button
    Friend WithEvents Button53 As System.Windows.Forms.Button
    Friend WithEvents Button52 As System.Windows.Forms.Button
    Friend WithEvents Button51 As System.Windows.Forms.Button
    Friend WithEvents Button50 As System.Windows.Forms.Button
    Friend WithEvents Button49 As System.Windows.Forms.Button
    Friend WithEvents Button62 As System.Windows.Forms.Button
    Friend WithEvents Button63 As System.Windows.Forms.Button
    Friend WithEvents Button64 As System.Windows.Forms.Button
    Friend WithEvents Button65 As System.Windows.Forms.Button
    Friend WithEvents Button66 As System.Windows.Forms.Button
    Friend WithEvents Button67 As System.Windows.Forms.Button
    Friend WithEvents Button68 As System.Windows.Forms.Button
    Friend WithEvents Button55 As System.Windows.Forms.Button
    Friend WithEvents Button56 As System.Windows.Forms.Button
    Friend WithEvents Button57 As System.Windows.Forms.Button
    Friend WithEvents Button58 As System.Windows.Forms.Button
    Friend WithEvents Button59 As System.Windows.Forms.Button
    Friend WithEvents Button60 As System.Windows.Forms.Button
    Friend WithEvents Button61 As System.Windows.Forms.Button
    Friend WithEvents Button69 As System.Windows.Forms.Button
    ''' <summary>
    ''' Label13 is written only by Button93_Click in this class, with the text of the formula whose
    ''' code that handler sets.
    ''' </summary>
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Button93 As System.Windows.Forms.Button
    ''' <summary>
    ''' The TextBox fields feed the header buttons at the end of the class. Each box is read once
    ''' per click, and its text is copied exactly as typed.
    ''' </summary>
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Every formula handler follows the same pattern. Columns 0 and 1 are never touched, column 2
    ''' always gets a header and stays visible, columns 3 and 4 are shown or hidden by formula, and
    ''' column 5 is always hidden. DataGridView1 therefore needs at least six columns, or Columns(5)
    ''' throws ArgumentOutOfRangeException.
    ''' </summary>
    Private Sub Button49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button49.Click
        ' The With block changes only HeaderText and Visible. No rows or cell values are touched
        ' here.
        With DataGridView1
            ' Column 2 holds the intermediate subterm and column 3 the result, which matches the
            ' text placed in Label10.
            .Columns(2).HeaderText = "- B"
            .Columns(3).HeaderText = "A v - B"
            .Columns(3).Visible = True
            ' A hidden column keeps whatever header the previous formula gave it, so every formula
            ' that shows a column must set its header again.
            .Columns(4).Visible = False
            .Columns(5).Visible = False

        End With
        ' The grid is rebuilt after the headers and visibility are changed, so it sees this
        ' formula's layout.
        Call InitGrid()
        ' Label10 shows the whole formula, which here is the same text as the header of the last
        ' visible column, column 3.
        Label10.Text = "A v - B"
        ' Nothing in these handlers restores the colour, so every formula pressed stays marked.
        Button49.BackColor = Color.RosyBrown
        ' This runs after InitGrid, so during that call num_job still holds the previously chosen
        ' formula's code, or 0 before the first choice.
        num_job = 2
    End Sub

    ''' <summary>
    ''' This has the same shape as Button49_Click: one subterm in column 2, the result in column 3,
    ''' and code 3. Button56_Click repeats these two headers and adds an outer negation in column 4,
    ''' so both handlers must be edited together if the notation changes.
    ''' </summary>
    Private Sub Button50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button50.Click
        With DataGridView1
            .Columns(2).HeaderText = "- A"
            .Columns(3).HeaderText = "- A ^ B"
            .Columns(3).Visible = True
            .Columns(4).Visible = False
            .Columns(5).Visible = False

        End With
        Call InitGrid()
        Label10.Text = "- A ^ B"
        Button50.BackColor = Color.RosyBrown
        ' Across this class, the num_job values run from 2 to 35 without gaps, one per formula. No
        ' handler here sets 1.
        num_job = 3
    End Sub

    ''' <summary>
    ''' Button68_Click builds on the same two columns, "- B" and "A ^ - B", and negates the result
    ''' in column 4 under code 15.
    ''' </summary>
    Private Sub Button51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button51.Click
        With DataGridView1
            .Columns(2).HeaderText = "- B"
            .Columns(3).HeaderText = "A ^ - B"
            .Columns(3).Visible = True
            .Columns(4).Visible = False
            .Columns(5).Visible = False

        End With
        Call InitGrid()
        Label10.Text = "A ^ - B"
        Button51.BackColor = Color.RosyBrown
        num_job = 4
    End Sub

    ''' <summary>
    ''' Here column 2 holds the whole disjunction rather than a negation, and column 3 negates it.
    ''' Button53_Click follows the same layout with a conjunction.
    ''' </summary>
    Private Sub Button52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button52.Click
        With DataGridView1
            .Columns(2).HeaderText = "A v B"
            .Columns(3).HeaderText = "- (A v B)"
            .Columns(3).Visible = True
            .Columns(4).Visible = False
            .Columns(5).Visible = False

        End With
        Call InitGrid()
        Label10.Text = "- (A v B)"
        Button52.BackColor = Color.RosyBrown
        num_job = 5
    End Sub

    Private Sub Button53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button53.Click
        With DataGridView1
            .Columns(2).HeaderText = "A ^ B"
            .Columns(3).HeaderText = "- (A ^ B)"
            .Columns(3).Visible = True
            .Columns(4).Visible = False
            .Columns(5).Visible = False

        End With
        Call InitGrid()
        Label10.Text = "- (A ^ B)"
        Button53.BackColor = Color.RosyBrown
        num_job = 6
    End Sub

    ''' <summary>
    ''' Button57_Click shares these two headers and adds column 4, so codes 7 and 12 differ only in
    ''' that extra negated column.
    ''' </summary>
    Private Sub Button54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button54.Click
        With DataGridView1
            .Columns(2).HeaderText = "- A"
            .Columns(3).HeaderText = "- A -> B"
            .Columns(3).Visible = True
            .Columns(4).Visible = False
            .Columns(5).Visible = False

        End With
        Call InitGrid()
        Label10.Text = "- A -> B"
        Button54.BackColor = Color.RosyBrown
        num_job = 7
    End Sub

    ''' <summary>
    ''' This shares its column 2 and 3 headers with Button55_Click, which adds the outer negation in
    ''' column 4 under code 14.
    ''' </summary>
    Private Sub Button61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button61.Click
        With DataGridView1
            .Columns(2).HeaderText = "- B"
            .Columns(3).HeaderText = "A -> - B"
            .Columns(3).Visible = True
            .Columns(4).Visible = False
            .Columns(5).Visible = False

        End With
        Call InitGrid()
        Label10.Text = "A -> - B"
        Button61.BackColor = Color.RosyBrown
        num_job = 8
    End Sub

    ''' <summary>
    ''' The resulting layout matches Button52_Click's, with an implication in place of the
    ''' disjunction.
    ''' </summary>
    Private Sub Button60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button60.Click
        With DataGridView1
            .Columns(2).HeaderText = "A -> B"
            .Columns(3).HeaderText = "- (A -> B)"
            ' Visibility changes are independent of each other, so hiding 4 and 5 before showing 3
            ' gives the same result as the other handlers.
            .Columns(4).Visible = False
            .Columns(5).Visible = False
            .Columns(3).Visible = True
        End With
        Call InitGrid()
        Label10.Text = "- (A -> B)"
        Button60.BackColor = Color.RosyBrown
        num_job = 9
    End Sub

    ''' <summary>
    ''' Column 3 holds the subterm that column 4 negates, so the grid shows each step of the formula
    ''' from left to right.
    ''' </summary>
    Private Sub Button59_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button59.Click
        With DataGridView1
            .Columns(2).HeaderText = "- A"
            .Columns(3).HeaderText = "- A v B"
            ' Three-step formulas use column 4 for the outer negation and show it. Column 5 stays
            ' hidden here too.
            .Columns(4).HeaderText = "- (- A v B)"
            .Columns(3).Visible = True
            .Columns(4).Visible = True
            .Columns(5).Visible = False
        End With
        Call InitGrid()
        Label10.Text = "- (- A v B)"
        Button59.BackColor = Color.RosyBrown
        num_job = 10
    End Sub

    ''' <summary>
    ''' Column 3 holds a second negation rather than a combination. The result is therefore pushed
    ''' to column 4, even though the formula has only one binary connective.
    ''' </summary>
    Private Sub Button58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button58.Click
        With DataGridView1

            .Columns(2).HeaderText = "- A"
            .Columns(3).HeaderText = "- B"
            .Columns(4).HeaderText = "- A -> - B"
            .Columns(3).Visible = True
            .Columns(4).Visible = True
            .Columns(5).Visible = False
        End With
        Call InitGrid()
        Label10.Text = "- A -> - B"
        Button58.BackColor = Color.RosyBrown
        num_job = 11
    End Sub

    ''' <summary>
    ''' This is Button54_Click's layout with one more column. Column 4 negates the implication that
    ''' column 3 already holds.
    ''' </summary>
    Private Sub Button57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button57.Click
        With DataGridView1

            .Columns(2).HeaderText = "- A"
            .Columns(3).HeaderText = "- A -> B"
            .Columns(4).HeaderText = "- (- A -> B)"

            .Columns(3).Visible = True
            .Columns(4).Visible = True
            .Columns(5).Visible = False
        End With
        Call InitGrid()
        Label10.Text = "- (- A -> B)"
        Button57.BackColor = Color.RosyBrown
        num_job = 12
    End Sub

    ''' <summary>
    ''' This mirrors Button57_Click with a conjunction in place of the implication. Only the
    ''' headers, Label10, the button and code 13 differ.
    ''' </summary>
    Private Sub Button56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button56.Click
        With DataGridView1

            .Columns(2).HeaderText = "- A"
            .Columns(3).HeaderText = "- A ^ B"
            .Columns(4).HeaderText = "- (- A ^ B)"

            .Columns(3).Visible = True
            .Columns(4).Visible = True
            .Columns(5).Visible = False
        End With
        Call InitGrid()
        Label10.Text = "- (- A ^ B)"
        Button56.BackColor = Color.RosyBrown
        num_job = 13
    End Sub

    ''' <summary>
    ''' This is the three-column counterpart of Button61_Click: the same "- B" and "A -&gt; - B",
    ''' plus their negation in column 4.
    ''' </summary>
    Private Sub Button55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button55.Click
        With DataGridView1

            .Columns(2).HeaderText = "- B"
            .Columns(3).HeaderText = "A -> - B"
            .Columns(4).HeaderText = "- (A -> - B)"
            .Columns(3).Visible = True
            .Columns(4).Visible = True
            .Columns(5).Visible = False
        End With
        Call InitGrid()
        Label10.Text = "- (A -> - B)"
        Button55.BackColor = Color.RosyBrown
        num_job = 14
    End Sub

    ''' <summary>
    ''' The columns 2 and 3 headers are the same as in Button51_Click, and column 4 is made visible
    ''' for the negation.
    ''' </summary>
    Private Sub Button68_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button68.Click
        With DataGridView1
            .Columns(2).HeaderText = "- B"
            .Columns(3).HeaderText = "A ^ - B"
            .Columns(4).HeaderText = "- (A ^ - B)"
            .Columns(3).Visible = True
            .Columns(4).Visible = True
            .Columns(5).Visible = False
        End With
        Call InitGrid()
        Label10.Text = "- (A ^ - B)"
        Button68.BackColor = Color.RosyBrown
        num_job = 15
    End Sub

    ''' <summary>
    ''' After this handler, column 2 is the last visible column. Each later formula therefore sets
    ''' Visible on columns 3 to 5 itself, as every handler in this class does.
    ''' </summary>
    Private Sub Button67_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button67.Click
        With DataGridView1
            ' This is the only formula with a single derived column. Columns 3 to 5 are all
            ' hidden, and column 3 keeps its stale header.
            .Columns(2).HeaderText = "A <-> B"
            .Columns(3).Visible = False
            .Columns(4).Visible = False
            .Columns(5).Visible = False

        End With
        Call InitGrid()
        Label10.Text = "A <-> B"
        Button67.BackColor = Color.RosyBrown
        num_job = 16
    End Sub

    ''' <summary>
    ''' This uses the same column 2 header as Button67_Click and adds its negation in column 3.
    ''' Choosing it after Button67_Click brings column 3 back with a fresh header.
    ''' </summary>
    Private Sub Button66_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button66.Click
        With DataGridView1
            .Columns(2).HeaderText = "A <-> B"
            .Columns(3).HeaderText = "- (A <-> B)"
            .Columns(3).Visible = True
            .Columns(4).Visible = False
            .Columns(5).Visible = False
        End With
        Call InitGrid()
        Label10.Text = "- (A <-> B)"
        Button66.BackColor = Color.RosyBrown
        num_job = 17
    End Sub

    ''' <summary>
    ''' Button62_Click reuses both headers of this handler and negates its result in column 4.
    ''' Button64_Click and Button69_Click form the same pair with - B.
    ''' </summary>
    Private Sub Button65_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button65.Click
        With DataGridView1
            .Columns(2).HeaderText = "- A"
            .Columns(3).HeaderText = "- A <-> B"
            .Columns(3).Visible = True
            .Columns(4).Visible = False
            .Columns(5).Visible = False
        End With
        Call InitGrid()
        Label10.Text = "- A <-> B"
        Button65.BackColor = Color.RosyBrown
        num_job = 18
    End Sub

    Private Sub Button64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button64.Click
        With DataGridView1
            .Columns(2).HeaderText = "- B"
            .Columns(3).HeaderText = "A <-> - B"
            .Columns(3).Visible = True
            .Columns(4).Visible = False
            .Columns(5).Visible = False
        End With
        Call InitGrid()
        Label10.Text = "A <-> - B"
        Button64.BackColor = Color.RosyBrown
        num_job = 19
    End Sub

    ''' <summary>
    ''' This is a three-step layout like Button59_Click, with - B in place of - A.
    ''' </summary>
    Private Sub Button63_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button63.Click
        With DataGridView1
            .Columns(2).HeaderText = "- B"
            .Columns(3).HeaderText = "A v - B"
            .Columns(4).HeaderText = "- (A v - B)"
            .Columns(3).Visible = True
            .Columns(4).Visible = True
            .Columns(5).Visible = False
        End With
        Call InitGrid()
        Label10.Text = "-(A v - B)"
        Button63.BackColor = Color.RosyBrown
        num_job = 20
    End Sub

    Private Sub Button62_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button62.Click
        With DataGridView1
            .Columns(2).HeaderText = "- A"
            .Columns(3).HeaderText = "- A <-> B"
            .Columns(4).HeaderText = "- (- A <-> B)"
            .Columns(3).Visible = True
            .Columns(4).Visible = True
            .Columns(5).Visible = False
        End With
        Call InitGrid()
        Label10.Text = "- (- A <-> B)"
        Button62.BackColor = Color.RosyBrown
        num_job = 21
    End Sub

    Private Sub Button69_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button69.Click
        With DataGridView1
            .Columns(2).HeaderText = "- B"
            .Columns(3).HeaderText = "A <-> - B"
            .Columns(4).HeaderText = "- (A <-> - B)"
            .Columns(3).Visible = True
            .Columns(4).Visible = True
            .Columns(5).Visible = False
        End With
        Call InitGrid()
        Label10.Text = "- (A <-> - B)"
        Button69.BackColor = Color.RosyBrown
        num_job = 22
    End Sub

    ''' <summary>
    ''' This is the first handler that shows all four derived columns. Column 3, "A v B", does not
    ''' build on column 2, so the columns list subterms in order of use rather than forming a chain,
    ''' and column 5 carries the result.
    ''' </summary>
    Private Sub Button121_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button121.Click
        With DataGridView1
            .Columns(2).HeaderText = "- A"
            .Columns(3).HeaderText = "A v B"
            .Columns(4).HeaderText = "- (A v B)"
            .Columns(5).HeaderText = "- A -> - (A v B)"
            .Columns(3).Visible = True
            .Columns(4).Visible = True
            .Columns(5).Visible = True
        End With
        Call InitGrid()
        Label10.Text = "- A -> - (A v B)"
        Button121.BackColor = Color.RosyBrown
        num_job = 23
    End Sub

    ''' <summary>
    ''' Column 5 combines column 2 with column 4, and column 3 only feeds column 4. Because columns
    ''' 3 to 5 are left visible, a later two-column formula relies on its own Visible = False lines
    ''' to hide 4 and 5 again.
    ''' </summary>
    Private Sub Button122_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button122.Click
        With DataGridView1
            .Columns(2).HeaderText = "- A"
            .Columns(3).HeaderText = "- B"
            .Columns(4).HeaderText = "A v - B"
            .Columns(5).HeaderText = "- A ^ (A v - B)"
            .Columns(3).Visible = True
            .Columns(4).Visible = True
            .Columns(5).Visible = True
        End With
        Call InitGrid()
        Label10.Text = "- A ^ (A v - B)"
        Button122.BackColor = Color.RosyBrown
        num_job = 24
    End Sub

    Private Sub Button123_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button123.Click
        With DataGridView1
            .Columns(2).HeaderText = "- A"
            .Columns(3).HeaderText = "- B"
            .Columns(4).HeaderText = "A ^ - B"
            .Columns(5).HeaderText = "- A v (A ^ - B)"
            .Columns(3).Visible = True
            .Columns(4).Visible = True
            .Columns(5).Visible = True
        End With
        Call InitGrid()
        Label10.Text = "- A v (A ^ - B)"
        Button123.BackColor = Color.RosyBrown
        num_job = 25
    End Sub

    ''' <summary>
    ''' The formula has three subterms but uses only columns 2 to 4. Column 4 combines column 3 with
    ''' the plain variable B, which needs no column of its own, so column 5 stays hidden.
    ''' </summary>
    Private Sub Button128_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button128.Click
        With DataGridView1
            .Columns(2).HeaderText = "- B"
            .Columns(3).HeaderText = "A ^ - B"
            .Columns(4).HeaderText = "(A ^ - B) <-> B"
            .Columns(3).Visible = True
            .Columns(4).Visible = True
            .Columns(5).Visible = False
        End With
        Call InitGrid()
        Label10.Text = "(A ^ - B) <-> B"
        Button128.BackColor = Color.RosyBrown
        num_job = 26
    End Sub

    ''' <summary>
    ''' This extends Button128_Click's layout: column 4 joins B with column 3, and column 5 negates
    ''' that, so four derived columns are visible.
    ''' </summary>
    Private Sub Button127_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button127.Click
        With DataGridView1
            .Columns(2).HeaderText = "- B"
            .Columns(3).HeaderText = "A ^ - B"
            .Columns(4).HeaderText = "B v (A ^ - B)"
            .Columns(5).HeaderText = "- (B v (A ^ - B))"
            .Columns(3).Visible = True
            .Columns(4).Visible = True
            .Columns(5).Visible = True
        End With
        Call InitGrid()
        Label10.Text = "- (B v (A ^ - B))"
        Button127.BackColor = Color.RosyBrown
        num_job = 27
    End Sub

    ''' <summary>
    ''' This is Button127_Click with A and B swapped: - A, then - A ^ B, then the disjunction with
    ''' A, and finally its negation.
    ''' </summary>
    Private Sub Button126_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button126.Click
        With DataGridView1
            .Columns(2).HeaderText = "- A"
            .Columns(3).HeaderText = "- A ^ B"
            .Columns(4).HeaderText = "A v (- A ^ B)"
            .Columns(5).HeaderText = "- (A v (- A ^ B))"
            .Columns(3).Visible = True
            .Columns(4).Visible = True
            .Columns(5).Visible = True
        End With
        Call InitGrid()
        Label10.Text = "- (A v (- A ^ B))"
        Button126.BackColor = Color.RosyBrown
        num_job = 28
    End Sub

    ''' <summary>
    ''' Column 4, "B -&gt; A", depends on neither column 2 nor column 3. Column 5 joins columns 3
    ''' and 4 into the result.
    ''' </summary>
    Private Sub Button125_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button125.Click
        With DataGridView1
            .Columns(2).HeaderText = "- A"
            .Columns(3).HeaderText = "- A v B"
            .Columns(4).HeaderText = "B -> A"
            .Columns(5).HeaderText = "(- A v B) ^ (B -> A)"
            .Columns(3).Visible = True
            .Columns(4).Visible = True
            .Columns(5).Visible = True
        End With
        Call InitGrid()
        Label10.Text = "(- A v B) ^ (B -> A)"
        Button125.BackColor = Color.RosyBrown
        num_job = 29
    End Sub

    ''' <summary>
    ''' The columns form a chain: - A feeds column 3, and column 3 feeds the implication to B in
    ''' column 4. Column 5 stays hidden.
    ''' </summary>
    Private Sub Button124_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button124.Click
        With DataGridView1
            .Columns(2).HeaderText = "- A"
            .Columns(3).HeaderText = "- A -> B"
            .Columns(4).HeaderText = "(- A -> B) -> B"
            .Columns(3).Visible = True
            .Columns(4).Visible = True
            .Columns(5).Visible = False
        End With
        Call InitGrid()
        Label10.Text = "(- A -> B) -> B"
        Button124.BackColor = Color.RosyBrown
        num_job = 30
    End Sub

    ''' <summary>
    ''' This and Button17_Click share the column 2 header. They differ only in which variable column
    ''' 3 joins with it, and in their codes, 31 and 32.
    ''' </summary>
    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click
        With DataGridView1
            .Columns(2).HeaderText = "A ⊕ B"
            .Columns(3).HeaderText = "(A ⊕ B) v A"
            .Columns(3).Visible = True
            .Columns(4).Visible = False
            .Columns(5).Visible = False
        End With
        Call InitGrid()
        Label10.Text = "(A ⊕ B) v A"
        Button33.BackColor = Color.RosyBrown
        num_job = 31
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        With DataGridView1
            .Columns(2).HeaderText = "A ⊕ B"
            .Columns(3).HeaderText = "(A ⊕ B) v B"
            .Columns(3).Visible = True
            .Columns(4).Visible = False
            .Columns(5).Visible = False
        End With
        Call InitGrid()
        Label10.Text = "(A ⊕ B) v B"
        Button17.BackColor = Color.RosyBrown
        num_job = 32
    End Sub

    ''' <summary>
    ''' Column 3, "A &lt;-&gt; B", is independent of column 2. Column 4 combines both, and column 5
    ''' stays hidden.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        With DataGridView1
            .Columns(2).HeaderText = "- A"
            .Columns(3).HeaderText = "A <-> B"
            .Columns(4).HeaderText = "- A | (A <-> B)"
            .Columns(3).Visible = True
            .Columns(4).Visible = True
            .Columns(5).Visible = False
        End With
        Call InitGrid()
        Label10.Text = "- A | (A <-> B)"
        Button16.BackColor = Color.RosyBrown
        num_job = 33
    End Sub

    ''' <summary>
    ''' Column 3 uses column 2, and column 4 applies the equivalence between A and column 3.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        With DataGridView1
            .Columns(2).HeaderText = "- B"
            .Columns(3).HeaderText = "A ⊕ - B"
            .Columns(4).HeaderText = "A <-> (A ⊕ - B)"
            .Columns(3).Visible = True
            .Columns(4).Visible = True
            .Columns(5).Visible = False
        End With
        Call InitGrid()
        Label10.Text = "A <-> (A ⊕ - B)"
        Button15.BackColor = Color.RosyBrown
        num_job = 34
    End Sub

    ''' <summary>
    ''' This carries the last code in this class, 35. As in Button16_Click, column 3 does not depend
    ''' on column 2, and column 4 joins the two.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        With DataGridView1
            .Columns(2).HeaderText = "- B"
            .Columns(3).HeaderText = "A <-> B"
            .Columns(4).HeaderText = "- B -> (A <-> B)"
            .Columns(3).Visible = True
            .Columns(4).Visible = True
            .Columns(5).Visible = False
        End With
        Call InitGrid()
        Label10.Text = "- B -> (A <-> B)"
        Button14.BackColor = Color.RosyBrown
        num_job = 35
    End Sub

#Region "Автозамещ"
    ''' <summary>
    ''' This handler works through Label13, num_job2 and Init_tab2 instead of Label10, num_job and
    ''' InitGrid, so DataGridView1's layout is left as it was.
    ''' </summary>
    Private Sub Button93_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button93.Click
        Label13.Text = "A v B v C"
        Button93.BackColor = Color.RosyBrown
        ' Unlike the DataGridView1 handlers, the code is set before the table is rebuilt, so
        ' Init_tab2 sees the new value.
        num_job2 = 1
        Call Init_tab2()
    End Sub

    ''' <summary>
    ''' Each of these buttons copies one TextBox into one DataGridView2 header. An empty box gives
    ''' an empty header, and no text is checked or trimmed. The highest index used is 9, so
    ''' DataGridView2 needs at least ten columns.
    ''' </summary>
    Private Sub Button102_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button102.Click
        ' TextBox1 maps to column 3. Later boxes follow their own numbers, from TextBox4 to column
        ' 4 through TextBox7 to column 7. TextBox10 and TextBox11 map to columns 8 and 9.
        DataGridView2.Columns(3).HeaderText = TextBox1.Text
    End Sub

    ''' <summary>
    ''' In this group, the column index is the button number minus 99: Button102 writes column 3 and
    ''' Button108 writes column 9. The header changes at once, with no table rebuild.
    ''' </summary>
    Private Sub Button103_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button103.Click
        DataGridView2.Columns(4).HeaderText = TextBox4.Text
    End Sub

    ''' <summary>
    ''' TextBox5 feeds column 5, and the rest of the grid is left alone.
    ''' </summary>
    Private Sub Button104_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button104.Click
        DataGridView2.Columns(5).HeaderText = TextBox5.Text
    End Sub

    ''' <summary>
    ''' Column 7 comes from TextBox7. Column 6 is written by Button105_Click further down.
    ''' </summary>
    Private Sub Button106_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button106.Click
        DataGridView2.Columns(7).HeaderText = TextBox7.Text
    End Sub

    ''' <summary>
    ''' TextBox10 feeds column 8. Here only the button number follows the minus-99 rule, not the box
    ''' number.
    ''' </summary>
    Private Sub Button107_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button107.Click
        DataGridView2.Columns(8).HeaderText = TextBox10.Text
        ' This is the only handler of this group that changes other state. It records 7 while
        ' writing the header of column 8.
        num_col = 7
    End Sub

    ''' <summary>
    ''' This writes the highest column in the group, 9, from TextBox11.
    ''' </summary>
    Private Sub Button108_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button108.Click
        DataGridView2.Columns(9).HeaderText = TextBox11.Text
    End Sub

    ''' <summary>
    ''' This handler is placed last but writes column 6, between Button104 and Button106. Handles
    ''' binds it by event, so its position in the file changes nothing.
    ''' </summary>
    Private Sub Button105_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button105.Click
        DataGridView2.Columns(6).HeaderText = TextBox6.Text
    End Sub
#End Region

End Class
