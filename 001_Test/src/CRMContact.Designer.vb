Option Strict Off
Option Explicit On

Partial Public Class CRMContact
    Inherits Global.System.Data.DataSet
    
    Private tablecontact As contactDataTable
    
    Private tablepreferredcontactmethodcode As preferredcontactmethodcodeDataTable
    
    Private tablebirthdate As birthdateDataTable
    
    Private tablegendercode As gendercodeDataTable
    
    Private tablefamilystatuscode As familystatuscodeDataTable
    
    Private tabledonotphone As donotphoneDataTable
    
    Private tabledonotfax As donotfaxDataTable
    
    Private tabledonotemail As donotemailDataTable
    
    Private tabledonotpostalmail As donotpostalmailDataTable
    
    Private tabledonotbulkemail As donotbulkemailDataTable
    
    Private tabledonotbulkpostalmail As donotbulkpostalmailDataTable
    
    Private tablecreatedon As createdonDataTable
    
    Private tablecreditonhold As creditonholdDataTable
    
    Private tablecreatedby As createdbyDataTable
    
    Private tablemodifiedon As modifiedonDataTable
    
    Private tablemodifiedby As modifiedbyDataTable
    
    Private tablestatecode As statecodeDataTable
    
    Private tablestatuscode As statuscodeDataTable
    
    Private tableownerid As owneridDataTable
    
    Private tableCFPaddr1state As CFPaddr1stateDataTable
    
    Private tableCFPbusinesstypecode As CFPbusinesstypecodeDataTable
    
    Private tableZENVILOREmployeeCode As ZENVILOREmployeeCodeDataTable
    
    Private tableCFPentitytype As CFPentitytypeDataTable
    
    Private tableZENVILORFarmInvolvement As ZENVILORFarmInvolvementDataTable
    
    Private tableCFPhqstate As CFPhqstateDataTable
    
    Private tableCFPmainbranch As CFPmainbranchDataTable
    
    Private tableCFPmajoragproduct As CFPmajoragproductDataTable
    
    Private tableCFPtaxidtype As CFPtaxidtypeDataTable
    
    Private tableCFPw9certification As CFPw9certificationDataTable
    
    Private relationcontact_preferredcontactmethodcode As Global.System.Data.DataRelation
    
    Private relationcontact_birthdate As Global.System.Data.DataRelation
    
    Private relationcontact_gendercode As Global.System.Data.DataRelation
    
    Private relationcontact_familystatuscode As Global.System.Data.DataRelation
    
    Private relationcontact_donotphone As Global.System.Data.DataRelation
    
    Private relationcontact_donotfax As Global.System.Data.DataRelation
    
    Private relationcontact_donotemail As Global.System.Data.DataRelation
    
    Private relationcontact_donotpostalmail As Global.System.Data.DataRelation
    
    Private relationcontact_donotbulkemail As Global.System.Data.DataRelation
    
    Private relationcontact_donotbulkpostalmail As Global.System.Data.DataRelation
    
    Private relationcontact_createdon As Global.System.Data.DataRelation
    
    Private relationcontact_creditonhold As Global.System.Data.DataRelation
    
    Private relationcontact_createdby As Global.System.Data.DataRelation
    
    Private relationcontact_modifiedon As Global.System.Data.DataRelation
    
    Private relationcontact_modifiedby As Global.System.Data.DataRelation
    
    Private relationcontact_statecode As Global.System.Data.DataRelation
    
    Private relationcontact_statuscode As Global.System.Data.DataRelation
    
    Private relationcontact_ownerid As Global.System.Data.DataRelation
    
    Private relationcontact_CFPaddr1state As Global.System.Data.DataRelation
    
    Private relationcontact_CFPbusinesstypecode As Global.System.Data.DataRelation
    
    Private relationcontact_ZENVILOREmployeeCode As Global.System.Data.DataRelation
    
    Private relationcontact_CFPentitytype As Global.System.Data.DataRelation
    
    Private relationcontact_ZENVILORFarmInvolvement As Global.System.Data.DataRelation
    
    Private relationcontact_CFPhqstate As Global.System.Data.DataRelation
    
    Private relationcontact_CFPmainbranch As Global.System.Data.DataRelation
    
    Private relationcontact_CFPmajoragproduct As Global.System.Data.DataRelation
    
    Private relationcontact_CFPtaxidtype As Global.System.Data.DataRelation
    
    Private relationcontact_CFPw9certification As Global.System.Data.DataRelation
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Sub InitVars()
        Me.tablecontact = CType(MyBase.Tables("contact"),contactDataTable)
        If (Not (Me.tablecontact) Is Nothing) Then
            Me.tablecontact.InitVars
        End If
        Me.tablepreferredcontactmethodcode = CType(MyBase.Tables("preferredcontactmethodcode"),preferredcontactmethodcodeDataTable)
        If (Not (Me.tablepreferredcontactmethodcode) Is Nothing) Then
            Me.tablepreferredcontactmethodcode.InitVars
        End If
        Me.tablebirthdate = CType(MyBase.Tables("birthdate"),birthdateDataTable)
        If (Not (Me.tablebirthdate) Is Nothing) Then
            Me.tablebirthdate.InitVars
        End If
        Me.tablegendercode = CType(MyBase.Tables("gendercode"),gendercodeDataTable)
        If (Not (Me.tablegendercode) Is Nothing) Then
            Me.tablegendercode.InitVars
        End If
        Me.tablefamilystatuscode = CType(MyBase.Tables("familystatuscode"),familystatuscodeDataTable)
        If (Not (Me.tablefamilystatuscode) Is Nothing) Then
            Me.tablefamilystatuscode.InitVars
        End If
        Me.tabledonotphone = CType(MyBase.Tables("donotphone"),donotphoneDataTable)
        If (Not (Me.tabledonotphone) Is Nothing) Then
            Me.tabledonotphone.InitVars
        End If
        Me.tabledonotfax = CType(MyBase.Tables("donotfax"),donotfaxDataTable)
        If (Not (Me.tabledonotfax) Is Nothing) Then
            Me.tabledonotfax.InitVars
        End If
        Me.tabledonotemail = CType(MyBase.Tables("donotemail"),donotemailDataTable)
        If (Not (Me.tabledonotemail) Is Nothing) Then
            Me.tabledonotemail.InitVars
        End If
        Me.tabledonotpostalmail = CType(MyBase.Tables("donotpostalmail"),donotpostalmailDataTable)
        If (Not (Me.tabledonotpostalmail) Is Nothing) Then
            Me.tabledonotpostalmail.InitVars
        End If
        Me.tabledonotbulkemail = CType(MyBase.Tables("donotbulkemail"),donotbulkemailDataTable)
        If (Not (Me.tabledonotbulkemail) Is Nothing) Then
            Me.tabledonotbulkemail.InitVars
        End If
        Me.tabledonotbulkpostalmail = CType(MyBase.Tables("donotbulkpostalmail"),donotbulkpostalmailDataTable)
        If (Not (Me.tabledonotbulkpostalmail) Is Nothing) Then
            Me.tabledonotbulkpostalmail.InitVars
        End If
        Me.tablecreatedon = CType(MyBase.Tables("createdon"),createdonDataTable)
        If (Not (Me.tablecreatedon) Is Nothing) Then
            Me.tablecreatedon.InitVars
        End If
        Me.tablecreditonhold = CType(MyBase.Tables("creditonhold"),creditonholdDataTable)
        If (Not (Me.tablecreditonhold) Is Nothing) Then
            Me.tablecreditonhold.InitVars
        End If
        Me.tablecreatedby = CType(MyBase.Tables("createdby"),createdbyDataTable)
        If (Not (Me.tablecreatedby) Is Nothing) Then
            Me.tablecreatedby.InitVars
        End If
        Me.tablemodifiedon = CType(MyBase.Tables("modifiedon"),modifiedonDataTable)
        If (Not (Me.tablemodifiedon) Is Nothing) Then
            Me.tablemodifiedon.InitVars
        End If
        Me.tablemodifiedby = CType(MyBase.Tables("modifiedby"),modifiedbyDataTable)
        If (Not (Me.tablemodifiedby) Is Nothing) Then
            Me.tablemodifiedby.InitVars
        End If
        Me.tablestatecode = CType(MyBase.Tables("statecode"),statecodeDataTable)
        If (Not (Me.tablestatecode) Is Nothing) Then
            Me.tablestatecode.InitVars
        End If
        Me.tablestatuscode = CType(MyBase.Tables("statuscode"),statuscodeDataTable)
        If (Not (Me.tablestatuscode) Is Nothing) Then
            Me.tablestatuscode.InitVars
        End If
        Me.tableownerid = CType(MyBase.Tables("ownerid"),owneridDataTable)
        If (Not (Me.tableownerid) Is Nothing) Then
            Me.tableownerid.InitVars
        End If
        Me.tableCFPaddr1state = CType(MyBase.Tables("CFPaddr1state"),CFPaddr1stateDataTable)
        If (Not (Me.tableCFPaddr1state) Is Nothing) Then
            Me.tableCFPaddr1state.InitVars
        End If
        Me.tableCFPbusinesstypecode = CType(MyBase.Tables("CFPbusinesstypecode"),CFPbusinesstypecodeDataTable)
        If (Not (Me.tableCFPbusinesstypecode) Is Nothing) Then
            Me.tableCFPbusinesstypecode.InitVars
        End If
        Me.tableZENVILOREmployeeCode = CType(MyBase.Tables("ZENVILOREmployeeCode"),ZENVILOREmployeeCodeDataTable)
        If (Not (Me.tableZENVILOREmployeeCode) Is Nothing) Then
            Me.tableZENVILOREmployeeCode.InitVars
        End If
        Me.tableCFPentitytype = CType(MyBase.Tables("CFPentitytype"),CFPentitytypeDataTable)
        If (Not (Me.tableCFPentitytype) Is Nothing) Then
            Me.tableCFPentitytype.InitVars
        End If
        Me.tableZENVILORFarmInvolvement = CType(MyBase.Tables("ZENVILORFarmInvolvement"),ZENVILORFarmInvolvementDataTable)
        If (Not (Me.tableZENVILORFarmInvolvement) Is Nothing) Then
            Me.tableZENVILORFarmInvolvement.InitVars
        End If
        Me.tableCFPhqstate = CType(MyBase.Tables("CFPhqstate"),CFPhqstateDataTable)
        If (Not (Me.tableCFPhqstate) Is Nothing) Then
            Me.tableCFPhqstate.InitVars
        End If
        Me.tableCFPmainbranch = CType(MyBase.Tables("CFPmainbranch"),CFPmainbranchDataTable)
        If (Not (Me.tableCFPmainbranch) Is Nothing) Then
            Me.tableCFPmainbranch.InitVars
        End If
        Me.tableCFPmajoragproduct = CType(MyBase.Tables("CFPmajoragproduct"),CFPmajoragproductDataTable)
        If (Not (Me.tableCFPmajoragproduct) Is Nothing) Then
            Me.tableCFPmajoragproduct.InitVars
        End If
        Me.tableCFPtaxidtype = CType(MyBase.Tables("CFPtaxidtype"),CFPtaxidtypeDataTable)
        If (Not (Me.tableCFPtaxidtype) Is Nothing) Then
            Me.tableCFPtaxidtype.InitVars
        End If
        Me.tableCFPw9certification = CType(MyBase.Tables("CFPw9certification"),CFPw9certificationDataTable)
        If (Not (Me.tableCFPw9certification) Is Nothing) Then
            Me.tableCFPw9certification.InitVars
        End If
        Me.relationcontact_preferredcontactmethodcode = Me.Relations("contact_preferredcontactmethodcode")
        Me.relationcontact_birthdate = Me.Relations("contact_birthdate")
        Me.relationcontact_gendercode = Me.Relations("contact_gendercode")
        Me.relationcontact_familystatuscode = Me.Relations("contact_familystatuscode")
        Me.relationcontact_donotphone = Me.Relations("contact_donotphone")
        Me.relationcontact_donotfax = Me.Relations("contact_donotfax")
        Me.relationcontact_donotemail = Me.Relations("contact_donotemail")
        Me.relationcontact_donotpostalmail = Me.Relations("contact_donotpostalmail")
        Me.relationcontact_donotbulkemail = Me.Relations("contact_donotbulkemail")
        Me.relationcontact_donotbulkpostalmail = Me.Relations("contact_donotbulkpostalmail")
        Me.relationcontact_createdon = Me.Relations("contact_createdon")
        Me.relationcontact_creditonhold = Me.Relations("contact_creditonhold")
        Me.relationcontact_createdby = Me.Relations("contact_createdby")
        Me.relationcontact_modifiedon = Me.Relations("contact_modifiedon")
        Me.relationcontact_modifiedby = Me.Relations("contact_modifiedby")
        Me.relationcontact_statecode = Me.Relations("contact_statecode")
        Me.relationcontact_statuscode = Me.Relations("contact_statuscode")
        Me.relationcontact_ownerid = Me.Relations("contact_ownerid")
        Me.relationcontact_CFPaddr1state = Me.Relations("contact_CFPaddr1state")
        Me.relationcontact_CFPbusinesstypecode = Me.Relations("contact_CFPbusinesstypecode")
        Me.relationcontact_ZENVILOREmployeeCode = Me.Relations("contact_ZENVILOREmployeeCode")
        Me.relationcontact_CFPentitytype = Me.Relations("contact_CFPentitytype")
        Me.relationcontact_ZENVILORFarmInvolvement = Me.Relations("contact_ZENVILORFarmInvolvement")
        Me.relationcontact_CFPhqstate = Me.Relations("contact_CFPhqstate")
        Me.relationcontact_CFPmainbranch = Me.Relations("contact_CFPmainbranch")
        Me.relationcontact_CFPmajoragproduct = Me.Relations("contact_CFPmajoragproduct")
        Me.relationcontact_CFPtaxidtype = Me.Relations("contact_CFPtaxidtype")
        Me.relationcontact_CFPw9certification = Me.Relations("contact_CFPw9certification")
    End Sub
    
End Class
