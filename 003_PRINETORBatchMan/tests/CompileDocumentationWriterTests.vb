''' <summary>
''' WriteXML and INT work in the current folder, so each test sets it.
''' </summary>
Public Class CompileDocumentationWriterTests

    ''' <summary>
    ''' A new folder named by a GUID on each call keeps one test's product.xml or config.xml from
    ''' being seen by another.
    ''' </summary>
    Private Shared Function EmptyFolder() As String
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "batchman-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(folder)
        Return folder
    End Function

    ''' <summary>
    ''' Console.Out is swapped for a StringWriter so that INT's output can be compared as text, and
    ''' Finally restores the console even when INT throws.
    ''' </summary>
    Private Shared Function PrintedByINT() As String
        Dim printed As New IO.StringWriter
        Dim original As IO.TextWriter = Console.Out
        Console.SetOut(printed)
        Try
            Call New CompileDocumentationWriter().INT()
        Finally
            Console.SetOut(original)
        End Try
        Return printed.ToString
    End Function

    <Fact>
    Public Sub WriteXMLWritesProductXmlWithItsElements()
        Environment.CurrentDirectory = EmptyFolder()
        Call New CompileDocumentationWriter().WriteXML()

        Dim product As XDocument = XDocument.Load("product.xml")
        Assert.Equal("CompilerDoc", product.Root.Name.LocalName)
        ' Single throws unless there is exactly one Employee/ID, so this also checks the element
        ' count as well as the blank value.
        Assert.Equal("", product.Root.<Employee>.<ID>.Single.Value)
    End Sub

    <Fact>
    Public Sub INTPrintsTheValuesOfTheShippedConfig()
        ' The shipped config.xml sits in the build output folder, and these expected lines mirror
        ' its values.
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        Dim nl As String = Environment.NewLine
        Assert.Equal("Number: 1" & nl & "Body: Batch run finished." & nl, PrintedByINT())
    End Sub

    <Fact>
    Public Sub INTPrintsOnlyTheLabelsWhenTheElementsAreAbsent()
        Environment.CurrentDirectory = EmptyFolder()
        IO.File.WriteAllText("config.xml", "<config><store /></config>")
        Dim nl As String = Environment.NewLine
        Assert.Equal("Number: " & nl & "Body: " & nl, PrintedByINT())
    End Sub
End Class
