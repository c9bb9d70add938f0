''' <summary>
''' Example: writes product.xml, prints config.xml's values, and uses the parser's keywords,
''' object parser and command-line attributes.
''' </summary>
Module Example

    ''' <summary>
    ''' Main reads these attributes back by reflection and prints "/run or /r: Runs the batch file
    ''' named after it" from the switch's Name and Description and the alias's Alias.
    ''' </summary>
    <PRINETOR.BatchMan.Parser.CommandLineSwitch("run", "Runs the batch file named after it")> _
    <PRINETOR.BatchMan.Parser.CommandLineAlias("r")> _
    Public Property Run As Boolean

    Sub Main()
        Dim writer As New PRINETOR.BatchMan.Debug.CompileDocumentationWriter
        writer.WriteXML()
        Console.WriteLine(IO.File.ReadAllText("product.xml"))
        ' INT reads config.xml from the current folder, so its output depends on the file found
        ' there.
        writer.INT()

        Dim words As New PRINETOR.BatchMan.Parser.Keywords
        words.setitems()
        Dim parser As New PRINETOR.BatchMan.Parser.ObjectParser
        Console.WriteLine("Parsed """ & words.starter & """: " & parser.parse(words.starter))

        Dim runProperty As Reflection.PropertyInfo = GetType(Example).GetProperty("Run")
        ' GetCustomAttributes returns an array and (0) takes the first match, so removing the
        ' attribute from Run makes this index throw.
        Dim runSwitch As PRINETOR.BatchMan.Parser.CommandLineSwitchAttribute = runProperty.GetCustomAttributes(GetType(PRINETOR.BatchMan.Parser.CommandLineSwitchAttribute), False)(0)
        Dim runAlias As PRINETOR.BatchMan.Parser.CommandLineAliasAttribute = runProperty.GetCustomAttributes(GetType(PRINETOR.BatchMan.Parser.CommandLineAliasAttribute), False)(0)
        Console.WriteLine("/" & runSwitch.Name & " or /" & runAlias.Alias & ": " & runSwitch.Description)
    End Sub
End Module
