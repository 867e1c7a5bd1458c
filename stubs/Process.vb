' Stand-in for Process.Start with an address: Debian's Mono finds xdg-open for it, then throws without
' running it. Compiled into the program only off Windows (Batterieanzeige.vbproj), in the root namespace,
' so that the unqualified Process.Start calls in Form2 resolve to this class.

''' <summary>
''' The member of System.Diagnostics.Process that Form2 calls.
''' </summary>
Public Class Process

    ''' <summary>
    ''' Opens the address in the desktop's browser through xdg-open.
    ''' </summary>
    Public Shared Function Start(ByVal fileName As String) As System.Diagnostics.Process
        Return System.Diagnostics.Process.Start("xdg-open", """" & fileName & """")
    End Function
End Class
