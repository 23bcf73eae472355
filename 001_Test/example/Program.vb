Imports Test

' Reads the contact XML file named on the command line and prints each contact with its fields.
Module Program
	Sub Main(ByVal args() As String)
		Dim ds As New CRMContact
		ds.ReadXml(args(0))
		For Each contact As DataRow In ds.contact.Rows
			Console.WriteLine("{0} {1}", contact("firstname"), contact("lastname"))
			For Each relation As DataRelation In ds.contact.ChildRelations
				For Each field As DataRow In contact.GetChildRows(relation)
					Console.WriteLine("  {0} = {1}", relation.ChildTable.TableName, field(0))
				Next
			Next
		Next
	End Sub
End Module
