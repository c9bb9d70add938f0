' Measures how much appending a fixed phrase grows test.txt, using one FileInfo for the size
' before and a second one for the size after.
Imports System.IO
Namespace Ynote_Classic
Module Module3

    Sub Main()
        Dim fi1 As New FileInfo("test.txt")
        Dim fi2 As FileInfo

        ' If test.txt is missing from the current directory, reading Length throws
        ' FileNotFoundException before anything is appended.
        Dim SizeBeforeAppend As Long = fi1.Length

        ' Add additional text.
        File.AppendAllText("test.txt", " More characters.")

        ' Get a reference to the new file.
        fi2 = New FileInfo("test.txt")
        Dim SizeAfterAppend As Long = fi2.Length

        Console.WriteLine("Before and after: {0}, {1}", _
                          SizeBeforeAppend, SizeAfterAppend)
        Console.WriteLine("Size increase: {0}", _
            SizeAfterAppend - SizeBeforeAppend)
    End Sub

End Module
End Namespace
