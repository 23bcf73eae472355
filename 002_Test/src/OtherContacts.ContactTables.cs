/*
 * Holds the typed tables, rows and event types that the partial OtherContacts DataSet uses for two
 * levels of its data. A contacts row has no data columns of its own and groups contact rows under
 * a CRMOtherContacts row. A contact row carries twenty string fields plus a hidden key and a
 * hidden link back to its contacts row. Each table builds its columns in InitClass and caches them
 * in fields; InitVars re-reads those fields by name, and Clone depends on that. DataTable row
 * notifications pass through the OnRow* overrides into typed events, while rows reach parents and
 * children through relations looked up by name.
 */
#pragma warning disable 1591

namespace Test {
    
    
    /// <summary>
    ///Represents a strongly typed in-memory cache of data.
    ///</summary>
    public partial class OtherContacts : global::System.Data.DataSet {
        /// <summary>
        /// By the component-model naming convention, a method named ShouldSerialize plus a property
        /// name tells designer and TypeDescriptor-based serialization whether to persist that
        /// property. Each of these methods returns false unconditionally, so no matching property
        /// is persisted that way. Returning true from any of them would turn persistence back on
        /// for that one property.
        /// </summary>
        private bool ShouldSerializecontacts() {
            return false;
        }

        private bool ShouldSerializecontact() {
            return false;
        }

        private bool ShouldSerializepreferredcontactmethodcode() {
            return false;
        }

        private bool ShouldSerializebirthdate() {
            return false;
        }

        private bool ShouldSerializegendercode() {
            return false;
        }

        private bool ShouldSerializefamilystatuscode() {
            return false;
        }

        private bool ShouldSerializedonotphone() {
            return false;
        }

        private bool ShouldSerializedonotfax() {
            return false;
        }

        private bool ShouldSerializedonotemail() {
            return false;
        }

        private bool ShouldSerializedonotpostalmail() {
            return false;
        }

        private bool ShouldSerializedonotbulkemail() {
            return false;
        }

        private bool ShouldSerializedonotbulkpostalmail() {
            return false;
        }

        private bool ShouldSerializecreatedon() {
            return false;
        }

        private bool ShouldSerializecreditonhold() {
            return false;
        }

        private bool ShouldSerializecreatedby() {
            return false;
        }

        private bool ShouldSerializemodifiedon() {
            return false;
        }

        private bool ShouldSerializemodifiedby() {
            return false;
        }

        private bool ShouldSerializestatecode() {
            return false;
        }

        private bool ShouldSerializestatuscode() {
            return false;
        }

        private bool ShouldSerializeownerid() {
            return false;
        }

        private bool ShouldSerializeCFPaddr1state() {
            return false;
        }

        private bool ShouldSerializeCFPbusinesstypecode() {
            return false;
        }

        private bool ShouldSerializeZENVILOREmployeeCode() {
            return false;
        }

        private bool ShouldSerializeCFPentitytype() {
            return false;
        }

        private bool ShouldSerializeZENVILORFarmInvolvement() {
            return false;
        }

        private bool ShouldSerializeCFPhqstate() {
            return false;
        }

        private bool ShouldSerializeCFPmainbranch() {
            return false;
        }

        private bool ShouldSerializeCFPmajoragproduct() {
            return false;
        }

        private bool ShouldSerializeCFPtaxidtype() {
            return false;
        }

        private bool ShouldSerializeCFPw9certification() {
            return false;
        }

        /// <summary>
        /// CRMOtherContacts gets the same constant false answer as the other names above.
        /// </summary>
        private bool ShouldSerializeCRMOtherContacts() {
            return false;
        }

        /// <summary>
        /// Matches the CollectionChangeEventHandler shape. Only a Remove action calls InitVars, so
        /// cached references are re-read after something leaves a collection. Add and Refresh
        /// actions fall through and do nothing.
        /// </summary>
        private void SchemaChanged(object sender, global::System.ComponentModel.CollectionChangeEventArgs e) {
            if ((e.Action == global::System.ComponentModel.CollectionChangeAction.Remove)) {
                this.InitVars();
            }
        }

        /// <summary>
        /// Typed table named "contacts" with two hidden int columns and no data fields; its rows
        /// exist to hang contact rows under a CRMOtherContacts parent. DebuggerStepThrough makes
        /// the debugger step over its members. Enumerating it yields the objects in Rows, which
        /// NewRowFromBuilder makes contactsRow instances.
        /// </summary>
        [global::System.Diagnostics.DebuggerStepThrough()]
        public class contactsDataTable : global::System.Data.DataTable, global::System.Collections.IEnumerable {
            
            /// <summary>
            /// This field and the next three back the four typed events. Each stays null until a
            /// handler is added and goes back to null when the last handler is removed. That is why
            /// every OnRow* override tests for null before invoking.
            /// </summary>
            private global::Test.OtherContacts.contactsRowChangeEventHandler contactsRowDeletingEvent;
            
            private global::Test.OtherContacts.contactsRowChangeEventHandler contactsRowDeletedEvent;
            
            private global::Test.OtherContacts.contactsRowChangeEventHandler contactsRowChangingEvent;
            
            private global::Test.OtherContacts.contactsRowChangeEventHandler contactsRowChangedEvent;
            
            /// <summary>
            /// Cached column objects, set by InitClass for a fresh table and by InitVars after
            /// Clone. The internal *Column properties return them as they are, so both fields are
            /// null on a table built by the copying constructor until InitVars runs.
            /// </summary>
            private global::System.Data.DataColumn columncontacts_Id;
            
            private global::System.Data.DataColumn columnCRMOtherContacts_Id;

            /// <summary>
            /// Explicit accessors do what a field-like event would do. Delegate.Combine and
            /// Delegate.Remove each build a new invocation list. MethodImplOptions.Synchronized
            /// locks the instance, so two threads subscribing at once cannot overwrite each other's
            /// handler. Removing a handler that was never added leaves the list unchanged.
            /// </summary>
            public event contactsRowChangeEventHandler contactsRowChanging {
                [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
                add {
                    this.contactsRowChangingEvent = ((global::Test.OtherContacts.contactsRowChangeEventHandler)(global::System.Delegate.Combine(this.contactsRowChangingEvent, value)));
                }
                [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
                remove {
                    this.contactsRowChangingEvent = ((global::Test.OtherContacts.contactsRowChangeEventHandler)(global::System.Delegate.Remove(this.contactsRowChangingEvent, value)));
                }
            }

            /// <summary>
            /// Same accessor pattern; the handlers stored here are invoked by OnRowDeleted after
            /// the base table finishes a deletion.
            /// </summary>
            public event contactsRowChangeEventHandler contactsRowDeleted {
                [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
                add {
                    this.contactsRowDeletedEvent = ((global::Test.OtherContacts.contactsRowChangeEventHandler)(global::System.Delegate.Combine(this.contactsRowDeletedEvent, value)));
                }
                [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
                remove {
                    this.contactsRowDeletedEvent = ((global::Test.OtherContacts.contactsRowChangeEventHandler)(global::System.Delegate.Remove(this.contactsRowDeletedEvent, value)));
                }
            }

            /// <summary>
            /// Same accessor pattern; OnRowChanged invokes these handlers once a change has been
            /// applied.
            /// </summary>
            public event contactsRowChangeEventHandler contactsRowChanged {
                [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
                add {
                    this.contactsRowChangedEvent = ((global::Test.OtherContacts.contactsRowChangeEventHandler)(global::System.Delegate.Combine(this.contactsRowChangedEvent, value)));
                }
                [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
                remove {
                    this.contactsRowChangedEvent = ((global::Test.OtherContacts.contactsRowChangeEventHandler)(global::System.Delegate.Remove(this.contactsRowChangedEvent, value)));
                }
            }

            /// <summary>
            /// Same accessor pattern; OnRowDeleting invokes these handlers before a row is deleted.
            /// </summary>
            public event contactsRowChangeEventHandler contactsRowDeleting {
                [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
                add {
                    this.contactsRowDeletingEvent = ((global::Test.OtherContacts.contactsRowChangeEventHandler)(global::System.Delegate.Combine(this.contactsRowDeletingEvent, value)));
                }
                [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
                remove {
                    this.contactsRowDeletingEvent = ((global::Test.OtherContacts.contactsRowChangeEventHandler)(global::System.Delegate.Remove(this.contactsRowDeletingEvent, value)));
                }
            }

            /// <summary>
            /// Builds an empty table named "contacts" with its full schema. CreateInstance also
            /// uses this constructor, so every table made this way starts with contacts_Id followed
            /// by CRMOtherContacts_Id.
            /// </summary>
            internal contactsDataTable() : 
                    base("contacts") {
                this.InitClass();
            }

            /// <summary>
            /// Copies table-level settings from an existing table, keeping its name. InitClass is
            /// not called, so this table gets no columns and no constraint here, and its cached
            /// column fields stay null.
            /// </summary>
            internal contactsDataTable(global::System.Data.DataTable table) : 
                    base(table.TableName) {
                // CaseSensitive, Locale and Namespace are copied only when the source table
                // differs from its own DataSet. Leaving a matching value unset lets this table
                // keep inheriting it from the DataSet it belongs to. The source table must belong
                // to a DataSet, because table.DataSet is dereferenced in each test.
                if ((table.CaseSensitive != table.DataSet.CaseSensitive)) {
                    this.CaseSensitive = table.CaseSensitive;
                }
                // Locales are compared by culture name, so two distinct CultureInfo objects both
                // named "en-US" count as equal and nothing is copied.
                if ((table.Locale.ToString() != table.DataSet.Locale.ToString())) {
                    this.Locale = table.Locale;
                }
                if ((table.Namespace != table.DataSet.Namespace)) {
                    this.Namespace = table.Namespace;
                }
                // Unlike the three settings above, Prefix, MinimumCapacity and DisplayExpression
                // are copied whatever their values.
                this.Prefix = table.Prefix;
                this.MinimumCapacity = table.MinimumCapacity;
                this.DisplayExpression = table.DisplayExpression;
            }

            /// <summary>
            /// Browsable(false) hides the property from property grids. The value is Rows.Count,
            /// which still counts rows marked Deleted until AcceptChanges removes them.
            /// Program.Main uses it as the bound of its outer loop.
            /// </summary>
            [global::System.ComponentModel.Browsable(false)]
            public int Count {
                get {
                    return this.Rows.Count;
                }
            }

            /// <summary>
            /// Returns the cached field rather than looking the column up by name, so its result
            /// depends on InitClass or InitVars having run.
            /// </summary>
            internal global::System.Data.DataColumn contacts_IdColumn {
                get {
                    return this.columncontacts_Id;
                }
            }

            internal global::System.Data.DataColumn CRMOtherContacts_IdColumn {
                get {
                    return this.columnCRMOtherContacts_Id;
                }
            }

            /// <summary>
            /// Casts the row at a position in Rows; an index outside 0 to Count-1 throws from the
            /// row collection. The cast holds because NewRowFromBuilder creates every row in this
            /// table.
            /// </summary>
            public contactsRow this[int index] {
                get {
                    return ((contactsRow)(this.Rows[index]));
                }
            }

            /// <summary>
            /// Intended for a row obtained from NewcontactsRow. Rows.Add raises the changing and
            /// changed events and enforces Constraint1, so a row whose contacts_Id repeats an
            /// existing one makes the add throw.
            /// </summary>
            public void AddcontactsRow(contactsRow row) {
                this.Rows.Add(row);
            }

            /// <summary>
            /// Creates, fills and adds a row under the given parent in one call. A null parent
            /// throws at the parent[0] read, before anything is added to Rows.
            /// </summary>
            public contactsRow AddcontactsRow(CRMOtherContactsRow parentCRMOtherContactsRowByCRMOtherContacts_contacts) {
                contactsRow rowcontactsRow = ((contactsRow)(this.NewRow()));
                // A null entry in ItemArray leaves that column unchanged, so contacts_Id keeps the
                // value NewRow drew from the auto-increment counter. The second entry copies the
                // parent's first column. For example, if the parent's first value is 3 and rows 0
                // and 1 already exist, the new row holds (2, 3).
                object[] columnValuesArray = new object[] {
                        null,
                        parentCRMOtherContactsRowByCRMOtherContacts_contacts[0]};
                // ItemArray is applied by position and must match the column order InitClass
                // builds. A new column must get its value at the same index here.
                rowcontactsRow.ItemArray = columnValuesArray;
                this.Rows.Add(rowcontactsRow);
                return rowcontactsRow;
            }

            /// <summary>
            /// Makes the table usable in foreach; items come back typed as object and must be cast
            /// to contactsRow.
            /// </summary>
            public global::System.Collections.IEnumerator GetEnumerator() {
                return this.Rows.GetEnumerator();
            }

            /// <summary>
            /// base.Clone copies the schema into the instance returned by CreateInstance. InitVars
            /// then re-reads the cached fields by name, so they point at the clone's own columns
            /// and not at columns of another table.
            /// </summary>
            public override global::System.Data.DataTable Clone() {
                contactsDataTable cln = ((contactsDataTable)(base.Clone()));
                cln.InitVars();
                return cln;
            }

            /// <summary>
            /// Lets base DataTable copying produce this typed class instead of a plain DataTable,
            /// which is what makes the cast in Clone succeed.
            /// </summary>
            protected override global::System.Data.DataTable CreateInstance() {
                return new contactsDataTable();
            }

            /// <summary>
            /// Re-points both cached fields at the columns currently in Columns, matched by exact
            /// name. A name that is missing yields null, so renaming a column in InitClass without
            /// changing it here leaves its field null.
            /// </summary>
            internal void InitVars() {
                this.columncontacts_Id = base.Columns["contacts_Id"];
                this.columnCRMOtherContacts_Id = base.Columns["CRMOtherContacts_Id"];
            }

            /// <summary>
            /// Defines the schema of a new table. Both columns use MappingType.Hidden, so XML does
            /// not map them as ordinary child elements or attributes. Constraint1 is created with
            /// isPrimaryKey true, which makes contacts_Id the primary key.
            /// </summary>
            private void InitClass() {
                this.columncontacts_Id = new global::System.Data.DataColumn("contacts_Id", typeof(int), null, global::System.Data.MappingType.Hidden);
                base.Columns.Add(this.columncontacts_Id);
                this.columnCRMOtherContacts_Id = new global::System.Data.DataColumn("CRMOtherContacts_Id", typeof(int), null, global::System.Data.MappingType.Hidden);
                base.Columns.Add(this.columnCRMOtherContacts_Id);
                this.Constraints.Add(new global::System.Data.UniqueConstraint("Constraint1", new global::System.Data.DataColumn[] {
                                this.columncontacts_Id}, true));
                // With the default seed 0 and step 1, successive rows get contacts_Id 0, 1, 2 and
                // so on. AllowDBNull false and Unique true match what the primary-key constraint
                // already requires.
                this.columncontacts_Id.AutoIncrement = true;
                this.columncontacts_Id.AllowDBNull = false;
                this.columncontacts_Id.Unique = true;
            }

            /// <summary>
            /// Returns a detached typed row that already holds its auto-increment contacts_Id. The
            /// row is not in Rows until AddcontactsRow(row) is called.
            /// </summary>
            public contactsRow NewcontactsRow() {
                return ((contactsRow)(this.NewRow()));
            }

            /// <summary>
            /// DataTable calls this factory for every new row, including rows created while reading
            /// XML, so all rows in this table are contactsRow.
            /// </summary>
            protected override global::System.Data.DataRow NewRowFromBuilder(global::System.Data.DataRowBuilder builder) {
                return new contactsRow(builder);
            }

            /// <summary>
            /// Tells DataTable which class to use when it allocates typed row arrays.
            /// </summary>
            protected override global::System.Type GetRowType() {
                return typeof(contactsRow);
            }

            /// <summary>
            /// Base RowChanged handlers run first. The typed event then receives the same row, cast
            /// to contactsRow, and the same DataRowAction.
            /// </summary>
            protected override void OnRowChanged(global::System.Data.DataRowChangeEventArgs e) {
                base.OnRowChanged(e);
                if ((this.contactsRowChangedEvent != null)) {
                    this.contactsRowChangedEvent(this, new contactsRowChangeEvent(((contactsRow)(e.Row)), e.Action));
                }
            }

            /// <summary>
            /// Runs before a change is applied. An exception thrown by a handler here propagates to
            /// the code that made the change.
            /// </summary>
            protected override void OnRowChanging(global::System.Data.DataRowChangeEventArgs e) {
                base.OnRowChanging(e);
                if ((this.contactsRowChangingEvent != null)) {
                    this.contactsRowChangingEvent(this, new contactsRowChangeEvent(((contactsRow)(e.Row)), e.Action));
                }
            }

            /// <summary>
            /// Runs after a deletion, so the row passed to handlers may already be in the Deleted
            /// or Detached state.
            /// </summary>
            protected override void OnRowDeleted(global::System.Data.DataRowChangeEventArgs e) {
                base.OnRowDeleted(e);
                if ((this.contactsRowDeletedEvent != null)) {
                    this.contactsRowDeletedEvent(this, new contactsRowChangeEvent(((contactsRow)(e.Row)), e.Action));
                }
            }

            /// <summary>
            /// Runs before the deletion, while the row's values can still be read.
            /// </summary>
            protected override void OnRowDeleting(global::System.Data.DataRowChangeEventArgs e) {
                base.OnRowDeleting(e);
                if ((this.contactsRowDeletingEvent != null)) {
                    this.contactsRowDeletingEvent(this, new contactsRowChangeEvent(((contactsRow)(e.Row)), e.Action));
                }
            }

            /// <summary>
            /// Rows.Remove deletes the row and detaches it at once, so no Deleted row remains for
            /// change tracking. Calling Delete on the row keeps the deletion pending until
            /// AcceptChanges.
            /// </summary>
            public void RemovecontactsRow(contactsRow row) {
                this.Rows.Remove(row);
            }
        }
        
        /// <summary>
        /// Typed row of the contacts table. Its only members are navigation to its CRMOtherContacts
        /// parent and to its contact children.
        /// </summary>
        [global::System.Diagnostics.DebuggerStepThrough()]
        public class contactsRow : global::System.Data.DataRow {
            
            /// <summary>
            /// Typed reference to the owning table, taken once in the constructor; a DataRow's
            /// Table does not change afterwards.
            /// </summary>
            private contactsDataTable tablecontacts;

            internal contactsRow(global::System.Data.DataRowBuilder rb) : 
                    base(rb) {
                this.tablecontacts = ((contactsDataTable)(this.Table));
            }

            /// <summary>
            /// Looks up the CRMOtherContacts_contacts relation by name on every call. The getter
            /// returns null when no parent row is related to this one. The setter hands value and
            /// the relation to SetParentRow, which copies the parent's key into this row. Both
            /// directions depend on a relation existing under exactly that name.
            /// </summary>
            public CRMOtherContactsRow CRMOtherContactsRow {
                get {
                    return ((CRMOtherContactsRow)(this.GetParentRow(this.Table.ParentRelations["CRMOtherContacts_contacts"])));
                }
                set {
                    this.SetParentRow(value, this.Table.ParentRelations["CRMOtherContacts_contacts"]);
                }
            }
            
            /// <summary>
            /// Returns the contact rows related through contacts_contact, or an empty array when
            /// none exist. The cast to contactRow[] relies on contactDataTable.GetRowType, which
            /// makes DataTable allocate arrays of that type. Program.Main loops over this result.
            /// </summary>
            public contactRow[] GetcontactRows() {
                return ((contactRow[])(this.GetChildRows(this.Table.ChildRelations["contacts_contact"])));
            }
        }
        
        /// <summary>
        /// Event data that pairs a contactsRow with the DataRowAction that raised the event. Both
        /// values are set once in the constructor and exposed read-only.
        /// </summary>
        [global::System.Diagnostics.DebuggerStepThrough()]
        public class contactsRowChangeEvent : global::System.EventArgs {
            
            private contactsRow eventRow;

            private global::System.Data.DataRowAction eventAction;

            public contactsRowChangeEvent(contactsRow row, global::System.Data.DataRowAction action) {
                this.eventRow = row;
                this.eventAction = action;
            }

            public contactsRow Row {
                get {
                    return this.eventRow;
                }
            }

            /// <summary>
            /// Lets handlers distinguish, for example, an Add raised by Rows.Add from a Change or a
            /// Delete.
            /// </summary>
            public global::System.Data.DataRowAction Action {
                get {
                    return this.eventAction;
                }
            }
        }
        
        /// <summary>
        /// Typed table named "contact". It has twenty string columns mapped as XML elements, a
        /// hidden auto-increment primary key contact_Id, and a hidden contacts_Id that ties each
        /// row to a contacts row. Construction, cached columns, events and cloning follow the same
        /// pattern as contactsDataTable.
        /// </summary>
        [global::System.Diagnostics.DebuggerStepThrough()]
        public class contactDataTable : global::System.Data.DataTable, global::System.Collections.IEnumerable {
            
            /// <summary>
            /// This field and the next three back the typed events; each is null while no handler
            /// is attached, which the OnRow* overrides check.
            /// </summary>
            private global::Test.OtherContacts.contactRowChangeEventHandler contactRowChangingEvent;
            
            private global::Test.OtherContacts.contactRowChangeEventHandler contactRowChangedEvent;
            
            private global::Test.OtherContacts.contactRowChangeEventHandler contactRowDeletingEvent;
            
            private global::Test.OtherContacts.contactRowChangeEventHandler contactRowDeletedEvent;
            
            /// <summary>
            /// Cached column objects declared in the order InitClass adds the columns.
            /// AddcontactRow fills ItemArray by position, so that order matters.
            /// </summary>
            private global::System.Data.DataColumn columncontactid;
            
            private global::System.Data.DataColumn columnowningbusinessunit;
            
            private global::System.Data.DataColumn columnparticipatesinworkflow;
            
            private global::System.Data.DataColumn columnfirstname;
            
            private global::System.Data.DataColumn columnlastname;
            
            private global::System.Data.DataColumn columnfullname;
            
            private global::System.Data.DataColumn columnyomifullname;
            
            private global::System.Data.DataColumn columndescription;
            
            private global::System.Data.DataColumn columntelephone2;
            
            private global::System.Data.DataColumn columnaddress1_addressid;
            
            private global::System.Data.DataColumn columnaddress1_line1;
            
            private global::System.Data.DataColumn columnaddress1_line2;
            
            private global::System.Data.DataColumn columnaddress1_city;
            
            private global::System.Data.DataColumn columnaddress1_postalcode;
            
            private global::System.Data.DataColumn columnaddress2_addressid;
            
            private global::System.Data.DataColumn columnCFIAcresowned;
            
            private global::System.Data.DataColumn columnCFSCIFnumber;
            
            private global::System.Data.DataColumn columnCFSSSN;
            
            private global::System.Data.DataColumn columnCFSyearbeganfarm;
            
            private global::System.Data.DataColumn columnCFShqcounty;
            
            /// <summary>
            /// contact_Id is the table's own hidden key; contacts_Id holds the key value of the
            /// parent contacts row.
            /// </summary>
            private global::System.Data.DataColumn columncontact_Id;
            
            private global::System.Data.DataColumn columncontacts_Id;

            /// <summary>
            /// Explicit accessors combine or remove delegates under an instance lock, the same as
            /// the accessors of contactsDataTable.
            /// </summary>
            public event contactRowChangeEventHandler contactRowDeleting {
                [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
                add {
                    this.contactRowDeletingEvent = ((global::Test.OtherContacts.contactRowChangeEventHandler)(global::System.Delegate.Combine(this.contactRowDeletingEvent, value)));
                }
                [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
                remove {
                    this.contactRowDeletingEvent = ((global::Test.OtherContacts.contactRowChangeEventHandler)(global::System.Delegate.Remove(this.contactRowDeletingEvent, value)));
                }
            }

            /// <summary>
            /// Same pattern; the handlers stored here are invoked by OnRowDeleted.
            /// </summary>
            public event contactRowChangeEventHandler contactRowDeleted {
                [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
                add {
                    this.contactRowDeletedEvent = ((global::Test.OtherContacts.contactRowChangeEventHandler)(global::System.Delegate.Combine(this.contactRowDeletedEvent, value)));
                }
                [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
                remove {
                    this.contactRowDeletedEvent = ((global::Test.OtherContacts.contactRowChangeEventHandler)(global::System.Delegate.Remove(this.contactRowDeletedEvent, value)));
                }
            }

            /// <summary>
            /// Same pattern; the handlers stored here are invoked by OnRowChanging.
            /// </summary>
            public event contactRowChangeEventHandler contactRowChanging {
                [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
                add {
                    this.contactRowChangingEvent = ((global::Test.OtherContacts.contactRowChangeEventHandler)(global::System.Delegate.Combine(this.contactRowChangingEvent, value)));
                }
                [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
                remove {
                    this.contactRowChangingEvent = ((global::Test.OtherContacts.contactRowChangeEventHandler)(global::System.Delegate.Remove(this.contactRowChangingEvent, value)));
                }
            }

            /// <summary>
            /// Same pattern; the handlers stored here are invoked by OnRowChanged.
            /// </summary>
            public event contactRowChangeEventHandler contactRowChanged {
                [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
                add {
                    this.contactRowChangedEvent = ((global::Test.OtherContacts.contactRowChangeEventHandler)(global::System.Delegate.Combine(this.contactRowChangedEvent, value)));
                }
                [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
                remove {
                    this.contactRowChangedEvent = ((global::Test.OtherContacts.contactRowChangeEventHandler)(global::System.Delegate.Remove(this.contactRowChangedEvent, value)));
                }
            }

            /// <summary>
            /// Builds an empty "contact" table with all twenty-two columns and Constraint1 already
            /// in place.
            /// </summary>
            internal contactDataTable() : 
                    base("contact") {
                this.InitClass();
            }

            /// <summary>
            /// Copies settings only; without InitClass the table has no columns, and every cached
            /// column field stays null until InitVars.
            /// </summary>
            internal contactDataTable(global::System.Data.DataTable table) : 
                    base(table.TableName) {
                // Copied only when the source table overrides its DataSet's value, so inheritance
                // from the DataSet is otherwise kept. table.DataSet must not be null.
                if ((table.CaseSensitive != table.DataSet.CaseSensitive)) {
                    this.CaseSensitive = table.CaseSensitive;
                }
                if ((table.Locale.ToString() != table.DataSet.Locale.ToString())) {
                    this.Locale = table.Locale;
                }
                if ((table.Namespace != table.DataSet.Namespace)) {
                    this.Namespace = table.Namespace;
                }
                // These three settings are copied without any comparison.
                this.Prefix = table.Prefix;
                this.MinimumCapacity = table.MinimumCapacity;
                this.DisplayExpression = table.DisplayExpression;
            }

            /// <summary>
            /// Counts every row in Rows, including rows marked Deleted that AcceptChanges has not
            /// yet removed.
            /// </summary>
            [global::System.ComponentModel.Browsable(false)]
            public int Count {
                get {
                    return this.Rows.Count;
                }
            }

            /// <summary>
            /// This accessor and the ones after it return the cached fields unchanged. Between the
            /// copying constructor and InitVars, each one returns null.
            /// </summary>
            internal global::System.Data.DataColumn contactidColumn {
                get {
                    return this.columncontactid;
                }
            }

            internal global::System.Data.DataColumn owningbusinessunitColumn {
                get {
                    return this.columnowningbusinessunit;
                }
            }

            internal global::System.Data.DataColumn participatesinworkflowColumn {
                get {
                    return this.columnparticipatesinworkflow;
                }
            }

            /// <summary>
            /// Program.Main reads this value by column name through the row indexer, not through
            /// this accessor, so it works even when the cached field is null.
            /// </summary>
            internal global::System.Data.DataColumn firstnameColumn {
                get {
                    return this.columnfirstname;
                }
            }

            internal global::System.Data.DataColumn lastnameColumn {
                get {
                    return this.columnlastname;
                }
            }

            internal global::System.Data.DataColumn fullnameColumn {
                get {
                    return this.columnfullname;
                }
            }

            internal global::System.Data.DataColumn yomifullnameColumn {
                get {
                    return this.columnyomifullname;
                }
            }

            internal global::System.Data.DataColumn descriptionColumn {
                get {
                    return this.columndescription;
                }
            }

            internal global::System.Data.DataColumn telephone2Column {
                get {
                    return this.columntelephone2;
                }
            }

            internal global::System.Data.DataColumn address1_addressidColumn {
                get {
                    return this.columnaddress1_addressid;
                }
            }

            internal global::System.Data.DataColumn address1_line1Column {
                get {
                    return this.columnaddress1_line1;
                }
            }

            internal global::System.Data.DataColumn address1_line2Column {
                get {
                    return this.columnaddress1_line2;
                }
            }

            internal global::System.Data.DataColumn address1_cityColumn {
                get {
                    return this.columnaddress1_city;
                }
            }

            internal global::System.Data.DataColumn address1_postalcodeColumn {
                get {
                    return this.columnaddress1_postalcode;
                }
            }

            internal global::System.Data.DataColumn address2_addressidColumn {
                get {
                    return this.columnaddress2_addressid;
                }
            }

            internal global::System.Data.DataColumn CFIAcresownedColumn {
                get {
                    return this.columnCFIAcresowned;
                }
            }

            internal global::System.Data.DataColumn CFSCIFnumberColumn {
                get {
                    return this.columnCFSCIFnumber;
                }
            }

            internal global::System.Data.DataColumn CFSSSNColumn {
                get {
                    return this.columnCFSSSN;
                }
            }

            internal global::System.Data.DataColumn CFSyearbeganfarmColumn {
                get {
                    return this.columnCFSyearbeganfarm;
                }
            }

            internal global::System.Data.DataColumn CFShqcountyColumn {
                get {
                    return this.columnCFShqcounty;
                }
            }

            /// <summary>
            /// Gives code in this assembly the key column itself, for example to build relations or
            /// lookups on contact_Id.
            /// </summary>
            internal global::System.Data.DataColumn contact_IdColumn {
                get {
                    return this.columncontact_Id;
                }
            }

            internal global::System.Data.DataColumn contacts_IdColumn {
                get {
                    return this.columncontacts_Id;
                }
            }

            /// <summary>
            /// Casts the row at a position in Rows to contactRow; an index outside 0 to Count-1
            /// throws.
            /// </summary>
            public contactRow this[int index] {
                get {
                    return ((contactRow)(this.Rows[index]));
                }
            }

            /// <summary>
            /// Rows.Add raises the changing and changed events and enforces Constraint1 on
            /// contact_Id.
            /// </summary>
            public void AddcontactRow(contactRow row) {
                this.Rows.Add(row);
            }

            /// <summary>
            /// Each parameter maps by position onto one of the twenty string columns, and the last
            /// is the parent contacts row. A null string leaves its column at the default DBNull
            /// rather than storing a null reference. A null parent throws before the row is added.
            /// </summary>
            public contactRow AddcontactRow(string contactid, string owningbusinessunit, string participatesinworkflow, string firstname, string lastname, string fullname, string yomifullname, string description, string telephone2, string address1_addressid, string address1_line1, string address1_line2, string address1_city, string address1_postalcode, string address2_addressid, string CFIAcresowned, string CFSCIFnumber, string CFSSSN, string CFSyearbeganfarm, string CFShqcounty, contactsRow parentcontactsRowBycontacts_contact) {
                contactRow rowcontactRow = ((contactRow)(this.NewRow()));
                // There are twenty-two entries. Index 20 is null, so contact_Id keeps the value
                // NewRow assigned. Index 21 copies the parent's column 0, which
                // contactsDataTable.InitClass makes contacts_Id. A parent with contacts_Id 2
                // therefore yields a child whose contacts_Id is 2.
                object[] columnValuesArray = new object[] {
                        contactid,
                        owningbusinessunit,
                        participatesinworkflow,
                        firstname,
                        lastname,
                        fullname,
                        yomifullname,
                        description,
                        telephone2,
                        address1_addressid,
                        address1_line1,
                        address1_line2,
                        address1_city,
                        address1_postalcode,
                        address2_addressid,
                        CFIAcresowned,
                        CFSCIFnumber,
                        CFSSSN,
                        CFSyearbeganfarm,
                        CFShqcounty,
                        null,
                        parentcontactsRowBycontacts_contact[0]};
                // The array length and order must match Columns, so adding or reordering a column
                // in InitClass means changing both the parameter list and this array.
                rowcontactRow.ItemArray = columnValuesArray;
                // The row joins the table only here. Its events fire and its constraint is checked
                // at this point, not during NewRow.
                this.Rows.Add(rowcontactRow);
                return rowcontactRow;
            }

            /// <summary>
            /// Enumerates Rows directly; items must be cast to contactRow.
            /// </summary>
            public global::System.Collections.IEnumerator GetEnumerator() {
                return this.Rows.GetEnumerator();
            }

            /// <summary>
            /// Re-reads the cached column fields on the clone, so they refer to the clone's own
            /// columns.
            /// </summary>
            public override global::System.Data.DataTable Clone() {
                contactDataTable cln = ((contactDataTable)(base.Clone()));
                cln.InitVars();
                return cln;
            }

            /// <summary>
            /// Returning the typed class lets the cast in Clone succeed.
            /// </summary>
            protected override global::System.Data.DataTable CreateInstance() {
                return new contactDataTable();
            }

            /// <summary>
            /// Matches each cached field to a column by exact name; any name absent from Columns
            /// leaves its field null.
            /// </summary>
            internal void InitVars() {
                this.columncontactid = base.Columns["contactid"];
                this.columnowningbusinessunit = base.Columns["owningbusinessunit"];
                this.columnparticipatesinworkflow = base.Columns["participatesinworkflow"];
                this.columnfirstname = base.Columns["firstname"];
                this.columnlastname = base.Columns["lastname"];
                this.columnfullname = base.Columns["fullname"];
                this.columnyomifullname = base.Columns["yomifullname"];
                this.columndescription = base.Columns["description"];
                this.columntelephone2 = base.Columns["telephone2"];
                this.columnaddress1_addressid = base.Columns["address1_addressid"];
                this.columnaddress1_line1 = base.Columns["address1_line1"];
                this.columnaddress1_line2 = base.Columns["address1_line2"];
                this.columnaddress1_city = base.Columns["address1_city"];
                this.columnaddress1_postalcode = base.Columns["address1_postalcode"];
                this.columnaddress2_addressid = base.Columns["address2_addressid"];
                this.columnCFIAcresowned = base.Columns["CFIAcresowned"];
                this.columnCFSCIFnumber = base.Columns["CFSCIFnumber"];
                this.columnCFSSSN = base.Columns["CFSSSN"];
                this.columnCFSyearbeganfarm = base.Columns["CFSyearbeganfarm"];
                this.columnCFShqcounty = base.Columns["CFShqcounty"];
                this.columncontact_Id = base.Columns["contact_Id"];
                this.columncontacts_Id = base.Columns["contacts_Id"];
            }

            /// <summary>
            /// Adds the columns in the order AddcontactRow relies on: the twenty string columns as
            /// XML elements first, then the two hidden int keys.
            /// </summary>
            private void InitClass() {
                this.columncontactid = new global::System.Data.DataColumn("contactid", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columncontactid);
                this.columnowningbusinessunit = new global::System.Data.DataColumn("owningbusinessunit", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnowningbusinessunit);
                this.columnparticipatesinworkflow = new global::System.Data.DataColumn("participatesinworkflow", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnparticipatesinworkflow);
                this.columnfirstname = new global::System.Data.DataColumn("firstname", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnfirstname);
                this.columnlastname = new global::System.Data.DataColumn("lastname", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnlastname);
                this.columnfullname = new global::System.Data.DataColumn("fullname", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnfullname);
                this.columnyomifullname = new global::System.Data.DataColumn("yomifullname", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnyomifullname);
                this.columndescription = new global::System.Data.DataColumn("description", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columndescription);
                this.columntelephone2 = new global::System.Data.DataColumn("telephone2", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columntelephone2);
                this.columnaddress1_addressid = new global::System.Data.DataColumn("address1_addressid", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnaddress1_addressid);
                this.columnaddress1_line1 = new global::System.Data.DataColumn("address1_line1", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnaddress1_line1);
                this.columnaddress1_line2 = new global::System.Data.DataColumn("address1_line2", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnaddress1_line2);
                this.columnaddress1_city = new global::System.Data.DataColumn("address1_city", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnaddress1_city);
                this.columnaddress1_postalcode = new global::System.Data.DataColumn("address1_postalcode", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnaddress1_postalcode);
                this.columnaddress2_addressid = new global::System.Data.DataColumn("address2_addressid", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnaddress2_addressid);
                this.columnCFIAcresowned = new global::System.Data.DataColumn("CFIAcresowned", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnCFIAcresowned);
                this.columnCFSCIFnumber = new global::System.Data.DataColumn("CFSCIFnumber", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnCFSCIFnumber);
                this.columnCFSSSN = new global::System.Data.DataColumn("CFSSSN", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnCFSSSN);
                this.columnCFSyearbeganfarm = new global::System.Data.DataColumn("CFSyearbeganfarm", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnCFSyearbeganfarm);
                this.columnCFShqcounty = new global::System.Data.DataColumn("CFShqcounty", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnCFShqcounty);
                // The hidden key columns come last, so they sit at ItemArray indexes 20 and 21.
                this.columncontact_Id = new global::System.Data.DataColumn("contact_Id", typeof(int), null, global::System.Data.MappingType.Hidden);
                base.Columns.Add(this.columncontact_Id);
                this.columncontacts_Id = new global::System.Data.DataColumn("contacts_Id", typeof(int), null, global::System.Data.MappingType.Hidden);
                base.Columns.Add(this.columncontacts_Id);
                // isPrimaryKey true makes contact_Id the primary key, so a duplicate value throws
                // when the row is added.
                this.Constraints.Add(new global::System.Data.UniqueConstraint("Constraint1", new global::System.Data.DataColumn[] {
                                this.columncontact_Id}, true));
                // With the default seed 0 and step 1, the contact rows get contact_Id 0, 1, 2 in
                // creation order, across all parents.
                this.columncontact_Id.AutoIncrement = true;
                this.columncontact_Id.AllowDBNull = false;
                this.columncontact_Id.Unique = true;
            }

            /// <summary>
            /// Returns a detached contactRow whose contact_Id is already assigned; the row is not
            /// in Rows until it is added.
            /// </summary>
            public contactRow NewcontactRow() {
                return ((contactRow)(this.NewRow()));
            }

            /// <summary>
            /// Every row in this table, including rows read from XML, is created here as a
            /// contactRow.
            /// </summary>
            protected override global::System.Data.DataRow NewRowFromBuilder(global::System.Data.DataRowBuilder builder) {
                return new contactRow(builder);
            }

            /// <summary>
            /// DataTable uses this type to allocate row arrays, which is what lets
            /// contactsRow.GetcontactRows cast its GetChildRows result to contactRow[].
            /// </summary>
            protected override global::System.Type GetRowType() {
                return typeof(contactRow);
            }

            /// <summary>
            /// Base handlers run first, then the typed event receives the row cast to contactRow
            /// and the same action.
            /// </summary>
            protected override void OnRowChanged(global::System.Data.DataRowChangeEventArgs e) {
                base.OnRowChanged(e);
                if ((this.contactRowChangedEvent != null)) {
                    this.contactRowChangedEvent(this, new contactRowChangeEvent(((contactRow)(e.Row)), e.Action));
                }
            }

            /// <summary>
            /// Runs before a change is applied; an exception from a handler propagates to the code
            /// making the change.
            /// </summary>
            protected override void OnRowChanging(global::System.Data.DataRowChangeEventArgs e) {
                base.OnRowChanging(e);
                if ((this.contactRowChangingEvent != null)) {
                    this.contactRowChangingEvent(this, new contactRowChangeEvent(((contactRow)(e.Row)), e.Action));
                }
            }

            /// <summary>
            /// Runs after a deletion; the row may already be Deleted or Detached.
            /// </summary>
            protected override void OnRowDeleted(global::System.Data.DataRowChangeEventArgs e) {
                base.OnRowDeleted(e);
                if ((this.contactRowDeletedEvent != null)) {
                    this.contactRowDeletedEvent(this, new contactRowChangeEvent(((contactRow)(e.Row)), e.Action));
                }
            }

            /// <summary>
            /// Runs before the deletion, while the row's values are still readable.
            /// </summary>
            protected override void OnRowDeleting(global::System.Data.DataRowChangeEventArgs e) {
                base.OnRowDeleting(e);
                if ((this.contactRowDeletingEvent != null)) {
                    this.contactRowDeletingEvent(this, new contactRowChangeEvent(((contactRow)(e.Row)), e.Action));
                }
            }

            /// <summary>
            /// Removes the row outright instead of marking it Deleted, so no pending deletion
            /// remains for change tracking.
            /// </summary>
            public void RemovecontactRow(contactRow row) {
                this.Rows.Remove(row);
            }
        }
        
        [global::System.Diagnostics.DebuggerStepThrough()]
        public partial class contactRow : global::System.Data.DataRow {
            
            /// <summary>
            /// Typed reference to the owning table, fixed when the row is constructed.
            /// </summary>
            private contactDataTable tablecontact;

            /// <summary>
            /// Only the table's NewRowFromBuilder calls this constructor, so each contactRow is
            /// created with a contactDataTable as its Table.
            /// </summary>
            internal contactRow(global::System.Data.DataRowBuilder rb) : 
                    base(rb) {
                this.tablecontact = ((contactDataTable)(this.Table));
            }
        }
    }
}

#pragma warning restore 1591
