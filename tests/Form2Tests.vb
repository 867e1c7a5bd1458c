Imports Batterie_anzeige
Imports Batterie_anzeige.My

Public Class Form2Tests
    Inherits FormTest

    ''' <summary>
    ''' Path where a saved design is expected: under Profil, which FormTest puts in USERPROFILE,
    ''' joined with backslashes as written.
    ''' </summary>
    Private ReadOnly Property Back As String
        Get
            Return Profil & "\Documents\Tortavo SystemInfo\Back.jpg"
        End Get
    End Property

    <Fact>
    Public Sub Laden_FolgtDenEinstellungen()
        ' The settings are set before Show, so the asserts check what the form made of them on
        ' load: Bild 5 checks RadioButton5, Interval 1 checks RadioButton13, Taskbar YES checks
        ' CheckBox10, and DE gives German captions.
        Settings.Bild = "5"
        Settings.Sprache = "DE"
        Settings.Interval = "1"
        Settings.Taskbar = "YES"
        ' MyProject.Forms hands out the default instance and makes a new one once the last is
        ' disposed, so each test gets a fresh form.
        Dim f = MyProject.Forms.Form2
        f.Show()

        Assert.True(f.RadioButton5.Checked)
        Assert.True(f.RadioButton11.Checked)
        Assert.True(f.RadioButton13.Checked)
        Assert.True(f.CheckBox10.Checked)
        Assert.Equal("Speichern", f.Button1.Text)
        Assert.Equal("Einstellugen", f.TabPage1.Text)
    End Sub

    <Fact>
    Public Sub Laden_FrBenenntUm()
        Settings.Sprache = "FR"
        Dim f = MyProject.Forms.Form2
        f.Show()

        Assert.True(f.RadioButton12.Checked)
        Assert.Equal("enregistrer", f.Button1.Text)
        Assert.Equal("Information", f.TabPage2.Text)
        Assert.True(f.RadioButton9.Checked)
        Assert.True(f.RadioButton14.Checked)
    End Sub

    <Fact>
    Public Sub Speichern_SpeichertDesignSpracheUndIntervall()
        ' Both steps run in the built program, each in a domain of its own. The second is a new
        ' start, so its asserts pass only if the first step's choices reached user.config and were
        ' read back.
        ImProgramm(AddressOf Speichern)
        ImProgramm(AddressOf NaechsterStart)
    End Sub

    ''' <summary>
    ''' Shared, so the delegate carries no test object into the program's domain. The settings there
    ''' are the program's own, which is why WebBack is set again.
    ''' </summary>
    Private Shared Sub Speichern()
        Settings("WebBack") = "http://127.0.0.1:1/Back.jpg"
        Dim f = MyProject.Forms.Form2
        f.Show()
        ' PictureBox9 stands for design 4, the same pairing Form3Tests checks when Bild is 4.
        Raise(f.PictureBox9, "OnClick")
        Assert.True(f.RadioButton4.Checked)
        f.RadioButton12.Checked = True
        f.RadioButton13.Checked = True
        f.Button1.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub

    Private Shared Sub NaechsterStart()
        Assert.Equal("réglages", MyProject.Forms.Form3.SettingsToolStripMenuItem.Text)
        ' 4 comes from PictureBox9, FR from RadioButton12 and 1 from RadioButton13, as the loading
        ' tests pair them.
        Assert.Equal({"4", "FR", "1", "NO"}, {Settings.Bild, Settings.Sprache, Settings.Interval, Settings.Taskbar})
    End Sub

    <Fact>
    Public Sub Designstore_LaedtBeimStartUndMitButton7()
        ' Designserver answers with a 40 by 30 PNG until Groesse changes, so the image size shows
        ' which download the box holds.
        Using server As New Designserver()
            Settings("WebBack") = server.Adresse
            Dim f = MyProject.Forms.Form2
            f.Show()
            f.TabControl1.SelectedTab = f.TabPage5
            Assert.Equal(New Size(40, 30), f.PictureBox13.Image.Size)

            server.Groesse = New Size(50, 20)
            f.Button7.PerformClick()
            Dim geladen = f.PictureBox13.Image
            Assert.Equal(New Size(50, 20), geladen.Size)

            Settings("WebBack") = "http://127.0.0.1:1/Back.jpg"
            f.Button7.PerformClick()
            ' With the address refusing, the failed download is expected to leave the previous
            ' image object in place.
            Assert.Same(geladen, f.PictureBox13.Image)
        End Using
    End Sub

    <Fact>
    Public Sub Speichern_SchreibtDasStoreDesignAlsBackJpg()
        Using server As New Designserver()
            Settings("WebBack") = server.Adresse
            Settings.BildNR = "2"
            Dim f = MyProject.Forms.Form2
            f.Show()
            f.CheckBox10.Checked = True
            ' The save runs inside Using while the server still answers, so the written design is
            ' the 40 by 30 download.
            f.Button1.PerformClick()
        End Using

        Assert.True(Directory.Exists(Profil & "\Documents\Tortavo SystemInfo\"))
        Using bild = Image.FromFile(Back)
            Assert.Equal(New Size(40, 30), bild.Size)
        End Using
        ' BildNR goes from 2 to 1 after a save to Back.jpg, and the checked CheckBox10 gives
        ' Taskbar YES.
        Assert.Equal({"1", "YES"}, {Settings.BildNR, Settings.Taskbar})
    End Sub

    <Fact>
    Public Sub Speichern_NimmtBack1WennBackNichtGehtUndMerktTaskbar()
        Directory.CreateDirectory(Profil & "\Documents\Tortavo SystemInfo\")
        ' A directory at Back.jpg's path blocks the file there. The save is then expected to write
        ' Back1.jpg and set BildNR to 2, the value Form3Tests reads as Back1.
        Directory.CreateDirectory(Back)
        Using server As New Designserver()
            Settings("WebBack") = server.Adresse
            Dim f = MyProject.Forms.Form2
            f.Show()
            f.CheckBox10.Checked = True
            f.Button1.PerformClick()
        End Using

        Assert.True(File.Exists(Profil & "\Documents\Tortavo SystemInfo\Back1.jpg"))
        Assert.Equal({"2", "YES"}, {Settings.BildNR, Settings.Taskbar})
    End Sub

    <Fact>
    Public Sub Store_OeffnetUndDesignstoreHaekchenFolgtRadioButton1()
        Using server As New Designserver()
            Settings("WebBack") = server.Adresse
            Settings.Bild = "1"
            Dim f = MyProject.Forms.Form2
            f.Show()
            f.TabControl1.SelectedTab = f.TabPage5
            f.Button4.PerformClick()
            Assert.Equal(New Size(40, 30), Offen(Of Store)().PictureBox1.Image.Size)

            Raise(f.PictureBox14, "OnClick")
            Assert.True(f.CheckBox9.Visible)
            Assert.True(f.CheckBox9.Checked)

            f.CheckBox9.Checked = False
            f.RadioButton9.Checked = True
            ' Checking CheckBox9 while another design is chosen is expected to move the choice
            ' back to RadioButton1.
            f.CheckBox9.Checked = True
            Assert.True(f.RadioButton1.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub Pfadwahl_WennDerOrdnerNichtAngelegtWerdenKann()
        ' USERPROFILE now points beneath a regular file, so no folder can be created under it and
        ' the save has to ask for a folder.
        File.WriteAllText(Path.Combine(Ordner, "Datei"), "")
        Environment.SetEnvironmentVariable("USERPROFILE", Path.Combine(Ordner, "Datei") & "/")
        Settings.MainPath = ""
        Dim gewaehlt = Path.Combine(Ordner, "Designs")
        Using server As New Designserver()
            Settings("WebBack") = server.Adresse
            Dim f = MyProject.Forms.Form2
            f.Show()
            f.Button1.PerformClick()
            Assert.Empty(Directory.GetFiles(Ordner, "*Back*", SearchOption.AllDirectories))

            Dim wahl = Offen(Of PafdWaehlen)()
            wahl.FolderBrowserDialog1.SelectedPath = gewaehlt
            ' ShowDialog would block the test. The path is set on the dialog instead, and
            ' PfadSpeichern, the step after OK, is called directly.
            Aufruf(wahl, "PfadSpeichern")
            Assert.True(wahl.IsDisposed)
            Assert.Equal(gewaehlt, Settings.MainPath)

            f = MyProject.Forms.Form2
            f.Show()
            f.Button1.PerformClick()
        End Using

        Assert.True(File.Exists(gewaehlt & "\Back.jpg"))
    End Sub

    <Fact>
    Public Sub AutostartAddOn_WirdErkannt()
        Dim f = MyProject.Forms.Form2
        f.Show()
        f.TabControl1.SelectedTab = f.TabPage6
        Assert.False(f.CheckBox11.Checked)
        Assert.True(f.Label8.Visible)
        Assert.True(f.Button9.Visible)
        f.Close()

        ' An empty file with the expected name is enough for the add-on to count as present.
        File.WriteAllText(Profil & "\AppData\Roaming\Microsoft\Windows\Start Menu\Programs\Startup\AutostartBatterieBar.exe", "")
        f = MyProject.Forms.Form2
        f.Show()
        f.TabControl1.SelectedTab = f.TabPage2
        Assert.True(f.CheckBox11.Checked)
        Assert.True(f.Label9.Visible)
        Assert.False(f.Label8.Visible)
    End Sub

    <Fact>
    Public Sub Autostart_KopiertDieExeUndEntferntSie()
        Dim ziel = Environment.GetFolderPath(Environment.SpecialFolder.Startup) & "\Batterie anzeige.exe"
        Settings.Sprache = ""
        Dim f = MyProject.Forms.Form2
        ' The form is never shown: checking CheckBox5 alone is expected to copy the program file
        ' into the Startup folder, and unchecking it to delete the copy.
        f.CheckBox5.Checked = True
        Assert.Equal(File.ReadAllBytes("Batterie anzeige.exe"), File.ReadAllBytes(ziel))

        f.CheckBox5.Checked = False
        Assert.False(File.Exists(ziel))
    End Sub

    <Fact>
    Public Sub Links_GehenAnXdgOpenUndDasFensterBleibtOffen()
        ' The recorder stands first in PATH as xdg-open, so each click should add its address as
        ' one new line to the log.
        Dim uebergeben = Aufzeichner("xdg-open")
        Dim spenden = "http://www.softwarehouse.example/Donate.html"
        Dim f = MyProject.Forms.Form2
        f.Show()
        Dim links As New Dictionary(Of Control, String) From {
            {f.Button5, "http://softwarehouse.example/"},
            {f.Button2, "http://softwarehouse.example/Software/SystemInfo/SystemInfo.html"},
            {f.Button6, spenden}, {f.Button8, spenden},
            {f.Button9, "http://softwarehouse.example/Software/BatterieBar/Autostart%20Add-On.html"},
            {f.Label1, spenden}, {f.PictureBox2, spenden},
            {f.PictureBox12, "http://softwarehouse.example"}}
        Dim i = 0
        For Each link In links
            Raise(link.Key, "OnClick")
            i += 1
            ' Process.Start does not wait for xdg-open, so the loop polls every 20 ms for the i-th
            ' line for up to 10 seconds, and the assert then runs either way.
            Dim bis = Date.Now.AddSeconds(10)
            While (Not File.Exists(uebergeben) OrElse File.ReadAllLines(uebergeben).Length < i) AndAlso Date.Now < bis
                Threading.Thread.Sleep(20)
            End While
            Assert.Equal(link.Value, File.ReadAllLines(uebergeben).Last())
        Next
        ' Offen uses SingleOrDefault, so this also fails if a click opened a second Form2.
        Assert.Same(f, Offen(Of Form2)())
    End Sub

    <Fact>
    Public Sub AltesDesign_ZeigtDieBatterie()
        Dim f = MyProject.Forms.Form2
        f.Show()
        ' Button3 opens Form1. The capacity file holds 57, so BatteryLifePercent is 0.57 and the
        ' bar shows 57.
        Raise(f.Button3, "OnClick")

        Dim alt = Offen(Of Form1)()
        Assert.Equal(57, alt.ProgressBar1.Value)
        Assert.Equal("Batterie 57 %", alt.Label1.Text)

        ' Without the file BatteryLifePercent returns 2.55. Times 100 that gives 255, which
        ' Math.Min cuts to ProgressBar1.Maximum, here expected to be 100.
        File.Delete(Batterie_anzeige.PowerStatus.CapacityFile)
        Raise(alt.Timer1, "OnTick")
        Assert.Equal("Batterie 100 %", alt.Label1.Text)
    End Sub
End Class
