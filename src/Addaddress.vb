' A contact-entry dialog with its own title bar and close button. Pressing on the form, Panel1 or
' Label1 stores an offset in mouse_offset, and later left-button moves place the form at the
' cursor plus that offset. Choosing a letter in ComboBox1 enables the entry boxes. Button1 saves
' each field as a separate text file in a per-contact folder under Documents and builds a combined
' text in rtb1 for a summary file. Button1, Button2 and picclose all close the form after stepping
' its opacity down.
Imports System.IO

Public Class Addaddress

    ''' <summary>
    ''' Distance from the cursor to the form's top-left corner, both in screen coordinates; set on
    ''' each press and reused by every drag move until the next press.
    ''' </summary>
    Dim mouse_offset As Point

    Public Sub New()
        InitializeComponent()
        AddHandler Me.MouseDown, AddressOf pnltitlebar_MouseDown
        AddHandler Panel1.MouseDown, AddressOf pnltitlebar_MouseDown
        AddHandler Label1.MouseDown, AddressOf pnltitlebar_MouseDown
    End Sub

    Private Sub pnltitlebar_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' The press is taken on the screen, so Panel1 and Label1 give the same offset as the form.
        Dim mouse_downposition As Point = CType(sender, Control).PointToScreen(e.Location)
        ' Example: with the form at Left 100, Top 50 and a press at screen point (130, 60), the
        ' offset is (-30, -10).
        mouse_offset = New Point(Left - mouse_downposition.X, Top - mouse_downposition.Y)
    End Sub

    Private Sub pnltitlebar_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove, Panel1.MouseMove, Label1.MouseMove
        ' Only left-button moves drag the form; moves with no button pressed leave it where it is.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Control.MousePosition is in screen coordinates, so adding the stored offset gives
            ' the new Location directly. Continuing the example, a cursor at (200, 90) puts the
            ' form at (170, 80).
            Dim mouse_changeposition As Point = Control.MousePosition
            mouse_changeposition.Offset(mouse_offset.X, mouse_offset.Y)
            Me.Location = mouse_changeposition
        End If
    End Sub


    ''' <summary>
    ''' The three handlers give picclose a pressed, normal and hover image; MouseMove sets the hover
    ''' image again on every move over the box.
    ''' </summary>
    Private Sub picclose_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picclose.MouseDown
        picclose.Image = My.Resources.vistaclose3
    End Sub

    Private Sub picclose_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picclose.MouseLeave
        picclose.Image = My.Resources.vistaclose1
    End Sub

    Private Sub picclose_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picclose.MouseMove
        picclose.Image = My.Resources.vistaclose2
    End Sub

    Private Sub picclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picclose.Click
        ' The opacity values are set one after another with no pause between them, then the form
        ' closes.
        Me.Opacity = 0.7
        Me.Opacity = 0.6
        Me.Opacity = 0.5
        Me.Opacity = 0.4
        Me.Opacity = 0.3
        Me.Opacity = 0.2
        Me.Opacity = 0.15
        Me.Opacity = 0.1
        Me.Opacity = 0.05
        Me.Close()
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The form's own icon is shown as a bitmap in PictureBox3.
        PictureBox3.Image = Icon.ToBitmap
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' All fourteen entry boxes are enabled on any selection change, and nothing here disables
        ' them again, so they stay usable after the first choice.
        txtname1.Enabled = True
        txtname2.Enabled = True
        txtname3.Enabled = True
        txtadd1.Enabled = True
        txtadd2.Enabled = True
        txtadd3.Enabled = True
        txtadd4.Enabled = True
        txtpostcode.Enabled = True
        txthomephone.Enabled = True
        txtworkphone.Enabled = True
        txtmobphone.Enabled = True
        txtemail.Enabled = True
        txtwebsite.Enabled = True
        txtother.Enabled = True
    End Sub


    ''' <summary>
    ''' Creates the contact folder
    ''' Documents\MeltaRa\Addresses\&lt;letter&gt;\&lt;surname&gt;,&lt;first name&gt;, along with
    ''' any missing parent folders. For letter B, surname X and first name Y that is
    ''' ...\Addresses\B\X,Y. Create is enabled from the start, but does nothing until one of the
    ''' letters stands in the combo.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Contains compares the typed or selected text with the item list, so text typed in by
        ' hand that matches an item also passes, while empty text or any text that is not an item
        ' leaves the method with nothing written.
        If Not ComboBox1.Items.Contains(ComboBox1.Text) Then Exit Sub

        ' CreateDirectory also makes the MeltaRa, Addresses and letter folders when they are
        ' missing, and does not fail when the contact folder already exists. With both name boxes
        ' empty the folder is named just ",".
        My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\" & ComboBox1.Text & "\" & txtname3.Text & "," & txtname1.Text)

        
        ' The text in txtmissline separates the groups (name, address, phones, web, other) and the
        ' text in txtnextline separates lines within a group; this combined text is what the
        ' summary block below prints.
        rtb1.Text = txtname1.Text & " " & txtname2.Text & " " & txtname3.Text & txtmissline.Text & txtadd1.Text & txtnextline.Text & txtadd2.Text & txtnextline.Text & txtadd3.Text & txtnextline.Text & txtadd4.Text & txtnextline.Text & txtpostcode.Text & txtmissline.Text & txthomephone.Text & txtnextline.Text & txtworkphone.Text & txtnextline.Text & txtmobphone.Text & txtmissline.Text & txtemail.Text & txtnextline.Text & txtwebsite.Text & txtmissline.Text & txtother.Text

        ' Each field gets the same two-step write: a StreamWriter creates or overwrites the file
        ' with the box text. FileOpen in Output mode then truncates that file and Print writes the
        ' same text again, so the file ends up holding what Print wrote. File number 1 is reused
        ' by every block, so each FileClose(1) must run before the next FileOpen(1).
        Dim name1txtfile As New System.IO.StreamWriter(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\" & ComboBox1.Text & "\" & txtname3.Text & "," & txtname1.Text & "\name1.txt")
        name1txtfile.Write(txtname1.Text)
        name1txtfile.Flush()
        name1txtfile.Close()
        FileOpen(1, My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\" & ComboBox1.Text & "\" & txtname3.Text & "," & txtname1.Text & "\name1.txt", OpenMode.Output)
        Print(1, txtname1.Text)
        FileClose(1)

        ' The remaining fields follow the same two-step write into their own files in the contact
        ' folder: name2, name3, add1 to add4, postcode, homephone, workphone, mobphone, email,
        ' website and other.
        Dim name2txtfile As New System.IO.StreamWriter(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\" & ComboBox1.Text & "\" & txtname3.Text & "," & txtname1.Text & "\name2.txt")
        name2txtfile.Write(txtname2.Text)
        name2txtfile.Flush()
        name2txtfile.Close()
        FileOpen(1, My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\" & ComboBox1.Text & "\" & txtname3.Text & "," & txtname1.Text & "\name2.txt", OpenMode.Output)
        Print(1, txtname2.Text)
        FileClose(1)

        Dim name3txtfile As New System.IO.StreamWriter(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\" & ComboBox1.Text & "\" & txtname3.Text & "," & txtname1.Text & "\name3.txt")
        name3txtfile.Write(txtname3.Text)
        name3txtfile.Flush()
        name3txtfile.Close()
        FileOpen(1, My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\" & ComboBox1.Text & "\" & txtname3.Text & "," & txtname1.Text & "\name3.txt", OpenMode.Output)
        Print(1, txtname3.Text)
        FileClose(1)

        Dim add1txtfile As New System.IO.StreamWriter(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\" & ComboBox1.Text & "\" & txtname3.Text & "," & txtname1.Text & "\add1.txt")
        add1txtfile.Write(txtadd1.Text)
        add1txtfile.Flush()
        add1txtfile.Close()
        FileOpen(1, My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\" & ComboBox1.Text & "\" & txtname3.Text & "," & txtname1.Text & "\add1.txt", OpenMode.Output)
        Print(1, txtadd1.Text)
        FileClose(1)

        Dim add2txtfile As New System.IO.StreamWriter(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\" & ComboBox1.Text & "\" & txtname3.Text & "," & txtname1.Text & "\add2.txt")
        add2txtfile.Write(txtadd2.Text)
        add2txtfile.Flush()
        add2txtfile.Close()
        FileOpen(1, My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\" & ComboBox1.Text & "\" & txtname3.Text & "," & txtname1.Text & "\add2.txt", OpenMode.Output)
        Print(1, txtadd2.Text)
        FileClose(1)

        Dim add3txtfile As New System.IO.StreamWriter(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\" & ComboBox1.Text & "\" & txtname3.Text & "," & txtname1.Text & "\add3.txt")
        add3txtfile.Write(txtadd3.Text)
        add3txtfile.Flush()
        add3txtfile.Close()
        FileOpen(1, My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\" & ComboBox1.Text & "\" & txtname3.Text & "," & txtname1.Text & "\add3.txt", OpenMode.Output)
        Print(1, txtadd3.Text)
        FileClose(1)

        Dim add4txtfile As New System.IO.StreamWriter(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\" & ComboBox1.Text & "\" & txtname3.Text & "," & txtname1.Text & "\add4.txt")
        add4txtfile.Write(txtadd4.Text)
        add4txtfile.Flush()
        add4txtfile.Close()
        FileOpen(1, My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\" & ComboBox1.Text & "\" & txtname3.Text & "," & txtname1.Text & "\add4.txt", OpenMode.Output)
        Print(1, txtadd4.Text)
        FileClose(1)

        Dim postcodetxtfile As New System.IO.StreamWriter(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\" & ComboBox1.Text & "\" & txtname3.Text & "," & txtname1.Text & "\postcode.txt")
        postcodetxtfile.Write(txtpostcode.Text)
        postcodetxtfile.Flush()
        postcodetxtfile.Close()
        FileOpen(1, My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\" & ComboBox1.Text & "\" & txtname3.Text & "," & txtname1.Text & "\postcode.txt", OpenMode.Output)
        Print(1, txtpostcode.Text)
        FileClose(1)

        Dim hometxtfile As New System.IO.StreamWriter(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\" & ComboBox1.Text & "\" & txtname3.Text & "," & txtname1.Text & "\homephone.txt")
        hometxtfile.Write(txthomephone.Text)
        hometxtfile.Flush()
        hometxtfile.Close()
        FileOpen(1, My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\" & ComboBox1.Text & "\" & txtname3.Text & "," & txtname1.Text & "\homephone.txt", OpenMode.Output)
        Print(1, txthomephone.Text)
        FileClose(1)

        Dim worktxtfile As New System.IO.StreamWriter(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\" & ComboBox1.Text & "\" & txtname3.Text & "," & txtname1.Text & "\workphone.txt")
        worktxtfile.Write(txtworkphone.Text)
        worktxtfile.Flush()
        worktxtfile.Close()
        FileOpen(1, My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\" & ComboBox1.Text & "\" & txtname3.Text & "," & txtname1.Text & "\workphone.txt", OpenMode.Output)
        Print(1, txtworkphone.Text)
        FileClose(1)

        Dim mobtxtfile As New System.IO.StreamWriter(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\" & ComboBox1.Text & "\" & txtname3.Text & "," & txtname1.Text & "\mobphone.txt")
        mobtxtfile.Write(txtmobphone.Text)
        mobtxtfile.Flush()
        mobtxtfile.Close()
        FileOpen(1, My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\" & ComboBox1.Text & "\" & txtname3.Text & "," & txtname1.Text & "\mobphone.txt", OpenMode.Output)
        Print(1, txtmobphone.Text)
        FileClose(1)

        Dim emailtxtfile As New System.IO.StreamWriter(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\" & ComboBox1.Text & "\" & txtname3.Text & "," & txtname1.Text & "\email.txt")
        emailtxtfile.Write(txtemail.Text)
        emailtxtfile.Flush()
        emailtxtfile.Close()
        FileOpen(1, My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\" & ComboBox1.Text & "\" & txtname3.Text & "," & txtname1.Text & "\email.txt", OpenMode.Output)
        Print(1, txtemail.Text)
        FileClose(1)

        Dim websitetxtfile As New System.IO.StreamWriter(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\" & ComboBox1.Text & "\" & txtname3.Text & "," & txtname1.Text & "\website.txt")
        websitetxtfile.Write(txtwebsite.Text)
        websitetxtfile.Flush()
        websitetxtfile.Close()
        FileOpen(1, My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\" & ComboBox1.Text & "\" & txtname3.Text & "," & txtname1.Text & "\website.txt", OpenMode.Output)
        Print(1, txtwebsite.Text)
        FileClose(1)

        Dim othertxtfile As New System.IO.StreamWriter(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\" & ComboBox1.Text & "\" & txtname3.Text & "," & txtname1.Text & "\other.txt")
        othertxtfile.Write(txtother.Text)
        othertxtfile.Flush()
        othertxtfile.Close()
        FileOpen(1, My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\" & ComboBox1.Text & "\" & txtname3.Text & "," & txtname1.Text & "\other.txt", OpenMode.Output)
        Print(1, txtother.Text)
        FileClose(1)

        ' This path has the letter folder twice, as in ...\Addresses\B\B\X,Y, and names a file,
        ' not a folder. The StreamWriter writes txtother there first, then the FileOpen/Print pair
        ' truncates it and writes the rtb1 text built above.
        Dim summarytxtfile As New System.IO.StreamWriter(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\" & ComboBox1.Text & "\" & ComboBox1.Text & "\" & txtname3.Text & "," & txtname1.Text)
        summarytxtfile.Write(txtother.Text)
        summarytxtfile.Flush()
        summarytxtfile.Close()
        FileOpen(1, My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\" & ComboBox1.Text & "\" & ComboBox1.Text & "\" & txtname3.Text & "," & txtname1.Text, OpenMode.Output)
        Print(1, rtb1.Text)
        FileClose(1)

        ' The close after saving uses the same opacity steps as the Cancel path, ending at 0.1
        ' rather than the 0.05 used by picclose.
        Me.Opacity = 0.7
        Me.Opacity = 0.6
        Me.Opacity = 0.5
        Me.Opacity = 0.4
        Me.Opacity = 0.3
        Me.Opacity = 0.2
        Me.Opacity = 0.1
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Button2 closes the form without checking the letter or writing any files, so whatever
        ' was typed is discarded.
        Me.Opacity = 0.7
        Me.Opacity = 0.6
        Me.Opacity = 0.5
        Me.Opacity = 0.4
        Me.Opacity = 0.3
        Me.Opacity = 0.2
        Me.Opacity = 0.1
        Me.Close()
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Opacity = 0.7
        Me.Opacity = 0.6
        Me.Opacity = 0.5
        Me.Opacity = 0.4
        Me.Opacity = 0.3
        Me.Opacity = 0.2
        Me.Opacity = 0.1
        Me.Close()
    End Sub

    Private Sub Button2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button2.MouseDown
        ' Both buttons switch to the pressed background image on mouse down.
        Button2.BackgroundImage = My.Resources.button_pressed
    End Sub

    Private Sub Button1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button1.MouseDown
        Button1.BackgroundImage = My.Resources.button_pressed
    End Sub

End Class
