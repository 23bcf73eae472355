/*
 * xUnit tests for the typed DataSet OtherContacts, covering rows built through its typed add
 * methods, rows loaded from a fixed XML document, row-change events and cascading deletes. Most
 * tests call Load, which reads the shared XML into a new DataSet each time, so no test sees
 * another's edits. Parent links are checked both through typed accessors and through relation
 * names.
 */
using System.Data;
using System.IO;
using System.Xml.Linq;
using Test;
using Xunit;

public class OtherContactsTests {
    private static readonly XNamespace Ns = "http://tempuri.org/OtherContacts.xsd";

    /// <summary>
    /// One CRMOtherContacts root holds two contacts groups. The first has Ann (with a gendercode)
    /// and Cy, and the second has Bo, so contacts[1] is Bo's group.
    /// </summary>
    private const string OtherContactsXml = "<OtherContacts xmlns=\"http://tempuri.org/OtherContacts.xsd\"><CRMOtherContacts>" +
        "<contacts><contact><firstname>Ann</firstname><gendercode>1</gendercode></contact><contact><firstname>Cy</firstname></contact></contacts>" +
        "<contacts><contact><firstname>Bo</firstname></contact></contacts></CRMOtherContacts></OtherContacts>";

    private static OtherContacts Load() {
        OtherContacts ds = new OtherContacts();
        ds.ReadXml(new StringReader(OtherContactsXml));
        return ds;
    }

    [Fact]
    public void TypedAddsBuildANestedDocument() {
        OtherContacts ds = new OtherContacts();
        // The root row is attached to its table before any contacts row names it as parent.
        OtherContacts.CRMOtherContactsRow root = (OtherContacts.CRMOtherContactsRow)ds.CRMOtherContacts.NewRow();
        ds.CRMOtherContacts.Rows.Add(root);
        OtherContacts.contactsRow first = ds.contacts.AddcontactsRow(root);
        OtherContacts.contactsRow second = ds.contacts.AddcontactsRow(root);
        // Arguments follow the contact column order, so "Lee" and "Ames" land in lastname and
        // address1_city, as the XML checks confirm. The final argument is the parent contacts row.
        OtherContacts.contactRow ann = ds.contact.AddcontactRow("c1", null, null, "Ann", "Lee", "Ann Lee", null, null, null, null, null, null, "Ames", null, null, null, null, null, null, null, first);
        ds.contact.AddcontactRow("c2", null, null, "Bo", null, null, null, null, null, null, null, null, null, null, null, null, null, null, null, null, second);
        Assert.Same(root, first.CRMOtherContactsRow);
        Assert.Equal(new[] { ann }, first.GetcontactRows());
        XElement contact = XElement.Parse(ds.GetXml()).Element(Ns + "CRMOtherContacts").Element(Ns + "contacts").Element(Ns + "contact");
        Assert.Equal("Lee", (string)contact.Element(Ns + "lastname"));
        Assert.Equal("Ames", (string)contact.Element(Ns + "address1_city"));
        ds.contacts.RemovecontactsRow(second);
        Assert.Equal(new[] { first }, ds.contacts.Select());
    }

    [Fact]
    public void ReadXmlFillsTypedTablesWithTheirParentLinks() {
        OtherContacts ds = Load();
        Assert.Equal(2, ds.contacts.Count);
        Assert.Same(ds.CRMOtherContacts.Rows[0], ds.contacts[1].CRMOtherContactsRow);
        Assert.Equal("Bo", ds.contacts[1].GetcontactRows()[0]["firstname"]);
        OtherContacts.contactRow ann = ds.contacts[0].GetcontactRows()[0];
        // Ann's gendercode "1" is held in a child table reached through relation
        // contact_gendercode, in column gendercode_Text.
        Assert.Equal("1", ann.GetChildRows("contact_gendercode")[0]["gendercode_Text"]);
        Assert.Same(ds.gendercode, ds.Tables["gendercode"]);
    }

    [Fact]
    public void ContactRowChangedCarriesTheTypedRowAndAction() {
        OtherContacts ds = Load();
        OtherContacts.contactRowChangeEvent received = null;
        ds.contact.contactRowChanged += (sender, e) => received = e;
        OtherContacts.contactRow bo = ds.contacts[1].GetcontactRows()[0];
        // Setting a column on a row already in the table raises contactRowChanged with Action
        // Change.
        bo["lastname"] = "Berg";
        Assert.Same(bo, received.Row);
        Assert.Equal(DataRowAction.Change, received.Action);
    }

    [Fact]
    public void DeletingContactsCascadesAndRemovedTablesLeaveTheirPropertyNull() {
        OtherContacts ds = Load();
        // The cascade removes Ann and Cy and then Ann's gendercode row, leaving only Bo.
        ds.contacts[0].Delete();
        Assert.Equal(new[] { "Bo" }, System.Array.ConvertAll(ds.contact.Select(), row => (string)row["firstname"]));
        Assert.Equal(0, ds.gendercode.Rows.Count);
        // The relation and its constraint are removed first so the table can be dropped, after
        // which the typed property is null.
        ds.Relations.Remove("contact_birthdate");
        ds.birthdate.Constraints.Remove("contact_birthdate");
        ds.Tables.Remove("birthdate");
        Assert.Null(ds.birthdate);
    }
}
