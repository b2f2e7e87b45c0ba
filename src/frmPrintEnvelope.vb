''' <summary>
''' Builds and outputs a number-10 envelope from two text boxes. The return address is filled on
''' load from company information, with trailing line breaks trimmed. The recipient address is
''' filled from a contact picked in a lookup dialog. PrintEnvelope gets a blank envelope page from
''' EnvelopeSetup, places both address blocks in a rotated grid table through RndrCell, and passes
''' the document to a previewer to preview, print or export it.
''' </summary>
Public Class frmPrintEnvelope

    ''' <summary>
    ''' Alignment and border are chosen by exact, case-sensitive match. Any other value, including
    ''' the default "None", leaves that cell's alignment or borders unchanged. Every border drawn is
    ''' 1pt black.
    ''' </summary>
    Private Sub RndrCell(ctble As C1.C1Preview.RenderTable, cRow As Integer, cCol As Integer, Optional cText As String = "", Optional cSize As Integer = 10, Optional cBold As Boolean = False, Optional cAlign As String = "Left", Optional cBorder As String = "None")

        With ctble.Cells(cRow, cCol)
            .Text = cText
            .Style.FontSize = cSize
            .Style.FontBold = cBold
            Select Case cAlign
                Case "Left"
                    .Style.TextAlignHorz = C1.C1Preview.AlignHorzEnum.Left
                Case "Right"
                    .Style.TextAlignHorz = C1.C1Preview.AlignHorzEnum.Right
                Case "Center"
                    .Style.TextAlignHorz = C1.C1Preview.AlignHorzEnum.Center
                Case "Justify"
                    .Style.TextAlignHorz = C1.C1Preview.AlignHorzEnum.Justify
            End Select

            Select Case cBorder
                Case "Top"
                    .Style.Borders.Top = New C1.C1Preview.LineDef("1pt", Color.Black)
                Case "Bottom"
                    .Style.Borders.Bottom = New C1.C1Preview.LineDef("1pt", Color.Black)
                Case "All"
                    .Style.Borders.All = New C1.C1Preview.LineDef("1pt", Color.Black)
                Case "Left"
                    .Style.Borders.Left = New C1.C1Preview.LineDef("1pt", Color.Black)
                Case "Right"
                    .Style.Borders.Right = New C1.C1Preview.LineDef("1pt", Color.Black)
            End Select
        End With
    End Sub

    Private Sub btnSelectVendor_Click(sender As Object, e As EventArgs) Handles btnSelectVendor.Click
        Me.Cursor = Cursors.WaitCursor
        Dim strVendor As String = ""
        ' The contact is copied only on an OK result; otherwise memoVendor keeps its text. The
        ' lookup form is disposed in both cases.
        If frmContactsLook.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim dRow As DataRowView
            dRow = frmContactsLook.bsContacts.Current
            If Not IsDBNull(dRow.Item("Company")) Then strVendor = dRow.Item("Company")
            ' Each optional field adds its own leading line break, so a missing contact name or
            ' address line leaves no blank line. A null Company makes the text start with a line
            ' break.
            If Not IsDBNull(dRow.Item("ContactName")) Then strVendor = strVendor + (vbCrLf + dRow.Item("ContactName"))
            If Not IsDBNull(dRow.Item("Address1")) Then strVendor = strVendor + (vbCrLf + dRow.Item("Address1"))
            If Not IsDBNull(dRow.Item("Address2")) Then strVendor = strVendor + (vbCrLf + dRow.Item("Address2"))
            ' This break is always added, so the city line exists even when empty. City "Reno",
            ' State "NV", Postal "89501" gives "Reno, NV 89501".
            strVendor = strVendor + vbCrLf
            If Not IsDBNull(dRow.Item("City")) Then strVendor = strVendor + dRow.Item("City")
            If Not IsDBNull(dRow.Item("State")) Then strVendor = strVendor + (", " & dRow.Item("State"))
            If Not IsDBNull(dRow.Item("Postal")) Then strVendor = strVendor + (" " + dRow.Item("Postal"))
            If Not IsDBNull(dRow.Item("Country")) Then strVendor = strVendor + (vbCrLf + dRow.Item("Country"))
            memoVendor.Text = strVendor
        End If
        frmContactsLook.Dispose()
        Me.Cursor = Cursors.Default

    End Sub

    Public Sub PrintEnvelope(Optional showPreview As Boolean = True, Optional qwkPrint As Boolean = False)
        Me.Cursor = Cursors.WaitCursor
        Dim rend As New C1.C1Preview.RenderTable
        Dim rArea As New C1.C1Preview.RenderArea

        Dim strPointsTo As String = memoVendor.Text
        Dim strReturnAddress As String = memoReturn.Text

        Dim c1Doc As C1.C1Preview.C1PrintDocument = EnvelopeSetup()

        ' Rotating text 90 degrees makes the addresses run along the envelope's long side while
        ' the page stays portrait.
        rend.Style.TextAngle = 90
        Dim rRow As Integer = 0
        Dim rCol As Integer = 0
        ' Filling a 37 by 16 grid with tab text makes every row and column exist and take space,
        ' so the spans below have cells to cover.
        For rRow = 0 To 36
            For rCol = 0 To 15
                rend.Cells(rRow, rCol).Text = vbTab
            Next
        Next

        Dim rw As Short

        Try
            ' Three line breaks in the first cell act as padding.
            RndrCell(rend, 0, 0, " " + vbCrLf + vbCrLf + vbCrLf, 10, False, "Left", "None")
            RndrCell(rend, 0, 5, strPointsTo, 14, True, "Left", "None")
            ' Bottom alignment across 22 rows and 5 columns places the recipient block near the
            ' end of its span.
            rend.Cells(0, 5).Style.TextAlignVert = C1.C1Preview.AlignVertEnum.Bottom
            rend.Cells(0, 5).SpanRows = 22
            rend.Cells(0, 5).SpanCols = 5

            ' rw is 26, so the return address starts after the recipient span, which covers rows 0
            ' to 21.
            rw = 23 + 3
            'return
            RndrCell(rend, rw, 0, strReturnAddress, 10, False, "Left", "None")
            rend.Cells(rw, 0).SpanCols = 5
            rend.Cells(rw, 0).SpanRows = rw

            rArea.Children.Add(rend)
            c1Doc.Body.Children.Add(rArea)

            c1Doc.Reflow()
        Catch ex As Exception
            ' A layout error is only reported; the document still goes to the previewer below.
            MessageBox.Show(ex.Message, "Print Purchase Document", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        'preview the report
        Dim previewer As New SSTPreview.sstPreview
        ' showPreview wins over qwkPrint, and export runs only when both are False. The print
        ' button passes (False, True).
        If showPreview = True Then
            previewer.ShowDocument(c1Doc, SSTPreview.sstPreview.pntAction.prvAction_Preview, "")
        ElseIf qwkPrint = True Then
            previewer.ShowDocument(c1Doc, SSTPreview.sstPreview.pntAction.prvAction_Print, "")
        Else
            previewer.ShowDocument(c1Doc, SSTPreview.sstPreview.pntAction.prvAction_Export, "")
        End If
        previewer = Nothing
        Me.Cursor = Cursors.Default

    End Sub

    Private Function EnvelopeSetup() As C1.C1Preview.C1PrintDocument
        Dim c1doc As New C1.C1Preview.C1PrintDocument
        c1doc.Clear()
        ' The layout assigned to PageLayouts.Default applies to every page, with eighth-inch
        ' margins on each side.
        c1doc.PageLayout.PageSettings.Landscape = False

        Dim pL As New C1.C1Preview.PageLayout
        pL.PageSettings = New C1.C1Preview.C1PageSettings
        pL.PageSettings.PaperKind = Drawing.Printing.PaperKind.Number10Envelope
        pL.PageSettings.TopMargin = ".125in"
        pL.PageSettings.BottomMargin = ".125in"
        pL.PageSettings.LeftMargin = ".125in"
        pL.PageSettings.RightMargin = ".125in"
        c1doc.PageLayouts.Default = pL

        Return c1doc

    End Function

    Private Sub btnPreview_Click(sender As Object, e As EventArgs) Handles btnPreview.Click
        PrintEnvelope(True, False)
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        PrintEnvelope(False, True)
    End Sub

    Private Sub frmPrintEnvelope_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'get company address and fill in return address
        Dim strComp As String = CompanyInformation(False, False, True)
        Me.memoReturn.Text = strComp

        'push down
        Dim nLen As Integer = Len(strComp)
        ' Trailing line break characters are dropped; the rest of the text stays.
        For sp = nLen To 1 Step -1
            ' Walks back from the last character while it is CR or LF. For example, "ABC" & vbCrLf
            ' has length 5 and ends with nLen 3. An empty string skips the loop and yields "".
            If Mid(strComp, sp, 1) <> vbCr AndAlso Mid(strComp, sp, 1) <> vbLf Then
                Exit For
            End If
            nLen = nLen - 1
        Next
        Me.memoReturn.Text = Mid(strComp, 1, nLen)
    End Sub

End Class
