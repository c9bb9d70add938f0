' Attribute limited to properties that carries one alias string, set by its constructor and read
' back through the read-only Alias property.
Namespace Parser
<System.AttributeUsage(System.AttributeTargets.Property)> _
Public Class CommandLineAliasAttribute
    Inherits System.Attribute

    'Class level variables
    Protected m_Alias As String = ""

    'Alias Property
    Public ReadOnly Property [Alias]() As String
        Get
            Return m_Alias
        End Get
    End Property

    'Constructor
    Public Sub New(ByVal [alias] As String)
        m_Alias = [alias]
    End Sub
End Class
End Namespace
