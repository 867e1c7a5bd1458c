Imports System.ComponentModel
Imports Batterie_anzeige
Imports Batterie_anzeige.My

Public Class Form3Tests
    Inherits FormTest

    <Fact>
    Public Sub Start_ZeigtBatterieCpuUndRam()
        Dim app As New MyApplication()
        ' OnCreateMainForm is protected and MainForm is non-public, hence the reflection. The cast
        ' fails unless the startup form is Form3.
        Aufruf(app, "OnCreateMainForm")
        Dim f = CType(GetType(ApplicationServices.WindowsFormsApplicationBase).GetProperty("MainForm", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(app), Form3)
        f.Show()

        ' 57 comes from the capacity file FormTest writes. CPU and RAM vary, so only their format
        ' is matched.
        Assert.Equal("Batterie 57 %", f.Label1.Text)
        Assert.Equal("Batterie 57 %", f.Label7.Text)
        Assert.Equal(57, f.ProgressBar1.Value)
        Assert.Matches("^CPU: \d+ %$", f.Label5.Text)
        Assert.Matches("^RAM: [\d.,]+ GB$", f.Label6.Text)
        RamBalkenZeigtBelegt(f)
    End Sub

    Private Shared Sub RamBalkenZeigtBelegt(f As Form3)
        Dim info As New Microsoft.VisualBasic.Devices.ComputerInfo()
        ' Used memory in percent: 16 GB total with 4 GB available gives 12 * 100 / 16 = 75. The ±3
        ' allows for memory changing before the assert.
        Dim belegt = CInt((info.TotalPhysicalMemory - info.AvailablePhysicalMemory) * 100 / info.TotalPhysicalMemory)
        Assert.InRange(f.ProgressBar3.Value, belegt - 3, belegt + 3)
    End Sub

    <Fact>
    Public Sub OhneBatterie_ZeigenStartUndTimer3Voll()
        ' With no battery file BatteryLifePercent reads 2.55. Both the bar at start and Label7
        ' after a Timer3 tick are expected to show 100.
        File.Delete(Batterie_anzeige.PowerStatus.CapacityFile)
        Dim f = MyProject.Forms.Form3
        f.Show()
        Assert.Equal(100, f.ProgressBar1.Value)

        Raise(f.Timer3, "OnTick")
        Assert.Equal("Batterie 100 %", f.Label7.Text)
    End Sub

    <Theory>
    <InlineData("DE", "Einstellungen")>
    <InlineData("FR", "réglages")>
    Public Sub Start_DeUndFrBenennenMenueUndLabel1(sprache As String, text As String)
        Settings.Sprache = sprache
        Dim f = MyProject.Forms.Form3
        f.Show()

        Assert.Equal(text, f.SettingsToolStripMenuItem.Text)
        Assert.Equal(text, f.ToolStripMenuItem1.Text)
        ' Label1 keeps the German word in both languages; only the menu items change.
        Assert.Equal("Batterie", f.Label1.Text)
    End Sub

    <Fact>
    Public Sub Timer4_ZeigtUhrzeitCpuUndRam()
        Dim f = MyProject.Forms.Form3
        f.Show()
        Raise(f.Timer4, "OnTick")

        ' Timer4 is expected to put the current time in the window title; parsing it back allows 5
        ' seconds of lag.
        Assert.InRange(Date.Parse(f.Text), Date.Now.AddSeconds(-5), Date.Now)
        Assert.Matches("^CPU \d+ %$", f.Label3.Text)
        Assert.Matches("^RAM [\d.,]+ GB$", f.Label4.Text)
        RamBalkenZeigtBelegt(f)
    End Sub

    <Fact>
    Public Sub Timer3_WarntBei20EinmalUndGibtDieSperreUeber20Frei()
        Dim f = MyProject.Forms.Form3
        f.Show()
        Batterie("20")
        Dim pfad = Environment.GetEnvironmentVariable("PATH")
        ' With PATH holding only Ordner, where no espeak-ng exists yet, the warning cannot be
        ' spoken. CheckBox1 is then expected to stay unchecked, so a later tick tries again.
        Environment.SetEnvironmentVariable("PATH", Ordner)
        Raise(f.Timer3, "OnTick")
        Assert.False(f.CheckBox1.Checked)

        Environment.SetEnvironmentVariable("PATH", pfad)
        Dim gesagt = Aufzeichner("espeak-ng")
        Raise(f.Timer3, "OnTick")
        Assert.Equal("Batterie 20 %", f.Label1.Text)
        Assert.True(f.CheckBox1.Checked)
        ' CheckBox1 marks the warning as given, so this third tick at 20 % adds no second line to
        ' the log.
        Raise(f.Timer3, "OnTick")
        ' SpVoice passes the text in quotes, so the recorder sees one argument and logs one line.
        Assert.Equal({"Attention, low battery status"}, File.ReadAllLines(gesagt))

        Batterie("21")
        ' Above 20 the mark is cleared, so the warning can come again.
        Raise(f.Timer3, "OnTick")
        Assert.False(f.CheckBox1.Checked)
    End Sub

    <Fact>
    Public Sub Timer3_WarntNichtUnter20()
        Dim gesagt = Aufzeichner("espeak-ng")
        Dim f = MyProject.Forms.Form3
        f.Show()
        Batterie("19")
        Raise(f.Timer3, "OnTick")

        Assert.False(f.CheckBox1.Checked)
        ' The recorder is in place, so a missing log shows that no speech was attempted at 19.
        Assert.False(File.Exists(gesagt))
    End Sub

    <Fact>
    Public Sub Screenshot_WirdAlsPngGespeichert()
        Dim f = MyProject.Forms.Form3
        f.Show()
        f.PictureBox14.Image = f.screencapture()
        f.SaveFileDialog1.FileName = Path.Combine(Ordner, "ScreenShot.png")
        ' Raising OnFileOk runs the save without showing the dialog. FileOk takes a
        ' CancelEventArgs, so one is passed.
        Raise(f.SaveFileDialog1, "OnFileOk", New CancelEventArgs())

        Using bild = Image.FromFile(f.SaveFileDialog1.FileName)
            Assert.Equal(Imaging.ImageFormat.Png, bild.RawFormat)
            ' Written with the full name because the imported root namespace has its own
            ' SystemInformation class.
            Assert.Equal(System.Windows.Forms.SystemInformation.VirtualScreen.Size, bild.Size)
        End Using
    End Sub

    <Fact>
    Public Sub Hover_ZeigtUndVerbirgtDieLabels()
        Dim f = MyProject.Forms.Form3
        f.Show()
        For Each paar In {Tuple.Create(f.ProgressBar1, f.Label7), Tuple.Create(f.ProgressBar2, f.Label3), Tuple.Create(f.ProgressBar3, f.Label4)}
            Raise(paar.Item1, "OnMouseEnter")
            Assert.True(paar.Item2.Visible)
            Raise(paar.Item1, "OnMouseLeave")
            Assert.False(paar.Item2.Visible)
        Next

        For Each paar In {Tuple.Create("EN", "Take screenshot"), Tuple.Create("DE", "Screenshot erstellen"), Tuple.Create("FR", "créer une capture")}
            ' Sprache changes without reopening the form, so the hover text is expected to follow
            ' the setting at the moment of hover.
            Settings.Sprache = paar.Item1
            Raise(f.PictureBox15, "OnMouseEnter")
            Assert.Equal(paar.Item2, f.Label2.Text)
            Raise(f.PictureBox15, "OnMouseLeave")
            Assert.Equal("", f.Label2.Text)
        Next
    End Sub

    <Fact>
    Public Sub Einstellungen_OeffnenAusKontextUndTraymenue()
        Dim f = MyProject.Forms.Form3
        f.Show()
        For Each eintrag In {f.SettingsToolStripMenuItem, f.ToolStripMenuItem1}
            eintrag.PerformClick()
            Dim einstellungen = Offen(Of Form2)()
            Assert.Same(MyProject.Forms.Form2, einstellungen)
            ' Each form is closed so that Offen finds only one open on the next pass.
            einstellungen.Close()
        Next
    End Sub

    <Theory>
    <InlineData("2", "PictureBox12")>
    <InlineData("3", "PictureBox11")>
    <InlineData("4", "PictureBox9")>
    <InlineData("5", "PictureBox6")>
    <InlineData("6", "PictureBox7")>
    <InlineData("7", "PictureBox8")>
    <InlineData("8", "PictureBox10")>
    Public Sub Design_NimmtDasBildSeinerPictureBox(bild As String, quelle As String)
        Settings.Bild = bild
        Dim f = MyProject.Forms.Form3
        f.Show()

        ' Same, not Equal: PictureBox5 is expected to hold the chosen box's Image object itself.
        ' Controls(quelle) finds that box by name among the form's direct children.
        Assert.Same(CType(f.Controls(quelle), PictureBox).Image, f.PictureBox5.Image)
    End Sub

    <Fact>
    Public Sub Design1_LiestBackOderBack1NachBildNR()
        Dim back = Profil & "\Documents\Tortavo SystemInfo\Back.jpg"
        Dim back1 = Profil & "\Documents\Tortavo SystemInfo\Back1.jpg"
        Settings.Bild = "1"

        ' With BildNR 1 and no Back.jpg yet, PictureBox5 is expected to keep PictureBox13's image.
        Settings.BildNR = "1"
        Call New Bitmap(30, 10).Save(back1)
        Dim f = MyProject.Forms.Form3
        f.Show()
        Assert.Same(f.PictureBox13.Image, f.PictureBox5.Image)
        f.Close()

        Settings.BildNR = "2"
        f = MyProject.Forms.Form3
        f.Show()
        Assert.Equal(New Size(30, 10), f.PictureBox5.Image.Size)
        f.Close()

        ' Once Back.jpg exists, BildNR 1 shows it, 20 by 10, where BildNR 2 showed Back1.jpg at 30
        ' by 10.
        Call New Bitmap(20, 10).Save(back)
        Settings.BildNR = "1"
        f = MyProject.Forms.Form3
        f.Show()
        Assert.Equal(New Size(20, 10), f.PictureBox5.Image.Size)
    End Sub

    <Theory>
    <InlineData("10", 10000)>
    <InlineData("1", 1000)>
    Public Sub Intervall_SetztTimer3(intervall As String, ms As Integer)
        Settings.Interval = intervall
        Dim f = MyProject.Forms.Form3
        f.Show()

        ' Interval is in seconds and Timer3 counts in milliseconds, so 10 becomes 10000.
        Assert.Equal(ms, f.Timer3.Interval)
    End Sub
End Class
