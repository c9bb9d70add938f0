' Holds batch-script keyword strings as public fields and a private list that setitems fills.
Namespace Parser
Public Class Keywords

    Const ECHOOFF As String = "@echo off"

    Public starter As String = "@echo off"

    Public writer As String = "echo"


    ''' <summary>
    ''' The Integer 1 converts implicitly to the string "1".
    ''' </summary>
    Public IFstatement As String = 1

    Public Dostatement As String = "Do"

    Public setpath As String = "setpath"

    Private list As ArrayList = New ArrayList

    Public Sub setitems()
        ' Each call appends again, and ArrayList keeps duplicates.
        list.Add(ECHOOFF)
        list.Add("comments")

    End Sub

End Class
End Namespace
