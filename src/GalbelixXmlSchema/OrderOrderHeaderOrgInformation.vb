' Holds the organisation block of an order header as plain text fields: name, address lines, town,
' region, country, postal code, phone, fax, and several registration and tax numbers.
' XmlSerializer maps each property to a child element of the same name, without namespace
' qualification, and nothing here validates formats or required fields. Instances live in the
' OrgInformation array of OrderOrderHeader.
Option Strict Off
Option Explicit On

Imports System

Namespace GalbelixXmlSchema

''' <summary>
''' AnonymousType means the type has no named schema type. There is no XmlRoot, so the type is read
''' and written as a nested element.
''' </summary>
<Serializable(),  _
 System.Diagnostics.DebuggerStepThrough(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true)>  _
Public Class OrderOrderHeaderOrgInformation
    Inherits Object

    ''' <summary>
    ''' Every field is a string that stays Nothing until it is set or read. Fields left Nothing are
    ''' omitted from the output, so an organisation record can be written with only some of its
    ''' elements.
    ''' </summary>
    Private orgNameField As String

    Private address1Field As String

    Private address2Field As String

    Private address3Field As String

    Private townCityField As String

    Private loc_Information14Field As String

    Private loc_Information15Field As String

    Private loc_Information16Field As String

    Private region1Field As String

    Private countryField As String

    Private postalCodeField As String

    Private phoneField As String

    Private faxField As String

    Private varRegistrationNoField As String

    Private cSTNumberField As String

    Private tINNumberField As String

    Private serviceTaxNumberField As String

    ''' <summary>
    ''' The element name comes from the property name, so renaming OrgName or any sibling property
    ''' changes the XML element it maps to.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property OrgName() As String
        Get
            Return Me.orgNameField
        End Get
        Set(ByVal value As String)
            Me.orgNameField = value
        End Set
    End Property

    ''' <summary>
    ''' The three address lines are independent elements. Nothing joins, trims or reorders them, so
    ''' they round-trip exactly as the document gives them.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Address1() As String
        Get
            Return Me.address1Field
        End Get
        Set(ByVal value As String)
            Me.address1Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Address2() As String
        Get
            Return Me.address2Field
        End Get
        Set(ByVal value As String)
            Me.address2Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Address3() As String
        Get
            Return Me.address3Field
        End Get
        Set(ByVal value As String)
            Me.address3Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property TownCity() As String
        Get
            Return Me.townCityField
        End Get
        Set(ByVal value As String)
            Me.townCityField = value
        End Set
    End Property

    ''' <summary>
    ''' The numbered names are kept exactly, digits included, because the element names must match
    ''' them. Loc_Information14 maps only to an element named Loc_Information14.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Loc_Information14() As String
        Get
            Return Me.loc_Information14Field
        End Get
        Set(ByVal value As String)
            Me.loc_Information14Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Loc_Information15() As String
        Get
            Return Me.loc_Information15Field
        End Get
        Set(ByVal value As String)
            Me.loc_Information15Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Loc_Information16() As String
        Get
            Return Me.loc_Information16Field
        End Get
        Set(ByVal value As String)
            Me.loc_Information16Field = value
        End Set
    End Property

    ''' <summary>
    ''' Region1 likewise maps to an element named Region1, with the digit included in the name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Region1() As String
        Get
            Return Me.region1Field
        End Get
        Set(ByVal value As String)
            Me.region1Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Country() As String
        Get
            Return Me.countryField
        End Get
        Set(ByVal value As String)
            Me.countryField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property PostalCode() As String
        Get
            Return Me.postalCodeField
        End Get
        Set(ByVal value As String)
            Me.postalCodeField = value
        End Set
    End Property

    ''' <summary>
    ''' Phone and Fax are text, so leading zeros, plus signs and spaces are kept as written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Phone() As String
        Get
            Return Me.phoneField
        End Get
        Set(ByVal value As String)
            Me.phoneField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Fax() As String
        Get
            Return Me.faxField
        End Get
        Set(ByVal value As String)
            Me.faxField = value
        End Set
    End Property

    ''' <summary>
    ''' Registration and tax identifiers are strings. A value such as 00123 keeps its leading zeros,
    ''' which a numeric type would drop.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property VarRegistrationNo() As String
        Get
            Return Me.varRegistrationNoField
        End Get
        Set(ByVal value As String)
            Me.varRegistrationNoField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property CSTNumber() As String
        Get
            Return Me.cSTNumberField
        End Get
        Set(ByVal value As String)
            Me.cSTNumberField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property TINNumber() As String
        Get
            Return Me.tINNumberField
        End Get
        Set(ByVal value As String)
            Me.tINNumberField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property ServiceTaxNumber() As String
        Get
            Return Me.serviceTaxNumberField
        End Get
        Set(ByVal value As String)
            Me.serviceTaxNumberField = value
        End Set
    End Property
End Class
End Namespace
