' Writes a small indented UTF-8 XML file named product.xml to the working directory, and
' separately reads config.xml to print a store number and an email body to the console. The two
' methods share no state, and either can be called alone.
Imports System.Xml
Imports System.Xml.XPath

Namespace Debug
Public Class CompileDocumentationWriter

    Private xml As XmlDocument = New XmlDocument

    Public Function WriteXML()
        Dim xmlWriter As XmlTextWriter = New XmlTextWriter _
               ("product.xml", System.Text.Encoding.UTF8)

        ' Use automatic indentation for readability.
        xmlWriter.WriteStartDocument(True)
        xmlWriter.Formatting = Formatting.Indented
        xmlWriter.Indentation = 2

        xmlWriter.WriteStartElement("CompilerDoc")

        xmlWriter.WriteStartElement("Employee")
        xmlWriter.WriteElementString("ID", "")

        xmlWriter.WriteEndElement()

        ' WriteEndDocument closes every element still open, so the CompilerDoc root is ended here
        ' without its own WriteEndElement call.
        xmlWriter.WriteEndDocument()
        xmlWriter.Close()
        Return xmlWriter
    End Function

    Public Sub INT()
        Dim readerSettings As New XmlReaderSettings()
        readerSettings.DtdProcessing = DtdProcessing.Parse
        readerSettings.XmlResolver = Nothing
        Dim doc As XDocument
        Using reader As XmlReader = XmlReader.Create("config.xml", readerSettings)
            doc = XDocument.Load(reader)
        End Using
        ' The Value axis property gives the first matching element's text, or Nothing if none
        ' matches, so a missing node prints only the label.
        Console.WriteLine("Number: " & doc.<config>.<store>.<number>.Value)
        Console.WriteLine("Body: " & doc.<config>.<emailsettings>.<emailbody>.Value)
    End Sub


End Class
End Namespace
