' The parse method returns False for any input, and initialize builds a separate instance and
' discards the result of parsing an empty string.
Imports System.Windows.Forms
Namespace Parser
Public Class ObjectParser

   
    Friend WithEvents txt As TextBox
    Public Function parse(ByVal text As String)
        Return False
    End Function
    Public Sub initialize()
        Dim parser As New PRINETOR.BatchMan.Parser.ObjectParser
        parser.parse("")
    End Sub
    Public Sub parseechooff(ByVal sourcecode As String)

    End Sub

End Class
End Namespace
