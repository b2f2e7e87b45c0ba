' Builds and shows ComponentOne print documents for contacts: a detailed sheet for one contact,
' plus contact-list and phone-list reports driven by a caller's SQL. Every report starts from
' rptBasicSettings, which supplies the title header and page-number footer. Section methods then
' each append a header band and an 11-column label/value table to the document body. For the
' single-contact sheet, PrintContact reads one Contacts row and passes the still-open reader to
' GeneralInfo and MainContact. It then closes that reader before PrintSpecialFields opens a second
' reader on the Special table. GetUserFields fills the module-level UserFields array from
' ModSettings, and PrintUserFields reads its labels from that array.
Imports C1.C1Pdf
Imports C1.C1Preview
Imports C1.C1Report
Imports System.Drawing
Imports sstDocs
Imports SSTPreview

Module modContactReports
    ''' <summary>
    ''' Index 0 is the caption for the user-field section header, and indexes 1 to 8 are the labels
    ''' for the User1 to User8 columns. GetUserFields overwrites all nine from one ModSettings row;
    ''' if no row is found, earlier values are kept.
    ''' </summary>
    Private UserFields(8) As String   ' List of User Fields for printing - set by report


    ''' <summary>
    ''' Returns a new, empty document whose header is the title, right-aligned with a rule and 0.5cm
    ''' gap beneath, and whose footer is a right-aligned page counter with a rule above. The title
    ''' may contain a line break, as PrintContact passes one. Portrait unless oLandscape is True.
    ''' </summary>
    Function rptBasicSettings(ByVal rptTitle As String, Optional ByVal oLandscape As Boolean = False) As C1.C1Preview.C1PrintDocument

        ' Initialize the document.
        Dim _Document As New C1.C1Preview.C1PrintDocument
        _Document.Clear()

        ' Add page header and footer.
        _Document.PageLayout.PageHeader = New RenderText(rptTitle)
        _Document.PageLayout.PageHeader.Style.TextAlignHorz = AlignHorzEnum.Right
        _Document.PageLayout.PageHeader.Style.Spacing.Bottom = "0.5cm"
        _Document.PageLayout.PageHeader.Style.Borders.Bottom = LineDef.Default
        ' [PageNo] and [PageCount] are C1PrintDocument tags, filled in per page when the document
        ' is rendered.
        _Document.PageLayout.PageFooter = New RenderText("Page [PageNo] of [PageCount]")
        _Document.PageLayout.PageFooter.Style.TextAlignHorz = AlignHorzEnum.Right
        _Document.PageLayout.PageFooter.Style.Spacing.Top = "0.5cm"
        _Document.PageLayout.PageFooter.Style.Borders.Top = LineDef.Default
        _Document.PageLayout.PageSettings.Landscape = oLandscape
        Return _Document

    End Function
    ''' <summary>
    ''' Writes text and style into one cell of a list table. Text that is empty or only spaces is
    ''' stored as a single space. Alignment and border are matched against exact words; any other
    ''' value, such as the default "None" border, leaves that style as it is.
    ''' </summary>
    Private Sub RndrCell(ByVal ctble As RenderTable, ByVal cRow As Integer, ByVal cCol As Integer, Optional ByVal cText As String = "",
                                Optional ByVal cSize As Integer = 10, Optional ByVal cBold As Boolean = False,
                                Optional ByVal cAlign As String = "Left", Optional ByVal cBorder As String = "None")
        With ctble.Cells(cRow, cCol)
            If Trim(cText) <> "" Then .Text = cText Else .Text = " "
            .Style.FontSize = cSize
            .Style.FontBold = cBold
            Select Case cAlign
                Case "Left" : .Style.TextAlignHorz = AlignHorzEnum.Left
                Case "Right" : .Style.TextAlignHorz = AlignHorzEnum.Right
                Case "Center" : .Style.TextAlignHorz = AlignHorzEnum.Center
                Case "Justify" : .Style.TextAlignHorz = AlignHorzEnum.Justify
            End Select
            Select Case cBorder
                Case "Top" : .Style.Borders.Top = New C1.C1Preview.LineDef("1pt", Color.Black)
                Case "Bottom" : .Style.Borders.Bottom = New C1.C1Preview.LineDef("1pt", Color.Black)
                Case "All" : .Style.Borders.All = New C1.C1Preview.LineDef("1pt", Color.Black)
                Case "Left" : .Style.Borders.Left = New C1.C1Preview.LineDef("1pt", Color.Black)
                Case "Right" : .Style.Borders.Right = New C1.C1Preview.LineDef("1pt", Color.Black)
            End Select
        End With
    End Sub
    ''' <summary>
    ''' Adds the section title as its own render area ahead of the section's data area, so callers
    ''' must call this before adding their table. The single row spans 6 columns, is bold, centred
    ''' and lavender-filled, and is flagged as the table's page-header row group.
    ''' </summary>
    Private Sub SectionHeader(ByVal doc As C1.C1Preview.C1PrintDocument, ByVal strHeader As String)

        Dim _rarea As New RenderArea
        Dim _table As New RenderTable

        _table.Rows.Insert(0, 1)
        _table.RowGroups(0, 1).PageHeader = True
        _table.Cells(0, 0).SpanCols = 6
        _table.Cells(0, 0).Text = strHeader
        _table.Cells(0, 0).Style.FontBold = True
        _table.Cells(0, 0).Style.TextAlignHorz = AlignHorzEnum.Center
        _table.Cells(0, 0).Style.BackColor = Color.Lavender
        _rarea.Children.Add(_table)
        doc.Body.Children.Add(_rarea)

    End Sub
    ''' <summary>
    ''' Writes one label/value row: the label in column 0 spans columns 0 to 2 at 12pt regular, and
    ''' the value in column 3 spans columns 3 to 10 at 12pt bold. Callers pass " " for both to make
    ''' blank spacer rows, and row 0 is never written by any caller.
    ''' </summary>
    Private Sub rndrInfoRow(ByVal ctble As C1.C1Preview.RenderTable, ByVal cRow As Integer, ByVal rTitle As String, ByVal rValue As String)

        ctble.Cells(cRow, 0).Text = rTitle
        ctble.Cells(cRow, 0).SpanCols = 3
        ctble.Cells(cRow, 0).Style.FontSize = 12
        ctble.Cells(cRow, 0).Style.FontBold = False

        ctble.Cells(cRow, 3).Text = rValue
        ctble.Cells(cRow, 3).SpanCols = 8
        ctble.Cells(cRow, 3).Style.FontSize = 12
        ctble.Cells(cRow, 3).Style.FontBold = True

    End Sub
    ''' <summary>
    ''' Loads the user-field captions from the ModSettings row whose ModuleNo is '6000'; only the
    ''' first row returned is used.
    ''' </summary>
    Private Sub GetUserFields()

        Dim SQLSet As String = "SELECT * FROM ModSettings WHERE ModuleNo = '6000'"

        Dim rdr As SqlClient.SqlDataReader
        rdr = modContactsData.MainDataReader(SQLSet)
        ' When no settings row exists, CreateSettings is called and the same query run again; that
        ' second reader is the one read and closed below.
        If rdr.HasRows = False Then
            rdr.Close()
            CreateSettings()
            rdr = modContactsData.MainDataReader(SQLSet)
        End If

        If rdr.HasRows = True Then
            rdr.Read()
            UserFields(0) = rdr("UserGroup")
            UserFields(1) = rdr("User1")
            UserFields(2) = rdr("User2")
            UserFields(3) = rdr("User3")
            UserFields(4) = rdr("User4")
            UserFields(5) = rdr("User5")
            UserFields(6) = rdr("User6")
            UserFields(7) = rdr("User7")
            UserFields(8) = rdr("User8")
        End If
        ' Reached on both the found and not-found paths, so the reader is always closed here.
        rdr.Close()

    End Sub
    ''' <summary>
    ''' showPreview wins over qwkPrint: (True, any) previews, (False, True) quick-prints, and
    ''' (False, False) prints directly. If the query throws or finds no row, the method returns
    ''' without building a document.
    ''' </summary>
    Public Sub PrintContact(ByVal RecGuid As Guid, Optional ByVal showPreview As Boolean = True, Optional ByVal qwkPrint As Boolean = False)

        '  Prints or previews currently selected record.

        Dim SQL As String = "SELECT * FROM Contacts WHERE ContactID = '" & RecGuid.ToString & "'"

        Dim rdr As SqlClient.SqlDataReader

        ' Any exception while opening the reader is swallowed and the method simply exits.
        Try
            rdr = modContactsData.rptMainDataReader(SQL, False)
            If rdr.HasRows = False Then
                'No record found, should never happen:
                rdr.Close()
                Exit Sub
            End If
        Catch ex As Exception
            Exit Sub
        End Try

        ' Only the first matching row is read; the section methods below read their columns from
        ' this current row.
        rdr.Read()

        Dim strTitle As String

        ' Get the company information
        strTitle = rdr("Company").ToString
        ' A null Company gives an empty string. The title comes out as "Company - Reference",
        ' with the contact name on a second line when present, so the page header can be two lines
        ' high.
        If IsDBNull(rdr("Reference")) = False Then
            strTitle += " - " + rdr("Reference")
        End If
        If IsDBNull(rdr("ContactName")) = False Then
            strTitle += vbNewLine + rdr("ContactName")
        End If

        ' setup the document
        Dim _Document As C1PrintDocument
        _Document = modContactReports.rptBasicSettings(strTitle)

        ' Both sections read from the open reader, so they must run after Read and before Close.
        ' The Special query runs only after this reader is closed.
        GeneralInfo(_Document, rdr)
        MainContact(_Document, rdr)
        rdr.Close()
        ' The GUID is passed as text because PrintSpecialFields splices it into its own query
        ' against ParentUID.
        PrintSpecialFields(_Document, RecGuid.ToString)

        'Cleanup and exit
        Dim sstPrint As New SSTPreview.sstPreview
        ' ShowDocument receives the finished document, with the action chosen from the two flags.
        If showPreview = True Then
            ' Preview the report:
            sstPrint.ShowDocument(_Document, SSTPreview.sstPreview.pntAction.sstPreview, "")
        ElseIf qwkPrint = True Then
            sstPrint.ShowDocument(_Document, SSTPreview.sstPreview.pntAction.sstQuickPrint, "")
        Else
            ' Print the report
            sstPrint.ShowDocument(_Document, SSTPreview.sstPreview.pntAction.sstPrint, "")
        End If
        sstPrint = Nothing

    End Sub
    ''' <summary>
    ''' Appends the "General Information" section. Rows 1 and 12 are blank spacers, and rows 2 to 11
    ''' hold company, reference, both address lines, city, state, postal code, country, rating and
    ''' contact type. A null column prints as a single space.
    ''' </summary>
    Private Sub GeneralInfo(ByVal doc As C1.C1Preview.C1PrintDocument, ByVal rdr As SqlClient.SqlDataReader)

        Dim _rarea As New RenderArea
        Dim _table As New RenderTable
        Dim _paragraph As New RenderParagraph

        ' Draw the Header...

        SectionHeader(doc, "General Information")

        rndrInfoRow(_table, 1, " ", " ")

        ' A null Company prints as an empty value.
        rndrInfoRow(_table, 2, "Company:", rdr("Company").ToString)
        If IsDBNull(rdr("Reference")) = False Then
            rndrInfoRow(_table, 3, "Reference:", rdr("Reference"))
        Else : rndrInfoRow(_table, 3, "Reference:", " ")
        End If
        If IsDBNull(rdr("Address1")) = False Then
            rndrInfoRow(_table, 4, "Address:", rdr("Address1"))
        Else : rndrInfoRow(_table, 4, "Address:", " ")
        End If
        If IsDBNull(rdr("Address2")) = False Then
            rndrInfoRow(_table, 5, "Address:", rdr("Address2"))
        Else : rndrInfoRow(_table, 5, "Address:", " ")
        End If
        If IsDBNull(rdr("City")) = False Then
            rndrInfoRow(_table, 6, "City:", rdr("City"))
        Else : rndrInfoRow(_table, 6, "City:", " ")
        End If
        If IsDBNull(rdr("State")) = False Then
            rndrInfoRow(_table, 7, "State:", rdr("State"))
        Else : rndrInfoRow(_table, 7, "State:", " ")
        End If
        If IsDBNull(rdr("Postal")) = False Then
            rndrInfoRow(_table, 8, "Postal Code:", rdr("Postal"))
        Else : rndrInfoRow(_table, 8, "Postal:", " ")
        End If
        If IsDBNull(rdr("Country")) = False Then
            rndrInfoRow(_table, 9, "Country:", rdr("Country"))
        Else : rndrInfoRow(_table, 9, "Country:", " ")
        End If
        If IsDBNull(rdr("Rating")) = False Then
            rndrInfoRow(_table, 10, "Rating:", rdr("Rating"))
        Else : rndrInfoRow(_table, 10, "Rating:", " ")
        End If
        ' ContactType is shown as text: 0 is Vendor/Supplier, 1 is Contractor, and null or any
        ' other value, such as 2, is General Contact.
        If IsDBNull(rdr("ContactType")) = False Then
            If rdr("ContactType") = 0 Then
                rndrInfoRow(_table, 11, "Contact Type:", "Vendor/Supplier")
            ElseIf rdr("ContactType") = 1 Then
                rndrInfoRow(_table, 11, "Contact Type:", "Contractor")
            Else
                rndrInfoRow(_table, 11, "Contact Type:", "General Contact")
            End If
        Else : rndrInfoRow(_table, 11, "Contact Type:", "General Contact")
        End If

        rndrInfoRow(_table, 12, " ", " ")

        ' The area holds an empty paragraph followed by the table, all added after the header area
        ' that SectionHeader already placed.
        _rarea.Children.Add(_paragraph)
        _rarea.Children.Add(_table)
        doc.Body.Children.Add(_rarea)

    End Sub
    ''' <summary>
    ''' Appends the "Primary Contact" section from the current reader row: name, title, phone,
    ''' extension, mobile, fax and email in rows 2 to 8, with blank rows 1 and 9. Null columns print
    ''' as a single space.
    ''' </summary>
    Private Sub MainContact(ByVal doc As C1.C1Preview.C1PrintDocument, ByVal rdr As SqlClient.SqlDataReader)

        Dim _rarea As New RenderArea
        Dim _table As New RenderTable
        Dim _paragraph As New RenderParagraph

        ' Draw the Header...

        SectionHeader(doc, "Primary Contact")

        rndrInfoRow(_table, 1, " ", " ")

        If IsDBNull(rdr("ContactName")) = False Then
            rndrInfoRow(_table, 2, "Name:", rdr("ContactName"))
        Else : rndrInfoRow(_table, 2, "Name:", " ")
        End If
        If IsDBNull(rdr("ContactTitle")) = False Then
            rndrInfoRow(_table, 3, "Title:", rdr("ContactTitle"))
        Else : rndrInfoRow(_table, 3, "Title:", " ")
        End If
        If IsDBNull(rdr("BusinessPhone")) = False Then
            rndrInfoRow(_table, 4, "Phone:", rdr("BusinessPhone"))
        Else : rndrInfoRow(_table, 4, "Phone:", " ")
        End If
        If IsDBNull(rdr("Extension")) = False Then
            rndrInfoRow(_table, 5, "Extension:", rdr("Extension"))
        Else : rndrInfoRow(_table, 5, "Extension:", " ")
        End If
        If IsDBNull(rdr("MobilePhone")) = False Then
            rndrInfoRow(_table, 6, "Mobile Phone:", rdr("MobilePhone"))
        Else : rndrInfoRow(_table, 6, "Mobile Phone:", " ")
        End If
        If IsDBNull(rdr("FaxNumber")) = False Then
            rndrInfoRow(_table, 7, "Fax Number:", rdr("FaxNumber"))
        Else : rndrInfoRow(_table, 7, "Fax Number:", " ")
        End If
        If IsDBNull(rdr("ContactEmail")) = False Then
            rndrInfoRow(_table, 8, "Email:", rdr("ContactEmail"))
        Else : rndrInfoRow(_table, 8, "Email:", " ")
        End If

        rndrInfoRow(_table, 9, " ", " ")

        _rarea.Children.Add(_paragraph)
        _rarea.Children.Add(_table)
        doc.Body.Children.Add(_rarea)

    End Sub
    ''' <summary>
    ''' Refreshes UserFields first so the section caption and labels come from ModSettings, then
    ''' prints the User1 to User8 columns of the current row. Row n holds column User(n-1) under
    ''' label UserFields(n-1); for example, row 2 shows User1 with label UserFields(1).
    ''' </summary>
    Private Sub PrintUserFields(ByVal doc As C1.C1Preview.C1PrintDocument, ByVal rdr As SqlClient.SqlDataReader)

        Dim _rarea As New RenderArea
        Dim _table As New RenderTable
        Dim _paragraph As New RenderParagraph

        GetUserFields()

        ' Draw the Header...

        SectionHeader(doc, UserFields(0))

        rndrInfoRow(_table, 1, " ", " ")

        If IsDBNull(rdr("User1")) = False Then
            rndrInfoRow(_table, 2, UserFields(1), rdr("User1"))
        Else : rndrInfoRow(_table, 2, UserFields(1), " ")
        End If
        If IsDBNull(rdr("User2")) = False Then
            rndrInfoRow(_table, 3, UserFields(2), rdr("User2"))
        Else : rndrInfoRow(_table, 3, UserFields(2), " ")
        End If
        If IsDBNull(rdr("User3")) = False Then
            rndrInfoRow(_table, 4, UserFields(3), rdr("User3"))
        Else : rndrInfoRow(_table, 4, UserFields(3), " ")
        End If
        If IsDBNull(rdr("User4")) = False Then
            rndrInfoRow(_table, 5, UserFields(4), rdr("User4"))
        Else : rndrInfoRow(_table, 5, UserFields(4), " ")
        End If
        If IsDBNull(rdr("User5")) = False Then
            rndrInfoRow(_table, 6, UserFields(5), rdr("User5"))
        Else : rndrInfoRow(_table, 6, UserFields(5), " ")
        End If
        If IsDBNull(rdr("User6")) = False Then
            rndrInfoRow(_table, 7, UserFields(6), rdr("User6"))
        Else : rndrInfoRow(_table, 7, UserFields(6), " ")
        End If
        If IsDBNull(rdr("User7")) = False Then
            rndrInfoRow(_table, 8, UserFields(7), rdr("User7"))
        Else : rndrInfoRow(_table, 8, UserFields(7), " ")
        End If
        If IsDBNull(rdr("User8")) = False Then
            rndrInfoRow(_table, 9, UserFields(8), rdr("User8"))
        Else : rndrInfoRow(_table, 9, UserFields(8), " ")
        End If

        rndrInfoRow(_table, 10, " ", " ")

        _rarea.Children.Add(_paragraph)
        _rarea.Children.Add(_table)
        doc.Body.Children.Add(_rarea)

    End Sub
    ''' <summary>
    ''' Runs the caller's SQL and previews one bordered three-column entry per row: address, contact
    ''' details and phones. The query must return ContactID and the contact and phone columns read
    ''' below. If the query fails or returns nothing, no report is shown. This report only previews;
    ''' it has no print option.
    ''' </summary>
    Public Sub RptContactList(ByVal rptSQL As String, ByVal rptTitle As String)

        Dim rdr As SqlClient.SqlDataReader
        Try
            rdr = modContactsData.rptMainDataReader(rptSQL, False)
            If rdr.HasRows = False Then
                rdr.Close()
                Exit Sub
            End If
        Catch ex As Exception
            Exit Sub
        End Try

        ' setup the document
        Dim _Document As C1PrintDocument
        _Document = modContactReports.rptBasicSettings(rptTitle)

        Dim _rarea As New RenderArea
        Dim _table As New RenderTable
        Dim _paragraph As New RenderParagraph

        Dim strAddress As String = ""
        Dim strContact As String = ""
        Dim strCom_Phone As String = ""
        ' Each contact takes five table rows. Starting at rowctr = 0, the three cells span rows 0
        ' to 2, row 3 is left untouched and row 4 gets a spacer cell, so the next contact starts
        ' at row 5.
        Dim rowctr As Integer = 0

        While rdr.Read

            strAddress = ""
            strContact = ""
            strCom_Phone = ""

            ' The address text is built per row by ContactAddress from the row's ContactID.
            strAddress = modContacts.ContactAddress(rdr("ContactID"), False)

            ' Name, title and email are stacked on separate lines. A null part is skipped, so a
            ' row with a title but no name starts with a line break.
            If IsDBNull(rdr("ContactName")) = False Then strContact += rdr("ContactName")
            If IsDBNull(rdr("ContactTitle")) = False Then strContact += vbNewLine + rdr("ContactTitle")
            If IsDBNull(rdr("ContactEmail")) = False Then strContact += vbNewLine + rdr("ContactEmail")

            ' Phone column: business phone, then "Ext:" and "Fax:" lines when those columns are
            ' not null.
            If IsDBNull(rdr("BusinessPhone")) = False Then strCom_Phone += rdr("BusinessPhone")
            If IsDBNull(rdr("Extension")) = False Then strCom_Phone += vbNewLine + "Ext: " + rdr("Extension")
            If IsDBNull(rdr("FaxNumber")) = False Then strCom_Phone += vbNewLine + "Fax: " + rdr("FaxNumber")

            rndrCell(_table, rowctr, 0, strAddress, 10, False, "Left", "All")
            _table.Cells(rowctr, 0).SpanRows = 3

            rndrCell(_table, rowctr, 1, strContact, 10, False, "Left", "All")
            _table.Cells(rowctr, 1).SpanRows = 3

            rndrCell(_table, rowctr, 2, strCom_Phone, 10, False, "Left", "All")
            _table.Cells(rowctr, 2).SpanRows = 3

            rowctr += 4
            rndrCell(_table, rowctr, 0, "   ", 10, False, "Left", "None")
            rowctr += 1

        End While

        _rarea.Children.Add(_table)
        _Document.Body.Children.Add(_rarea)

        ' Preview and/or print the report:
        Dim sstPrint As New SSTPreview.sstPreview
        sstPrint.ShowDocument(_Document, SSTPreview.sstPreview.pntAction.sstPreview, "")
        sstPrint = Nothing

        rdr.Close()

    End Sub
    ''' <summary>
    ''' Runs the caller's SQL and previews a borderless list with one row per contact: company,
    ''' contact name and business phone. Null values print as a single space. A failed or empty
    ''' query shows nothing.
    ''' </summary>
    Public Sub RptPhoneList(ByVal rptSQL As String, ByVal rptTitle As String)

        Dim rdr As SqlClient.SqlDataReader
        Try
            rdr = modContactsData.rptMainDataReader(rptSQL, False)
            If rdr.HasRows = False Then
                rdr.Close()
                Exit Sub
            End If
        Catch ex As Exception
            Exit Sub
        End Try

        ' setup the document
        Dim _Document As C1PrintDocument
        _Document = modContactReports.rptBasicSettings(rptTitle)

        Dim _rarea As New RenderArea
        Dim _table As New RenderTable
        Dim _paragraph As New RenderParagraph

        Dim strCompany As String = ""
        Dim strContact As String = ""
        Dim strPhone As String = ""
        Dim rowctr As Integer = 0
        ' Counts contacts since the last spacer. After every third contact a spacer row is added:
        ' contacts 1 to 3 fill rows 0 to 2, the spacer goes in row 3, and contact 4 lands in row
        ' 4.
        Dim cellctr As Int16 = 0

        While rdr.Read

            strCompany = ""
            strContact = ""
            strPhone = ""

            If IsDBNull(rdr("Company")) = False Then strCompany = rdr("Company")

            If IsDBNull(rdr("ContactName")) = False Then
                strContact = rdr("ContactName")
            End If
            If IsDBNull(rdr("BusinessPhone")) = False Then strPhone = rdr("BusinessPhone")

            rndrCell(_table, rowctr, 0, strCompany, 10, False, "Left", "None")
            rndrCell(_table, rowctr, 1, strContact, 10, False, "Left", "None")
            rndrCell(_table, rowctr, 2, strPhone, 10, False, "Left", "None")

            rowctr += 1
            cellctr += 1
            If cellctr = 3 Then
                rndrCell(_table, rowctr, 0, "   ", 10, False, "Left", "None")
                cellctr = 0
                rowctr += 1
            End If

        End While
        _rarea.Children.Add(_table)
        _Document.Body.Children.Add(_rarea)

        ' Preview and/or print the report:
        Dim sstPrint As New SSTPreview.sstPreview
        sstPrint.ShowDocument(_Document, SSTPreview.sstPreview.pntAction.sstPreview, "")
        sstPrint = Nothing

        rdr.Close()

    End Sub
    ''' <summary>
    ''' Adds one section per Special row whose ParentUID matches the contact's GUID, in the order
    ''' the reader returns them. With no matching rows, nothing is added.
    ''' </summary>
    Private Sub PrintSpecialFields(ByVal doc As C1.C1Preview.C1PrintDocument, ByVal strUID As String)

        Dim sSQL As String = "SELECT * FROM Special WHERE ParentUID = '" & strUID & "'"
        Dim rdr As SqlClient.SqlDataReader = MainDataReader(sSQL)
        If rdr.HasRows = False Then
            rdr.Close()
            Exit Sub
        End If

        While rdr.Read
            PrintSpecials(doc, rdr)
        End While

        rdr.Close()

    End Sub
    ''' <summary>
    ''' Prints one Special row as a section titled by its GroupName column. Rows 2 to 9 pair Title1
    ''' to Title8 with Field1 to Field8, and row 11 is the closing spacer. A null title prints as
    ''' empty text because of ToString.
    ''' </summary>
    Private Sub PrintSpecials(ByVal doc As C1.C1Preview.C1PrintDocument, ByVal rdr As SqlClient.SqlDataReader)

        Dim _rarea As New RenderArea
        Dim _table As New RenderTable
        Dim _paragraph As New RenderParagraph

        ' Draw the Header...

        SectionHeader(doc, rdr("GroupName"))

        rndrInfoRow(_table, 1, " ", " ")

        InfoRow(_table, 2, rdr("Title1").ToString, rdr, "Field1")
        InfoRow(_table, 3, rdr("Title2").ToString, rdr, "Field2")
        InfoRow(_table, 4, rdr("Title3").ToString, rdr, "Field3")
        InfoRow(_table, 5, rdr("Title4").ToString, rdr, "Field4")
        InfoRow(_table, 6, rdr("Title5").ToString, rdr, "Field5")
        InfoRow(_table, 7, rdr("Title6").ToString, rdr, "Field6")
        InfoRow(_table, 8, rdr("Title7").ToString, rdr, "Field7")
        InfoRow(_table, 9, rdr("Title8").ToString, rdr, "Field8")

        rndrInfoRow(_table, 11, " ", " ")

        _rarea.Children.Add(_paragraph)
        _rarea.Children.Add(_table)
        doc.Body.Children.Add(_rarea)

    End Sub
    ''' <summary>
    ''' Works like rndrInfoRow, but reads the value itself by column name and uses " " for null. If
    ''' reading the column throws, for example because the column is absent, the error message and
    ''' field name are shown in a message box. The row is then still written, with " " as its value.
    ''' </summary>
    Private Sub InfoRow(ByVal ctble As C1.C1Preview.RenderTable, ByVal cRow As Integer, ByVal rTitle As String, _
                                ByVal rdr As SqlClient.SqlDataReader, ByVal FieldName As String)

        Dim strVal As String = " "
        Try
            If IsDBNull(rdr(FieldName)) = False Then strVal = rdr(FieldName)
        Catch ex As Exception
            Dim strMsg As String
            strMsg = ex.Message & vbNewLine & vbNewLine & FieldName
            MessageBox.Show(strMsg, "InfoRow Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        ctble.Cells(cRow, 0).Text = rTitle
        ctble.Cells(cRow, 0).SpanCols = 3
        ctble.Cells(cRow, 0).Style.FontSize = 12
        ctble.Cells(cRow, 0).Style.FontBold = False

        ctble.Cells(cRow, 3).Text = strVal
        ctble.Cells(cRow, 3).SpanCols = 8
        ctble.Cells(cRow, 3).Style.FontSize = 12
        ctble.Cells(cRow, 3).Style.FontBold = True


    End Sub
End Module
