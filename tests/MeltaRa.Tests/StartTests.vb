Imports System.IO

Public Class StartTests
    Inherits FormTest

    <Fact>
    Public Sub FirstStartMakesTheFoldersAndASecondStartListsA()
        Dim main = Start()
        ' The first Start is expected to create a summary subfolder letter\letter for every letter
        ' from A to Z.
        For Each letter As Char In "ABCDEFGHIJKLMNOPQRSTUVWXYZ"
            Assert.True(Directory.Exists(Path.Combine(Addresses, letter, letter)), letter)
        Next
        Assert.Equal(Path.Combine(Addresses, "A", "A"), main.FileListBox1.Path.Replace("\", "/"))
        ' Background_Form is expected to be shown alongside Main, at the same size.
        Assert.True(Forms.Background_Form.Visible)
        Assert.Equal(main.Size, Forms.Background_Form.Size)
        Raise(main.picclose, "OnClick")

        ' A summary written while Main is closed must be listed under A on the next Start.
        File.WriteAllText(Path.Combine(Addresses, "A", "A", "Ash,Amy"), "Amy Ash")
        main = Start()
        Assert.Equal("A", main.lblletter.Text)
        Assert.Equal({"Ash,Amy"}, main.FileListBox1.Items.Cast(Of String)())
    End Sub
End Class
