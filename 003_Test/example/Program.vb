Imports Test

' Reads the opportunity XML file named on the command line and prints each opportunity's fields.
Module Program
	Sub Main(ByVal args() As String)
		Dim ds As New CRMOpportunity
		ds.ReadXml(args(0))
		For Each opportunity As DataRow In ds.opportunity.Rows
			Console.WriteLine("opportunity {0}", ds.opportunity.Rows.IndexOf(opportunity) + 1)
			For Each relation As DataRelation In ds.opportunity.ChildRelations
				For Each field As DataRow In opportunity.GetChildRows(relation)
					Console.WriteLine("  {0} = {1}", relation.ChildTable.TableName, field(0))
				Next
			Next
		Next
	End Sub
End Module
