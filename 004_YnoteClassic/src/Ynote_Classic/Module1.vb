' Appends a fixed phrase to test.txt, then prints the file's length before and after the append
' and the difference between them.
Imports System.IO
Namespace Ynote_Classic
Module Module1

    Sub Main()
        Dim oldFI As New FileInfo("test.txt")
        Dim oldLength As Long = oldFI.Length

        File.AppendAllText("test.txt", " More characters.")

        ' A new FileInfo is needed because oldFI has already cached the length from before the
        ' append.
        Dim newFI As New FileInfo("test.txt")
        Dim newLength As Long = newFI.Length

        Console.WriteLine("Before and after: {0}, {1}", _
                          oldLength, newLength)
        Console.WriteLine("Size increase: {0}", _
            newLength - oldLength)
    End Sub

End Module
End Namespace
