''' <summary>
''' A pick-list dialog of US states, Canadian provinces and US territories that returns the chosen
''' two-letter code. The Load handler fills List1 with fixed-width text rows, and the OK handler
''' takes the code from the end of the selected row. On a valid pick the code goes into Tag, the
''' result is OK and the form is hidden. A header row, or selected text shorter than three
''' characters, gives Cancel and a beep instead.
''' </summary>
Public Class frmStates
    Private Sub frmStates_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Each row is a padded name followed by a two-letter code as its last two characters.
        ' btnOK_Click depends on that layout, so any new row must also end with its code.
        List1.Items.Add("Alabama                AL")
        List1.Items.Add("Alaska                 AK")
        List1.Items.Add("Arizona                AZ")
        List1.Items.Add("Arkansas               AR")
        List1.Items.Add("California             CA")
        List1.Items.Add("Colorado               CO")
        List1.Items.Add("Connecticut            CT")
        List1.Items.Add("Delaware               DE")
        List1.Items.Add("District Of Columbia   DC")
        List1.Items.Add("Florida                FL")
        List1.Items.Add("Georgia                GA")
        List1.Items.Add("Hawaii                 HI")
        List1.Items.Add("Idaho                  ID")
        List1.Items.Add("Illinois               IL")
        List1.Items.Add("Indiana                IN")
        List1.Items.Add("Iowa                   IA")
        List1.Items.Add("Kansas                 KS")
        List1.Items.Add("Kentucky               KY")
        List1.Items.Add("Louisiana              LA")
        List1.Items.Add("Maine                  ME")
        List1.Items.Add("Maryland               MD")
        List1.Items.Add("Massachuetts           MA")
        List1.Items.Add("Michigan               MI")
        List1.Items.Add("Minnesota              MN")
        List1.Items.Add("Mississippi            MS")
        List1.Items.Add("Missouri               MO")
        List1.Items.Add("Montana                MT")
        List1.Items.Add("Nebraska               NE")
        List1.Items.Add("Nevada                 NV")
        List1.Items.Add("New Hampshire          NH")
        List1.Items.Add("New Jersey             NJ")
        List1.Items.Add("New Mexico             NM")
        List1.Items.Add("New York               NY")
        List1.Items.Add("North Carolina         NC")
        List1.Items.Add("North Dakota           ND")
        List1.Items.Add("Ohio                   OH")
        List1.Items.Add("Oklahoma               OK")
        List1.Items.Add("Oregon                 OR")
        List1.Items.Add("Pennsylvania           PA")
        List1.Items.Add("Rhode Island           RI")
        List1.Items.Add("South Carolina         SC")
        List1.Items.Add("South Dakota           SD")
        List1.Items.Add("Tennessee              TN")
        List1.Items.Add("Texas                  TX")
        List1.Items.Add("Utah                   UT")
        List1.Items.Add("Vermont                VT")
        List1.Items.Add("Viginia                VA")
        List1.Items.Add("Washington             WA")
        List1.Items.Add("West Virgina           WV")
        List1.Items.Add("Wisconsin              WI")
        List1.Items.Add("Wyoming                WY")
        ' Header rows carry no code. btnOK_Click rejects them by exact text, so renaming a header
        ' here means changing that check too.
        List1.Items.Add("----CANADA----")
        List1.Items.Add("Alberta                AB")
        List1.Items.Add("Britch Columbia        BC")
        List1.Items.Add("Manitoba               MB")
        List1.Items.Add("New Bunswick           NB")
        List1.Items.Add("Newfoundland/Labrador  NL")
        List1.Items.Add("Northwest Territories  NT")
        List1.Items.Add("Nova Scotia            NS")
        List1.Items.Add("Numavut                NU")
        List1.Items.Add("Ontario                ON")
        List1.Items.Add("Price Edward Island    PE")
        List1.Items.Add("Quebec                 QC")
        List1.Items.Add("Saskatchewan           SK")
        List1.Items.Add("Yukon                  YT")
        List1.Items.Add("----US Territories----")
        List1.Items.Add("Fed. States Miconesia  FM")
        List1.Items.Add("Guam                   GU")
        List1.Items.Add("Marshall Islands       MH")
        List1.Items.Add("North. Mariana Islands MP")
        List1.Items.Add("Palau                  PW")
        List1.Items.Add("Puerto Rico            PR")
        List1.Items.Add("Virgin Islands         VI")

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim sval As String
        ' List1.Text is the selected row's text.
        sval = List1.Text
        ' The length check also protects Mid. Its start position Len(sval) - 2 must be at least 1,
        ' so shorter text such as an empty selection must never reach the next step.
        If sval = "----CANADA----" Or sval = "----US Territories----" Or Len(sval) < 3 Then
            ' If the form was opened with ShowDialog, setting DialogResult ends the dialog. An
            ' invalid pick therefore closes it as Cancel rather than letting the user choose
            ' again.
            Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
            Beep()
            Exit Sub
        End If

        ' Mid is 1-based, so Mid(sval, n - 2, 3) takes the last three characters. For a
        ' 25-character row, that is characters 23 to 25: one padding space plus "AL". Trim then
        ' drops the space, leaving "AL".
        Me.Tag = Trim(Mid(sval, Len(sval) - 2, 3))
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        ' Hide keeps the form instance alive, so the caller can still read Tag after the dialog
        ' returns.
        Me.Hide()
    End Sub
End Class
