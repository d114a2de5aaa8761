' Groups the header part of an order into four arrays of sub-records: organisation, general,
' distributor and ATS records. Each array is written as repeated sibling elements named by its
' attribute, directly inside the OrderHeader element that Order produces. The class holds
' references only and does no checking of how many entries each array has.
Option Strict Off
Option Explicit On

Imports System

Namespace GalbelixXmlSchema
''' <summary>
''' This type carries no XmlRoot setting, unlike Order, so it normally appears only as an element
''' nested inside its parent.
''' </summary>
<Serializable(),  _
 System.Diagnostics.DebuggerStepThrough(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true)>  _
Public Class OrderOrderHeader
    Inherits Object

    Private orgInformationField() As OrderOrderHeaderOrgInformation

    Private generalField() As OrderOrderHeaderGeneral

    Private distributorDetailsField() As OrderOrderHeaderDistributorDetails

    Private aTSInformationField() As OrderOrderHeaderATSInformation

    ''' <summary>
    ''' The element name is given explicitly, so the property and element names can differ without
    ''' breaking existing XML. Three OrgInformation entries become three sibling OrgInformation
    ''' elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("OrgInformation", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property OrgInformation() As OrderOrderHeaderOrgInformation()
        Get
            Return Me.orgInformationField
        End Get
        Set(ByVal value As OrderOrderHeaderOrgInformation())
            Me.orgInformationField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("General", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property General() As OrderOrderHeaderGeneral()
        Get
            Return Me.generalField
        End Get
        Set(ByVal value As OrderOrderHeaderGeneral())
            Me.generalField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("DistributorDetails", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property DistributorDetails() As OrderOrderHeaderDistributorDetails()
        Get
            Return Me.distributorDetailsField
        End Get
        Set(ByVal value As OrderOrderHeaderDistributorDetails())
            Me.distributorDetailsField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("ATSInformation", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property ATSInformation() As OrderOrderHeaderATSInformation()
        Get
            Return Me.aTSInformationField
        End Get
        Set(ByVal value As OrderOrderHeaderATSInformation())
            Me.aTSInformationField = value
        End Set
    End Property
End Class

End Namespace
