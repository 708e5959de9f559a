Imports System.IO

Public Class ContactTests
    Inherits FormTest

    ''' <summary>Adds a contact through Main's Add and the Add form, each box holding its field's name.</summary>
    Private Function AddContact(ByVal main As MeltaRa.Main, ByVal letter As String, ByVal first As String, ByVal surname As String) As String
        ' Label10 acts as Main's Add command, and the Add form that opens is then reached through
        ' its default instance in Forms.
        Raise(main.Label10, "OnClick")
        Dim add = Forms.Addaddress
        add.ComboBox1.SelectedItem = letter
        For i = 0 To 13
            ' Each box gets its own field name as its text, so every written file can be matched
            ' to its field; for example, txtadd1 holds add1.
            Boxes(add)(i).Text = FieldFiles(i)
        Next
        add.txtname1.Text = first
        add.txtname3.Text = surname
        add.Button1.PerformClick()
        ' The field files go in Addresses\letter\Surname,First, beside the letter's summary
        ' subfolder; for C, Cy and Cole that folder is Addresses\C\Cole,Cy.
        Return Path.Combine(Addresses, letter, surname & "," & first)
    End Function

    <Fact>
    Public Sub CreateWritesTheFieldFilesAndTheSummary()
        Dim main = Start()
        Raise(main.Label10, "OnClick")
        Dim add = Forms.Addaddress
        Assert.Equal("Add New Contact", add.Label1.Text.Trim())
        Assert.All(Boxes(add), Sub(b) Assert.False(b.Enabled))
        add.Button1.PerformClick()
        Assert.True(IsOpen(Of MeltaRa.Addaddress)())
        add.ComboBox1.SelectedIndex = 2
        Assert.All(Boxes(add), Sub(b) Assert.True(b.Enabled))

        Dim folder = AddContact(main, "C", "Cy", "Cole")
        Assert.False(IsOpen(Of MeltaRa.Addaddress)())
        ' This is a copy of the field names with the two name entries overwritten, because
        ' AddContact replaces txtname1 and txtname3 after its loop.
        Dim expected = FieldFiles.ToArray()
        expected(0) = "Cy"
        expected(2) = "Cole"
        For i = 0 To 13
            Assert.Equal(expected(i), File.ReadAllText(Path.Combine(folder, FieldFiles(i) & ".txt")))
        Next
        ' Carriage returns are stripped so the comparison holds whatever line ending the summary
        ' was written with.
        Dim summary = File.ReadAllText(Path.Combine(Addresses, "C", "C", "Cole,Cy")).Replace(vbCr, "")
        ' The summary is expected to hold the name line, a blank line, the address lines and
        ' postcode, a blank line, the phones, a blank line, email and website, a blank line, and
        ' other.
        Assert.Equal("Cy name2 Cole" & vbLf & vbLf & "add1" & vbLf & "add2" & vbLf & "add3" & vbLf & "add4" & vbLf & "postcode" & vbLf & vbLf &
                     "homephone" & vbLf & "workphone" & vbLf & "mobphone" & vbLf & vbLf & "email" & vbLf & "website" & vbLf & vbLf & "other", summary)
    End Sub

    <Fact>
    Public Sub CancelAndTheCloseButtonCloseTheAddFormWritingNothing()
        Dim main = Start()
        Raise(main.Label10, "OnClick")
        Forms.Addaddress.ComboBox1.SelectedItem = "D"
        Forms.Addaddress.txtname1.Text = "Di"
        Forms.Addaddress.Button2.PerformClick()
        Assert.False(IsOpen(Of MeltaRa.Addaddress)())
        Raise(main.Label10, "OnClick")
        Raise(Forms.Addaddress.picclose, "OnClick")
        Assert.False(IsOpen(Of MeltaRa.Addaddress)())
        ' Only the empty summary subfolder D\D made at start-up may remain, which shows that
        ' neither way of closing wrote a contact folder.
        Assert.Equal({Path.Combine(Addresses, "D", "D")}, Directory.GetFileSystemEntries(Path.Combine(Addresses, "D")))
    End Sub

    <Fact>
    Public Sub EditFillsTheBoxesAndUpdateWritesTheChangeBack()
        Dim main = Start()
        Raise(main.Label12, "OnClick")
        Assert.False(IsOpen(Of MeltaRa.Addaddress)())

        Dim folder = AddContact(main, "E", "Eve", "Eck")
        ' ToolStripButton26 is taken to show letter E, so the new contact can be selected from the
        ' list.
        main.ToolStripButton26.PerformClick()
        main.FileListBox1.SelectedItem = "Eck,Eve"
        Raise(main.Label12, "OnClick")
        Dim edit = Forms.Addaddress
        Assert.Equal("Edit Contact", edit.Label1.Text.Trim())
        Assert.Equal("Update", edit.Button1.Text)
        Assert.Equal("E", edit.ComboBox1.Text)
        For i = 0 To 13
            Assert.True(Boxes(edit)(i).Enabled)
            Assert.Equal(File.ReadAllText(Path.Combine(folder, FieldFiles(i) & ".txt")), Boxes(edit)(i).Text)
        Next
        edit.txtworkphone.Text = "0161 555"
        edit.Button1.PerformClick()
        Assert.Equal("0161 555", File.ReadAllText(Path.Combine(folder, "workphone.txt")))
        ' Update also rewrites the summary, so the new work phone appears there too.
        Assert.Contains("0161 555", File.ReadAllText(Path.Combine(Addresses, "E", "E", "Eck,Eve")))
    End Sub

    <Fact>
    Public Sub RemoveDeletesTheSummaryAndTheFieldFolderOfTheShownContactOnly()
        Dim main = Start()
        Dim folder = AddContact(main, "R", "Rob", "Roe")
        Dim summary = Path.Combine(Addresses, "R", "R", "Roe,Rob")
        ' R is shown but nothing is selected, so Remove through Label11 must delete nothing.
        main.ToolStripButton13.PerformClick()
        Raise(main.Label11, "OnClick")
        Assert.True(File.Exists(summary))
        Assert.True(Directory.Exists(folder))

        main.FileListBox1.SelectedItem = "Roe,Rob"
        Raise(main.Label11, "OnClick")
        Assert.False(File.Exists(summary))
        Assert.False(Directory.Exists(folder))
        Assert.Equal("", main.rtb1.Text)
        Assert.Empty(main.FileListBox1.Items)
    End Sub

    <Fact>
    Public Sub ExportWritesThePickedFormatAndNothingWithoutOne()
        Dim main = Start()
        Raise(main.Label13, "OnClick")
        Assert.False(IsOpen(Of MeltaRa.Export)())

        AddContact(main, "X", "Xi", "Xu")
        AddContact(main, "X", "Yo", "Xa")
        main.ToolStripButton7.PerformClick()
        ' Export targets sit in the MeltaRa folder next to Addresses, named Xu plus the picked
        ' index, for example Xu1.rtf.
        Dim target = Path.Combine(Addresses, "..", "Xu")
        Dim extensions = {".txt", ".rtf", ".doc"}
        ' picked runs from -1 (no format) through 0, 1 and 2 for txt, rtf and doc, and each value
        ' is also used as the ListBox1 index.
        For picked = -1 To 2
            ' Each Export is of the other contact than the one before, ending on Xu,Xi.
            main.FileListBox1.SelectedIndex = (picked + 1) Mod 2
            Raise(main.Label13, "OnClick")
            Dim export = Forms.Export
            Assert.Equal(main.FileListBox1.SelectedItem, export.lblname.Text)
            Assert.Equal(main.rtb1.Text, export.rtb1.Text)
            export.ListBox1.SelectedIndex = picked
            ' For -1 the name gets no extension, as in Xu-1; otherwise it gets that index's
            ' extension, as in Xu2.doc.
            export.SaveFile.FileName = target & picked & If(picked < 0, "", extensions(picked))
            If picked >= 0 Then Assert.EndsWith("*" & extensions(picked), export.SaveFile.Filter)
            ' The dialog raises FileOk while it is modal, with the Export form disabled.
            export.Enabled = False
            ' FileOk is raised by reflection, as if the user had confirmed the save.
            Raise(export.SaveFile, "OnFileOk", New System.ComponentModel.CancelEventArgs())
            export.Enabled = True
            ' The form may close only once pending messages run, so the loop pumps for up to two
            ' seconds before the check.
            PumpUntil(Function() Not IsOpen(Of MeltaRa.Export)())
            ' With no format the form stays open, to be closed by hand.
            Assert.Equal(picked < 0, IsOpen(Of MeltaRa.Export)())
            If picked < 0 Then export.Button2.PerformClick()
        Next
        ' With no format nothing is written; the txt file holds rtb1's plain text, while the rtf
        ' and doc files are both RTF.
        Assert.False(File.Exists(target & "-1"))
        Assert.Equal(main.rtb1.Text, File.ReadAllText(target & "0.txt"))
        Assert.StartsWith("{\rtf", File.ReadAllText(target & "1.rtf"))
        Assert.StartsWith("{\rtf", File.ReadAllText(target & "2.doc"))
    End Sub
End Class
