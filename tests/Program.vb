Imports System.Reflection

''' <summary>
''' Drives Form1 as the program joins it: the constructor, then Form1_Load invoked directly (behind
''' the trial check, whose Application.Exit() then has no open form to close), then clicks raised
''' through the controls' own Click events.
''' </summary>
Module Program
    Function Started() As Form1
        Dim f As New Form1()
        GetType(Form1).GetMethod("Form1_Load", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {f, EventArgs.Empty})
        Return f
    End Function

    ''' <summary>
    ''' A user's click: only on an enabled button. Application.Exit() first posts a quit to this
    ''' thread, so that a MsgBox the click brings up takes it and returns at once.
    ''' </summary>
    Sub Press(c As Control)
        Assert.True(c.Enabled, c.Text & " is disabled")
        Application.Exit()
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>Column <paramref name="col"/> of the grid, top to bottom.</summary>
    Function Column(g As DataGridView, col As Integer) As String
        Dim s As String = ""
        For Each r As DataGridViewRow In g.Rows
            s &= CStr(r.Cells(col).Value)
        Next
        Return s
    End Function

    ''' <summary>Types a 0/1 pattern such as "1100" into column <paramref name="col"/>.</summary>
    Sub Enter(g As DataGridView, col As Integer, pattern As String)
        For r As Integer = 0 To pattern.Length - 1
            g.Rows(r).Cells(col).Value = CInt(pattern.Substring(r, 1))
        Next
    End Sub
End Module
