''' <summary>
''' Checks that loading fills both truth tables' variable columns in binary counting order, for
''' example A = 0011 and B = 0101, and shows the theory picture at its resource size.
''' </summary>
Public Class StartTests
    <Fact>
    Sub LoadFillsTheVariableColumnsAndTheTheoryPicture()
        Dim f = Started()
        Assert.Equal("0011", Column(f.DataGridView1, 0))
        Assert.Equal("0101", Column(f.DataGridView1, 1))
        Assert.Equal("00001111", Column(f.DataGridView2, 0))
        Assert.Equal("00110011", Column(f.DataGridView2, 1))
        Assert.Equal("01010101", Column(f.DataGridView2, 2))
        Assert.NotNull(f.PictureBox1.Image)
        Assert.Equal(Global.основные_законы_алгебры.My.Resources.основные_законы_алгебры.Size, f.PictureBox1.Image.Size)
    End Sub
End Class
