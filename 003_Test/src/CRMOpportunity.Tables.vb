Partial Public Class CRMOpportunity

	''' <summary>
	''' Builds the whole schema for one instance: first the fifteen tables, then one relation from
	''' opportunity to each of the fourteen field tables. Every table must already be in
	''' MyBase.Tables before its relation is added, because Relations.Add rejects a relation whose
	''' tables belong to no DataSet or to another one. Each table constructor runs that table's own
	''' InitClass, so the opportunity_IdColumn properties used below already return real columns.
	''' </summary>
	Private Sub InitClass()
		Me.DataSetName = "CRMOpportunity"
		Me.Prefix = ""
		' WriteXml and GetXml write this as the root element's xmlns, and ReadXml matches incoming
		' elements against tables in this namespace.
		Me.Namespace = "http://tempuri.org/Opportunity.xsd"
		' A fixed culture makes string comparison and sorting behave the same on every machine
		' instead of following the current thread's culture.
		Me.Locale = New System.Globalization.CultureInfo("en-US")
		' With CaseSensitive False, string comparisons in Select, row filters and unique checks
		' ignore case, so "Open" and "open" compare equal.
		Me.CaseSensitive = false
		' While this is False, the unique and foreign key constraints are not checked as rows are
		' loaded or edited; any violations are reported only when a caller sets it back to True.
		Me.EnforceConstraints = false
		' Tables are added in the same order the relations are created below, with the parent
		' table first.
		Me.tableopportunity = New opportunityDataTable()
		MyBase.Tables.Add(Me.tableopportunity)
		Me.tableopportunityratingcode = New opportunityratingcodeDataTable()
		MyBase.Tables.Add(Me.tableopportunityratingcode)
		Me.tablecreatedon = New createdonDataTable()
		MyBase.Tables.Add(Me.tablecreatedon)
		Me.tablecreatedby = New createdbyDataTable()
		MyBase.Tables.Add(Me.tablecreatedby)
		Me.tablemodifiedon = New modifiedonDataTable()
		MyBase.Tables.Add(Me.tablemodifiedon)
		Me.tablemodifiedby = New modifiedbyDataTable()
		MyBase.Tables.Add(Me.tablemodifiedby)
		Me.tablestatecode = New statecodeDataTable()
		MyBase.Tables.Add(Me.tablestatecode)
		Me.tablestatuscode = New statuscodeDataTable()
		MyBase.Tables.Add(Me.tablestatuscode)
		Me.tableisrevenuesystemcalculated = New isrevenuesystemcalculatedDataTable()
		MyBase.Tables.Add(Me.tableisrevenuesystemcalculated)
		Me.tablecustomerid = New customeridDataTable()
		MyBase.Tables.Add(Me.tablecustomerid)
		Me.tableownerid = New owneridDataTable()
		MyBase.Tables.Add(Me.tableownerid)
		Me.tableCFPproductproductsubtypes = New CFPproductproductsubtypesDataTable()
		MyBase.Tables.Add(Me.tableCFPproductproductsubtypes)
		Me.tableCFPproductspecialist = New CFPproductspecialistDataTable()
		MyBase.Tables.Add(Me.tableCFPproductspecialist)
		Me.tableCFPleadsourcecodename = New CFPleadsourcecodenameDataTable()
		MyBase.Tables.Add(Me.tableCFPleadsourcecodename)
		Me.tableCFPfulfillmentstage = New CFPfulfillmentstageDataTable()
		MyBase.Tables.Add(Me.tableCFPfulfillmentstage)
		' With createConstraints True each relation adds a foreign key of its own name that cascades
		' deletes and updates to the field rows, with AcceptRejectRule None.
		Me.relationopportunity_opportunityratingcode = New DataRelation("opportunity_opportunityratingcode", New DataColumn() {Me.tableopportunity.opportunity_IdColumn}, New DataColumn() {Me.tableopportunityratingcode.opportunity_IdColumn}, true)
		' Nested True makes WriteXml write each field row as a child element inside its
		' opportunity element, and makes ReadXml take opportunity_Id from the enclosing
		' opportunity. A table may have only one nested parent relation, and each field table here
		' has exactly this one.
		Me.relationopportunity_opportunityratingcode.Nested = true
		' The parent column is already unique through Constraint1, so adding the relation reuses
		' that constraint and only adds the foreign key to the child table.
		MyBase.Relations.Add(Me.relationopportunity_opportunityratingcode)
		' ChildRelations of opportunity lists relations in the order they are added here, so code
		' that walks them, such as the example program, visits the field tables in this order.
		Me.relationopportunity_createdon = New DataRelation("opportunity_createdon", New DataColumn() {Me.tableopportunity.opportunity_IdColumn}, New DataColumn() {Me.tablecreatedon.opportunity_IdColumn}, true)
		Me.relationopportunity_createdon.Nested = true
		MyBase.Relations.Add(Me.relationopportunity_createdon)
		Me.relationopportunity_createdby = New DataRelation("opportunity_createdby", New DataColumn() {Me.tableopportunity.opportunity_IdColumn}, New DataColumn() {Me.tablecreatedby.opportunity_IdColumn}, true)
		Me.relationopportunity_createdby.Nested = true
		MyBase.Relations.Add(Me.relationopportunity_createdby)
		Me.relationopportunity_modifiedon = New DataRelation("opportunity_modifiedon", New DataColumn() {Me.tableopportunity.opportunity_IdColumn}, New DataColumn() {Me.tablemodifiedon.opportunity_IdColumn}, true)
		Me.relationopportunity_modifiedon.Nested = true
		MyBase.Relations.Add(Me.relationopportunity_modifiedon)
		Me.relationopportunity_modifiedby = New DataRelation("opportunity_modifiedby", New DataColumn() {Me.tableopportunity.opportunity_IdColumn}, New DataColumn() {Me.tablemodifiedby.opportunity_IdColumn}, true)
		Me.relationopportunity_modifiedby.Nested = true
		MyBase.Relations.Add(Me.relationopportunity_modifiedby)
		Me.relationopportunity_statecode = New DataRelation("opportunity_statecode", New DataColumn() {Me.tableopportunity.opportunity_IdColumn}, New DataColumn() {Me.tablestatecode.opportunity_IdColumn}, true)
		Me.relationopportunity_statecode.Nested = true
		MyBase.Relations.Add(Me.relationopportunity_statecode)
		Me.relationopportunity_statuscode = New DataRelation("opportunity_statuscode", New DataColumn() {Me.tableopportunity.opportunity_IdColumn}, New DataColumn() {Me.tablestatuscode.opportunity_IdColumn}, true)
		Me.relationopportunity_statuscode.Nested = true
		MyBase.Relations.Add(Me.relationopportunity_statuscode)
		' Example: if an opportunity's opportunity_Id changes from 0 to 9, the cascading foreign
		' key rewrites opportunity_Id to 9 in its isrevenuesystemcalculated rows, and deleting
		' that opportunity deletes those rows too.
		Me.relationopportunity_isrevenuesystemcalculated = New DataRelation("opportunity_isrevenuesystemcalculated", New DataColumn() {Me.tableopportunity.opportunity_IdColumn}, New DataColumn() {Me.tableisrevenuesystemcalculated.opportunity_IdColumn}, true)
		Me.relationopportunity_isrevenuesystemcalculated.Nested = true
		MyBase.Relations.Add(Me.relationopportunity_isrevenuesystemcalculated)
		Me.relationopportunity_customerid = New DataRelation("opportunity_customerid", New DataColumn() {Me.tableopportunity.opportunity_IdColumn}, New DataColumn() {Me.tablecustomerid.opportunity_IdColumn}, true)
		Me.relationopportunity_customerid.Nested = true
		MyBase.Relations.Add(Me.relationopportunity_customerid)
		Me.relationopportunity_ownerid = New DataRelation("opportunity_ownerid", New DataColumn() {Me.tableopportunity.opportunity_IdColumn}, New DataColumn() {Me.tableownerid.opportunity_IdColumn}, true)
		Me.relationopportunity_ownerid.Nested = true
		MyBase.Relations.Add(Me.relationopportunity_ownerid)
		Me.relationopportunity_CFPproductproductsubtypes = New DataRelation("opportunity_CFPproductproductsubtypes", New DataColumn() {Me.tableopportunity.opportunity_IdColumn}, New DataColumn() {Me.tableCFPproductproductsubtypes.opportunity_IdColumn}, true)
		Me.relationopportunity_CFPproductproductsubtypes.Nested = true
		MyBase.Relations.Add(Me.relationopportunity_CFPproductproductsubtypes)
		Me.relationopportunity_CFPproductspecialist = New DataRelation("opportunity_CFPproductspecialist", New DataColumn() {Me.tableopportunity.opportunity_IdColumn}, New DataColumn() {Me.tableCFPproductspecialist.opportunity_IdColumn}, true)
		Me.relationopportunity_CFPproductspecialist.Nested = true
		MyBase.Relations.Add(Me.relationopportunity_CFPproductspecialist)
		Me.relationopportunity_CFPleadsourcecodename = New DataRelation("opportunity_CFPleadsourcecodename", New DataColumn() {Me.tableopportunity.opportunity_IdColumn}, New DataColumn() {Me.tableCFPleadsourcecodename.opportunity_IdColumn}, true)
		Me.relationopportunity_CFPleadsourcecodename.Nested = true
		MyBase.Relations.Add(Me.relationopportunity_CFPleadsourcecodename)
		Me.relationopportunity_CFPfulfillmentstage = New DataRelation("opportunity_CFPfulfillmentstage", New DataColumn() {Me.tableopportunity.opportunity_IdColumn}, New DataColumn() {Me.tableCFPfulfillmentstage.opportunity_IdColumn}, true)
		Me.relationopportunity_CFPfulfillmentstage.Nested = true
		MyBase.Relations.Add(Me.relationopportunity_CFPfulfillmentstage)
	End Sub

	''' <summary>
	''' Handles collection changes. Only a Remove action re-runs InitVars; Add and Refresh changes
	''' leave the fields set in InitClass as they are.
	''' </summary>
	Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
		If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
			Me.InitVars
		End If
	End Sub

	''' <summary>
	''' The parent table holds nothing but a hidden key. Every value of an opportunity lives in a
	''' child table as one row per element, linked back through opportunity_Id.
	''' </summary>
	Public Class opportunityDataTable
		Inherits DataTable

		''' <summary>
		''' Cached reference to the key column, set by InitClass and re-read by name in InitVars;
		''' the dataset's InitClass reads it through opportunity_IdColumn to build every relation.
		''' </summary>
		Private columnopportunity_Id As DataColumn

		''' <summary>
		''' Names the table after its XML element and builds its column, key and constraint at once.
		''' </summary>
		Friend Sub New()
			MyBase.New("opportunity")
			Me.InitClass
		End Sub

		''' <summary>
		''' Copies only the table name, so the new table starts with no columns and
		''' columnopportunity_Id stays Nothing until columns are added and InitVars re-reads them.
		''' </summary>
		Friend Sub New(ByVal table As DataTable)
			MyBase.New(table.TableName)
		End Sub

		Friend ReadOnly Property opportunity_IdColumn() As DataColumn
			Get
				Return Me.columnopportunity_Id
			End Get
		End Property

		''' <summary>
		''' Columns(name) returns Nothing for a missing column, so after a schema change without
		''' that column the field becomes Nothing instead of throwing here.
		''' </summary>
		Friend Sub InitVars()
			Me.columnopportunity_Id = MyBase.Columns("opportunity_Id")
		End Sub

		Private Sub InitClass()
			' Hidden keeps the key out of the elements and attributes that plain XML output
			' writes, so GetXml shows only the element nesting, while the relations still need the
			' value in memory.
			Me.columnopportunity_Id = New DataColumn("opportunity_Id", GetType(Integer), Nothing, MappingType.Hidden)
			MyBase.Columns.Add(Me.columnopportunity_Id)
			' The last argument True makes this the table's primary key, and it gives the unique
			' parent column that every relation in the dataset's InitClass depends on.
			Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnopportunity_Id}, True))
			' With the default seed 0 and step 1, the first opportunity read gets key 0 and the
			' second gets 1; the field rows read inside each one receive the same value through
			' the nested relations.
			Me.columnopportunity_Id.AutoIncrement = True
			Me.columnopportunity_Id.AllowDBNull = False
			Me.columnopportunity_Id.Unique = True
		End Sub
	End Class


	''' <summary>
	''' One row per opportunityratingcode element: the element text plus the key of the opportunity
	''' that encloses it. The other field tables below follow the same two-column layout.
	''' </summary>
	Public Class opportunityratingcodeDataTable
		Inherits DataTable

		''' <summary>
		''' Set by InitClass and re-read by InitVars; nothing else in this class reads it.
		''' </summary>
		Private columnopportunityratingcode_Text As DataColumn

		Private columnopportunity_Id As DataColumn

		Friend Sub New()
			MyBase.New("opportunityratingcode")
			Me.InitClass
		End Sub

		''' <summary>
		''' CreateInstance uses this constructor, so a clone first gets only the name; the base
		''' class copies the columns into it afterwards.
		''' </summary>
		Friend Sub New(ByVal table As DataTable)
			MyBase.New(table.TableName)
		End Sub

		Friend ReadOnly Property opportunity_IdColumn() As DataColumn
			Get
				Return Me.columnopportunity_Id
			End Get
		End Property

		''' <summary>
		''' DataTable.Clone and Copy call CreateInstance, so a cloned dataset gets this typed class
		''' again instead of a plain DataTable. The cached column fields in the new table stay
		''' Nothing until InitVars runs.
		''' </summary>
		Protected Overrides Function CreateInstance() As DataTable
			Return New opportunityratingcodeDataTable(Me)
		End Function

		''' <summary>
		''' Both lookups go by column name, so renaming a column in InitClass without changing the
		''' name here leaves the field Nothing.
		''' </summary>
		Friend Sub InitVars()
			Me.columnopportunityratingcode_Text = MyBase.Columns("opportunityratingcode_Text")
			Me.columnopportunity_Id = MyBase.Columns("opportunity_Id")
		End Sub

		Private Sub InitClass()
			' SimpleContent maps the element's text to this column:
			' <opportunityratingcode>Hot</opportunityratingcode> yields a row whose
			' opportunityratingcode_Text is "Hot". Adding it first makes it column 0, which the
			' example program reads as field(0).
			Me.columnopportunityratingcode_Text = New DataColumn("opportunityratingcode_Text", GetType(String), Nothing, MappingType.SimpleContent)
			MyBase.Columns.Add(Me.columnopportunityratingcode_Text)
			' Typed Integer to match the parent key, because a DataRelation needs parent and child
			' columns of the same data type. Hidden keeps it out of the text content, since a
			' table with a SimpleContent column cannot also hold element-mapped columns.
			Me.columnopportunity_Id = New DataColumn("opportunity_Id", GetType(Integer), Nothing, MappingType.Hidden)
			MyBase.Columns.Add(Me.columnopportunity_Id)
		End Sub
	End Class


	''' <summary>
	''' Same layout for createdon: createdon_Text holds the element text and opportunity_Id points
	''' at the enclosing opportunity.
	''' </summary>
	Public Class createdonDataTable
		Inherits DataTable

		Private columncreatedon_Text As DataColumn

		Private columnopportunity_Id As DataColumn

		Friend Sub New()
			MyBase.New("createdon")
			Me.InitClass
		End Sub

		Friend Sub New(ByVal table As DataTable)
			MyBase.New(table.TableName)
		End Sub

		Friend ReadOnly Property opportunity_IdColumn() As DataColumn
			Get
				Return Me.columnopportunity_Id
			End Get
		End Property

		''' <summary>
		''' Keeps the typed class when the table is cloned, as in opportunityratingcodeDataTable.
		''' </summary>
		Protected Overrides Function CreateInstance() As DataTable
			Return New createdonDataTable(Me)
		End Function

		Friend Sub InitVars()
			Me.columncreatedon_Text = MyBase.Columns("createdon_Text")
			Me.columnopportunity_Id = MyBase.Columns("opportunity_Id")
		End Sub

		Private Sub InitClass()
			' Declared as String, so the value is kept exactly as the XML text; no parsing or
			' conversion happens in this table.
			Me.columncreatedon_Text = New DataColumn("createdon_Text", GetType(String), Nothing, MappingType.SimpleContent)
			MyBase.Columns.Add(Me.columncreatedon_Text)
			Me.columnopportunity_Id = New DataColumn("opportunity_Id", GetType(Integer), Nothing, MappingType.Hidden)
			MyBase.Columns.Add(Me.columnopportunity_Id)
		End Sub
	End Class


	''' <summary>
	''' Field table for createdby, keyed to its opportunity through the opportunity_createdby
	''' relation.
	''' </summary>
	Public Class createdbyDataTable
		Inherits DataTable

		Private columncreatedby_Text As DataColumn

		Private columnopportunity_Id As DataColumn

		Friend Sub New()
			MyBase.New("createdby")
			Me.InitClass
		End Sub

		Friend Sub New(ByVal table As DataTable)
			MyBase.New(table.TableName)
		End Sub

		Friend ReadOnly Property opportunity_IdColumn() As DataColumn
			Get
				Return Me.columnopportunity_Id
			End Get
		End Property

		Protected Overrides Function CreateInstance() As DataTable
			Return New createdbyDataTable(Me)
		End Function

		Friend Sub InitVars()
			Me.columncreatedby_Text = MyBase.Columns("createdby_Text")
			Me.columnopportunity_Id = MyBase.Columns("opportunity_Id")
		End Sub

		Private Sub InitClass()
			Me.columncreatedby_Text = New DataColumn("createdby_Text", GetType(String), Nothing, MappingType.SimpleContent)
			MyBase.Columns.Add(Me.columncreatedby_Text)
			' This column carries no constraint of its own; the foreign key of
			' opportunity_createdby is attached to it when the relation is added.
			Me.columnopportunity_Id = New DataColumn("opportunity_Id", GetType(Integer), Nothing, MappingType.Hidden)
			MyBase.Columns.Add(Me.columnopportunity_Id)
		End Sub
	End Class


	''' <summary>
	''' Field table for modifiedon, built the same way as createdon.
	''' </summary>
	Public Class modifiedonDataTable
		Inherits DataTable

		Private columnmodifiedon_Text As DataColumn

		Private columnopportunity_Id As DataColumn

		Friend Sub New()
			MyBase.New("modifiedon")
			Me.InitClass
		End Sub

		Friend Sub New(ByVal table As DataTable)
			MyBase.New(table.TableName)
		End Sub

		Friend ReadOnly Property opportunity_IdColumn() As DataColumn
			Get
				Return Me.columnopportunity_Id
			End Get
		End Property

		Protected Overrides Function CreateInstance() As DataTable
			Return New modifiedonDataTable(Me)
		End Function

		Friend Sub InitVars()
			Me.columnmodifiedon_Text = MyBase.Columns("modifiedon_Text")
			Me.columnopportunity_Id = MyBase.Columns("opportunity_Id")
		End Sub

		Private Sub InitClass()
			' Also a String column, so the value stays as written in the source XML.
			Me.columnmodifiedon_Text = New DataColumn("modifiedon_Text", GetType(String), Nothing, MappingType.SimpleContent)
			MyBase.Columns.Add(Me.columnmodifiedon_Text)
			Me.columnopportunity_Id = New DataColumn("opportunity_Id", GetType(Integer), Nothing, MappingType.Hidden)
			MyBase.Columns.Add(Me.columnopportunity_Id)
		End Sub
	End Class


	''' <summary>
	''' Field table for modifiedby; its rows are removed or rekeyed along with their opportunity
	''' through the cascading foreign key.
	''' </summary>
	Public Class modifiedbyDataTable
		Inherits DataTable

		Private columnmodifiedby_Text As DataColumn

		Private columnopportunity_Id As DataColumn

		Friend Sub New()
			MyBase.New("modifiedby")
			Me.InitClass
		End Sub

		Friend Sub New(ByVal table As DataTable)
			MyBase.New(table.TableName)
		End Sub

		Friend ReadOnly Property opportunity_IdColumn() As DataColumn
			Get
				Return Me.columnopportunity_Id
			End Get
		End Property

		Protected Overrides Function CreateInstance() As DataTable
			Return New modifiedbyDataTable(Me)
		End Function

		''' <summary>
		''' Called from outside the class, so a schema rebuilt elsewhere can rebind both cached
		''' columns by name.
		''' </summary>
		Friend Sub InitVars()
			Me.columnmodifiedby_Text = MyBase.Columns("modifiedby_Text")
			Me.columnopportunity_Id = MyBase.Columns("opportunity_Id")
		End Sub

		Private Sub InitClass()
			Me.columnmodifiedby_Text = New DataColumn("modifiedby_Text", GetType(String), Nothing, MappingType.SimpleContent)
			MyBase.Columns.Add(Me.columnmodifiedby_Text)
			Me.columnopportunity_Id = New DataColumn("opportunity_Id", GetType(Integer), Nothing, MappingType.Hidden)
			MyBase.Columns.Add(Me.columnopportunity_Id)
		End Sub
	End Class


	''' <summary>
	''' Field table for statecode; an opportunity without that element simply has no row here.
	''' </summary>
	Public Class statecodeDataTable
		Inherits DataTable

		Private columnstatecode_Text As DataColumn

		Private columnopportunity_Id As DataColumn

		Friend Sub New()
			MyBase.New("statecode")
			Me.InitClass
		End Sub

		Friend Sub New(ByVal table As DataTable)
			MyBase.New(table.TableName)
		End Sub

		Friend ReadOnly Property opportunity_IdColumn() As DataColumn
			Get
				Return Me.columnopportunity_Id
			End Get
		End Property

		Protected Overrides Function CreateInstance() As DataTable
			Return New statecodeDataTable(Me)
		End Function

		Friend Sub InitVars()
			Me.columnstatecode_Text = MyBase.Columns("statecode_Text")
			Me.columnopportunity_Id = MyBase.Columns("opportunity_Id")
		End Sub

		Private Sub InitClass()
			' The text column comes first, so the value is at index 0 of every row, as the example
			' program's field(0) expects.
			Me.columnstatecode_Text = New DataColumn("statecode_Text", GetType(String), Nothing, MappingType.SimpleContent)
			MyBase.Columns.Add(Me.columnstatecode_Text)
			Me.columnopportunity_Id = New DataColumn("opportunity_Id", GetType(Integer), Nothing, MappingType.Hidden)
			MyBase.Columns.Add(Me.columnopportunity_Id)
		End Sub
	End Class


	''' <summary>
	''' Field table for statuscode; an opportunity with two statuscode elements would get two rows
	''' here, since nothing limits the count.
	''' </summary>
	Public Class statuscodeDataTable
		Inherits DataTable

		Private columnstatuscode_Text As DataColumn

		Private columnopportunity_Id As DataColumn

		Friend Sub New()
			MyBase.New("statuscode")
			Me.InitClass
		End Sub

		Friend Sub New(ByVal table As DataTable)
			MyBase.New(table.TableName)
		End Sub

		Friend ReadOnly Property opportunity_IdColumn() As DataColumn
			Get
				Return Me.columnopportunity_Id
			End Get
		End Property

		''' <summary>
		''' Returns a name-only statuscodeDataTable; the schema is copied into it by the base class
		''' afterwards.
		''' </summary>
		Protected Overrides Function CreateInstance() As DataTable
			Return New statuscodeDataTable(Me)
		End Function

		Friend Sub InitVars()
			Me.columnstatuscode_Text = MyBase.Columns("statuscode_Text")
			Me.columnopportunity_Id = MyBase.Columns("opportunity_Id")
		End Sub

		Private Sub InitClass()
			Me.columnstatuscode_Text = New DataColumn("statuscode_Text", GetType(String), Nothing, MappingType.SimpleContent)
			MyBase.Columns.Add(Me.columnstatuscode_Text)
			Me.columnopportunity_Id = New DataColumn("opportunity_Id", GetType(Integer), Nothing, MappingType.Hidden)
			MyBase.Columns.Add(Me.columnopportunity_Id)
		End Sub
	End Class


	''' <summary>
	''' Field table for isrevenuesystemcalculated; the value is kept as text and not converted to
	''' another type.
	''' </summary>
	Public Class isrevenuesystemcalculatedDataTable
		Inherits DataTable

		Private columnisrevenuesystemcalculated_Text As DataColumn

		Private columnopportunity_Id As DataColumn

		Friend Sub New()
			MyBase.New("isrevenuesystemcalculated")
			Me.InitClass
		End Sub

		Friend Sub New(ByVal table As DataTable)
			MyBase.New(table.TableName)
		End Sub

		Friend ReadOnly Property opportunity_IdColumn() As DataColumn
			Get
				Return Me.columnopportunity_Id
			End Get
		End Property

		Protected Overrides Function CreateInstance() As DataTable
			Return New isrevenuesystemcalculatedDataTable(Me)
		End Function

		Friend Sub InitVars()
			Me.columnisrevenuesystemcalculated_Text = MyBase.Columns("isrevenuesystemcalculated_Text")
			Me.columnopportunity_Id = MyBase.Columns("opportunity_Id")
		End Sub

		Private Sub InitClass()
			Me.columnisrevenuesystemcalculated_Text = New DataColumn("isrevenuesystemcalculated_Text", GetType(String), Nothing, MappingType.SimpleContent)
			MyBase.Columns.Add(Me.columnisrevenuesystemcalculated_Text)
			Me.columnopportunity_Id = New DataColumn("opportunity_Id", GetType(Integer), Nothing, MappingType.Hidden)
			MyBase.Columns.Add(Me.columnopportunity_Id)
		End Sub
	End Class


	''' <summary>
	''' Field table for customerid; the stored value is the element text only, not a link to any
	''' other table.
	''' </summary>
	Public Class customeridDataTable
		Inherits DataTable

		Private columncustomerid_Text As DataColumn

		Private columnopportunity_Id As DataColumn

		Friend Sub New()
			MyBase.New("customerid")
			Me.InitClass
		End Sub

		Friend Sub New(ByVal table As DataTable)
			MyBase.New(table.TableName)
		End Sub

		Friend ReadOnly Property opportunity_IdColumn() As DataColumn
			Get
				Return Me.columnopportunity_Id
			End Get
		End Property

		Protected Overrides Function CreateInstance() As DataTable
			Return New customeridDataTable(Me)
		End Function

		Friend Sub InitVars()
			Me.columncustomerid_Text = MyBase.Columns("customerid_Text")
			Me.columnopportunity_Id = MyBase.Columns("opportunity_Id")
		End Sub

		Private Sub InitClass()
			Me.columncustomerid_Text = New DataColumn("customerid_Text", GetType(String), Nothing, MappingType.SimpleContent)
			MyBase.Columns.Add(Me.columncustomerid_Text)
			' The hidden key is only filled when a row is read nested under an opportunity or
			' added with the value set; rows added without it keep a null key.
			Me.columnopportunity_Id = New DataColumn("opportunity_Id", GetType(Integer), Nothing, MappingType.Hidden)
			MyBase.Columns.Add(Me.columnopportunity_Id)
		End Sub
	End Class


	''' <summary>
	''' Field table for ownerid, the last of the untyped code fields before the CFP tables.
	''' </summary>
	Public Class owneridDataTable
		Inherits DataTable

		Private columnownerid_Text As DataColumn

		Private columnopportunity_Id As DataColumn

		Friend Sub New()
			MyBase.New("ownerid")
			Me.InitClass
		End Sub

		Friend Sub New(ByVal table As DataTable)
			MyBase.New(table.TableName)
		End Sub

		Friend ReadOnly Property opportunity_IdColumn() As DataColumn
			Get
				Return Me.columnopportunity_Id
			End Get
		End Property

		Protected Overrides Function CreateInstance() As DataTable
			Return New owneridDataTable(Me)
		End Function

		Friend Sub InitVars()
			Me.columnownerid_Text = MyBase.Columns("ownerid_Text")
			Me.columnopportunity_Id = MyBase.Columns("opportunity_Id")
		End Sub

		Private Sub InitClass()
			Me.columnownerid_Text = New DataColumn("ownerid_Text", GetType(String), Nothing, MappingType.SimpleContent)
			MyBase.Columns.Add(Me.columnownerid_Text)
			Me.columnopportunity_Id = New DataColumn("opportunity_Id", GetType(Integer), Nothing, MappingType.Hidden)
			MyBase.Columns.Add(Me.columnopportunity_Id)
		End Sub
	End Class


	''' <summary>
	''' Field table for CFPproductproductsubtypes; its name is used unchanged as the XML element
	''' name and the relation suffix.
	''' </summary>
	Public Class CFPproductproductsubtypesDataTable
		Inherits DataTable

		Private columnCFPproductproductsubtypes_Text As DataColumn

		Private columnopportunity_Id As DataColumn

		Friend Sub New()
			MyBase.New("CFPproductproductsubtypes")
			Me.InitClass
		End Sub

		Friend Sub New(ByVal table As DataTable)
			MyBase.New(table.TableName)
		End Sub

		Friend ReadOnly Property opportunity_IdColumn() As DataColumn
			Get
				Return Me.columnopportunity_Id
			End Get
		End Property

		Protected Overrides Function CreateInstance() As DataTable
			Return New CFPproductproductsubtypesDataTable(Me)
		End Function

		Friend Sub InitVars()
			Me.columnCFPproductproductsubtypes_Text = MyBase.Columns("CFPproductproductsubtypes_Text")
			Me.columnopportunity_Id = MyBase.Columns("opportunity_Id")
		End Sub

		Private Sub InitClass()
			Me.columnCFPproductproductsubtypes_Text = New DataColumn("CFPproductproductsubtypes_Text", GetType(String), Nothing, MappingType.SimpleContent)
			MyBase.Columns.Add(Me.columnCFPproductproductsubtypes_Text)
			Me.columnopportunity_Id = New DataColumn("opportunity_Id", GetType(Integer), Nothing, MappingType.Hidden)
			MyBase.Columns.Add(Me.columnopportunity_Id)
		End Sub
	End Class


	''' <summary>
	''' Field table for CFPproductspecialist, built exactly like the other field tables.
	''' </summary>
	Public Class CFPproductspecialistDataTable
		Inherits DataTable

		Private columnCFPproductspecialist_Text As DataColumn

		Private columnopportunity_Id As DataColumn

		Friend Sub New()
			MyBase.New("CFPproductspecialist")
			Me.InitClass
		End Sub

		Friend Sub New(ByVal table As DataTable)
			MyBase.New(table.TableName)
		End Sub

		Friend ReadOnly Property opportunity_IdColumn() As DataColumn
			Get
				Return Me.columnopportunity_Id
			End Get
		End Property

		Protected Overrides Function CreateInstance() As DataTable
			Return New CFPproductspecialistDataTable(Me)
		End Function

		Friend Sub InitVars()
			Me.columnCFPproductspecialist_Text = MyBase.Columns("CFPproductspecialist_Text")
			Me.columnopportunity_Id = MyBase.Columns("opportunity_Id")
		End Sub

		Private Sub InitClass()
			Me.columnCFPproductspecialist_Text = New DataColumn("CFPproductspecialist_Text", GetType(String), Nothing, MappingType.SimpleContent)
			MyBase.Columns.Add(Me.columnCFPproductspecialist_Text)
			Me.columnopportunity_Id = New DataColumn("opportunity_Id", GetType(Integer), Nothing, MappingType.Hidden)
			MyBase.Columns.Add(Me.columnopportunity_Id)
		End Sub
	End Class


	''' <summary>
	''' Field table for CFPleadsourcecodename; the table name must match the element name for
	''' ReadXml to put rows here.
	''' </summary>
	Public Class CFPleadsourcecodenameDataTable
		Inherits DataTable

		Private columnCFPleadsourcecodename_Text As DataColumn

		Private columnopportunity_Id As DataColumn

		Friend Sub New()
			MyBase.New("CFPleadsourcecodename")
			Me.InitClass
		End Sub

		Friend Sub New(ByVal table As DataTable)
			MyBase.New(table.TableName)
		End Sub

		Friend ReadOnly Property opportunity_IdColumn() As DataColumn
			Get
				Return Me.columnopportunity_Id
			End Get
		End Property

		Protected Overrides Function CreateInstance() As DataTable
			Return New CFPleadsourcecodenameDataTable(Me)
		End Function

		Friend Sub InitVars()
			Me.columnCFPleadsourcecodename_Text = MyBase.Columns("CFPleadsourcecodename_Text")
			Me.columnopportunity_Id = MyBase.Columns("opportunity_Id")
		End Sub

		Private Sub InitClass()
			Me.columnCFPleadsourcecodename_Text = New DataColumn("CFPleadsourcecodename_Text", GetType(String), Nothing, MappingType.SimpleContent)
			MyBase.Columns.Add(Me.columnCFPleadsourcecodename_Text)
			Me.columnopportunity_Id = New DataColumn("opportunity_Id", GetType(Integer), Nothing, MappingType.Hidden)
			MyBase.Columns.Add(Me.columnopportunity_Id)
		End Sub
	End Class


	''' <summary>
	''' Field table for CFPfulfillmentstage, the last child of opportunity and so the last one
	''' ChildRelations lists.
	''' </summary>
	Public Class CFPfulfillmentstageDataTable
		Inherits DataTable

		Private columnCFPfulfillmentstage_Text As DataColumn

		Private columnopportunity_Id As DataColumn

		Friend Sub New()
			MyBase.New("CFPfulfillmentstage")
			Me.InitClass
		End Sub

		Friend Sub New(ByVal table As DataTable)
			MyBase.New(table.TableName)
		End Sub

		Friend ReadOnly Property opportunity_IdColumn() As DataColumn
			Get
				Return Me.columnopportunity_Id
			End Get
		End Property

		Protected Overrides Function CreateInstance() As DataTable
			Return New CFPfulfillmentstageDataTable(Me)
		End Function

		Friend Sub InitVars()
			Me.columnCFPfulfillmentstage_Text = MyBase.Columns("CFPfulfillmentstage_Text")
			Me.columnopportunity_Id = MyBase.Columns("opportunity_Id")
		End Sub

		''' <summary>
		''' Column order matters here as in every field table: text first at index 0, hidden key
		''' second.
		''' </summary>
		Private Sub InitClass()
			Me.columnCFPfulfillmentstage_Text = New DataColumn("CFPfulfillmentstage_Text", GetType(String), Nothing, MappingType.SimpleContent)
			MyBase.Columns.Add(Me.columnCFPfulfillmentstage_Text)
			Me.columnopportunity_Id = New DataColumn("opportunity_Id", GetType(Integer), Nothing, MappingType.Hidden)
			MyBase.Columns.Add(Me.columnopportunity_Id)
		End Sub
	End Class
End Class
