Partial Public Class EvvaRixDataSet

    Partial Public Class AltContactsDataTable
        Inherits Global.System.Data.TypedTableBase(Of AltContactsRow)
        
        ''' <summary>
        ''' The table is named before it is built. InitClass runs between BeginInit and EndInit, so
        ''' the table finishes its setup once, after all nine columns and the key constraint exist.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "AltContacts"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Takes table-level settings from an existing table but adds no columns, so the column
        ''' fields stay Nothing until InitVars finds them by name. The source table must belong to a
        ''' DataSet, because each setting is compared with table.DataSet's value.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are set only when the source table differs from
            ' its DataSet, so a table that matches its DataSet keeps following the DataSet's
            ' values.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture-name text, as with "en-US" against "en-GB", so
            ' two cultures with the same name count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied whether or not they differ from the DataSet's.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Each column property returns the field that InitClass or InitVars set. It is Nothing
        ''' before either has run, or when InitVars found no column with that name.
        ''' </summary>
        Public ReadOnly Property UniqueIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUniqueID
            End Get
        End Property
        
        Public ReadOnly Property ContactIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactID
            End Get
        End Property
        
        Public ReadOnly Property AltNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltName
            End Get
        End Property
        
        Public ReadOnly Property AltTitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltTitle
            End Get
        End Property
        
        Public ReadOnly Property AltEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltEmail
            End Get
        End Property
        
        Public ReadOnly Property AltPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltPhone
            End Get
        End Property
        
        Public ReadOnly Property AltExtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltExt
            End Get
        End Property
        
        Public ReadOnly Property AltMobileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltMobile
            End Get
        End Property
        
        Public ReadOnly Property AltFaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltFax
            End Get
        End Property
        
        ''' <summary>
        ''' Rebinds each field to the column of the same name that is already in Columns. The name
        ''' lookup returns Nothing for a missing column, so a table without an AltFax column, for
        ''' example, leaves columnAltFax as Nothing instead of failing here.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnUniqueID = MyBase.Columns("UniqueID")
            Me.columnContactID = MyBase.Columns("ContactID")
            Me.columnAltName = MyBase.Columns("AltName")
            Me.columnAltTitle = MyBase.Columns("AltTitle")
            Me.columnAltEmail = MyBase.Columns("AltEmail")
            Me.columnAltPhone = MyBase.Columns("AltPhone")
            Me.columnAltExt = MyBase.Columns("AltExt")
            Me.columnAltMobile = MyBase.Columns("AltMobile")
            Me.columnAltFax = MyBase.Columns("AltFax")
        End Sub
        
        ''' <summary>
        ''' Creates the nine columns in a fixed order. UniqueID and ContactID hold Guids and the
        ''' seven Alt fields hold strings. MappingType.Element writes each column as an XML element
        ''' when the table is saved as XML. The names here must match the ones InitVars looks up.
        ''' </summary>
        Private Sub InitClass()
            ' The Nothing argument means the column has no expression, so it stores values instead
            ' of computing them.
            Me.columnUniqueID = New Global.System.Data.DataColumn("UniqueID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUniqueID)
            Me.columnContactID = New Global.System.Data.DataColumn("ContactID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactID)
            Me.columnAltName = New Global.System.Data.DataColumn("AltName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltName)
            Me.columnAltTitle = New Global.System.Data.DataColumn("AltTitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltTitle)
            Me.columnAltEmail = New Global.System.Data.DataColumn("AltEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltEmail)
            Me.columnAltPhone = New Global.System.Data.DataColumn("AltPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltPhone)
            Me.columnAltExt = New Global.System.Data.DataColumn("AltExt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltExt)
            Me.columnAltMobile = New Global.System.Data.DataColumn("AltMobile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltMobile)
            Me.columnAltFax = New Global.System.Data.DataColumn("AltFax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltFax)
            ' Passing True makes UniqueID the primary key, so Rows.Find takes a UniqueID value.
            ' Adding a second row with a UniqueID that already exists raises a
            ' ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnUniqueID}, true))
            ' A row needs a UniqueID before it can be added to Rows. ContactID and the string
            ' columns may stay DBNull.
            Me.columnUniqueID.AllowDBNull = false
            ' This repeats the uniqueness rule that the constraint above already applies.
            Me.columnUniqueID.Unique = true
        End Sub
        
        ''' <summary>
        ''' The base table calls this whenever it creates a row, as in NewRow, so every row in this
        ''' table is an AltContactsRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AltContactsRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base class which row type the table holds, matching the type that
        ''' NewRowFromBuilder builds.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AltContactsRow)
        End Function
    End Class
    
    Partial Public Class AttachmentsDataTable
        Inherits Global.System.Data.TypedTableBase(Of AttachmentsRow)
        
        ''' <summary>
        ''' Follows the same order as the AltContacts constructor: it names the table, then builds
        ''' its columns inside BeginInit and EndInit.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "Attachments"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Uses the same copying rules as the AltContacts constructor that takes a table, and
        ''' likewise needs the source table to belong to a DataSet.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' These six properties return the column fields and are Nothing until those fields are
        ''' set.
        ''' </summary>
        Public ReadOnly Property AttachIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAttachID
            End Get
        End Property
        
        Public ReadOnly Property ParentIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParentID
            End Get
        End Property
        
        Public ReadOnly Property ModuleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModule
            End Get
        End Property
        
        Public ReadOnly Property LinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLink
            End Get
        End Property
        
        Public ReadOnly Property AttTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAttType
            End Get
        End Property
        
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        ''' <summary>
        ''' Handlers receive the affected AttachmentsRow and its DataRowAction through an
        ''' AttachmentsRowChangeEvent.
        ''' </summary>
        Public Event AttachmentsRowChanging As AttachmentsRowChangeEventHandler
        
        Public Event AttachmentsRowChanged As AttachmentsRowChangeEventHandler
    End Class
    
    ''' <summary>
    ''' There is one delegate per table. Each pairs the sender with the event-argument class of the
    ''' same table prefix, so a handler gets the row already typed instead of a plain DataRow.
    ''' </summary>
    Public Delegate Sub AltContactsRowChangeEventHandler(ByVal sender As Object, ByVal e As AltContactsRowChangeEvent)
    Public Delegate Sub AttachmentsRowChangeEventHandler(ByVal sender As Object, ByVal e As AttachmentsRowChangeEvent)
    Public Delegate Sub Contact_GroupsRowChangeEventHandler(ByVal sender As Object, ByVal e As Contact_GroupsRowChangeEvent)
    Public Delegate Sub ContactsRowChangeEventHandler(ByVal sender As Object, ByVal e As ContactsRowChangeEvent)
    Public Delegate Sub Contacts_AssignRowChangeEventHandler(ByVal sender As Object, ByVal e As Contacts_AssignRowChangeEvent)
    Public Delegate Sub DocGroupsRowChangeEventHandler(ByVal sender As Object, ByVal e As DocGroupsRowChangeEvent)
    Public Delegate Sub DocumentsRowChangeEventHandler(ByVal sender As Object, ByVal e As DocumentsRowChangeEvent)
    Public Delegate Sub QuickAssignRowChangeEventHandler(ByVal sender As Object, ByVal e As QuickAssignRowChangeEvent)
    Public Delegate Sub Rec_LinksRowChangeEventHandler(ByVal sender As Object, ByVal e As Rec_LinksRowChangeEvent)
    Public Delegate Sub ModSettingsRowChangeEventHandler(ByVal sender As Object, ByVal e As ModSettingsRowChangeEvent)
    Public Delegate Sub SpecialRowChangeEventHandler(ByVal sender As Object, ByVal e As SpecialRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class AltContactsRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' Stores the row and action given by the caller. Both properties are read-only, so they
        ''' are fixed once the arguments are built. Neither value is checked, so a Nothing row is
        ''' kept as given.
        ''' </summary>
        Public Sub New(ByVal row As AltContactsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.Row = row
            Me.Action = action
        End Sub

        ''' <summary>
        ''' The row that the change concerns, already typed as AltContactsRow.
        ''' </summary>
        Public ReadOnly Property Row() As AltContactsRow

        ''' <summary>
        ''' Tells which change happened, such as Add, Change, Delete or Commit.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class AttachmentsRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' Follows the same pattern as AltContactsRowChangeEvent, with the row typed as
        ''' AttachmentsRow.
        ''' </summary>
        Public Sub New(ByVal row As AttachmentsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.Row = row
            Me.Action = action
        End Sub

        Public ReadOnly Property Row() As AttachmentsRow

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class Contact_GroupsRowChangeEvent
        Inherits Global.System.EventArgs

        Public Sub New(ByVal row As Contact_GroupsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.Row = row
            Me.Action = action
        End Sub

        Public ReadOnly Property Row() As Contact_GroupsRow

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class ContactsRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' The row and action are set only here, so handlers see the values passed when the
        ''' arguments were built.
        ''' </summary>
        Public Sub New(ByVal row As ContactsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.Row = row
            Me.Action = action
        End Sub

        Public ReadOnly Property Row() As ContactsRow

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class Contacts_AssignRowChangeEvent
        Inherits Global.System.EventArgs

        Public Sub New(ByVal row As Contacts_AssignRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.Row = row
            Me.Action = action
        End Sub

        Public ReadOnly Property Row() As Contacts_AssignRow

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class DocGroupsRowChangeEvent
        Inherits Global.System.EventArgs

        Public Sub New(ByVal row As DocGroupsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.Row = row
            Me.Action = action
        End Sub

        Public ReadOnly Property Row() As DocGroupsRow

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class DocumentsRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' Like the other argument classes, this one only stores what its constructor receives and
        ''' adds no checks.
        ''' </summary>
        Public Sub New(ByVal row As DocumentsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.Row = row
            Me.Action = action
        End Sub

        Public ReadOnly Property Row() As DocumentsRow

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class QuickAssignRowChangeEvent
        Inherits Global.System.EventArgs

        Public Sub New(ByVal row As QuickAssignRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.Row = row
            Me.Action = action
        End Sub

        Public ReadOnly Property Row() As QuickAssignRow

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class Rec_LinksRowChangeEvent
        Inherits Global.System.EventArgs

        Public Sub New(ByVal row As Rec_LinksRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.Row = row
            Me.Action = action
        End Sub

        Public ReadOnly Property Row() As Rec_LinksRow

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class ModSettingsRowChangeEvent
        Inherits Global.System.EventArgs

        Public Sub New(ByVal row As ModSettingsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.Row = row
            Me.Action = action
        End Sub

        Public ReadOnly Property Row() As ModSettingsRow

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class SpecialRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' Like the others, Row and Action cannot be reassigned after construction.
        ''' </summary>
        Public Sub New(ByVal row As SpecialRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.Row = row
            Me.Action = action
        End Sub

        Public ReadOnly Property Row() As SpecialRow

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Contacts_AssignRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The constructor is Friend, so only code in this assembly can create these rows. A table
        ''' supplies the DataRowBuilder, as NewRowFromBuilder does for AltContactsRow.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class DocGroupsRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' This class adds nothing to DataRow beyond the constructor, so values are read and
        ''' written through the base indexer by column name.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

End Class
