' Maps order XML onto plain objects for System.Xml.Serialization.XmlSerializer. Every scalar value
' is a private String field exposed through a property whose getter and setter pass the reference
' straight through. Each property's XmlElementAttribute makes it an unqualified child element
' named after the property. OrderOrderHeaderDistributorDetails ties several of these classes
' together by holding arrays of them, so one distributor node expands into repeated BillTo,
' ShipTo, Lineage and national-ID child nodes. No member parses, checks or trims anything: dates,
' times, amounts and identifiers keep exactly the text found in the XML, and any conversion falls
' to callers.
Option Strict Off
Option Explicit On

Namespace GalbelixXmlSchema
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
    Partial Public Class OrderOrderHeaderGeneral

        ''' <summary>
        ''' Backing store for OrderType. It stays Nothing until a setter runs or the serializer
        ''' meets an &lt;OrderType&gt; element. While it is Nothing the serializer writes no element
        ''' for it, so absence in the input round-trips as absence in the output.
        ''' </summary>
        Private orderTypeField As String

        Private orderNumberField As String

        ''' <summary>
        ''' Held apart from orderNumberField. Nothing in this class copies one into the other or
        ''' checks that the two numbers agree, so each must be set on its own.
        ''' </summary>
        Private hMSOrderNumberField As String

        ''' <summary>
        ''' Kept as text, so a value such as "05" survives a read and a write unchanged. No range
        ''' check is applied, and a non-numeric value is accepted without error.
        ''' </summary>
        Private orderMonthField As String

        Private nTSStatusField As String

        ''' <summary>
        ''' Stored independently of nTSStatusField. No lookup derives this text from the status
        ''' value, so changing NTSStatus leaves Meaning as it was unless a caller updates both.
        ''' </summary>
        Private meaningField As String

        ''' <summary>
        ''' Free text. On write the serializer escapes characters such as &lt; and &amp;, and on
        ''' read it unescapes them, so this field holds the plain characters rather than their XML
        ''' entity form.
        ''' </summary>
        Private noteField As String

        ''' <summary>
        ''' Date and time of the order live in two separate strings with no culture or format
        ''' applied. Combining them into a DateTime is left to the caller, and a malformed value
        ''' fails only at that conversion, not during deserialization.
        ''' </summary>
        Private orderDateField As String

        Private orderTimeField As String

        Private orderChannelField As String

        Private attribute16Field As String

        Private orderSubTypeField As String

        ''' <summary>
        ''' Held as text rather than a number, so "12.50" is neither rounded nor reformatted on its
        ''' way through the serializer. Any arithmetic needs an explicit conversion by the caller.
        ''' That conversion, not deserialization, is where a malformed or culture-specific amount
        ''' such as "12,50" would be misread or throw.
        ''' </summary>
        Private discountField As String

        ''' <summary>
        ''' String comparison treats "007" and "7" as different values even though they are equal as
        ''' integers, so keep the XML's padding when matching warehouse numbers.
        ''' </summary>
        Private warehouseNumberField As String

        Private warehouseDescriptionField As String

        Private orderEntryOperatorField As String

        Private invoiceDeliveryField As String

        Private commandField As String

        Private nTS_ACK_EmailAddressField As String

        Private vAT_CodeField As String

        ''' <summary>
        ''' A flag kept as a String, not a Boolean. Values like "Y", "1" or "true" are stored
        ''' exactly as sent and nothing here interprets them, so callers must agree on the accepted
        ''' spellings.
        ''' </summary>
        Private vAT_FlagField As String

        Private vAT_NumberField As String

        ''' <summary>
        ''' Held apart from cMInvoiceNumberField and authorizationNumberField; this class does not
        ''' cross-check the three numbers or require any of them.
        ''' </summary>
        Private factura_NumberField As String

        Private qRCEmailField As String

        Private authorizationNumberField As String

        ''' <summary>
        ''' NTS_Date, NTS_Time, LocalTime, LocalPrintDate and LocalPrintTime are five unrelated
        ''' strings. No time-zone shift or copying happens between them, so setting one leaves the
        ''' others untouched.
        ''' </summary>
        Private nTS_DateField As String

        Private nTS_TimeField As String

        Private localTimeField As String

        Private localPrintDateField As String

        Private localPrintTimeField As String

        Private paidDateField As String

        Private paidTimeField As String

        Private cMInvoiceNumberField As String

        Private dSMACNoField As String

        ''' <summary>
        ''' Separate from orderDateField. Nothing here falls back to the order date when no pricing
        ''' date was supplied, so a missing element leaves this Nothing.
        ''' </summary>
        Private pricingDateField As String

        Private sALES_CENTER_CHARGEField As String

        Private messageForDistField As String

        Private branchPrefixforRemitoField As String

        ''' <summary>
        ''' Form Unqualified makes the &lt;OrderType&gt; child carry no namespace prefix even when
        ''' its parent is namespace-qualified. With no ElementName given, the element name is the
        ''' property name itself, so renaming this property renames the XML element and breaks
        ''' existing documents.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property OrderType() As String
            Get
                ' Returns the stored reference directly with no default substituted, so readers
                ' must be ready for Nothing when the input had no <OrderType> element.
                Return Me.orderTypeField
            End Get
            Set(value As String)
                ' Accepts any string, Nothing included. An empty string is still written as an
                ' empty <OrderType /> element, whereas Nothing suppresses the element entirely.
                ' The two are therefore not interchangeable for consumers that test for the
                ' element's presence.
                Me.orderTypeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property OrderNumber() As String
            Get
                Return Me.orderNumberField
            End Get
            Set(value As String)
                Me.orderNumberField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property HMSOrderNumber() As String
            Get
                Return Me.hMSOrderNumberField
            End Get
            Set(value As String)
                Me.hMSOrderNumberField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property OrderMonth() As String
            Get
                Return Me.orderMonthField
            End Get
            Set(value As String)
                ' Under Option Strict Off, assigning a number here compiles and is converted to
                ' text. For example, 5 becomes "5", losing the leading zero that a value read from
                ' XML as "05" would have kept.
                Me.orderMonthField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property NTSStatus() As String
            Get
                Return Me.nTSStatusField
            End Get
            Set(value As String)
                Me.nTSStatusField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property Meaning() As String
            Get
                Return Me.meaningField
            End Get
            Set(value As String)
                Me.meaningField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property Note() As String
            Get
                Return Me.noteField
            End Get
            Set(value As String)
                ' Stores the value unmodified and imposes no length limit; the whole text becomes
                ' the element content when serialized.
                Me.noteField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property OrderDate() As String
            Get
                Return Me.orderDateField
            End Get
            Set(value As String)
                Me.orderDateField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property OrderTime() As String
            Get
                Return Me.orderTimeField
            End Get
            Set(value As String)
                Me.orderTimeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property OrderChannel() As String
            Get
                Return Me.orderChannelField
            End Get
            Set(value As String)
                Me.orderChannelField = value
            End Set
        End Property

        ''' <summary>
        ''' Despite its name this is an XML element, not an XML attribute. XmlElementAttribute maps
        ''' it to an &lt;Attribute16&gt; child element; switching to XmlAttributeAttribute would
        ''' move it onto the parent tag and change the document shape.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property Attribute16() As String
            Get
                Return Me.attribute16Field
            End Get
            Set(value As String)
                Me.attribute16Field = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property OrderSubType() As String
            Get
                Return Me.orderSubTypeField
            End Get
            Set(value As String)
                Me.orderSubTypeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property Discount() As String
            Get
                Return Me.discountField
            End Get
            Set(value As String)
                Me.discountField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property WarehouseNumber() As String
            Get
                Return Me.warehouseNumberField
            End Get
            Set(value As String)
                Me.warehouseNumberField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property WarehouseDescription() As String
            Get
                Return Me.warehouseDescriptionField
            End Get
            Set(value As String)
                Me.warehouseDescriptionField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property OrderEntryOperator() As String
            Get
                Return Me.orderEntryOperatorField
            End Get
            Set(value As String)
                Me.orderEntryOperatorField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property InvoiceDelivery() As String
            Get
                Return Me.invoiceDeliveryField
            End Get
            Set(value As String)
                Me.invoiceDeliveryField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property Command() As String
            Get
                Return Me.commandField
            End Get
            Set(value As String)
                Me.commandField = value
            End Set
        End Property

        ''' <summary>
        ''' The underscores carry straight into the element name, NTS_ACK_EmailAddress. XML names
        ''' are case sensitive, so an input element spelled NTS_Ack_EmailAddress would be skipped as
        ''' unknown and this property would stay Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property NTS_ACK_EmailAddress() As String
            Get
                Return Me.nTS_ACK_EmailAddressField
            End Get
            Set(value As String)
                Me.nTS_ACK_EmailAddressField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property VAT_Code() As String
            Get
                Return Me.vAT_CodeField
            End Get
            Set(value As String)
                Me.vAT_CodeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property VAT_Flag() As String
            Get
                Return Me.vAT_FlagField
            End Get
            Set(value As String)
                Me.vAT_FlagField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property VAT_Number() As String
            Get
                Return Me.vAT_NumberField
            End Get
            Set(value As String)
                Me.vAT_NumberField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property Factura_Number() As String
            Get
                Return Me.factura_NumberField
            End Get
            Set(value As String)
                Me.factura_NumberField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property QRCEmail() As String
            Get
                Return Me.qRCEmailField
            End Get
            Set(value As String)
                Me.qRCEmailField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property AuthorizationNumber() As String
            Get
                Return Me.authorizationNumberField
            End Get
            Set(value As String)
                Me.authorizationNumberField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property NTS_Date() As String
            Get
                Return Me.nTS_DateField
            End Get
            Set(value As String)
                Me.nTS_DateField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property NTS_Time() As String
            Get
                Return Me.nTS_TimeField
            End Get
            Set(value As String)
                Me.nTS_TimeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property LocalTime() As String
            Get
                Return Me.localTimeField
            End Get
            Set(value As String)
                Me.localTimeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property LocalPrintDate() As String
            Get
                Return Me.localPrintDateField
            End Get
            Set(value As String)
                Me.localPrintDateField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property LocalPrintTime() As String
            Get
                Return Me.localPrintTimeField
            End Get
            Set(value As String)
                Me.localPrintTimeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property PaidDate() As String
            Get
                Return Me.paidDateField
            End Get
            Set(value As String)
                Me.paidDateField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property PaidTime() As String
            Get
                Return Me.paidTimeField
            End Get
            Set(value As String)
                Me.paidTimeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property CMInvoiceNumber() As String
            Get
                Return Me.cMInvoiceNumberField
            End Get
            Set(value As String)
                Me.cMInvoiceNumberField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property DSMACNo() As String
            Get
                Return Me.dSMACNoField
            End Get
            Set(value As String)
                Me.dSMACNoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property PricingDate() As String
            Get
                Return Me.pricingDateField
            End Get
            Set(value As String)
                Me.pricingDateField = value
            End Set
        End Property

        ''' <summary>
        ''' The upper-case property name becomes the element name SALES_CENTER_CHARGE exactly. As
        ''' with Discount, the amount is text and any numeric use needs conversion by the caller.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property SALES_CENTER_CHARGE() As String
            Get
                Return Me.sALES_CENTER_CHARGEField
            End Get
            Set(value As String)
                Me.sALES_CENTER_CHARGEField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property MessageForDist() As String
            Get
                Return Me.messageForDistField
            End Get
            Set(value As String)
                Me.messageForDistField = value
            End Set
        End Property

        ''' <summary>
        ''' Declared last, so it is written as the last child of this group, because the serializer
        ''' emits elements in member declaration order. Moving a property changes the sequence a
        ''' schema-validating consumer may expect. The lowercase "for" is part of the element name
        ''' too.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property BranchPrefixforRemito() As String
            Get
                Return Me.branchPrefixforRemitoField
            End Get
            Set(value As String)
                Me.branchPrefixforRemitoField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
    Partial Public Class OrderOrderHeaderDistributorDetails

        ''' <summary>
        ''' The Serializable attribute lets field-based formatters save these private fields by
        ''' name, separately from the XML mapping, which uses property names. Renaming a field
        ''' therefore affects that kind of saved data but not the XML.
        ''' </summary>
        Private dSIDField As String

        Private dSNameField As String

        Private dSLocalNameField As String

        ''' <summary>
        ''' Type code kept as text; this class does not restrict it to any set of values.
        ''' </summary>
        Private dist_TypeField As String

        Private corporateDistributorNameField As String

        ''' <summary>
        ''' DSName, DSLocalName, DSCompanyName and CorporateDistributorName are stored independently
        ''' and none is derived from another, so a caller wanting a fallback name must choose among
        ''' them itself.
        ''' </summary>
        Private dSCompanyNameField As String

        Private tinTypeField As String

        Private tinLinesField As String

        ''' <summary>
        ''' Stored as sent; the address format is not checked here, so an empty or malformed value
        ''' passes through deserialization untouched.
        ''' </summary>
        Private primary_EmailAddressField As String

        ''' <summary>
        ''' An array, so a distributor node can carry several bill-to entries. Arrays are fixed
        ''' length: adding an entry means building a larger array, for example with ReDim Preserve
        ''' on a copy, and assigning it back through BillTo.
        ''' </summary>
        Private billToField() As OrderOrderHeaderDistributorDetailsBillTo

        ''' <summary>
        ''' Ship-to entries are held in a separate array from bill-to entries, and no index pairs a
        ''' ShipTo with the BillTo at the same position.
        ''' </summary>
        Private shipToField() As OrderOrderHeaderDistributorDetailsShipTo

        ''' <summary>
        ''' Each Lineage item bundles two parallel name groups. Several items may appear, and their
        ''' order in this array follows the order of the elements in the XML.
        ''' </summary>
        Private lineageField() As OrderOrderHeaderDistributorDetailsLineage

        ''' <summary>
        ''' Each NationalIDs item has its own five code and value slots, so more than five
        ''' identifiers can be carried by adding items to this array.
        ''' </summary>
        Private nationalIDsField() As OrderOrderHeaderDistributorDetailsNationalIDs

        Private qSNationalIDsField() As OrderOrderHeaderDistributorDetailsQSNationalIDs

        Private fQSNationalIDsField() As OrderOrderHeaderDistributorDetailsFQSNationalIDs

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property DSID() As String
            Get
                ' DSID comes back exactly as read, so compare it as a string to keep padding and
                ' letter case significant.
                Return Me.dSIDField
            End Get
            Set(value As String)
                Me.dSIDField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property DSName() As String
            Get
                Return Me.dSNameField
            End Get
            Set(value As String)
                Me.dSNameField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property DSLocalName() As String
            Get
                Return Me.dSLocalNameField
            End Get
            Set(value As String)
                Me.dSLocalNameField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property Dist_Type() As String
            Get
                Return Me.dist_TypeField
            End Get
            Set(value As String)
                Me.dist_TypeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property CorporateDistributorName() As String
            Get
                Return Me.corporateDistributorNameField
            End Get
            Set(value As String)
                Me.corporateDistributorNameField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property DSCompanyName() As String
            Get
                Return Me.dSCompanyNameField
            End Get
            Set(value As String)
                Me.dSCompanyNameField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property TinType() As String
            Get
                Return Me.tinTypeField
            End Get
            Set(value As String)
                Me.tinTypeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property TinLines() As String
            Get
                Return Me.tinLinesField
            End Get
            Set(value As String)
                Me.tinLinesField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property Primary_EmailAddress() As String
            Get
                Return Me.primary_EmailAddressField
            End Get
            Set(value As String)
                Me.primary_EmailAddressField = value
            End Set
        End Property

        ''' <summary>
        ''' Naming the element on an array property makes the array flat: each item is a sibling
        ''' &lt;BillTo&gt; element directly under the distributor node, with no wrapper element. On
        ''' read, every &lt;BillTo&gt; found is collected here; for example, two &lt;BillTo&gt;
        ''' siblings yield an array of length 2 with items in document order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("BillTo", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property BillTo() As OrderOrderHeaderDistributorDetailsBillTo()
            Get
                ' Hands out the array itself rather than a copy, so changing an element of the
                ' returned array changes this object's contents too.
                Return Me.billToField
            End Get
            Set(value As OrderOrderHeaderDistributorDetailsBillTo())
                ' Keeps the caller's array reference, so later edits through the caller's variable
                ' show up here. Assigning Nothing drops every <BillTo> element from serialized
                ' output.
                Me.billToField = value
            End Set
        End Property

        ''' <summary>
        ''' Same flat mapping as BillTo: each item becomes a sibling &lt;ShipTo&gt; element. An item
        ''' whose fields are all Nothing still writes an empty &lt;ShipTo /&gt; element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ShipTo", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property ShipTo() As OrderOrderHeaderDistributorDetailsShipTo()
            Get
                Return Me.shipToField
            End Get
            Set(value As OrderOrderHeaderDistributorDetailsShipTo())
                Me.shipToField = value
            End Set
        End Property

        ''' <summary>
        ''' Lineage items are written as repeated &lt;Lineage&gt; siblings; an empty array writes
        ''' none, the same as Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Lineage", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property Lineage() As OrderOrderHeaderDistributorDetailsLineage()
            Get
                Return Me.lineageField
            End Get
            Set(value As OrderOrderHeaderDistributorDetailsLineage())
                Me.lineageField = value
            End Set
        End Property

        ''' <summary>
        ''' Each &lt;NationalIDs&gt; sibling becomes one array item, so a document carrying two such
        ''' elements gives two items of five slots each.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("NationalIDs", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property NationalIDs() As OrderOrderHeaderDistributorDetailsNationalIDs()
            Get
                Return Me.nationalIDsField
            End Get
            Set(value As OrderOrderHeaderDistributorDetailsNationalIDs())
                Me.nationalIDsField = value
            End Set
        End Property

        ''' <summary>
        ''' The explicit element name matches the property name, QSNationalIDs, and the items are
        ''' again flat siblings under the distributor node.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("QSNationalIDs", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property QSNationalIDs() As OrderOrderHeaderDistributorDetailsQSNationalIDs()
            Get
                Return Me.qSNationalIDsField
            End Get
            Set(value As OrderOrderHeaderDistributorDetailsQSNationalIDs())
                Me.qSNationalIDsField = value
            End Set
        End Property

        ''' <summary>
        ''' FQSNationalIDs entries form their own flat list, kept apart from QSNationalIDs and
        ''' NationalIDs; nothing here merges the three lists.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("FQSNationalIDs", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property FQSNationalIDs() As OrderOrderHeaderDistributorDetailsFQSNationalIDs()
            Get
                Return Me.fQSNationalIDsField
            End Get
            Set(value As OrderOrderHeaderDistributorDetailsFQSNationalIDs())
                Me.fQSNationalIDsField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
    Partial Public Class OrderOrderHeaderDistributorDetailsBillTo

        ''' <summary>
        ''' Whole name of the bill-to party, kept apart from the split last, middle and first names
        ''' below. Nothing builds one from the others, so they can disagree if only one is updated.
        ''' </summary>
        Private nameField As String

        Private dSLastNameField As String

        Private dSMiddleNameField As String

        Private dSFirstNameField As String

        Private address1Field As String

        Private address2Field As String

        Private address3Field As String

        Private zipcodeField As String

        ''' <summary>
        ''' BillTo names this element State, while ShipTo uses ShipToState. Copying a bill-to
        ''' address into a ship-to entry therefore needs State mapped to ShipToState explicitly, and
        ''' the XML element names differ in the same way.
        ''' </summary>
        Private stateField As String

        Private cityField As String

        Private countyField As String

        ''' <summary>
        ''' A single-string address kept alongside Address1, Address2 and Address3. The class does
        ''' not compose it from those lines, so callers decide which form to read.
        ''' </summary>
        Private billToAddressField As String

        Private countryField As String

        Private phoneField As String

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set(value As String)
                Me.nameField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property DSLastName() As String
            Get
                Return Me.dSLastNameField
            End Get
            Set(value As String)
                Me.dSLastNameField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property DSMiddleName() As String
            Get
                Return Me.dSMiddleNameField
            End Get
            Set(value As String)
                ' A missing middle name can be Nothing or an empty string. The first omits the
                ' element, while the second writes <DSMiddleName />.
                Me.dSMiddleNameField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property DSFirstName() As String
            Get
                Return Me.dSFirstNameField
            End Get
            Set(value As String)
                Me.dSFirstNameField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property Address1() As String
            Get
                Return Me.address1Field
            End Get
            Set(value As String)
                Me.address1Field = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property Address2() As String
            Get
                Return Me.address2Field
            End Get
            Set(value As String)
                Me.address2Field = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property Address3() As String
            Get
                Return Me.address3Field
            End Get
            Set(value As String)
                Me.address3Field = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property Zipcode() As String
            Get
                ' Postal codes stay text, so leading zeros and letters in the code are preserved
                ' exactly as sent.
                Return Me.zipcodeField
            End Get
            Set(value As String)
                Me.zipcodeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property State() As String
            Get
                Return Me.stateField
            End Get
            Set(value As String)
                Me.stateField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property City() As String
            Get
                Return Me.cityField
            End Get
            Set(value As String)
                Me.cityField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property County() As String
            Get
                Return Me.countyField
            End Get
            Set(value As String)
                Me.countyField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property BillToAddress() As String
            Get
                Return Me.billToAddressField
            End Get
            Set(value As String)
                Me.billToAddressField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property Country() As String
            Get
                Return Me.countryField
            End Get
            Set(value As String)
                Me.countryField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property Phone() As String
            Get
                Return Me.phoneField
            End Get
            Set(value As String)
                Me.phoneField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
    Partial Public Class OrderOrderHeaderDistributorDetailsShipTo

        ''' <summary>
        ''' Unlike BillTo, ShipTo has no split last, middle or first name parts, so this one string
        ''' is the only name it carries.
        ''' </summary>
        Private nameField As String

        Private address1Field As String

        Private address2Field As String

        Private address3Field As String

        ''' <summary>
        ''' Element name is ShipToState, so an input element named State under &lt;ShipTo&gt; does
        ''' not bind here and is skipped as unknown.
        ''' </summary>
        Private shipToStateField As String

        Private cityField As String

        Private zipcodeField As String

        Private countyField As String

        ''' <summary>
        ''' Relates to Address1 through Address3 the same way BillToAddress does in BillTo: kept
        ''' separately and not derived here.
        ''' </summary>
        Private shipToAddressField As String

        Private countryField As String

        Private phoneField As String

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set(value As String)
                Me.nameField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property Address1() As String
            Get
                Return Me.address1Field
            End Get
            Set(value As String)
                Me.address1Field = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property Address2() As String
            Get
                Return Me.address2Field
            End Get
            Set(value As String)
                Me.address2Field = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property Address3() As String
            Get
                Return Me.address3Field
            End Get
            Set(value As String)
                Me.address3Field = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property ShipToState() As String
            Get
                Return Me.shipToStateField
            End Get
            Set(value As String)
                Me.shipToStateField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property City() As String
            Get
                Return Me.cityField
            End Get
            Set(value As String)
                Me.cityField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property Zipcode() As String
            Get
                Return Me.zipcodeField
            End Get
            Set(value As String)
                Me.zipcodeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property County() As String
            Get
                Return Me.countyField
            End Get
            Set(value As String)
                Me.countyField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property ShipToAddress() As String
            Get
                Return Me.shipToAddressField
            End Get
            Set(value As String)
                Me.shipToAddressField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property Country() As String
            Get
                Return Me.countryField
            End Get
            Set(value As String)
                Me.countryField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property Phone() As String
            Get
                Return Me.phoneField
            End Get
            Set(value As String)
                Me.phoneField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
    Partial Public Class OrderOrderHeaderDistributorDetailsLineage

        ''' <summary>
        ''' Two parallel groups of six strings, one prefixed FQS and one QS, each with a full name,
        ''' a local-name form, split last, middle and first parts, and an ID. No member links the
        ''' groups or derives the full name from its parts, so updating one part leaves the rest as
        ''' they were.
        ''' </summary>
        Private fQSNameField As String

        Private fQSLocalNameField As String

        Private fQSLastNameField As String

        Private fQSMiddleNameField As String

        Private fQSFirstNameField As String

        ''' <summary>
        ''' This ID closes the first group. Because of declaration order, the serializer writes all
        ''' six FQS elements before any QS element.
        ''' </summary>
        Private fQSIDField As String

        Private qSNameField As String

        Private qSLocalNameField As String

        Private qSLastNameField As String

        Private qSMiddleNameField As String

        Private qSFirstNameField As String

        ''' <summary>
        ''' Last member, so &lt;QSID&gt; is the final child written inside each &lt;Lineage&gt;
        ''' element.
        ''' </summary>
        Private qSIDField As String

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property FQSName() As String
            Get
                Return Me.fQSNameField
            End Get
            Set(value As String)
                Me.fQSNameField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property FQSLocalName() As String
            Get
                Return Me.fQSLocalNameField
            End Get
            Set(value As String)
                Me.fQSLocalNameField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property FQSLastName() As String
            Get
                Return Me.fQSLastNameField
            End Get
            Set(value As String)
                Me.fQSLastNameField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property FQSMiddleName() As String
            Get
                Return Me.fQSMiddleNameField
            End Get
            Set(value As String)
                Me.fQSMiddleNameField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property FQSFirstName() As String
            Get
                Return Me.fQSFirstNameField
            End Get
            Set(value As String)
                Me.fQSFirstNameField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property FQSID() As String
            Get
                Return Me.fQSIDField
            End Get
            Set(value As String)
                Me.fQSIDField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property QSName() As String
            Get
                Return Me.qSNameField
            End Get
            Set(value As String)
                Me.qSNameField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property QSLocalName() As String
            Get
                Return Me.qSLocalNameField
            End Get
            Set(value As String)
                ' The local-name form is a separate value; it is not transliterated or copied from
                ' QSName.
                Me.qSLocalNameField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property QSLastName() As String
            Get
                Return Me.qSLastNameField
            End Get
            Set(value As String)
                Me.qSLastNameField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property QSMiddleName() As String
            Get
                Return Me.qSMiddleNameField
            End Get
            Set(value As String)
                Me.qSMiddleNameField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property QSFirstName() As String
            Get
                Return Me.qSFirstNameField
            End Get
            Set(value As String)
                Me.qSFirstNameField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property QSID() As String
            Get
                Return Me.qSIDField
            End Get
            Set(value As String)
                Me.qSIDField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
    Partial Public Class OrderOrderHeaderDistributorDetailsNationalIDs

        ''' <summary>
        ''' Five positional code/value pairs: NationalID_Code1 goes with NationalID1, and so on up
        ''' to 5. Nothing enforces that a code is set whenever its ID is, and there is no sixth
        ''' pair, so further identifiers need another NationalIDs item in the distributor's array.
        ''' </summary>
        Private nationalID_Code1Field As String

        Private nationalID1Field As String

        Private nationalID_Code2Field As String

        Private nationalID2Field As String

        Private nationalID_Code3Field As String

        Private nationalID3Field As String

        Private nationalID_Code4Field As String

        Private nationalID4Field As String

        Private nationalID_Code5Field As String

        ''' <summary>
        ''' The fifth and last pair ends here. Unused pairs can stay Nothing and are then omitted
        ''' from the written element rather than written empty.
        ''' </summary>
        Private nationalID5Field As String

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property NationalID_Code1() As String
            Get
                Return Me.nationalID_Code1Field
            End Get
            Set(value As String)
                ' Stores the code without checking it against NationalID1, so a pair can be half
                ' filled; a reader should test both members of a pair before using it.
                Me.nationalID_Code1Field = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property NationalID1() As String
            Get
                Return Me.nationalID1Field
            End Get
            Set(value As String)
                Me.nationalID1Field = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property NationalID_Code2() As String
            Get
                Return Me.nationalID_Code2Field
            End Get
            Set(value As String)
                Me.nationalID_Code2Field = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property NationalID2() As String
            Get
                Return Me.nationalID2Field
            End Get
            Set(value As String)
                Me.nationalID2Field = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property NationalID_Code3() As String
            Get
                Return Me.nationalID_Code3Field
            End Get
            Set(value As String)
                Me.nationalID_Code3Field = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property NationalID3() As String
            Get
                Return Me.nationalID3Field
            End Get
            Set(value As String)
                Me.nationalID3Field = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property NationalID_Code4() As String
            Get
                Return Me.nationalID_Code4Field
            End Get
            Set(value As String)
                Me.nationalID_Code4Field = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property NationalID4() As String
            Get
                Return Me.nationalID4Field
            End Get
            Set(value As String)
                Me.nationalID4Field = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property NationalID_Code5() As String
            Get
                Return Me.nationalID_Code5Field
            End Get
            Set(value As String)
                Me.nationalID_Code5Field = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property NationalID5() As String
            Get
                Return Me.nationalID5Field
            End Get
            Set(value As String)
                ' Setting a value here does not shift or clear the other pairs; each slot is
                ' written only when its own field is not Nothing.
                Me.nationalID5Field = value
            End Set
        End Property
    End Class
End Namespace
