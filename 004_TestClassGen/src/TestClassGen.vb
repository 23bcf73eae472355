' Populates string properties of BaseObject subclasses from XML, through the string constructor or
' LoadXML. CreateObject walks the root's child nodes and passes each node's name with its inner
' text to AssignPropertyValue. It passes each of the node's attributes as "node_attribute" with
' the attribute's value. AssignPropertyValue sets the public property whose SourceXMLTag matches
' that name ignoring case, so Employee's tags decide which XML parts land where. Names that match
' no tag are silently ignored.
Imports System.Xml
Imports System.Reflection
Public MustInherit Class BaseObject
	Implements IInitialize
	''' <summary>
	''' Set only by the string constructor.
	''' </summary>
	Private m_xml As String = ""
	Public Sub New()
	End Sub
	Public Sub New(ByVal SourceXml As String)
		m_xml = SourceXml
		LoadXML(m_xml)
	End Sub

	Public Overridable Sub LoadXML(ByVal SourceXml As String) Implements IInitialize.LoadXML
		CreateObject(SourceXml, Me)
	End Sub

	Private Function CreateObject(ByVal xml As String, ByVal obj As Object) As Object
		Dim m_xmld As XmlDocument
		Dim m_nodelist As XmlNodeList
		Dim m_node As XmlNode
		Dim attr As XmlAttribute
		Dim MainCount As Integer
		Dim attrcount As Integer
		Dim mcounter As Integer

		Dim acounter As Integer

		m_xmld = New XmlDocument()
		' Prevents the document from fetching external resources such as DTDs while loading.
		m_xmld.XmlResolver = Nothing
		Try
			m_xmld.LoadXml(xml)

			m_nodelist = m_xmld.DocumentElement.ChildNodes
			MainCount = m_nodelist.Count
			For mcounter = 0 To MainCount - 1

				m_node = m_nodelist(mcounter)

				' InnerText includes all descendant text, so <Name first="Ann">Ann Lee</Name> sets
				' Name to "Ann Lee" and Name_first to "Ann".
				obj = AssignPropertyValue(m_node.Name, m_node.InnerText, obj)

				' Comments, processing instructions and text carry no attributes.
				If m_node.Attributes Is Nothing Then Continue For
				attrcount = m_node.Attributes.Count
				If attrcount > 0 Then
					For acounter = 0 To attrcount - 1
						attr = m_node.Attributes(acounter)
						obj = AssignPropertyValue(m_node.Name & "_" & attr.Name, attr.Value, obj)
					Next
				End If
			Next

			Return obj
		Catch ex As Exception
			' Malformed XML surfaces to the caller as XmlException.
			Throw ex
		End Try
	End Function

	''' <summary>
	''' The matched property must accept a String, because the raw text is passed to SetValue
	''' unconverted. The same instance is returned.
	''' </summary>
	Private Function AssignPropertyValue(ByVal propertyName As String, ByVal value As String, ByVal obj As Object) As Object
		Dim propertyFound As Boolean
		Dim objtype As Type
		objtype = obj.GetType()
		Dim Mbrs As PropertyInfo() = objtype.GetProperties(BindingFlags.Instance Or BindingFlags.Public)
		Dim counter, counter2 As Integer

		For counter = 0 To Mbrs.GetLength(0) - 1
			Dim pi As PropertyInfo = Mbrs(counter)
			Dim attrs As Object() = pi.GetCustomAttributes(False)
			For counter2 = 0 To attrs.Length - 1
				If TypeOf (attrs(counter2)) Is SourceXMLTagAttribute Then
					Dim at As SourceXMLTagAttribute
					at = CType(attrs(counter2), SourceXMLTagAttribute)
					If at.Name.ToLower = propertyName.ToLower Then
						pi.SetValue(obj, value, Nothing)
						propertyFound = True
						Exit For
					End If
				End If
			Next
			' Stops after the first match, so only one property receives a value even if several
			' carry the same tag.
			If propertyFound = True Then Exit For
		Next
		Return obj
	End Function
End Class
''' <summary>
''' BaseObject's XML loading contract.
''' </summary>
Public Interface IInitialize
	Sub LoadXML(ByVal sourceXml As String)
End Interface
Public Class Employee
	Inherits BaseObject
	Private m_ID As String = ""
	Private m_Name As String = ""
	Private m_Name_first As String = ""
	Private m_Name_last As String = ""

	Private m_Name_middle As String = ""
	<SourceXMLTag("ID")> _
	Public Property [ID]() As String
		Get
			Return m_ID
		End Get
		Set(ByVal Value As String)
			m_ID = Value
		End Set
	End Property


	<SourceXMLTag("Name")> _
	Public Property [Name]() As String
		Get
			Return m_Name
		End Get
		Set(ByVal Value As String)
			m_Name = Value
		End Set
	End Property

	<SourceXMLTag("Name_first")> _
	Public Property [Name_first]() As String
		Get
			Return m_Name_first
		End Get
		Set(ByVal Value As String)
			m_Name_first = Value
		End Set
	End Property

	''' <summary>
	''' Filled from the "last" attribute of a Name element, even though the property is named
	''' LastName.
	''' </summary>
	<SourceXMLTag("Name_last")> _
	Public Property [LastName]() As String
		Get
			Return m_Name_last
		End Get
		Set(ByVal Value As String)
			m_Name_last = Value
		End Set
	End Property

	<SourceXMLTag("Name_middle")> _
	Public Property [Name_middle]() As String
		Get
			Return m_Name_middle
		End Get
		Set(ByVal Value As String)
			m_Name_middle = Value
		End Set
	End Property
End Class
''' <summary>
''' Its Name is compared case-insensitively with XML names by AssignPropertyValue; only
''' property-level attributes are read.
''' </summary>
<AttributeUsage(AttributeTargets.All)> _
<Serializable()> _
Public Class SourceXMLTagAttribute
	Inherits System.Attribute
	Private m_TagName As String
	Public Sub New(ByVal TagName As String)
		m_TagName = TagName
	End Sub
	Public Property Name() As String
		Get
			Return Me.m_TagName
		End Get
		Set(ByVal Value As String)
			m_TagName = Value
		End Set
	End Property

End Class
