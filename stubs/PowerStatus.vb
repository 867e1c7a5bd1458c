' Stand-in for the battery API: under Mono off Windows, System.Windows.Forms.SystemInformation.PowerStatus
' throws NotImplementedException. Compiled into the program only off Windows (Batterieanzeige.vbproj), in
' the root namespace, so that the unqualified names in Form1 and Form3 resolve to these classes.

''' <summary>
''' The members of System.Windows.Forms.SystemInformation that the program calls.
''' </summary>
Public Class SystemInformation

    Public Shared ReadOnly Property PowerStatus As PowerStatus
        Get
            Return New PowerStatus()
        End Get
    End Property

    Public Shared ReadOnly Property VirtualScreen As Rectangle
        Get
            Return System.Windows.Forms.SystemInformation.VirtualScreen
        End Get
    End Property
End Class

''' <summary>
''' Reads the charge of the Linux battery.
''' </summary>
Public Class PowerStatus

    ''' <summary>
    ''' Holds the charge in percent, e.g. "57".
    ''' </summary>
    Public Shared CapacityFile As String = "/sys/class/power_supply/BAT0/capacity"

    ''' <summary>
    ''' A fraction from 0 to 1, as on Windows. A machine with no battery file reports 2.55, as Windows
    ''' does when the charge is unknown (255).
    ''' </summary>
    Public ReadOnly Property BatteryLifePercent As Single
        Get
            If Not IO.File.Exists(CapacityFile) Then
                Return 2.55F
            End If
            Return CSng(IO.File.ReadAllText(CapacityFile).Trim()) / 100
        End Get
    End Property
End Class
