' Stand-in for the documents database dialogs of sstDocs (the maker's library), written from this program's calls.
Imports System.Data
Imports System.Drawing
Imports System.IO
Imports System.Windows.Forms

Namespace sstDocs

    ' The documents of one record: DocGroups rows with its RecordID, Documents rows with their GroupID.
    ' Documents.DocType: 0 RTF (text in DocLink), 1 picture (bytes in Picture), 2 link (path or address in DocLink).
    Friend Class frmDocuments
        Inherits Form

        Friend Shared ReadOnly TypeNames() As String = {"RTF Document", "Picture/Image Document", "Attachment/Link Document"}
        Private gridDocs As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False, .AllowUserToDeleteRows = False, .MultiSelect = False,
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect, .RowHeadersVisible = False, .AutoGenerateColumns = False}
        Private dtDocs As New DataTable
        Private ReadOnly docs As sstDocs
        Private ReadOnly sConnect As String
        Private ReadOnly iModule As Integer
        Private ReadOnly gRecord As Guid
        Private ReadOnly sTitle As String

        Friend Sub New(Owner As sstDocs, ConnectString As String, ModuleNo As Integer, RecordID As Guid, Title As String)
            docs = Owner : sConnect = ConnectString : iModule = ModuleNo : gRecord = RecordID : sTitle = If(Title, "")
            Text = "Documents for: " & sTitle
            ClientSize = New Size(460, 320)
            StartPosition = FormStartPosition.CenterParent
            ShowInTaskbar = False : MinimizeBox = False
            dtDocs.Columns.Add("DocumentID", GetType(Guid)) : dtDocs.Columns.Add("Document") : dtDocs.Columns.Add("DocType", GetType(Integer)) : dtDocs.Columns.Add("Type")
            gridDocs.Columns.Add(New DataGridViewTextBoxColumn With {.DataPropertyName = "Document", .HeaderText = "Document", .Width = 260})
            gridDocs.Columns.Add(New DataGridViewTextBoxColumn With {.DataPropertyName = "Type", .HeaderText = "Type", .Width = 170})
            gridDocs.DataSource = dtDocs
            Dim bar As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 36, .FlowDirection = FlowDirection.RightToLeft, .Padding = New Padding(4)}
            Dim btnClose As New Button With {.Text = "Close", .DialogResult = DialogResult.Cancel}
            bar.Controls.Add(btnClose)
            Dim btnRemove As New Button With {.Text = "Remove"}, btnOpen As New Button With {.Text = "Open"}, btnNew As New Button With {.Text = "New"}
            bar.Controls.AddRange({btnRemove, btnOpen, btnNew})
            AddHandler btnRemove.Click, AddressOf RemoveDoc
            AddHandler btnOpen.Click, AddressOf OpenDoc
            AddHandler btnNew.Click, AddressOf NewDoc
            CancelButton = btnClose
            AddHandler gridDocs.CellDoubleClick, AddressOf OpenDoc
            Controls.Add(gridDocs) : Controls.Add(bar)
        End Sub

        Private Function GroupIDs() As DataTable
            Return GetTable(sConnect, "SELECT GroupID FROM DocGroups WHERE RecordID = @RecordID", "@RecordID", gRecord)
        End Function

        Friend Sub LoadDocuments()
            dtDocs.Rows.Clear()
            For Each g As DataRow In GroupIDs().Rows
                For Each r As DataRow In GetTable(sConnect, "SELECT DocumentID, Description, DocType FROM Documents WHERE GroupID = @GroupID ORDER BY Description", "@GroupID", g("GroupID")).Rows
                    Dim iType As Integer = If(IsDBNull(r("DocType")), 0, CInt(r("DocType")))
                    dtDocs.Rows.Add(r("DocumentID"), r("Description").ToString, iType, If(iType >= 0 AndAlso iType <= 2, TypeNames(iType), iType.ToString))
                Next
            Next
        End Sub

        Private Sub NewDoc(sender As Object, e As EventArgs)
            Dim sName As String, iType As Integer
            Using frm As New frmNewDocument
                If frm.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
                sName = Trim(frm.txtName.Text) : iType = frm.DocType
            End Using
            Dim sLink As String = Nothing, bPicture As Byte() = Nothing
            Select Case iType
                Case 0
                    If docs.ShowRTFEditor("", True, sName, "") <> 1 Then Exit Sub
                    sLink = docs.RichText
                Case 1
                    Using ofd As New OpenFileDialog With {.Title = "Select Picture", .Filter = "Pictures|*.bmp;*.gif;*.jpg;*.jpeg;*.png;*.tif;*.tiff|All Files (*.*)|*.*"}
                        If ofd.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
                        bPicture = File.ReadAllBytes(ofd.FileName)
                    End Using
                    Try
                        Using img As Image = Image.FromStream(New MemoryStream(bPicture)) : End Using
                    Catch ex As Exception
                        MessageBox.Show("The file is not a picture that can be shown.", Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        Exit Sub
                    End Try
                Case Else
                    ' A file, or an address typed into the file name box.
                    Using ofd As New OpenFileDialog With {.Title = "Select the File or type the Address to Link", .Filter = "All Files (*.*)|*.*", .CheckFileExists = False}
                        If ofd.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
                        sLink = ofd.FileName
                    End Using
            End Select
            Try
                Dim gGroup As Guid
                Dim groups As DataTable = GroupIDs()
                If groups.Rows.Count > 0 Then
                    gGroup = CType(groups.Rows(0)("GroupID"), Guid)
                Else
                    gGroup = Guid.NewGuid
                    Execute(sConnect, "INSERT INTO DocGroups (GroupID, Description, DocType, RecordID) VALUES (@GroupID, @Description, @DocType, @RecordID)",
                            "@GroupID", gGroup, "@Description", Strings.Left(sTitle, 40), "@DocType", CShort(iModule), "@RecordID", gRecord)
                End If
                Dim sValueColumn As String = If(bPicture Is Nothing, "DocLink", "Picture")
                Execute(sConnect, "INSERT INTO Documents (DocumentID, Description, GroupID, DocType, " & sValueColumn & ") VALUES (@DocumentID, @Description, @GroupID, @DocType, @Value)",
                        "@DocumentID", Guid.NewGuid, "@Description", Strings.Left(sName, 30), "@GroupID", gGroup, "@DocType", CShort(iType), "@Value", If(bPicture, CObj(sLink)))
                LoadDocuments()
            Catch ex As Exception
                MessageBox.Show(ex.Message, Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End Sub

        Private Function CurrentDoc() As DataRow
            If gridDocs.CurrentRow Is Nothing Then Return Nothing
            Return CType(gridDocs.CurrentRow.DataBoundItem, DataRowView).Row
        End Function

        Private Sub OpenDoc(sender As Object, e As EventArgs)
            Dim doc As DataRow = CurrentDoc()
            If doc Is Nothing Then Exit Sub
            Try
                Dim r As DataRow = GetTable(sConnect, "SELECT DocLink, Picture FROM Documents WHERE DocumentID = @DocumentID", "@DocumentID", doc("DocumentID")).Rows(0)
                Select Case CInt(doc("DocType"))
                    Case 0
                        If docs.ShowRTFEditor(r("DocLink").ToString, True, doc("Document").ToString, "") = 1 Then
                            Execute(sConnect, "UPDATE Documents SET DocLink = @DocLink WHERE DocumentID = @DocumentID", "@DocLink", docs.RichText, "@DocumentID", doc("DocumentID"))
                        End If
                    Case 1
                        If IsDBNull(r("Picture")) Then Throw New InvalidDataException("The document holds no picture.")
                        Using img As Image = Image.FromStream(New MemoryStream(CType(r("Picture"), Byte()))), frm As New Form
                            frm.Text = doc("Document").ToString : frm.ClientSize = New Size(Math.Max(300, Math.Min(img.Width, 800)), Math.Max(200, Math.Min(img.Height, 600)))
                            frm.StartPosition = FormStartPosition.CenterParent : frm.ShowInTaskbar = False
                            frm.Controls.Add(New PictureBox With {.Dock = DockStyle.Fill, .Image = img, .SizeMode = PictureBoxSizeMode.Zoom})
                            frm.ShowDialog(Me)
                        End Using
                    Case Else
                        Try
                            ' Mono opens no document or address itself; the desktop's opener does.
                            If Environment.OSVersion.Platform = PlatformID.Unix Then
                                Process.Start(New ProcessStartInfo("xdg-open", """" & r("DocLink").ToString & """") With {.UseShellExecute = False})
                            Else
                                Process.Start(r("DocLink").ToString)
                            End If
                        Catch ex As Exception
                            Throw New InvalidOperationException("The link could not be opened: " & r("DocLink").ToString & vbNewLine & vbNewLine & ex.Message)
                        End Try
                End Select
            Catch ex As Exception
                MessageBox.Show(ex.Message, Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End Sub

        Private Sub RemoveDoc(sender As Object, e As EventArgs)
            Dim doc As DataRow = CurrentDoc()
            If doc Is Nothing Then Exit Sub
            If MessageBox.Show("Do you want to remove the document '" & doc("Document").ToString & "'?", Text, MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) <> DialogResult.Yes Then Exit Sub
            Try
                Execute(sConnect, "DELETE FROM Documents WHERE DocumentID = @DocumentID", "@DocumentID", doc("DocumentID"))
                LoadDocuments()
            Catch ex As Exception
                MessageBox.Show(ex.Message, Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End Sub

    End Class

    ' A new document's name and type.
    Friend Class frmNewDocument
        Inherits Form

        Friend txtName As New TextBox With {.Location = New Point(110, 12), .Width = 200, .MaxLength = 30}
        Private optType(2) As RadioButton

        Friend ReadOnly Property DocType As Integer
            Get
                Return Array.FindIndex(optType, Function(o) o.Checked)
            End Get
        End Property

        Friend Sub New()
            Text = "New Document"
            ClientSize = New Size(325, 170)
            StartPosition = FormStartPosition.CenterParent
            FormBorderStyle = FormBorderStyle.FixedDialog
            MinimizeBox = False : MaximizeBox = False : ShowInTaskbar = False
            Controls.Add(New Label With {.Text = "Document Name:", .Location = New Point(10, 15), .AutoSize = True})
            Controls.Add(txtName)
            For i As Integer = 0 To 2
                optType(i) = New RadioButton With {.Text = frmDocuments.TypeNames(i), .Location = New Point(20, 45 + i * 26), .Width = 280, .Checked = (i = 0)}
                Controls.Add(optType(i))
            Next
            Dim btnSelect As New Button With {.Text = "Select", .Location = New Point(155, 132), .Width = 75}
            Dim btnCancel As New Button With {.Text = "Cancel", .Location = New Point(237, 132), .Width = 75, .DialogResult = DialogResult.Cancel}
            Controls.Add(btnSelect) : Controls.Add(btnCancel)
            AcceptButton = btnSelect : CancelButton = btnCancel
            AddHandler btnSelect.Click, AddressOf SelectClick
        End Sub

        Private Sub SelectClick(sender As Object, e As EventArgs)
            If Trim(txtName.Text) = "" Then
                MessageBox.Show("You must provide a name for your document", Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            DialogResult = DialogResult.OK
        End Sub

    End Class

End Namespace
