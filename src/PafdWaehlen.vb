Public Class PafdWaehlen

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            PfadSpeichern()
        End If
    End Sub

    ''' <summary>
    ''' Form2 saves the store design to MainPath when its own folder can't be created.
    ''' </summary>
    Private Sub PfadSpeichern()
        My.Settings.MainPath = FolderBrowserDialog1.SelectedPath
        My.Settings.Save()
        Me.Close()
    End Sub
End Class
