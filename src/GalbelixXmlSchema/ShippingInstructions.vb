' Describes freight handling as a code with a description, plus any number of nested
' ShippingInstructions elements of the same type. Because the type contains an array of itself,
' the serializer follows the nesting to whatever depth the XML has. XmlRoot also lets a
' ShippingInstructions element be a document's root.
Option Strict Off
Option Explicit On

Imports System

Namespace GalbelixXmlSchema
''' <summary>
''' AnonymousType gives no named schema type. XmlRoot in the empty namespace, not nillable, allows
''' the type to be used as the document element.
''' </summary>
<Serializable(),  _
 System.Diagnostics.DebuggerStepThrough(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=false)>  _
Public Class ShippingInstructions
    Inherits Object

    Private freightCodeField As String

    Private freightCodeDescField As String

    Private shippingInstructions1Field() As ShippingInstructions

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property FreightCode() As String
        Get
            Return Me.freightCodeField
        End Get
        Set(ByVal value As String)
            Me.freightCodeField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property FreightCodeDesc() As String
        Get
            Return Me.freightCodeDescField
        End Get
        Set(ByVal value As String)
            Me.freightCodeDescField = value
        End Set
    End Property

    ''' <summary>
    ''' The attribute supplies the element name ShippingInstructions, so children are written under
    ''' that name even though the property is named ShippingInstructions1. Each entry may itself
    ''' hold further nested entries.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ShippingInstructions")> _
    Public Property ShippingInstructions1() As ShippingInstructions()
        Get
            Return Me.shippingInstructions1Field
        End Get
        Set(ByVal value As ShippingInstructions())
            Me.shippingInstructions1Field = value
        End Set
    End Property
End Class
End Namespace
