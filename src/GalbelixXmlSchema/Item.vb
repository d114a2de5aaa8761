' Holds one line item of an order document as a plain object that XmlSerializer fills from XML and
' writes back out. Each private field backs one public property, and each property maps to a child
' element named after it, with no namespace qualification. Every value is carried as text,
' including quantities, prices, tax rates, weights and flags, so nothing is parsed or checked here
' and any conversion is left to the code that reads the object. The class can also stand as the
' root element of its own document.
Option Strict Off
Option Explicit On

Imports System

Namespace GalbelixXmlSchema
''' <summary>
''' Serializable lets runtime serialization copy the private fields, and DebuggerStepThrough makes
''' the debugger step over the accessors. AnonymousType marks the class as having no named schema
''' type of its own. XmlRoot lets an Item be the document element, in the empty namespace and not
''' declared nillable.
''' </summary>
<Serializable(),  _
 System.Diagnostics.DebuggerStepThrough(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=false)>  _
Public Class Item
    Inherits Object

    ''' <summary>
    ''' Each field holds the element text exactly as read. A field stays Nothing when its element
    ''' was absent on read, and the serializer leaves a Nothing string out on write.
    ''' </summary>
    Private productCodeField As String

    Private stockingSKUField As String

    Private locationField As String

    Private productTypeField As String

    Private itemDescriptionField As String

    Private itemLocalDescriptionField As String

    Private uOMField As String

    Private item_Type_CodeField As String

    Private lot_NumberField As String

    ''' <summary>
    ''' QtyOrdered and QuantityOrdered further down are two separate elements with two separate
    ''' fields. Setting one never changes the other, so code that fills or reads an Item must use
    ''' the element name the document actually carries.
    ''' </summary>
    Private qtyOrderedField As String

    Private qtyReleasedField As String

    Private past_Qty_ReleasedField As String

    Private vat_Line_TaxField As String

    Private line_TaxField As String

    Private unitTaxField As String

    Private unitPriceField As String

    Private unitDiscField As String

    Private unitPHField As String

    Private unitFrField As String

    Private unitLogField As String

    Private unitOthField As String

    Private extendedPriceField As String

    Private discountAmtField As String

    Private discRetailField As String

    Private taxRate_1Field As String

    Private taxRate_2Field As String

    Private taxRate_3Field As String

    Private unitWeightField As String

    Private hazardous_Item_FlagField As String

    Private nonInventory_Item_FlagField As String

    Private volumnPointsField As String

    Private earnBaseField As String

    Private alchoholPercentField As String

    Private countryOfOriginField As String

    ''' <summary>
    ''' QuantityReleased, QuantityOrdered, Product_Type, Unit_Price and Extended_Price sit beside
    ''' the similarly named QtyReleased, QtyOrdered, ProductType, UnitPrice and ExtendedPrice
    ''' fields. Nothing here copies or reconciles values between the two members of each pair.
    ''' </summary>
    Private quantityReleasedField As String

    Private quantityOrderedField As String

    Private product_TypeField As String

    Private unit_PriceField As String

    Private extended_PriceField As String

    Private unit_Tax_RateField As String

    ''' <summary>
    ''' No element name is passed, so the element takes the property name, ProductCode, as every
    ''' property below does. Renaming a property therefore changes the XML it reads and writes.
    ''' Unqualified means the element is written without a namespace prefix.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property ProductCode() As String
        Get
            Return Me.productCodeField
        End Get
        Set(ByVal value As String)
            Me.productCodeField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property StockingSKU() As String
        Get
            Return Me.stockingSKUField
        End Get
        Set(ByVal value As String)
            Me.stockingSKUField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Location() As String
        Get
            Return Me.locationField
        End Get
        Set(ByVal value As String)
            Me.locationField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property ProductType() As String
        Get
            Return Me.productTypeField
        End Get
        Set(ByVal value As String)
            Me.productTypeField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property ItemDescription() As String
        Get
            Return Me.itemDescriptionField
        End Get
        Set(ByVal value As String)
            Me.itemDescriptionField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property ItemLocalDescription() As String
        Get
            Return Me.itemLocalDescriptionField
        End Get
        Set(ByVal value As String)
            Me.itemLocalDescriptionField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property UOM() As String
        Get
            Return Me.uOMField
        End Get
        Set(ByVal value As String)
            Me.uOMField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Item_Type_Code() As String
        Get
            Return Me.item_Type_CodeField
        End Get
        Set(ByVal value As String)
            Me.item_Type_CodeField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Lot_Number() As String
        Get
            Return Me.lot_NumberField
        End Get
        Set(ByVal value As String)
            Me.lot_NumberField = value
        End Set
    End Property

    ''' <summary>
    ''' The quantity is kept as a string. A value of 12 is written as the text 12, and text such as
    ''' 1,5 is read back unchanged, with no numeric check.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property QtyOrdered() As String
        Get
            Return Me.qtyOrderedField
        End Get
        Set(ByVal value As String)
            Me.qtyOrderedField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property QtyReleased() As String
        Get
            Return Me.qtyReleasedField
        End Get
        Set(ByVal value As String)
            Me.qtyReleasedField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Past_Qty_Released() As String
        Get
            Return Me.past_Qty_ReleasedField
        End Get
        Set(ByVal value As String)
            Me.past_Qty_ReleasedField = value
        End Set
    End Property

    ''' <summary>
    ''' Vat_Line_Tax and Line_Tax are independent elements, and nothing in the class computes one
    ''' from the other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Vat_Line_Tax() As String
        Get
            Return Me.vat_Line_TaxField
        End Get
        Set(ByVal value As String)
            Me.vat_Line_TaxField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Line_Tax() As String
        Get
            Return Me.line_TaxField
        End Get
        Set(ByVal value As String)
            Me.line_TaxField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property UnitTax() As String
        Get
            Return Me.unitTaxField
        End Get
        Set(ByVal value As String)
            Me.unitTaxField = value
        End Set
    End Property

    ''' <summary>
    ''' No arithmetic ties the price fields together. For example, UnitPrice 10 and QtyOrdered 3
    ''' with ExtendedPrice 25 round-trip unchanged, because ExtendedPrice is never derived here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property UnitPrice() As String
        Get
            Return Me.unitPriceField
        End Get
        Set(ByVal value As String)
            Me.unitPriceField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property UnitDisc() As String
        Get
            Return Me.unitDiscField
        End Get
        Set(ByVal value As String)
            Me.unitDiscField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property UnitPH() As String
        Get
            Return Me.unitPHField
        End Get
        Set(ByVal value As String)
            Me.unitPHField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property UnitFr() As String
        Get
            Return Me.unitFrField
        End Get
        Set(ByVal value As String)
            Me.unitFrField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property UnitLog() As String
        Get
            Return Me.unitLogField
        End Get
        Set(ByVal value As String)
            Me.unitLogField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property UnitOth() As String
        Get
            Return Me.unitOthField
        End Get
        Set(ByVal value As String)
            Me.unitOthField = value
        End Set
    End Property

    ''' <summary>
    ''' ExtendedPrice is stored text only, and it is not recalculated when UnitPrice, UnitDisc or
    ''' the quantity fields change.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property ExtendedPrice() As String
        Get
            Return Me.extendedPriceField
        End Get
        Set(ByVal value As String)
            Me.extendedPriceField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property DiscountAmt() As String
        Get
            Return Me.discountAmtField
        End Get
        Set(ByVal value As String)
            Me.discountAmtField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property DiscRetail() As String
        Get
            Return Me.discRetailField
        End Get
        Set(ByVal value As String)
            Me.discRetailField = value
        End Set
    End Property

    ''' <summary>
    ''' The three tax-rate slots are separate elements. Each is written only when its field is not
    ''' Nothing, so a document may carry any subset of them.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property TaxRate_1() As String
        Get
            Return Me.taxRate_1Field
        End Get
        Set(ByVal value As String)
            Me.taxRate_1Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property TaxRate_2() As String
        Get
            Return Me.taxRate_2Field
        End Get
        Set(ByVal value As String)
            Me.taxRate_2Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property TaxRate_3() As String
        Get
            Return Me.taxRate_3Field
        End Get
        Set(ByVal value As String)
            Me.taxRate_3Field = value
        End Set
    End Property

    ''' <summary>
    ''' The weight is kept as text with no unit attached, and whatever number format the document
    ''' uses passes through unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property UnitWeight() As String
        Get
            Return Me.unitWeightField
        End Get
        Set(ByVal value As String)
            Me.unitWeightField = value
        End Set
    End Property

    ''' <summary>
    ''' Flags are text too, so whatever marker the document uses is kept as written. The class never
    ''' turns it into a Boolean.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Hazardous_Item_Flag() As String
        Get
            Return Me.hazardous_Item_FlagField
        End Get
        Set(ByVal value As String)
            Me.hazardous_Item_FlagField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property NonInventory_Item_Flag() As String
        Get
            Return Me.nonInventory_Item_FlagField
        End Get
        Set(ByVal value As String)
            Me.nonInventory_Item_FlagField = value
        End Set
    End Property

    ''' <summary>
    ''' The element name follows the property spelling VolumnPoints exactly, so changing that
    ''' spelling would stop it matching documents that use this name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property VolumnPoints() As String
        Get
            Return Me.volumnPointsField
        End Get
        Set(ByVal value As String)
            Me.volumnPointsField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property EarnBase() As String
        Get
            Return Me.earnBaseField
        End Get
        Set(ByVal value As String)
            Me.earnBaseField = value
        End Set
    End Property

    ''' <summary>
    ''' The element name is AlchoholPercent as spelled here, and it must stay so to keep matching
    ''' existing XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property AlchoholPercent() As String
        Get
            Return Me.alchoholPercentField
        End Get
        Set(ByVal value As String)
            Me.alchoholPercentField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property CountryOfOrigin() As String
        Get
            Return Me.countryOfOriginField
        End Get
        Set(ByVal value As String)
            Me.countryOfOriginField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property QuantityReleased() As String
        Get
            Return Me.quantityReleasedField
        End Get
        Set(ByVal value As String)
            Me.quantityReleasedField = value
        End Set
    End Property

    ''' <summary>
    ''' This is read and written independently of QtyOrdered. A document may fill either one, both,
    ''' or neither.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property QuantityOrdered() As String
        Get
            Return Me.quantityOrderedField
        End Get
        Set(ByVal value As String)
            Me.quantityOrderedField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Product_Type() As String
        Get
            Return Me.product_TypeField
        End Get
        Set(ByVal value As String)
            Me.product_TypeField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Unit_Price() As String
        Get
            Return Me.unit_PriceField
        End Get
        Set(ByVal value As String)
            Me.unit_PriceField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Extended_Price() As String
        Get
            Return Me.extended_PriceField
        End Get
        Set(ByVal value As String)
            Me.extended_PriceField = value
        End Set
    End Property

    ''' <summary>
    ''' Unit_Tax_Rate is separate from TaxRate_1 to TaxRate_3 and UnitTax, and no value flows
    ''' between them.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Unit_Tax_Rate() As String
        Get
            Return Me.unit_Tax_RateField
        End Get
        Set(ByVal value As String)
            Me.unit_Tax_RateField = value
        End Set
    End Property
End Class
End Namespace
