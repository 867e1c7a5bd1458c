' Stand-in fix for Mono's settings provider: it saves a user setting that still holds its default as an
' empty value, so that the next start would read "" in place of the default. Compiled into the program
' only off Windows (Batterieanzeige.vbproj).

Namespace My

    Partial Friend NotInheritable Class MySettings

        ''' <summary>
        ''' Hands every value back as set, a default too, so that the provider writes it; then saves.
        ''' </summary>
        Public Overrides Sub Save()
            For Each wert As System.Configuration.SettingsPropertyValue In PropertyValues
                wert.PropertyValue = wert.PropertyValue
            Next
            MyBase.Save()
        End Sub
    End Class
End Namespace
