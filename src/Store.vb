Public Class Store

    ''' <summary>
    ''' Shows the store's design from My.Settings.WebBack, downloaded as Form2 does. A failed
    ''' download leaves the box empty.
    ''' </summary>
    Private Sub Store_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            PictureBox1.Image = Form2.bildausinternet(My.Settings.WebBack)
        Catch ex As Exception

        End Try
    End Sub
End Class
