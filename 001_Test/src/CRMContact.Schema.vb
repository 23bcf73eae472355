' Builds the in-memory schema of a contact dataset, made of one contact table and twenty-eight
' child tables, each linked back to the contact by its own contact_Id column. InitClass first
' fixes dataset-wide naming, culture and comparison settings. It then creates and registers every
' table, gives each child table a cascading foreign key to contact.contact_Id, and adds a matching
' nested relation for each pair. The order of those steps matters: constraints and relations can
' only name columns of tables already in this dataset, and the relations rely on the constraints
' added before them for their cascade rules. Every link uses the same single-column key, so one
' contact row may own any number of rows in each child table.
Option Strict Off
Option Explicit On



Partial Public Class CRMContact
    Inherits System.Data.DataSet
	
	''' <summary>
	''' Meant to run once on a fresh instance. Each constraint and relation name is a fixed literal,
	''' so a second call on the same instance would find those relation names already in Relations
	''' and fail there.
	''' </summary>
	Private Sub InitClass()
		' DataSetName becomes the root element name when the dataset is written as XML. The empty
		' Prefix means elements are written without a namespace prefix.
		Me.DataSetName = "CRMContact"
		Me.Prefix = ""
		' Written XML is qualified with this namespace. XML loaded into this schema needs the same
		' namespace for its elements to line up with these tables.
		Me.Namespace = "http://tempuri.org/Contact.xsd"
		' Fixing the locale makes sorting, string comparison and Select or filter expressions
		' behave the same whatever the machine's culture. Tables take this locale unless they set
		' their own.
		Me.Locale = New System.Globalization.CultureInfo("en-US")
		' With case-insensitive comparison, string values that differ only by case, such as "Abc"
		' and "abc", compare equal in filters, sorts and unique checks.
		Me.CaseSensitive = false
		' While this is false, rows that break the unique and foreign key constraints added below
		' are accepted without error. Setting it to true later checks every row at once and throws
		' ConstraintException on the first violation, for example a child contact_Id with no
		' matching contact.
		Me.EnforceConstraints = false
		' Tables must be added before any constraint or relation below refers to them, because
		' both require the parent and child columns to belong to this same dataset. Each typed
		' field keeps the table so its contact_IdColumn can be reached directly. Tables are
		' indexed in the order they are added, so contact sits at index 0.
		Me.tablecontact = New contactDataTable()
		MyBase.Tables.Add(Me.tablecontact)
		' This and every table added after it is a child of contact, tied to it only through its
		' own contact_Id column.
		Me.tablepreferredcontactmethodcode = New preferredcontactmethodcodeDataTable()
		MyBase.Tables.Add(Me.tablepreferredcontactmethodcode)
		Me.tablebirthdate = New birthdateDataTable()
		MyBase.Tables.Add(Me.tablebirthdate)
		Me.tablegendercode = New gendercodeDataTable()
		MyBase.Tables.Add(Me.tablegendercode)
		Me.tablefamilystatuscode = New familystatuscodeDataTable()
		MyBase.Tables.Add(Me.tablefamilystatuscode)
		Me.tabledonotphone = New donotphoneDataTable()
		MyBase.Tables.Add(Me.tabledonotphone)
		Me.tabledonotfax = New donotfaxDataTable()
		MyBase.Tables.Add(Me.tabledonotfax)
		Me.tabledonotemail = New donotemailDataTable()
		MyBase.Tables.Add(Me.tabledonotemail)
		Me.tabledonotpostalmail = New donotpostalmailDataTable()
		MyBase.Tables.Add(Me.tabledonotpostalmail)
		Me.tabledonotbulkemail = New donotbulkemailDataTable()
		MyBase.Tables.Add(Me.tabledonotbulkemail)
		Me.tabledonotbulkpostalmail = New donotbulkpostalmailDataTable()
		MyBase.Tables.Add(Me.tabledonotbulkpostalmail)
		Me.tablecreatedon = New createdonDataTable()
		MyBase.Tables.Add(Me.tablecreatedon)
		Me.tablecreditonhold = New creditonholdDataTable()
		MyBase.Tables.Add(Me.tablecreditonhold)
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
		Me.tableownerid = New owneridDataTable()
		MyBase.Tables.Add(Me.tableownerid)
		' The remaining tables follow the same create-then-add pattern. A table added here without
		' a constraint and relation block below would stay unlinked to contact.
		Me.tableCFPaddr1state = New CFPaddr1stateDataTable()
		MyBase.Tables.Add(Me.tableCFPaddr1state)
		Me.tableCFPbusinesstypecode = New CFPbusinesstypecodeDataTable()
		MyBase.Tables.Add(Me.tableCFPbusinesstypecode)
		Me.tableZENVILOREmployeeCode = New ZENVILOREmployeeCodeDataTable()
		MyBase.Tables.Add(Me.tableZENVILOREmployeeCode)
		Me.tableCFPentitytype = New CFPentitytypeDataTable()
		MyBase.Tables.Add(Me.tableCFPentitytype)
		Me.tableZENVILORFarmInvolvement = New ZENVILORFarmInvolvementDataTable()
		MyBase.Tables.Add(Me.tableZENVILORFarmInvolvement)
		Me.tableCFPhqstate = New CFPhqstateDataTable()
		MyBase.Tables.Add(Me.tableCFPhqstate)
		Me.tableCFPmainbranch = New CFPmainbranchDataTable()
		MyBase.Tables.Add(Me.tableCFPmainbranch)
		Me.tableCFPmajoragproduct = New CFPmajoragproductDataTable()
		MyBase.Tables.Add(Me.tableCFPmajoragproduct)
		Me.tableCFPtaxidtype = New CFPtaxidtypeDataTable()
		MyBase.Tables.Add(Me.tableCFPtaxidtype)
		Me.tableCFPw9certification = New CFPw9certificationDataTable()
		' This is the last table, at index 28 of Tables; any code that reads tables by position
		' depends on this add order.
		MyBase.Tables.Add(Me.tableCFPw9certification)
		
		' The single fkc variable is reused for all twenty-eight constraints. Earlier constraint
		' objects stay reachable through their child tables' Constraints collections after fkc is
		' reassigned.
		Dim fkc As System.Data.ForeignKeyConstraint
		
		' Parent columns come first (contact.contact_Id), child columns second. The two columns
		' must have matching data types, or creating or adding the constraint fails.
		fkc = New ForeignKeyConstraint("contact_preferredcontactmethodcode", New DataColumn() {Me.tablecontact.contact_IdColumn}, New DataColumn() {Me.tablepreferredcontactmethodcode.contact_IdColumn})
		' The constraint lives in the child table's collection. Adding it also gives
		' contact.contact_Id a unique constraint if it has none, so once constraints are enforced,
		' contact_Id must be distinct across contact rows.
		Me.tablepreferredcontactmethodcode.Constraints.Add(fkc)
		' Rules set after Add still apply, because the collection holds this same object. With
		' AcceptRejectRule.None, calling AcceptChanges or RejectChanges on a contact row leaves
		' its child rows' pending changes untouched.
		fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
		' Cascade delete: deleting the contact row whose contact_Id is 5 also deletes every
		' preferredcontactmethodcode row whose contact_Id is 5.
		fkc.DeleteRule = System.Data.Rule.Cascade
		' Cascade update: changing a contact's contact_Id from 5 to 7 rewrites the matching child
		' rows from 5 to 7, so they stay attached to the same contact.
		fkc.UpdateRule = System.Data.Rule.Cascade
		
		' Each block repeats the same four steps for one child table. The constraint name is
		' "contact_" plus the child table's name, the same name its relation gets further down.
		fkc = New ForeignKeyConstraint("contact_birthdate", New DataColumn() {Me.tablecontact.contact_IdColumn}, New DataColumn() {Me.tablebirthdate.contact_IdColumn})
		Me.tablebirthdate.Constraints.Add(fkc)
		fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
		fkc.DeleteRule = System.Data.Rule.Cascade
		fkc.UpdateRule = System.Data.Rule.Cascade
		
		fkc = New ForeignKeyConstraint("contact_gendercode", New DataColumn() {Me.tablecontact.contact_IdColumn}, New DataColumn() {Me.tablegendercode.contact_IdColumn})
		Me.tablegendercode.Constraints.Add(fkc)
		fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
		fkc.DeleteRule = System.Data.Rule.Cascade
		fkc.UpdateRule = System.Data.Rule.Cascade
		
		fkc = New ForeignKeyConstraint("contact_familystatuscode", New DataColumn() {Me.tablecontact.contact_IdColumn}, New DataColumn() {Me.tablefamilystatuscode.contact_IdColumn})
		Me.tablefamilystatuscode.Constraints.Add(fkc)
		fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
		fkc.DeleteRule = System.Data.Rule.Cascade
		fkc.UpdateRule = System.Data.Rule.Cascade
		
		fkc = New ForeignKeyConstraint("contact_donotphone", New DataColumn() {Me.tablecontact.contact_IdColumn}, New DataColumn() {Me.tabledonotphone.contact_IdColumn})
		Me.tabledonotphone.Constraints.Add(fkc)
		fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
		fkc.DeleteRule = System.Data.Rule.Cascade
		fkc.UpdateRule = System.Data.Rule.Cascade
		
		fkc = New ForeignKeyConstraint("contact_donotfax", New DataColumn() {Me.tablecontact.contact_IdColumn}, New DataColumn() {Me.tabledonotfax.contact_IdColumn})
		Me.tabledonotfax.Constraints.Add(fkc)
		fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
		fkc.DeleteRule = System.Data.Rule.Cascade
		fkc.UpdateRule = System.Data.Rule.Cascade
		
		fkc = New ForeignKeyConstraint("contact_donotemail", New DataColumn() {Me.tablecontact.contact_IdColumn}, New DataColumn() {Me.tabledonotemail.contact_IdColumn})
		Me.tabledonotemail.Constraints.Add(fkc)
		fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
		fkc.DeleteRule = System.Data.Rule.Cascade
		fkc.UpdateRule = System.Data.Rule.Cascade
		
		fkc = New ForeignKeyConstraint("contact_donotpostalmail", New DataColumn() {Me.tablecontact.contact_IdColumn}, New DataColumn() {Me.tabledonotpostalmail.contact_IdColumn})
		Me.tabledonotpostalmail.Constraints.Add(fkc)
		fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
		fkc.DeleteRule = System.Data.Rule.Cascade
		fkc.UpdateRule = System.Data.Rule.Cascade
		
		fkc = New ForeignKeyConstraint("contact_donotbulkemail", New DataColumn() {Me.tablecontact.contact_IdColumn}, New DataColumn() {Me.tabledonotbulkemail.contact_IdColumn})
		Me.tabledonotbulkemail.Constraints.Add(fkc)
		fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
		fkc.DeleteRule = System.Data.Rule.Cascade
		fkc.UpdateRule = System.Data.Rule.Cascade
		
		fkc = New ForeignKeyConstraint("contact_donotbulkpostalmail", New DataColumn() {Me.tablecontact.contact_IdColumn}, New DataColumn() {Me.tabledonotbulkpostalmail.contact_IdColumn})
		Me.tabledonotbulkpostalmail.Constraints.Add(fkc)
		fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
		fkc.DeleteRule = System.Data.Rule.Cascade
		fkc.UpdateRule = System.Data.Rule.Cascade
		
		' A child row whose contact_Id is null is not checked against contact, so it may exist
		' without any parent row.
		fkc = New ForeignKeyConstraint("contact_createdon", New DataColumn() {Me.tablecontact.contact_IdColumn}, New DataColumn() {Me.tablecreatedon.contact_IdColumn})
		Me.tablecreatedon.Constraints.Add(fkc)
		fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
		fkc.DeleteRule = System.Data.Rule.Cascade
		fkc.UpdateRule = System.Data.Rule.Cascade
		
		fkc = New ForeignKeyConstraint("contact_creditonhold", New DataColumn() {Me.tablecontact.contact_IdColumn}, New DataColumn() {Me.tablecreditonhold.contact_IdColumn})
		Me.tablecreditonhold.Constraints.Add(fkc)
		fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
		fkc.DeleteRule = System.Data.Rule.Cascade
		fkc.UpdateRule = System.Data.Rule.Cascade
		
		fkc = New ForeignKeyConstraint("contact_createdby", New DataColumn() {Me.tablecontact.contact_IdColumn}, New DataColumn() {Me.tablecreatedby.contact_IdColumn})
		Me.tablecreatedby.Constraints.Add(fkc)
		fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
		fkc.DeleteRule = System.Data.Rule.Cascade
		fkc.UpdateRule = System.Data.Rule.Cascade
		
		fkc = New ForeignKeyConstraint("contact_modifiedon", New DataColumn() {Me.tablecontact.contact_IdColumn}, New DataColumn() {Me.tablemodifiedon.contact_IdColumn})
		Me.tablemodifiedon.Constraints.Add(fkc)
		fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
		fkc.DeleteRule = System.Data.Rule.Cascade
		fkc.UpdateRule = System.Data.Rule.Cascade
		
		fkc = New ForeignKeyConstraint("contact_modifiedby", New DataColumn() {Me.tablecontact.contact_IdColumn}, New DataColumn() {Me.tablemodifiedby.contact_IdColumn})
		Me.tablemodifiedby.Constraints.Add(fkc)
		fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
		fkc.DeleteRule = System.Data.Rule.Cascade
		fkc.UpdateRule = System.Data.Rule.Cascade
		
		fkc = New ForeignKeyConstraint("contact_statecode", New DataColumn() {Me.tablecontact.contact_IdColumn}, New DataColumn() {Me.tablestatecode.contact_IdColumn})
		Me.tablestatecode.Constraints.Add(fkc)
		fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
		fkc.DeleteRule = System.Data.Rule.Cascade
		fkc.UpdateRule = System.Data.Rule.Cascade
		
		fkc = New ForeignKeyConstraint("contact_statuscode", New DataColumn() {Me.tablecontact.contact_IdColumn}, New DataColumn() {Me.tablestatuscode.contact_IdColumn})
		Me.tablestatuscode.Constraints.Add(fkc)
		fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
		fkc.DeleteRule = System.Data.Rule.Cascade
		fkc.UpdateRule = System.Data.Rule.Cascade
		
		fkc = New ForeignKeyConstraint("contact_ownerid", New DataColumn() {Me.tablecontact.contact_IdColumn}, New DataColumn() {Me.tableownerid.contact_IdColumn})
		Me.tableownerid.Constraints.Add(fkc)
		fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
		fkc.DeleteRule = System.Data.Rule.Cascade
		fkc.UpdateRule = System.Data.Rule.Cascade
		
		' A CFPaddr1state row added with contact_Id 9 when no contact has 9 is accepted now, but
		' is rejected once EnforceConstraints is turned on.
		fkc = New ForeignKeyConstraint("contact_CFPaddr1state", New DataColumn() {Me.tablecontact.contact_IdColumn}, New DataColumn() {Me.tableCFPaddr1state.contact_IdColumn})
		Me.tableCFPaddr1state.Constraints.Add(fkc)
		fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
		fkc.DeleteRule = System.Data.Rule.Cascade
		fkc.UpdateRule = System.Data.Rule.Cascade
		
		fkc = New ForeignKeyConstraint("contact_CFPbusinesstypecode", New DataColumn() {Me.tablecontact.contact_IdColumn}, New DataColumn() {Me.tableCFPbusinesstypecode.contact_IdColumn})
		Me.tableCFPbusinesstypecode.Constraints.Add(fkc)
		fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
		fkc.DeleteRule = System.Data.Rule.Cascade
		fkc.UpdateRule = System.Data.Rule.Cascade
		
		fkc = New ForeignKeyConstraint("contact_ZENVILOREmployeeCode", New DataColumn() {Me.tablecontact.contact_IdColumn}, New DataColumn() {Me.tableZENVILOREmployeeCode.contact_IdColumn})
		Me.tableZENVILOREmployeeCode.Constraints.Add(fkc)
		fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
		fkc.DeleteRule = System.Data.Rule.Cascade
		fkc.UpdateRule = System.Data.Rule.Cascade
		
		fkc = New ForeignKeyConstraint("contact_CFPentitytype", New DataColumn() {Me.tablecontact.contact_IdColumn}, New DataColumn() {Me.tableCFPentitytype.contact_IdColumn})
		Me.tableCFPentitytype.Constraints.Add(fkc)
		fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
		fkc.DeleteRule = System.Data.Rule.Cascade
		fkc.UpdateRule = System.Data.Rule.Cascade
		
		fkc = New ForeignKeyConstraint("contact_ZENVILORFarmInvolvement", New DataColumn() {Me.tablecontact.contact_IdColumn}, New DataColumn() {Me.tableZENVILORFarmInvolvement.contact_IdColumn})
		Me.tableZENVILORFarmInvolvement.Constraints.Add(fkc)
		fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
		fkc.DeleteRule = System.Data.Rule.Cascade
		fkc.UpdateRule = System.Data.Rule.Cascade
		
		fkc = New ForeignKeyConstraint("contact_CFPhqstate", New DataColumn() {Me.tablecontact.contact_IdColumn}, New DataColumn() {Me.tableCFPhqstate.contact_IdColumn})
		Me.tableCFPhqstate.Constraints.Add(fkc)
		fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
		fkc.DeleteRule = System.Data.Rule.Cascade
		fkc.UpdateRule = System.Data.Rule.Cascade
		
		fkc = New ForeignKeyConstraint("contact_CFPmainbranch", New DataColumn() {Me.tablecontact.contact_IdColumn}, New DataColumn() {Me.tableCFPmainbranch.contact_IdColumn})
		Me.tableCFPmainbranch.Constraints.Add(fkc)
		fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
		fkc.DeleteRule = System.Data.Rule.Cascade
		fkc.UpdateRule = System.Data.Rule.Cascade
		
		fkc = New ForeignKeyConstraint("contact_CFPmajoragproduct", New DataColumn() {Me.tablecontact.contact_IdColumn}, New DataColumn() {Me.tableCFPmajoragproduct.contact_IdColumn})
		Me.tableCFPmajoragproduct.Constraints.Add(fkc)
		fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
		fkc.DeleteRule = System.Data.Rule.Cascade
		fkc.UpdateRule = System.Data.Rule.Cascade
		
		fkc = New ForeignKeyConstraint("contact_CFPtaxidtype", New DataColumn() {Me.tablecontact.contact_IdColumn}, New DataColumn() {Me.tableCFPtaxidtype.contact_IdColumn})
		Me.tableCFPtaxidtype.Constraints.Add(fkc)
		fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
		fkc.DeleteRule = System.Data.Rule.Cascade
		fkc.UpdateRule = System.Data.Rule.Cascade
		
		' This is the last of the twenty-eight constraints, one per child table. A new child table
		' needs its own block here; otherwise deleting a contact would leave that table's rows
		' behind.
		fkc = New ForeignKeyConstraint("contact_CFPw9certification", New DataColumn() {Me.tablecontact.contact_IdColumn}, New DataColumn() {Me.tableCFPw9certification.contact_IdColumn})
		Me.tableCFPw9certification.Constraints.Add(fkc)
		fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
		fkc.DeleteRule = System.Data.Rule.Cascade
		fkc.UpdateRule = System.Data.Rule.Cascade
		
		' Passing false for createConstraints means the relation adds no constraint of its own.
		' The cascade behaviour comes entirely from the matching fkc added above. The relation is
		' what GetChildRows and GetParentRow use to move between a contact and its rows in this
		' table.
		Me.relationcontact_preferredcontactmethodcode = New DataRelation("contact_preferredcontactmethodcode", New DataColumn() {Me.tablecontact.contact_IdColumn}, New DataColumn() {Me.tablepreferredcontactmethodcode.contact_IdColumn}, false)
		' Nested makes WriteXml place each child row as an element inside its contact's element
		' rather than at the top level. ReadXml uses that nesting to fill in the child's
		' contact_Id from the enclosing contact.
		Me.relationcontact_preferredcontactmethodcode.Nested = true
		' Relations.Add requires both tables to be in this dataset and the relation name to be
		' unused in this collection. It is separate from the Constraints collection, so sharing a
		' name with the constraint above is allowed.
		MyBase.Relations.Add(Me.relationcontact_preferredcontactmethodcode)
		
		Me.relationcontact_birthdate = New DataRelation("contact_birthdate", New DataColumn() {Me.tablecontact.contact_IdColumn}, New DataColumn() {Me.tablebirthdate.contact_IdColumn}, false)
		Me.relationcontact_birthdate.Nested = true
		MyBase.Relations.Add(Me.relationcontact_birthdate)
		
		Me.relationcontact_gendercode = New DataRelation("contact_gendercode", New DataColumn() {Me.tablecontact.contact_IdColumn}, New DataColumn() {Me.tablegendercode.contact_IdColumn}, false)
		Me.relationcontact_gendercode.Nested = true
		MyBase.Relations.Add(Me.relationcontact_gendercode)
		
		Me.relationcontact_familystatuscode = New DataRelation("contact_familystatuscode", New DataColumn() {Me.tablecontact.contact_IdColumn}, New DataColumn() {Me.tablefamilystatuscode.contact_IdColumn}, false)
		Me.relationcontact_familystatuscode.Nested = true
		MyBase.Relations.Add(Me.relationcontact_familystatuscode)
		
		Me.relationcontact_donotphone = New DataRelation("contact_donotphone", New DataColumn() {Me.tablecontact.contact_IdColumn}, New DataColumn() {Me.tabledonotphone.contact_IdColumn}, false)
		Me.relationcontact_donotphone.Nested = true
		MyBase.Relations.Add(Me.relationcontact_donotphone)
		
		Me.relationcontact_donotfax = New DataRelation("contact_donotfax", New DataColumn() {Me.tablecontact.contact_IdColumn}, New DataColumn() {Me.tabledonotfax.contact_IdColumn}, false)
		Me.relationcontact_donotfax.Nested = true
		MyBase.Relations.Add(Me.relationcontact_donotfax)
		
		Me.relationcontact_donotemail = New DataRelation("contact_donotemail", New DataColumn() {Me.tablecontact.contact_IdColumn}, New DataColumn() {Me.tabledonotemail.contact_IdColumn}, false)
		Me.relationcontact_donotemail.Nested = true
		MyBase.Relations.Add(Me.relationcontact_donotemail)
		
		Me.relationcontact_donotpostalmail = New DataRelation("contact_donotpostalmail", New DataColumn() {Me.tablecontact.contact_IdColumn}, New DataColumn() {Me.tabledonotpostalmail.contact_IdColumn}, false)
		Me.relationcontact_donotpostalmail.Nested = true
		MyBase.Relations.Add(Me.relationcontact_donotpostalmail)
		
		Me.relationcontact_donotbulkemail = New DataRelation("contact_donotbulkemail", New DataColumn() {Me.tablecontact.contact_IdColumn}, New DataColumn() {Me.tabledonotbulkemail.contact_IdColumn}, false)
		Me.relationcontact_donotbulkemail.Nested = true
		MyBase.Relations.Add(Me.relationcontact_donotbulkemail)
		
		Me.relationcontact_donotbulkpostalmail = New DataRelation("contact_donotbulkpostalmail", New DataColumn() {Me.tablecontact.contact_IdColumn}, New DataColumn() {Me.tabledonotbulkpostalmail.contact_IdColumn}, false)
		Me.relationcontact_donotbulkpostalmail.Nested = true
		MyBase.Relations.Add(Me.relationcontact_donotbulkpostalmail)
		
		' Same pattern: with this relation in place, a contact row's createdon rows are returned
		' by GetChildRows through relationcontact_createdon.
		Me.relationcontact_createdon = New DataRelation("contact_createdon", New DataColumn() {Me.tablecontact.contact_IdColumn}, New DataColumn() {Me.tablecreatedon.contact_IdColumn}, false)
		Me.relationcontact_createdon.Nested = true
		MyBase.Relations.Add(Me.relationcontact_createdon)
		
		Me.relationcontact_creditonhold = New DataRelation("contact_creditonhold", New DataColumn() {Me.tablecontact.contact_IdColumn}, New DataColumn() {Me.tablecreditonhold.contact_IdColumn}, false)
		Me.relationcontact_creditonhold.Nested = true
		MyBase.Relations.Add(Me.relationcontact_creditonhold)
		
		Me.relationcontact_createdby = New DataRelation("contact_createdby", New DataColumn() {Me.tablecontact.contact_IdColumn}, New DataColumn() {Me.tablecreatedby.contact_IdColumn}, false)
		Me.relationcontact_createdby.Nested = true
		MyBase.Relations.Add(Me.relationcontact_createdby)
		
		Me.relationcontact_modifiedon = New DataRelation("contact_modifiedon", New DataColumn() {Me.tablecontact.contact_IdColumn}, New DataColumn() {Me.tablemodifiedon.contact_IdColumn}, false)
		Me.relationcontact_modifiedon.Nested = true
		MyBase.Relations.Add(Me.relationcontact_modifiedon)
		
		Me.relationcontact_modifiedby = New DataRelation("contact_modifiedby", New DataColumn() {Me.tablecontact.contact_IdColumn}, New DataColumn() {Me.tablemodifiedby.contact_IdColumn}, false)
		Me.relationcontact_modifiedby.Nested = true
		MyBase.Relations.Add(Me.relationcontact_modifiedby)
		
		Me.relationcontact_statecode = New DataRelation("contact_statecode", New DataColumn() {Me.tablecontact.contact_IdColumn}, New DataColumn() {Me.tablestatecode.contact_IdColumn}, false)
		Me.relationcontact_statecode.Nested = true
		MyBase.Relations.Add(Me.relationcontact_statecode)
		
		Me.relationcontact_statuscode = New DataRelation("contact_statuscode", New DataColumn() {Me.tablecontact.contact_IdColumn}, New DataColumn() {Me.tablestatuscode.contact_IdColumn}, false)
		Me.relationcontact_statuscode.Nested = true
		MyBase.Relations.Add(Me.relationcontact_statuscode)
		
		Me.relationcontact_ownerid = New DataRelation("contact_ownerid", New DataColumn() {Me.tablecontact.contact_IdColumn}, New DataColumn() {Me.tableownerid.contact_IdColumn}, false)
		Me.relationcontact_ownerid.Nested = true
		MyBase.Relations.Add(Me.relationcontact_ownerid)
		
		' Relation names are unique across the whole dataset, unlike constraint names, which only
		' need to be unique within one table. Each block here therefore needs its own distinct
		' name.
		Me.relationcontact_CFPaddr1state = New DataRelation("contact_CFPaddr1state", New DataColumn() {Me.tablecontact.contact_IdColumn}, New DataColumn() {Me.tableCFPaddr1state.contact_IdColumn}, false)
		Me.relationcontact_CFPaddr1state.Nested = true
		MyBase.Relations.Add(Me.relationcontact_CFPaddr1state)
		
		Me.relationcontact_CFPbusinesstypecode = New DataRelation("contact_CFPbusinesstypecode", New DataColumn() {Me.tablecontact.contact_IdColumn}, New DataColumn() {Me.tableCFPbusinesstypecode.contact_IdColumn}, false)
		Me.relationcontact_CFPbusinesstypecode.Nested = true
		MyBase.Relations.Add(Me.relationcontact_CFPbusinesstypecode)
		
		Me.relationcontact_ZENVILOREmployeeCode = New DataRelation("contact_ZENVILOREmployeeCode", New DataColumn() {Me.tablecontact.contact_IdColumn}, New DataColumn() {Me.tableZENVILOREmployeeCode.contact_IdColumn}, false)
		Me.relationcontact_ZENVILOREmployeeCode.Nested = true
		MyBase.Relations.Add(Me.relationcontact_ZENVILOREmployeeCode)
		
		Me.relationcontact_CFPentitytype = New DataRelation("contact_CFPentitytype", New DataColumn() {Me.tablecontact.contact_IdColumn}, New DataColumn() {Me.tableCFPentitytype.contact_IdColumn}, false)
		Me.relationcontact_CFPentitytype.Nested = true
		MyBase.Relations.Add(Me.relationcontact_CFPentitytype)
		
		Me.relationcontact_ZENVILORFarmInvolvement = New DataRelation("contact_ZENVILORFarmInvolvement", New DataColumn() {Me.tablecontact.contact_IdColumn}, New DataColumn() {Me.tableZENVILORFarmInvolvement.contact_IdColumn}, false)
		Me.relationcontact_ZENVILORFarmInvolvement.Nested = true
		MyBase.Relations.Add(Me.relationcontact_ZENVILORFarmInvolvement)
		
		Me.relationcontact_CFPhqstate = New DataRelation("contact_CFPhqstate", New DataColumn() {Me.tablecontact.contact_IdColumn}, New DataColumn() {Me.tableCFPhqstate.contact_IdColumn}, false)
		Me.relationcontact_CFPhqstate.Nested = true
		MyBase.Relations.Add(Me.relationcontact_CFPhqstate)
		
		Me.relationcontact_CFPmainbranch = New DataRelation("contact_CFPmainbranch", New DataColumn() {Me.tablecontact.contact_IdColumn}, New DataColumn() {Me.tableCFPmainbranch.contact_IdColumn}, false)
		Me.relationcontact_CFPmainbranch.Nested = true
		MyBase.Relations.Add(Me.relationcontact_CFPmainbranch)
		
		Me.relationcontact_CFPmajoragproduct = New DataRelation("contact_CFPmajoragproduct", New DataColumn() {Me.tablecontact.contact_IdColumn}, New DataColumn() {Me.tableCFPmajoragproduct.contact_IdColumn}, false)
		Me.relationcontact_CFPmajoragproduct.Nested = true
		MyBase.Relations.Add(Me.relationcontact_CFPmajoragproduct)
		
		Me.relationcontact_CFPtaxidtype = New DataRelation("contact_CFPtaxidtype", New DataColumn() {Me.tablecontact.contact_IdColumn}, New DataColumn() {Me.tableCFPtaxidtype.contact_IdColumn}, false)
		Me.relationcontact_CFPtaxidtype.Nested = true
		MyBase.Relations.Add(Me.relationcontact_CFPtaxidtype)
		
		' After this final relation, contact has twenty-eight child relations, and each child
		' table has exactly one parent relation, all of them nested.
		Me.relationcontact_CFPw9certification = New DataRelation("contact_CFPw9certification", New DataColumn() {Me.tablecontact.contact_IdColumn}, New DataColumn() {Me.tableCFPw9certification.contact_IdColumn}, false)
		Me.relationcontact_CFPw9certification.Nested = true
		MyBase.Relations.Add(Me.relationcontact_CFPw9certification)
		
	End Sub
	
End Class
