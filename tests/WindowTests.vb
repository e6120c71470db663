''' <summary>
''' Checks that Label2's top stays 60 pixels above the form's height when the form is resized.
''' </summary>
Public Class WindowTests
    <Fact>
    Sub TitleStaysSixtyPixelsAboveTheBottom()
        Dim f = Started()
        f.Height = 500
        Assert.Equal(440, f.Label2.Top)
        f.Height = 650
        Assert.Equal(590, f.Label2.Top)
    End Sub
End Class
