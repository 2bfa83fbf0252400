''' <summary>
''' Shows the About form non-modally, splits its label text on CRLF, checks the first and last two
''' lines, then confirms that closing the form disposes it.
''' </summary>
Public Class Form2Tests
    <Fact>
    Public Sub LoadFillsTheAuthorsLinesAndCloseDisposes()
        Dim about As New EtherLordsEditor.Form2()
        about.Show()
        ' StringSplitOptions.None keeps empty entries, so if the text ended with CRLF, the last
        ' element would be empty and the check on the final line would fail.
        Dim lines = about.Controls("Label1").Text.Split(New String() {vbCrLf}, StringSplitOptions.None)
        Assert.Equal("Written by Jon Sample, aka Player7 on EE.", lines(0))
        Assert.Equal("Coding time:45 minutes.", lines(lines.Length - 2))
        Assert.Equal("----------", lines(lines.Length - 1))
        about.Close()
        Assert.True(about.IsDisposed)
    End Sub
End Class
