Imports System.IO

Public Class BrowseTests
    Inherits FormTest

    <Fact>
    Public Sub LetterButtonListsThatLettersSummariesOnly()
        Dim main = Start()
        File.WriteAllText(Path.Combine(Addresses, "B", "B", "Bell,Bo"), "Bo Bell")
        File.WriteAllText(Path.Combine(Addresses, "B", "B", "Burr,Al"), "Al Burr")
        File.WriteAllText(Path.Combine(Addresses, "C", "C", "Cole,Cy"), "Cy Cole")
        ' ToolStripButton29 is expected to switch to B and list only that letter's summaries,
        ' sorted, leaving out Cole under C.
        main.ToolStripButton29.PerformClick()
        Assert.Equal("B", main.lblletter.Text)
        Assert.Equal({"Bell,Bo", "Burr,Al"}, main.FileListBox1.Items.Cast(Of String)())
    End Sub

    <Fact>
    Public Sub SelectingAContactShowsItsSummaryUntilTheLetterChanges()
        Dim main = Start()
        File.WriteAllText(Path.Combine(Addresses, "A", "A", "Ash,Amy"), "Amy Ash" & vbLf & "1 Elm Road")
        main.ToolStripButton30.PerformClick()
        ' Selecting a name raises SelectedIndexChanged, which should put that summary file's text
        ' into rtb1.
        main.FileListBox1.SelectedItem = "Ash,Amy"
        Assert.Equal("Amy Ash" & vbLf & "1 Elm Road", main.rtb1.Text)
        ' Switching to B resets the list and its selection, so rtb1 should be emptied.
        main.ToolStripButton29.PerformClick()
        Assert.Equal("", main.rtb1.Text)
    End Sub
End Class
