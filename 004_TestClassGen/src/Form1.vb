' Fills an Employee from XML typed into txtXML when Button1 is clicked and shows its name and ID
' fields. CreateObject maps each child element of the root to the same-named property and each
' attribute to an "element_attribute" property.
Imports System.Xml
Imports System.Reflection
Public Class Form1

	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

		'Add any initialization after the InitializeComponent() call

	End Sub

	Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
		Dim emp As New Employee
		Try
			' Only XmlException is handled here; any other exception from LoadXML reaches the
			' caller.
			emp.LoadXML(Me.txtXML.Text)
		Catch ex As XmlException
			MessageBox.Show(ex.Message)
			Exit Sub
		End Try
		' Name_first and LastName are joined with no separator, so <Name first="Ann" last="Lee"/>
		' shows "AnnLee".
		MessageBox.Show(emp.Name_first & emp.LastName)
		MessageBox.Show(emp.Name)
		MessageBox.Show(emp.ID)
	End Sub
	''' <summary>
	''' Property lookup uses exact element names rather than SourceXMLTag; errors are shown in a
	''' message box and the function then returns Nothing.
	''' </summary>
	Private Function CreateObject(ByVal xml As String, ByVal obj As Object) As Object
		Dim o As Object
		Dim m_xmld As XmlDocument
		Dim m_nodelist As XmlNodeList
		Dim m_node As XmlNode
		Dim attr As XmlAttribute
		Dim MainCount As Integer
		Dim attrcount As Integer
		Dim mcounter As Integer
		Dim prop As PropertyInfo
		Dim t As Type
		Dim acounter As Integer

		m_xmld = New XmlDocument()
		m_xmld.XmlResolver = Nothing
		Try
			m_xmld.LoadXml(xml)

			m_nodelist = m_xmld.DocumentElement.ChildNodes
			MainCount = m_nodelist.Count
			For mcounter = 0 To MainCount - 1

				m_node = m_nodelist(mcounter)

				t = obj.GetType()
				prop = t.GetProperty(m_node.Name)
				prop.SetValue(obj, m_node.InnerText, Nothing)


				attrcount = m_node.Attributes.Count
				If attrcount > 0 Then
					For acounter = 0 To attrcount - 1
						attr = m_node.Attributes(acounter)
						prop = t.GetProperty(m_node.Name & "_" & attr.Name)
						prop.SetValue(obj, attr.Value, Nothing)
					Next
				End If
			Next
			o = obj
		Catch ex As Exception
			MessageBox.Show(ex.Message)
			Exit Function
		End Try
		Return o
	End Function

End Class
