Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' Main is the form that My.Application opens at start; the program ends when it closes.
        ''' </summary>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.MeltaRa.Main
        End Sub
    End Class
End Namespace
