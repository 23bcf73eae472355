Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Xml.Linq
Imports System.Xml.Serialization
Imports Test
Imports Xunit

''' <summary>
''' Tests the typed CRMOpportunity dataset against one XML sample of two opportunities. Load parses
''' the sample with ReadXml, and AssertLoaded checks the row counts, child values reached through
''' named relations, and that the typed properties point at the collection's tables. Each test loads
''' a fresh copy, so no state is shared between tests.
''' </summary>
Public Class CRMOpportunityTests
	''' <summary>
	''' Each child element becomes a row in its own table; the second opportunity has only a
	''' customerid, so the child tables differ in row count.
	''' </summary>
	Private Const OpportunityXml As String = "<CRMOpportunity xmlns=""http://tempuri.org/Opportunity.xsd"">" &
		"<opportunity><createdon>2024-01-05</createdon><customerid>C1</customerid><CFPfulfillmentstage>Open</CFPfulfillmentstage></opportunity>" &
		"<opportunity><customerid>C2</customerid></opportunity></CRMOpportunity>"

	Private Shared Function Load() As CRMOpportunity
		Dim ds As New CRMOpportunity
		ds.ReadXml(New StringReader(OpportunityXml))
		Return ds
	End Function

	Private Shared Sub AssertLoaded(ByVal ds As CRMOpportunity)
		Assert.Equal(2, ds.opportunity.Rows.Count)
		Assert.Equal("C2", ds.opportunity.Rows(1).GetChildRows("opportunity_customerid")(0)("customerid_Text"))
		Assert.Equal("Open", ds.opportunity.Rows(0).GetChildRows("opportunity_CFPfulfillmentstage")(0)("CFPfulfillmentstage_Text"))
		Assert.Same(ds.Tables("customerid"), ds.customerid)
	End Sub

	<Fact>
	Public Sub ReadXmlFillsTypedTablesAndGetXmlWritesThemNested()
		Dim ds As CRMOpportunity = Load()
		AssertLoaded(ds)
		' The nested createdon row carries its parent's opportunity_Id value, which is the key the
		' relation uses.
		Assert.Equal(ds.opportunity.Rows(0)("opportunity_Id"), ds.createdon.Rows(0)("opportunity_Id"))
		Dim written As XElement = XElement.Parse(ds.GetXml())
		' Root attributes are removed on both sides, so only the nested elements and their text
		' are compared.
		written.RemoveAttributes()
		Dim expected As XElement = XElement.Parse(OpportunityXml)
		expected.RemoveAttributes()
		Assert.Equal(expected.ToString(), written.ToString())
	End Sub

	<Fact>
	Public Sub BinaryRoundTripRestoresRowsAndRelations()
		Dim stream As New MemoryStream
		Dim formatter As New BinaryFormatter
		formatter.Serialize(stream, Load())
		' Serialize leaves the stream at its end, so the stream is rewound before Deserialize.
		stream.Position = 0
		AssertLoaded(CType(formatter.Deserialize(stream), CRMOpportunity))
	End Sub

	<Fact>
	Public Sub XmlSerializerRoundTripRestoresRowsAndRelations()
		Dim serializer As New XmlSerializer(GetType(CRMOpportunity))
		Dim writer As New StringWriter
		serializer.Serialize(writer, Load())
		AssertLoaded(CType(serializer.Deserialize(New StringReader(writer.ToString())), CRMOpportunity))
	End Sub

	<Fact>
	Public Sub CloneHasTheSchemaWithoutRowsBoundToItsOwnTables()
		Dim ds As CRMOpportunity = Load()
		Dim cln As CRMOpportunity = CType(ds.Clone(), CRMOpportunity)
		' Clone copies the schema only: 15 tables and 14 relations, but no rows.
		Assert.Equal(15, cln.Tables.Count)
		Assert.Equal(14, cln.Relations.Count)
		Assert.Equal(0, cln.opportunity.Rows.Count)
		Assert.Same(cln.Tables("CFPfulfillmentstage"), cln.CFPfulfillmentstage)
		Assert.NotSame(ds.customerid, cln.customerid)
	End Sub

	<Fact>
	Public Sub DeletingAnOpportunityCascadesAndRemovedTablesLeaveTheirPropertyEmpty()
		Dim ds As CRMOpportunity = Load()
		' The cascade also removes that opportunity's createdon row, while the second
		' opportunity's customerid row stays.
		ds.opportunity.Rows(0).Delete()
		Assert.Equal(0, ds.createdon.Rows.Count)
		Assert.Equal(1, ds.customerid.Rows.Count)
		' The relation and the same-named constraint are removed first, since a table still bound
		' by them cannot be removed from the collection.
		ds.Relations.Remove("opportunity_ownerid")
		ds.ownerid.Constraints.Remove("opportunity_ownerid")
		ds.Tables.Remove("ownerid")
		Assert.Null(ds.ownerid)
	End Sub
End Class
