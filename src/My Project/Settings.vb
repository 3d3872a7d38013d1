Namespace My

    Partial Friend NotInheritable Class MySettings

        ''' <summary>
        ''' Mono writes a value that still holds its default as empty, so every loaded value is set
        ''' again before it is saved.
        ''' </summary>
        Public Overrides Sub Save()
            For Each valore As Global.System.Configuration.SettingsPropertyValue In Me.PropertyValues
                valore.PropertyValue = valore.PropertyValue
            Next
            MyBase.Save()
        End Sub

    End Class

End Namespace
