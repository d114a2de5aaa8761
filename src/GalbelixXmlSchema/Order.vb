' Models the root of an order document for XmlSerializer. A few scalar text elements sit beside
' arrays of header, line, shipping, tax and payment records. Header, line, shipping, payment and
' pick-list records appear as repeated sibling elements directly under the root, while tax records
' sit inside one wrapper element. Each array property is a simple reference holder, so callers
' build the arrays themselves before writing.
Option Strict Off
Option Explicit On

Imports System

Namespace GalbelixXmlSchema
''' <summary>
''' XmlRoot with an empty namespace makes Order usable as the document element. AnonymousType gives
''' it no named schema type.
''' </summary>
<Serializable(),  _
 System.Diagnostics.DebuggerStepThrough(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=false)>  _
Public Class Order
    Inherits Object

    Private optioField As String

    Private volumePointsField As String

    Private total_Earn_BaseField As String

    Private calculatedWeightField As String

    ''' <summary>
    ''' These arrays are stored by reference. A caller that modifies an array after assigning it
    ''' also modifies what this Order will serialize.
    ''' </summary>
    Private orderHeaderField() As OrderOrderHeader

    Private orderLineField() As OrderOrderLine

    Private shippingInstructionsField() As ShippingInstructions

    Private tax_BreakupsField() As OrderTax_BreakupsTax

    Private paymentDetailsField() As OrderPaymentDetails

    Private pickListField() As OrderPickList

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Optio() As String
        Get
            Return Me.optioField
        End Get
        Set(ByVal value As String)
            Me.optioField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property VolumePoints() As String
        Get
            Return Me.volumePointsField
        End Get
        Set(ByVal value As String)
            Me.volumePointsField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Total_Earn_Base() As String
        Get
            Return Me.total_Earn_BaseField
        End Get
        Set(ByVal value As String)
            Me.total_Earn_BaseField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property CalculatedWeight() As String
        Get
            Return Me.calculatedWeightField
        End Get
        Set(ByVal value As String)
            Me.calculatedWeightField = value
        End Set
    End Property

    ''' <summary>
    ''' With XmlElement on an array, each OrderOrderHeader becomes its own OrderHeader element
    ''' directly under Order, with no wrapper. Two headers produce two sibling OrderHeader elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("OrderHeader", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property OrderHeader() As OrderOrderHeader()
        Get
            Return Me.orderHeaderField
        End Get
        Set(ByVal value As OrderOrderHeader())
            Me.orderHeaderField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("OrderLine", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property OrderLine() As OrderOrderLine()
        Get
            Return Me.orderLineField
        End Get
        Set(ByVal value As OrderOrderLine())
            Me.orderLineField = value
        End Set
    End Property

    ''' <summary>
    ''' Unlike its siblings, this element gives no Form setting, so the serializer applies its
    ''' default qualification for it. Each array entry is written as a ShippingInstructions element
    ''' directly under Order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ShippingInstructions")> _
    Public Property ShippingInstructions() As ShippingInstructions()
        Get
            Return Me.shippingInstructionsField
        End Get
        Set(ByVal value As ShippingInstructions())
            Me.shippingInstructionsField = value
        End Set
    End Property

    ''' <summary>
    ''' XmlArray and XmlArrayItem place one Tax_Breakups wrapper element around one Tax child per
    ''' array entry. IsNullable False keeps Nothing entries from being written as nil elements.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Tax", GetType(OrderTax_BreakupsTax), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
    Public Property Tax_Breakups() As OrderTax_BreakupsTax()
        Get
            Return Me.tax_BreakupsField
        End Get
        Set(ByVal value As OrderTax_BreakupsTax())
            Me.tax_BreakupsField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("PaymentDetails", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property PaymentDetails() As OrderPaymentDetails()
        Get
            Return Me.paymentDetailsField
        End Get
        Set(ByVal value As OrderPaymentDetails())
            Me.paymentDetailsField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("PickList", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property PickList() As OrderPickList()
        Get
            Return Me.pickListField
        End Get
        Set(ByVal value As OrderPickList())
            Me.pickListField = value
        End Set
    End Property
End Class

End Namespace
