Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Xml.Linq
Imports System.Xml.Serialization
Imports Test
Imports Xunit

Public Class CRMContactTests
	''' <summary>
	''' Two contacts: the first has lastname and a ZENVILOREmployeeCode, the second has neither, so
	''' the relation lookups are also checked for a contact with fewer child elements.
	''' </summary>
	Private Const ContactXml As String = "<CRMContact xmlns=""http://tempuri.org/Contact.xsd"">" &
		"<contact><firstname>Ann</firstname><lastname>Lee</lastname><gendercode>1</gendercode><ZENVILOREmployeeCode>E7</ZENVILOREmployeeCode></contact>" &
		"<contact><firstname>Bo</firstname><gendercode>2</gendercode></contact></CRMContact>"

	''' <summary>
	''' Each call returns a new dataset, so tests that change rows cannot affect one another.
	''' </summary>
	Private Shared Function Load() As CRMContact
		Dim ds As New CRMContact
		ds.ReadXml(New StringReader(ContactXml))
		Return ds
	End Function

	''' <summary>
	''' Shared by the read, binary and XmlSerializer tests, so all three must produce the same rows:
	''' each field value sits in a child row reached through a relation named contact_&lt;field&gt;,
	''' in a column named &lt;field&gt;_Text.
	''' </summary>
	Private Shared Sub AssertLoaded(ByVal ds As CRMContact)
		Assert.Equal(2, ds.contact.Rows.Count)
		Assert.Equal("Lee", ds.contact.Rows(0)("lastname"))
		Assert.Equal("2", ds.contact.Rows(1).GetChildRows("contact_gendercode")(0)("gendercode_Text"))
		Assert.Equal("E7", ds.contact.Rows(0).GetChildRows("contact_ZENVILOREmployeeCode")(0)("ZENVILOREmployeeCode_Text"))
		' Assert.Same checks that the typed property returns the very table held in Tables.
		Assert.Same(ds.Tables("gendercode"), ds.gendercode)
	End Sub

	<Fact>
	Public Sub ReadXmlFillsTypedTablesAndGetXmlWritesThemNested()
		Dim ds As CRMContact = Load()
		AssertLoaded(ds)
		' Bo is the second contact and owns the second gendercode row, so both carry his generated
		' contact_Id.
		Assert.Equal(ds.contact.Rows(1)("contact_Id"), ds.gendercode.Rows(1)("contact_Id"))
		Dim written As XElement = XElement.Parse(ds.GetXml())
		' Namespace attributes are stripped from both sides, so only element nesting and text are
		' compared.
		written.RemoveAttributes()
		Dim expected As XElement = XElement.Parse(ContactXml)
		expected.RemoveAttributes()
		Assert.Equal(expected.ToString(), written.ToString())
	End Sub

	<Fact>
	Public Sub BinaryRoundTripRestoresRowsAndRelations()
		Dim stream As New MemoryStream
		Dim formatter As New BinaryFormatter
		formatter.Serialize(stream, Load())
		' Rewinds so Deserialize reads from the start of what Serialize wrote.
		stream.Position = 0
		AssertLoaded(CType(formatter.Deserialize(stream), CRMContact))
	End Sub

	<Fact>
	Public Sub XmlSerializerRoundTripRestoresRowsAndRelations()
		Dim serializer As New XmlSerializer(GetType(CRMContact))
		Dim writer As New StringWriter
		serializer.Serialize(writer, Load())
		AssertLoaded(CType(serializer.Deserialize(New StringReader(writer.ToString())), CRMContact))
	End Sub

	<Fact>
	Public Sub CloneHasTheSchemaWithoutRowsBoundToItsOwnTables()
		Dim ds As CRMContact = Load()
		Dim cln As CRMContact = CType(ds.Clone(), CRMContact)
		Assert.Equal(29, cln.Tables.Count)
		Assert.Equal(28, cln.Relations.Count)
		Assert.Equal(0, cln.contact.Rows.Count)
		Assert.Same(cln.Tables("ZENVILORFarmInvolvement"), cln.ZENVILORFarmInvolvement)
		Assert.NotSame(ds.gendercode, cln.gendercode)
	End Sub

	<Fact>
	Public Sub TypedRowChangedEventCarriesTheTypedRowAndAction()
		Dim ds As New CRMContact
		Dim received As CRMContact.gendercodeRowChangeEvent = Nothing
		AddHandler ds.gendercode.gendercodeRowChanged, Sub(sender, e) received = e
		Dim row As DataRow = ds.gendercode.NewRow()
		ds.gendercode.Rows.Add(row)
		Assert.Same(row, received.Row)
		Assert.Equal(DataRowAction.Add, received.Action)
	End Sub

	<Fact>
	Public Sub ContactKeyCascadesAndRemovedTablesLeaveTheirPropertyEmpty()
		Dim ds As CRMContact = Load()
		' Ann's key becomes 50 and her child rows follow by cascading update; deleting her then
		' removes them, leaving only Bo's gendercode row.
		ds.contact.Rows(0)("contact_Id") = 50
		Assert.Equal(50, ds.gendercode.Rows(0)("contact_Id"))
		Assert.Equal(50, ds.ZENVILOREmployeeCode.Rows(0)("contact_Id"))
		ds.contact.Rows(0).Delete()
		Assert.Equal(1, ds.gendercode.Rows.Count)
		Assert.Equal(0, ds.ZENVILOREmployeeCode.Rows.Count)
		' The relation and its foreign key go first because a table still in a relation or
		' constraint cannot be removed; afterwards the typed property returns Nothing.
		ds.Relations.Remove("contact_birthdate")
		ds.birthdate.Constraints.Remove("contact_birthdate")
		ds.Tables.Remove("birthdate")
		Assert.Null(ds.birthdate)
	End Sub
End Class
