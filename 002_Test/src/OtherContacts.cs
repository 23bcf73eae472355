/*
 * Rebinds a DataSet subclass's cached table and relation fields to the objects currently held in
 * the base Tables and Relations collections, looked up by fixed names. InitVars walks 31 table
 * names, casts each lookup to its matching table class and, where that table is present, calls the
 * table's own InitVars. It then fetches 30 relations by name. The fields are plain references, so
 * they reflect the collections only as of the last call, and the method has to run again whenever
 * tables or relations are added, removed or replaced.
 */
using System.Data;

namespace Test {
    public partial class OtherContacts : DataSet {
        /// <summary>
        /// Internal, so only code in the same assembly can run the rebinding. Every field is
        /// overwritten rather than merged, so calling it twice in a row leaves the same references.
        /// A field whose table has since been removed becomes null instead of keeping the old
        /// object.
        /// </summary>
        internal void InitVars() {
            // The string indexer of Tables returns null when no table has that name, and casting
            // null yields null, so a missing "contacts" table leaves the field null without
            // throwing. A table stored under that name that is not a contactsDataTable makes the
            // cast throw InvalidCastException, which ends the method with every later field still
            // unbound.
            this.tablecontacts = ((contactsDataTable)(base.Tables["contacts"]));
            // This null check lets a partial schema load: without it, the first absent table would
            // raise a NullReferenceException on the InitVars call.
            if ((this.tablecontacts != null)) {
                this.tablecontacts.InitVars();
            }
            // Same fetch, cast and conditional InitVars as above. No block reads another block's
            // field, so the order of the table blocks matters only when a cast throws: every block
            // before it has then run and every block after it has not.
            this.tablecontact = ((contactDataTable)(base.Tables["contact"]));
            if ((this.tablecontact != null)) {
                this.tablecontact.InitVars();
            }
            this.tablepreferredcontactmethodcode = ((preferredcontactmethodcodeDataTable)(base.Tables["preferredcontactmethodcode"]));
            if ((this.tablepreferredcontactmethodcode != null)) {
                this.tablepreferredcontactmethodcode.InitVars();
            }
            this.tablebirthdate = ((birthdateDataTable)(base.Tables["birthdate"]));
            if ((this.tablebirthdate != null)) {
                this.tablebirthdate.InitVars();
            }
            this.tablegendercode = ((gendercodeDataTable)(base.Tables["gendercode"]));
            if ((this.tablegendercode != null)) {
                this.tablegendercode.InitVars();
            }
            this.tablefamilystatuscode = ((familystatuscodeDataTable)(base.Tables["familystatuscode"]));
            if ((this.tablefamilystatuscode != null)) {
                this.tablefamilystatuscode.InitVars();
            }
            this.tabledonotphone = ((donotphoneDataTable)(base.Tables["donotphone"]));
            if ((this.tabledonotphone != null)) {
                this.tabledonotphone.InitVars();
            }
            this.tabledonotfax = ((donotfaxDataTable)(base.Tables["donotfax"]));
            if ((this.tabledonotfax != null)) {
                this.tabledonotfax.InitVars();
            }
            this.tabledonotemail = ((donotemailDataTable)(base.Tables["donotemail"]));
            if ((this.tabledonotemail != null)) {
                this.tabledonotemail.InitVars();
            }
            this.tabledonotpostalmail = ((donotpostalmailDataTable)(base.Tables["donotpostalmail"]));
            if ((this.tabledonotpostalmail != null)) {
                this.tabledonotpostalmail.InitVars();
            }
            this.tabledonotbulkemail = ((donotbulkemailDataTable)(base.Tables["donotbulkemail"]));
            if ((this.tabledonotbulkemail != null)) {
                this.tabledonotbulkemail.InitVars();
            }
            this.tabledonotbulkpostalmail = ((donotbulkpostalmailDataTable)(base.Tables["donotbulkpostalmail"]));
            if ((this.tabledonotbulkpostalmail != null)) {
                this.tabledonotbulkpostalmail.InitVars();
            }
            // The remaining lookup tables repeat the identical pattern. Each name string must
            // resolve to a table in the collection, or the field silently stays null.
            this.tablecreatedon = ((createdonDataTable)(base.Tables["createdon"]));
            if ((this.tablecreatedon != null)) {
                this.tablecreatedon.InitVars();
            }
            this.tablecreditonhold = ((creditonholdDataTable)(base.Tables["creditonhold"]));
            if ((this.tablecreditonhold != null)) {
                this.tablecreditonhold.InitVars();
            }
            this.tablecreatedby = ((createdbyDataTable)(base.Tables["createdby"]));
            if ((this.tablecreatedby != null)) {
                this.tablecreatedby.InitVars();
            }
            this.tablemodifiedon = ((modifiedonDataTable)(base.Tables["modifiedon"]));
            if ((this.tablemodifiedon != null)) {
                this.tablemodifiedon.InitVars();
            }
            this.tablemodifiedby = ((modifiedbyDataTable)(base.Tables["modifiedby"]));
            if ((this.tablemodifiedby != null)) {
                this.tablemodifiedby.InitVars();
            }
            this.tablestatecode = ((statecodeDataTable)(base.Tables["statecode"]));
            if ((this.tablestatecode != null)) {
                this.tablestatecode.InitVars();
            }
            this.tablestatuscode = ((statuscodeDataTable)(base.Tables["statuscode"]));
            if ((this.tablestatuscode != null)) {
                this.tablestatuscode.InitVars();
            }
            this.tableownerid = ((owneridDataTable)(base.Tables["ownerid"]));
            if ((this.tableownerid != null)) {
                this.tableownerid.InitVars();
            }
            // Names with prefixes such as CFP and ZENVILOR are used exactly as they stand.
            // Renaming one of these tables without changing the string here leaves its field null,
            // with no error.
            this.tableCFPaddr1state = ((CFPaddr1stateDataTable)(base.Tables["CFPaddr1state"]));
            if ((this.tableCFPaddr1state != null)) {
                this.tableCFPaddr1state.InitVars();
            }
            this.tableCFPbusinesstypecode = ((CFPbusinesstypecodeDataTable)(base.Tables["CFPbusinesstypecode"]));
            if ((this.tableCFPbusinesstypecode != null)) {
                this.tableCFPbusinesstypecode.InitVars();
            }
            this.tableZENVILOREmployeeCode = ((ZENVILOREmployeeCodeDataTable)(base.Tables["ZENVILOREmployeeCode"]));
            if ((this.tableZENVILOREmployeeCode != null)) {
                this.tableZENVILOREmployeeCode.InitVars();
            }
            this.tableCFPentitytype = ((CFPentitytypeDataTable)(base.Tables["CFPentitytype"]));
            if ((this.tableCFPentitytype != null)) {
                this.tableCFPentitytype.InitVars();
            }
            this.tableZENVILORFarmInvolvement = ((ZENVILORFarmInvolvementDataTable)(base.Tables["ZENVILORFarmInvolvement"]));
            if ((this.tableZENVILORFarmInvolvement != null)) {
                this.tableZENVILORFarmInvolvement.InitVars();
            }
            this.tableCFPhqstate = ((CFPhqstateDataTable)(base.Tables["CFPhqstate"]));
            if ((this.tableCFPhqstate != null)) {
                this.tableCFPhqstate.InitVars();
            }
            this.tableCFPmainbranch = ((CFPmainbranchDataTable)(base.Tables["CFPmainbranch"]));
            if ((this.tableCFPmainbranch != null)) {
                this.tableCFPmainbranch.InitVars();
            }
            this.tableCFPmajoragproduct = ((CFPmajoragproductDataTable)(base.Tables["CFPmajoragproduct"]));
            if ((this.tableCFPmajoragproduct != null)) {
                this.tableCFPmajoragproduct.InitVars();
            }
            this.tableCFPtaxidtype = ((CFPtaxidtypeDataTable)(base.Tables["CFPtaxidtype"]));
            if ((this.tableCFPtaxidtype != null)) {
                this.tableCFPtaxidtype.InitVars();
            }
            this.tableCFPw9certification = ((CFPw9certificationDataTable)(base.Tables["CFPw9certification"]));
            if ((this.tableCFPw9certification != null)) {
                this.tableCFPw9certification.InitVars();
            }
            // This is the final table bound. A cast failure in any block above means this field
            // and all relation fields are never reassigned.
            this.tableCRMOtherContacts = ((CRMOtherContactsDataTable)(base.Tables["CRMOtherContacts"]));
            if ((this.tableCRMOtherContacts != null)) {
                this.tableCRMOtherContacts.InitVars();
            }
            // Relations are fetched only after all tables, but none of these lookups reads a table
            // field, so they do not depend on the table blocks' results. Unlike the tables, no
            // null check follows: the Relations string indexer returns null for an unknown name,
            // and the field simply stores that null. All 28 relations fetched here are named with
            // the contact_ prefix followed by a lookup table's name.
            this.relationcontact_preferredcontactmethodcode = base.Relations["contact_preferredcontactmethodcode"];
            this.relationcontact_birthdate = base.Relations["contact_birthdate"];
            this.relationcontact_gendercode = base.Relations["contact_gendercode"];
            this.relationcontact_familystatuscode = base.Relations["contact_familystatuscode"];
            this.relationcontact_donotphone = base.Relations["contact_donotphone"];
            this.relationcontact_donotfax = base.Relations["contact_donotfax"];
            this.relationcontact_donotemail = base.Relations["contact_donotemail"];
            this.relationcontact_donotpostalmail = base.Relations["contact_donotpostalmail"];
            this.relationcontact_donotbulkemail = base.Relations["contact_donotbulkemail"];
            this.relationcontact_donotbulkpostalmail = base.Relations["contact_donotbulkpostalmail"];
            this.relationcontact_createdon = base.Relations["contact_createdon"];
            this.relationcontact_creditonhold = base.Relations["contact_creditonhold"];
            this.relationcontact_createdby = base.Relations["contact_createdby"];
            this.relationcontact_modifiedon = base.Relations["contact_modifiedon"];
            this.relationcontact_modifiedby = base.Relations["contact_modifiedby"];
            this.relationcontact_statecode = base.Relations["contact_statecode"];
            this.relationcontact_statuscode = base.Relations["contact_statuscode"];
            this.relationcontact_ownerid = base.Relations["contact_ownerid"];
            this.relationcontact_CFPaddr1state = base.Relations["contact_CFPaddr1state"];
            this.relationcontact_CFPbusinesstypecode = base.Relations["contact_CFPbusinesstypecode"];
            this.relationcontact_ZENVILOREmployeeCode = base.Relations["contact_ZENVILOREmployeeCode"];
            this.relationcontact_CFPentitytype = base.Relations["contact_CFPentitytype"];
            this.relationcontact_ZENVILORFarmInvolvement = base.Relations["contact_ZENVILORFarmInvolvement"];
            this.relationcontact_CFPhqstate = base.Relations["contact_CFPhqstate"];
            this.relationcontact_CFPmainbranch = base.Relations["contact_CFPmainbranch"];
            this.relationcontact_CFPmajoragproduct = base.Relations["contact_CFPmajoragproduct"];
            this.relationcontact_CFPtaxidtype = base.Relations["contact_CFPtaxidtype"];
            this.relationcontact_CFPw9certification = base.Relations["contact_CFPw9certification"];
            // The names of the last two relations pair contacts with contact and CRMOtherContacts
            // with contacts. Nothing here checks which tables either relation actually joins,
            // since only the name is looked up.
            this.relationcontacts_contact = base.Relations["contacts_contact"];
            // This is the last assignment in the method. If any earlier cast threw, it is never
            // reached and the field keeps whatever it held before.
            this.relationCRMOtherContacts_contacts = base.Relations["CRMOtherContacts_contacts"];
        }
    }
}
