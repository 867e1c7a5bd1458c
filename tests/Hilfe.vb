Imports System.Net
Imports System.Reflection
Imports Batterie_anzeige.My

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test gets its own USERPROFILE and battery file, a design store address that refuses at
''' once, and gets back the settings it changed; the forms it opened are closed.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Private Shared ReadOnly Namen As String() = {"Bild", "BildNR", "Interval", "LinkText", "MainPath", "Pfad2", "Sprache", "Taskbar", "WebBack"}
    Private ReadOnly Alt As New Dictionary(Of String, Object)
    Private ReadOnly AltProfil As String = Environment.GetEnvironmentVariable("USERPROFILE")
    Private ReadOnly AltPfad As String = Environment.GetEnvironmentVariable("PATH")
    Protected ReadOnly Ordner As String = Path.Combine(Path.GetTempPath(), "bb-" & Guid.NewGuid().ToString("N"))
    Protected ReadOnly Profil As String = Ordner & "/"

    Protected Sub New()
        Directory.CreateDirectory(Ordner)
        For Each n In Namen
            Alt(n) = Settings(n)
        Next
        Settings("WebBack") = "http://127.0.0.1:1/Back.jpg"
        Environment.SetEnvironmentVariable("USERPROFILE", Profil)
        Batterie("57")
    End Sub

    Protected Sub Batterie(prozent As String)
        Batterie_anzeige.PowerStatus.CapacityFile = Path.Combine(Ordner, "capacity")
        File.WriteAllText(Batterie_anzeige.PowerStatus.CapacityFile, prozent)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f In Application.OpenForms.Cast(Of Form).ToList()
            f.Close()
        Next
        For Each n In Namen
            Settings(n) = Alt(n)
        Next
        Settings.Save()
        Environment.SetEnvironmentVariable("USERPROFILE", AltProfil)
        Environment.SetEnvironmentVariable("PATH", AltPfad)
        Directory.Delete(Ordner, True)
    End Sub

    ''' <summary>
    ''' Puts a command first in PATH that writes down what it is given, one call a line, in the
    ''' file whose path it returns.
    ''' </summary>
    Protected Function Aufzeichner(befehl As String) As String
        Dim skript = Path.Combine(Ordner, befehl)
        File.WriteAllText(skript, "#!/bin/sh" & vbLf & "echo ""$*"" >> """ & skript & ".log""" & vbLf)
        System.Diagnostics.Process.Start("chmod", "+x """ & skript & """").WaitForExit()
        Environment.SetEnvironmentVariable("PATH", Ordner & ":" & AltPfad)
        Return skript & ".log"
    End Function

    ''' <summary>
    ''' Raises an event the way the control itself does, through its protected OnXxx method, so
    ''' that the form's Handles clause is what runs.
    ''' </summary>
    Protected Shared Sub Raise(ziel As Object, onMethode As String, Optional e As EventArgs = Nothing)
        ziel.GetType().GetMethod(onMethode, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).Invoke(ziel, {If(e, EventArgs.Empty)})
    End Sub

    ''' <summary>
    ''' Calls a protected or private method of the program, e.g. the step after a modal dialog.
    ''' </summary>
    Protected Shared Sub Aufruf(ziel As Object, methode As String)
        ziel.GetType().GetMethod(methode, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(ziel, Nothing)
    End Sub

    ''' <summary>
    ''' Starts the built program in an AppDomain of its own, as a user does: it reads its own config,
    ''' keeps its user.config under this test's folder and runs the step once its window is up, then
    ''' closes.
    ''' </summary>
    Protected Sub ImProgramm(schritt As CrossAppDomainDelegate)
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", Ordner)
        Dim basis = AppDomain.CurrentDomain.BaseDirectory
        Dim domain = AppDomain.CreateDomain("Programm", Nothing, New AppDomainSetup With {.ApplicationBase = basis, .ConfigurationFile = Path.Combine(basis, "Batterie anzeige.exe.config")})
        Try
            domain.SetData("Schritt", schritt)
            domain.DoCallBack(AddressOf Anmelden)
            domain.ExecuteAssembly(Path.Combine(basis, "Batterie anzeige.exe"))
            Dim fehler = CStr(domain.GetData("Fehler"))
            Assert.True(fehler Is Nothing, fehler)
        Finally
            AppDomain.Unload(domain)
            Environment.SetEnvironmentVariable("XDG_DATA_HOME", Nothing)
        End Try
    End Sub

    Private Shared Sub Anmelden()
        AddHandler System.Windows.Forms.Application.Idle, AddressOf Leerlauf
    End Sub

    Private Shared Sub Leerlauf(sender As Object, e As EventArgs)
        RemoveHandler System.Windows.Forms.Application.Idle, AddressOf Leerlauf
        Try
            CType(AppDomain.CurrentDomain.GetData("Schritt"), CrossAppDomainDelegate)()
        Catch ex As Exception
            AppDomain.CurrentDomain.SetData("Fehler", ex.ToString())
        End Try
        MyProject.Forms.Form3.Close()
    End Sub

    Protected Shared Function Offen(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().SingleOrDefault()
    End Function
End Class

''' <summary>
''' The design store on 127.0.0.1: answers every request with a PNG of the size that is set.
''' </summary>
Public Class Designserver
    Implements IDisposable

    Private ReadOnly Listener As New HttpListener()
    Public Property Groesse As New Size(40, 30)
    Public ReadOnly Adresse As String

    Public Sub New()
        Dim port = New Random().Next(20000, 60000)
        Adresse = "http://127.0.0.1:" & port & "/Back.jpg"
        Listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
        Listener.Start()
        Listener.BeginGetContext(AddressOf Antworten, Nothing)
    End Sub

    Private Sub Antworten(ar As IAsyncResult)
        Dim ctx As HttpListenerContext
        Try
            ctx = Listener.EndGetContext(ar)
        Catch ex As Exception
            Return
        End Try
        Listener.BeginGetContext(AddressOf Antworten, Nothing)
        Using bmp As New Bitmap(Groesse.Width, Groesse.Height), ms As New MemoryStream()
            bmp.Save(ms, Imaging.ImageFormat.Png)
            ctx.Response.ContentType = "image/png"
            ctx.Response.OutputStream.Write(ms.ToArray(), 0, CInt(ms.Length))
        End Using
        ctx.Response.Close()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Listener.Close()
    End Sub
End Class
