' Checks the answers typed into DataGridView1 against one of 35 fixed tables of 0s and 1s, chosen
' by num_job. Only rows 0 to 3 are read, along with one to four columns starting at column 2;
' columns 0 and 1 and any later rows are never read. On a full match, the button for that table
' turns YellowGreen, is disabled, and num_job is reset to 0. InactGrid is called after every
' comparison, whether it matched or not, either inside the case or from the Catch. num_job must
' already hold a value from 1 to 35 before the click, or nothing happens.
Partial Public Class Form1

    ''' <summary>
    ''' Each click runs exactly one comparison. It reads num_job and the grid cells. It writes
    ''' num_job and the Enabled and BackColor of one button, and leaves the grid itself to
    ''' InactGrid. There is no Case 0 or Case Else, so once a match sets num_job to 0, further
    ''' clicks do nothing until num_job is given a value from 1 to 35 again.
    ''' </summary>
    Private Sub Button70_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button70.Click
        ' Only InvalidCastException is caught. If the grid is smaller than a case expects, such as
        ' fewer than four rows, or fewer than six columns for the four-column tables, the
        ' DataGridView indexers throw ArgumentOutOfRangeException. That exception leaves this
        ' handler without reaching InactGrid.
        Try
            ' Case numbers map to buttons out of order: 1 to 7 go to Button48 through Button54, 8
            ' to 14 to Button61 down to Button55, 15 to 21 to Button68 down to Button62, and 22 to
            ' Button69. Then 23 to 25 go to Button121 through Button123, 26 to 30 to Button128
            ' down to Button124, 31 to Button33, 32 to Button17, and 33 to 35 to Button16 down to
            ' Button14. Find a table by its case number, not its button.
            Select Case num_job
                Case 1
                    ' Every case reads the same grid through a With block, so the bare .Rows calls
                    ' below all refer to DataGridView1.
                    With DataGridView1
                        ' VB's And does not short-circuit, so every listed cell is compared even after
                        ' an early mismatch. The comparisons are late-bound on Object values. An empty
                        ' cell (Nothing) compares equal to 0, so a blank cell passes wherever 0 is
                        ' expected. A numeric string such as "1" is converted and compared as a
                        ' number. A non-numeric string makes the conversion throw InvalidCastException
                        ' before the check finishes, and the Catch below takes the table as wrong. Worked
                        ' example for exercise 1: column 2 must read 1,1,0,0 from top to bottom and column
                        ' 3 must read 1,1,0,1.
                        If .Rows(0).Cells(2).Value = 1 And .Rows(0).Cells(3).Value = 1 And _
                        .Rows(1).Cells(2).Value = 1 And .Rows(1).Cells(3).Value = 1 And _
                        .Rows(2).Cells(2).Value = 0 And .Rows(2).Cells(3).Value = 0 And _
                        .Rows(3).Cells(2).Value = 0 And .Rows(3).Cells(3).Value = 1 Then
                            ' On a match, the button for this table turns YellowGreen and is
                            ' disabled, so its Click can no longer fire. A mismatch changes
                            ' neither, and the button stays usable.
                            Button48.BackColor = Color.YellowGreen
                            Button48.Enabled = False
                            ' Resetting num_job to 0 makes the next click match no case. After a
                            ' mismatch, num_job keeps its value, so the same table is checked
                            ' again on the next click.
                            num_job = 0
                        End If
                        ' InactGrid is called after the If on both outcomes. On a match it runs
                        ' after num_job is already 0.
                        InactGrid()
                    End With
                ' Column 2 must read 1,0,1,0 and column 3 must read 1,0,1,1 from top to bottom.
                ' Row 1 is the only row where both cells are 0.
                Case 2
                    With DataGridView1 '02
                        If .Rows(0).Cells(2).Value = 1 And .Rows(0).Cells(3).Value = 1 And .Rows(1).Cells(2).Value = 0 And _
                        .Rows(1).Cells(3).Value = 0 And .Rows(2).Cells(2).Value = 1 And _
                        .Rows(2).Cells(3).Value = 1 And .Rows(3).Cells(2).Value = 0 And _
                        .Rows(3).Cells(3).Value = 1 Then
                            Button49.BackColor = Color.YellowGreen
                            Button49.Enabled = False
                            num_job = 0
                        End If
                        InactGrid()
                    End With
                ' Column 2 must read 1,1,0,0 and column 3 must read 0,1,0,0. Here only row 1 has
                ' both cells set to 1.
                Case 3
                    With DataGridView1 '03
                        If .Rows(0).Cells(2).Value = 1 And .Rows(0).Cells(3).Value = 0 And _
                        .Rows(1).Cells(2).Value = 1 And .Rows(1).Cells(3).Value = 1 And _
                        .Rows(2).Cells(2).Value = 0 And .Rows(2).Cells(3).Value = 0 And _
                        .Rows(3).Cells(2).Value = 0 And .Rows(3).Cells(3).Value = 0 Then
                            Button50.BackColor = Color.YellowGreen
                            Button50.Enabled = False
                            num_job = 0
                        End If
                        InactGrid()
                    End With
                ' Column 2 must read 1,0,1,0 and column 3 must read 0,0,1,0. Rows 1 and 3 are all
                ' zeros, so blank cells there also pass.
                Case 4
                    With DataGridView1 '04
                        If .Rows(0).Cells(2).Value = 1 And .Rows(0).Cells(3).Value = 0 And _
                        .Rows(1).Cells(2).Value = 0 And .Rows(1).Cells(3).Value = 0 And _
                        .Rows(2).Cells(2).Value = 1 And .Rows(2).Cells(3).Value = 1 And _
                        .Rows(3).Cells(2).Value = 0 And .Rows(3).Cells(3).Value = 0 Then
                            Button51.BackColor = Color.YellowGreen
                            Button51.Enabled = False
                            num_job = 0
                        End If
                        InactGrid()
                    End With
                ' Column 2 must read 0,1,1,1 and column 3 must read 1,0,0,0. In every row the two
                ' cells differ, so any row with 1,1 or 0,0 fails the check.
                Case 5
                    With DataGridView1 '05
                        If .Rows(0).Cells(2).Value = 0 And .Rows(0).Cells(3).Value = 1 And _
                        .Rows(1).Cells(2).Value = 1 And .Rows(1).Cells(3).Value = 0 And _
                        .Rows(2).Cells(2).Value = 1 And .Rows(2).Cells(3).Value = 0 And _
                        .Rows(3).Cells(2).Value = 1 And .Rows(3).Cells(3).Value = 0 Then
                            Button52.BackColor = Color.YellowGreen
                            Button52.Enabled = False
                            num_job = 0
                        End If
                        InactGrid()
                    End With
                ' Column 2 must read 0,0,0,1 and column 3 must read 1,1,1,0. Again each row's
                ' cells must differ.
                Case 6
                    With DataGridView1 '06
                        If .Rows(0).Cells(2).Value = 0 And .Rows(0).Cells(3).Value = 1 And _
                        .Rows(1).Cells(2).Value = 0 And .Rows(1).Cells(3).Value = 1 And _
                        .Rows(2).Cells(2).Value = 0 And .Rows(2).Cells(3).Value = 1 And _
                        .Rows(3).Cells(2).Value = 1 And .Rows(3).Cells(3).Value = 0 Then
                            Button53.BackColor = Color.YellowGreen
                            Button53.Enabled = False
                            num_job = 0
                        End If
                        InactGrid()
                    End With
                ' Column 2 must read 1,1,0,0 and column 3 must read 0,1,1,1.
                Case 7
                    With DataGridView1 '07
                        If .Rows(0).Cells(2).Value = 1 And .Rows(0).Cells(3).Value = 0 And _
                        .Rows(1).Cells(2).Value = 1 And .Rows(1).Cells(3).Value = 1 And _
                        .Rows(2).Cells(2).Value = 0 And .Rows(2).Cells(3).Value = 1 And _
                        .Rows(3).Cells(2).Value = 0 And .Rows(3).Cells(3).Value = 1 Then
                            Button54.BackColor = Color.YellowGreen
                            Button54.Enabled = False
                            num_job = 0
                        End If
                        InactGrid()
                    End With
                ' Column 2 must read 1,0,1,0 and column 3 must read 1,1,1,0. Only row 3 may be
                ' left entirely blank or zero.
                Case 8
                    With DataGridView1 '08
                        If .Rows(0).Cells(2).Value = 1 And .Rows(0).Cells(3).Value = 1 And _
                        .Rows(1).Cells(2).Value = 0 And .Rows(1).Cells(3).Value = 1 And _
                        .Rows(2).Cells(2).Value = 1 And .Rows(2).Cells(3).Value = 1 And _
                        .Rows(3).Cells(2).Value = 0 And .Rows(3).Cells(3).Value = 0 Then
                            Button61.BackColor = Color.YellowGreen
                            Button61.Enabled = False
                            num_job = 0
                        End If
                        InactGrid()
                    End With
                ' Column 2 must read 1,1,0,1 and column 3 must read 0,0,1,0. Each row holds
                ' exactly one 1.
                Case 9
                    With DataGridView1 '09
                        If .Rows(0).Cells(2).Value = 1 And .Rows(0).Cells(3).Value = 0 And _
                        .Rows(1).Cells(2).Value = 1 And .Rows(1).Cells(3).Value = 0 And _
                        .Rows(2).Cells(2).Value = 0 And .Rows(2).Cells(3).Value = 1 And _
                        .Rows(3).Cells(2).Value = 1 And .Rows(3).Cells(3).Value = 0 Then
                            Button60.BackColor = Color.YellowGreen
                            Button60.Enabled = False
                            num_job = 0
                        End If
                        InactGrid()
                    End With
                ' From here on, column 4 is read as well. Columns 2 and 3 are the same as in case
                ' 1, and column 4 must read 0,0,1,0. Changing case 1's values does not change this
                ' table.
                Case 10
                    With DataGridView1 '10
                        If .Rows(0).Cells(2).Value = 1 And .Rows(0).Cells(3).Value = 1 And .Rows(0).Cells(4).Value = 0 And _
                        .Rows(1).Cells(2).Value = 1 And .Rows(1).Cells(3).Value = 1 And .Rows(1).Cells(4).Value = 0 And _
                        .Rows(2).Cells(2).Value = 0 And .Rows(2).Cells(3).Value = 0 And .Rows(2).Cells(4).Value = 1 And _
                        .Rows(3).Cells(2).Value = 0 And .Rows(3).Cells(3).Value = 1 And .Rows(3).Cells(4).Value = 0 Then
                            Button59.BackColor = Color.YellowGreen
                            Button59.Enabled = False
                            num_job = 0
                        End If
                        InactGrid()
                    End With
                ' Column 2 must read 1,1,0,0, column 3 must read 1,0,1,0, and column 4 must read
                ' 1,0,1,1. Case 24 repeats these three columns and adds a fourth.
                Case 11
                    With DataGridView1 '11
                        If .Rows(0).Cells(2).Value = 1 And .Rows(0).Cells(3).Value = 1 And .Rows(0).Cells(4).Value = 1 And _
                        .Rows(1).Cells(2).Value = 1 And .Rows(1).Cells(3).Value = 0 And .Rows(1).Cells(4).Value = 0 And _
                        .Rows(2).Cells(2).Value = 0 And .Rows(2).Cells(3).Value = 1 And .Rows(2).Cells(4).Value = 1 And _
                        .Rows(3).Cells(2).Value = 0 And .Rows(3).Cells(3).Value = 0 And .Rows(3).Cells(4).Value = 1 Then
                            Button58.BackColor = Color.YellowGreen
                            Button58.Enabled = False
                            num_job = 0
                        End If
                        InactGrid()
                    End With
                ' Columns 2 and 3 match case 7 (1,1,0,0 and 0,1,1,1), and column 4 must read
                ' 1,0,0,0. Case 23 reuses these three columns.
                Case 12
                    With DataGridView1 '12
                        If .Rows(0).Cells(2).Value = 1 And .Rows(0).Cells(3).Value = 0 And .Rows(0).Cells(4).Value = 1 And _
                        .Rows(1).Cells(2).Value = 1 And .Rows(1).Cells(3).Value = 1 And .Rows(1).Cells(4).Value = 0 And _
                        .Rows(2).Cells(2).Value = 0 And .Rows(2).Cells(3).Value = 1 And .Rows(2).Cells(4).Value = 0 And _
                        .Rows(3).Cells(2).Value = 0 And .Rows(3).Cells(3).Value = 1 And .Rows(3).Cells(4).Value = 0 Then
                            Button57.BackColor = Color.YellowGreen
                            Button57.Enabled = False
                            num_job = 0
                        End If
                        InactGrid()
                    End With
                ' Columns 2 and 3 match case 3 (1,1,0,0 and 0,1,0,0), and column 4 must read
                ' 1,0,1,1.
                Case 13
                    With DataGridView1 '13
                        If .Rows(0).Cells(2).Value = 1 And .Rows(0).Cells(3).Value = 0 And .Rows(0).Cells(4).Value = 1 And _
                        .Rows(1).Cells(2).Value = 1 And .Rows(1).Cells(3).Value = 1 And .Rows(1).Cells(4).Value = 0 And _
                        .Rows(2).Cells(2).Value = 0 And .Rows(2).Cells(3).Value = 0 And .Rows(2).Cells(4).Value = 1 And _
                        .Rows(3).Cells(2).Value = 0 And .Rows(3).Cells(3).Value = 0 And .Rows(3).Cells(4).Value = 1 Then
                            Button56.BackColor = Color.YellowGreen
                            Button56.Enabled = False
                            num_job = 0
                        End If
                        InactGrid()
                    End With
                ' Columns 2 and 3 match case 8 (1,0,1,0 and 1,1,1,0), and column 4 must read
                ' 0,0,0,1.
                Case 14
                    With DataGridView1 '14
                        If .Rows(0).Cells(2).Value = 1 And .Rows(0).Cells(3).Value = 1 And .Rows(0).Cells(4).Value = 0 And _
                        .Rows(1).Cells(2).Value = 0 And .Rows(1).Cells(3).Value = 1 And .Rows(1).Cells(4).Value = 0 And _
                        .Rows(2).Cells(2).Value = 1 And .Rows(2).Cells(3).Value = 1 And .Rows(2).Cells(4).Value = 0 And _
                        .Rows(3).Cells(2).Value = 0 And .Rows(3).Cells(3).Value = 0 And .Rows(3).Cells(4).Value = 1 Then
                            Button55.BackColor = Color.YellowGreen
                            Button55.Enabled = False
                            num_job = 0
                        End If
                        InactGrid()
                    End With
                ' Columns 2 and 3 match case 4 (1,0,1,0 and 0,0,1,0), and column 4 must read
                ' 1,1,0,1.
                Case 15
                    With DataGridView1 '15
                        If .Rows(0).Cells(2).Value = 1 And .Rows(0).Cells(3).Value = 0 And .Rows(0).Cells(4).Value = 1 And _
                        .Rows(1).Cells(2).Value = 0 And .Rows(1).Cells(3).Value = 0 And .Rows(1).Cells(4).Value = 1 And _
                        .Rows(2).Cells(2).Value = 1 And .Rows(2).Cells(3).Value = 1 And .Rows(2).Cells(4).Value = 0 And _
                        .Rows(3).Cells(2).Value = 0 And .Rows(3).Cells(3).Value = 0 And .Rows(3).Cells(4).Value = 1 Then
                            Button68.BackColor = Color.YellowGreen
                            Button68.Enabled = False
                            num_job = 0
                        End If
                        InactGrid()
                    End With
                ' Only column 2 is read, and it must read 1,0,0,1. Cells in columns 3 and later
                ' are never converted, so even text there cannot raise the cast error.
                Case 16
                    With DataGridView1 '16
                        If .Rows(0).Cells(2).Value = 1 And .Rows(1).Cells(2).Value = 0 And _
                        .Rows(2).Cells(2).Value = 0 And .Rows(3).Cells(2).Value = 1 Then
                            Button67.BackColor = Color.YellowGreen
                            Button67.Enabled = False
                            num_job = 0
                        End If
                        InactGrid()
                    End With
                ' Column 2 must read 1,0,0,1 and column 3 must read 0,1,1,0. The cells in each row
                ' must differ.
                Case 17
                    With DataGridView1 '17
                        If .Rows(0).Cells(2).Value = 1 And .Rows(0).Cells(3).Value = 0 And _
                        .Rows(1).Cells(2).Value = 0 And .Rows(1).Cells(3).Value = 1 And _
                        .Rows(2).Cells(2).Value = 0 And .Rows(2).Cells(3).Value = 1 And _
                        .Rows(3).Cells(2).Value = 1 And .Rows(3).Cells(3).Value = 0 Then
                            Button66.BackColor = Color.YellowGreen
                            Button66.Enabled = False
                            num_job = 0
                        End If
                        InactGrid()
                    End With
                ' Column 2 must read 1,1,0,0 and column 3 must read 0,1,1,0.
                Case 18
                    With DataGridView1 '18
                        If .Rows(0).Cells(2).Value = 1 And .Rows(0).Cells(3).Value = 0 And _
                        .Rows(1).Cells(2).Value = 1 And .Rows(1).Cells(3).Value = 1 And _
                        .Rows(2).Cells(2).Value = 0 And .Rows(2).Cells(3).Value = 1 And _
                        .Rows(3).Cells(2).Value = 0 And .Rows(3).Cells(3).Value = 0 Then
                            Button65.BackColor = Color.YellowGreen
                            Button65.Enabled = False
                            num_job = 0
                        End If
                        InactGrid()
                    End With
                ' Column 2 must read 1,0,1,0 and column 3 must read 0,1,1,0.
                Case 19
                    With DataGridView1 '19
                        If .Rows(0).Cells(2).Value = 1 And .Rows(0).Cells(3).Value = 0 And _
                        .Rows(1).Cells(2).Value = 0 And .Rows(1).Cells(3).Value = 1 And _
                        .Rows(2).Cells(2).Value = 1 And .Rows(2).Cells(3).Value = 1 And _
                        .Rows(3).Cells(2).Value = 0 And .Rows(3).Cells(3).Value = 0 Then
                            Button64.BackColor = Color.YellowGreen
                            Button64.Enabled = False
                            num_job = 0
                        End If
                        InactGrid()
                    End With
                ' Columns 2 and 3 match case 2 (1,0,1,0 and 1,0,1,1), and column 4 must read
                ' 0,1,0,0.
                Case 20
                    With DataGridView1 '20
                        If .Rows(0).Cells(2).Value = 1 And .Rows(0).Cells(3).Value = 1 And .Rows(0).Cells(4).Value = 0 And _
                        .Rows(1).Cells(2).Value = 0 And .Rows(1).Cells(3).Value = 0 And .Rows(1).Cells(4).Value = 1 And _
                        .Rows(2).Cells(2).Value = 1 And .Rows(2).Cells(3).Value = 1 And .Rows(2).Cells(4).Value = 0 And _
                        .Rows(3).Cells(2).Value = 0 And .Rows(3).Cells(3).Value = 1 And .Rows(3).Cells(4).Value = 0 Then
                            Button63.BackColor = Color.YellowGreen
                            Button63.Enabled = False
                            num_job = 0
                        End If
                        InactGrid()
                    End With
                ' Columns 2 and 3 match case 18, and column 4 must read 1,0,0,1. It differs from
                ' case 12 only in row 3, which reads 0,0,1 here and 0,1,0 there.
                Case 21
                    With DataGridView1 '21
                        If .Rows(0).Cells(2).Value = 1 And .Rows(0).Cells(3).Value = 0 And .Rows(0).Cells(4).Value = 1 And _
                        .Rows(1).Cells(2).Value = 1 And .Rows(1).Cells(3).Value = 1 And .Rows(1).Cells(4).Value = 0 And _
                        .Rows(2).Cells(2).Value = 0 And .Rows(2).Cells(3).Value = 1 And .Rows(2).Cells(4).Value = 0 And _
                        .Rows(3).Cells(2).Value = 0 And .Rows(3).Cells(3).Value = 0 And .Rows(3).Cells(4).Value = 1 Then
                            Button62.BackColor = Color.YellowGreen
                            Button62.Enabled = False
                            num_job = 0
                        End If
                        InactGrid()
                    End With
                ' Columns 2 and 3 match case 19, and column 4 must read 1,0,0,1. It differs from
                ' case 15 only in row 1, which reads 0,1,0 here and 0,0,1 there.
                Case 22
                    With DataGridView1 '22
                        If .Rows(0).Cells(2).Value = 1 And .Rows(0).Cells(3).Value = 0 And .Rows(0).Cells(4).Value = 1 And _
                        .Rows(1).Cells(2).Value = 0 And .Rows(1).Cells(3).Value = 1 And .Rows(1).Cells(4).Value = 0 And _
                        .Rows(2).Cells(2).Value = 1 And .Rows(2).Cells(3).Value = 1 And .Rows(2).Cells(4).Value = 0 And _
                        .Rows(3).Cells(2).Value = 0 And .Rows(3).Cells(3).Value = 0 And .Rows(3).Cells(4).Value = 1 Then
                            Button69.BackColor = Color.YellowGreen
                            Button69.Enabled = False
                            num_job = 0
                        End If
                        InactGrid()
                    End With
                ' Column 5 is now read too, so the grid needs at least six columns. Columns 2 to 4
                ' match case 12, and column 5 must read 1,0,1,1.
                Case 23
                    With DataGridView1 '23
                        If .Rows(0).Cells(2).Value = 1 And .Rows(0).Cells(3).Value = 0 And .Rows(0).Cells(4).Value = 1 And .Rows(0).Cells(5).Value = 1 And _
                        .Rows(1).Cells(2).Value = 1 And .Rows(1).Cells(3).Value = 1 And .Rows(1).Cells(4).Value = 0 And .Rows(1).Cells(5).Value = 0 And _
                        .Rows(2).Cells(2).Value = 0 And .Rows(2).Cells(3).Value = 1 And .Rows(2).Cells(4).Value = 0 And .Rows(2).Cells(5).Value = 1 And _
                        .Rows(3).Cells(2).Value = 0 And .Rows(3).Cells(3).Value = 1 And .Rows(3).Cells(4).Value = 0 And .Rows(3).Cells(5).Value = 1 Then
                            Button121.BackColor = Color.YellowGreen
                            Button121.Enabled = False
                            num_job = 0
                        End If
                        InactGrid()
                    End With
                ' Columns 2 to 4 match case 11, and column 5 must read 1,0,0,0.
                Case 24
                    With DataGridView1 '24
                        If .Rows(0).Cells(2).Value = 1 And .Rows(0).Cells(3).Value = 1 And .Rows(0).Cells(4).Value = 1 And .Rows(0).Cells(5).Value = 1 And _
                        .Rows(1).Cells(2).Value = 1 And .Rows(1).Cells(3).Value = 0 And .Rows(1).Cells(4).Value = 0 And .Rows(1).Cells(5).Value = 0 And _
                        .Rows(2).Cells(2).Value = 0 And .Rows(2).Cells(3).Value = 1 And .Rows(2).Cells(4).Value = 1 And .Rows(2).Cells(5).Value = 0 And _
                        .Rows(3).Cells(2).Value = 0 And .Rows(3).Cells(3).Value = 0 And .Rows(3).Cells(4).Value = 1 And .Rows(3).Cells(5).Value = 0 Then
                            Button122.BackColor = Color.YellowGreen
                            Button122.Enabled = False
                            num_job = 0
                        End If
                        InactGrid()
                    End With
                ' Column 2 must read 1,1,0,0, column 3 1,0,1,0, column 4 0,0,1,0, and column 5
                ' 1,1,1,0. Row 3 is all zeros.
                Case 25
                    With DataGridView1 '25
                        If .Rows(0).Cells(2).Value = 1 And .Rows(0).Cells(3).Value = 1 And .Rows(0).Cells(4).Value = 0 And .Rows(0).Cells(5).Value = 1 And _
                        .Rows(1).Cells(2).Value = 1 And .Rows(1).Cells(3).Value = 0 And .Rows(1).Cells(4).Value = 0 And .Rows(1).Cells(5).Value = 1 And _
                        .Rows(2).Cells(2).Value = 0 And .Rows(2).Cells(3).Value = 1 And .Rows(2).Cells(4).Value = 1 And .Rows(2).Cells(5).Value = 1 And _
                        .Rows(3).Cells(2).Value = 0 And .Rows(3).Cells(3).Value = 0 And .Rows(3).Cells(4).Value = 0 And .Rows(3).Cells(5).Value = 0 Then
                            Button123.BackColor = Color.YellowGreen
                            Button123.Enabled = False
                            num_job = 0
                        End If
                        InactGrid()
                    End With
                ' Only three columns are read: column 2 must read 1,0,1,0, column 3 0,0,1,0, and
                ' column 4 1,0,0,0. Columns 2 and 3 match case 4, and rows 1 and 3 are all zeros.
                Case 26
                    With DataGridView1 '26
                        If .Rows(0).Cells(2).Value = 1 And .Rows(0).Cells(3).Value = 0 And .Rows(0).Cells(4).Value = 1 And _
                        .Rows(1).Cells(2).Value = 0 And .Rows(1).Cells(3).Value = 0 And .Rows(1).Cells(4).Value = 0 And _
                        .Rows(2).Cells(2).Value = 1 And .Rows(2).Cells(3).Value = 1 And .Rows(2).Cells(4).Value = 0 And _
                        .Rows(3).Cells(2).Value = 0 And .Rows(3).Cells(3).Value = 0 And .Rows(3).Cells(4).Value = 0 Then
                            Button128.BackColor = Color.YellowGreen
                            Button128.Enabled = False
                            num_job = 0
                        End If
                        InactGrid()
                    End With
                ' Column 2 must read 1,0,1,0, column 3 0,0,1,0, column 4 0,1,1,1, and column 5
                ' 1,0,0,0.
                Case 27
                    With DataGridView1 '27
                        If .Rows(0).Cells(2).Value = 1 And .Rows(0).Cells(3).Value = 0 And .Rows(0).Cells(4).Value = 0 And .Rows(0).Cells(5).Value = 1 And _
                        .Rows(1).Cells(2).Value = 0 And .Rows(1).Cells(3).Value = 0 And .Rows(1).Cells(4).Value = 1 And .Rows(1).Cells(5).Value = 0 And _
                        .Rows(2).Cells(2).Value = 1 And .Rows(2).Cells(3).Value = 1 And .Rows(2).Cells(4).Value = 1 And .Rows(2).Cells(5).Value = 0 And _
                        .Rows(3).Cells(2).Value = 0 And .Rows(3).Cells(3).Value = 0 And .Rows(3).Cells(4).Value = 1 And .Rows(3).Cells(5).Value = 0 Then
                            Button127.BackColor = Color.YellowGreen
                            Button127.Enabled = False
                            num_job = 0
                        End If
                        InactGrid()
                    End With
                ' Columns 4 and 5 are the same as in case 27. Columns 2 and 3 instead read 1,1,0,0
                ' and 0,1,0,0, so the two tables differ in rows 1 and 2.
                Case 28
                    With DataGridView1 '28
                        If .Rows(0).Cells(2).Value = 1 And .Rows(0).Cells(3).Value = 0 And .Rows(0).Cells(4).Value = 0 And .Rows(0).Cells(5).Value = 1 And _
                        .Rows(1).Cells(2).Value = 1 And .Rows(1).Cells(3).Value = 1 And .Rows(1).Cells(4).Value = 1 And .Rows(1).Cells(5).Value = 0 And _
                        .Rows(2).Cells(2).Value = 0 And .Rows(2).Cells(3).Value = 0 And .Rows(2).Cells(4).Value = 1 And .Rows(2).Cells(5).Value = 0 And _
                        .Rows(3).Cells(2).Value = 0 And .Rows(3).Cells(3).Value = 0 And .Rows(3).Cells(4).Value = 1 And .Rows(3).Cells(5).Value = 0 Then
                            Button126.BackColor = Color.YellowGreen
                            Button126.Enabled = False
                            num_job = 0
                        End If
                        InactGrid()
                    End With
                ' Column 2 must read 1,1,0,0, column 3 1,1,0,1, column 4 1,0,1,1, and column 5
                ' 1,0,0,1. Row 0 is all ones.
                Case 29
                    With DataGridView1 '29
                        If .Rows(0).Cells(2).Value = 1 And .Rows(0).Cells(3).Value = 1 And .Rows(0).Cells(4).Value = 1 And .Rows(0).Cells(5).Value = 1 And _
                        .Rows(1).Cells(2).Value = 1 And .Rows(1).Cells(3).Value = 1 And .Rows(1).Cells(4).Value = 0 And .Rows(1).Cells(5).Value = 0 And _
                        .Rows(2).Cells(2).Value = 0 And .Rows(2).Cells(3).Value = 0 And .Rows(2).Cells(4).Value = 1 And .Rows(2).Cells(5).Value = 0 And _
                        .Rows(3).Cells(2).Value = 0 And .Rows(3).Cells(3).Value = 1 And .Rows(3).Cells(4).Value = 1 And .Rows(3).Cells(5).Value = 1 Then
                            Button125.BackColor = Color.YellowGreen
                            Button125.Enabled = False
                            num_job = 0
                        End If
                        InactGrid()
                    End With
                ' Three columns are read: column 2 must read 1,1,0,0, column 3 0,1,1,1, and column
                ' 4 1,1,0,1.
                Case 30
                    With DataGridView1 '30
                        If .Rows(0).Cells(2).Value = 1 And .Rows(0).Cells(3).Value = 0 And .Rows(0).Cells(4).Value = 1 And _
                        .Rows(1).Cells(2).Value = 1 And .Rows(1).Cells(3).Value = 1 And .Rows(1).Cells(4).Value = 1 And _
                        .Rows(2).Cells(2).Value = 0 And .Rows(2).Cells(3).Value = 1 And .Rows(2).Cells(4).Value = 0 And _
                        .Rows(3).Cells(2).Value = 0 And .Rows(3).Cells(3).Value = 1 And .Rows(3).Cells(4).Value = 1 Then
                            Button124.BackColor = Color.YellowGreen
                            Button124.Enabled = False
                            num_job = 0
                        End If
                        InactGrid()
                    End With
                ' Column 2 must read 0,1,1,0 and column 3 must read 0,1,1,1. Row 0 is all zeros,
                ' so it passes when left blank.
                Case 31
                    With DataGridView1 '31
                        If .Rows(0).Cells(2).Value = 0 And .Rows(0).Cells(3).Value = 0 And _
                        .Rows(1).Cells(2).Value = 1 And .Rows(1).Cells(3).Value = 1 And _
                        .Rows(2).Cells(2).Value = 1 And .Rows(2).Cells(3).Value = 1 And _
                        .Rows(3).Cells(2).Value = 0 And .Rows(3).Cells(3).Value = 1 Then
                            Button33.BackColor = Color.YellowGreen
                            Button33.Enabled = False
                            num_job = 0
                        End If
                        InactGrid()
                    End With
                ' The expected table is identical to case 31, but it is checked separately against
                ' a different button. Editing one case does not affect the other.
                Case 32
                    With DataGridView1 '32
                        If .Rows(0).Cells(2).Value = 0 And .Rows(0).Cells(3).Value = 0 And _
                        .Rows(1).Cells(2).Value = 1 And .Rows(1).Cells(3).Value = 1 And _
                        .Rows(2).Cells(2).Value = 1 And .Rows(2).Cells(3).Value = 1 And _
                        .Rows(3).Cells(2).Value = 0 And .Rows(3).Cells(3).Value = 1 Then
                            Button17.BackColor = Color.YellowGreen
                            Button17.Enabled = False
                            num_job = 0
                        End If
                        InactGrid()
                    End With
                ' Column 2 must read 1,1,0,0, column 3 1,0,0,1, and column 4 0,1,1,1.
                Case 33
                    With DataGridView1 '33
                        If .Rows(0).Cells(2).Value = 1 And .Rows(0).Cells(3).Value = 1 And .Rows(0).Cells(4).Value = 0 And _
                        .Rows(1).Cells(2).Value = 1 And .Rows(1).Cells(3).Value = 0 And .Rows(1).Cells(4).Value = 1 And _
                        .Rows(2).Cells(2).Value = 0 And .Rows(2).Cells(3).Value = 0 And .Rows(2).Cells(4).Value = 1 And _
                        .Rows(3).Cells(2).Value = 0 And .Rows(3).Cells(3).Value = 1 And .Rows(3).Cells(4).Value = 1 Then
                            Button16.BackColor = Color.YellowGreen
                            Button16.Enabled = False
                            num_job = 0
                        End If
                        InactGrid()
                    End With
                ' Column 2 must read 1,0,1,0, column 3 1,0,0,1, and column 4 0,1,0,1.
                Case 34
                    With DataGridView1 '34
                        If .Rows(0).Cells(2).Value = 1 And .Rows(0).Cells(3).Value = 1 And .Rows(0).Cells(4).Value = 0 And _
                        .Rows(1).Cells(2).Value = 0 And .Rows(1).Cells(3).Value = 0 And .Rows(1).Cells(4).Value = 1 And _
                        .Rows(2).Cells(2).Value = 1 And .Rows(2).Cells(3).Value = 0 And .Rows(2).Cells(4).Value = 0 And _
                        .Rows(3).Cells(2).Value = 0 And .Rows(3).Cells(3).Value = 1 And .Rows(3).Cells(4).Value = 1 Then
                            Button15.BackColor = Color.YellowGreen
                            Button15.Enabled = False
                            num_job = 0
                        End If
                        InactGrid()
                    End With
                ' This is the same as case 34 except for row 0, column 4, which must be 1 here
                ' instead of 0.
                Case 35
                    With DataGridView1 '35
                        If .Rows(0).Cells(2).Value = 1 And .Rows(0).Cells(3).Value = 1 And .Rows(0).Cells(4).Value = 1 And _
                        .Rows(1).Cells(2).Value = 0 And .Rows(1).Cells(3).Value = 0 And .Rows(1).Cells(4).Value = 1 And _
                        .Rows(2).Cells(2).Value = 1 And .Rows(2).Cells(3).Value = 0 And .Rows(2).Cells(4).Value = 0 And _
                        .Rows(3).Cells(2).Value = 0 And .Rows(3).Cells(3).Value = 1 And .Rows(3).Cells(4).Value = 1 Then
                            Button14.BackColor = Color.YellowGreen
                            Button14.Enabled = False
                            num_job = 0
                        End If
                        ' This is the last case. A num_job above 35 falls through the Select
                        ' without calling InactGrid.
                        InactGrid()
                    End With
            End Select
        Catch ex As InvalidCastException
            ' A cell that is not a number is a wrong answer, and the table is reset as after one.
            InactGrid()
        End Try
    End Sub

End Class
