Imports DocumentFormat.OpenXml.Packaging
Imports DocumentFormat.OpenXml.Wordprocessing

Namespace iToothSharedCode
    Partial Public Class WordDocCreator
        ''' <summary>
        ''' One batch letter, outputFolder &amp; fileName: templateFolder's BatchLetter.docx with each
        ''' «name» replaced by its value.
        ''' </summary>
        Public Shared Sub CreateBatchLetter(ByVal fields As Dictionary(Of String, String), ByVal fileName As String, ByVal templateFolder As String, ByVal outputFolder As String)
            ' Paths are joined by plain concatenation, so outputFolder and templateFolder must end
            ' with a separator.
            Dim target As String = outputFolder & fileName
            ' Does nothing if the folder already exists.
            IO.Directory.CreateDirectory(outputFolder)
            ' True overwrites an existing letter of the same name.
            IO.File.Copy(templateFolder & "BatchLetter.docx", target, True)
            Using doc As WordprocessingDocument = WordprocessingDocument.Open(target, True)
                ' Replacement works on each Text element separately, so a «name» is replaced only
                ' when it lies inside one element.
                For Each t As Text In doc.MainDocumentPart.Document.Descendants(Of Text)()
                    For Each f As KeyValuePair(Of String, String) In fields
                        t.Text = t.Text.Replace("«" & f.Key & "»", f.Value)
                    Next
                Next
                ' Writes the changed main part back before the package is closed.
                doc.MainDocumentPart.Document.Save()
            End Using
        End Sub
    End Class
End Namespace
