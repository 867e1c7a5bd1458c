''' <summary>
''' Shows live RAM, CPU and battery readings in three progress bars with matching labels, puts a
''' background picture chosen in the settings behind them, and takes screenshots of the whole
''' desktop. Load fills every reading once and sets up the CPU counter kept in PerCounter. Timer4
''' then refreshes RAM, CPU and the window title through that same counter, and Timer3 refreshes the
''' battery and speaks a low-battery warning. CheckBox1 serves as a flag so the warning is spoken
''' once for each drop to 20 %. A screenshot is stored in PictureBox14 and written to disk only when
''' the save dialog confirms a file name, and the Sprache setting picks German, English or French
''' texts.
''' </summary>
Public Class Form3
    ''' <summary>
    ''' Created in Load and read again on every Timer4 tick. The first NextValue on a new "%
    ''' Processor Time" counter returns 0, so the CPU value shown at load is 0 and real readings
    ''' start with the first tick.
    ''' </summary>
    Private PerCounter As System.Diagnostics.PerformanceCounter

    Private Sub Form3_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Label2.Text = ""

        ' GetPerformanceCounterCPUUsage
        PerCounter = New Diagnostics.PerformanceCounter
        ' The "_Total" instance of the Processor category sums all logical processors into a
        ' single 0–100 value.
        PerCounter.CategoryName = "Processor"
        PerCounter.CounterName = "% Processor Time"
        PerCounter.InstanceName = "_Total"
        Dim PerRetVAL As Integer

        ' Speicher RAM
        Dim user As ULong
        ' Bytes in use, found as total minus available. Both values are ULong, so the result
        ' cannot go negative while available does not exceed total.
        user = My.Computer.Info.TotalPhysicalMemory - My.Computer.Info.AvailablePhysicalMemory
        ' Bytes Umwandeln in MB 
        Dim temp2 As Double = user / 1024 ^ 2
        ' Bytes Umwandeln in Gb
        Dim temp As Double = temp2 / 1024

        ' Bytes are divided by 1024 three times. For example, 12,884,901,888 bytes gives 12.00,
        ' and the "N" format adds two decimals and culture-specific group separators.
        Label6.Text = "RAM: " + temp.ToString("N") + " GB"

        ' Ram von 100 % 
        Dim from_percent As Long
        ' The ULong product is converted to Long here. For a realistic memory size, times 100,
        ' this stays far inside the Long range.
        from_percent = user * 100

        Dim result As Long
        ' The share in use, as Label6 shows: 12,884,901,888 bytes in use times 100, divided by
        ' 17,179,869,184 total, gives 75.
        result = Val(from_percent / My.Computer.Info.TotalPhysicalMemory)

        'Prozzessbar2 = Processor RAM
        ProgressBar3.Value = result

        ' CPU
        PerRetVAL = Integer.Parse(Format(PerCounter.NextValue, "##0"))
        ' The "##0" format rounds the float to a whole number, so 37.6 becomes "38". This keeps
        ' the value inside the bar's 0–100 range.
        ProgressBar2.Value = (PerRetVAL)
        Label5.Text = "CPU: " & PerRetVAL & " %"

        'Prozzessbar1 = Batterie
        Dim powerStatus As PowerStatus
        ' PowerStatus is a snapshot taken at the moment of the call. It does not update itself, so
        ' both Load and Timer3 read it again each time.
        powerStatus = SystemInformation.PowerStatus

        ' BatteryLifePercent is a fraction from 0 to 1, so 0.57 becomes 57. The bar keeps its
        ' default range of 0 to 100; an unknown charge (2.55) shows as full.
        ProgressBar1.Value = Math.Min(powerStatus.BatteryLifePercent * 100, ProgressBar1.Maximum)

        ' For DE and FR, Label1 is overwritten below with the bare word "Batterie". The percentage
        ' comes back on Timer3's next tick.
        Label1.Text = "Batterie " & ProgressBar1.Value & " %"
        Label7.Text = "Batterie " & ProgressBar1.Value & " %"

        ' Any failure while choosing the background is swallowed. PictureBox5 then keeps its
        ' designer image.
        Try

            ' Bild "1" loads a picture file from a folder under the user's Documents. Values "2"
            ' to "8" copy an image from one of the preset picture boxes, and any other value
            ' changes nothing.
            If My.Settings.Bild = "1" Then


                Try

                    ' Back.jpg is read before BildNR is checked; if it is missing, BildNR still
                    ' chooses Back1.jpg below.
                    Try
                        PictureBox5.Image = Image.FromFile(System.Environment.GetEnvironmentVariable("USERPROFILE") + "\Documents\Tortavo SystemInfo\Back.jpg")
                        PictureBox5.Image.Dispose()
                    Catch ex1 As Exception
                    End Try

                    ' BildNR "1" selects Back.jpg, and every other value selects Back1.jpg.
                    If My.Settings.BildNR = "1" Then
                        PictureBox5.Image = Image.FromFile(System.Environment.GetEnvironmentVariable("USERPROFILE") + "\Documents\Tortavo SystemInfo\Back.jpg")
                    Else
                        PictureBox5.Image = Image.FromFile(System.Environment.GetEnvironmentVariable("USERPROFILE") + "\Documents\Tortavo SystemInfo\Back1.jpg")
                    End If

                Catch ex As Exception
                    ' If the chosen file cannot be loaded, PictureBox13's image is used instead.
                    PictureBox5.Image = PictureBox13.Image
                End Try

            End If

            If My.Settings.Bild = "2" Then
                PictureBox5.Image = PictureBox12.Image
            End If

            If My.Settings.Bild = "3" Then
                PictureBox5.Image = PictureBox11.Image
            End If

            If My.Settings.Bild = "4" Then
                PictureBox5.Image = PictureBox9.Image
            End If

            If My.Settings.Bild = "5" Then
                PictureBox5.Image = PictureBox6.Image
            End If

            If My.Settings.Bild = "6" Then
                PictureBox5.Image = PictureBox7.Image
            End If

            If My.Settings.Bild = "7" Then
                PictureBox5.Image = PictureBox8.Image
            End If

            If My.Settings.Bild = "8" Then
                PictureBox5.Image = PictureBox10.Image
            End If

        Catch ex As Exception

        End Try

        ' Only DE and FR rename the menu items, so every other language keeps the designer texts.
        If My.Settings.Sprache = "DE" Then
            SettingsToolStripMenuItem.Text = "Einstellungen"
            ToolStripMenuItem1.Text = "Einstellungen"
            Label1.Text = "Batterie"
        End If

        If My.Settings.Sprache = "FR" Then
            SettingsToolStripMenuItem.Text = "réglages"
            ToolStripMenuItem1.Text = "réglages"
            Label1.Text = "Batterie"
        End If


        ' A setting of "10" makes Timer3 refresh the battery every 10 seconds; any other value
        ' gives one second. This also spaces out how often the warning check runs.
        If My.Settings.Interval = "10" Then
            Timer3.Interval = 10000
        Else
            Timer3.Interval = 1000 ' new value to timer interval 1 s
        End If

    End Sub


    Private Sub CloseToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub HideToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Me.Hide()
    End Sub

    Private Sub ShowToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Me.Show()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs)

    End Sub

    Private Sub ToolStripMenuItem2_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub SettingsToolStripMenuItem_Click(sender As Object, e As EventArgs)

        Form2.Show()

    End Sub

    Private Sub Form1_MouseClick(sender As Object, e As MouseEventArgs) Handles MyBase.MouseClick

    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Refreshes the battery bar and both battery labels. It also speaks a warning when the charge
    ''' reaches 20 %.
    ''' </summary>
    Private Sub Timer3_Tick(sender As Object, e As EventArgs) Handles Timer3.Tick

        'Prozzessbar1 = Batterie
        Dim powerStatus As PowerStatus
        powerStatus = SystemInformation.PowerStatus

        ProgressBar1.Value = Math.Min(powerStatus.BatteryLifePercent * 100, ProgressBar1.Maximum)
        Label1.Text = "Batterie " & ProgressBar1.Value & " %"
        Label7.Text = "Batterie " & ProgressBar1.Value & " %"

        ' The text stays Nothing when Sprache is not DE, EN or FR.
        Dim WarnungsText As String

        If My.Settings.Sprache = "DE" Then
            WarnungsText = "Achtung! niedriger batterie status"
        End If


        If My.Settings.Sprache = "EN" Then
            WarnungsText = "Attention, low battery status"
        End If


        If My.Settings.Sprache = "FR" Then

            WarnungsText = "Warning état ​​de la batterie faible"
        End If

        ' The warning fires only when the value is exactly 20. A drop from 21 straight to 19
        ' raises none. After speaking, CheckBox1 is checked so that later ticks at 20 stay silent,
        ' for example 21, 20 (spoken), 20 (silent), 21 (reset).
        If ProgressBar1.Value = 20 And CheckBox1.Checked = False Then

            Dim Speech As Object
            Try
                ' Speak on an SpVoice object is synchronous by default, so the UI thread waits
                ' until the sentence has finished.
                Speech = CreateObject("SAPI.spvoice")  ' gets the object for the Sapi speech engine
                Speech.speak(WarnungsText)
                CheckBox1.CheckState = CheckState.Checked

            Catch ex As Exception
                ' The fallback speaks a fixed English word and leaves CheckBox1 unchecked. Because
                ' of that, the next tick at 20 tries the full warning again, and failures here are
                ' ignored.
                Try
                    Speech = CreateObject("SAPI.spvoice")  ' gets the object for the Sapi speech engine
                    Speech.speak("Attention")
                Catch ex1 As Exception
                End Try
            End Try
        End If

        ' Clears the flag once the charge rises above 20, so that a later drop can warn again.
        If ProgressBar1.Value > 20 And CheckBox1.Checked = True Then
            CheckBox1.CheckState = CheckState.Unchecked

        End If

        Try

        Catch Ex As Exception

        End Try

    End Sub

    Private Sub ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem1.Click
        Form2.Show()
    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs)
        Try

            System.Diagnostics.Process.Start(My.Settings.LinkText)

        Catch ex As Exception

        End Try
    End Sub

    Private Sub SettingsToolStripMenuItem_Click_1(sender As Object, e As EventArgs) Handles SettingsToolStripMenuItem.Click
        Form2.Show()
    End Sub
    ''' <summary>
    ''' Refreshes the title clock, RAM and CPU. Label3 and Label4 are the hover copies of the CPU
    ''' and RAM readings.
    ''' </summary>
    Private Sub Timer4_Tick(sender As Object, e As EventArgs) Handles Timer4.Tick

        ' The Date value is turned into text using the current culture.
        Me.Text = My.Computer.Clock.LocalTime

        ' Speicher RAM
        Dim user As ULong
        user = My.Computer.Info.TotalPhysicalMemory - My.Computer.Info.AvailablePhysicalMemory
        ' Bytes Umwandeln in MB 
        Dim temp2 As Double = user / 1024 ^ 2
        ' Bytes Umwandeln in Gb
        Dim temp As Double = temp2 / 1024

        Label6.Text = "RAM " + temp.ToString("N") + " GB"
        Label4.Text = "RAM " + temp.ToString("N") + " GB"
        ' Ram von 100 % 
        Dim from_percent As Long
        from_percent = user * 100

        Dim result As Long
        ' Uses the same percentage calculation as Load. For example, 8 GB in use out of 16 GB
        ' gives 50.
        result = Val(from_percent / My.Computer.Info.TotalPhysicalMemory)

        'Prozzessbar2 = Processor RAM
        ProgressBar3.Value = result

        ' GetPerformanceCounterCPUUsage
        Dim PerRetVAL As Integer

        ' After the first call, NextValue returns the average usage since the previous call. The
        ' bar therefore shows CPU load over the last Timer4 interval.
        PerRetVAL = Integer.Parse(Format(PerCounter.NextValue, "##0"))
        ProgressBar2.Value = (PerRetVAL)

        Label5.Text = "CPU " & PerRetVAL & " %"

        Label3.Text = "CPU " & PerRetVAL & " %"

    End Sub

    Private Sub ProgressBar1_Click(sender As Object, e As EventArgs) Handles ProgressBar1.Click
    End Sub

    ''' <summary>
    ''' Captures all monitors into one bitmap and returns it to the caller, who then owns it and
    ''' must dispose it.
    ''' </summary>
    Function screencapture() As Bitmap

        Me.Opacity = 0
        Dim theScreen As Bitmap
        Dim screenGraph As Graphics

        ' VirtualScreen spans every monitor, so the bitmap is as wide and as tall as the whole
        ' desktop.
        theScreen = New Bitmap(System.Windows.Forms.SystemInformation.VirtualScreen.Width, SystemInformation.VirtualScreen.Height)
        screenGraph = Graphics.FromImage(theScreen)
        ' The source starts at the virtual screen's top-left corner, which is negative when a
        ' monitor lies left of or above the primary one. That corner is drawn at 0,0 in the
        ' bitmap.
        screenGraph.CopyFromScreen(SystemInformation.VirtualScreen.Location, Point.Empty, theScreen.Size)
        screenGraph.Dispose()

        Return theScreen

    End Function
    ''' <summary>
    ''' Follows the same capture-and-save path as PictureBox15.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' Opacity 0 keeps this window out of the screenshot. It is set back to 1 once the copy is
        ' finished.
        Me.Opacity = 0
        Dim theScreen As Bitmap
        Dim screenGraph As Graphics

        theScreen = New Bitmap(System.Windows.Forms.SystemInformation.VirtualScreen.Width, SystemInformation.VirtualScreen.Height)
        screenGraph = Graphics.FromImage(theScreen)
        screenGraph.CopyFromScreen(SystemInformation.VirtualScreen.Location, Point.Empty, theScreen.Size)
        screenGraph.Dispose()

        ' The previous capture is disposed before it is replaced, which frees the bitmap's memory.
        If PictureBox14.Image IsNot Nothing Then PictureBox14.Image.Dispose()
        PictureBox14.Image = theScreen

        Me.Opacity = 1

        ' The file is written in SaveFileDialog1_FileOk, not here.
        SaveFileDialog1.ShowDialog()

    End Sub

    Private Sub SaveFileDialog1_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog1.FileOk
        ' The file name's extension does not choose the format. A bitmap created in memory is
        ' written as PNG.
        PictureBox14.Image.Save(SaveFileDialog1.FileName)
    End Sub

    Private Sub PictureBox15_Click(sender As Object, e As EventArgs) Handles PictureBox15.Click

        Me.Opacity = 0
        Dim theScreen As Bitmap
        Dim screenGraph As Graphics

        theScreen = New Bitmap(System.Windows.Forms.SystemInformation.VirtualScreen.Width, SystemInformation.VirtualScreen.Height)
        screenGraph = Graphics.FromImage(theScreen)
        screenGraph.CopyFromScreen(SystemInformation.VirtualScreen.Location, Point.Empty, theScreen.Size)
        screenGraph.Dispose()

        ' The hidden PictureBox14 holds the capture until FileOk saves it. A cancelled dialog
        ' leaves it there until the next capture replaces it.
        If PictureBox14.Image IsNot Nothing Then PictureBox14.Image.Dispose()
        PictureBox14.Image = theScreen

        Me.Opacity = 1

        SaveFileDialog1.ShowDialog()

    End Sub

    ''' <summary>
    ''' Shows the screenshot hint in the language set by Sprache. For any other language the label
    ''' stays empty.
    ''' </summary>
    Private Sub PictureBox15_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox15.MouseEnter

        If My.Settings.Sprache = "EN" Then
            Label2.Text = "Take screenshot"
        End If
        If My.Settings.Sprache = "DE" Then
            Label2.Text = "Screenshot erstellen"
        End If
        If My.Settings.Sprache = "FR" Then
            Label2.Text = "créer une capture"
        End If

    End Sub

    Private Sub PictureBox5_Click(sender As Object, e As EventArgs) Handles PictureBox5.Click

    End Sub

    ''' <summary>
    ''' Moving onto the background clears the hint and hides all three hover labels. This covers the
    ''' case where a MouseLeave event was missed.
    ''' </summary>
    Private Sub PictureBox5_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox5.MouseEnter

        Label2.Text = ""
        Label3.Visible = False
        Label4.Visible = False
        Label7.Visible = False

    End Sub

    Private Sub ProgressBar2_Click(sender As Object, e As EventArgs) Handles ProgressBar2.Click

    End Sub

    ''' <summary>
    ''' Each bar shows its hover label on MouseEnter and hides it on MouseLeave. The pairs are
    ''' ProgressBar2 with Label3 (CPU), ProgressBar3 with Label4 (RAM), and ProgressBar1 with Label7
    ''' (battery).
    ''' </summary>
    Private Sub ProgressBar2_MouseEnter(sender As Object, e As EventArgs) Handles ProgressBar2.MouseEnter
        Label3.Visible = True
    End Sub

    Private Sub Label4_Click_1(sender As Object, e As EventArgs) Handles Label4.Click

    End Sub

    Private Sub Label4_MouseEnter(sender As Object, e As EventArgs) Handles Label4.MouseEnter

    End Sub

    Private Sub ProgressBar3_Click(sender As Object, e As EventArgs) Handles ProgressBar3.Click

    End Sub

    Private Sub ProgressBar3_MouseEnter(sender As Object, e As EventArgs) Handles ProgressBar3.MouseEnter
        Label4.Visible = True
    End Sub


    Private Sub ProgressBar1_MouseEnter(sender As Object, e As EventArgs) Handles ProgressBar1.MouseEnter
        Label7.Visible = True
    End Sub

    Private Sub ProgressBar1_MouseLeave(sender As Object, e As EventArgs) Handles ProgressBar1.MouseLeave
        Label7.Visible = False

    End Sub

    Private Sub ProgressBar3_MouseLeave(sender As Object, e As EventArgs) Handles ProgressBar3.MouseLeave
        Label4.Visible = False

    End Sub

    Private Sub ProgressBar2_MouseLeave(sender As Object, e As EventArgs) Handles ProgressBar2.MouseLeave
        Label3.Visible = False

    End Sub

    ''' <summary>
    ''' Clears the hint set in PictureBox15_MouseEnter.
    ''' </summary>
    Private Sub PictureBox15_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox15.MouseLeave
        Label2.Text = ""
    End Sub

    Private Sub ContextMenuStrip2_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip2.Opening

    End Sub
End Class
