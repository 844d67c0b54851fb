' Stand-in for Mono, whose settings provider writes a setting that still holds its default value
' as an empty value, so memory, left and top would come back blank at the next start. Every value
' is marked as set before saving, so all of them are written.
Namespace My

    Partial Friend NotInheritable Class MySettings

        Public Overrides Sub Save()
            For Each value As Global.System.Configuration.SettingsPropertyValue In Me.PropertyValues
                value.PropertyValue = value.PropertyValue
            Next
            MyBase.Save()
        End Sub
    End Class
End Namespace
