' Declares the handler signature for the DohvatiRacuneCompleted event, through which the service
' client reports the result, error or cancellation of an asynchronous receipt download.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace SyneliaWDSLService
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub DohvatiRacuneCompletedEventHandler(ByVal sender As Object, ByVal e As DohvatiRacuneCompletedEventArgs)
End Namespace
