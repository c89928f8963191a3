' Stand-in for one piece of the settings machinery, compiled in off Windows only: Mono's settings
' write a setting kept as XML, such as the memo types (My.Settings.MyType, a StringCollection), as
' empty text, so the types were gone at the next start; and they write every setting the program
' never assigned as empty text, so at the next start it read back empty instead of its default
' (the grey main window). This provider writes such values itself, the unassigned ones as their
' defaults as .NET keeps them, and hands everything on to Mono's own LocalFileSettingsProvider.
Imports System.Configuration

Namespace My

    <SettingsProvider("桌面备忘录.My.XmlSettingsProvider, 桌面备忘录")>
    Partial Friend NotInheritable Class MySettings
    End Class

    Friend Class XmlSettingsProvider
        Inherits LocalFileSettingsProvider

        Public Overrides Sub SetPropertyValues(ByVal context As SettingsContext, ByVal values As SettingsPropertyValueCollection)
            For Each value As SettingsPropertyValue In values
                ' Reading the value first makes one neither stored before nor assigned use its default.
                ' An XML value is written from its current value first: Mono still counts a default
                ' changed in place (the memo types' Add and Remove) as the default.
                Dim current As Object = value.PropertyValue
                If value.Property.SerializeAs = SettingsSerializeAs.Xml AndAlso current IsNot Nothing Then
                    Dim text As New IO.StringWriter
                    Dim serializer As New Xml.Serialization.XmlSerializer(value.Property.PropertyType)
                    serializer.Serialize(text, current)
                    value.SerializedValue = text.ToString()
                ElseIf value.UsingDefaultValue Then
                    value.SerializedValue = value.Property.DefaultValue
                End If
            Next
            MyBase.SetPropertyValues(context, values)
        End Sub
    End Class
End Namespace
