Public Class Form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BatterieAnzeigen()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        BatterieAnzeigen()
    End Sub

    ''' <summary>
    ''' Reads the battery as Form3 does: BatteryLifePercent is a fraction from 0 to 1.
    ''' </summary>
    Private Sub BatterieAnzeigen()
        'Prozzessbar1 = Batterie
        Dim powerStatus As PowerStatus
        powerStatus = SystemInformation.PowerStatus

        ProgressBar1.Value = Math.Min(powerStatus.BatteryLifePercent * 100, ProgressBar1.Maximum)
        Label1.Text = "Batterie " & ProgressBar1.Value & " %"
    End Sub
End Class
