' A borderless export form that, on load, shows the file name and text copied from Main, lets the
' user change the preview font, pick an output format and save through a save dialog. Pressing on
' the form or any of three title-bar controls records where the cursor sits relative to the form,
' and a left-button move on the same four controls places the form again by that offset. The
' format list sets the dialog filter, and later the same list decides in FileOk which writer runs.
' Each way of closing sets Opacity to a series of falling values and then closes.
Partial Public Class Export
    ''' <summary>
    ''' Holds form position minus cursor position in screen coordinates. For example, a form at
    ''' (100,50) pressed at screen point (130,60) stores (-30,-10).
    ''' </summary>
    Dim mouse_offset As Point

    Public Sub New()
        InitializeComponent()
        ' MouseDown is attached here with AddHandler, while MouseMove uses Handles on the same
        ' four controls, so a drag can start and continue on any of them.
        AddHandler MyBase.MouseDown, AddressOf pnltitlebar_MouseDown
        AddHandler Panel1.MouseDown, AddressOf pnltitlebar_MouseDown
        AddHandler Label1.MouseDown, AddressOf pnltitlebar_MouseDown
        AddHandler PictureBox1.MouseDown, AddressOf pnltitlebar_MouseDown
    End Sub

    Private Sub pnltitlebar_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' The press is taken on the screen, so each title bar part gives its offset from the form.
        Dim temp As Point = CType(sender, Control).PointToScreen(e.Location)
        mouse_offset = New Point(Left - temp.X, Top - temp.Y)
    End Sub

    Private Sub pnltitlebar_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseMove, Label1.MouseMove, Panel1.MouseMove, MyBase.MouseMove
        If e.Button = MouseButtons.Left Then
            Dim temp As Point = MousePosition
            ' Adding the stored offset keeps the grab point under the cursor. A cursor at (200,90)
            ' with offset (-30,-10) puts the form at (170,80).
            temp.Offset(mouse_offset.X, mouse_offset.Y)
            Me.Location = temp
        End If
    End Sub

    Private Sub picclose_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picclose.MouseDown
        picclose.Image = My.Resources.vistaclose3
    End Sub

    Private Sub picclose_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles picclose.MouseLeave
        picclose.Image = My.Resources.vistaclose1
    End Sub

    Private Sub picclose_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picclose.MouseMove
        ' MouseMove fires again and again while the cursor hovers, so the hover image is set on
        ' every move; MouseLeave restores the normal image.
        picclose.Image = My.Resources.vistaclose2
    End Sub

    Private Sub picclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picclose.Click
        ' All the opacity values are set one after another within this handler, and Close follows
        ' them at once.
        Opacity = 0.7
        Opacity = 0.6
        Opacity = 0.5
        Opacity = 0.4
        Opacity = 0.3
        Opacity = 0.2
        Opacity = 0.15
        Opacity = 0.1
        Opacity = 0.05
        Close()
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' SelectedItem is converted to a string for the label, and that string later becomes the
        ' suggested file name in Button1_Click.
        lblname.Text = Main.FileListBox1.SelectedItem
        rtb1.Text = Main.rtb1.Text
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        If FontDialog.ShowDialog() = DialogResult.OK Then
            rtb1.Font = FontDialog.Font
        End If
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        ' Indexes 0, 1 and 2 choose the txt, rtf and doc filters. Any other index, including -1
        ' when nothing is selected, leaves the previous filter as it was.
        If ListBox1.SelectedIndex = 0 Then
            SaveFile.Filter = "Text File (.txt)|*.txt"
        End If
        If ListBox1.SelectedIndex = 1 Then
            SaveFile.Filter = "RTF File (.rtf)|*.rtf"
        End If
        If ListBox1.SelectedIndex = 2 Then
            SaveFile.Filter = "Microsoft Word Document (.doc)|*.doc"
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        SaveFile.FileName = lblname.Text
        ' The result of ShowDialog is ignored because the writing happens in the FileOk handler.
        SaveFile.ShowDialog()
    End Sub

    ''' <summary>
    ''' The branch follows the list selection, not the filter picked in the dialog. With nothing
    ''' selected no file is written and the form stays open for a format to be picked. FileOk runs
    ''' while the dialog is modal and this form disabled, so the Close is posted to run once it
    ''' returns.
    ''' </summary>
    Private Sub SaveFile_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFile.FileOk
        If ListBox1.SelectedIndex = -1 Then Exit Sub
        If ListBox1.SelectedIndex = 0 Then
            Dim sw As New IO.StreamWriter(SaveFile.FileName)
            sw.Write(rtb1.Text)
            sw.Flush()
            sw.Close()
            ' OpenMode.Output truncates the file the StreamWriter has just written, so the file
            ' ends up holding what Print writes.
            FileOpen(1, SaveFile.FileName, OpenMode.Output)
            Print(1, rtb1.Text)
            FileClose(1)
        End If
        If ListBox1.SelectedIndex = 1 Then
            ' RichTextBox.SaveFile with only a path writes RTF for a .rtf name; the .doc branch below
            ' asks for RTF by name, so both produce RTF content.
            rtb1.SaveFile(SaveFile.FileName)
        End If
        If ListBox1.SelectedIndex = 2 Then
            rtb1.SaveFile(SaveFile.FileName, RichTextBoxStreamType.RichText)
        End If
        Opacity = 0.7
        Opacity = 0.6
        Opacity = 0.5
        Opacity = 0.4
        Opacity = 0.3
        Opacity = 0.2
        Opacity = 0.1
        BeginInvoke(New MethodInvoker(AddressOf Close))
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Opacity = 0.7
        Opacity = 0.6
        Opacity = 0.5
        Opacity = 0.4
        Opacity = 0.3
        Opacity = 0.2
        Opacity = 0.1
        Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Opacity = 0.7
        Opacity = 0.6
        Opacity = 0.5
        Opacity = 0.4
        Opacity = 0.3
        Opacity = 0.2
        Opacity = 0.1
        Close()
    End Sub

    Private Sub Button2_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button2.MouseDown
        Button2.BackgroundImage = My.Resources.button_pressed
    End Sub

    Private Sub Button1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button1.MouseDown
        Button1.BackgroundImage = My.Resources.button_pressed
    End Sub
End Class
