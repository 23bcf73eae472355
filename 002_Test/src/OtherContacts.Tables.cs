/*
 * Defines OtherContacts, a typed DataSet whose tables form a tree: CRMOtherContacts rows are
 * parents of contacts rows, contacts rows are parents of contact rows, and contact rows are
 * parents of rows in 28 two-column value tables. The constructor runs InitClass, which sets the
 * dataset-wide options, creates and adds all 31 tables, and only then links them with 30 nested
 * DataRelations on integer Id columns. Each value table pairs one string column, mapped as XML
 * simple content, with a hidden contact_Id that ties the row to its contact. Because every
 * relation is nested, XML written from the set places each value element inside its contact, each
 * contact inside its contacts element, and so on up to the root. Constraints are created but
 * EnforceConstraints stays false, so they are not checked until a caller turns it on.
 */
using System.Data;

namespace Test {
    public partial class OtherContacts : DataSet {

        /// <summary>
        /// Each table field is assigned once in InitClass and read back through the read-only
        /// property of the same name; the properties have no setters, so outside code cannot swap a
        /// table out.
        /// </summary>
        private contactsDataTable tablecontacts;

        /// <summary>
        /// Middle of the tree: every relation named contact_ uses this table's contact_IdColumn as
        /// its parent key, while contacts_contact makes this same table a child of contacts.
        /// </summary>
        private contactDataTable tablecontact;

        private preferredcontactmethodcodeDataTable tablepreferredcontactmethodcode;

        private birthdateDataTable tablebirthdate;

        private gendercodeDataTable tablegendercode;

        private familystatuscodeDataTable tablefamilystatuscode;

        private donotphoneDataTable tabledonotphone;

        private donotfaxDataTable tabledonotfax;

        private donotemailDataTable tabledonotemail;

        private donotpostalmailDataTable tabledonotpostalmail;

        private donotbulkemailDataTable tabledonotbulkemail;

        private donotbulkpostalmailDataTable tabledonotbulkpostalmail;

        private createdonDataTable tablecreatedon;

        private creditonholdDataTable tablecreditonhold;

        private createdbyDataTable tablecreatedby;

        private modifiedonDataTable tablemodifiedon;

        private modifiedbyDataTable tablemodifiedby;

        private statecodeDataTable tablestatecode;

        private statuscodeDataTable tablestatuscode;

        private owneridDataTable tableownerid;

        private CFPaddr1stateDataTable tableCFPaddr1state;

        private CFPbusinesstypecodeDataTable tableCFPbusinesstypecode;

        private ZENVILOREmployeeCodeDataTable tableZENVILOREmployeeCode;

        private CFPentitytypeDataTable tableCFPentitytype;

        private ZENVILORFarmInvolvementDataTable tableZENVILORFarmInvolvement;

        private CFPhqstateDataTable tableCFPhqstate;

        private CFPmainbranchDataTable tableCFPmainbranch;

        private CFPmajoragproductDataTable tableCFPmajoragproduct;

        private CFPtaxidtypeDataTable tableCFPtaxidtype;

        private CFPw9certificationDataTable tableCFPw9certification;

        /// <summary>
        /// Root table of the tree; its auto-numbered CRMOtherContacts_Id is the parent key of the
        /// CRMOtherContacts_contacts relation.
        /// </summary>
        private CRMOtherContactsDataTable tableCRMOtherContacts;

        /// <summary>
        /// The relation fields keep the DataRelation objects that InitClass adds to Relations. Each
        /// is built only after every table it names has been added, because Relations.Add refuses a
        /// relation whose tables are not part of this set.
        /// </summary>
        private DataRelation relationcontact_preferredcontactmethodcode;

        private DataRelation relationcontact_birthdate;

        private DataRelation relationcontact_gendercode;

        private DataRelation relationcontact_familystatuscode;

        private DataRelation relationcontact_donotphone;

        private DataRelation relationcontact_donotfax;

        private DataRelation relationcontact_donotemail;

        private DataRelation relationcontact_donotpostalmail;

        private DataRelation relationcontact_donotbulkemail;

        private DataRelation relationcontact_donotbulkpostalmail;

        private DataRelation relationcontact_createdon;

        private DataRelation relationcontact_creditonhold;

        private DataRelation relationcontact_createdby;

        private DataRelation relationcontact_modifiedon;

        private DataRelation relationcontact_modifiedby;

        private DataRelation relationcontact_statecode;

        private DataRelation relationcontact_statuscode;

        private DataRelation relationcontact_ownerid;

        private DataRelation relationcontact_CFPaddr1state;

        private DataRelation relationcontact_CFPbusinesstypecode;

        private DataRelation relationcontact_ZENVILOREmployeeCode;

        private DataRelation relationcontact_CFPentitytype;

        private DataRelation relationcontact_ZENVILORFarmInvolvement;

        private DataRelation relationcontact_CFPhqstate;

        private DataRelation relationcontact_CFPmainbranch;

        private DataRelation relationcontact_CFPmajoragproduct;

        private DataRelation relationcontact_CFPtaxidtype;

        private DataRelation relationcontact_CFPw9certification;

        /// <summary>
        /// Links contacts to contact through the contacts_Id columns of both tables; contact is the
        /// child here and the parent in the 28 relations declared above.
        /// </summary>
        private DataRelation relationcontacts_contact;

        /// <summary>
        /// Top link of the tree, from CRMOtherContacts_Id in the root table to the column of the
        /// same name in contacts.
        /// </summary>
        private DataRelation relationCRMOtherContacts_contacts;

        /// <summary>
        /// Handler signature for row-change events of the contacts table, taking the sender and a
        /// contactsRowChangeEvent argument.
        /// </summary>
        public delegate void contactsRowChangeEventHandler(object sender, contactsRowChangeEvent e);

        /// <summary>
        /// Same shape for the contact table; its argument type, contactRowChangeEvent, is declared
        /// below and carries the row and the DataRowAction.
        /// </summary>
        public delegate void contactRowChangeEventHandler(object sender, contactRowChangeEvent e);

        /// <summary>
        /// Builds the whole schema first and subscribes to schema changes second, so the 31 table
        /// adds and 30 relation adds inside InitClass never reach SchemaChanged; only changes made
        /// after construction do.
        /// </summary>
        public OtherContacts() {
            this.InitClass();
            // One handler instance is attached to both collections, so adding or removing a table
            // or a relation ends up in the same SchemaChanged method.
            global::System.ComponentModel.CollectionChangeEventHandler schemaChangedHandler = new global::System.ComponentModel.CollectionChangeEventHandler(this.SchemaChanged);
            base.Tables.CollectionChanged += schemaChangedHandler;
            base.Relations.CollectionChanged += schemaChangedHandler;
        }

        /// <summary>
        /// Returns the instance that InitClass created and added to Tables, so after construction
        /// it is the same object that Tables[0] holds.
        /// </summary>
        public contactsDataTable contacts {
            get {
                return this.tablecontacts;
            }
        }

        /// <summary>
        /// A contact row's values are reached through DataRow.GetChildRows with a relation name
        /// such as contact_birthdate, since all 28 value tables hang off this table.
        /// </summary>
        public contactDataTable contact {
            get {
                return this.tablecontact;
            }
        }

        /// <summary>
        /// Like every value-table property below, this returns a table whose rows are plain DataRow
        /// objects, so values are read by column name, for example
        /// row["preferredcontactmethodcode_Text"].
        /// </summary>
        public preferredcontactmethodcodeDataTable preferredcontactmethodcode {
            get {
                return this.tablepreferredcontactmethodcode;
            }
        }

        /// <summary>
        /// The birthdate value is held as a string in birthdate_Text; nothing in this table
        /// converts it to a date.
        /// </summary>
        public birthdateDataTable birthdate {
            get {
                return this.tablebirthdate;
            }
        }

        public gendercodeDataTable gendercode {
            get {
                return this.tablegendercode;
            }
        }

        public familystatuscodeDataTable familystatuscode {
            get {
                return this.tablefamilystatuscode;
            }
        }

        public donotphoneDataTable donotphone {
            get {
                return this.tabledonotphone;
            }
        }

        public donotfaxDataTable donotfax {
            get {
                return this.tabledonotfax;
            }
        }

        public donotemailDataTable donotemail {
            get {
                return this.tabledonotemail;
            }
        }

        public donotpostalmailDataTable donotpostalmail {
            get {
                return this.tabledonotpostalmail;
            }
        }

        public donotbulkemailDataTable donotbulkemail {
            get {
                return this.tabledonotbulkemail;
            }
        }

        public donotbulkpostalmailDataTable donotbulkpostalmail {
            get {
                return this.tabledonotbulkpostalmail;
            }
        }

        /// <summary>
        /// createdon is also stored as text, so ordering rows by it compares strings under the
        /// set's en-US locale rather than points in time.
        /// </summary>
        public createdonDataTable createdon {
            get {
                return this.tablecreatedon;
            }
        }

        public creditonholdDataTable creditonhold {
            get {
                return this.tablecreditonhold;
            }
        }

        public createdbyDataTable createdby {
            get {
                return this.tablecreatedby;
            }
        }

        public modifiedonDataTable modifiedon {
            get {
                return this.tablemodifiedon;
            }
        }

        public modifiedbyDataTable modifiedby {
            get {
                return this.tablemodifiedby;
            }
        }

        public statecodeDataTable statecode {
            get {
                return this.tablestatecode;
            }
        }

        public statuscodeDataTable statuscode {
            get {
                return this.tablestatuscode;
            }
        }

        /// <summary>
        /// Reached from a contact row with GetChildRows("contact_ownerid"); nothing limits a
        /// contact to one ownerid row.
        /// </summary>
        public owneridDataTable ownerid {
            get {
                return this.tableownerid;
            }
        }

        public CFPaddr1stateDataTable CFPaddr1state {
            get {
                return this.tableCFPaddr1state;
            }
        }

        public CFPbusinesstypecodeDataTable CFPbusinesstypecode {
            get {
                return this.tableCFPbusinesstypecode;
            }
        }

        public ZENVILOREmployeeCodeDataTable ZENVILOREmployeeCode {
            get {
                return this.tableZENVILOREmployeeCode;
            }
        }

        public CFPentitytypeDataTable CFPentitytype {
            get {
                return this.tableCFPentitytype;
            }
        }

        public ZENVILORFarmInvolvementDataTable ZENVILORFarmInvolvement {
            get {
                return this.tableZENVILORFarmInvolvement;
            }
        }

        public CFPhqstateDataTable CFPhqstate {
            get {
                return this.tableCFPhqstate;
            }
        }

        public CFPmainbranchDataTable CFPmainbranch {
            get {
                return this.tableCFPmainbranch;
            }
        }

        public CFPmajoragproductDataTable CFPmajoragproduct {
            get {
                return this.tableCFPmajoragproduct;
            }
        }

        public CFPtaxidtypeDataTable CFPtaxidtype {
            get {
                return this.tableCFPtaxidtype;
            }
        }

        public CFPw9certificationDataTable CFPw9certification {
            get {
                return this.tableCFPw9certification;
            }
        }

        /// <summary>
        /// Root table of the set; new rows get their CRMOtherContacts_Id from the column's
        /// auto-increment, starting at 0.
        /// </summary>
        public CRMOtherContactsDataTable CRMOtherContacts {
            get {
                return this.tableCRMOtherContacts;
            }
        }

        /// <summary>
        /// Builds the schema in a fixed order: dataset-wide settings, then all 31 tables, then the
        /// 30 relations. The tables must come before the relations because each DataRelation is
        /// built from columns read off the table fields and added to a Relations collection that
        /// requires both tables to belong to this set.
        /// </summary>
        private void InitClass() {
            // DataSetName and Namespace give the root element name and its XML namespace when the
            // set is written or read as XML; the empty Prefix means elements carry no namespace
            // prefix.
            this.DataSetName = "OtherContacts";
            this.Prefix = "";
            this.Namespace = "http://tempuri.org/OtherContacts.xsd";
            // A fixed en-US locale makes string sorting and comparison in this set independent of
            // the machine's current culture.
            this.Locale = new global::System.Globalization.CultureInfo("en-US");
            // CaseSensitive false means string comparisons in Select, filter expressions and
            // unique checks ignore case, so "ABC" and "abc" count as the same value.
            this.CaseSensitive = false;
            // With EnforceConstraints false the unique and foreign-key constraints created below
            // exist but are not checked; setting it to true later validates every row at that
            // moment and throws ConstraintException if one breaks a rule, for example a value row
            // whose contact_Id matches no contact row.
            this.EnforceConstraints = false;
            // Each table is created and at once added so it belongs to this set before any
            // relation names it; the add order fixes each index in Tables, so contacts is
            // Tables[0], contact Tables[1], and CRMOtherContacts, added last, Tables[30].
            this.tablecontacts = new contactsDataTable();
            base.Tables.Add(this.tablecontacts);
            this.tablecontact = new contactDataTable();
            base.Tables.Add(this.tablecontact);
            this.tablepreferredcontactmethodcode = new preferredcontactmethodcodeDataTable();
            base.Tables.Add(this.tablepreferredcontactmethodcode);
            this.tablebirthdate = new birthdateDataTable();
            base.Tables.Add(this.tablebirthdate);
            this.tablegendercode = new gendercodeDataTable();
            base.Tables.Add(this.tablegendercode);
            this.tablefamilystatuscode = new familystatuscodeDataTable();
            base.Tables.Add(this.tablefamilystatuscode);
            this.tabledonotphone = new donotphoneDataTable();
            base.Tables.Add(this.tabledonotphone);
            this.tabledonotfax = new donotfaxDataTable();
            base.Tables.Add(this.tabledonotfax);
            this.tabledonotemail = new donotemailDataTable();
            base.Tables.Add(this.tabledonotemail);
            this.tabledonotpostalmail = new donotpostalmailDataTable();
            base.Tables.Add(this.tabledonotpostalmail);
            this.tabledonotbulkemail = new donotbulkemailDataTable();
            base.Tables.Add(this.tabledonotbulkemail);
            this.tabledonotbulkpostalmail = new donotbulkpostalmailDataTable();
            base.Tables.Add(this.tabledonotbulkpostalmail);
            this.tablecreatedon = new createdonDataTable();
            base.Tables.Add(this.tablecreatedon);
            this.tablecreditonhold = new creditonholdDataTable();
            base.Tables.Add(this.tablecreditonhold);
            this.tablecreatedby = new createdbyDataTable();
            base.Tables.Add(this.tablecreatedby);
            this.tablemodifiedon = new modifiedonDataTable();
            base.Tables.Add(this.tablemodifiedon);
            this.tablemodifiedby = new modifiedbyDataTable();
            base.Tables.Add(this.tablemodifiedby);
            this.tablestatecode = new statecodeDataTable();
            base.Tables.Add(this.tablestatecode);
            this.tablestatuscode = new statuscodeDataTable();
            base.Tables.Add(this.tablestatuscode);
            this.tableownerid = new owneridDataTable();
            base.Tables.Add(this.tableownerid);
            this.tableCFPaddr1state = new CFPaddr1stateDataTable();
            base.Tables.Add(this.tableCFPaddr1state);
            this.tableCFPbusinesstypecode = new CFPbusinesstypecodeDataTable();
            base.Tables.Add(this.tableCFPbusinesstypecode);
            this.tableZENVILOREmployeeCode = new ZENVILOREmployeeCodeDataTable();
            base.Tables.Add(this.tableZENVILOREmployeeCode);
            this.tableCFPentitytype = new CFPentitytypeDataTable();
            base.Tables.Add(this.tableCFPentitytype);
            this.tableZENVILORFarmInvolvement = new ZENVILORFarmInvolvementDataTable();
            base.Tables.Add(this.tableZENVILORFarmInvolvement);
            this.tableCFPhqstate = new CFPhqstateDataTable();
            base.Tables.Add(this.tableCFPhqstate);
            this.tableCFPmainbranch = new CFPmainbranchDataTable();
            base.Tables.Add(this.tableCFPmainbranch);
            this.tableCFPmajoragproduct = new CFPmajoragproductDataTable();
            base.Tables.Add(this.tableCFPmajoragproduct);
            this.tableCFPtaxidtype = new CFPtaxidtypeDataTable();
            base.Tables.Add(this.tableCFPtaxidtype);
            this.tableCFPw9certification = new CFPw9certificationDataTable();
            base.Tables.Add(this.tableCFPw9certification);
            // The root table is added after all its descendants; Tables order need not follow the
            // tree, since only the relations define parent and child.
            this.tableCRMOtherContacts = new CRMOtherContactsDataTable();
            base.Tables.Add(this.tableCRMOtherContacts);
            // With createConstraints true each relation adds a foreign key of its own name that cascades
            // deletes and updates to the child rows.
            this.relationcontact_preferredcontactmethodcode = new DataRelation("contact_preferredcontactmethodcode", new DataColumn[] {this.tablecontact.contact_IdColumn}, new DataColumn[] {this.tablepreferredcontactmethodcode.contact_IdColumn}, true);
            // Nested true makes WriteXml emit each preferredcontactmethodcode row as an element
            // inside its contact's element rather than as a top-level sibling, and lets ReadXml
            // fill the hidden contact_Id from the enclosing element.
            this.relationcontact_preferredcontactmethodcode.Nested = true;
            // Relations.Add registers the relation on both sides, so it then appears in contact's
            // ChildRelations and in this value table's ParentRelations.
            base.Relations.Add(this.relationcontact_preferredcontactmethodcode);
            // Every value relation has the same parent column, contact.contact_Id; relations after
            // the first reuse the unique constraint on that column rather than adding another.
            this.relationcontact_birthdate = new DataRelation("contact_birthdate", new DataColumn[] {this.tablecontact.contact_IdColumn}, new DataColumn[] {this.tablebirthdate.contact_IdColumn}, true);
            this.relationcontact_birthdate.Nested = true;
            // A relation name must be unique within Relations; each value relation is named
            // contact_ plus its child table's name, which is the string GetChildRows and
            // GetParentRow accept.
            base.Relations.Add(this.relationcontact_birthdate);
            this.relationcontact_gendercode = new DataRelation("contact_gendercode", new DataColumn[] {this.tablecontact.contact_IdColumn}, new DataColumn[] {this.tablegendercode.contact_IdColumn}, true);
            this.relationcontact_gendercode.Nested = true;
            base.Relations.Add(this.relationcontact_gendercode);
            this.relationcontact_familystatuscode = new DataRelation("contact_familystatuscode", new DataColumn[] {this.tablecontact.contact_IdColumn}, new DataColumn[] {this.tablefamilystatuscode.contact_IdColumn}, true);
            this.relationcontact_familystatuscode.Nested = true;
            base.Relations.Add(this.relationcontact_familystatuscode);
            this.relationcontact_donotphone = new DataRelation("contact_donotphone", new DataColumn[] {this.tablecontact.contact_IdColumn}, new DataColumn[] {this.tabledonotphone.contact_IdColumn}, true);
            this.relationcontact_donotphone.Nested = true;
            base.Relations.Add(this.relationcontact_donotphone);
            this.relationcontact_donotfax = new DataRelation("contact_donotfax", new DataColumn[] {this.tablecontact.contact_IdColumn}, new DataColumn[] {this.tabledonotfax.contact_IdColumn}, true);
            this.relationcontact_donotfax.Nested = true;
            base.Relations.Add(this.relationcontact_donotfax);
            this.relationcontact_donotemail = new DataRelation("contact_donotemail", new DataColumn[] {this.tablecontact.contact_IdColumn}, new DataColumn[] {this.tabledonotemail.contact_IdColumn}, true);
            this.relationcontact_donotemail.Nested = true;
            base.Relations.Add(this.relationcontact_donotemail);
            this.relationcontact_donotpostalmail = new DataRelation("contact_donotpostalmail", new DataColumn[] {this.tablecontact.contact_IdColumn}, new DataColumn[] {this.tabledonotpostalmail.contact_IdColumn}, true);
            this.relationcontact_donotpostalmail.Nested = true;
            base.Relations.Add(this.relationcontact_donotpostalmail);
            this.relationcontact_donotbulkemail = new DataRelation("contact_donotbulkemail", new DataColumn[] {this.tablecontact.contact_IdColumn}, new DataColumn[] {this.tabledonotbulkemail.contact_IdColumn}, true);
            this.relationcontact_donotbulkemail.Nested = true;
            base.Relations.Add(this.relationcontact_donotbulkemail);
            this.relationcontact_donotbulkpostalmail = new DataRelation("contact_donotbulkpostalmail", new DataColumn[] {this.tablecontact.contact_IdColumn}, new DataColumn[] {this.tabledonotbulkpostalmail.contact_IdColumn}, true);
            this.relationcontact_donotbulkpostalmail.Nested = true;
            base.Relations.Add(this.relationcontact_donotbulkpostalmail);
            // createdon follows the same pattern; each value table has exactly one parent relation
            // and therefore exactly one foreign key, on its own contact_Id column.
            this.relationcontact_createdon = new DataRelation("contact_createdon", new DataColumn[] {this.tablecontact.contact_IdColumn}, new DataColumn[] {this.tablecreatedon.contact_IdColumn}, true);
            this.relationcontact_createdon.Nested = true;
            base.Relations.Add(this.relationcontact_createdon);
            this.relationcontact_creditonhold = new DataRelation("contact_creditonhold", new DataColumn[] {this.tablecontact.contact_IdColumn}, new DataColumn[] {this.tablecreditonhold.contact_IdColumn}, true);
            this.relationcontact_creditonhold.Nested = true;
            base.Relations.Add(this.relationcontact_creditonhold);
            this.relationcontact_createdby = new DataRelation("contact_createdby", new DataColumn[] {this.tablecontact.contact_IdColumn}, new DataColumn[] {this.tablecreatedby.contact_IdColumn}, true);
            this.relationcontact_createdby.Nested = true;
            base.Relations.Add(this.relationcontact_createdby);
            this.relationcontact_modifiedon = new DataRelation("contact_modifiedon", new DataColumn[] {this.tablecontact.contact_IdColumn}, new DataColumn[] {this.tablemodifiedon.contact_IdColumn}, true);
            this.relationcontact_modifiedon.Nested = true;
            base.Relations.Add(this.relationcontact_modifiedon);
            this.relationcontact_modifiedby = new DataRelation("contact_modifiedby", new DataColumn[] {this.tablecontact.contact_IdColumn}, new DataColumn[] {this.tablemodifiedby.contact_IdColumn}, true);
            this.relationcontact_modifiedby.Nested = true;
            base.Relations.Add(this.relationcontact_modifiedby);
            this.relationcontact_statecode = new DataRelation("contact_statecode", new DataColumn[] {this.tablecontact.contact_IdColumn}, new DataColumn[] {this.tablestatecode.contact_IdColumn}, true);
            this.relationcontact_statecode.Nested = true;
            base.Relations.Add(this.relationcontact_statecode);
            this.relationcontact_statuscode = new DataRelation("contact_statuscode", new DataColumn[] {this.tablecontact.contact_IdColumn}, new DataColumn[] {this.tablestatuscode.contact_IdColumn}, true);
            this.relationcontact_statuscode.Nested = true;
            base.Relations.Add(this.relationcontact_statuscode);
            this.relationcontact_ownerid = new DataRelation("contact_ownerid", new DataColumn[] {this.tablecontact.contact_IdColumn}, new DataColumn[] {this.tableownerid.contact_IdColumn}, true);
            this.relationcontact_ownerid.Nested = true;
            base.Relations.Add(this.relationcontact_ownerid);
            this.relationcontact_CFPaddr1state = new DataRelation("contact_CFPaddr1state", new DataColumn[] {this.tablecontact.contact_IdColumn}, new DataColumn[] {this.tableCFPaddr1state.contact_IdColumn}, true);
            this.relationcontact_CFPaddr1state.Nested = true;
            base.Relations.Add(this.relationcontact_CFPaddr1state);
            this.relationcontact_CFPbusinesstypecode = new DataRelation("contact_CFPbusinesstypecode", new DataColumn[] {this.tablecontact.contact_IdColumn}, new DataColumn[] {this.tableCFPbusinesstypecode.contact_IdColumn}, true);
            this.relationcontact_CFPbusinesstypecode.Nested = true;
            base.Relations.Add(this.relationcontact_CFPbusinesstypecode);
            // The name passed here is the one callers use in
            // GetChildRows("contact_ZENVILOREmployeeCode"); renaming it breaks every lookup made
            // with the old string.
            this.relationcontact_ZENVILOREmployeeCode = new DataRelation("contact_ZENVILOREmployeeCode", new DataColumn[] {this.tablecontact.contact_IdColumn}, new DataColumn[] {this.tableZENVILOREmployeeCode.contact_IdColumn}, true);
            this.relationcontact_ZENVILOREmployeeCode.Nested = true;
            base.Relations.Add(this.relationcontact_ZENVILOREmployeeCode);
            this.relationcontact_CFPentitytype = new DataRelation("contact_CFPentitytype", new DataColumn[] {this.tablecontact.contact_IdColumn}, new DataColumn[] {this.tableCFPentitytype.contact_IdColumn}, true);
            this.relationcontact_CFPentitytype.Nested = true;
            base.Relations.Add(this.relationcontact_CFPentitytype);
            this.relationcontact_ZENVILORFarmInvolvement = new DataRelation("contact_ZENVILORFarmInvolvement", new DataColumn[] {this.tablecontact.contact_IdColumn}, new DataColumn[] {this.tableZENVILORFarmInvolvement.contact_IdColumn}, true);
            this.relationcontact_ZENVILORFarmInvolvement.Nested = true;
            base.Relations.Add(this.relationcontact_ZENVILORFarmInvolvement);
            this.relationcontact_CFPhqstate = new DataRelation("contact_CFPhqstate", new DataColumn[] {this.tablecontact.contact_IdColumn}, new DataColumn[] {this.tableCFPhqstate.contact_IdColumn}, true);
            this.relationcontact_CFPhqstate.Nested = true;
            base.Relations.Add(this.relationcontact_CFPhqstate);
            this.relationcontact_CFPmainbranch = new DataRelation("contact_CFPmainbranch", new DataColumn[] {this.tablecontact.contact_IdColumn}, new DataColumn[] {this.tableCFPmainbranch.contact_IdColumn}, true);
            this.relationcontact_CFPmainbranch.Nested = true;
            base.Relations.Add(this.relationcontact_CFPmainbranch);
            this.relationcontact_CFPmajoragproduct = new DataRelation("contact_CFPmajoragproduct", new DataColumn[] {this.tablecontact.contact_IdColumn}, new DataColumn[] {this.tableCFPmajoragproduct.contact_IdColumn}, true);
            this.relationcontact_CFPmajoragproduct.Nested = true;
            base.Relations.Add(this.relationcontact_CFPmajoragproduct);
            this.relationcontact_CFPtaxidtype = new DataRelation("contact_CFPtaxidtype", new DataColumn[] {this.tablecontact.contact_IdColumn}, new DataColumn[] {this.tableCFPtaxidtype.contact_IdColumn}, true);
            this.relationcontact_CFPtaxidtype.Nested = true;
            base.Relations.Add(this.relationcontact_CFPtaxidtype);
            // Last of the 28 value relations; after it, contact is the parent in 28 relations and
            // still needs the contacts_contact relation below to gain its own parent.
            this.relationcontact_CFPw9certification = new DataRelation("contact_CFPw9certification", new DataColumn[] {this.tablecontact.contact_IdColumn}, new DataColumn[] {this.tableCFPw9certification.contact_IdColumn}, true);
            this.relationcontact_CFPw9certification.Nested = true;
            base.Relations.Add(this.relationcontact_CFPw9certification);
            // This relation makes contact a child: its foreign key sits on contact.contacts_Id,
            // while the 28 relations above use contact only as parent.
            this.relationcontacts_contact = new DataRelation("contacts_contact", new DataColumn[] {this.tablecontacts.contacts_IdColumn}, new DataColumn[] {this.tablecontact.contacts_IdColumn}, true);
            // Nesting this link puts contact elements inside contacts elements, so written XML
            // nests CRMOtherContacts, contacts, contact and value elements in that order.
            this.relationcontacts_contact.Nested = true;
            base.Relations.Add(this.relationcontacts_contact);
            // The parent column already has Constraint1, the primary key set up in
            // CRMOtherContactsDataTable.InitClass, so this relation reuses it and adds only the
            // foreign key on contacts.
            this.relationCRMOtherContacts_contacts = new DataRelation("CRMOtherContacts_contacts", new DataColumn[] {this.tableCRMOtherContacts.CRMOtherContacts_IdColumn}, new DataColumn[] {this.tablecontacts.CRMOtherContacts_IdColumn}, true);
            // With this last nested link every table in the set has at most one nested parent, and
            // CRMOtherContacts, having none, is written directly under the dataset element.
            this.relationCRMOtherContacts_contacts.Nested = true;
            base.Relations.Add(this.relationCRMOtherContacts_contacts);
        }

        /// <summary>
        /// Event argument for contact row changes: pairs the affected contactRow with the
        /// DataRowAction passed in. DebuggerStepThrough makes the debugger step over its members
        /// instead of into them.
        /// </summary>
        [global::System.Diagnostics.DebuggerStepThrough()]
        public class contactRowChangeEvent : global::System.EventArgs {
            
            private contactRow eventRow;

            private global::System.Data.DataRowAction eventAction;

            /// <summary>
            /// Stores both arguments as given with no null check, so Row later returns whatever was
            /// passed, null included.
            /// </summary>
            public contactRowChangeEvent(contactRow row, global::System.Data.DataRowAction action) {
                this.eventRow = row;
                this.eventAction = action;
            }

            public contactRow Row {
                get {
                    return this.eventRow;
                }
            }

            public global::System.Data.DataRowAction Action {
                get {
                    return this.eventAction;
                }
            }
        }

        /// <summary>
        /// Root table of the set, holding one hidden integer key that is auto-numbered, non-null
        /// and the primary key. The overrides below make every row a CRMOtherContactsRow, and the
        /// internal constructor means code outside the assembly only ever reaches the instance the
        /// dataset builds.
        /// </summary>
        [global::System.Diagnostics.DebuggerStepThrough()]
        public class CRMOtherContactsDataTable : DataTable {

            private DataColumn columnCRMOtherContacts_Id;

            /// <summary>
            /// The name handed to DataTable is also the XML element name for this table's rows;
            /// InitClass then adds the column and the key.
            /// </summary>
            internal CRMOtherContactsDataTable() : 
                    base("CRMOtherContacts") {
                this.InitClass();
            }

            /// <summary>
            /// Internal accessor read by the dataset's InitClass to build the
            /// CRMOtherContacts_contacts relation.
            /// </summary>
            internal DataColumn CRMOtherContacts_IdColumn {
                get {
                    return this.columnCRMOtherContacts_Id;
                }
            }

            /// <summary>
            /// Rebinds the column field by name from Columns; if no column of that name exists the
            /// indexer yields null and the field becomes null too.
            /// </summary>
            internal void InitVars() {
                this.columnCRMOtherContacts_Id = base.Columns["CRMOtherContacts_Id"];
            }

            /// <summary>
            /// Order matters: the column must be in Columns before a constraint over it can be
            /// added, and the flags are set once the key exists.
            /// </summary>
            private void InitClass() {
                // MappingType.Hidden keeps this key out of ordinary XML output as an element or
                // attribute; the nesting of child elements carries the link instead.
                this.columnCRMOtherContacts_Id = new DataColumn("CRMOtherContacts_Id", typeof(int), null, MappingType.Hidden);
                base.Columns.Add(this.columnCRMOtherContacts_Id);
                // The true argument makes Constraint1 the primary key, so PrimaryKey returns this
                // column and Rows.Find(id) looks rows up by it.
                this.Constraints.Add(new UniqueConstraint("Constraint1", new DataColumn[] {this.columnCRMOtherContacts_Id}, true));
                // With the default seed 0 and step 1, new rows are numbered 0, 1, 2 in the order
                // they are added, so callers need not supply the key.
                this.columnCRMOtherContacts_Id.AutoIncrement = true;
                // Null is refused, so every row must keep a value here; the auto-increment
                // supplies one on each new row.
                this.columnCRMOtherContacts_Id.AllowDBNull = false;
                this.columnCRMOtherContacts_Id.Unique = true;
            }

            /// <summary>
            /// DataTable calls this whenever it builds a row, both for NewRow and for rows loaded
            /// from XML or a reader, so every row in this table is a CRMOtherContactsRow.
            /// </summary>
            protected override DataRow NewRowFromBuilder(DataRowBuilder builder) {
                return new CRMOtherContactsRow(builder);
            }

            /// <summary>
            /// Tells DataTable the row type to use when it creates row arrays, matching the type
            /// built in NewRowFromBuilder.
            /// </summary>
            protected override global::System.Type GetRowType() {
                return typeof(CRMOtherContactsRow);
            }
        }

        /// <summary>
        /// Row class for the root table; it adds no members, so its single column is read through
        /// the DataRow indexer, for example row["CRMOtherContacts_Id"].
        /// </summary>
        [global::System.Diagnostics.DebuggerStepThrough()]
        public class CRMOtherContactsRow : DataRow {

            /// <summary>
            /// Internal, so rows come only from the table's NewRowFromBuilder, which holds the
            /// DataRowBuilder the base constructor needs.
            /// </summary>
            internal CRMOtherContactsRow(DataRowBuilder rb) : 
                    base(rb) {
            }
        }

        /// <summary>
        /// Value table for preferredcontactmethodcode: each row holds one string and the contact_Id
        /// of its contact. With no NewRowFromBuilder override its rows are plain DataRow, and it
        /// declares no key of its own; its foreign key comes from the
        /// contact_preferredcontactmethodcode relation.
        /// </summary>
        [global::System.Diagnostics.DebuggerStepThrough()]
        public class preferredcontactmethodcodeDataTable : DataTable {

            private DataColumn columnpreferredcontactmethodcode_Text;

            private DataColumn columncontact_Id;

            /// <summary>
            /// Internal constructor; the name passed to DataTable is also the XML element name each
            /// row of this table gets.
            /// </summary>
            internal preferredcontactmethodcodeDataTable() : 
                    base("preferredcontactmethodcode") {
                this.InitClass();
            }

            /// <summary>
            /// Exposes the child key so the dataset's InitClass can build
            /// contact_preferredcontactmethodcode; the text column has no accessor, so callers
            /// reach it by name.
            /// </summary>
            internal DataColumn contact_IdColumn {
                get {
                    return this.columncontact_Id;
                }
            }

            /// <summary>
            /// Re-reads both column fields by name; a column missing from Columns leaves its field
            /// null.
            /// </summary>
            internal void InitVars() {
                this.columnpreferredcontactmethodcode_Text = base.Columns["preferredcontactmethodcode_Text"];
                this.columncontact_Id = base.Columns["contact_Id"];
            }

            /// <summary>
            /// Adds the text column first and the key second, so the value is Columns[0] and
            /// contact_Id is Columns[1].
            /// </summary>
            private void InitClass() {
                // SimpleContent maps the string to the inner text of the row's XML element; a
                // table may hold only one such column and no Element-mapped columns beside it.
                this.columnpreferredcontactmethodcode_Text = new DataColumn("preferredcontactmethodcode_Text", typeof(string), null, MappingType.SimpleContent);
                base.Columns.Add(this.columnpreferredcontactmethodcode_Text);
                // contact_Id has no default and no auto-increment and accepts null, so a row added
                // by hand holds DBNull here until the caller sets it to a contact's id.
                this.columncontact_Id = new DataColumn("contact_Id", typeof(int), null, MappingType.Hidden);
                base.Columns.Add(this.columncontact_Id);
            }
        }

        /// <summary>
        /// Value table for birthdate with the same two-column layout as the others; it is Tables[3]
        /// in the set and its rows are reached through the contact_birthdate relation.
        /// </summary>
        [global::System.Diagnostics.DebuggerStepThrough()]
        public class birthdateDataTable : DataTable {

            private DataColumn columnbirthdate_Text;

            private DataColumn columncontact_Id;

            internal birthdateDataTable() : 
                    base("birthdate") {
                this.InitClass();
            }

            internal DataColumn contact_IdColumn {
                get {
                    return this.columncontact_Id;
                }
            }

            internal void InitVars() {
                this.columnbirthdate_Text = base.Columns["birthdate_Text"];
                this.columncontact_Id = base.Columns["contact_Id"];
            }

            private void InitClass() {
                // The value column is typed string, so whatever text the source holds is kept as
                // is, with no date check on load.
                this.columnbirthdate_Text = new DataColumn("birthdate_Text", typeof(string), null, MappingType.SimpleContent);
                base.Columns.Add(this.columnbirthdate_Text);
                this.columncontact_Id = new DataColumn("contact_Id", typeof(int), null, MappingType.Hidden);
                base.Columns.Add(this.columncontact_Id);
            }
        }

        /// <summary>
        /// Holds gendercode values as strings; nothing here makes contact_Id unique, so a contact
        /// may have zero, one or several gendercode rows.
        /// </summary>
        [global::System.Diagnostics.DebuggerStepThrough()]
        public class gendercodeDataTable : DataTable {

            private DataColumn columngendercode_Text;

            private DataColumn columncontact_Id;

            internal gendercodeDataTable() : 
                    base("gendercode") {
                this.InitClass();
            }

            internal DataColumn contact_IdColumn {
                get {
                    return this.columncontact_Id;
                }
            }

            internal void InitVars() {
                this.columngendercode_Text = base.Columns["gendercode_Text"];
                this.columncontact_Id = base.Columns["contact_Id"];
            }

            private void InitClass() {
                this.columngendercode_Text = new DataColumn("gendercode_Text", typeof(string), null, MappingType.SimpleContent);
                base.Columns.Add(this.columngendercode_Text);
                // The column name contact_Id recurs in every value table; names only need to be
                // unique within one table, and each table keeps its own DataColumn instance.
                this.columncontact_Id = new DataColumn("contact_Id", typeof(int), null, MappingType.Hidden);
                base.Columns.Add(this.columncontact_Id);
            }
        }

        /// <summary>
        /// Value table for familystatuscode; because contact_Id is not unique, GetChildRows on
        /// contact_familystatuscode returns an array of any length, including zero.
        /// </summary>
        [global::System.Diagnostics.DebuggerStepThrough()]
        public class familystatuscodeDataTable : DataTable {

            private DataColumn columnfamilystatuscode_Text;

            private DataColumn columncontact_Id;

            internal familystatuscodeDataTable() : 
                    base("familystatuscode") {
                this.InitClass();
            }

            internal DataColumn contact_IdColumn {
                get {
                    return this.columncontact_Id;
                }
            }

            /// <summary>
            /// Called with both columns in place it simply re-fetches the same two DataColumn
            /// objects that InitClass stored.
            /// </summary>
            internal void InitVars() {
                this.columnfamilystatuscode_Text = base.Columns["familystatuscode_Text"];
                this.columncontact_Id = base.Columns["contact_Id"];
            }

            private void InitClass() {
                this.columnfamilystatuscode_Text = new DataColumn("familystatuscode_Text", typeof(string), null, MappingType.SimpleContent);
                base.Columns.Add(this.columnfamilystatuscode_Text);
                this.columncontact_Id = new DataColumn("contact_Id", typeof(int), null, MappingType.Hidden);
                base.Columns.Add(this.columncontact_Id);
            }
        }

        /// <summary>
        /// Holds the donotphone value in a string column, so any check against it compares text;
        /// with CaseSensitive false on the set, such comparisons in Select ignore case.
        /// </summary>
        [global::System.Diagnostics.DebuggerStepThrough()]
        public class donotphoneDataTable : DataTable {

            private DataColumn columndonotphone_Text;

            private DataColumn columncontact_Id;

            internal donotphoneDataTable() : 
                    base("donotphone") {
                this.InitClass();
            }

            internal DataColumn contact_IdColumn {
                get {
                    return this.columncontact_Id;
                }
            }

            internal void InitVars() {
                this.columndonotphone_Text = base.Columns["donotphone_Text"];
                this.columncontact_Id = base.Columns["contact_Id"];
            }

            private void InitClass() {
                this.columndonotphone_Text = new DataColumn("donotphone_Text", typeof(string), null, MappingType.SimpleContent);
                base.Columns.Add(this.columndonotphone_Text);
                // Typed int, so the value must fit Int32 and a string assigned here is converted
                // or rejected by DataColumn's type check.
                this.columncontact_Id = new DataColumn("contact_Id", typeof(int), null, MappingType.Hidden);
                base.Columns.Add(this.columncontact_Id);
            }
        }

        /// <summary>
        /// Value table for donotfax, Tables[7] in the set; its rows are written inside the parent
        /// contact element through the nested contact_donotfax relation.
        /// </summary>
        [global::System.Diagnostics.DebuggerStepThrough()]
        public class donotfaxDataTable : DataTable {

            private DataColumn columndonotfax_Text;

            private DataColumn columncontact_Id;

            internal donotfaxDataTable() : 
                    base("donotfax") {
                this.InitClass();
            }

            internal DataColumn contact_IdColumn {
                get {
                    return this.columncontact_Id;
                }
            }

            internal void InitVars() {
                this.columndonotfax_Text = base.Columns["donotfax_Text"];
                this.columncontact_Id = base.Columns["contact_Id"];
            }

            private void InitClass() {
                this.columndonotfax_Text = new DataColumn("donotfax_Text", typeof(string), null, MappingType.SimpleContent);
                base.Columns.Add(this.columndonotfax_Text);
                this.columncontact_Id = new DataColumn("contact_Id", typeof(int), null, MappingType.Hidden);
                base.Columns.Add(this.columncontact_Id);
            }
        }

        /// <summary>
        /// Value table for donotemail, same layout: one SimpleContent string and one hidden
        /// contact_Id, linked by contact_donotemail.
        /// </summary>
        [global::System.Diagnostics.DebuggerStepThrough()]
        public class donotemailDataTable : DataTable {

            private DataColumn columndonotemail_Text;

            private DataColumn columncontact_Id;

            internal donotemailDataTable() : 
                    base("donotemail") {
                this.InitClass();
            }

            internal DataColumn contact_IdColumn {
                get {
                    return this.columncontact_Id;
                }
            }

            internal void InitVars() {
                this.columndonotemail_Text = base.Columns["donotemail_Text"];
                this.columncontact_Id = base.Columns["contact_Id"];
            }

            private void InitClass() {
                this.columndonotemail_Text = new DataColumn("donotemail_Text", typeof(string), null, MappingType.SimpleContent);
                base.Columns.Add(this.columndonotemail_Text);
                // Hidden keeps contact_Id out of the written XML, so after a round trip its value
                // comes from which contact element the row sat inside, not from the stored number.
                this.columncontact_Id = new DataColumn("contact_Id", typeof(int), null, MappingType.Hidden);
                base.Columns.Add(this.columncontact_Id);
            }
        }

        /// <summary>
        /// Value table for donotpostalmail; like the other do-not tables it stores text, not a
        /// boolean.
        /// </summary>
        [global::System.Diagnostics.DebuggerStepThrough()]
        public class donotpostalmailDataTable : DataTable {

            private DataColumn columndonotpostalmail_Text;

            private DataColumn columncontact_Id;

            internal donotpostalmailDataTable() : 
                    base("donotpostalmail") {
                this.InitClass();
            }

            internal DataColumn contact_IdColumn {
                get {
                    return this.columncontact_Id;
                }
            }

            internal void InitVars() {
                this.columndonotpostalmail_Text = base.Columns["donotpostalmail_Text"];
                this.columncontact_Id = base.Columns["contact_Id"];
            }

            private void InitClass() {
                this.columndonotpostalmail_Text = new DataColumn("donotpostalmail_Text", typeof(string), null, MappingType.SimpleContent);
                base.Columns.Add(this.columndonotpostalmail_Text);
                this.columncontact_Id = new DataColumn("contact_Id", typeof(int), null, MappingType.Hidden);
                base.Columns.Add(this.columncontact_Id);
            }
        }

        /// <summary>
        /// Value table for donotbulkemail, Tables[10]; parent relation contact_donotbulkemail.
        /// </summary>
        [global::System.Diagnostics.DebuggerStepThrough()]
        public class donotbulkemailDataTable : DataTable {

            private DataColumn columndonotbulkemail_Text;

            private DataColumn columncontact_Id;

            internal donotbulkemailDataTable() : 
                    base("donotbulkemail") {
                this.InitClass();
            }

            internal DataColumn contact_IdColumn {
                get {
                    return this.columncontact_Id;
                }
            }

            /// <summary>
            /// Rebinding is by exact column name; renaming a column in InitClass without the
            /// matching change here leaves the field null after a call.
            /// </summary>
            internal void InitVars() {
                this.columndonotbulkemail_Text = base.Columns["donotbulkemail_Text"];
                this.columncontact_Id = base.Columns["contact_Id"];
            }

            private void InitClass() {
                this.columndonotbulkemail_Text = new DataColumn("donotbulkemail_Text", typeof(string), null, MappingType.SimpleContent);
                base.Columns.Add(this.columndonotbulkemail_Text);
                this.columncontact_Id = new DataColumn("contact_Id", typeof(int), null, MappingType.Hidden);
                base.Columns.Add(this.columncontact_Id);
            }
        }

        /// <summary>
        /// Value table for donotbulkpostalmail with the standard two columns; nothing here limits
        /// rows per contact.
        /// </summary>
        [global::System.Diagnostics.DebuggerStepThrough()]
        public class donotbulkpostalmailDataTable : DataTable {

            private DataColumn columndonotbulkpostalmail_Text;

            private DataColumn columncontact_Id;

            internal donotbulkpostalmailDataTable() : 
                    base("donotbulkpostalmail") {
                this.InitClass();
            }

            internal DataColumn contact_IdColumn {
                get {
                    return this.columncontact_Id;
                }
            }

            internal void InitVars() {
                this.columndonotbulkpostalmail_Text = base.Columns["donotbulkpostalmail_Text"];
                this.columncontact_Id = base.Columns["contact_Id"];
            }

            private void InitClass() {
                this.columndonotbulkpostalmail_Text = new DataColumn("donotbulkpostalmail_Text", typeof(string), null, MappingType.SimpleContent);
                base.Columns.Add(this.columndonotbulkpostalmail_Text);
                this.columncontact_Id = new DataColumn("contact_Id", typeof(int), null, MappingType.Hidden);
                base.Columns.Add(this.columncontact_Id);
            }
        }

        /// <summary>
        /// Value table for createdon; the value is text, so range filters in Select compare
        /// strings, not dates.
        /// </summary>
        [global::System.Diagnostics.DebuggerStepThrough()]
        public class createdonDataTable : DataTable {

            private DataColumn columncreatedon_Text;

            private DataColumn columncontact_Id;

            internal createdonDataTable() : 
                    base("createdon") {
                this.InitClass();
            }

            internal DataColumn contact_IdColumn {
                get {
                    return this.columncontact_Id;
                }
            }

            internal void InitVars() {
                this.columncreatedon_Text = base.Columns["createdon_Text"];
                this.columncontact_Id = base.Columns["contact_Id"];
            }

            private void InitClass() {
                this.columncreatedon_Text = new DataColumn("createdon_Text", typeof(string), null, MappingType.SimpleContent);
                base.Columns.Add(this.columncreatedon_Text);
                this.columncontact_Id = new DataColumn("contact_Id", typeof(int), null, MappingType.Hidden);
                base.Columns.Add(this.columncontact_Id);
            }
        }

        /// <summary>
        /// Value table for creditonhold, stored as a string like every value column in this set.
        /// </summary>
        [global::System.Diagnostics.DebuggerStepThrough()]
        public class creditonholdDataTable : DataTable {

            private DataColumn columncreditonhold_Text;

            private DataColumn columncontact_Id;

            internal creditonholdDataTable() : 
                    base("creditonhold") {
                this.InitClass();
            }

            internal DataColumn contact_IdColumn {
                get {
                    return this.columncontact_Id;
                }
            }

            internal void InitVars() {
                this.columncreditonhold_Text = base.Columns["creditonhold_Text"];
                this.columncontact_Id = base.Columns["contact_Id"];
            }

            /// <summary>
            /// Setup matches the other value tables: the string column first, then the hidden int
            /// key the relation needs.
            /// </summary>
            private void InitClass() {
                this.columncreditonhold_Text = new DataColumn("creditonhold_Text", typeof(string), null, MappingType.SimpleContent);
                base.Columns.Add(this.columncreditonhold_Text);
                this.columncontact_Id = new DataColumn("contact_Id", typeof(int), null, MappingType.Hidden);
                base.Columns.Add(this.columncontact_Id);
            }
        }

        /// <summary>
        /// Value table for createdby, Tables[14]; its parent key comes from relation
        /// contact_createdby.
        /// </summary>
        [global::System.Diagnostics.DebuggerStepThrough()]
        public class createdbyDataTable : DataTable {

            private DataColumn columncreatedby_Text;

            private DataColumn columncontact_Id;

            internal createdbyDataTable() : 
                    base("createdby") {
                this.InitClass();
            }

            internal DataColumn contact_IdColumn {
                get {
                    return this.columncontact_Id;
                }
            }

            internal void InitVars() {
                this.columncreatedby_Text = base.Columns["createdby_Text"];
                this.columncontact_Id = base.Columns["contact_Id"];
            }

            private void InitClass() {
                this.columncreatedby_Text = new DataColumn("createdby_Text", typeof(string), null, MappingType.SimpleContent);
                base.Columns.Add(this.columncreatedby_Text);
                this.columncontact_Id = new DataColumn("contact_Id", typeof(int), null, MappingType.Hidden);
                base.Columns.Add(this.columncontact_Id);
            }
        }

        /// <summary>
        /// Value table for modifiedon, text-typed like createdon, so any date handling happens
        /// outside this table.
        /// </summary>
        [global::System.Diagnostics.DebuggerStepThrough()]
        public class modifiedonDataTable : DataTable {

            private DataColumn columnmodifiedon_Text;

            private DataColumn columncontact_Id;

            internal modifiedonDataTable() : 
                    base("modifiedon") {
                this.InitClass();
            }

            internal DataColumn contact_IdColumn {
                get {
                    return this.columncontact_Id;
                }
            }

            internal void InitVars() {
                this.columnmodifiedon_Text = base.Columns["modifiedon_Text"];
                this.columncontact_Id = base.Columns["contact_Id"];
            }

            private void InitClass() {
                this.columnmodifiedon_Text = new DataColumn("modifiedon_Text", typeof(string), null, MappingType.SimpleContent);
                base.Columns.Add(this.columnmodifiedon_Text);
                this.columncontact_Id = new DataColumn("contact_Id", typeof(int), null, MappingType.Hidden);
                base.Columns.Add(this.columncontact_Id);
            }
        }

        /// <summary>
        /// Value table for modifiedby with the shared layout of one string value and one hidden
        /// contact_Id.
        /// </summary>
        [global::System.Diagnostics.DebuggerStepThrough()]
        public class modifiedbyDataTable : DataTable {

            private DataColumn columnmodifiedby_Text;

            private DataColumn columncontact_Id;

            internal modifiedbyDataTable() : 
                    base("modifiedby") {
                this.InitClass();
            }

            internal DataColumn contact_IdColumn {
                get {
                    return this.columncontact_Id;
                }
            }

            internal void InitVars() {
                this.columnmodifiedby_Text = base.Columns["modifiedby_Text"];
                this.columncontact_Id = base.Columns["contact_Id"];
            }

            private void InitClass() {
                this.columnmodifiedby_Text = new DataColumn("modifiedby_Text", typeof(string), null, MappingType.SimpleContent);
                base.Columns.Add(this.columnmodifiedby_Text);
                this.columncontact_Id = new DataColumn("contact_Id", typeof(int), null, MappingType.Hidden);
                base.Columns.Add(this.columncontact_Id);
            }
        }

        /// <summary>
        /// Value table for statecode; the code is kept as a string, so numeric comparisons require
        /// conversion by the caller.
        /// </summary>
        [global::System.Diagnostics.DebuggerStepThrough()]
        public class statecodeDataTable : DataTable {

            private DataColumn columnstatecode_Text;

            private DataColumn columncontact_Id;

            internal statecodeDataTable() : 
                    base("statecode") {
                this.InitClass();
            }

            internal DataColumn contact_IdColumn {
                get {
                    return this.columncontact_Id;
                }
            }

            internal void InitVars() {
                this.columnstatecode_Text = base.Columns["statecode_Text"];
                this.columncontact_Id = base.Columns["contact_Id"];
            }

            private void InitClass() {
                this.columnstatecode_Text = new DataColumn("statecode_Text", typeof(string), null, MappingType.SimpleContent);
                base.Columns.Add(this.columnstatecode_Text);
                this.columncontact_Id = new DataColumn("contact_Id", typeof(int), null, MappingType.Hidden);
                base.Columns.Add(this.columncontact_Id);
            }
        }

        /// <summary>
        /// Value table for statuscode, Tables[18]; linked through contact_statuscode.
        /// </summary>
        [global::System.Diagnostics.DebuggerStepThrough()]
        public class statuscodeDataTable : DataTable {

            private DataColumn columnstatuscode_Text;

            private DataColumn columncontact_Id;

            internal statuscodeDataTable() : 
                    base("statuscode") {
                this.InitClass();
            }

            internal DataColumn contact_IdColumn {
                get {
                    return this.columncontact_Id;
                }
            }

            internal void InitVars() {
                this.columnstatuscode_Text = base.Columns["statuscode_Text"];
                this.columncontact_Id = base.Columns["contact_Id"];
            }

            private void InitClass() {
                this.columnstatuscode_Text = new DataColumn("statuscode_Text", typeof(string), null, MappingType.SimpleContent);
                base.Columns.Add(this.columnstatuscode_Text);
                this.columncontact_Id = new DataColumn("contact_Id", typeof(int), null, MappingType.Hidden);
                base.Columns.Add(this.columncontact_Id);
            }
        }

        /// <summary>
        /// Value table for ownerid; the id is stored as text in ownerid_Text, not as an integer
        /// key, and no relation in this set points at it.
        /// </summary>
        [global::System.Diagnostics.DebuggerStepThrough()]
        public class owneridDataTable : DataTable {

            private DataColumn columnownerid_Text;

            private DataColumn columncontact_Id;

            internal owneridDataTable() : 
                    base("ownerid") {
                this.InitClass();
            }

            internal DataColumn contact_IdColumn {
                get {
                    return this.columncontact_Id;
                }
            }

            internal void InitVars() {
                this.columnownerid_Text = base.Columns["ownerid_Text"];
                this.columncontact_Id = base.Columns["contact_Id"];
            }

            private void InitClass() {
                this.columnownerid_Text = new DataColumn("ownerid_Text", typeof(string), null, MappingType.SimpleContent);
                base.Columns.Add(this.columnownerid_Text);
                this.columncontact_Id = new DataColumn("contact_Id", typeof(int), null, MappingType.Hidden);
                base.Columns.Add(this.columncontact_Id);
            }
        }

        /// <summary>
        /// Value table for CFPaddr1state, Tables[20], with the standard string value and hidden
        /// contact_Id.
        /// </summary>
        [global::System.Diagnostics.DebuggerStepThrough()]
        public class CFPaddr1stateDataTable : DataTable {

            private DataColumn columnCFPaddr1state_Text;

            private DataColumn columncontact_Id;

            internal CFPaddr1stateDataTable() : 
                    base("CFPaddr1state") {
                this.InitClass();
            }

            internal DataColumn contact_IdColumn {
                get {
                    return this.columncontact_Id;
                }
            }

            internal void InitVars() {
                this.columnCFPaddr1state_Text = base.Columns["CFPaddr1state_Text"];
                this.columncontact_Id = base.Columns["contact_Id"];
            }

            private void InitClass() {
                this.columnCFPaddr1state_Text = new DataColumn("CFPaddr1state_Text", typeof(string), null, MappingType.SimpleContent);
                base.Columns.Add(this.columnCFPaddr1state_Text);
                this.columncontact_Id = new DataColumn("contact_Id", typeof(int), null, MappingType.Hidden);
                base.Columns.Add(this.columncontact_Id);
            }
        }

        /// <summary>
        /// Value table for CFPbusinesstypecode; rows are plain DataRow reached through
        /// contact_CFPbusinesstypecode.
        /// </summary>
        [global::System.Diagnostics.DebuggerStepThrough()]
        public class CFPbusinesstypecodeDataTable : DataTable {

            private DataColumn columnCFPbusinesstypecode_Text;

            private DataColumn columncontact_Id;

            internal CFPbusinesstypecodeDataTable() : 
                    base("CFPbusinesstypecode") {
                this.InitClass();
            }

            internal DataColumn contact_IdColumn {
                get {
                    return this.columncontact_Id;
                }
            }

            internal void InitVars() {
                this.columnCFPbusinesstypecode_Text = base.Columns["CFPbusinesstypecode_Text"];
                this.columncontact_Id = base.Columns["contact_Id"];
            }

            private void InitClass() {
                this.columnCFPbusinesstypecode_Text = new DataColumn("CFPbusinesstypecode_Text", typeof(string), null, MappingType.SimpleContent);
                base.Columns.Add(this.columnCFPbusinesstypecode_Text);
                this.columncontact_Id = new DataColumn("contact_Id", typeof(int), null, MappingType.Hidden);
                base.Columns.Add(this.columncontact_Id);
            }
        }

        /// <summary>
        /// Value table for ZENVILOREmployeeCode, stored as a string and linked to contact like the
        /// others.
        /// </summary>
        [global::System.Diagnostics.DebuggerStepThrough()]
        public class ZENVILOREmployeeCodeDataTable : DataTable {

            private DataColumn columnZENVILOREmployeeCode_Text;

            private DataColumn columncontact_Id;

            internal ZENVILOREmployeeCodeDataTable() : 
                    base("ZENVILOREmployeeCode") {
                this.InitClass();
            }

            internal DataColumn contact_IdColumn {
                get {
                    return this.columncontact_Id;
                }
            }

            internal void InitVars() {
                this.columnZENVILOREmployeeCode_Text = base.Columns["ZENVILOREmployeeCode_Text"];
                this.columncontact_Id = base.Columns["contact_Id"];
            }

            private void InitClass() {
                this.columnZENVILOREmployeeCode_Text = new DataColumn("ZENVILOREmployeeCode_Text", typeof(string), null, MappingType.SimpleContent);
                base.Columns.Add(this.columnZENVILOREmployeeCode_Text);
                this.columncontact_Id = new DataColumn("contact_Id", typeof(int), null, MappingType.Hidden);
                base.Columns.Add(this.columncontact_Id);
            }
        }

        /// <summary>
        /// Value table for CFPentitytype, Tables[23]; same two-column layout and nested parent
        /// relation.
        /// </summary>
        [global::System.Diagnostics.DebuggerStepThrough()]
        public class CFPentitytypeDataTable : DataTable {

            private DataColumn columnCFPentitytype_Text;

            private DataColumn columncontact_Id;

            internal CFPentitytypeDataTable() : 
                    base("CFPentitytype") {
                this.InitClass();
            }

            internal DataColumn contact_IdColumn {
                get {
                    return this.columncontact_Id;
                }
            }

            internal void InitVars() {
                this.columnCFPentitytype_Text = base.Columns["CFPentitytype_Text"];
                this.columncontact_Id = base.Columns["contact_Id"];
            }

            private void InitClass() {
                this.columnCFPentitytype_Text = new DataColumn("CFPentitytype_Text", typeof(string), null, MappingType.SimpleContent);
                base.Columns.Add(this.columnCFPentitytype_Text);
                this.columncontact_Id = new DataColumn("contact_Id", typeof(int), null, MappingType.Hidden);
                base.Columns.Add(this.columncontact_Id);
            }
        }

        /// <summary>
        /// Value table for ZENVILORFarmInvolvement with one string column and the hidden contact_Id
        /// key.
        /// </summary>
        [global::System.Diagnostics.DebuggerStepThrough()]
        public class ZENVILORFarmInvolvementDataTable : DataTable {

            private DataColumn columnZENVILORFarmInvolvement_Text;

            private DataColumn columncontact_Id;

            internal ZENVILORFarmInvolvementDataTable() : 
                    base("ZENVILORFarmInvolvement") {
                this.InitClass();
            }

            internal DataColumn contact_IdColumn {
                get {
                    return this.columncontact_Id;
                }
            }

            internal void InitVars() {
                this.columnZENVILORFarmInvolvement_Text = base.Columns["ZENVILORFarmInvolvement_Text"];
                this.columncontact_Id = base.Columns["contact_Id"];
            }

            private void InitClass() {
                this.columnZENVILORFarmInvolvement_Text = new DataColumn("ZENVILORFarmInvolvement_Text", typeof(string), null, MappingType.SimpleContent);
                base.Columns.Add(this.columnZENVILORFarmInvolvement_Text);
                this.columncontact_Id = new DataColumn("contact_Id", typeof(int), null, MappingType.Hidden);
                base.Columns.Add(this.columncontact_Id);
            }
        }

        /// <summary>
        /// Value table for CFPhqstate; the value is free text with no length limit set on the
        /// column.
        /// </summary>
        [global::System.Diagnostics.DebuggerStepThrough()]
        public class CFPhqstateDataTable : DataTable {

            private DataColumn columnCFPhqstate_Text;

            private DataColumn columncontact_Id;

            internal CFPhqstateDataTable() : 
                    base("CFPhqstate") {
                this.InitClass();
            }

            internal DataColumn contact_IdColumn {
                get {
                    return this.columncontact_Id;
                }
            }

            internal void InitVars() {
                this.columnCFPhqstate_Text = base.Columns["CFPhqstate_Text"];
                this.columncontact_Id = base.Columns["contact_Id"];
            }

            private void InitClass() {
                this.columnCFPhqstate_Text = new DataColumn("CFPhqstate_Text", typeof(string), null, MappingType.SimpleContent);
                base.Columns.Add(this.columnCFPhqstate_Text);
                this.columncontact_Id = new DataColumn("contact_Id", typeof(int), null, MappingType.Hidden);
                base.Columns.Add(this.columncontact_Id);
            }
        }

        /// <summary>
        /// Value table for CFPmainbranch, Tables[26], linked by contact_CFPmainbranch.
        /// </summary>
        [global::System.Diagnostics.DebuggerStepThrough()]
        public class CFPmainbranchDataTable : DataTable {

            private DataColumn columnCFPmainbranch_Text;

            private DataColumn columncontact_Id;

            internal CFPmainbranchDataTable() : 
                    base("CFPmainbranch") {
                this.InitClass();
            }

            internal DataColumn contact_IdColumn {
                get {
                    return this.columncontact_Id;
                }
            }

            internal void InitVars() {
                this.columnCFPmainbranch_Text = base.Columns["CFPmainbranch_Text"];
                this.columncontact_Id = base.Columns["contact_Id"];
            }

            private void InitClass() {
                this.columnCFPmainbranch_Text = new DataColumn("CFPmainbranch_Text", typeof(string), null, MappingType.SimpleContent);
                base.Columns.Add(this.columnCFPmainbranch_Text);
                this.columncontact_Id = new DataColumn("contact_Id", typeof(int), null, MappingType.Hidden);
                base.Columns.Add(this.columncontact_Id);
            }
        }

        /// <summary>
        /// Value table for CFPmajoragproduct with the shared layout; no key or unique constraint is
        /// declared in the table itself.
        /// </summary>
        [global::System.Diagnostics.DebuggerStepThrough()]
        public class CFPmajoragproductDataTable : DataTable {

            private DataColumn columnCFPmajoragproduct_Text;

            private DataColumn columncontact_Id;

            internal CFPmajoragproductDataTable() : 
                    base("CFPmajoragproduct") {
                this.InitClass();
            }

            internal DataColumn contact_IdColumn {
                get {
                    return this.columncontact_Id;
                }
            }

            internal void InitVars() {
                this.columnCFPmajoragproduct_Text = base.Columns["CFPmajoragproduct_Text"];
                this.columncontact_Id = base.Columns["contact_Id"];
            }

            private void InitClass() {
                this.columnCFPmajoragproduct_Text = new DataColumn("CFPmajoragproduct_Text", typeof(string), null, MappingType.SimpleContent);
                base.Columns.Add(this.columnCFPmajoragproduct_Text);
                this.columncontact_Id = new DataColumn("contact_Id", typeof(int), null, MappingType.Hidden);
                base.Columns.Add(this.columncontact_Id);
            }
        }

        /// <summary>
        /// Value table for CFPtaxidtype, stored as a string and nested under contact in XML.
        /// </summary>
        [global::System.Diagnostics.DebuggerStepThrough()]
        public class CFPtaxidtypeDataTable : DataTable {

            private DataColumn columnCFPtaxidtype_Text;

            private DataColumn columncontact_Id;

            internal CFPtaxidtypeDataTable() : 
                    base("CFPtaxidtype") {
                this.InitClass();
            }

            internal DataColumn contact_IdColumn {
                get {
                    return this.columncontact_Id;
                }
            }

            internal void InitVars() {
                this.columnCFPtaxidtype_Text = base.Columns["CFPtaxidtype_Text"];
                this.columncontact_Id = base.Columns["contact_Id"];
            }

            private void InitClass() {
                this.columnCFPtaxidtype_Text = new DataColumn("CFPtaxidtype_Text", typeof(string), null, MappingType.SimpleContent);
                base.Columns.Add(this.columnCFPtaxidtype_Text);
                this.columncontact_Id = new DataColumn("contact_Id", typeof(int), null, MappingType.Hidden);
                base.Columns.Add(this.columncontact_Id);
            }
        }

        /// <summary>
        /// Last value table, CFPw9certification at Tables[29]; its relation
        /// contact_CFPw9certification is the last of the 28 created from contact.
        /// </summary>
        [global::System.Diagnostics.DebuggerStepThrough()]
        public class CFPw9certificationDataTable : DataTable {

            private DataColumn columnCFPw9certification_Text;

            private DataColumn columncontact_Id;

            internal CFPw9certificationDataTable() : 
                    base("CFPw9certification") {
                this.InitClass();
            }

            internal DataColumn contact_IdColumn {
                get {
                    return this.columncontact_Id;
                }
            }

            internal void InitVars() {
                this.columnCFPw9certification_Text = base.Columns["CFPw9certification_Text"];
                this.columncontact_Id = base.Columns["contact_Id"];
            }

            private void InitClass() {
                this.columnCFPw9certification_Text = new DataColumn("CFPw9certification_Text", typeof(string), null, MappingType.SimpleContent);
                base.Columns.Add(this.columnCFPw9certification_Text);
                // As in every value table, contact_Id is added after the text column and left
                // nullable, so only an enforced foreign key ties its values to existing contact
                // rows.
                this.columncontact_Id = new DataColumn("contact_Id", typeof(int), null, MappingType.Hidden);
                base.Columns.Add(this.columncontact_Id);
            }
        }
    }
}
