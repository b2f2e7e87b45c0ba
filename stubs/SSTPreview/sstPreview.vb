' Stand-in for SSTPreview (the suite's previewer for C1PrintDocument reports), written from this program's calls.
' It shows, prints or exports the document as C1PrintDocument.Reflow lays it out in text. When the
' environment variable SSTPREVIEW_OUTPUT_DIR names a folder, every action instead writes that
' text to a new file there (report-<yyyyMMdd-HHmmss-fff>-<nnnn>.txt, UTF-8) and opens no window.
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.IO
Imports System.Windows.Forms
Imports C1.C1Preview

Namespace SSTPreview

    Public Class sstPreview

        Public Enum pntAction
            sstPreview
            sstPrint
            sstQuickPrint
            prvAction_Preview
            prvAction_Print
            prvAction_Export
        End Enum

        Private Shared fileNo As Integer

        ' Preview shows the pages' text in a window; sstPrint asks for a printer first; sstQuickPrint and
        ' prvAction_Print print on the default printer; export saves the text where the person picks.
        ' text names the document (window title, print job, file name).
        Public Sub ShowDocument(document As C1PrintDocument, action As pntAction, text As String)
            document.Reflow()
            Dim title = If(String.IsNullOrEmpty(text), "Report", text)
            Dim dir = Environment.GetEnvironmentVariable("SSTPREVIEW_OUTPUT_DIR")
            If Not String.IsNullOrEmpty(dir) Then
                Directory.CreateDirectory(dir)
                Dim name As String
                Do
                    fileNo += 1
                    name = Path.Combine(dir, "report-" & Date.Now.ToString("yyyyMMdd-HHmmss-fff") & "-" & fileNo.ToString("D4") & ".txt")
                Loop While File.Exists(name)
                Dim lines = Rendering(document)
                lines.Insert(0, "Action: " & action.ToString())
                File.WriteAllLines(name, lines, New System.Text.UTF8Encoding(False))
                Return
            End If

            Select Case action
                Case pntAction.sstPreview, pntAction.prvAction_Preview
                    ' Mono's print preview needs an installed printer, so the pages are shown as text.
                    Using win As New Form With {.Text = title, .Size = New Size(960, 800), .StartPosition = FormStartPosition.CenterScreen}
                        Dim box As New TextBox With {.Multiline = True, .ReadOnly = True, .WordWrap = False, .ScrollBars = ScrollBars.Both,
                                                     .Dock = DockStyle.Fill, .BackColor = Color.White, .Font = New Font(FontFamily.GenericMonospace, 10),
                                                     .Text = String.Join(vbCrLf, Rendering(document))}
                        win.Controls.Add(box)
                        AddHandler win.Shown, Sub() box.Select(0, 0)
                        win.ShowDialog()
                    End Using
                Case pntAction.prvAction_Export
                    Using dlg As New SaveFileDialog With {.FileName = title & ".txt", .Filter = "Text files (*.txt)|*.txt|All files (*.*)|*.*"}
                        If dlg.ShowDialog() = DialogResult.OK Then File.WriteAllLines(dlg.FileName, Rendering(document))
                    End Using
                Case Else
                    Try
                        Dim pd = Printable(document, title)
                        If action = pntAction.sstPrint Then
                            Using dlg As New PrintDialog With {.Document = pd}
                                If dlg.ShowDialog() <> DialogResult.OK Then Return
                            End Using
                        End If
                        pd.Print()
                    Catch ex As Exception
                        MessageBox.Show(ex.Message, title, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End Try
            End Select
        End Sub

        ' Every page, each after a line "--- Page n of m ---".
        Private Shared Function Rendering(doc As C1PrintDocument) As List(Of String)
            Dim res As New List(Of String)
            For i = 0 To doc.Pages.Count - 1
                res.Add("--- Page " & (i + 1) & " of " & doc.Pages.Count & " ---")
                res.AddRange(doc.Pages(i))
            Next
            Return res
        End Function

        ' A PrintDocument on the report's paper that draws each page's lines in a monospaced font.
        Private Shared Function Printable(doc As C1PrintDocument, title As String) As PrintDocument
            Dim pd As New PrintDocument With {.DocumentName = title}
            pd.DefaultPageSettings.PaperSize = New PaperSize(title, CInt(doc.PageWidth * 100), CInt(doc.PageHeight * 100))
            pd.DefaultPageSettings.Landscape = False
            Dim font As New Font(FontFamily.GenericMonospace, 72 / C1PrintDocument.CharsPerInch / 0.6F)
            Dim page = 0
            AddHandler pd.BeginPrint, Sub() page = 0
            AddHandler pd.PrintPage,
                Sub(sender As Object, e As PrintPageEventArgs)
                    Dim lines = doc.Pages(page)
                    For i = 0 To lines.Length - 1
                        e.Graphics.DrawString(lines(i), font, Brushes.Black, doc.MarginLeft * 100,
                                              doc.MarginTop * 100 + i * 100 / C1PrintDocument.LinesPerInch, StringFormat.GenericTypographic)
                    Next
                    page += 1
                    e.HasMorePages = page < doc.Pages.Count
                End Sub
            Return pd
        End Function
    End Class

End Namespace
