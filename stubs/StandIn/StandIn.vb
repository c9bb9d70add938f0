' Stand-in for the outside programs that Ynote Classic starts: Translate\SS Translate.exe
' (Translate > SS Translator) and CAL\calc.exe (Calculate > Calculator). The build places this
' one program at both paths; it opens a plain window titled with its own file name.
Module StandIn
    Sub Main()
        Dim window As New System.Windows.Forms.Form
        window.Text = System.IO.Path.GetFileName(System.Reflection.Assembly.GetEntryAssembly().Location) & " (stand-in)"
        System.Windows.Forms.Application.Run(window)
    End Sub
End Module
