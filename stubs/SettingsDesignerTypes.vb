' Stand-in for two types that src/My/Settings.Designer.vb names on its connection-string settings
' and that no framework assembly holds: System.Configuration.TypeConverterAttribute and
' System.Data.Design.ConnectionStringConverter. The settings classes read only their own setting
' attributes, so the attribute only marks the setting, and a connection string converts as a
' plain string.
Namespace Global.System.Configuration
    <AttributeUsage(AttributeTargets.Property)>
    Public NotInheritable Class TypeConverterAttribute
        Inherits Attribute
        Public Sub New(converterType As Type)
        End Sub
    End Class
End Namespace

Namespace Global.System.Data.Design
    Public Class ConnectionStringConverter
        Inherits Global.System.ComponentModel.StringConverter
    End Class
End Namespace
