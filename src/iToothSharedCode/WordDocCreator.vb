Imports DocumentFormat.OpenXml.Packaging
Imports DocumentFormat.OpenXml.Wordprocessing

Namespace iToothSharedCode
    Partial Public Class WordDocCreator
        ''' <summary>
        ''' The orthodontic letter to the provider: templateFolder's OrthoProviderLetter.docx saved as fileName (under
        ''' outputFolder unless it holds a folder), each «HCPn», «Orthon», «HCPCopyn» and «MemberCopyn» replaced by
        ''' item n of that list (dates as short dates).
        ''' </summary>
        Public Shared Sub CreateOrthoProviderLetter(ByVal HCP As ArrayList, ByVal Ortho As ArrayList, ByVal HCPCopy As ArrayList, ByVal MemberCopy As ArrayList,
                                                    ByVal fileName As String, ByVal templateFolder As String, ByVal outputFolder As String)
            Dim target As String = IO.Path.Combine(outputFolder, fileName)
            IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(target))
            IO.File.Copy(IO.Path.Combine(templateFolder, "OrthoProviderLetter.docx"), target, True)
            Dim lists As New Dictionary(Of String, ArrayList) From {{"HCP", HCP}, {"Ortho", Ortho}, {"HCPCopy", HCPCopy}, {"MemberCopy", MemberCopy}}
            Using doc As WordprocessingDocument = WordprocessingDocument.Open(target, True)
                For Each t As Text In doc.MainDocumentPart.Document.Descendants(Of Text)()
                    For Each l As KeyValuePair(Of String, ArrayList) In lists
                        For i As Integer = 0 To l.Value.Count - 1
                            t.Text = t.Text.Replace("«" & l.Key & i & "»", If(TypeOf l.Value(i) Is Date, CDate(l.Value(i)).ToShortDateString, MNS(l.Value(i))))
                        Next
                    Next
                Next
                doc.MainDocumentPart.Document.Save()
            End Using
        End Sub
    End Class
End Namespace
