Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.Diagnostics.DebuggerStepThrough(),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class CRMOpportunity
    Inherits Global.System.Data.DataSet
    
    Private tableopportunity As opportunityDataTable
    
    Private tableopportunityratingcode As opportunityratingcodeDataTable
    
    Private tablecreatedon As createdonDataTable
    
    Private tablecreatedby As createdbyDataTable
    
    Private tablemodifiedon As modifiedonDataTable
    
    Private tablemodifiedby As modifiedbyDataTable
    
    Private tablestatecode As statecodeDataTable
    
    Private tablestatuscode As statuscodeDataTable
    
    Private tableisrevenuesystemcalculated As isrevenuesystemcalculatedDataTable
    
    Private tablecustomerid As customeridDataTable
    
    Private tableownerid As owneridDataTable
    
    Private tableCFPproductproductsubtypes As CFPproductproductsubtypesDataTable
    
    Private tableCFPproductspecialist As CFPproductspecialistDataTable
    
    Private tableCFPleadsourcecodename As CFPleadsourcecodenameDataTable
    
    Private tableCFPfulfillmentstage As CFPfulfillmentstageDataTable
    
    Private relationopportunity_opportunityratingcode As Global.System.Data.DataRelation
    
    Private relationopportunity_createdon As Global.System.Data.DataRelation
    
    Private relationopportunity_createdby As Global.System.Data.DataRelation
    
    Private relationopportunity_modifiedon As Global.System.Data.DataRelation
    
    Private relationopportunity_modifiedby As Global.System.Data.DataRelation
    
    Private relationopportunity_statecode As Global.System.Data.DataRelation
    
    Private relationopportunity_statuscode As Global.System.Data.DataRelation
    
    Private relationopportunity_isrevenuesystemcalculated As Global.System.Data.DataRelation
    
    Private relationopportunity_customerid As Global.System.Data.DataRelation
    
    Private relationopportunity_ownerid As Global.System.Data.DataRelation
    
    Private relationopportunity_CFPproductproductsubtypes As Global.System.Data.DataRelation
    
    Private relationopportunity_CFPproductspecialist As Global.System.Data.DataRelation
    
    Private relationopportunity_CFPleadsourcecodename As Global.System.Data.DataRelation
    
    Private relationopportunity_CFPfulfillmentstage As Global.System.Data.DataRelation
    
    Public Sub New()
        MyBase.New
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(String)))
        If (Not (strSchema) Is Nothing) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            Dim schemaReader As Global.System.Xml.XmlTextReader = New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema))
            schemaReader.XmlResolver = Nothing
            ds.ReadXmlSchema(schemaReader)
            If (Not (ds.Tables("opportunity")) Is Nothing) Then
                Me.Tables.Add(New opportunityDataTable(ds.Tables("opportunity")))
            End If
            If (Not (ds.Tables("opportunityratingcode")) Is Nothing) Then
                Me.Tables.Add(New opportunityratingcodeDataTable(ds.Tables("opportunityratingcode")))
            End If
            If (Not (ds.Tables("createdon")) Is Nothing) Then
                Me.Tables.Add(New createdonDataTable(ds.Tables("createdon")))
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
            If (Not (ds.Tables("isrevenuesystemcalculated")) Is Nothing) Then
                Me.Tables.Add(New isrevenuesystemcalculatedDataTable(ds.Tables("isrevenuesystemcalculated")))
            End If
            If (Not (ds.Tables("customerid")) Is Nothing) Then
                Me.Tables.Add(New customeridDataTable(ds.Tables("customerid")))
            End If
            If (Not (ds.Tables("ownerid")) Is Nothing) Then
                Me.Tables.Add(New owneridDataTable(ds.Tables("ownerid")))
            End If
            If (Not (ds.Tables("CFPproductproductsubtypes")) Is Nothing) Then
                Me.Tables.Add(New CFPproductproductsubtypesDataTable(ds.Tables("CFPproductproductsubtypes")))
            End If
            If (Not (ds.Tables("CFPproductspecialist")) Is Nothing) Then
                Me.Tables.Add(New CFPproductspecialistDataTable(ds.Tables("CFPproductspecialist")))
            End If
            If (Not (ds.Tables("CFPleadsourcecodename")) Is Nothing) Then
                Me.Tables.Add(New CFPleadsourcecodenameDataTable(ds.Tables("CFPleadsourcecodename")))
            End If
            If (Not (ds.Tables("CFPfulfillmentstage")) Is Nothing) Then
                Me.Tables.Add(New CFPfulfillmentstageDataTable(ds.Tables("CFPfulfillmentstage")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.InitClass
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property opportunity() As opportunityDataTable
        Get
            Return Me.tableopportunity
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property opportunityratingcode() As opportunityratingcodeDataTable
        Get
            Return Me.tableopportunityratingcode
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
    Public ReadOnly Property isrevenuesystemcalculated() As isrevenuesystemcalculatedDataTable
        Get
            Return Me.tableisrevenuesystemcalculated
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property customerid() As customeridDataTable
        Get
            Return Me.tablecustomerid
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
    Public ReadOnly Property CFPproductproductsubtypes() As CFPproductproductsubtypesDataTable
        Get
            Return Me.tableCFPproductproductsubtypes
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CFPproductspecialist() As CFPproductspecialistDataTable
        Get
            Return Me.tableCFPproductspecialist
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CFPleadsourcecodename() As CFPleadsourcecodenameDataTable
        Get
            Return Me.tableCFPleadsourcecodename
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CFPfulfillmentstage() As CFPfulfillmentstageDataTable
        Get
            Return Me.tableCFPfulfillmentstage
        End Get
    End Property
    
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As CRMOpportunity = CType(MyBase.Clone,CRMOpportunity)
        cln.InitVars
        Return cln
    End Function
    
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        Me.Reset
        Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
        ds.ReadXml(reader)
        If (Not (ds.Tables("opportunity")) Is Nothing) Then
            Me.Tables.Add(New opportunityDataTable(ds.Tables("opportunity")))
        End If
        If (Not (ds.Tables("opportunityratingcode")) Is Nothing) Then
            Me.Tables.Add(New opportunityratingcodeDataTable(ds.Tables("opportunityratingcode")))
        End If
        If (Not (ds.Tables("createdon")) Is Nothing) Then
            Me.Tables.Add(New createdonDataTable(ds.Tables("createdon")))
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
        If (Not (ds.Tables("isrevenuesystemcalculated")) Is Nothing) Then
            Me.Tables.Add(New isrevenuesystemcalculatedDataTable(ds.Tables("isrevenuesystemcalculated")))
        End If
        If (Not (ds.Tables("customerid")) Is Nothing) Then
            Me.Tables.Add(New customeridDataTable(ds.Tables("customerid")))
        End If
        If (Not (ds.Tables("ownerid")) Is Nothing) Then
            Me.Tables.Add(New owneridDataTable(ds.Tables("ownerid")))
        End If
        If (Not (ds.Tables("CFPproductproductsubtypes")) Is Nothing) Then
            Me.Tables.Add(New CFPproductproductsubtypesDataTable(ds.Tables("CFPproductproductsubtypes")))
        End If
        If (Not (ds.Tables("CFPproductspecialist")) Is Nothing) Then
            Me.Tables.Add(New CFPproductspecialistDataTable(ds.Tables("CFPproductspecialist")))
        End If
        If (Not (ds.Tables("CFPleadsourcecodename")) Is Nothing) Then
            Me.Tables.Add(New CFPleadsourcecodenameDataTable(ds.Tables("CFPleadsourcecodename")))
        End If
        If (Not (ds.Tables("CFPfulfillmentstage")) Is Nothing) Then
            Me.Tables.Add(New CFPfulfillmentstageDataTable(ds.Tables("CFPfulfillmentstage")))
        End If
        Me.DataSetName = ds.DataSetName
        Me.Prefix = ds.Prefix
        Me.Namespace = ds.Namespace
        Me.Locale = ds.Locale
        Me.CaseSensitive = ds.CaseSensitive
        Me.EnforceConstraints = ds.EnforceConstraints
        Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
        Me.InitVars
    End Sub
    
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    Friend Sub InitVars()
        Me.tableopportunity = CType(Me.Tables("opportunity"),opportunityDataTable)
        If (Not (Me.tableopportunity) Is Nothing) Then
            Me.tableopportunity.InitVars
        End If
        Me.tableopportunityratingcode = CType(Me.Tables("opportunityratingcode"),opportunityratingcodeDataTable)
        If (Not (Me.tableopportunityratingcode) Is Nothing) Then
            Me.tableopportunityratingcode.InitVars
        End If
        Me.tablecreatedon = CType(Me.Tables("createdon"),createdonDataTable)
        If (Not (Me.tablecreatedon) Is Nothing) Then
            Me.tablecreatedon.InitVars
        End If
        Me.tablecreatedby = CType(Me.Tables("createdby"),createdbyDataTable)
        If (Not (Me.tablecreatedby) Is Nothing) Then
            Me.tablecreatedby.InitVars
        End If
        Me.tablemodifiedon = CType(Me.Tables("modifiedon"),modifiedonDataTable)
        If (Not (Me.tablemodifiedon) Is Nothing) Then
            Me.tablemodifiedon.InitVars
        End If
        Me.tablemodifiedby = CType(Me.Tables("modifiedby"),modifiedbyDataTable)
        If (Not (Me.tablemodifiedby) Is Nothing) Then
            Me.tablemodifiedby.InitVars
        End If
        Me.tablestatecode = CType(Me.Tables("statecode"),statecodeDataTable)
        If (Not (Me.tablestatecode) Is Nothing) Then
            Me.tablestatecode.InitVars
        End If
        Me.tablestatuscode = CType(Me.Tables("statuscode"),statuscodeDataTable)
        If (Not (Me.tablestatuscode) Is Nothing) Then
            Me.tablestatuscode.InitVars
        End If
        Me.tableisrevenuesystemcalculated = CType(Me.Tables("isrevenuesystemcalculated"),isrevenuesystemcalculatedDataTable)
        If (Not (Me.tableisrevenuesystemcalculated) Is Nothing) Then
            Me.tableisrevenuesystemcalculated.InitVars
        End If
        Me.tablecustomerid = CType(Me.Tables("customerid"),customeridDataTable)
        If (Not (Me.tablecustomerid) Is Nothing) Then
            Me.tablecustomerid.InitVars
        End If
        Me.tableownerid = CType(Me.Tables("ownerid"),owneridDataTable)
        If (Not (Me.tableownerid) Is Nothing) Then
            Me.tableownerid.InitVars
        End If
        Me.tableCFPproductproductsubtypes = CType(Me.Tables("CFPproductproductsubtypes"),CFPproductproductsubtypesDataTable)
        If (Not (Me.tableCFPproductproductsubtypes) Is Nothing) Then
            Me.tableCFPproductproductsubtypes.InitVars
        End If
        Me.tableCFPproductspecialist = CType(Me.Tables("CFPproductspecialist"),CFPproductspecialistDataTable)
        If (Not (Me.tableCFPproductspecialist) Is Nothing) Then
            Me.tableCFPproductspecialist.InitVars
        End If
        Me.tableCFPleadsourcecodename = CType(Me.Tables("CFPleadsourcecodename"),CFPleadsourcecodenameDataTable)
        If (Not (Me.tableCFPleadsourcecodename) Is Nothing) Then
            Me.tableCFPleadsourcecodename.InitVars
        End If
        Me.tableCFPfulfillmentstage = CType(Me.Tables("CFPfulfillmentstage"),CFPfulfillmentstageDataTable)
        If (Not (Me.tableCFPfulfillmentstage) Is Nothing) Then
            Me.tableCFPfulfillmentstage.InitVars
        End If
        Me.relationopportunity_opportunityratingcode = Me.Relations("opportunity_opportunityratingcode")
        Me.relationopportunity_createdon = Me.Relations("opportunity_createdon")
        Me.relationopportunity_createdby = Me.Relations("opportunity_createdby")
        Me.relationopportunity_modifiedon = Me.Relations("opportunity_modifiedon")
        Me.relationopportunity_modifiedby = Me.Relations("opportunity_modifiedby")
        Me.relationopportunity_statecode = Me.Relations("opportunity_statecode")
        Me.relationopportunity_statuscode = Me.Relations("opportunity_statuscode")
        Me.relationopportunity_isrevenuesystemcalculated = Me.Relations("opportunity_isrevenuesystemcalculated")
        Me.relationopportunity_customerid = Me.Relations("opportunity_customerid")
        Me.relationopportunity_ownerid = Me.Relations("opportunity_ownerid")
        Me.relationopportunity_CFPproductproductsubtypes = Me.Relations("opportunity_CFPproductproductsubtypes")
        Me.relationopportunity_CFPproductspecialist = Me.Relations("opportunity_CFPproductspecialist")
        Me.relationopportunity_CFPleadsourcecodename = Me.Relations("opportunity_CFPleadsourcecodename")
        Me.relationopportunity_CFPfulfillmentstage = Me.Relations("opportunity_CFPfulfillmentstage")
    End Sub
    
End Class
