' Runs a contact book whose entries live as files in a folder tree under My Documents, with a
' hand-built title bar, close and minimise images, and a roll-up menu. On load it makes sure an
' Addresses folder exists with an outer and an inner folder for each letter A to Z, then points
' FileListBox1 at A\A. The letter buttons repoint that list, and picking an entry shows its file
' in rtb1. Delete and edit build paths from lblletter.Text plus the selected item, so
' lblletter.Text must always name the letter whose inner folder the list is showing.
' lblheight.Text holds the height recorded at load, which the roll-up toggle compares against.
Imports System.IO

Public Class Main
    ''' <summary>
    ''' Difference between the form's top-left corner and the screen point where the drag began.
    ''' MouseDown sets it and MouseMove adds it back to the cursor: form at (100,50) pressed at
    ''' screen (130,60) gives (-30,-10), and a cursor at (200,90) then puts the form at (170,80).
    ''' </summary>
    Dim mouse_offset As Point

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
        ' MouseDown is attached here by AddHandler, while MouseMove uses a Handles clause; a drag
        ' needs both on the form, Label1 and PictureBox1. These lines must follow
        ' InitializeComponent, which creates Label1 and PictureBox1.
        AddHandler Me.MouseDown, AddressOf pnltitlebar_MouseDown
        AddHandler Label1.MouseDown, AddressOf pnltitlebar_MouseDown
        AddHandler PictureBox1.MouseDown, AddressOf pnltitlebar_MouseDown
    End Sub

    ''' <summary>
    ''' Takes the press as a screen point, whichever of the three controls raised it, and stores its
    ''' negative offset from the form's top-left corner.
    ''' </summary>
    Private Sub pnltitlebar_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Dim pt As Point = CType(sender, Windows.Forms.Control).PointToScreen(e.Location)
        Me.mouse_offset = New Point(Me.Left - pt.X, Me.Top - pt.Y)
    End Sub

    ''' <summary>
    ''' Moves the form only while the left button is held. It reads Control.MousePosition, which is
    ''' in screen coordinates, rather than e.Location, so the same arithmetic works whichever of the
    ''' three controls raised the event. It depends on mouse_offset having been set by the MouseDown
    ''' that started the drag.
    ''' </summary>
    Private Sub pnltitlebar_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove, Label1.MouseMove, PictureBox1.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Dim pt As Point = Windows.Forms.Control.MousePosition
            pt.Offset(Me.mouse_offset.X, Me.mouse_offset.Y)
            Me.Location = pt
        End If
    End Sub
    ''' <summary>
    ''' The three picclose handlers give the close image three states: pressed on MouseDown, hover
    ''' on MouseMove, normal on MouseLeave. MouseMove fires again once the cursor moves after a
    ''' press, so the hover image replaces the pressed one.
    ''' </summary>
    Private Sub picclose_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picclose.MouseDown
        Me.picclose.Image = My.Resources.vistaclose3
    End Sub

    Private Sub picclose_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles picclose.MouseLeave
        Me.picclose.Image = My.Resources.vistaclose1
    End Sub

    Private Sub picclose_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picclose.MouseMove
        Me.picclose.Image = My.Resources.vistaclose2
    End Sub

    ''' <summary>
    ''' Same three-state image scheme as the close button, using the minimise images.
    ''' </summary>
    Private Sub picminimise_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picminimise.MouseDown
        Me.picminimise.Image = My.Resources.vistamin3
    End Sub

    Private Sub picminimise_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles picminimise.MouseLeave
        Me.picminimise.Image = My.Resources.vistamin1
    End Sub

    Private Sub picminimise_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picminimise.MouseMove
        Me.picminimise.Image = My.Resources.vistamin2
    End Sub


    ''' <summary>
    ''' Closes Background_Form first, then sets the opacity from 0.7 down to 0.1 in steps of 0.1 one
    ''' right after another, with no pause, and closes this form. CloseToolStripMenuItem_Click
    ''' repeats the same sequence for the menu.
    ''' </summary>
    Private Sub picclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picclose.Click
        Background_Form.Close()
        Me.Opacity = 0.7
        Me.Opacity = 0.6
        Me.Opacity = 0.5
        Me.Opacity = 0.4
        Me.Opacity = 0.3
        Me.Opacity = 0.2
        Me.Opacity = 0.1
        Me.Close()
    End Sub

    ''' <summary>
    ''' Minimises only this form; Background_Form keeps its own window state.
    ''' </summary>
    Private Sub picminimise_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picminimise.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    ''' <summary>
    ''' Setting TopMost to True and then back to False lifts a window to the top of the z-order
    ''' without leaving it pinned above other windows. Background_Form is raised first and this form
    ''' second, so a click anywhere on the listed surfaces leaves this form just above its backdrop.
    ''' </summary>
    Private Sub Form1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Click, splmain.Panel2.Click, SplitContainer3.Panel1.Click, rtb1.Click, SplitContainer4.Panel1.Click, lblletter.Click, Label1.Click, PictureBox1.Click
        Background_Form.TopMost = True
        Background_Form.TopMost = False
        Me.TopMost = True
        Me.TopMost = False
    End Sub
    ''' <summary>
    ''' lblheight.Text holds the load-time height as text, and VB converts it to compare with and
    ''' assign to Height. If it was loaded at 400, a height of 400 rolls up to 25 and relabels the
    ''' item "Rolldown", and the next click restores 400. If the form was resized to any other
    ''' height, the first click restores 400 instead of rolling up.
    ''' </summary>
    Private Sub RollUpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RollUpToolStripMenuItem.Click
        If Me.Height = lblheight.Text Then
            Me.Height = 25
            RollUpToolStripMenuItem.Text = "Rolldown"
        Else
            Me.Height = lblheight.Text
            RollUpToolStripMenuItem.Text = "Rollup"
        End If
    End Sub
    ''' <summary>
    ''' Same effect as clicking picminimise.
    ''' </summary>
    Private Sub MinimiseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MinimiseToolStripMenuItem.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub
    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        Background_Form.Close()
        Me.Opacity = 0.7
        Me.Opacity = 0.6
        Me.Opacity = 0.5
        Me.Opacity = 0.4
        Me.Opacity = 0.3
        Me.Opacity = 0.2
        Me.Opacity = 0.1
        Me.Close()
    End Sub
    ''' <summary>
    ''' Shows Background_Form and sizes it to this form, copies the window icon into PictureBox3,
    ''' and records the starting height in lblheight for the roll-up toggle. It runs before any
    ''' letter button is clicked, so it sets only the list's folder, not lblletter.Text.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Background_Form.Show()
        Background_Form.Size = Me.Size
        PictureBox3.Image = Me.Icon.ToBitmap
        lblheight.Text = Me.Height.ToString
        ' The Then branch is empty, so folders are made only when Addresses itself is missing. If
        ' Addresses exists but a letter folder is missing, nothing here recreates it.
        If My.Computer.FileSystem.DirectoryExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses") Then
        Else
            My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses")
            My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\A")
            My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\B")
            My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\C")
            My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\D")
            My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\E")
            My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\F")
            My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\G")
            My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\H")
            My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\I")
            My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\J")
            My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\K")
            My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\L")
            My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\M")
            My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\N")
            My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\O")
            My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\P")
            My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\Q")
            My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\R")
            My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\S")
            My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\T")
            My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\U")
            My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\V")
            My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\W")
            My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\X")
            My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\Y")
            My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\Z")
            ' Second level, Addresses\X\X. FileListBox1 lists the contact files in this inner
            ' folder. Delete and edit look for a folder named after the selected entry directly
            ' under Addresses\X, next to this inner folder.
            My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\A\A")
            My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\B\B")
            My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\C\C")
            My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\D\D")
            My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\E\E")
            My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\F\F")
            My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\G\G")
            My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\H\H")
            My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\I\I")
            My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\J\J")
            My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\K\K")
            My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\L\L")
            My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\M\M")
            My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\N\N")
            My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\O\O")
            My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\P\P")
            My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\Q\Q")
            My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\R\R")
            My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\S\S")
            My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\T\T")
            My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\U\U")
            My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\V\V")
            My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\W\W")
            My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\X\X")
            My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\Y\Y")
            My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\Z\Z")
        End If
        ' The list starts on the A folder. Setting Path fills FileListBox1 with that folder's
        ' files.
        FileListBox1.Path = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\A\A"
    End Sub
    ''' <summary>
    ''' Joins the list's folder and the selected file name, trims spaces from both ends of the whole
    ''' path, and reads the entire file into rtb1. It is called only from the selection handler, and
    ''' only when an entry is selected.
    ''' </summary>
    Sub LoadFile()
        Dim afile As String
        Dim Reader As StreamReader
        afile = Trim(FileListBox1.Path + "\" + FileListBox1.SelectedItem)
        Reader = File.OpenText(afile)
        rtb1.Text = Reader.ReadToEnd
        Reader.Close()
    End Sub
    ''' <summary>
    ''' rtb1 being empty is what the delete, edit and export handlers test to decide whether a
    ''' contact is shown.
    ''' </summary>
    Private Sub FileListBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FileListBox1.SelectedIndexChanged
        ' When the list is refilled its selection goes, and with it the contact shown.
        If FileListBox1.SelectedIndex = -1 Then rtb1.Text = "" Else LoadFile()
    End Sub

    ''' <summary>
    ''' ToolStripButton30 down to ToolStripButton5 map to the letters A to Z in reverse order of
    ''' their numbers. Each one sets lblletter before Path, keeping the letter in step with the
    ''' folder. The Path change refills the list and drops its selection, which clears rtb1.
    ''' </summary>
    Private Sub ToolStripButton30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton30.Click
        lblletter.Text = "A"
        FileListBox1.Path = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\A\A"
    End Sub

    Private Sub ToolStripButton29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton29.Click
        lblletter.Text = "B"
        FileListBox1.Path = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\B\B"
    End Sub

    Private Sub ToolStripButton28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton28.Click
        lblletter.Text = "C"
        FileListBox1.Path = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\C\C"
    End Sub

    Private Sub ToolStripButton27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton27.Click
        lblletter.Text = "D"
        FileListBox1.Path = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\D\D"
    End Sub

    Private Sub ToolStripButton26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton26.Click
        lblletter.Text = "E"
        FileListBox1.Path = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\E\E"
    End Sub

    Private Sub ToolStripButton25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton25.Click
        lblletter.Text = "F"
        FileListBox1.Path = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\F\F"
    End Sub

    Private Sub ToolStripButton24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton24.Click
        lblletter.Text = "G"
        FileListBox1.Path = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\G\G"
    End Sub

    Private Sub ToolStripButton23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton23.Click
        lblletter.Text = "H"
        FileListBox1.Path = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\H\H"
    End Sub

    Private Sub ToolStripButton22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton22.Click
        lblletter.Text = "I"
        FileListBox1.Path = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\I\I"
    End Sub

    Private Sub ToolStripButton21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton21.Click
        lblletter.Text = "J"
        FileListBox1.Path = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\J\J"
    End Sub

    Private Sub ToolStripButton20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton20.Click
        lblletter.Text = "K"
        FileListBox1.Path = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\K\K"
    End Sub

    Private Sub ToolStripButton19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton19.Click
        lblletter.Text = "L"
        FileListBox1.Path = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\L\L"
    End Sub

    ''' <summary>
    ''' For example, ToolStripButton18 gives M, lists ...\Addresses\M\M, and delete and edit then
    ''' work under ...\Addresses\M.
    ''' </summary>
    Private Sub ToolStripButton18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton18.Click
        lblletter.Text = "M"
        FileListBox1.Path = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\M\M"
    End Sub

    Private Sub ToolStripButton17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton17.Click
        lblletter.Text = "N"
        FileListBox1.Path = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\N\N"
    End Sub

    Private Sub ToolStripButton16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton16.Click
        lblletter.Text = "O"
        FileListBox1.Path = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\O\O"
    End Sub

    Private Sub ToolStripButton15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton15.Click
        lblletter.Text = "P"
        FileListBox1.Path = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\P\P"
    End Sub

    Private Sub ToolStripButton14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton14.Click
        lblletter.Text = "Q"
        FileListBox1.Path = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\Q\Q"
    End Sub

    Private Sub ToolStripButton13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton13.Click
        lblletter.Text = "R"
        FileListBox1.Path = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\R\R"
    End Sub

    Private Sub ToolStripButton12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton12.Click
        lblletter.Text = "S"
        FileListBox1.Path = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\S\S"
    End Sub

    Private Sub ToolStripButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton11.Click
        lblletter.Text = "T"
        FileListBox1.Path = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\T\T"
    End Sub

    Private Sub ToolStripButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton10.Click
        lblletter.Text = "U"
        FileListBox1.Path = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\U\U"
    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        lblletter.Text = "V"
        FileListBox1.Path = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\V\V"
    End Sub

    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        lblletter.Text = "W"
        FileListBox1.Path = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\W\W"
    End Sub

    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        lblletter.Text = "X"
        FileListBox1.Path = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\X\X"
    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        lblletter.Text = "Y"
        FileListBox1.Path = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\Y\Y"
    End Sub

    ''' <summary>
    ''' Last of the 26 letter buttons: ToolStripButton5 is Z.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        lblletter.Text = "Z"
        FileListBox1.Path = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\Z\Z"
    End Sub
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    ''' <summary>
    ''' The picture and the label both open Addaddress in add mode; only the heading text is set.
    ''' Addaddress here is the VB default form instance, so Show reuses the same form each time, and
    ''' fields left from an earlier edit are not cleared here.
    ''' </summary>
    Private Sub Label10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.Click, Label10.Click
        Addaddress.Show()
        Addaddress.Label1.Text = "       Add New Contact"
    End Sub

    ''' <summary>
    ''' Works only when a contact is shown, since rtb1 is empty whenever the selection is lost. Two
    ''' things are removed: the listed file in the inner folder, and the entry's folder directly
    ''' under the letter folder with everything in it. With letter S and entry Smith, that is
    ''' ...\Addresses\S\S\Smith and the folder ...\Addresses\S\Smith.
    ''' </summary>
    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox8.Click, Label11.Click
        If rtb1.Text = "" Then Exit Sub
        Dim filelocation As String
        Dim directorylocation As String
        filelocation = (FileListBox1.Path + "\" + FileListBox1.SelectedItem)
        ' The folder path is built from lblletter.Text, not from FileListBox1.Path, which is why
        ' the letter buttons set both together.
        directorylocation = (My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\" & lblletter.Text) & "\" + FileListBox1.SelectedItem
        My.Computer.FileSystem.DeleteFile(filelocation)
        My.Computer.FileSystem.DeleteDirectory(directorylocation, FileIO.DeleteDirectoryOption.DeleteAllContents)
        ' Cleared by hand because the list refresh below may not raise a selection change while
        ' nothing was selected.
        rtb1.Text = ""
        ' Setting the same folder again lists it anew, without the removed contact.
        FileListBox1.Path = FileListBox1.Path
    End Sub

    ''' <summary>
    ''' Opens Addaddress in edit mode: each field box is enabled, the button is relabelled "Update",
    ''' and the boxes are filled from fourteen per-field files. As with delete, it runs only while a
    ''' contact is shown in rtb1.
    ''' </summary>
    Private Sub Label12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox9.Click, Label12.Click
        If rtb1.Text = "" Then Exit Sub
        Addaddress.Show()
        Addaddress.Label1.Text = "       Edit Contact"
        Addaddress.txtname1.Enabled = True
        Addaddress.txtname2.Enabled = True
        Addaddress.txtname3.Enabled = True
        Addaddress.txtadd1.Enabled = True
        Addaddress.txtadd2.Enabled = True
        Addaddress.txtadd3.Enabled = True
        Addaddress.txtadd4.Enabled = True
        Addaddress.txtpostcode.Enabled = True
        Addaddress.txthomephone.Enabled = True
        Addaddress.txtworkphone.Enabled = True
        Addaddress.txtmobphone.Enabled = True
        Addaddress.txtemail.Enabled = True
        Addaddress.txtwebsite.Enabled = True
        Addaddress.txtother.Enabled = True
        Addaddress.Button1.Text = "Update"

        Dim myloc2 As String
        Dim Reader2 As StreamReader
        ' Every field file sits in the entry's folder under the letter folder. With letter B and
        ' entry Brown this reads ...\Addresses\B\Brown\name1.txt, with Trim applied to the whole
        ' path.
        myloc2 = Trim((My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\" & lblletter.Text) & "\" + FileListBox1.SelectedItem + "\name1.txt")
        Reader2 = File.OpenText(myloc2)
        ' ReadToEnd copies the file as it is, including any line breaks, so the box shows exactly
        ' what was stored.
        Addaddress.txtname1.Text = Reader2.ReadToEnd
        Reader2.Close()

        Dim myloc3 As String
        Dim Reader3 As StreamReader
        myloc3 = Trim((My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\" & lblletter.Text) & "\" + FileListBox1.SelectedItem + "\name2.txt")
        Reader3 = File.OpenText(myloc3)
        Addaddress.txtname2.Text = Reader3.ReadToEnd
        Reader3.Close()

        Dim myloc4 As String
        Dim Reader4 As StreamReader
        myloc4 = Trim((My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\" & lblletter.Text) & "\" + FileListBox1.SelectedItem + "\name3.txt")
        Reader4 = File.OpenText(myloc4)
        Addaddress.txtname3.Text = Reader4.ReadToEnd
        Reader4.Close()

        Dim myloc5 As String
        Dim Reader5 As StreamReader
        ' The four address lines come from add1.txt through add4.txt, one file each, all in the
        ' same entry folder.
        myloc5 = Trim((My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\" & lblletter.Text) & "\" + FileListBox1.SelectedItem + "\add1.txt")
        Reader5 = File.OpenText(myloc5)
        Addaddress.txtadd1.Text = Reader5.ReadToEnd
        Reader5.Close()

        Dim myloc6 As String
        Dim Reader6 As StreamReader
        myloc6 = Trim((My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\" & lblletter.Text) & "\" + FileListBox1.SelectedItem + "\add2.txt")
        Reader6 = File.OpenText(myloc6)
        Addaddress.txtadd2.Text = Reader6.ReadToEnd
        Reader6.Close()

        Dim myloc7 As String
        Dim Reader7 As StreamReader
        myloc7 = Trim((My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\" & lblletter.Text) & "\" + FileListBox1.SelectedItem + "\add3.txt")
        Reader7 = File.OpenText(myloc7)
        Addaddress.txtadd3.Text = Reader7.ReadToEnd
        Reader7.Close()

        Dim myloc8 As String
        Dim Reader8 As StreamReader
        myloc8 = Trim((My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\" & lblletter.Text) & "\" + FileListBox1.SelectedItem + "\add4.txt")
        Reader8 = File.OpenText(myloc8)
        Addaddress.txtadd4.Text = Reader8.ReadToEnd
        Reader8.Close()

        Dim myloc9 As String
        Dim Reader9 As StreamReader
        ' Each reader is closed before the next field is read, so at most one field file is open
        ' at a time.
        myloc9 = Trim((My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\" & lblletter.Text) & "\" + FileListBox1.SelectedItem + "\postcode.txt")
        Reader9 = File.OpenText(myloc9)
        Addaddress.txtpostcode.Text = Reader9.ReadToEnd
        Reader9.Close()

        Dim myloc10 As String
        Dim Reader10 As StreamReader
        ' The three phone numbers come from homephone.txt, workphone.txt and mobphone.txt, each
        ' read into the matching box.
        myloc10 = Trim((My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\" & lblletter.Text) & "\" + FileListBox1.SelectedItem + "\homephone.txt")
        Reader10 = File.OpenText(myloc10)
        Addaddress.txthomephone.Text = Reader10.ReadToEnd
        Reader10.Close()

        Dim myloc11 As String
        Dim Reader11 As StreamReader
        myloc11 = Trim((My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\" & lblletter.Text) & "\" + FileListBox1.SelectedItem + "\workphone.txt")
        Reader11 = File.OpenText(myloc11)
        Addaddress.txtworkphone.Text = Reader11.ReadToEnd
        Reader11.Close()

        Dim myloc12 As String
        Dim Reader12 As StreamReader
        myloc12 = Trim((My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\" & lblletter.Text) & "\" + FileListBox1.SelectedItem + "\mobphone.txt")
        Reader12 = File.OpenText(myloc12)
        Addaddress.txtmobphone.Text = Reader12.ReadToEnd
        Reader12.Close()

        Dim myloc13 As String
        Dim Reader13 As StreamReader
        myloc13 = Trim((My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\" & lblletter.Text) & "\" + FileListBox1.SelectedItem + "\email.txt")
        Reader13 = File.OpenText(myloc13)
        Addaddress.txtemail.Text = Reader13.ReadToEnd
        Reader13.Close()

        Dim myloc14 As String
        Dim Reader14 As StreamReader
        ' Follows the same pattern as every field above: build the path from lblletter.Text and
        ' the selected entry, open the file, copy its text, close it.
        myloc14 = Trim((My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\" & lblletter.Text) & "\" + FileListBox1.SelectedItem + "\website.txt")
        Reader14 = File.OpenText(myloc14)
        Addaddress.txtwebsite.Text = Reader14.ReadToEnd
        Reader14.Close()

        Dim myloc15 As String
        Dim Reader15 As StreamReader
        ' other.txt is the last of the fourteen field files.
        myloc15 = Trim((My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\MeltaRa\Addresses\" & lblletter.Text) & "\" + FileListBox1.SelectedItem + "\other.txt")
        Reader15 = File.OpenText(myloc15)
        Addaddress.txtother.Text = Reader15.ReadToEnd
        Reader15.Close()

        ' ComboBox1 gets the letter the contact is filed under, taken from lblletter.Text rather
        ' than from any field file.
        Addaddress.ComboBox1.Text = lblletter.Text

    End Sub

    ''' <summary>
    ''' Export opens only while a contact is shown in rtb1. Nothing is passed to it here; it is only
    ''' shown.
    ''' </summary>
    Private Sub Label13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox10.Click, Label13.Click
        If rtb1.Text = "" Then Exit Sub
        Export.Show()
    End Sub

    ''' <summary>
    ''' The picture and the label both show the About form, with no checks.
    ''' </summary>
    Private Sub Label16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox13.Click, Label16.Click
        About.Show()
    End Sub
End Class
