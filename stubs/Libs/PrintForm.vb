' Stands in for Microsoft.VisualBasic.PowerPacks.Printing.PrintForm: draws the form's client area and prints it (PrintToFile writes a PNG;
' with no printer installed the page is written as <DocumentName>.png in the temp folder).
Imports System.ComponentModel
Imports System.Drawing.Imaging
Imports System.Drawing.Printing

Namespace Microsoft.VisualBasic.PowerPacks.Printing

    Public Class PrintForm
        Inherits Component

        Public Enum PrintOption
            ClientAreaOnly
        End Enum

        Public Property DocumentName As String
        Public Property Form As Form
        Public Property PrintAction As PrintAction
        Private _printerSettings As New PrinterSettings
        ''' <summary>A designer that has no serialized settings to give (Nothing) leaves the default ones.</summary>
        Public Property PrinterSettings As PrinterSettings
            Get
                Return _printerSettings
            End Get
            Set(ByVal value As PrinterSettings)
                _printerSettings = If(value, New PrinterSettings)
            End Set
        End Property
        Public Property PrintFileName As String

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Sub Print(printForm As Form, printFormOption As PrintOption)
            Dim pic As New Bitmap(printForm.ClientSize.Width, printForm.ClientSize.Height)
            Using g = Graphics.FromImage(pic)
                g.Clear(printForm.BackColor)
            End Using
            Draw(pic, printForm, printForm)
            ' printFormOption is ignored, and a PrintToPreview action falls through to printing,
            ' where the library shows a preview dialog.
            If PrintAction = PrintAction.PrintToFile Then
                pic.Save(If(PrintFileName, PrinterSettings.PrintFileName).Replace("\"c, IO.Path.DirectorySeparatorChar), ImageFormat.Png)
            ElseIf PrinterSettings.InstalledPrinters.Count = 0 Then
                pic.Save(IO.Path.Combine(IO.Path.GetTempPath, DocumentName & ".png"), ImageFormat.Png)
            Else
                Dim doc As New PrintDocument With {.DocumentName = DocumentName, .PrinterSettings = PrinterSettings}
                AddHandler doc.PrintPage, Sub(s, e) e.Graphics.DrawImage(pic, e.MarginBounds.Location)
                doc.Print()
            End If
        End Sub

        Private Shared Sub Draw(pic As Bitmap, form As Form, parent As Control)
            For i = parent.Controls.Count - 1 To 0 Step -1
                Dim c = parent.Controls(i)
                If Not c.Visible Then Continue For
                c.DrawToBitmap(pic, New Rectangle(form.PointToClient(parent.PointToScreen(c.Location)), c.Size))
                Draw(pic, form, c)
            Next
        End Sub
    End Class

End Namespace
