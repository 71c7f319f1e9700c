' Holds the request data for sending a live-timing notice to a web service as a serializable data
' contract. It carries a user name, password, Rennen_ID, RennNr and notice text, which are written
' in the fixed order 0 to 4.
Option Strict On
Option Explicit On

Imports System
Imports System.Runtime.Serialization

Namespace wsRennenLive
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://login.eventservice.example/webservices"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Public Class LiveTimingSendHinweisRequestBody
        
        ''' <summary>
        ''' With EmitDefaultValue false, a Nothing string is left out of the serialized message
        ''' instead of being written as an empty element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Benutzername As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public passwort As String
        
        ''' <summary>
        ''' This field lacks EmitDefaultValue false, so a value of 0 is still written.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public Rennen_ID As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public RennNr As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public LiveTimingHinweis As String
        
        ''' <summary>
        ''' Leaves the strings as Nothing and Rennen_ID as 0, so only Rennen_ID is emitted until
        ''' fields are set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters shadow the fields, so Me. is needed to assign each argument to its same-named
        ''' field.
        ''' </summary>
        Public Sub New(ByVal Benutzername As String, ByVal passwort As String, ByVal Rennen_ID As Integer, ByVal RennNr As String, ByVal LiveTimingHinweis As String)
            MyBase.New
            Me.Benutzername = Benutzername
            Me.passwort = passwort
            Me.Rennen_ID = Rennen_ID
            Me.RennNr = RennNr
            Me.LiveTimingHinweis = LiveTimingHinweis
        End Sub
    End Class
End Namespace
