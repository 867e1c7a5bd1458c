' A settings window that reads persisted values from My.Settings into its controls when it loads,
' and writes the user's choices back when Button1 is clicked. On load it also translates the
' captions for German or French, checks whether the autostart executable is in the user's Startup
' folder, and downloads a background image from My.Settings.WebBack into PictureBox13. On save it
' can store that picture as a JPEG-named file under the user's Documents folder, record which file
' was written in BildNR, save the settings and close. The remaining handlers link thumbnails to
' radio buttons, show other forms or open web pages.
Imports System.IO

Public Class Form2
    ''' <summary>
    ''' Fixed install location of the autostart executable; only its file name is used, to build
    ''' Pfad2.
    ''' </summary>
    Dim Pfad As String = "C:\Program Files (x86)\Autostart Add-On for Tortavo BatterieBar\AutostartBatterieBar.exe"
    ''' <summary>
    ''' Startup folder plus "/" plus the file name of Pfad, for example
    ''' "...\Startup/AutostartBatterieBar.exe". Button1_Click_1 declares a local of the same name,
    ''' which hides this field inside that handler.
    ''' </summary>
    Dim Pfad2 As String = Environment.GetFolderPath(Environment.SpecialFolder.Startup) & "/" & System.IO.Path.GetFileName(Pfad)
    ''' <summary>
    ''' Returns the image or throws; a network failure or a body that is not an image surfaces as an
    ''' exception, which both callers in this form catch and ignore.
    ''' </summary>
    Function bildausinternet(ByVal sURL As String) As System.Drawing.Image
        ''' <SUMMARY>
        ''' Lädt das Bild von der Internetseite
        ''' </SUMMARY>
        ''' WebRequest-Objekt erstellen
        Dim objAnfrage As Net.WebRequest = Net.WebRequest.Create(sURL)
        ''' Methode GET
        objAnfrage.Method = "GET"
        ''' Antwort vom WebServer abholen
        Dim objAntwort As Net.WebResponse = objAnfrage.GetResponse()
        ''' Application.DoEvents() lässt andere programme laufen
        System.Windows.Forms.Application.DoEvents()
        ''' StreamReader konstruieren
        Dim objSR As IO.StreamReader
        ''' StreamReader initialisieren
        objSR = New IO.StreamReader(objAntwort.GetResponseStream())
        ''' Bild in den Speicher kopieren, denn das Bild liest aus seinem Stream, solange es lebt
        Dim objKopie As New IO.MemoryStream()
        ' Copying from BaseStream moves the raw bytes, so the StreamReader's text decoding never
        ' touches the image data.
        objSR.BaseStream.CopyTo(objKopie)
        ''' StreamReader schliessen
        objSR.Close()
        ''' WebResponse-Objekt schliessen
        objAntwort.Close()
        ''' Bild einlesen
        bildausinternet = Image.FromStream(objKopie)
    End Function
    ''' <summary>
    ''' Copies "&lt;name&gt;.exe" from a relative path into the Startup folder, so the source is
    ''' looked up in the process's current directory. For example, "Batterie anzeige" copies
    ''' "Batterie anzeige.exe" to "...\Startup\Batterie anzeige.exe". If the target already exists,
    ''' only a message is shown.
    ''' </summary>
    Public Sub RegisterAutostart(ByVal AppNameWithoutDotExe As String)

        Try
            If IO.File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.Startup) & "\" & AppNameWithoutDotExe & ".exe") Then
                MsgBox(AppNameWithoutDotExe & "autostart already exists")
            Else
                My.Computer.FileSystem.CopyFile(AppNameWithoutDotExe & ".exe", Environment.GetFolderPath(Environment.SpecialFolder.Startup) & "\" & AppNameWithoutDotExe & ".exe")

            End If
        Catch ex As Exception
            ' A missing source file or a denied copy ends here as a message box, so the caller
            ' never sees the exception.
            MsgBox("Error" & ErrorToString())
        End Try
    End Sub
    ''' <summary>
    ''' Deletes "&lt;name&gt;.exe" from the Startup folder. A missing file or a failed delete raises
    ''' an exception that is shown here as a message, so the Try in CheckBox5_CheckedChanged has
    ''' nothing left to catch.
    ''' </summary>
    Public Sub RemoveAutostart(ByVal AppNameWithoutDotExe As String)
        Try
            My.Computer.FileSystem.DeleteFile(Environment.GetFolderPath(Environment.SpecialFolder.Startup) & "\" & AppNameWithoutDotExe & ".exe")
        Catch ex As Exception
            MsgBox("Error" & ErrorToString())
        End Try

    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Save handler: it optionally stores the picture first, then copies every option control into
    ''' My.Settings, persists the settings and closes the form.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' These relative paths are appended to USERPROFILE. With USERPROFILE "C:\Users\x",
        ' FileName becomes "C:\Users\x\Documents\...\Back.jpg".
        Dim FileName As String = "\Documents\Tortavo SystemInfo\Back.jpg"
        Dim FileName1 As String = "\Documents\Tortavo SystemInfo\Back1.jpg"



        Dim Pfad2 As String = Environment.GetEnvironmentVariable("USERPROFILE") & FileName
        Dim Pfad3 As String = Environment.GetEnvironmentVariable("USERPROFILE") & FileName1
        Dim FolderPath As String = Environment.GetEnvironmentVariable("USERPROFILE") & "\Documents\Tortavo SystemInfo\"


        ' The picture is written only when CheckBox7 is ticked and PictureBox13 holds an image,
        ' for example one downloaded during load or by Button7.
        If CheckBox7.Checked = True AndAlso PictureBox13.Image IsNot Nothing Then


            Try

                ' First attempt: write Back.jpg, creating the folder if needed. If creating the
                ' folder or saving fails, the picture goes to MainPath\Back.jpg instead. If
                ' MainPath is empty, the PafdWaehlen form is shown and nothing is written.
                If IO.Directory.Exists(FolderPath) = True Then
                    PictureBox13.Image.Save(Pfad2)

                Else
                    Try
                        IO.Directory.CreateDirectory(FolderPath)
                        PictureBox13.Image.Save(Pfad2)

                    Catch ex As Exception
                        If My.Settings.MainPath = "" Then
                            PafdWaehlen.Show()
                        Else
                            PictureBox13.Image.Save(My.Settings.MainPath & "\Back.jpg")

                        End If
                    End Try

                End If


                ' BildNR "1" marks Back.jpg as the current file. It is set even when the branch
                ' above ended by only showing PafdWaehlen.
                My.Settings.BildNR = "1"
                My.Settings.Save()

            Catch ex As Exception
                ' Any exception escaping the first attempt repeats the same steps with Back1.jpg
                ' and sets BildNR "2". An exception thrown inside this Catch leaves the handler,
                ' so the settings below are not written and the form stays open.
                If IO.Directory.Exists(FolderPath) = True Then
                    PictureBox13.Image.Save(Pfad3)

                Else
                    Try
                        IO.Directory.CreateDirectory(FolderPath)
                        PictureBox13.Image.Save(Pfad3)

                    Catch ex1 As Exception
                        If My.Settings.MainPath = "" Then
                            PafdWaehlen.Show()
                        Else
                            PictureBox13.Image.Save(My.Settings.MainPath & "\Back1.jpg")

                        End If
                    End Try

                End If


                My.Settings.BildNR = "2"
                My.Settings.Save()

            End Try
        End If

        ' Stored as the strings "YES" or "NO"; Form2_Load only tests for "YES".
        If CheckBox10.Checked = True Then
            My.Settings.Taskbar = "YES"

        Else
            My.Settings.Taskbar = "NO"

        End If

        ' Each checked radio button overwrites Bild in turn, so if several were checked the last
        ' one in this sequence would win. If none is checked, Bild keeps its previous value.
        If RadioButton1.Checked = True Then
            My.Settings.Bild = "1"

        End If
        If RadioButton2.Checked = True Then
            My.Settings.Bild = "2"

        End If
        If RadioButton3.Checked = True Then
            My.Settings.Bild = "3"

        End If
        If RadioButton4.Checked = True Then
            My.Settings.Bild = "4"

        End If
        If RadioButton5.Checked = True Then
            My.Settings.Bild = "5"

        End If
        If RadioButton6.Checked = True Then
            My.Settings.Bild = "6"

        End If
        If RadioButton7.Checked = True Then
            My.Settings.Bild = "7"

        End If
        If RadioButton8.Checked = True Then
            My.Settings.Bild = "8"

        End If
        If RadioButton9.Checked = True Then
            My.Settings.Bild = "Transparent"

        End If
        ' Sprache takes "EN", "DE" or "FR". Form2_Load and CheckBox5_CheckedChanged_1 compare
        ' against exactly these strings.
        If RadioButton10.Checked = True Then
            My.Settings.Sprache = "EN"

        End If
        If RadioButton11.Checked = True Then
            My.Settings.Sprache = "DE"
        End If
        If RadioButton12.Checked = True Then
            My.Settings.Sprache = "FR"

        End If
        ' Interval is stored as "10" or "1". When loading, any value other than "10" selects
        ' RadioButton13.
        If RadioButton14.Checked = True Then
            My.Settings.Interval = "10"

        End If
        If RadioButton13.Checked = True Then
            My.Settings.Interval = "1"

        End If
        ' A single Save persists every value assigned above; Close then discards the form's
        ' unsaved control state.
        My.Settings.Save()
        Me.Close()
    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The Startup path here is built from USERPROFILE and a fixed roaming-profile path, not
        ' from GetFolderPath. When the file is missing, CheckBox11 is cleared and Label8 and
        ' Button9, which offer the add-on download, are shown in place of Label9.
        If IO.File.Exists(Environment.GetEnvironmentVariable("USERPROFILE") & "\AppData\Roaming\Microsoft\Windows\Start Menu\Programs\Startup\AutostartBatterieBar.exe") = True Then
            CheckBox11.Checked = True
            Label8.Visible = False
            Button9.Visible = False
            Label9.Visible = True
        Else
            CheckBox11.Checked = False
            Label8.Visible = True
            Button9.Visible = True
            Label9.Visible = False
        End If

        ' Maps each Bild value back to its radio button. An unknown or empty value leaves every
        ' button as the designer set it.
        If My.Settings.Bild = "1" Then
            RadioButton1.Checked = True
        End If
        If My.Settings.Bild = "2" Then
            RadioButton2.Checked = True
        End If
        If My.Settings.Bild = "3" Then
            RadioButton3.Checked = True
        End If
        If My.Settings.Bild = "4" Then
            RadioButton4.Checked = True
        End If
        If My.Settings.Bild = "5" Then
            RadioButton5.Checked = True
        End If
        If My.Settings.Bild = "6" Then
            RadioButton6.Checked = True
        End If
        If My.Settings.Bild = "7" Then
            RadioButton7.Checked = True
        End If
        If My.Settings.Bild = "8" Then
            RadioButton8.Checked = True
        End If
        If My.Settings.Bild = "Transparent" Then
            RadioButton9.Checked = True
        End If

        ' Only DE and FR replace captions, so English uses the designer text. Each branch also
        ' selects the matching language radio button so that saving keeps the language. Any
        ' exception in this block is discarded silently.
        Try
            If My.Settings.Sprache = "DE" Then
                Button6.Text = "Spenden"
                Button2.Text = "Auf Updates prüfen"
                Label1.Text = "  Spenden"
                Button1.Text = "Speichern"
                TabPage4.Text = "Sprache"
                TabPage1.Text = "Einstellugen"
                Button3.Text = "Altes Desingn"
                RadioButton11.Checked = True
                Label6.Text = "Designs für dieses Programm"
                Label8.Text = "Um diese Funktion nutzen zu können benötigen Sie das Autostart Add-On"
                Button9.Text = "Hier herunterladen"
                CheckBox10.Text = "Wert in Taskbar anzeigen"
                Label7.Text = "Analyseintervall"
                RadioButton13.Text = "1 sek."
                RadioButton14.Text = "10 sek."

            End If

            If My.Settings.Sprache = "EN" Then
                RadioButton10.Checked = True

            End If


            If My.Settings.Sprache = "FR" Then
                Button6.Text = "faire un don"
                Button2.Text = "vérifier les mises à jour"
                Label1.Text = "  faire un don"
                Button1.Text = "enregistrer"
                TabPage4.Text = "Langue"
                TabPage1.Text = "Réglages"
                Button3.Text = "la conception de haut"
                RadioButton12.Checked = True
                TabPage2.Text = "Information"
                Label6.Text = "Designs pour ce programme"
                Label8.Text = "Pour utiliser cette fonction, vous devez installer l'Autostart Add-On"
                Button9.Text = "Télécharger ici"
                CheckBox10.Text = "Afficher valeur dans la barre des tâches"
                Label7.Text = "intervalle d'analyse"


            End If


        Catch fail As Exception

        End Try


        ' Any failure, such as an empty WebBack URL, no network or invalid image data, is
        ' swallowed, and PictureBox13 keeps its previous image.
        Try
            Dim img As Image = bildausinternet(My.Settings.WebBack)

            If img Is Nothing Then
                MsgBox("Fehler")

            Else

                PictureBox13.Image = img
            End If
        Catch ex As Exception

        End Try

        ' This runs after the translations, so the interval radio button is set whatever the
        ' language.
        If My.Settings.Interval = "10" Then
            RadioButton14.Checked = True
        Else
            RadioButton13.Checked = True

        End If

        ' Only ever ticks CheckBox10. A "NO" value leaves the designer's checked state untouched.
        If My.Settings.Taskbar = "YES" Then
            CheckBox10.Checked = True

        End If
    End Sub

    ''' <summary>
    ''' CheckBox5.CheckedChanged is also handled by CheckBox5_CheckedChanged_1, so every toggle
    ''' registers or removes the autostart copy and also shows the language-specific notice.
    ''' </summary>
    Private Sub CheckBox5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox5.CheckedChanged
        If CheckBox5.Checked = True Then
            RegisterAutostart("Batterie anzeige")
        End If
        If CheckBox5.Checked = False Then
            Try
                RemoveAutostart("Batterie anzeige")
            Catch
                MsgBox("Error")

            End Try

        End If


    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        Process.Start("http://www.softwarehouse.example/Donate.html")
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        Process.Start("http://www.softwarehouse.example/Donate.html")
    End Sub

    ''' <summary>
    ''' Shows Form1 without closing or hiding this form.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Form1.Show()
    End Sub

    ''' <summary>
    ''' Each thumbnail click selects its design's radio button. The pairing is not by number:
    ''' PictureBox9 selects RadioButton4, and PictureBox6 to 8 select RadioButton5 to 7.
    ''' </summary>
    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        RadioButton1.Checked = True
    End Sub

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        RadioButton2.Checked = True
    End Sub

    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        RadioButton3.Checked = True
    End Sub

    Private Sub PictureBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox9.Click
        RadioButton4.Checked = True
    End Sub

    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        RadioButton5.Checked = True
    End Sub

    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.Click
        RadioButton6.Checked = True
    End Sub

    Private Sub PictureBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox8.Click
        RadioButton7.Checked = True
    End Sub

    Private Sub PictureBox10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox10.Click
        RadioButton8.Checked = True
    End Sub

    ''' <summary>
    ''' Shows a notice only for "EN", "DE" or "FR"; any other Sprache value shows nothing.
    ''' </summary>
    Private Sub CheckBox5_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox5.CheckedChanged
        If My.Settings.Sprache = "EN" Then
            MsgBox("If you want to remove this application, you have to remove this autostart first", MsgBoxStyle.Information)
        End If
        If My.Settings.Sprache = "DE" Then
            MsgBox("Autostart vor der Deinstallation bitte entfernen", MsgBoxStyle.Information)
        End If
        If My.Settings.Sprache = "FR" Then
            MsgBox("S'il vous plaît supprimer démarrage avant de désinstaller", MsgBoxStyle.Information)
        End If

    End Sub

    Private Sub PictureBox11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox11.Click
        RadioButton9.Checked = True
    End Sub

    ''' <summary>
    ''' Label3 and PictureBox11 both select the transparent design, RadioButton9.
    ''' </summary>
    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        RadioButton9.Checked = True
    End Sub

    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Click

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Process.Start("http://softwarehouse.example/")
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Process.Start("http://softwarehouse.example/Software/SystemInfo/SystemInfo.html")
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Process.Start("http://www.softwarehouse.example/Donate.html")
    End Sub

    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs)


    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Store.Show()

    End Sub

    ''' <summary>
    ''' Repeats the download from Form2_Load on demand, with the same silent handling of failures.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Try
            Dim img As Image = bildausinternet(My.Settings.WebBack)

            If img Is Nothing Then
                MsgBox("Fehler")

            Else

                PictureBox13.Image = img
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub CheckBox7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox7.CheckedChanged

    End Sub

    ''' <summary>
    ''' Writes PictureBox13's image to the chosen file and remembers that path in the Pfad2 setting,
    ''' which is separate from this form's Pfad2 field. If PictureBox13 has no image, the Save call
    ''' throws.
    ''' </summary>
    Private Sub SaveFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog1.FileOk
        PictureBox13.Image.Save(SaveFileDialog1.FileName)
        My.Settings.Pfad2 = SaveFileDialog1.FileName
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Making CheckBox9 visible raises its VisibleChanged event, which ticks it if design 1 is
    ''' already selected.
    ''' </summary>
    Private Sub PictureBox14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox14.Click
        Store.Show()
        CheckBox9.Visible = True


    End Sub

    ''' <summary>
    ''' Ticking CheckBox9 selects design 1. Clearing it changes no radio button.
    ''' </summary>
    Private Sub CheckBox9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox9.CheckedChanged
        If CheckBox9.Checked = True Then
            RadioButton1.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Setting Checked here raises CheckBox9_CheckedChanged, which sets RadioButton1, already
    ''' checked. The two handlers therefore settle after one round.
    ''' </summary>
    Private Sub CheckBox9_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox9.VisibleChanged
        If RadioButton1.Checked = True Then
            CheckBox9.Checked = True
        End If
    End Sub


    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PictureBox15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox15.Click
        Store.Show()

    End Sub

    ''' <summary>
    ''' Opens the add-on download page, offered in Form2_Load when the autostart file is missing.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Process.Start("http://softwarehouse.example/Software/BatterieBar/Autostart%20Add-On.html")

    End Sub

    Private Sub PictureBox12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox12.Click
        Process.Start("http://softwarehouse.example")
    End Sub

    ''' <summary>
    ''' Label1, PictureBox2, Button6 and this button all open the same donation page.
    ''' </summary>
    Private Sub Button8_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Process.Start("http://www.softwarehouse.example/Donate.html")

    End Sub


End Class
