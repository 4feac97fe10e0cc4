' Stand-in for .NET's own user settings store under Mono. Mono's LocalFileSettingsProvider saves
' every setting still at its default value as an empty string (actkey "0" comes back as ""), so
' this provider takes each value from its current value before the file is written.
Namespace My
    <Global.System.Configuration.SettingsProvider(GetType(Global.Repairs_DB.UserSettingsProvider))>
    Partial Friend NotInheritable Class MySettings
    End Class
End Namespace

Public Class UserSettingsProvider
    Inherits System.Configuration.LocalFileSettingsProvider

    Public Overrides Sub SetPropertyValues(context As System.Configuration.SettingsContext, values As System.Configuration.SettingsPropertyValueCollection)
        For Each value As System.Configuration.SettingsPropertyValue In values
            value.PropertyValue = value.PropertyValue
        Next
        MyBase.SetPropertyValues(context, values)
    End Sub
End Class
