' Stand-in for FileListBox of the VB6 compatibility library (Microsoft.VisualBasic.Compatibility),
' which is not to be had here. It holds only what MeltaRa calls and ListBox lacks: Path and Pattern.
Namespace Microsoft.VisualBasic.Compatibility.VB6

    Public Class FileListBox
        Inherits System.Windows.Forms.ListBox

        Private _path As String
        Private _pattern As String = "*.*"

        ''' <summary>
        ''' The files of this folder that match it are listed when Path is set.
        ''' </summary>
        Public Property Pattern() As String
            Get
                Return _pattern
            End Get
            Set(ByVal value As String)
                _pattern = value
            End Set
        End Property

        ''' <summary>
        ''' Setting it, even to the same folder, lists again the names, without folder, of the
        ''' files there that match Pattern. A selection is dropped first, which raises
        ''' SelectedIndexChanged.
        ''' </summary>
        Public Property Path() As String
            Get
                Return _path
            End Get
            Set(ByVal value As String)
                _path = value
                Dim files As String() = System.IO.Directory.GetFiles(value, _pattern)
                System.Array.Sort(files)
                SelectedIndex = -1
                Items.Clear()
                For Each f As String In files
                    Items.Add(System.IO.Path.GetFileName(f))
                Next
            End Set
        End Property
    End Class
End Namespace
