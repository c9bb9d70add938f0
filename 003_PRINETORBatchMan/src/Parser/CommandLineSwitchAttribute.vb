' Attribute limited to properties that stores a name and a description from its constructor and
' exposes both as read-only properties.
Namespace Parser
<System.AttributeUsage(System.AttributeTargets.Property)> _
Public Class CommandLineSwitchAttribute
    Inherits System.Attribute

    'Class level variables
    Private m_name As String = ""
    Private m_description As String = ""

    'Name Property
    Public ReadOnly Property Name() As String
        Get
            Return m_name
        End Get
    End Property

    ' Description Property
    Public ReadOnly Property Description() As String
        Get
            Return m_description
        End Get
    End Property

    ' Constructor
    Public Sub New(ByVal name As String, ByVal description As String)
        ' Arguments are stored as given, so Nothing replaces the empty-string defaults.
        m_name = name
        m_description = description
    End Sub

End Class
End Namespace
