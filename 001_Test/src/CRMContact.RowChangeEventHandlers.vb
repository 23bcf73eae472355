' Declares delegate types nested in a DataSet subclass, one per named table, each taking a sender
' and a row-change argument of that table's own event type. Because each delegate names a distinct
' argument type, a handler written for one table cannot stand in where another table's delegate is
' required. Option Strict Off lets this file use implicit narrowing conversions and late binding.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Partial Public Class CRMContact
    Inherits DataSet
    
    ''' <summary>
    ''' The sender arrives as a plain Object, so a handler needing the table or dataset must cast
    ''' it.
    ''' </summary>
    Public Delegate Sub contactRowChangeEventHandler(ByVal sender As Object, ByVal e As contactRowChangeEvent)
    
    Public Delegate Sub createdbyRowChangeEventHandler(ByVal sender As Object, ByVal e As createdbyRowChangeEvent)
    
    Public Delegate Sub createdonRowChangeEventHandler(ByVal sender As Object, ByVal e As createdonRowChangeEvent)
    
    ''' <summary>
    ''' Here the second parameter is a creditonholdRowChangeEvent, which another table's handler
    ''' cannot accept.
    ''' </summary>
    Public Delegate Sub creditonholdRowChangeEventHandler(ByVal sender As Object, ByVal e As creditonholdRowChangeEvent)
    
    Public Delegate Sub donotbulkemailRowChangeEventHandler(ByVal sender As Object, ByVal e As donotbulkemailRowChangeEvent)
    
    Public Delegate Sub donotbulkpostalmailRowChangeEventHandler(ByVal sender As Object, ByVal e As donotbulkpostalmailRowChangeEvent)
    
    Public Delegate Sub donotemailRowChangeEventHandler(ByVal sender As Object, ByVal e As donotemailRowChangeEvent)
    
    Public Delegate Sub donotfaxRowChangeEventHandler(ByVal sender As Object, ByVal e As donotfaxRowChangeEvent)
    
    Public Delegate Sub donotphoneRowChangeEventHandler(ByVal sender As Object, ByVal e As donotphoneRowChangeEvent)
    
    Public Delegate Sub donotpostalmailRowChangeEventHandler(ByVal sender As Object, ByVal e As donotpostalmailRowChangeEvent)
    
    Public Delegate Sub familystatuscodeRowChangeEventHandler(ByVal sender As Object, ByVal e As familystatuscodeRowChangeEvent)
    
    Public Delegate Sub gendercodeRowChangeEventHandler(ByVal sender As Object, ByVal e As gendercodeRowChangeEvent)
    
    Public Delegate Sub modifiedbyRowChangeEventHandler(ByVal sender As Object, ByVal e As modifiedbyRowChangeEvent)
    
    Public Delegate Sub modifiedonRowChangeEventHandler(ByVal sender As Object, ByVal e As modifiedonRowChangeEvent)
    
    Public Delegate Sub owneridRowChangeEventHandler(ByVal sender As Object, ByVal e As owneridRowChangeEvent)
    
    Public Delegate Sub preferredcontactmethodcodeRowChangeEventHandler(ByVal sender As Object, ByVal e As preferredcontactmethodcodeRowChangeEvent)
    
    Public Delegate Sub statecodeRowChangeEventHandler(ByVal sender As Object, ByVal e As statecodeRowChangeEvent)
    
    ''' <summary>
    ''' A delegate for a further table would follow this same two-parameter pattern.
    ''' </summary>
    Public Delegate Sub statuscodeRowChangeEventHandler(ByVal sender As Object, ByVal e As statuscodeRowChangeEvent)
End Class
