' Declares the handler signature for the completion event of an asynchronous DohvatiRacune
' web-service call.
Option Strict On
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace SyneliaWDSLService
    
    ''' <summary>
    ''' Handlers get the object that raised the event as sender and the completion data in e.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub DohvatiRacuneCompletedEventHandler(ByVal sender As Object, ByVal e As DohvatiRacuneCompletedEventArgs)
    
End Namespace
