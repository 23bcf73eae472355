Partial Public Class CRMContact

	''' <summary>
	''' Handles a collection-change notification. The sender and the changed element are ignored and
	''' only the kind of change counts. It has an effect only for collections whose
	''' CollectionChanged event has been wired to it.
	''' </summary>
	Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
		' Only a removal does anything. Add and Refresh notifications fall through with no effect,
		' so this handler never runs InitVars for a table or relation being added.
		If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
			' This InitVars belongs to the DataSet, not to any table. It runs after the collection
			' has already dropped the removed item.
			Me.InitVars
		End If
	End Sub

	''' <summary>
	''' Typed table for the top-level contact records. Every data column is a String written as its
	''' own child element. The Integer contact_Id is hidden and serves only as the key that each
	''' child table's foreign key and relation point at. All the typed child tables below hang off
	''' this one table.
	''' </summary>
	Public Class contactDataTable
		Inherits DataTable

		''' <summary>
		''' Each column field is assigned when InitClass creates the column and again whenever
		''' InitVars looks the column up by name. On an instance built by the table-only constructor
		''' these fields stay Nothing until InitVars runs against real columns.
		''' </summary>
		Private columncontactid As DataColumn

		Private columnowningbusinessunit As DataColumn

		Private columnparticipatesinworkflow As DataColumn

		''' <summary>
		''' Both firstname and lastname are read by name in the example program. Renaming either
		''' column makes that row lookup throw ArgumentException at run time.
		''' </summary>
		Private columnfirstname As DataColumn

		Private columnlastname As DataColumn

		''' <summary>
		''' fullname is stored on its own. No expression ties it to firstname or lastname, so
		''' editing either name leaves this value as it was.
		''' </summary>
		Private columnfullname As DataColumn

		Private columnyomifullname As DataColumn

		Private columndescription As DataColumn

		Private columntelephone2 As DataColumn

		Private columnaddress1_addressid As DataColumn

		''' <summary>
		''' The address1 fields are flat columns on contact rather than a child table, so each
		''' contact row holds at most one value for each of them.
		''' </summary>
		Private columnaddress1_line1 As DataColumn

		Private columnaddress1_line2 As DataColumn

		Private columnaddress1_city As DataColumn

		Private columnaddress1_postalcode As DataColumn

		Private columnaddress2_addressid As DataColumn

		''' <summary>
		''' Like every data column in this table, this one is a String. Sorting and Select
		''' comparisons are therefore textual: "90" sorts after "100" because '9' is greater than
		''' '1'.
		''' </summary>
		Private columnCFIAcresowned As DataColumn

		Private columnCFSCIFnumber As DataColumn

		Private columnCFSSSN As DataColumn

		Private columnCFSyearbeganfarm As DataColumn

		Private columnCFShqcounty As DataColumn

		''' <summary>
		''' This is the only Integer column and the only one that is not a String. Every relation
		''' and foreign key in the schema joins on it.
		''' </summary>
		Private columncontact_Id As DataColumn

		''' <summary>
		''' Raised from OnRowChanging below with the row already cast to contactRow. It fires after
		''' handlers of the general RowChanging event have run.
		''' </summary>
		Public Event contactRowChanging As contactRowChangeEventHandler

		''' <summary>
		''' Raised from OnRowChanged after the change has been applied. Handlers get the typed row
		''' and the DataRowAction that caused the change.
		''' </summary>
		Public Event contactRowChanged As contactRowChangeEventHandler

		''' <summary>
		''' Raised before a row is marked deleted. Handlers still see the row's current values at
		''' this point.
		''' </summary>
		Public Event contactRowDeleting As contactRowChangeEventHandler

		''' <summary>
		''' Raised after the row is marked Deleted. Reading the row's current values at this stage
		''' throws DeletedRowInaccessibleException, so handlers should use e.Action or the Original
		''' version of the values.
		''' </summary>
		Public Event contactRowDeleted As contactRowChangeEventHandler

		''' <summary>
		''' This is the constructor the DataSet schema uses. It is the only path here that builds
		''' the columns.
		''' </summary>
		Friend Sub New()
			' "contact" is the table name and the XML element name. ReadXml matches it, inside the
			' DataSet's namespace, against the elements it reads.
			MyBase.New("contact")
			' The columns must exist before the DataSet builds its foreign keys and relations.
			' Those read contact_IdColumn, which would still be Nothing if InitClass had not run
			' here.
			Me.InitClass
		End Sub

		''' <summary>
		''' Takes only the name from the given table. No columns, constraints or column fields are
		''' created, so contact_IdColumn returns Nothing on this instance until columns are added
		''' and InitVars runs.
		''' </summary>
		Friend Sub New(ByVal table As DataTable)
			MyBase.New(table.TableName)
		End Sub

		''' <summary>
		''' Exposes the hidden key column so the DataSet schema code can pass it as the parent
		''' column of every child link. Friend keeps it inside the assembly.
		''' </summary>
		Friend ReadOnly Property contact_IdColumn() As DataColumn
			Get
				' Returns whatever the field last held. That is the column InitClass created, the
				' column InitVars found, or Nothing.
				Return Me.columncontact_Id
			End Get
		End Property

		''' <summary>
		''' Re-binds every column field by name to the column objects currently in Columns. The
		''' string indexer returns Nothing for a name it cannot find, so a renamed or absent column
		''' quietly leaves its field Nothing instead of throwing. Each string here must therefore
		''' match the name used in InitClass.
		''' </summary>
		Friend Sub InitVars()
			Me.columncontactid = MyBase.Columns("contactid")
			Me.columnowningbusinessunit = MyBase.Columns("owningbusinessunit")
			Me.columnparticipatesinworkflow = MyBase.Columns("participatesinworkflow")
			Me.columnfirstname = MyBase.Columns("firstname")
			Me.columnlastname = MyBase.Columns("lastname")
			Me.columnfullname = MyBase.Columns("fullname")
			Me.columnyomifullname = MyBase.Columns("yomifullname")
			Me.columndescription = MyBase.Columns("description")
			Me.columntelephone2 = MyBase.Columns("telephone2")
			Me.columnaddress1_addressid = MyBase.Columns("address1_addressid")
			Me.columnaddress1_line1 = MyBase.Columns("address1_line1")
			Me.columnaddress1_line2 = MyBase.Columns("address1_line2")
			Me.columnaddress1_city = MyBase.Columns("address1_city")
			Me.columnaddress1_postalcode = MyBase.Columns("address1_postalcode")
			Me.columnaddress2_addressid = MyBase.Columns("address2_addressid")
			Me.columnCFIAcresowned = MyBase.Columns("CFIAcresowned")
			Me.columnCFSCIFnumber = MyBase.Columns("CFSCIFnumber")
			Me.columnCFSSSN = MyBase.Columns("CFSSSN")
			Me.columnCFSyearbeganfarm = MyBase.Columns("CFSyearbeganfarm")
			Me.columnCFShqcounty = MyBase.Columns("CFShqcounty")
			' The lookups are by name, so their order does not matter. Only the spelling must
			' agree with InitClass.
			Me.columncontact_Id = MyBase.Columns("contact_Id")
		End Sub

		''' <summary>
		''' Adds the columns in a fixed order, and that order sets their ordinals: contactid becomes
		''' index 0 and contact_Id, added last, becomes index 20. Any code that reads a contact row
		''' by position depends on this order.
		''' </summary>
		Private Sub InitClass()
			' Passing Nothing as the expression makes this a plain stored column rather than a
			' computed one. MappingType.Element makes WriteXml write each value as a child element
			' of the contact element, and ReadXml leaves DBNull when that element is absent.
			Me.columncontactid = New DataColumn("contactid", GetType(String), Nothing, MappingType.Element)
			MyBase.Columns.Add(Me.columncontactid)
			Me.columnowningbusinessunit = New DataColumn("owningbusinessunit", GetType(String), Nothing, MappingType.Element)
			MyBase.Columns.Add(Me.columnowningbusinessunit)
			Me.columnparticipatesinworkflow = New DataColumn("participatesinworkflow", GetType(String), Nothing, MappingType.Element)
			MyBase.Columns.Add(Me.columnparticipatesinworkflow)
			' The string lookups the example program makes on a contact row resolve against this
			' name and lastname.
			Me.columnfirstname = New DataColumn("firstname", GetType(String), Nothing, MappingType.Element)
			MyBase.Columns.Add(Me.columnfirstname)
			Me.columnlastname = New DataColumn("lastname", GetType(String), Nothing, MappingType.Element)
			MyBase.Columns.Add(Me.columnlastname)
			' This column has no expression, so nothing recomputes it from the first and last
			' names.
			Me.columnfullname = New DataColumn("fullname", GetType(String), Nothing, MappingType.Element)
			MyBase.Columns.Add(Me.columnfullname)
			Me.columnyomifullname = New DataColumn("yomifullname", GetType(String), Nothing, MappingType.Element)
			MyBase.Columns.Add(Me.columnyomifullname)
			Me.columndescription = New DataColumn("description", GetType(String), Nothing, MappingType.Element)
			MyBase.Columns.Add(Me.columndescription)
			Me.columntelephone2 = New DataColumn("telephone2", GetType(String), Nothing, MappingType.Element)
			MyBase.Columns.Add(Me.columntelephone2)
			' Each address value is a separate plain string element, with no grouping element
			' around the address1 fields in the XML.
			Me.columnaddress1_addressid = New DataColumn("address1_addressid", GetType(String), Nothing, MappingType.Element)
			MyBase.Columns.Add(Me.columnaddress1_addressid)
			Me.columnaddress1_line1 = New DataColumn("address1_line1", GetType(String), Nothing, MappingType.Element)
			MyBase.Columns.Add(Me.columnaddress1_line1)
			Me.columnaddress1_line2 = New DataColumn("address1_line2", GetType(String), Nothing, MappingType.Element)
			MyBase.Columns.Add(Me.columnaddress1_line2)
			Me.columnaddress1_city = New DataColumn("address1_city", GetType(String), Nothing, MappingType.Element)
			MyBase.Columns.Add(Me.columnaddress1_city)
			Me.columnaddress1_postalcode = New DataColumn("address1_postalcode", GetType(String), Nothing, MappingType.Element)
			MyBase.Columns.Add(Me.columnaddress1_postalcode)
			Me.columnaddress2_addressid = New DataColumn("address2_addressid", GetType(String), Nothing, MappingType.Element)
			MyBase.Columns.Add(Me.columnaddress2_addressid)
			Me.columnCFIAcresowned = New DataColumn("CFIAcresowned", GetType(String), Nothing, MappingType.Element)
			MyBase.Columns.Add(Me.columnCFIAcresowned)
			Me.columnCFSCIFnumber = New DataColumn("CFSCIFnumber", GetType(String), Nothing, MappingType.Element)
			MyBase.Columns.Add(Me.columnCFSCIFnumber)
			' This is stored as plain text in an ordinary Element column. It is written out in
			' full by WriteXml like every other column here.
			Me.columnCFSSSN = New DataColumn("CFSSSN", GetType(String), Nothing, MappingType.Element)
			MyBase.Columns.Add(Me.columnCFSSSN)
			Me.columnCFSyearbeganfarm = New DataColumn("CFSyearbeganfarm", GetType(String), Nothing, MappingType.Element)
			MyBase.Columns.Add(Me.columnCFSyearbeganfarm)
			Me.columnCFShqcounty = New DataColumn("CFShqcounty", GetType(String), Nothing, MappingType.Element)
			MyBase.Columns.Add(Me.columnCFShqcounty)
			' Hidden keeps the key out of WriteXml output as either an element or an attribute.
			' The link between a contact and its children then survives in XML only through
			' element nesting.
			Me.columncontact_Id = New DataColumn("contact_Id", GetType(Integer), Nothing, MappingType.Hidden)
			MyBase.Columns.Add(Me.columncontact_Id)
			' The final True makes this the table's primary key, so Rows.Find on a contact_Id
			' value locates a single contact. While the DataSet keeps EnforceConstraints False,
			' the constraint is stored but not checked. Duplicate ids can then be loaded, and
			' switching enforcement on afterwards throws ConstraintException.
			Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columncontact_Id}, True))
			' With the default seed of 0 and step of 1, new rows are numbered 0, 1, 2 in insertion
			' order. If a row is given 10 explicitly, the next generated value moves past it to
			' 11.
			Me.columncontact_Id.AutoIncrement = True
			' AutoIncrement fills this column on every new row, so a null only reaches this rule
			' when code assigns DBNull itself.
			Me.columncontact_Id.AllowDBNull = False
			' This marks the same single column as unique that the primary key constraint above
			' already covers.
			Me.columncontact_Id.Unique = True
		End Sub

		''' <summary>
		''' The base table calls this factory for every row it builds, through NewRow and while
		''' loading data such as ReadXml. Every row in this table is therefore a contactRow, and the
		''' casts in the event overrides below rely on that.
		''' </summary>
		Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
			Return New contactRow(builder)
		End Function

		''' <summary>
		''' Tells the base table which row class to use when it allocates typed row arrays, such as
		''' the array Select returns.
		''' </summary>
		Protected Overrides Function GetRowType() As Global.System.Type
			Return GetType(contactRow)
		End Function

		''' <summary>
		''' The base call runs first, so handlers of the general RowChanged event fire before
		''' contactRowChanged. If one of those handlers throws, the typed event is never raised.
		''' </summary>
		Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowChanged(e)
			' e.Action distinguishes Add, Change, Commit, Rollback and the other actions. During
			' ReadXml, for example, each loaded contact arrives with Add.
			RaiseEvent contactRowChanged(Me, New contactRowChangeEvent(CType(e.Row, contactRow), e.Action))
		End Sub

		''' <summary>
		''' Runs before the proposed values are committed. An exception thrown by a handler of
		''' either event propagates out of the edit or add that triggered it.
		''' </summary>
		Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowChanging(e)
			RaiseEvent contactRowChanging(Me, New contactRowChangeEvent(CType(e.Row, contactRow), e.Action))
		End Sub

		''' <summary>
		''' Follows the same base-first order as the other overrides. By now the row's RowState is
		''' Deleted.
		''' </summary>
		Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowDeleted(e)
			RaiseEvent contactRowDeleted(Me, New contactRowChangeEvent(CType(e.Row, contactRow), e.Action))
		End Sub

		''' <summary>
		''' Fires while the row is still intact. A handler that throws here propagates out of the
		''' Delete call that triggered it.
		''' </summary>
		Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowDeleting(e)
			RaiseEvent contactRowDeleting(Me, New contactRowChangeEvent(CType(e.Row, contactRow), e.Action))
		End Sub
	End Class

	''' <summary>
	''' Typed row with no column accessors, so values are read through the base indexer by name or
	''' position, as in contact("firstname").
	''' </summary>
	Public Class contactRow
		Inherits DataRow

		''' <summary>
		''' The Friend constructor means rows are created only inside this assembly, through
		''' NewRowFromBuilder. Outside callers obtain rows from the table's NewRow.
		''' </summary>
		Friend Sub New(ByVal rb As DataRowBuilder)
			MyBase.New(rb)
		End Sub
	End Class

	''' <summary>
	''' Immutable pair of a typed row and an action. Both fields are set once in the constructor and
	''' are only read afterwards.
	''' </summary>
	Public Class contactRowChangeEvent
		Inherits EventArgs

		Private eventRow As contactRow

		Private eventAction As DataRowAction

		''' <summary>
		''' The row and action are stored exactly as passed, and the table overrides always pass
		''' e.Row cast to contactRow. Nothing here checks for Nothing.
		''' </summary>
		Public Sub New(ByVal row As contactRow, ByVal action As DataRowAction)
			MyBase.New
			Me.eventRow = row
			Me.eventAction = action
		End Sub

		''' <summary>
		''' This is the same row object the table holds, not a snapshot. Reading it later shows its
		''' values at the time of the read, not at the time of the event.
		''' </summary>
		Public ReadOnly Property Row() As contactRow
			Get
				Return Me.eventRow
			End Get
		End Property

		''' <summary>
		''' Use this to tell, for example, an Add during loading from a Change made by later edits.
		''' </summary>
		Public ReadOnly Property Action() As DataRowAction
			Get
				Return Me.eventAction
			End Get
		End Property
	End Class


	''' <summary>
	''' Child table that holds one text value per row plus the hidden link to its contact. In XML
	''' each row is a preferredcontactmethodcode element nested inside its contact. A contact may
	''' hold several such elements, and each becomes its own row; nothing limits a contact to one.
	''' </summary>
	Public Class preferredcontactmethodcodeDataTable
		Inherits DataTable

		''' <summary>
		''' A table may have only one SimpleContent column and no Element columns next to it. Adding
		''' a second text column here would therefore have to be an attribute or hidden column.
		''' </summary>
		Private columnpreferredcontactmethodcode_Text As DataColumn

		Private columncontact_Id As DataColumn

		''' <summary>
		''' Same pattern as the contact events: raised after the general RowChanging handlers, with
		''' the row cast to preferredcontactmethodcodeRow.
		''' </summary>
		Public Event preferredcontactmethodcodeRowChanging As preferredcontactmethodcodeRowChangeEventHandler

		Public Event preferredcontactmethodcodeRowChanged As preferredcontactmethodcodeRowChangeEventHandler

		Public Event preferredcontactmethodcodeRowDeleting As preferredcontactmethodcodeRowChangeEventHandler

		Public Event preferredcontactmethodcodeRowDeleted As preferredcontactmethodcodeRowChangeEventHandler

		''' <summary>
		''' The DataSet schema creates this table through this constructor before linking it to
		''' contact.
		''' </summary>
		Friend Sub New()
			MyBase.New("preferredcontactmethodcode")
			Me.InitClass
		End Sub

		''' <summary>
		''' Used by CreateInstance below. Only the name is copied, and the column fields stay
		''' Nothing until InitVars runs.
		''' </summary>
		Friend Sub New(ByVal table As DataTable)
			MyBase.New(table.TableName)
		End Sub

		''' <summary>
		''' Gives the schema code the child side of the contact link. It is passed as the child
		''' column of both the foreign key and the relation.
		''' </summary>
		Friend ReadOnly Property contact_IdColumn() As DataColumn
			Get
				Return Me.columncontact_Id
			End Get
		End Property

		''' <summary>
		''' DataTable.Clone and Copy call CreateInstance to get an empty table of the right typed
		''' class and then copy the schema into it. Returning this subclass keeps the typed row
		''' factory and events on the clone.
		''' </summary>
		Protected Overrides Function CreateInstance() As DataTable
			Return New preferredcontactmethodcodeDataTable(Me)
		End Function

		''' <summary>
		''' Re-points both fields at the columns now present, found by name. A clone needs this
		''' before its contact_IdColumn returns anything other than Nothing.
		''' </summary>
		Friend Sub InitVars()
			Me.columnpreferredcontactmethodcode_Text = MyBase.Columns("preferredcontactmethodcode_Text")
			Me.columncontact_Id = MyBase.Columns("contact_Id")
		End Sub

		Private Sub InitClass()
			' SimpleContent makes the value the element's own text, for example a text value
			' between <preferredcontactmethodcode> tags. Because this column is added first it has
			' ordinal 0, which is what the example program prints with field(0).
			Me.columnpreferredcontactmethodcode_Text = New DataColumn("preferredcontactmethodcode_Text", GetType(String), Nothing, MappingType.SimpleContent)
			MyBase.Columns.Add(Me.columnpreferredcontactmethodcode_Text)
			' This column has no AutoIncrement. It takes its value from the enclosing contact when
			' nested XML is read, or from whatever the caller assigns. With constraints not
			' enforced, a value that matches no contact is still accepted.
			Me.columncontact_Id = New DataColumn("contact_Id", GetType(Integer), Nothing, MappingType.Hidden)
			MyBase.Columns.Add(Me.columncontact_Id)
		End Sub

		''' <summary>
		''' Every row created by this table is a preferredcontactmethodcodeRow, which keeps the
		''' casts in the event overrides valid.
		''' </summary>
		Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
			Return New preferredcontactmethodcodeRow(builder)
		End Function

		Protected Overrides Function GetRowType() As Global.System.Type
			Return GetType(preferredcontactmethodcodeRow)
		End Function

		''' <summary>
		''' When a contact's key change cascades here, the child rows that are rewritten raise this
		''' event with a Change action.
		''' </summary>
		Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowChanged(e)
			RaiseEvent preferredcontactmethodcodeRowChanged(Me, New preferredcontactmethodcodeRowChangeEvent(CType(e.Row, preferredcontactmethodcodeRow), e.Action))
		End Sub

		Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowChanging(e)
			RaiseEvent preferredcontactmethodcodeRowChanging(Me, New preferredcontactmethodcodeRowChangeEvent(CType(e.Row, preferredcontactmethodcodeRow), e.Action))
		End Sub

		''' <summary>
		''' A cascaded delete from contact removes the matching child rows here as well, and each
		''' removed row raises this event.
		''' </summary>
		Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowDeleted(e)
			RaiseEvent preferredcontactmethodcodeRowDeleted(Me, New preferredcontactmethodcodeRowChangeEvent(CType(e.Row, preferredcontactmethodcodeRow), e.Action))
		End Sub

		Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowDeleting(e)
			RaiseEvent preferredcontactmethodcodeRowDeleting(Me, New preferredcontactmethodcodeRowChangeEvent(CType(e.Row, preferredcontactmethodcodeRow), e.Action))
		End Sub
	End Class

	''' <summary>
	''' No accessors are declared, so the text is read as row(0) or
	''' row("preferredcontactmethodcode_Text").
	''' </summary>
	Public Class preferredcontactmethodcodeRow
		Inherits DataRow

		Friend Sub New(ByVal rb As DataRowBuilder)
			MyBase.New(rb)
		End Sub
	End Class

	''' <summary>
	''' Arguments for the four typed events of this table. They are set in the constructor and then
	''' read only.
	''' </summary>
	Public Class preferredcontactmethodcodeRowChangeEvent
		Inherits EventArgs

		Private eventRow As preferredcontactmethodcodeRow

		Private eventAction As DataRowAction

		Public Sub New(ByVal row As preferredcontactmethodcodeRow, ByVal action As DataRowAction)
			MyBase.New
			Me.eventRow = row
			Me.eventAction = action
		End Sub

		Public ReadOnly Property Row() As preferredcontactmethodcodeRow
			Get
				Return Me.eventRow
			End Get
		End Property

		Public ReadOnly Property Action() As DataRowAction
			Get
				Return Me.eventAction
			End Get
		End Property
	End Class


	''' <summary>
	''' Child table with the same shape as the others: one text column and one hidden link. Its rows
	''' are created by the base DataTable as plain DataRow objects, and it raises only the base row
	''' events, so handlers must use RowChanged and the other general events.
	''' </summary>
	Public Class birthdateDataTable
		Inherits DataTable

		''' <summary>
		''' The value is kept as the text read from XML, not parsed into a date. A value such as
		''' "1990-02-03" is stored exactly as written, and sorting compares it as text.
		''' </summary>
		Private columnbirthdate_Text As DataColumn

		Private columncontact_Id As DataColumn

		''' <summary>
		''' Built by the DataSet schema with its columns before the birthdate foreign key and
		''' relation refer to contact_IdColumn.
		''' </summary>
		Friend Sub New()
			MyBase.New("birthdate")
			Me.InitClass
		End Sub

		''' <summary>
		''' Only the name is taken from the given table, so the new table starts with no columns
		''' until Clone adds them.
		''' </summary>
		Friend Sub New(ByVal table As DataTable)
			MyBase.New(table.TableName)
		End Sub

		Friend ReadOnly Property contact_IdColumn() As DataColumn
			Get
				Return Me.columncontact_Id
			End Get
		End Property

		''' <summary>
		''' Clone and Copy produce a birthdateDataTable through this method, so the contact_IdColumn
		''' property still exists on the copy.
		''' </summary>
		Protected Overrides Function CreateInstance() As DataTable
			Return New birthdateDataTable(Me)
		End Function

		''' <summary>
		''' The field names differ from the other child tables only in their text column. The hidden
		''' key keeps the same "contact_Id" name in every table.
		''' </summary>
		Friend Sub InitVars()
			Me.columnbirthdate_Text = MyBase.Columns("birthdate_Text")
			Me.columncontact_Id = MyBase.Columns("contact_Id")
		End Sub

		Private Sub InitClass()
			' SimpleContent at ordinal 0. If another column were added before this one, positional
			' reads such as field(0) would return that column instead.
			Me.columnbirthdate_Text = New DataColumn("birthdate_Text", GetType(String), Nothing, MappingType.SimpleContent)
			MyBase.Columns.Add(Me.columnbirthdate_Text)
			' Hidden and Integer, the same as the contact key it mirrors. A mismatched type would
			' make the foreign key and relation constructors throw.
			Me.columncontact_Id = New DataColumn("contact_Id", GetType(Integer), Nothing, MappingType.Hidden)
			MyBase.Columns.Add(Me.columncontact_Id)
		End Sub
	End Class


	''' <summary>
	''' Typed child table with its own row class and change events. Because the foreign key uses
	''' AcceptRejectRule None, accepting or rejecting changes on a contact leaves this table's
	''' pending changes as they are.
	''' </summary>
	Public Class gendercodeDataTable
		Inherits DataTable

		''' <summary>
		''' Holds the element's text exactly as read. No list of allowed values is enforced.
		''' </summary>
		Private columngendercode_Text As DataColumn

		Private columncontact_Id As DataColumn

		''' <summary>
		''' Raised after the general RowChanging handlers, with the row cast to gendercodeRow.
		''' </summary>
		Public Event gendercodeRowChanging As gendercodeRowChangeEventHandler

		Public Event gendercodeRowChanged As gendercodeRowChangeEventHandler

		Public Event gendercodeRowDeleting As gendercodeRowChangeEventHandler

		Public Event gendercodeRowDeleted As gendercodeRowChangeEventHandler

		''' <summary>
		''' Created only through the DataSet schema, which adds it to Tables before any constraint
		''' refers to it.
		''' </summary>
		Friend Sub New()
			MyBase.New("gendercode")
			Me.InitClass
		End Sub

		''' <summary>
		''' Supports cloning through CreateInstance. The instance begins without columns.
		''' </summary>
		Friend Sub New(ByVal table As DataTable)
			MyBase.New(table.TableName)
		End Sub

		''' <summary>
		''' Friend accessor used by the schema code for the child end of the gendercode link.
		''' </summary>
		Friend ReadOnly Property contact_IdColumn() As DataColumn
			Get
				Return Me.columncontact_Id
			End Get
		End Property

		''' <summary>
		''' Returning the typed class keeps NewRowFromBuilder, and so the row casts, working on
		''' cloned tables.
		''' </summary>
		Protected Overrides Function CreateInstance() As DataTable
			Return New gendercodeDataTable(Me)
		End Function

		''' <summary>
		''' Both lookups return Nothing if a column with that name has been removed. Callers of
		''' contact_IdColumn would then receive Nothing.
		''' </summary>
		Friend Sub InitVars()
			Me.columngendercode_Text = MyBase.Columns("gendercode_Text")
			Me.columncontact_Id = MyBase.Columns("contact_Id")
		End Sub

		Private Sub InitClass()
			' Text content of each gendercode element nested inside a contact element.
			Me.columngendercode_Text = New DataColumn("gendercode_Text", GetType(String), Nothing, MappingType.SimpleContent)
			MyBase.Columns.Add(Me.columngendercode_Text)
			' Filled from the enclosing contact when nested XML is loaded. Code that adds rows by
			' hand must set it to the parent's contact_Id for GetChildRows to find them.
			Me.columncontact_Id = New DataColumn("contact_Id", GetType(Integer), Nothing, MappingType.Hidden)
			MyBase.Columns.Add(Me.columncontact_Id)
		End Sub

		''' <summary>
		''' Gives every row in this table the gendercodeRow type.
		''' </summary>
		Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
			Return New gendercodeRow(builder)
		End Function

		Protected Overrides Function GetRowType() As Global.System.Type
			Return GetType(gendercodeRow)
		End Function

		''' <summary>
		''' Base handlers run first. The cast then succeeds because every row here came from the
		''' factory above.
		''' </summary>
		Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowChanged(e)
			RaiseEvent gendercodeRowChanged(Me, New gendercodeRowChangeEvent(CType(e.Row, gendercodeRow), e.Action))
		End Sub

		Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowChanging(e)
			RaiseEvent gendercodeRowChanging(Me, New gendercodeRowChangeEvent(CType(e.Row, gendercodeRow), e.Action))
		End Sub

		Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowDeleted(e)
			RaiseEvent gendercodeRowDeleted(Me, New gendercodeRowChangeEvent(CType(e.Row, gendercodeRow), e.Action))
		End Sub

		''' <summary>
		''' Lets subscribers inspect a gendercode row before it is removed, including removals
		''' cascaded from a deleted contact.
		''' </summary>
		Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowDeleting(e)
			RaiseEvent gendercodeRowDeleting(Me, New gendercodeRowChangeEvent(CType(e.Row, gendercodeRow), e.Action))
		End Sub
	End Class

	Public Class gendercodeRow
		Inherits DataRow

		Friend Sub New(ByVal rb As DataRowBuilder)
			MyBase.New(rb)
		End Sub
	End Class

	''' <summary>
	''' Arguments carrying a gendercodeRow and the action that triggered the event.
	''' </summary>
	Public Class gendercodeRowChangeEvent
		Inherits EventArgs

		Private eventRow As gendercodeRow

		Private eventAction As DataRowAction

		Public Sub New(ByVal row As gendercodeRow, ByVal action As DataRowAction)
			MyBase.New
			Me.eventRow = row
			Me.eventAction = action
		End Sub

		Public ReadOnly Property Row() As gendercodeRow
			Get
				Return Me.eventRow
			End Get
		End Property

		Public ReadOnly Property Action() As DataRowAction
			Get
				Return Me.eventAction
			End Get
		End Property
	End Class


	''' <summary>
	''' Typed child table with the same layout as gendercode. Its rows follow their contact through
	''' cascaded deletes and key changes, as set by the foreign key in the schema.
	''' </summary>
	Public Class familystatuscodeDataTable
		Inherits DataTable

		''' <summary>
		''' The value is kept as the raw text content of the familystatuscode element.
		''' </summary>
		Private columnfamilystatuscode_Text As DataColumn

		Private columncontact_Id As DataColumn

		''' <summary>
		''' Typed changing event, raised with the row already cast to familystatuscodeRow.
		''' </summary>
		Public Event familystatuscodeRowChanging As familystatuscodeRowChangeEventHandler

		Public Event familystatuscodeRowChanged As familystatuscodeRowChangeEventHandler

		Public Event familystatuscodeRowDeleting As familystatuscodeRowChangeEventHandler

		Public Event familystatuscodeRowDeleted As familystatuscodeRowChangeEventHandler

		''' <summary>
		''' The name passed here is the one XML elements must use to land in this table.
		''' </summary>
		Friend Sub New()
			MyBase.New("familystatuscode")
			Me.InitClass
		End Sub

		Friend Sub New(ByVal table As DataTable)
			MyBase.New(table.TableName)
		End Sub

		Friend ReadOnly Property contact_IdColumn() As DataColumn
			Get
				Return Me.columncontact_Id
			End Get
		End Property

		''' <summary>
		''' Makes Clone return a familystatuscodeDataTable rather than a plain DataTable.
		''' </summary>
		Protected Overrides Function CreateInstance() As DataTable
			Return New familystatuscodeDataTable(Me)
		End Function

		''' <summary>
		''' Re-binds both fields by name. Nothing is assigned for a column that has been removed.
		''' </summary>
		Friend Sub InitVars()
			Me.columnfamilystatuscode_Text = MyBase.Columns("familystatuscode_Text")
			Me.columncontact_Id = MyBase.Columns("contact_Id")
		End Sub

		Private Sub InitClass()
			' Ordinal 0 and SimpleContent, the same as every other child table, so printing
			' field(0) for any child row shows its text.
			Me.columnfamilystatuscode_Text = New DataColumn("familystatuscode_Text", GetType(String), Nothing, MappingType.SimpleContent)
			MyBase.Columns.Add(Me.columnfamilystatuscode_Text)
			' Hidden, so this value never appears in the written XML, and nesting inside a contact
			' element carries the link instead.
			Me.columncontact_Id = New DataColumn("contact_Id", GetType(Integer), Nothing, MappingType.Hidden)
			MyBase.Columns.Add(Me.columncontact_Id)
		End Sub

		''' <summary>
		''' Ensures each row is a familystatuscodeRow.
		''' </summary>
		Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
			Return New familystatuscodeRow(builder)
		End Function

		Protected Overrides Function GetRowType() As Global.System.Type
			Return GetType(familystatuscodeRow)
		End Function

		Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowChanged(e)
			RaiseEvent familystatuscodeRowChanged(Me, New familystatuscodeRowChangeEvent(CType(e.Row, familystatuscodeRow), e.Action))
		End Sub

		Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowChanging(e)
			RaiseEvent familystatuscodeRowChanging(Me, New familystatuscodeRowChangeEvent(CType(e.Row, familystatuscodeRow), e.Action))
		End Sub

		''' <summary>
		''' Fires once for each row deleted, including each row removed by a cascade from contact.
		''' Deleting one contact with two familystatuscode rows raises it twice.
		''' </summary>
		Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowDeleted(e)
			RaiseEvent familystatuscodeRowDeleted(Me, New familystatuscodeRowChangeEvent(CType(e.Row, familystatuscodeRow), e.Action))
		End Sub

		Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowDeleting(e)
			RaiseEvent familystatuscodeRowDeleting(Me, New familystatuscodeRowChangeEvent(CType(e.Row, familystatuscodeRow), e.Action))
		End Sub
	End Class

	Public Class familystatuscodeRow
		Inherits DataRow

		Friend Sub New(ByVal rb As DataRowBuilder)
			MyBase.New(rb)
		End Sub
	End Class

	''' <summary>
	''' Arguments object that binds the row to its DataRowAction for the typed events.
	''' </summary>
	Public Class familystatuscodeRowChangeEvent
		Inherits EventArgs

		Private eventRow As familystatuscodeRow

		Private eventAction As DataRowAction

		Public Sub New(ByVal row As familystatuscodeRow, ByVal action As DataRowAction)
			MyBase.New
			Me.eventRow = row
			Me.eventAction = action
		End Sub

		Public ReadOnly Property Row() As familystatuscodeRow
			Get
				Return Me.eventRow
			End Get
		End Property

		Public ReadOnly Property Action() As DataRowAction
			Get
				Return Me.eventAction
			End Get
		End Property
	End Class


	''' <summary>
	''' Typed child table for donotphone values, linked to contact by contact_Id with cascading
	''' delete and update.
	''' </summary>
	Public Class donotphoneDataTable
		Inherits DataTable

		''' <summary>
		''' Stored as text, not as Boolean. Values such as "true" and "1" remain distinct. Because
		''' the DataSet ignores case, "True" and "true" compare equal in Select filters.
		''' </summary>
		Private columndonotphone_Text As DataColumn

		Private columncontact_Id As DataColumn

		''' <summary>
		''' Typed changing event for this table, raised after the general event.
		''' </summary>
		Public Event donotphoneRowChanging As donotphoneRowChangeEventHandler

		Public Event donotphoneRowChanged As donotphoneRowChangeEventHandler

		Public Event donotphoneRowDeleting As donotphoneRowChangeEventHandler

		Public Event donotphoneRowDeleted As donotphoneRowChangeEventHandler

		Friend Sub New()
			MyBase.New("donotphone")
			Me.InitClass
		End Sub

		''' <summary>
		''' Only the table name is carried over. Clone copies the columns afterwards.
		''' </summary>
		Friend Sub New(ByVal table As DataTable)
			MyBase.New(table.TableName)
		End Sub

		Friend ReadOnly Property contact_IdColumn() As DataColumn
			Get
				Return Me.columncontact_Id
			End Get
		End Property

		''' <summary>
		''' Clone and Copy rely on this method to keep the typed table class.
		''' </summary>
		Protected Overrides Function CreateInstance() As DataTable
			Return New donotphoneDataTable(Me)
		End Function

		''' <summary>
		''' Re-reads the two columns by name. The names must match those in InitClass exactly.
		''' </summary>
		Friend Sub InitVars()
			Me.columndonotphone_Text = MyBase.Columns("donotphone_Text")
			Me.columncontact_Id = MyBase.Columns("contact_Id")
		End Sub

		Private Sub InitClass()
			' The value becomes the text of a donotphone element inside its contact element.
			Me.columndonotphone_Text = New DataColumn("donotphone_Text", GetType(String), Nothing, MappingType.SimpleContent)
			MyBase.Columns.Add(Me.columndonotphone_Text)
			' Receives the parent's key when nested XML is read. Hand-built rows must set it
			' themselves.
			Me.columncontact_Id = New DataColumn("contact_Id", GetType(Integer), Nothing, MappingType.Hidden)
			MyBase.Columns.Add(Me.columncontact_Id)
		End Sub

		''' <summary>
		''' Typed row factory. The event casts below depend on it.
		''' </summary>
		Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
			Return New donotphoneRow(builder)
		End Function

		Protected Overrides Function GetRowType() As Global.System.Type
			Return GetType(donotphoneRow)
		End Function

		Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowChanged(e)
			RaiseEvent donotphoneRowChanged(Me, New donotphoneRowChangeEvent(CType(e.Row, donotphoneRow), e.Action))
		End Sub

		Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowChanging(e)
			RaiseEvent donotphoneRowChanging(Me, New donotphoneRowChangeEvent(CType(e.Row, donotphoneRow), e.Action))
		End Sub

		''' <summary>
		''' Raised with the deleted donotphone row, whether it was deleted directly or through a
		''' contact delete.
		''' </summary>
		Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowDeleted(e)
			RaiseEvent donotphoneRowDeleted(Me, New donotphoneRowChangeEvent(CType(e.Row, donotphoneRow), e.Action))
		End Sub

		Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowDeleting(e)
			RaiseEvent donotphoneRowDeleting(Me, New donotphoneRowChangeEvent(CType(e.Row, donotphoneRow), e.Action))
		End Sub
	End Class

	''' <summary>
	''' Row class with no members of its own beyond the constructor.
	''' </summary>
	Public Class donotphoneRow
		Inherits DataRow

		Friend Sub New(ByVal rb As DataRowBuilder)
			MyBase.New(rb)
		End Sub
	End Class

	''' <summary>
	''' Carries the row and action for the donotphone events.
	''' </summary>
	Public Class donotphoneRowChangeEvent
		Inherits EventArgs

		Private eventRow As donotphoneRow

		Private eventAction As DataRowAction

		Public Sub New(ByVal row As donotphoneRow, ByVal action As DataRowAction)
			MyBase.New
			Me.eventRow = row
			Me.eventAction = action
		End Sub

		Public ReadOnly Property Row() As donotphoneRow
			Get
				Return Me.eventRow
			End Get
		End Property

		Public ReadOnly Property Action() As DataRowAction
			Get
				Return Me.eventAction
			End Get
		End Property
	End Class


	''' <summary>
	''' Typed child table for donotfax, with the same columns, link rules and events as donotphone.
	''' </summary>
	Public Class donotfaxDataTable
		Inherits DataTable

		''' <summary>
		''' The value is kept as text exactly as read, with no conversion.
		''' </summary>
		Private columndonotfax_Text As DataColumn

		Private columncontact_Id As DataColumn

		''' <summary>
		''' Typed changing event carrying a donotfaxRow.
		''' </summary>
		Public Event donotfaxRowChanging As donotfaxRowChangeEventHandler

		Public Event donotfaxRowChanged As donotfaxRowChangeEventHandler

		Public Event donotfaxRowDeleting As donotfaxRowChangeEventHandler

		Public Event donotfaxRowDeleted As donotfaxRowChangeEventHandler

		Friend Sub New()
			MyBase.New("donotfax")
			Me.InitClass
		End Sub

		''' <summary>
		''' Clone path: a nameless schema copy is avoided by taking the source table's name.
		''' </summary>
		Friend Sub New(ByVal table As DataTable)
			MyBase.New(table.TableName)
		End Sub

		Friend ReadOnly Property contact_IdColumn() As DataColumn
			Get
				Return Me.columncontact_Id
			End Get
		End Property

		''' <summary>
		''' Lets Clone build a donotfaxDataTable before copying columns into it.
		''' </summary>
		Protected Overrides Function CreateInstance() As DataTable
			Return New donotfaxDataTable(Me)
		End Function

		''' <summary>
		''' Needed on clones before contact_IdColumn returns a column.
		''' </summary>
		Friend Sub InitVars()
			Me.columndonotfax_Text = MyBase.Columns("donotfax_Text")
			Me.columncontact_Id = MyBase.Columns("contact_Id")
		End Sub

		Private Sub InitClass()
			' SimpleContent text column. The table cannot also hold Element columns.
			Me.columndonotfax_Text = New DataColumn("donotfax_Text", GetType(String), Nothing, MappingType.SimpleContent)
			MyBase.Columns.Add(Me.columndonotfax_Text)
			' Hidden link back to the contact row, of the same Integer type as the parent key.
			Me.columncontact_Id = New DataColumn("contact_Id", GetType(Integer), Nothing, MappingType.Hidden)
			MyBase.Columns.Add(Me.columncontact_Id)
		End Sub

		''' <summary>
		''' Rows become donotfaxRow, matching GetRowType below.
		''' </summary>
		Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
			Return New donotfaxRow(builder)
		End Function

		Protected Overrides Function GetRowType() As Global.System.Type
			Return GetType(donotfaxRow)
		End Function

		Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowChanged(e)
			RaiseEvent donotfaxRowChanged(Me, New donotfaxRowChangeEvent(CType(e.Row, donotfaxRow), e.Action))
		End Sub

		Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowChanging(e)
			RaiseEvent donotfaxRowChanging(Me, New donotfaxRowChangeEvent(CType(e.Row, donotfaxRow), e.Action))
		End Sub

		''' <summary>
		''' Base handlers run before this typed deleted event.
		''' </summary>
		Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowDeleted(e)
			RaiseEvent donotfaxRowDeleted(Me, New donotfaxRowChangeEvent(CType(e.Row, donotfaxRow), e.Action))
		End Sub

		Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowDeleting(e)
			RaiseEvent donotfaxRowDeleting(Me, New donotfaxRowChangeEvent(CType(e.Row, donotfaxRow), e.Action))
		End Sub
	End Class

	Public Class donotfaxRow
		Inherits DataRow

		Friend Sub New(ByVal rb As DataRowBuilder)
			MyBase.New(rb)
		End Sub
	End Class

	''' <summary>
	''' Event arguments holding a donotfaxRow and its action.
	''' </summary>
	Public Class donotfaxRowChangeEvent
		Inherits EventArgs

		Private eventRow As donotfaxRow

		Private eventAction As DataRowAction

		Public Sub New(ByVal row As donotfaxRow, ByVal action As DataRowAction)
			MyBase.New
			Me.eventRow = row
			Me.eventAction = action
		End Sub

		Public ReadOnly Property Row() As donotfaxRow
			Get
				Return Me.eventRow
			End Get
		End Property

		Public ReadOnly Property Action() As DataRowAction
			Get
				Return Me.eventAction
			End Get
		End Property
	End Class


	''' <summary>
	''' Typed child table for donotemail values, one per nested element, attached to a contact
	''' through contact_Id.
	''' </summary>
	Public Class donotemailDataTable
		Inherits DataTable

		''' <summary>
		''' The text is stored unchanged. Case is ignored when the DataSet compares values.
		''' </summary>
		Private columndonotemail_Text As DataColumn

		Private columncontact_Id As DataColumn

		''' <summary>
		''' Typed changing event, raised after RowChanging handlers.
		''' </summary>
		Public Event donotemailRowChanging As donotemailRowChangeEventHandler

		Public Event donotemailRowChanged As donotemailRowChangeEventHandler

		Public Event donotemailRowDeleting As donotemailRowChangeEventHandler

		Public Event donotemailRowDeleted As donotemailRowChangeEventHandler

		Friend Sub New()
			MyBase.New("donotemail")
			Me.InitClass
		End Sub

		''' <summary>
		''' Used only from CreateInstance. It starts with no columns.
		''' </summary>
		Friend Sub New(ByVal table As DataTable)
			MyBase.New(table.TableName)
		End Sub

		Friend ReadOnly Property contact_IdColumn() As DataColumn
			Get
				Return Me.columncontact_Id
			End Get
		End Property

		''' <summary>
		''' Keeps Clone typed for this table.
		''' </summary>
		Protected Overrides Function CreateInstance() As DataTable
			Return New donotemailDataTable(Me)
		End Function

		''' <summary>
		''' Restores both column fields from Columns by name.
		''' </summary>
		Friend Sub InitVars()
			Me.columndonotemail_Text = MyBase.Columns("donotemail_Text")
			Me.columncontact_Id = MyBase.Columns("contact_Id")
		End Sub

		Private Sub InitClass()
			' SimpleContent text column at ordinal 0.
			Me.columndonotemail_Text = New DataColumn("donotemail_Text", GetType(String), Nothing, MappingType.SimpleContent)
			MyBase.Columns.Add(Me.columndonotemail_Text)
			' Hidden contact key. With constraints not enforced, a row pointing at a missing
			' contact is kept rather than rejected.
			Me.columncontact_Id = New DataColumn("contact_Id", GetType(Integer), Nothing, MappingType.Hidden)
			MyBase.Columns.Add(Me.columncontact_Id)
		End Sub

		''' <summary>
		''' Every row created here is a donotemailRow.
		''' </summary>
		Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
			Return New donotemailRow(builder)
		End Function

		Protected Overrides Function GetRowType() As Global.System.Type
			Return GetType(donotemailRow)
		End Function

		Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowChanged(e)
			RaiseEvent donotemailRowChanged(Me, New donotemailRowChangeEvent(CType(e.Row, donotemailRow), e.Action))
		End Sub

		Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowChanging(e)
			RaiseEvent donotemailRowChanging(Me, New donotemailRowChangeEvent(CType(e.Row, donotemailRow), e.Action))
		End Sub

		''' <summary>
		''' Typed deleted event, including rows removed by a contact delete that cascades.
		''' </summary>
		Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowDeleted(e)
			RaiseEvent donotemailRowDeleted(Me, New donotemailRowChangeEvent(CType(e.Row, donotemailRow), e.Action))
		End Sub

		Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowDeleting(e)
			RaiseEvent donotemailRowDeleting(Me, New donotemailRowChangeEvent(CType(e.Row, donotemailRow), e.Action))
		End Sub
	End Class

	Public Class donotemailRow
		Inherits DataRow

		Friend Sub New(ByVal rb As DataRowBuilder)
			MyBase.New(rb)
		End Sub
	End Class

	''' <summary>
	''' Arguments for the donotemail events.
	''' </summary>
	Public Class donotemailRowChangeEvent
		Inherits EventArgs

		Private eventRow As donotemailRow

		Private eventAction As DataRowAction

		Public Sub New(ByVal row As donotemailRow, ByVal action As DataRowAction)
			MyBase.New
			Me.eventRow = row
			Me.eventAction = action
		End Sub

		Public ReadOnly Property Row() As donotemailRow
			Get
				Return Me.eventRow
			End Get
		End Property

		Public ReadOnly Property Action() As DataRowAction
			Get
				Return Me.eventAction
			End Get
		End Property
	End Class


	''' <summary>
	''' Typed child table for donotpostalmail. If a contact's contact_Id changes from 5 to 7, rows
	''' here holding 5 are rewritten to 7 by the cascading update rule.
	''' </summary>
	Public Class donotpostalmailDataTable
		Inherits DataTable

		''' <summary>
		''' The element's text is stored as is.
		''' </summary>
		Private columndonotpostalmail_Text As DataColumn

		Private columncontact_Id As DataColumn

		''' <summary>
		''' Typed changing event. It also fires when a cascaded key update edits a row here.
		''' </summary>
		Public Event donotpostalmailRowChanging As donotpostalmailRowChangeEventHandler

		Public Event donotpostalmailRowChanged As donotpostalmailRowChangeEventHandler

		Public Event donotpostalmailRowDeleting As donotpostalmailRowChangeEventHandler

		Public Event donotpostalmailRowDeleted As donotpostalmailRowChangeEventHandler

		Friend Sub New()
			MyBase.New("donotpostalmail")
			Me.InitClass
		End Sub

		''' <summary>
		''' Table-only constructor for clones.
		''' </summary>
		Friend Sub New(ByVal table As DataTable)
			MyBase.New(table.TableName)
		End Sub

		Friend ReadOnly Property contact_IdColumn() As DataColumn
			Get
				Return Me.columncontact_Id
			End Get
		End Property

		''' <summary>
		''' Clone returns this typed class, so the row casts still hold.
		''' </summary>
		Protected Overrides Function CreateInstance() As DataTable
			Return New donotpostalmailDataTable(Me)
		End Function

		''' <summary>
		''' A lookup of a name not in Columns leaves the field Nothing.
		''' </summary>
		Friend Sub InitVars()
			Me.columndonotpostalmail_Text = MyBase.Columns("donotpostalmail_Text")
			Me.columncontact_Id = MyBase.Columns("contact_Id")
		End Sub

		Private Sub InitClass()
			' The text content of a donotpostalmail element is stored in this column.
			Me.columndonotpostalmail_Text = New DataColumn("donotpostalmail_Text", GetType(String), Nothing, MappingType.SimpleContent)
			MyBase.Columns.Add(Me.columndonotpostalmail_Text)
			' This is the column the cascading update rewrites when the parent key changes.
			Me.columncontact_Id = New DataColumn("contact_Id", GetType(Integer), Nothing, MappingType.Hidden)
			MyBase.Columns.Add(Me.columncontact_Id)
		End Sub

		''' <summary>
		''' Typed row factory for donotpostalmail.
		''' </summary>
		Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
			Return New donotpostalmailRow(builder)
		End Function

		Protected Overrides Function GetRowType() As Global.System.Type
			Return GetType(donotpostalmailRow)
		End Function

		''' <summary>
		''' In the 5-to-7 example, each rewritten row arrives here with a Change action.
		''' </summary>
		Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowChanged(e)
			RaiseEvent donotpostalmailRowChanged(Me, New donotpostalmailRowChangeEvent(CType(e.Row, donotpostalmailRow), e.Action))
		End Sub

		Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowChanging(e)
			RaiseEvent donotpostalmailRowChanging(Me, New donotpostalmailRowChangeEvent(CType(e.Row, donotpostalmailRow), e.Action))
		End Sub

		Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowDeleted(e)
			RaiseEvent donotpostalmailRowDeleted(Me, New donotpostalmailRowChangeEvent(CType(e.Row, donotpostalmailRow), e.Action))
		End Sub

		Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowDeleting(e)
			RaiseEvent donotpostalmailRowDeleting(Me, New donotpostalmailRowChangeEvent(CType(e.Row, donotpostalmailRow), e.Action))
		End Sub
	End Class

	Public Class donotpostalmailRow
		Inherits DataRow

		Friend Sub New(ByVal rb As DataRowBuilder)
			MyBase.New(rb)
		End Sub
	End Class

	''' <summary>
	''' Arguments for donotpostalmail events.
	''' </summary>
	Public Class donotpostalmailRowChangeEvent
		Inherits EventArgs

		Private eventRow As donotpostalmailRow

		Private eventAction As DataRowAction

		Public Sub New(ByVal row As donotpostalmailRow, ByVal action As DataRowAction)
			MyBase.New
			Me.eventRow = row
			Me.eventAction = action
		End Sub

		Public ReadOnly Property Row() As donotpostalmailRow
			Get
				Return Me.eventRow
			End Get
		End Property

		Public ReadOnly Property Action() As DataRowAction
			Get
				Return Me.eventAction
			End Get
		End Property
	End Class


	''' <summary>
	''' Typed child table for donotbulkemail, nested under contact.
	''' </summary>
	Public Class donotbulkemailDataTable
		Inherits DataTable

		''' <summary>
		''' Raw text from XML, ordinal 0.
		''' </summary>
		Private columndonotbulkemail_Text As DataColumn

		Private columncontact_Id As DataColumn

		''' <summary>
		''' Typed changing event carrying a donotbulkemailRow.
		''' </summary>
		Public Event donotbulkemailRowChanging As donotbulkemailRowChangeEventHandler

		Public Event donotbulkemailRowChanged As donotbulkemailRowChangeEventHandler

		Public Event donotbulkemailRowDeleting As donotbulkemailRowChangeEventHandler

		Public Event donotbulkemailRowDeleted As donotbulkemailRowChangeEventHandler

		Friend Sub New()
			MyBase.New("donotbulkemail")
			Me.InitClass
		End Sub

		''' <summary>
		''' Takes the name from the source table and nothing else.
		''' </summary>
		Friend Sub New(ByVal table As DataTable)
			MyBase.New(table.TableName)
		End Sub

		Friend ReadOnly Property contact_IdColumn() As DataColumn
			Get
				Return Me.columncontact_Id
			End Get
		End Property

		''' <summary>
		''' CreateInstance override used by Clone and Copy.
		''' </summary>
		Protected Overrides Function CreateInstance() As DataTable
			Return New donotbulkemailDataTable(Me)
		End Function

		''' <summary>
		''' Name-based re-binding of the two column fields.
		''' </summary>
		Friend Sub InitVars()
			Me.columndonotbulkemail_Text = MyBase.Columns("donotbulkemail_Text")
			Me.columncontact_Id = MyBase.Columns("contact_Id")
		End Sub

		Private Sub InitClass()
			' SimpleContent value column.
			Me.columndonotbulkemail_Text = New DataColumn("donotbulkemail_Text", GetType(String), Nothing, MappingType.SimpleContent)
			MyBase.Columns.Add(Me.columndonotbulkemail_Text)
			' Hidden link column. GetChildRows on a contact compares it with the contact's own
			' contact_Id.
			Me.columncontact_Id = New DataColumn("contact_Id", GetType(Integer), Nothing, MappingType.Hidden)
			MyBase.Columns.Add(Me.columncontact_Id)
		End Sub

		''' <summary>
		''' Produces a donotbulkemailRow for every new row.
		''' </summary>
		Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
			Return New donotbulkemailRow(builder)
		End Function

		Protected Overrides Function GetRowType() As Global.System.Type
			Return GetType(donotbulkemailRow)
		End Function

		''' <summary>
		''' During ReadXml each loaded row raises this event with an Add action.
		''' </summary>
		Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowChanged(e)
			RaiseEvent donotbulkemailRowChanged(Me, New donotbulkemailRowChangeEvent(CType(e.Row, donotbulkemailRow), e.Action))
		End Sub

		Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowChanging(e)
			RaiseEvent donotbulkemailRowChanging(Me, New donotbulkemailRowChangeEvent(CType(e.Row, donotbulkemailRow), e.Action))
		End Sub

		Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowDeleted(e)
			RaiseEvent donotbulkemailRowDeleted(Me, New donotbulkemailRowChangeEvent(CType(e.Row, donotbulkemailRow), e.Action))
		End Sub

		Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowDeleting(e)
			RaiseEvent donotbulkemailRowDeleting(Me, New donotbulkemailRowChangeEvent(CType(e.Row, donotbulkemailRow), e.Action))
		End Sub
	End Class

	Public Class donotbulkemailRow
		Inherits DataRow

		Friend Sub New(ByVal rb As DataRowBuilder)
			MyBase.New(rb)
		End Sub
	End Class

	''' <summary>
	''' Event arguments for donotbulkemail rows.
	''' </summary>
	Public Class donotbulkemailRowChangeEvent
		Inherits EventArgs

		Private eventRow As donotbulkemailRow

		Private eventAction As DataRowAction

		Public Sub New(ByVal row As donotbulkemailRow, ByVal action As DataRowAction)
			MyBase.New
			Me.eventRow = row
			Me.eventAction = action
		End Sub

		Public ReadOnly Property Row() As donotbulkemailRow
			Get
				Return Me.eventRow
			End Get
		End Property

		Public ReadOnly Property Action() As DataRowAction
			Get
				Return Me.eventAction
			End Get
		End Property
	End Class


	''' <summary>
	''' Typed child table for donotbulkpostalmail, the last of the typed contact-preference tables,
	''' with the same link rules as the rest.
	''' </summary>
	Public Class donotbulkpostalmailDataTable
		Inherits DataTable

		''' <summary>
		''' Text content column.
		''' </summary>
		Private columndonotbulkpostalmail_Text As DataColumn

		Private columncontact_Id As DataColumn

		''' <summary>
		''' Typed changing event for this table.
		''' </summary>
		Public Event donotbulkpostalmailRowChanging As donotbulkpostalmailRowChangeEventHandler

		Public Event donotbulkpostalmailRowChanged As donotbulkpostalmailRowChangeEventHandler

		Public Event donotbulkpostalmailRowDeleting As donotbulkpostalmailRowChangeEventHandler

		Public Event donotbulkpostalmailRowDeleted As donotbulkpostalmailRowChangeEventHandler

		''' <summary>
		''' The table name must equal the XML element name for ReadXml to route rows here.
		''' </summary>
		Friend Sub New()
			MyBase.New("donotbulkpostalmail")
			Me.InitClass
		End Sub

		Friend Sub New(ByVal table As DataTable)
			MyBase.New(table.TableName)
		End Sub

		Friend ReadOnly Property contact_IdColumn() As DataColumn
			Get
				Return Me.columncontact_Id
			End Get
		End Property

		''' <summary>
		''' Keeps the typed class on Clone.
		''' </summary>
		Protected Overrides Function CreateInstance() As DataTable
			Return New donotbulkpostalmailDataTable(Me)
		End Function

		''' <summary>
		''' Re-reads columns by name after the Columns collection has changed.
		''' </summary>
		Friend Sub InitVars()
			Me.columndonotbulkpostalmail_Text = MyBase.Columns("donotbulkpostalmail_Text")
			Me.columncontact_Id = MyBase.Columns("contact_Id")
		End Sub

		Private Sub InitClass()
			' SimpleContent, the only data column.
			Me.columndonotbulkpostalmail_Text = New DataColumn("donotbulkpostalmail_Text", GetType(String), Nothing, MappingType.SimpleContent)
			MyBase.Columns.Add(Me.columndonotbulkpostalmail_Text)
			' Hidden Integer key that matches contact_Id.
			Me.columncontact_Id = New DataColumn("contact_Id", GetType(Integer), Nothing, MappingType.Hidden)
			MyBase.Columns.Add(Me.columncontact_Id)
		End Sub

		''' <summary>
		''' Factory that makes every row a donotbulkpostalmailRow.
		''' </summary>
		Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
			Return New donotbulkpostalmailRow(builder)
		End Function

		Protected Overrides Function GetRowType() As Global.System.Type
			Return GetType(donotbulkpostalmailRow)
		End Function

		Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowChanged(e)
			RaiseEvent donotbulkpostalmailRowChanged(Me, New donotbulkpostalmailRowChangeEvent(CType(e.Row, donotbulkpostalmailRow), e.Action))
		End Sub

		Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowChanging(e)
			RaiseEvent donotbulkpostalmailRowChanging(Me, New donotbulkpostalmailRowChangeEvent(CType(e.Row, donotbulkpostalmailRow), e.Action))
		End Sub

		''' <summary>
		''' Typed deleted event, raised after the base handlers.
		''' </summary>
		Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowDeleted(e)
			RaiseEvent donotbulkpostalmailRowDeleted(Me, New donotbulkpostalmailRowChangeEvent(CType(e.Row, donotbulkpostalmailRow), e.Action))
		End Sub

		Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowDeleting(e)
			RaiseEvent donotbulkpostalmailRowDeleting(Me, New donotbulkpostalmailRowChangeEvent(CType(e.Row, donotbulkpostalmailRow), e.Action))
		End Sub
	End Class

	Public Class donotbulkpostalmailRow
		Inherits DataRow

		Friend Sub New(ByVal rb As DataRowBuilder)
			MyBase.New(rb)
		End Sub
	End Class

	''' <summary>
	''' Arguments for donotbulkpostalmail events.
	''' </summary>
	Public Class donotbulkpostalmailRowChangeEvent
		Inherits EventArgs

		Private eventRow As donotbulkpostalmailRow

		Private eventAction As DataRowAction

		Public Sub New(ByVal row As donotbulkpostalmailRow, ByVal action As DataRowAction)
			MyBase.New
			Me.eventRow = row
			Me.eventAction = action
		End Sub

		Public ReadOnly Property Row() As donotbulkpostalmailRow
			Get
				Return Me.eventRow
			End Get
		End Property

		Public ReadOnly Property Action() As DataRowAction
			Get
				Return Me.eventAction
			End Get
		End Property
	End Class


	''' <summary>
	''' Typed child table for createdon values, one row per createdon element under a contact.
	''' </summary>
	Public Class createdonDataTable
		Inherits DataTable

		''' <summary>
		''' Stored as text rather than DateTime. Sorting compares strings, so "10/01/2020" comes
		''' before "9/01/2020".
		''' </summary>
		Private columncreatedon_Text As DataColumn

		Private columncontact_Id As DataColumn

		''' <summary>
		''' Typed changing event with a createdonRow.
		''' </summary>
		Public Event createdonRowChanging As createdonRowChangeEventHandler

		Public Event createdonRowChanged As createdonRowChangeEventHandler

		Public Event createdonRowDeleting As createdonRowChangeEventHandler

		Public Event createdonRowDeleted As createdonRowChangeEventHandler

		Friend Sub New()
			MyBase.New("createdon")
			Me.InitClass
		End Sub

		''' <summary>
		''' Clone-only constructor. The columns arrive later.
		''' </summary>
		Friend Sub New(ByVal table As DataTable)
			MyBase.New(table.TableName)
		End Sub

		Friend ReadOnly Property contact_IdColumn() As DataColumn
			Get
				Return Me.columncontact_Id
			End Get
		End Property

		''' <summary>
		''' Makes Clone and Copy return a createdonDataTable.
		''' </summary>
		Protected Overrides Function CreateInstance() As DataTable
			Return New createdonDataTable(Me)
		End Function

		''' <summary>
		''' Re-binds both fields. Names must match InitClass.
		''' </summary>
		Friend Sub InitVars()
			Me.columncreatedon_Text = MyBase.Columns("createdon_Text")
			Me.columncontact_Id = MyBase.Columns("contact_Id")
		End Sub

		Private Sub InitClass()
			' The text of the createdon element, kept exactly as read.
			Me.columncreatedon_Text = New DataColumn("createdon_Text", GetType(String), Nothing, MappingType.SimpleContent)
			MyBase.Columns.Add(Me.columncreatedon_Text)
			' Hidden link column that carries the parent contact's key.
			Me.columncontact_Id = New DataColumn("contact_Id", GetType(Integer), Nothing, MappingType.Hidden)
			MyBase.Columns.Add(Me.columncontact_Id)
		End Sub

		''' <summary>
		''' Typed row factory for createdon.
		''' </summary>
		Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
			Return New createdonRow(builder)
		End Function

		Protected Overrides Function GetRowType() As Global.System.Type
			Return GetType(createdonRow)
		End Function

		Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowChanged(e)
			RaiseEvent createdonRowChanged(Me, New createdonRowChangeEvent(CType(e.Row, createdonRow), e.Action))
		End Sub

		Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowChanging(e)
			RaiseEvent createdonRowChanging(Me, New createdonRowChangeEvent(CType(e.Row, createdonRow), e.Action))
		End Sub

		''' <summary>
		''' Raised after base handlers with the deleted createdonRow.
		''' </summary>
		Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowDeleted(e)
			RaiseEvent createdonRowDeleted(Me, New createdonRowChangeEvent(CType(e.Row, createdonRow), e.Action))
		End Sub

		Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowDeleting(e)
			RaiseEvent createdonRowDeleting(Me, New createdonRowChangeEvent(CType(e.Row, createdonRow), e.Action))
		End Sub
	End Class

	Public Class createdonRow
		Inherits DataRow

		Friend Sub New(ByVal rb As DataRowBuilder)
			MyBase.New(rb)
		End Sub
	End Class

	''' <summary>
	''' Arguments for createdon events.
	''' </summary>
	Public Class createdonRowChangeEvent
		Inherits EventArgs

		Private eventRow As createdonRow

		Private eventAction As DataRowAction

		Public Sub New(ByVal row As createdonRow, ByVal action As DataRowAction)
			MyBase.New
			Me.eventRow = row
			Me.eventAction = action
		End Sub

		Public ReadOnly Property Row() As createdonRow
			Get
				Return Me.eventRow
			End Get
		End Property

		Public ReadOnly Property Action() As DataRowAction
			Get
				Return Me.eventAction
			End Get
		End Property
	End Class


	''' <summary>
	''' Typed child table for creditonhold values nested in each contact.
	''' </summary>
	Public Class creditonholdDataTable
		Inherits DataTable

		''' <summary>
		''' Plain text. Nothing converts it to Boolean.
		''' </summary>
		Private columncreditonhold_Text As DataColumn

		Private columncontact_Id As DataColumn

		''' <summary>
		''' Typed changing event for creditonhold rows.
		''' </summary>
		Public Event creditonholdRowChanging As creditonholdRowChangeEventHandler

		Public Event creditonholdRowChanged As creditonholdRowChangeEventHandler

		Public Event creditonholdRowDeleting As creditonholdRowChangeEventHandler

		Public Event creditonholdRowDeleted As creditonholdRowChangeEventHandler

		Friend Sub New()
			MyBase.New("creditonhold")
			Me.InitClass
		End Sub

		''' <summary>
		''' Only the name is copied from the source table.
		''' </summary>
		Friend Sub New(ByVal table As DataTable)
			MyBase.New(table.TableName)
		End Sub

		Friend ReadOnly Property contact_IdColumn() As DataColumn
			Get
				Return Me.columncontact_Id
			End Get
		End Property

		''' <summary>
		''' Clone support that keeps the typed class.
		''' </summary>
		Protected Overrides Function CreateInstance() As DataTable
			Return New creditonholdDataTable(Me)
		End Function

		''' <summary>
		''' Name lookups that leave a field Nothing if its column has been removed.
		''' </summary>
		Friend Sub InitVars()
			Me.columncreditonhold_Text = MyBase.Columns("creditonhold_Text")
			Me.columncontact_Id = MyBase.Columns("contact_Id")
		End Sub

		Private Sub InitClass()
			' SimpleContent column at ordinal 0.
			Me.columncreditonhold_Text = New DataColumn("creditonhold_Text", GetType(String), Nothing, MappingType.SimpleContent)
			MyBase.Columns.Add(Me.columncreditonhold_Text)
			' Hidden contact key, set from the nesting when XML is read.
			Me.columncontact_Id = New DataColumn("contact_Id", GetType(Integer), Nothing, MappingType.Hidden)
			MyBase.Columns.Add(Me.columncontact_Id)
		End Sub

		''' <summary>
		''' Every row here is a creditonholdRow.
		''' </summary>
		Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
			Return New creditonholdRow(builder)
		End Function

		Protected Overrides Function GetRowType() As Global.System.Type
			Return GetType(creditonholdRow)
		End Function

		Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowChanged(e)
			RaiseEvent creditonholdRowChanged(Me, New creditonholdRowChangeEvent(CType(e.Row, creditonholdRow), e.Action))
		End Sub

		Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowChanging(e)
			RaiseEvent creditonholdRowChanging(Me, New creditonholdRowChangeEvent(CType(e.Row, creditonholdRow), e.Action))
		End Sub

		''' <summary>
		''' Fires for direct deletes and for those cascaded from contact.
		''' </summary>
		Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowDeleted(e)
			RaiseEvent creditonholdRowDeleted(Me, New creditonholdRowChangeEvent(CType(e.Row, creditonholdRow), e.Action))
		End Sub

		Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowDeleting(e)
			RaiseEvent creditonholdRowDeleting(Me, New creditonholdRowChangeEvent(CType(e.Row, creditonholdRow), e.Action))
		End Sub
	End Class

	Public Class creditonholdRow
		Inherits DataRow

		Friend Sub New(ByVal rb As DataRowBuilder)
			MyBase.New(rb)
		End Sub
	End Class

	''' <summary>
	''' Arguments carrying a creditonholdRow.
	''' </summary>
	Public Class creditonholdRowChangeEvent
		Inherits EventArgs

		Private eventRow As creditonholdRow

		Private eventAction As DataRowAction

		Public Sub New(ByVal row As creditonholdRow, ByVal action As DataRowAction)
			MyBase.New
			Me.eventRow = row
			Me.eventAction = action
		End Sub

		Public ReadOnly Property Row() As creditonholdRow
			Get
				Return Me.eventRow
			End Get
		End Property

		Public ReadOnly Property Action() As DataRowAction
			Get
				Return Me.eventAction
			End Get
		End Property
	End Class


	''' <summary>
	''' Typed child table for createdby values under each contact.
	''' </summary>
	Public Class createdbyDataTable
		Inherits DataTable

		''' <summary>
		''' The element text is stored verbatim.
		''' </summary>
		Private columncreatedby_Text As DataColumn

		Private columncontact_Id As DataColumn

		''' <summary>
		''' Typed changing event for createdby.
		''' </summary>
		Public Event createdbyRowChanging As createdbyRowChangeEventHandler

		Public Event createdbyRowChanged As createdbyRowChangeEventHandler

		Public Event createdbyRowDeleting As createdbyRowChangeEventHandler

		Public Event createdbyRowDeleted As createdbyRowChangeEventHandler

		Friend Sub New()
			MyBase.New("createdby")
			Me.InitClass
		End Sub

		''' <summary>
		''' Used by CreateInstance for cloning.
		''' </summary>
		Friend Sub New(ByVal table As DataTable)
			MyBase.New(table.TableName)
		End Sub

		Friend ReadOnly Property contact_IdColumn() As DataColumn
			Get
				Return Me.columncontact_Id
			End Get
		End Property

		''' <summary>
		''' Keeps the table typed through Clone.
		''' </summary>
		Protected Overrides Function CreateInstance() As DataTable
			Return New createdbyDataTable(Me)
		End Function

		''' <summary>
		''' Re-binding by name for both columns.
		''' </summary>
		Friend Sub InitVars()
			Me.columncreatedby_Text = MyBase.Columns("createdby_Text")
			Me.columncontact_Id = MyBase.Columns("contact_Id")
		End Sub

		Private Sub InitClass()
			' SimpleContent text of the createdby element.
			Me.columncreatedby_Text = New DataColumn("createdby_Text", GetType(String), Nothing, MappingType.SimpleContent)
			MyBase.Columns.Add(Me.columncreatedby_Text)
			' Hidden link that must equal a contact's contact_Id for GetChildRows to return the
			' row.
			Me.columncontact_Id = New DataColumn("contact_Id", GetType(Integer), Nothing, MappingType.Hidden)
			MyBase.Columns.Add(Me.columncontact_Id)
		End Sub

		''' <summary>
		''' Typed row factory.
		''' </summary>
		Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
			Return New createdbyRow(builder)
		End Function

		Protected Overrides Function GetRowType() As Global.System.Type
			Return GetType(createdbyRow)
		End Function

		Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowChanged(e)
			RaiseEvent createdbyRowChanged(Me, New createdbyRowChangeEvent(CType(e.Row, createdbyRow), e.Action))
		End Sub

		Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowChanging(e)
			RaiseEvent createdbyRowChanging(Me, New createdbyRowChangeEvent(CType(e.Row, createdbyRow), e.Action))
		End Sub

		''' <summary>
		''' Typed deleted event after base handlers.
		''' </summary>
		Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowDeleted(e)
			RaiseEvent createdbyRowDeleted(Me, New createdbyRowChangeEvent(CType(e.Row, createdbyRow), e.Action))
		End Sub

		Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowDeleting(e)
			RaiseEvent createdbyRowDeleting(Me, New createdbyRowChangeEvent(CType(e.Row, createdbyRow), e.Action))
		End Sub
	End Class

	Public Class createdbyRow
		Inherits DataRow

		Friend Sub New(ByVal rb As DataRowBuilder)
			MyBase.New(rb)
		End Sub
	End Class

	''' <summary>
	''' Arguments for createdby events.
	''' </summary>
	Public Class createdbyRowChangeEvent
		Inherits EventArgs

		Private eventRow As createdbyRow

		Private eventAction As DataRowAction

		Public Sub New(ByVal row As createdbyRow, ByVal action As DataRowAction)
			MyBase.New
			Me.eventRow = row
			Me.eventAction = action
		End Sub

		Public ReadOnly Property Row() As createdbyRow
			Get
				Return Me.eventRow
			End Get
		End Property

		Public ReadOnly Property Action() As DataRowAction
			Get
				Return Me.eventAction
			End Get
		End Property
	End Class


	Public Class modifiedonDataTable
		Inherits DataTable

		''' <summary>
		''' Text, not DateTime, so comparisons are between strings.
		''' </summary>
		Private columnmodifiedon_Text As DataColumn

		Private columncontact_Id As DataColumn

		''' <summary>
		''' Typed changing event for modifiedon rows.
		''' </summary>
		Public Event modifiedonRowChanging As modifiedonRowChangeEventHandler

		Public Event modifiedonRowChanged As modifiedonRowChangeEventHandler

		Public Event modifiedonRowDeleting As modifiedonRowChangeEventHandler

		Public Event modifiedonRowDeleted As modifiedonRowChangeEventHandler

		Friend Sub New()
			MyBase.New("modifiedon")
			Me.InitClass
		End Sub

		''' <summary>
		''' Clone-only constructor.
		''' </summary>
		Friend Sub New(ByVal table As DataTable)
			MyBase.New(table.TableName)
		End Sub

		Friend ReadOnly Property contact_IdColumn() As DataColumn
			Get
				Return Me.columncontact_Id
			End Get
		End Property

		''' <summary>
		''' CreateInstance returns the typed table.
		''' </summary>
		Protected Overrides Function CreateInstance() As DataTable
			Return New modifiedonDataTable(Me)
		End Function

		''' <summary>
		''' Re-reads both columns by name.
		''' </summary>
		Friend Sub InitVars()
			Me.columnmodifiedon_Text = MyBase.Columns("modifiedon_Text")
			Me.columncontact_Id = MyBase.Columns("contact_Id")
		End Sub

		Private Sub InitClass()
			' SimpleContent value column.
			Me.columnmodifiedon_Text = New DataColumn("modifiedon_Text", GetType(String), Nothing, MappingType.SimpleContent)
			MyBase.Columns.Add(Me.columnmodifiedon_Text)
			' Hidden contact key column.
			Me.columncontact_Id = New DataColumn("contact_Id", GetType(Integer), Nothing, MappingType.Hidden)
			MyBase.Columns.Add(Me.columncontact_Id)
		End Sub

		''' <summary>
		''' Rows are modifiedonRow instances.
		''' </summary>
		Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
			Return New modifiedonRow(builder)
		End Function

		Protected Overrides Function GetRowType() As Global.System.Type
			Return GetType(modifiedonRow)
		End Function

		Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowChanged(e)
			RaiseEvent modifiedonRowChanged(Me, New modifiedonRowChangeEvent(CType(e.Row, modifiedonRow), e.Action))
		End Sub

		Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowChanging(e)
			RaiseEvent modifiedonRowChanging(Me, New modifiedonRowChangeEvent(CType(e.Row, modifiedonRow), e.Action))
		End Sub

		''' <summary>
		''' Typed deleted event, raised per row.
		''' </summary>
		Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowDeleted(e)
			RaiseEvent modifiedonRowDeleted(Me, New modifiedonRowChangeEvent(CType(e.Row, modifiedonRow), e.Action))
		End Sub

		Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowDeleting(e)
			RaiseEvent modifiedonRowDeleting(Me, New modifiedonRowChangeEvent(CType(e.Row, modifiedonRow), e.Action))
		End Sub
	End Class

	Public Class modifiedonRow
		Inherits DataRow

		Friend Sub New(ByVal rb As DataRowBuilder)
			MyBase.New(rb)
		End Sub
	End Class

	''' <summary>
	''' Arguments for modifiedon events.
	''' </summary>
	Public Class modifiedonRowChangeEvent
		Inherits EventArgs

		Private eventRow As modifiedonRow

		Private eventAction As DataRowAction

		Public Sub New(ByVal row As modifiedonRow, ByVal action As DataRowAction)
			MyBase.New
			Me.eventRow = row
			Me.eventAction = action
		End Sub

		Public ReadOnly Property Row() As modifiedonRow
			Get
				Return Me.eventRow
			End Get
		End Property

		Public ReadOnly Property Action() As DataRowAction
			Get
				Return Me.eventAction
			End Get
		End Property
	End Class


	''' <summary>
	''' Typed child table for modifiedby values.
	''' </summary>
	Public Class modifiedbyDataTable
		Inherits DataTable

		''' <summary>
		''' Raw text of the modifiedby element.
		''' </summary>
		Private columnmodifiedby_Text As DataColumn

		Private columncontact_Id As DataColumn

		''' <summary>
		''' Typed changing event.
		''' </summary>
		Public Event modifiedbyRowChanging As modifiedbyRowChangeEventHandler

		Public Event modifiedbyRowChanged As modifiedbyRowChangeEventHandler

		Public Event modifiedbyRowDeleting As modifiedbyRowChangeEventHandler

		Public Event modifiedbyRowDeleted As modifiedbyRowChangeEventHandler

		Friend Sub New()
			MyBase.New("modifiedby")
			Me.InitClass
		End Sub

		''' <summary>
		''' Takes the source table's name only.
		''' </summary>
		Friend Sub New(ByVal table As DataTable)
			MyBase.New(table.TableName)
		End Sub

		Friend ReadOnly Property contact_IdColumn() As DataColumn
			Get
				Return Me.columncontact_Id
			End Get
		End Property

		''' <summary>
		''' Clone support.
		''' </summary>
		Protected Overrides Function CreateInstance() As DataTable
			Return New modifiedbyDataTable(Me)
		End Function

		''' <summary>
		''' Name-based re-binding.
		''' </summary>
		Friend Sub InitVars()
			Me.columnmodifiedby_Text = MyBase.Columns("modifiedby_Text")
			Me.columncontact_Id = MyBase.Columns("contact_Id")
		End Sub

		Private Sub InitClass()
			' SimpleContent text column.
			Me.columnmodifiedby_Text = New DataColumn("modifiedby_Text", GetType(String), Nothing, MappingType.SimpleContent)
			MyBase.Columns.Add(Me.columnmodifiedby_Text)
			' Hidden link to the parent contact.
			Me.columncontact_Id = New DataColumn("contact_Id", GetType(Integer), Nothing, MappingType.Hidden)
			MyBase.Columns.Add(Me.columncontact_Id)
		End Sub

		''' <summary>
		''' Typed row factory.
		''' </summary>
		Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
			Return New modifiedbyRow(builder)
		End Function

		Protected Overrides Function GetRowType() As Global.System.Type
			Return GetType(modifiedbyRow)
		End Function

		Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowChanged(e)
			RaiseEvent modifiedbyRowChanged(Me, New modifiedbyRowChangeEvent(CType(e.Row, modifiedbyRow), e.Action))
		End Sub

		Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowChanging(e)
			RaiseEvent modifiedbyRowChanging(Me, New modifiedbyRowChangeEvent(CType(e.Row, modifiedbyRow), e.Action))
		End Sub

		''' <summary>
		''' Typed deleted event.
		''' </summary>
		Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowDeleted(e)
			RaiseEvent modifiedbyRowDeleted(Me, New modifiedbyRowChangeEvent(CType(e.Row, modifiedbyRow), e.Action))
		End Sub

		Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowDeleting(e)
			RaiseEvent modifiedbyRowDeleting(Me, New modifiedbyRowChangeEvent(CType(e.Row, modifiedbyRow), e.Action))
		End Sub
	End Class

	Public Class modifiedbyRow
		Inherits DataRow

		Friend Sub New(ByVal rb As DataRowBuilder)
			MyBase.New(rb)
		End Sub
	End Class

	''' <summary>
	''' Arguments for modifiedby events.
	''' </summary>
	Public Class modifiedbyRowChangeEvent
		Inherits EventArgs

		Private eventRow As modifiedbyRow

		Private eventAction As DataRowAction

		Public Sub New(ByVal row As modifiedbyRow, ByVal action As DataRowAction)
			MyBase.New
			Me.eventRow = row
			Me.eventAction = action
		End Sub

		Public ReadOnly Property Row() As modifiedbyRow
			Get
				Return Me.eventRow
			End Get
		End Property

		Public ReadOnly Property Action() As DataRowAction
			Get
				Return Me.eventAction
			End Get
		End Property
	End Class


	''' <summary>
	''' Typed child table for statecode values. With AcceptRejectRule None, AcceptChanges on a
	''' contact does not reach these rows.
	''' </summary>
	Public Class statecodeDataTable
		Inherits DataTable

		''' <summary>
		''' Text stored as read. No mapping to numeric codes takes place.
		''' </summary>
		Private columnstatecode_Text As DataColumn

		Private columncontact_Id As DataColumn

		''' <summary>
		''' Typed changing event for statecode rows.
		''' </summary>
		Public Event statecodeRowChanging As statecodeRowChangeEventHandler

		Public Event statecodeRowChanged As statecodeRowChangeEventHandler

		Public Event statecodeRowDeleting As statecodeRowChangeEventHandler

		Public Event statecodeRowDeleted As statecodeRowChangeEventHandler

		Friend Sub New()
			MyBase.New("statecode")
			Me.InitClass
		End Sub

		''' <summary>
		''' Clone-only constructor.
		''' </summary>
		Friend Sub New(ByVal table As DataTable)
			MyBase.New(table.TableName)
		End Sub

		Friend ReadOnly Property contact_IdColumn() As DataColumn
			Get
				Return Me.columncontact_Id
			End Get
		End Property

		''' <summary>
		''' Keeps Clone typed.
		''' </summary>
		Protected Overrides Function CreateInstance() As DataTable
			Return New statecodeDataTable(Me)
		End Function

		''' <summary>
		''' Re-binds both fields by name.
		''' </summary>
		Friend Sub InitVars()
			Me.columnstatecode_Text = MyBase.Columns("statecode_Text")
			Me.columncontact_Id = MyBase.Columns("contact_Id")
		End Sub

		Private Sub InitClass()
			' SimpleContent column at ordinal 0.
			Me.columnstatecode_Text = New DataColumn("statecode_Text", GetType(String), Nothing, MappingType.SimpleContent)
			MyBase.Columns.Add(Me.columnstatecode_Text)
			' Hidden Integer key matching contact_Id.
			Me.columncontact_Id = New DataColumn("contact_Id", GetType(Integer), Nothing, MappingType.Hidden)
			MyBase.Columns.Add(Me.columncontact_Id)
		End Sub

		''' <summary>
		''' Every row is a statecodeRow.
		''' </summary>
		Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
			Return New statecodeRow(builder)
		End Function

		Protected Overrides Function GetRowType() As Global.System.Type
			Return GetType(statecodeRow)
		End Function

		Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowChanged(e)
			RaiseEvent statecodeRowChanged(Me, New statecodeRowChangeEvent(CType(e.Row, statecodeRow), e.Action))
		End Sub

		Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowChanging(e)
			RaiseEvent statecodeRowChanging(Me, New statecodeRowChangeEvent(CType(e.Row, statecodeRow), e.Action))
		End Sub

		''' <summary>
		''' Typed deleted event after base handlers.
		''' </summary>
		Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowDeleted(e)
			RaiseEvent statecodeRowDeleted(Me, New statecodeRowChangeEvent(CType(e.Row, statecodeRow), e.Action))
		End Sub

		Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowDeleting(e)
			RaiseEvent statecodeRowDeleting(Me, New statecodeRowChangeEvent(CType(e.Row, statecodeRow), e.Action))
		End Sub
	End Class

	Public Class statecodeRow
		Inherits DataRow

		Friend Sub New(ByVal rb As DataRowBuilder)
			MyBase.New(rb)
		End Sub
	End Class

	''' <summary>
	''' Arguments for statecode events.
	''' </summary>
	Public Class statecodeRowChangeEvent
		Inherits EventArgs

		Private eventRow As statecodeRow

		Private eventAction As DataRowAction

		Public Sub New(ByVal row As statecodeRow, ByVal action As DataRowAction)
			MyBase.New
			Me.eventRow = row
			Me.eventAction = action
		End Sub

		Public ReadOnly Property Row() As statecodeRow
			Get
				Return Me.eventRow
			End Get
		End Property

		Public ReadOnly Property Action() As DataRowAction
			Get
				Return Me.eventAction
			End Get
		End Property
	End Class


	''' <summary>
	''' Typed child table for statuscode values, one row per nested element.
	''' </summary>
	Public Class statuscodeDataTable
		Inherits DataTable

		''' <summary>
		''' Text content, stored verbatim.
		''' </summary>
		Private columnstatuscode_Text As DataColumn

		Private columncontact_Id As DataColumn

		''' <summary>
		''' Typed changing event.
		''' </summary>
		Public Event statuscodeRowChanging As statuscodeRowChangeEventHandler

		Public Event statuscodeRowChanged As statuscodeRowChangeEventHandler

		Public Event statuscodeRowDeleting As statuscodeRowChangeEventHandler

		Public Event statuscodeRowDeleted As statuscodeRowChangeEventHandler

		Friend Sub New()
			MyBase.New("statuscode")
			Me.InitClass
		End Sub

		''' <summary>
		''' Name-only constructor used when cloning.
		''' </summary>
		Friend Sub New(ByVal table As DataTable)
			MyBase.New(table.TableName)
		End Sub

		Friend ReadOnly Property contact_IdColumn() As DataColumn
			Get
				Return Me.columncontact_Id
			End Get
		End Property

		''' <summary>
		''' Clone returns a statuscodeDataTable.
		''' </summary>
		Protected Overrides Function CreateInstance() As DataTable
			Return New statuscodeDataTable(Me)
		End Function

		''' <summary>
		''' Re-reads both columns by name.
		''' </summary>
		Friend Sub InitVars()
			Me.columnstatuscode_Text = MyBase.Columns("statuscode_Text")
			Me.columncontact_Id = MyBase.Columns("contact_Id")
		End Sub

		Private Sub InitClass()
			' SimpleContent value column.
			Me.columnstatuscode_Text = New DataColumn("statuscode_Text", GetType(String), Nothing, MappingType.SimpleContent)
			MyBase.Columns.Add(Me.columnstatuscode_Text)
			' Hidden link column.
			Me.columncontact_Id = New DataColumn("contact_Id", GetType(Integer), Nothing, MappingType.Hidden)
			MyBase.Columns.Add(Me.columncontact_Id)
		End Sub

		''' <summary>
		''' Typed row factory.
		''' </summary>
		Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
			Return New statuscodeRow(builder)
		End Function

		Protected Overrides Function GetRowType() As Global.System.Type
			Return GetType(statuscodeRow)
		End Function

		Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowChanged(e)
			RaiseEvent statuscodeRowChanged(Me, New statuscodeRowChangeEvent(CType(e.Row, statuscodeRow), e.Action))
		End Sub

		Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowChanging(e)
			RaiseEvent statuscodeRowChanging(Me, New statuscodeRowChangeEvent(CType(e.Row, statuscodeRow), e.Action))
		End Sub

		''' <summary>
		''' Typed deleted event, including cascaded deletes.
		''' </summary>
		Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowDeleted(e)
			RaiseEvent statuscodeRowDeleted(Me, New statuscodeRowChangeEvent(CType(e.Row, statuscodeRow), e.Action))
		End Sub

		Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowDeleting(e)
			RaiseEvent statuscodeRowDeleting(Me, New statuscodeRowChangeEvent(CType(e.Row, statuscodeRow), e.Action))
		End Sub
	End Class

	Public Class statuscodeRow
		Inherits DataRow

		Friend Sub New(ByVal rb As DataRowBuilder)
			MyBase.New(rb)
		End Sub
	End Class

	''' <summary>
	''' Arguments for statuscode events.
	''' </summary>
	Public Class statuscodeRowChangeEvent
		Inherits EventArgs

		Private eventRow As statuscodeRow

		Private eventAction As DataRowAction

		Public Sub New(ByVal row As statuscodeRow, ByVal action As DataRowAction)
			MyBase.New
			Me.eventRow = row
			Me.eventAction = action
		End Sub

		Public ReadOnly Property Row() As statuscodeRow
			Get
				Return Me.eventRow
			End Get
		End Property

		Public ReadOnly Property Action() As DataRowAction
			Get
				Return Me.eventAction
			End Get
		End Property
	End Class


	''' <summary>
	''' Typed child table for ownerid, the last child table that has its own row class and events.
	''' </summary>
	Public Class owneridDataTable
		Inherits DataTable

		''' <summary>
		''' Text of the ownerid element, kept as a string.
		''' </summary>
		Private columnownerid_Text As DataColumn

		Private columncontact_Id As DataColumn

		''' <summary>
		''' Typed changing event for ownerid rows.
		''' </summary>
		Public Event owneridRowChanging As owneridRowChangeEventHandler

		Public Event owneridRowChanged As owneridRowChangeEventHandler

		Public Event owneridRowDeleting As owneridRowChangeEventHandler

		Public Event owneridRowDeleted As owneridRowChangeEventHandler

		Friend Sub New()
			MyBase.New("ownerid")
			Me.InitClass
		End Sub

		''' <summary>
		''' Clone-only constructor.
		''' </summary>
		Friend Sub New(ByVal table As DataTable)
			MyBase.New(table.TableName)
		End Sub

		Friend ReadOnly Property contact_IdColumn() As DataColumn
			Get
				Return Me.columncontact_Id
			End Get
		End Property

		''' <summary>
		''' CreateInstance keeps the typed class.
		''' </summary>
		Protected Overrides Function CreateInstance() As DataTable
			Return New owneridDataTable(Me)
		End Function

		''' <summary>
		''' Re-binding by name.
		''' </summary>
		Friend Sub InitVars()
			Me.columnownerid_Text = MyBase.Columns("ownerid_Text")
			Me.columncontact_Id = MyBase.Columns("contact_Id")
		End Sub

		Private Sub InitClass()
			' SimpleContent column.
			Me.columnownerid_Text = New DataColumn("ownerid_Text", GetType(String), Nothing, MappingType.SimpleContent)
			MyBase.Columns.Add(Me.columnownerid_Text)
			' Hidden contact key.
			Me.columncontact_Id = New DataColumn("contact_Id", GetType(Integer), Nothing, MappingType.Hidden)
			MyBase.Columns.Add(Me.columncontact_Id)
		End Sub

		''' <summary>
		''' Every row is an owneridRow.
		''' </summary>
		Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
			Return New owneridRow(builder)
		End Function

		Protected Overrides Function GetRowType() As Global.System.Type
			Return GetType(owneridRow)
		End Function

		Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowChanged(e)
			RaiseEvent owneridRowChanged(Me, New owneridRowChangeEvent(CType(e.Row, owneridRow), e.Action))
		End Sub

		Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowChanging(e)
			RaiseEvent owneridRowChanging(Me, New owneridRowChangeEvent(CType(e.Row, owneridRow), e.Action))
		End Sub

		''' <summary>
		''' Typed deleted event.
		''' </summary>
		Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowDeleted(e)
			RaiseEvent owneridRowDeleted(Me, New owneridRowChangeEvent(CType(e.Row, owneridRow), e.Action))
		End Sub

		Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowDeleting(e)
			RaiseEvent owneridRowDeleting(Me, New owneridRowChangeEvent(CType(e.Row, owneridRow), e.Action))
		End Sub
	End Class

	Public Class owneridRow
		Inherits DataRow

		Friend Sub New(ByVal rb As DataRowBuilder)
			MyBase.New(rb)
		End Sub
	End Class

	''' <summary>
	''' Arguments for ownerid events.
	''' </summary>
	Public Class owneridRowChangeEvent
		Inherits EventArgs

		Private eventRow As owneridRow

		Private eventAction As DataRowAction

		Public Sub New(ByVal row As owneridRow, ByVal action As DataRowAction)
			MyBase.New
			Me.eventRow = row
			Me.eventAction = action
		End Sub

		Public ReadOnly Property Row() As owneridRow
			Get
				Return Me.eventRow
			End Get
		End Property

		Public ReadOnly Property Action() As DataRowAction
			Get
				Return Me.eventAction
			End Get
		End Property
	End Class


	''' <summary>
	''' Untyped-row child table: rows are plain DataRow objects created by the base table, and only
	''' the general row events are raised. Its column layout and link rules match the typed child
	''' tables.
	''' </summary>
	Public Class CFPaddr1stateDataTable
		Inherits DataTable

		''' <summary>
		''' Text content of each CFPaddr1state element.
		''' </summary>
		Private columnCFPaddr1state_Text As DataColumn

		Private columncontact_Id As DataColumn

		''' <summary>
		''' Built with its columns so the schema can reference contact_IdColumn.
		''' </summary>
		Friend Sub New()
			MyBase.New("CFPaddr1state")
			Me.InitClass
		End Sub

		''' <summary>
		''' Clone-only constructor.
		''' </summary>
		Friend Sub New(ByVal table As DataTable)
			MyBase.New(table.TableName)
		End Sub

		Friend ReadOnly Property contact_IdColumn() As DataColumn
			Get
				Return Me.columncontact_Id
			End Get
		End Property

		''' <summary>
		''' Clone still returns this class, so contact_IdColumn exists on the copy.
		''' </summary>
		Protected Overrides Function CreateInstance() As DataTable
			Return New CFPaddr1stateDataTable(Me)
		End Function

		''' <summary>
		''' Re-binds both fields by name.
		''' </summary>
		Friend Sub InitVars()
			Me.columnCFPaddr1state_Text = MyBase.Columns("CFPaddr1state_Text")
			Me.columncontact_Id = MyBase.Columns("contact_Id")
		End Sub

		Private Sub InitClass()
			' SimpleContent at ordinal 0.
			Me.columnCFPaddr1state_Text = New DataColumn("CFPaddr1state_Text", GetType(String), Nothing, MappingType.SimpleContent)
			MyBase.Columns.Add(Me.columnCFPaddr1state_Text)
			' Hidden link filled from nesting on load.
			Me.columncontact_Id = New DataColumn("contact_Id", GetType(Integer), Nothing, MappingType.Hidden)
			MyBase.Columns.Add(Me.columncontact_Id)
		End Sub
	End Class


	''' <summary>
	''' Child table with plain DataRow rows and base events only.
	''' </summary>
	Public Class CFPbusinesstypecodeDataTable
		Inherits DataTable

		''' <summary>
		''' The element text is stored unchanged.
		''' </summary>
		Private columnCFPbusinesstypecode_Text As DataColumn

		Private columncontact_Id As DataColumn

		Friend Sub New()
			MyBase.New("CFPbusinesstypecode")
			Me.InitClass
		End Sub

		''' <summary>
		''' Only the name comes from the source table.
		''' </summary>
		Friend Sub New(ByVal table As DataTable)
			MyBase.New(table.TableName)
		End Sub

		Friend ReadOnly Property contact_IdColumn() As DataColumn
			Get
				Return Me.columncontact_Id
			End Get
		End Property

		''' <summary>
		''' Clone support for this table.
		''' </summary>
		Protected Overrides Function CreateInstance() As DataTable
			Return New CFPbusinesstypecodeDataTable(Me)
		End Function

		''' <summary>
		''' Name lookups for the two columns.
		''' </summary>
		Friend Sub InitVars()
			Me.columnCFPbusinesstypecode_Text = MyBase.Columns("CFPbusinesstypecode_Text")
			Me.columncontact_Id = MyBase.Columns("contact_Id")
		End Sub

		Private Sub InitClass()
			' SimpleContent value column.
			Me.columnCFPbusinesstypecode_Text = New DataColumn("CFPbusinesstypecode_Text", GetType(String), Nothing, MappingType.SimpleContent)
			MyBase.Columns.Add(Me.columnCFPbusinesstypecode_Text)
			' Hidden key matching contact_Id.
			Me.columncontact_Id = New DataColumn("contact_Id", GetType(Integer), Nothing, MappingType.Hidden)
			MyBase.Columns.Add(Me.columncontact_Id)
		End Sub
	End Class


	''' <summary>
	''' Child table for ZENVILOREmployeeCode elements, with plain rows and base events.
	''' </summary>
	Public Class ZENVILOREmployeeCodeDataTable
		Inherits DataTable

		''' <summary>
		''' Text as read from XML.
		''' </summary>
		Private columnZENVILOREmployeeCode_Text As DataColumn

		Private columncontact_Id As DataColumn

		Friend Sub New()
			MyBase.New("ZENVILOREmployeeCode")
			Me.InitClass
		End Sub

		''' <summary>
		''' Clone-only constructor.
		''' </summary>
		Friend Sub New(ByVal table As DataTable)
			MyBase.New(table.TableName)
		End Sub

		Friend ReadOnly Property contact_IdColumn() As DataColumn
			Get
				Return Me.columncontact_Id
			End Get
		End Property

		''' <summary>
		''' Keeps this class on Clone.
		''' </summary>
		Protected Overrides Function CreateInstance() As DataTable
			Return New ZENVILOREmployeeCodeDataTable(Me)
		End Function

		''' <summary>
		''' Re-binding by name.
		''' </summary>
		Friend Sub InitVars()
			Me.columnZENVILOREmployeeCode_Text = MyBase.Columns("ZENVILOREmployeeCode_Text")
			Me.columncontact_Id = MyBase.Columns("contact_Id")
		End Sub

		Private Sub InitClass()
			' SimpleContent column at ordinal 0.
			Me.columnZENVILOREmployeeCode_Text = New DataColumn("ZENVILOREmployeeCode_Text", GetType(String), Nothing, MappingType.SimpleContent)
			MyBase.Columns.Add(Me.columnZENVILOREmployeeCode_Text)
			' Hidden contact key.
			Me.columncontact_Id = New DataColumn("contact_Id", GetType(Integer), Nothing, MappingType.Hidden)
			MyBase.Columns.Add(Me.columncontact_Id)
		End Sub
	End Class


	''' <summary>
	''' Child table for CFPentitytype elements, with plain rows.
	''' </summary>
	Public Class CFPentitytypeDataTable
		Inherits DataTable

		''' <summary>
		''' Stored verbatim as text.
		''' </summary>
		Private columnCFPentitytype_Text As DataColumn

		Private columncontact_Id As DataColumn

		Friend Sub New()
			MyBase.New("CFPentitytype")
			Me.InitClass
		End Sub

		''' <summary>
		''' Takes only the name.
		''' </summary>
		Friend Sub New(ByVal table As DataTable)
			MyBase.New(table.TableName)
		End Sub

		Friend ReadOnly Property contact_IdColumn() As DataColumn
			Get
				Return Me.columncontact_Id
			End Get
		End Property

		''' <summary>
		''' Clone support.
		''' </summary>
		Protected Overrides Function CreateInstance() As DataTable
			Return New CFPentitytypeDataTable(Me)
		End Function

		''' <summary>
		''' Name-based re-binding.
		''' </summary>
		Friend Sub InitVars()
			Me.columnCFPentitytype_Text = MyBase.Columns("CFPentitytype_Text")
			Me.columncontact_Id = MyBase.Columns("contact_Id")
		End Sub

		Private Sub InitClass()
			' SimpleContent value column.
			Me.columnCFPentitytype_Text = New DataColumn("CFPentitytype_Text", GetType(String), Nothing, MappingType.SimpleContent)
			MyBase.Columns.Add(Me.columnCFPentitytype_Text)
			' Hidden link column.
			Me.columncontact_Id = New DataColumn("contact_Id", GetType(Integer), Nothing, MappingType.Hidden)
			MyBase.Columns.Add(Me.columncontact_Id)
		End Sub
	End Class


	''' <summary>
	''' Child table for ZENVILORFarmInvolvement elements, with plain rows and base events.
	''' </summary>
	Public Class ZENVILORFarmInvolvementDataTable
		Inherits DataTable

		''' <summary>
		''' Raw element text.
		''' </summary>
		Private columnZENVILORFarmInvolvement_Text As DataColumn

		Private columncontact_Id As DataColumn

		Friend Sub New()
			MyBase.New("ZENVILORFarmInvolvement")
			Me.InitClass
		End Sub

		''' <summary>
		''' Clone-only constructor.
		''' </summary>
		Friend Sub New(ByVal table As DataTable)
			MyBase.New(table.TableName)
		End Sub

		Friend ReadOnly Property contact_IdColumn() As DataColumn
			Get
				Return Me.columncontact_Id
			End Get
		End Property

		''' <summary>
		''' Keeps Clone typed.
		''' </summary>
		Protected Overrides Function CreateInstance() As DataTable
			Return New ZENVILORFarmInvolvementDataTable(Me)
		End Function

		''' <summary>
		''' Re-reads both columns by name.
		''' </summary>
		Friend Sub InitVars()
			Me.columnZENVILORFarmInvolvement_Text = MyBase.Columns("ZENVILORFarmInvolvement_Text")
			Me.columncontact_Id = MyBase.Columns("contact_Id")
		End Sub

		Private Sub InitClass()
			' SimpleContent column.
			Me.columnZENVILORFarmInvolvement_Text = New DataColumn("ZENVILORFarmInvolvement_Text", GetType(String), Nothing, MappingType.SimpleContent)
			MyBase.Columns.Add(Me.columnZENVILORFarmInvolvement_Text)
			' Hidden contact key.
			Me.columncontact_Id = New DataColumn("contact_Id", GetType(Integer), Nothing, MappingType.Hidden)
			MyBase.Columns.Add(Me.columncontact_Id)
		End Sub
	End Class


	''' <summary>
	''' Child table for CFPhqstate elements.
	''' </summary>
	Public Class CFPhqstateDataTable
		Inherits DataTable

		''' <summary>
		''' Text of each element, stored as a string.
		''' </summary>
		Private columnCFPhqstate_Text As DataColumn

		Private columncontact_Id As DataColumn

		Friend Sub New()
			MyBase.New("CFPhqstate")
			Me.InitClass
		End Sub

		''' <summary>
		''' Name-only constructor.
		''' </summary>
		Friend Sub New(ByVal table As DataTable)
			MyBase.New(table.TableName)
		End Sub

		Friend ReadOnly Property contact_IdColumn() As DataColumn
			Get
				Return Me.columncontact_Id
			End Get
		End Property

		''' <summary>
		''' Clone support.
		''' </summary>
		Protected Overrides Function CreateInstance() As DataTable
			Return New CFPhqstateDataTable(Me)
		End Function

		''' <summary>
		''' Name lookups.
		''' </summary>
		Friend Sub InitVars()
			Me.columnCFPhqstate_Text = MyBase.Columns("CFPhqstate_Text")
			Me.columncontact_Id = MyBase.Columns("contact_Id")
		End Sub

		Private Sub InitClass()
			' SimpleContent at ordinal 0.
			Me.columnCFPhqstate_Text = New DataColumn("CFPhqstate_Text", GetType(String), Nothing, MappingType.SimpleContent)
			MyBase.Columns.Add(Me.columnCFPhqstate_Text)
			' Hidden link to contact.
			Me.columncontact_Id = New DataColumn("contact_Id", GetType(Integer), Nothing, MappingType.Hidden)
			MyBase.Columns.Add(Me.columncontact_Id)
		End Sub
	End Class


	''' <summary>
	''' Child table for CFPmainbranch elements.
	''' </summary>
	Public Class CFPmainbranchDataTable
		Inherits DataTable

		''' <summary>
		''' Stored verbatim.
		''' </summary>
		Private columnCFPmainbranch_Text As DataColumn

		Private columncontact_Id As DataColumn

		Friend Sub New()
			MyBase.New("CFPmainbranch")
			Me.InitClass
		End Sub

		''' <summary>
		''' Clone-only constructor.
		''' </summary>
		Friend Sub New(ByVal table As DataTable)
			MyBase.New(table.TableName)
		End Sub

		Friend ReadOnly Property contact_IdColumn() As DataColumn
			Get
				Return Me.columncontact_Id
			End Get
		End Property

		''' <summary>
		''' Keeps the class on Clone.
		''' </summary>
		Protected Overrides Function CreateInstance() As DataTable
			Return New CFPmainbranchDataTable(Me)
		End Function

		''' <summary>
		''' Re-binding by name.
		''' </summary>
		Friend Sub InitVars()
			Me.columnCFPmainbranch_Text = MyBase.Columns("CFPmainbranch_Text")
			Me.columncontact_Id = MyBase.Columns("contact_Id")
		End Sub

		Private Sub InitClass()
			' SimpleContent value column.
			Me.columnCFPmainbranch_Text = New DataColumn("CFPmainbranch_Text", GetType(String), Nothing, MappingType.SimpleContent)
			MyBase.Columns.Add(Me.columnCFPmainbranch_Text)
			' Hidden contact key.
			Me.columncontact_Id = New DataColumn("contact_Id", GetType(Integer), Nothing, MappingType.Hidden)
			MyBase.Columns.Add(Me.columncontact_Id)
		End Sub
	End Class


	''' <summary>
	''' Child table for CFPmajoragproduct elements.
	''' </summary>
	Public Class CFPmajoragproductDataTable
		Inherits DataTable

		''' <summary>
		''' The element text is stored as is.
		''' </summary>
		Private columnCFPmajoragproduct_Text As DataColumn

		Private columncontact_Id As DataColumn

		Friend Sub New()
			MyBase.New("CFPmajoragproduct")
			Me.InitClass
		End Sub

		''' <summary>
		''' Takes only the source name.
		''' </summary>
		Friend Sub New(ByVal table As DataTable)
			MyBase.New(table.TableName)
		End Sub

		Friend ReadOnly Property contact_IdColumn() As DataColumn
			Get
				Return Me.columncontact_Id
			End Get
		End Property

		''' <summary>
		''' Clone support.
		''' </summary>
		Protected Overrides Function CreateInstance() As DataTable
			Return New CFPmajoragproductDataTable(Me)
		End Function

		''' <summary>
		''' Name-based re-binding.
		''' </summary>
		Friend Sub InitVars()
			Me.columnCFPmajoragproduct_Text = MyBase.Columns("CFPmajoragproduct_Text")
			Me.columncontact_Id = MyBase.Columns("contact_Id")
		End Sub

		Private Sub InitClass()
			' SimpleContent column.
			Me.columnCFPmajoragproduct_Text = New DataColumn("CFPmajoragproduct_Text", GetType(String), Nothing, MappingType.SimpleContent)
			MyBase.Columns.Add(Me.columnCFPmajoragproduct_Text)
			' Hidden link column.
			Me.columncontact_Id = New DataColumn("contact_Id", GetType(Integer), Nothing, MappingType.Hidden)
			MyBase.Columns.Add(Me.columncontact_Id)
		End Sub
	End Class


	''' <summary>
	''' Child table for CFPtaxidtype elements.
	''' </summary>
	Public Class CFPtaxidtypeDataTable
		Inherits DataTable

		''' <summary>
		''' Text as read.
		''' </summary>
		Private columnCFPtaxidtype_Text As DataColumn

		Private columncontact_Id As DataColumn

		Friend Sub New()
			MyBase.New("CFPtaxidtype")
			Me.InitClass
		End Sub

		''' <summary>
		''' Clone-only constructor.
		''' </summary>
		Friend Sub New(ByVal table As DataTable)
			MyBase.New(table.TableName)
		End Sub

		Friend ReadOnly Property contact_IdColumn() As DataColumn
			Get
				Return Me.columncontact_Id
			End Get
		End Property

		''' <summary>
		''' Keeps Clone typed.
		''' </summary>
		Protected Overrides Function CreateInstance() As DataTable
			Return New CFPtaxidtypeDataTable(Me)
		End Function

		''' <summary>
		''' Re-reads columns by name.
		''' </summary>
		Friend Sub InitVars()
			Me.columnCFPtaxidtype_Text = MyBase.Columns("CFPtaxidtype_Text")
			Me.columncontact_Id = MyBase.Columns("contact_Id")
		End Sub

		Private Sub InitClass()
			' SimpleContent at ordinal 0.
			Me.columnCFPtaxidtype_Text = New DataColumn("CFPtaxidtype_Text", GetType(String), Nothing, MappingType.SimpleContent)
			MyBase.Columns.Add(Me.columnCFPtaxidtype_Text)
			' Hidden contact key.
			Me.columncontact_Id = New DataColumn("contact_Id", GetType(Integer), Nothing, MappingType.Hidden)
			MyBase.Columns.Add(Me.columncontact_Id)
		End Sub
	End Class


	''' <summary>
	''' Last child table, for CFPw9certification elements. Its relation is added last in the schema,
	''' so it comes last in contact's ChildRelations and its values print last for each contact in
	''' the example program.
	''' </summary>
	Public Class CFPw9certificationDataTable
		Inherits DataTable

		''' <summary>
		''' Raw text of the element.
		''' </summary>
		Private columnCFPw9certification_Text As DataColumn

		Private columncontact_Id As DataColumn

		Friend Sub New()
			MyBase.New("CFPw9certification")
			Me.InitClass
		End Sub

		''' <summary>
		''' Name-only constructor for clones.
		''' </summary>
		Friend Sub New(ByVal table As DataTable)
			MyBase.New(table.TableName)
		End Sub

		Friend ReadOnly Property contact_IdColumn() As DataColumn
			Get
				Return Me.columncontact_Id
			End Get
		End Property

		''' <summary>
		''' Clone support.
		''' </summary>
		Protected Overrides Function CreateInstance() As DataTable
			Return New CFPw9certificationDataTable(Me)
		End Function

		''' <summary>
		''' Re-binding by name.
		''' </summary>
		Friend Sub InitVars()
			Me.columnCFPw9certification_Text = MyBase.Columns("CFPw9certification_Text")
			Me.columncontact_Id = MyBase.Columns("contact_Id")
		End Sub

		Private Sub InitClass()
			' SimpleContent value column.
			Me.columnCFPw9certification_Text = New DataColumn("CFPw9certification_Text", GetType(String), Nothing, MappingType.SimpleContent)
			MyBase.Columns.Add(Me.columnCFPw9certification_Text)
			' Hidden Integer key that the final foreign key and relation join on.
			Me.columncontact_Id = New DataColumn("contact_Id", GetType(Integer), Nothing, MappingType.Hidden)
			MyBase.Columns.Add(Me.columncontact_Id)
		End Sub
	End Class
End Class
