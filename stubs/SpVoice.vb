' Stand-in for the SAPI speech engine: there is no COM here, and Mono's CreateObject("SAPI.spvoice") makes
' the class of the calling program whose ProgId fits. Speak hands the text to espeak-ng.

<System.Runtime.InteropServices.ProgId("SAPI.spvoice")>
Public Class SpVoice

    ''' <summary>
    ''' Returns when espeak-ng is done, as SAPI's Speak does by default.
    ''' </summary>
    Public Sub Speak(ByVal Text As String)
        Using espeak As System.Diagnostics.Process = System.Diagnostics.Process.Start("espeak-ng", """" & Text & """")
            espeak.WaitForExit()
        End Using
    End Sub
End Class
