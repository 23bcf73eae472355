' A typed DataSet holds contact records and a set of companion tables, each exposed through a
' read-only property typed to its own DataTable subclass. The serialization constructor and
' ReadXmlSerializable share one rebuild path. Each loads schema or XML into a throwaway plain
' DataSet and wraps every table it recognises by exact name in the matching typed class. It then
' copies the dataset-level settings, merges the rest in with MissingSchemaAction.Add, and calls
' InitVars. The public constructor calls InitClass instead. Both constructors attach SchemaChanged
' to the Tables and Relations collections only as their last step.
<Global.System.Serializable(),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItemAttribute(true)>  _
Partial Public Class CRMContact
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Default constructor. InitClass runs before the collection handlers are attached, so any
    ''' tables or relations it adds do not raise SchemaChanged. Only changes made after construction
    ''' do.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.InitClass
        ' One delegate instance serves both collections, so Tables and Relations changes reach the
        ' same SchemaChanged method.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Deserialization constructor. It expects an "XmlSchema" entry in info, and
    ''' SerializationInfo.GetValue throws a SerializationException when that name is absent. A
    ''' present but Nothing value selects the InitClass branch instead of the schema rebuild.
    ''' </summary>
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(String)))
        ' With a schema string, the table structure is rebuilt from that schema text. Without one,
        ' the dataset falls back to the same InitClass setup the default constructor uses.
        If (Not (strSchema) Is Nothing) Then
            ' A separate plain DataSet parses the schema, so the tables can be looked up by name
            ' and handed to the typed table constructors before anything is added to Me.
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            Dim schemaReader As Global.System.Xml.XmlTextReader = New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema))
            ' Clearing the resolver stops the reader from fetching external DTDs, entities or
            ' other resources that the serialized schema text might reference.
            schemaReader.XmlResolver = Nothing
            ds.ReadXmlSchema(schemaReader)
            ' Each typed table is created only when the parsed schema has a table of exactly that
            ' name. DataTableCollection returns Nothing for a missing name, so an absent table is
            ' skipped rather than failing. The plain table is passed to the typed table's
            ' constructor, and the result is added to Me.
            If (Not (ds.Tables("contact")) Is Nothing) Then
                Me.Tables.Add(New contactDataTable(ds.Tables("contact")))
            End If
            ' The same check-and-wrap step repeats for every known table name. The order here is
            ' the order the tables are added to Me.Tables.
            If (Not (ds.Tables("preferredcontactmethodcode")) Is Nothing) Then
                Me.Tables.Add(New preferredcontactmethodcodeDataTable(ds.Tables("preferredcontactmethodcode")))
            End If
            If (Not (ds.Tables("birthdate")) Is Nothing) Then
                Me.Tables.Add(New birthdateDataTable(ds.Tables("birthdate")))
            End If
            If (Not (ds.Tables("gendercode")) Is Nothing) Then
                Me.Tables.Add(New gendercodeDataTable(ds.Tables("gendercode")))
            End If
            If (Not (ds.Tables("familystatuscode")) Is Nothing) Then
                Me.Tables.Add(New familystatuscodeDataTable(ds.Tables("familystatuscode")))
            End If
            If (Not (ds.Tables("donotphone")) Is Nothing) Then
                Me.Tables.Add(New donotphoneDataTable(ds.Tables("donotphone")))
            End If
            If (Not (ds.Tables("donotfax")) Is Nothing) Then
                Me.Tables.Add(New donotfaxDataTable(ds.Tables("donotfax")))
            End If
            If (Not (ds.Tables("donotemail")) Is Nothing) Then
                Me.Tables.Add(New donotemailDataTable(ds.Tables("donotemail")))
            End If
            If (Not (ds.Tables("donotpostalmail")) Is Nothing) Then
                Me.Tables.Add(New donotpostalmailDataTable(ds.Tables("donotpostalmail")))
            End If
            If (Not (ds.Tables("donotbulkemail")) Is Nothing) Then
                Me.Tables.Add(New donotbulkemailDataTable(ds.Tables("donotbulkemail")))
            End If
            If (Not (ds.Tables("donotbulkpostalmail")) Is Nothing) Then
                Me.Tables.Add(New donotbulkpostalmailDataTable(ds.Tables("donotbulkpostalmail")))
            End If
            If (Not (ds.Tables("createdon")) Is Nothing) Then
                Me.Tables.Add(New createdonDataTable(ds.Tables("createdon")))
            End If
            If (Not (ds.Tables("creditonhold")) Is Nothing) Then
                Me.Tables.Add(New creditonholdDataTable(ds.Tables("creditonhold")))
            End If
            If (Not (ds.Tables("createdby")) Is Nothing) Then
                Me.Tables.Add(New createdbyDataTable(ds.Tables("createdby")))
            End If
            If (Not (ds.Tables("modifiedon")) Is Nothing) Then
                Me.Tables.Add(New modifiedonDataTable(ds.Tables("modifiedon")))
            End If
            If (Not (ds.Tables("modifiedby")) Is Nothing) Then
                Me.Tables.Add(New modifiedbyDataTable(ds.Tables("modifiedby")))
            End If
            If (Not (ds.Tables("statecode")) Is Nothing) Then
                Me.Tables.Add(New statecodeDataTable(ds.Tables("statecode")))
            End If
            If (Not (ds.Tables("statuscode")) Is Nothing) Then
                Me.Tables.Add(New statuscodeDataTable(ds.Tables("statuscode")))
            End If
            If (Not (ds.Tables("ownerid")) Is Nothing) Then
                Me.Tables.Add(New owneridDataTable(ds.Tables("ownerid")))
            End If
            ' The remaining names follow the same pattern. A table in the schema whose name
            ' appears nowhere in this list is not wrapped here; the Merge call below picks it up.
            If (Not (ds.Tables("CFPaddr1state")) Is Nothing) Then
                Me.Tables.Add(New CFPaddr1stateDataTable(ds.Tables("CFPaddr1state")))
            End If
            If (Not (ds.Tables("CFPbusinesstypecode")) Is Nothing) Then
                Me.Tables.Add(New CFPbusinesstypecodeDataTable(ds.Tables("CFPbusinesstypecode")))
            End If
            If (Not (ds.Tables("ZENVILOREmployeeCode")) Is Nothing) Then
                Me.Tables.Add(New ZENVILOREmployeeCodeDataTable(ds.Tables("ZENVILOREmployeeCode")))
            End If
            If (Not (ds.Tables("CFPentitytype")) Is Nothing) Then
                Me.Tables.Add(New CFPentitytypeDataTable(ds.Tables("CFPentitytype")))
            End If
            If (Not (ds.Tables("ZENVILORFarmInvolvement")) Is Nothing) Then
                Me.Tables.Add(New ZENVILORFarmInvolvementDataTable(ds.Tables("ZENVILORFarmInvolvement")))
            End If
            If (Not (ds.Tables("CFPhqstate")) Is Nothing) Then
                Me.Tables.Add(New CFPhqstateDataTable(ds.Tables("CFPhqstate")))
            End If
            If (Not (ds.Tables("CFPmainbranch")) Is Nothing) Then
                Me.Tables.Add(New CFPmainbranchDataTable(ds.Tables("CFPmainbranch")))
            End If
            If (Not (ds.Tables("CFPmajoragproduct")) Is Nothing) Then
                Me.Tables.Add(New CFPmajoragproductDataTable(ds.Tables("CFPmajoragproduct")))
            End If
            If (Not (ds.Tables("CFPtaxidtype")) Is Nothing) Then
                Me.Tables.Add(New CFPtaxidtypeDataTable(ds.Tables("CFPtaxidtype")))
            End If
            If (Not (ds.Tables("CFPw9certification")) Is Nothing) Then
                Me.Tables.Add(New CFPw9certificationDataTable(ds.Tables("CFPw9certification")))
            End If
            ' Dataset-level settings are copied from the parsed schema before the merge, so Me
            ' takes on the serialized name, prefix, namespace, locale, case sensitivity and
            ' constraint enforcement.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            ' EnforceConstraints comes from the serialized schema. If it was false, constraints
            ' stay off on Me after deserialization until a caller turns them back on.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add brings over anything in ds that Me does not yet have, such
            ' as relations, constraints and unrecognised tables. For example, a schema holding
            ' "contact" and "extra" ends with contact as a contactDataTable and extra as a plain
            ' DataTable. Passing false for preserveChanges lets incoming values replace current
            ' ones on matching rows.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' InitVars runs only after every table and the merge are in place, so it sees the
            ' final table set.
            Me.InitVars
        Else
            ' No schema text was stored, so the structure comes from InitClass exactly as in the
            ' default constructor.
            Me.InitClass
        End If
        ' DataSet.GetSerializationData reads the serialized table data from info into the tables
        ' that now exist. That is why it must come after the schema rebuild or InitClass.
        Me.GetSerializationData(info, context)
        ' The handler is attached last in both branches, so building the tables and reading the
        ' data do not raise SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Browsable(false) keeps these table properties out of the property grid.
    ''' DesignerSerializationVisibility.Content tells the designer to serialize the table's contents
    ''' rather than the property reference.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property contact() As contactDataTable
        Get
            ' Each table property returns a field instead of looking the table up in Me.Tables by
            ' name.
            Return Me.tablecontact
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property preferredcontactmethodcode() As preferredcontactmethodcodeDataTable
        Get
            Return Me.tablepreferredcontactmethodcode
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property birthdate() As birthdateDataTable
        Get
            Return Me.tablebirthdate
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property gendercode() As gendercodeDataTable
        Get
            Return Me.tablegendercode
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property familystatuscode() As familystatuscodeDataTable
        Get
            Return Me.tablefamilystatuscode
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property donotphone() As donotphoneDataTable
        Get
            Return Me.tabledonotphone
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property donotfax() As donotfaxDataTable
        Get
            Return Me.tabledonotfax
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property donotemail() As donotemailDataTable
        Get
            Return Me.tabledonotemail
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property donotpostalmail() As donotpostalmailDataTable
        Get
            Return Me.tabledonotpostalmail
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property donotbulkemail() As donotbulkemailDataTable
        Get
            Return Me.tabledonotbulkemail
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property donotbulkpostalmail() As donotbulkpostalmailDataTable
        Get
            Return Me.tabledonotbulkpostalmail
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property createdon() As createdonDataTable
        Get
            Return Me.tablecreatedon
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property creditonhold() As creditonholdDataTable
        Get
            Return Me.tablecreditonhold
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property createdby() As createdbyDataTable
        Get
            Return Me.tablecreatedby
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property modifiedon() As modifiedonDataTable
        Get
            Return Me.tablemodifiedon
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property modifiedby() As modifiedbyDataTable
        Get
            Return Me.tablemodifiedby
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property statecode() As statecodeDataTable
        Get
            Return Me.tablestatecode
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property statuscode() As statuscodeDataTable
        Get
            Return Me.tablestatuscode
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ownerid() As owneridDataTable
        Get
            Return Me.tableownerid
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CFPaddr1state() As CFPaddr1stateDataTable
        Get
            Return Me.tableCFPaddr1state
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CFPbusinesstypecode() As CFPbusinesstypecodeDataTable
        Get
            Return Me.tableCFPbusinesstypecode
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ZENVILOREmployeeCode() As ZENVILOREmployeeCodeDataTable
        Get
            Return Me.tableZENVILOREmployeeCode
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CFPentitytype() As CFPentitytypeDataTable
        Get
            Return Me.tableCFPentitytype
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ZENVILORFarmInvolvement() As ZENVILORFarmInvolvementDataTable
        Get
            Return Me.tableZENVILORFarmInvolvement
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CFPhqstate() As CFPhqstateDataTable
        Get
            Return Me.tableCFPhqstate
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CFPmainbranch() As CFPmainbranchDataTable
        Get
            Return Me.tableCFPmainbranch
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CFPmajoragproduct() As CFPmajoragproductDataTable
        Get
            Return Me.tableCFPmajoragproduct
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CFPtaxidtype() As CFPtaxidtypeDataTable
        Get
            Return Me.tableCFPtaxidtype
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CFPw9certification() As CFPw9certificationDataTable
        Get
            Return Me.tableCFPw9certification
        End Get
    End Property
    
    ''' <summary>
    ''' DataSet.Clone copies structure without data and creates an instance of the same runtime
    ''' type, which is what lets the cast to CRMContact succeed.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As CRMContact = CType(MyBase.Clone,CRMContact)
        ' InitVars is run on the new clone, not on Me, before the clone is handed back.
        cln.InitVars
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning false tells design-time serialization not to persist the Tables collection.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Returning false likewise keeps the Relations collection from being persisted by design-time
    ''' serialization.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Rebuilds the dataset from XML during XML serialization. Reset first removes all existing
    ''' tables, relations and constraints. Without it, adding a typed table whose name already
    ''' exists in Me.Tables would throw a DuplicateNameException.
    ''' </summary>
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        Me.Reset
        Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
        ' Unlike the constructor path, ReadXml loads both the schema (inline or inferred) and the
        ' row data. The ds used below therefore carries rows as well as structure.
        ds.ReadXml(reader)
        ' The same name-by-name wrapping as in the deserialization constructor. Tables missing
        ' from the XML are skipped, and unlisted ones are left for Merge.
        If (Not (ds.Tables("contact")) Is Nothing) Then
            Me.Tables.Add(New contactDataTable(ds.Tables("contact")))
        End If
        If (Not (ds.Tables("preferredcontactmethodcode")) Is Nothing) Then
            Me.Tables.Add(New preferredcontactmethodcodeDataTable(ds.Tables("preferredcontactmethodcode")))
        End If
        If (Not (ds.Tables("birthdate")) Is Nothing) Then
            Me.Tables.Add(New birthdateDataTable(ds.Tables("birthdate")))
        End If
        If (Not (ds.Tables("gendercode")) Is Nothing) Then
            Me.Tables.Add(New gendercodeDataTable(ds.Tables("gendercode")))
        End If
        If (Not (ds.Tables("familystatuscode")) Is Nothing) Then
            Me.Tables.Add(New familystatuscodeDataTable(ds.Tables("familystatuscode")))
        End If
        If (Not (ds.Tables("donotphone")) Is Nothing) Then
            Me.Tables.Add(New donotphoneDataTable(ds.Tables("donotphone")))
        End If
        If (Not (ds.Tables("donotfax")) Is Nothing) Then
            Me.Tables.Add(New donotfaxDataTable(ds.Tables("donotfax")))
        End If
        If (Not (ds.Tables("donotemail")) Is Nothing) Then
            Me.Tables.Add(New donotemailDataTable(ds.Tables("donotemail")))
        End If
        If (Not (ds.Tables("donotpostalmail")) Is Nothing) Then
            Me.Tables.Add(New donotpostalmailDataTable(ds.Tables("donotpostalmail")))
        End If
        If (Not (ds.Tables("donotbulkemail")) Is Nothing) Then
            Me.Tables.Add(New donotbulkemailDataTable(ds.Tables("donotbulkemail")))
        End If
        If (Not (ds.Tables("donotbulkpostalmail")) Is Nothing) Then
            Me.Tables.Add(New donotbulkpostalmailDataTable(ds.Tables("donotbulkpostalmail")))
        End If
        If (Not (ds.Tables("createdon")) Is Nothing) Then
            Me.Tables.Add(New createdonDataTable(ds.Tables("createdon")))
        End If
        If (Not (ds.Tables("creditonhold")) Is Nothing) Then
            Me.Tables.Add(New creditonholdDataTable(ds.Tables("creditonhold")))
        End If
        If (Not (ds.Tables("createdby")) Is Nothing) Then
            Me.Tables.Add(New createdbyDataTable(ds.Tables("createdby")))
        End If
        If (Not (ds.Tables("modifiedon")) Is Nothing) Then
            Me.Tables.Add(New modifiedonDataTable(ds.Tables("modifiedon")))
        End If
        If (Not (ds.Tables("modifiedby")) Is Nothing) Then
            Me.Tables.Add(New modifiedbyDataTable(ds.Tables("modifiedby")))
        End If
        If (Not (ds.Tables("statecode")) Is Nothing) Then
            Me.Tables.Add(New statecodeDataTable(ds.Tables("statecode")))
        End If
        If (Not (ds.Tables("statuscode")) Is Nothing) Then
            Me.Tables.Add(New statuscodeDataTable(ds.Tables("statuscode")))
        End If
        If (Not (ds.Tables("ownerid")) Is Nothing) Then
            Me.Tables.Add(New owneridDataTable(ds.Tables("ownerid")))
        End If
        If (Not (ds.Tables("CFPaddr1state")) Is Nothing) Then
            Me.Tables.Add(New CFPaddr1stateDataTable(ds.Tables("CFPaddr1state")))
        End If
        If (Not (ds.Tables("CFPbusinesstypecode")) Is Nothing) Then
            Me.Tables.Add(New CFPbusinesstypecodeDataTable(ds.Tables("CFPbusinesstypecode")))
        End If
        If (Not (ds.Tables("ZENVILOREmployeeCode")) Is Nothing) Then
            Me.Tables.Add(New ZENVILOREmployeeCodeDataTable(ds.Tables("ZENVILOREmployeeCode")))
        End If
        If (Not (ds.Tables("CFPentitytype")) Is Nothing) Then
            Me.Tables.Add(New CFPentitytypeDataTable(ds.Tables("CFPentitytype")))
        End If
        If (Not (ds.Tables("ZENVILORFarmInvolvement")) Is Nothing) Then
            Me.Tables.Add(New ZENVILORFarmInvolvementDataTable(ds.Tables("ZENVILORFarmInvolvement")))
        End If
        If (Not (ds.Tables("CFPhqstate")) Is Nothing) Then
            Me.Tables.Add(New CFPhqstateDataTable(ds.Tables("CFPhqstate")))
        End If
        If (Not (ds.Tables("CFPmainbranch")) Is Nothing) Then
            Me.Tables.Add(New CFPmainbranchDataTable(ds.Tables("CFPmainbranch")))
        End If
        If (Not (ds.Tables("CFPmajoragproduct")) Is Nothing) Then
            Me.Tables.Add(New CFPmajoragproductDataTable(ds.Tables("CFPmajoragproduct")))
        End If
        If (Not (ds.Tables("CFPtaxidtype")) Is Nothing) Then
            Me.Tables.Add(New CFPtaxidtypeDataTable(ds.Tables("CFPtaxidtype")))
        End If
        If (Not (ds.Tables("CFPw9certification")) Is Nothing) Then
            Me.Tables.Add(New CFPw9certificationDataTable(ds.Tables("CFPw9certification")))
        End If
        ' Dataset-level settings are taken from what ReadXml produced, so they reflect the
        ' incoming XML rather than Me's earlier values.
        Me.DataSetName = ds.DataSetName
        Me.Prefix = ds.Prefix
        Me.Namespace = ds.Namespace
        Me.Locale = ds.Locale
        Me.CaseSensitive = ds.CaseSensitive
        Me.EnforceConstraints = ds.EnforceConstraints
        ' Here the merge also carries the rows read from XML into Me. With preserveChanges set to
        ' false, incoming values overwrite current values on rows that match, and any missing
        ' schema parts are added.
        Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
        ' InitVars runs after the merge so it works against the final set of tables.
        Me.InitVars
    End Sub
    
    ''' <summary>
    ''' Produces the XmlSchema describing this dataset by writing it out and parsing it back. The
    ''' result reflects whatever tables and relations exist when it is called.
    ''' </summary>
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        ' Passing Nothing as the encoding makes XmlTextWriter write UTF-8, the default that
        ' XmlTextReader expects when reading the stream back.
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' The stream must be rewound because writing leaves the position at the end. Reading from
        ' there would find no content.
        stream.Position = 0
        ' With a Nothing validation handler, XmlSchema.Read throws an XmlSchemaException on schema
        ' errors instead of reporting them through a callback.
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
End Class
