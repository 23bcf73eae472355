Imports TestClassGen
Imports Xunit

''' <summary>
''' Tests Employee.LoadXML by giving it XML strings and checking which properties it fills from
''' child elements, their text and attributes.
''' </summary>
Public Class EmployeeTests
	<Fact>
	Public Sub LoadXMLFillsEmployeeAsButton1Does()
		Dim emp As New Employee
		emp.LoadXML("<Employee><ID>7</ID><Name first=""Ann"" last=""Lee"">Ann Lee</Name></Employee>")
		Assert.Equal("7", emp.ID)
		Assert.Equal("Ann Lee", emp.Name)
		Assert.Equal("Ann", emp.Name_first)
		Assert.Equal("Lee", emp.LastName)
	End Sub

	<Fact>
	Public Sub TagsMatchAnyCaseUnknownKeysAreDroppedAbsentOnesStayEmpty()
		Dim emp As New Employee
		' The root name does not matter and tags match in any case; the nick attribute and the
		' Salary element are ignored.
		emp.LoadXML("<e><id>7</id><NAME LAST=""Lee"" nick=""Al"">Al</NAME><Salary>9</Salary></e>")
		Assert.Equal("7", emp.ID)
		Assert.Equal("Al", emp.Name)
		Assert.Equal("Lee", emp.LastName)
		Assert.Equal("", emp.Name_first)
		Assert.Equal("", emp.Name_middle)
	End Sub

	<Fact>
	Public Sub CommentsInstructionsAndTextUnderTheRootAreSkipped()
		Dim emp As New Employee
		emp.LoadXML("<Employee><!-- c --><?pi x?>text<ID>7</ID></Employee>")
		Assert.Equal("7", emp.ID)
	End Sub

	<Fact>
	Public Sub MalformedXmlThrows()
		' The closing tag does not match, so LoadXML throws an XmlException or a subclass of it.
		Assert.ThrowsAny(Of System.Xml.XmlException)(Sub() Call New Employee().LoadXML("<Employee><ID>7</Employee>"))
	End Sub
End Class
