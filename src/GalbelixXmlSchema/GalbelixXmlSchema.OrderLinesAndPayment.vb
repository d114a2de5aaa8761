' Defines plain data classes that XmlSerializer maps to and from the elements of an order XML
' document: distributor national-ID slots, ATS header details, order lines, tax break-ups, payment
' pricing and references, and a pick list. Each class only pairs private backing fields with
' public read/write properties and has no logic, validation or calculations. Data flows one way
' through the serializer, which fills the properties on read and walks them to write elements on
' write. NewDataSet is the only class marked as an XML root, and its Items array holds the
' top-level Order, Item and ShippingInstructions elements. Every scalar value, amounts and dates
' included, is kept as a String, so any parsing or arithmetic happens in the calling code.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace GalbelixXmlSchema
    
    ''' <summary>
    ''' The attributes shared by every class here mark it as produced by the xsd tool, so hand edits
    ''' are lost if the classes are regenerated. Serializable lets field-based runtime serialization
    ''' copy the private fields. DebuggerStepThrough makes the debugger step over the trivial
    ''' accessors. DesignerCategory("code") opens the file in code view. AnonymousType:=true tells
    ''' XmlSerializer the matching schema type has no name of its own. This class holds up to five
    ''' national-ID entries, each a code element followed by a value element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true)>  _
    Public Class OrderOrderHeaderDistributorDetailsQSNationalIDs
        
        ''' <summary>
        ''' The five code/value pairs are fixed slots rather than an array, so a sixth ID cannot be
        ''' stored without a new pair. Nothing links a code to its value, and a caller can fill
        ''' QSNationalID1 while leaving QSNationalID_Code1 as Nothing.
        ''' </summary>
        Private qSNationalID_Code1Field As String
        
        Private qSNationalID1Field As String
        
        Private qSNationalID_Code2Field As String
        
        Private qSNationalID2Field As String
        
        Private qSNationalID_Code3Field As String
        
        Private qSNationalID3Field As String
        
        Private qSNationalID_Code4Field As String
        
        Private qSNationalID4Field As String
        
        Private qSNationalID_Code5Field As String
        
        Private qSNationalID5Field As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property QSNationalID_Code1() As String
            Get
                ' Returns the stored string unchanged. After deserialization it is Nothing when
                ' the input had no QSNationalID_Code1 element.
                Return Me.qSNationalID_Code1Field
            End Get
            Set
                ' Stores the value with no trimming or validation. If it is left as Nothing,
                ' XmlSerializer omits the element on output instead of writing an empty one.
                Me.qSNationalID_Code1Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property QSNationalID1() As String
            Get
                ' Form:=Unqualified on each property makes the element be written and matched
                ' without a namespace qualification, so input elements must also be unqualified to
                ' bind.
                Return Me.qSNationalID1Field
            End Get
            Set
                Me.qSNationalID1Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property QSNationalID_Code2() As String
            Get
                ' The second pair follows the same pattern as the first; the numeric suffix is the
                ' only thing that tells the slots apart.
                Return Me.qSNationalID_Code2Field
            End Get
            Set
                Me.qSNationalID_Code2Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property QSNationalID2() As String
            Get
                ' Holds the ID value belonging to QSNationalID_Code2. Both strings pass through as
                ' plain text, so leading zeros or mixed letters are kept exactly as read.
                Return Me.qSNationalID2Field
            End Get
            Set
                Me.qSNationalID2Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property QSNationalID_Code3() As String
            Get
                ' The property declaration order decides the order in which the serializer writes
                ' these elements, so reordering the properties can change the order of the output
                ' document.
                Return Me.qSNationalID_Code3Field
            End Get
            Set
                Me.qSNationalID_Code3Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property QSNationalID3() As String
            Get
                Return Me.qSNationalID3Field
            End Get
            Set
                Me.qSNationalID3Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property QSNationalID_Code4() As String
            Get
                Return Me.qSNationalID_Code4Field
            End Get
            Set
                Me.qSNationalID_Code4Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property QSNationalID4() As String
            Get
                Return Me.qSNationalID4Field
            End Get
            Set
                ' An empty fourth slot costs nothing in the output, because a Nothing string
                ' produces no element.
                Me.qSNationalID4Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property QSNationalID_Code5() As String
            Get
                Return Me.qSNationalID_Code5Field
            End Get
            Set
                Me.qSNationalID_Code5Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property QSNationalID5() As String
            Get
                ' The fifth pair is the last available slot.
                Return Me.qSNationalID5Field
            End Get
            Set
                Me.qSNationalID5Field = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true)>  _
    Public Class OrderOrderHeaderDistributorDetailsFQSNationalIDs
        
        ''' <summary>
        ''' This class has the same ten-slot layout as the QS class above, but every element name
        ''' carries an F prefix. The two classes are separate types, so an instance of one cannot be
        ''' assigned where the other is expected, and input elements bind only to the class whose
        ''' names they match.
        ''' </summary>
        Private fQSNationalID_Code1Field As String
        
        Private fQSNationalID1Field As String
        
        Private fQSNationalID_Code2Field As String
        
        Private fQSNationalID2Field As String
        
        Private fQSNationalID_Code3Field As String
        
        Private fQSNationalID3Field As String
        
        Private fQSNationalID_Code4Field As String
        
        Private fQSNationalID4Field As String
        
        Private fQSNationalID_Code5Field As String
        
        Private fQSNationalID5Field As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property FQSNationalID_Code1() As String
            Get
                ' Returns the raw code text. Nothing here checks that it comes from a known set of
                ' codes.
                Return Me.fQSNationalID_Code1Field
            End Get
            Set
                Me.fQSNationalID_Code1Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property FQSNationalID1() As String
            Get
                Return Me.fQSNationalID1Field
            End Get
            Set
                ' Stores the ID value for the first F slot by reference; strings are immutable, so
                ' later changes to the caller's variable do not affect it.
                Me.fQSNationalID1Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property FQSNationalID_Code2() As String
            Get
                Return Me.fQSNationalID_Code2Field
            End Get
            Set
                Me.fQSNationalID_Code2Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property FQSNationalID2() As String
            Get
                Return Me.fQSNationalID2Field
            End Get
            Set
                ' The setters accept any string, including one that does not fit the element's
                ' schema type. The serializer writes such text as given.
                Me.fQSNationalID2Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property FQSNationalID_Code3() As String
            Get
                Return Me.fQSNationalID_Code3Field
            End Get
            Set
                Me.fQSNationalID_Code3Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property FQSNationalID3() As String
            Get
                Return Me.fQSNationalID3Field
            End Get
            Set
                Me.fQSNationalID3Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property FQSNationalID_Code4() As String
            Get
                Return Me.fQSNationalID_Code4Field
            End Get
            Set
                Me.fQSNationalID_Code4Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property FQSNationalID4() As String
            Get
                Return Me.fQSNationalID4Field
            End Get
            Set
                Me.fQSNationalID4Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property FQSNationalID_Code5() As String
            Get
                Return Me.fQSNationalID_Code5Field
            End Get
            Set
                Me.fQSNationalID_Code5Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property FQSNationalID5() As String
            Get
                Return Me.fQSNationalID5Field
            End Get
            Set
                ' The fifth F slot is the last one; the serializer drops any extra repeated
                ' elements for which no property exists.
                Me.fQSNationalID5Field = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true)>  _
    Public Class OrderOrderHeaderATSInformation
        
        ''' <summary>
        ''' All five ATS fields are strings. OriginalOrderDate is therefore not parsed: a date
        ''' round-trips in whatever format it was read, and sorting or comparing these values is
        ''' textual unless the caller parses them first.
        ''' </summary>
        Private originalOrderNoField As String
        
        Private originalOrderDateField As String
        
        Private orderCodeField As String
        
        Private requestedByField As String
        
        Private approvedByField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property OriginalOrderNo() As String
            Get
                ' Returns the order number as text, so a value such as 000123 keeps its leading
                ' zeros where a numeric type would drop them.
                Return Me.originalOrderNoField
            End Get
            Set
                Me.originalOrderNoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property OriginalOrderDate() As String
            Get
                ' No DateTime conversion takes place here. A malformed date is stored without
                ' error, and any failure shows up only where other code parses it.
                Return Me.originalOrderDateField
            End Get
            Set
                Me.originalOrderDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property OrderCode() As String
            Get
                Return Me.orderCodeField
            End Get
            Set
                Me.orderCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property RequestedBy() As String
            Get
                ' RequestedBy and ApprovedBy are independent strings. Nothing enforces that an
                ' approver is present when a requester is, or that the two differ.
                Return Me.requestedByField
            End Get
            Set
                Me.requestedByField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ApprovedBy() As String
            Get
                Return Me.approvedByField
            End Get
            Set
                Me.approvedByField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true)>  _
    Public Class OrderOrderLine
        
        ''' <summary>
        ''' NumberOfOrderLines is stored text and is never computed from the Item array. Assigning
        ''' three items leaves this property as it was, so the two can disagree unless the caller
        ''' updates both.
        ''' </summary>
        Private numberOfOrderLinesField As String
        
        ''' <summary>
        ''' Holds the line items. The declaration has no Form setting, unlike the scalar properties,
        ''' so the serializer's default namespace handling applies to these elements.
        ''' </summary>
        Private itemField() As Item
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property NumberOfOrderLines() As String
            Get
                Return Me.numberOfOrderLinesField
            End Get
            Set
                Me.numberOfOrderLinesField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Item")>  _
        Public Property Item() As Item()
            Get
                ' Returns the stored array itself, not a copy, so writing to an element of the
                ' returned array changes this object's data.
                Return Me.itemField
            End Get
            Set
                ' Keeps a reference to the caller's array. Later changes the caller makes to that
                ' array are visible here and in any serialized output.
                Me.itemField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true)>  _
    Public Class OrderTax_BreakupsTax
        
        ''' <summary>
        ''' Each tax break-up entry is a set of totals held as strings. None of the values is
        ''' derived from the others, and nothing here checks that they add up.
        ''' </summary>
        Private tax_RateField As String
        
        Private india_Service_Tax_RateField As String
        
        Private total_RetailField As String
        
        Private total_DiscountField As String
        
        Private total_Discounted_RetailField As String
        
        Private total_Due_Before_TaxField As String
        
        Private total_TaxField As String
        
        Private total_DueField As String
        
        Private total_LogisticsField As String
        
        Private total_PHField As String
        
        Private total_FreightField As String
        
        Private total_OtherField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Tax_Rate() As String
            Get
                ' Tax_Rate is text, so whether it reads as 18 or 0.18 depends only on what the
                ' producer wrote, and callers must parse it themselves.
                Return Me.tax_RateField
            End Get
            Set
                Me.tax_RateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property India_Service_Tax_Rate() As String
            Get
                ' Kept as a separate rate string next to Tax_Rate. The two are never combined
                ' here.
                Return Me.india_Service_Tax_RateField
            End Get
            Set
                Me.india_Service_Tax_RateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Total_Retail() As String
            Get
                Return Me.total_RetailField
            End Get
            Set
                Me.total_RetailField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Total_Discount() As String
            Get
                Return Me.total_DiscountField
            End Get
            Set
                Me.total_DiscountField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Total_Discounted_Retail() As String
            Get
                ' Total_Discounted_Retail is stored, not computed. With Total_Retail "1000.00" and
                ' Total_Discount "100.00", nothing sets this to "900.00"; it holds whatever was
                ' read or assigned.
                Return Me.total_Discounted_RetailField
            End Get
            Set
                Me.total_Discounted_RetailField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Total_Due_Before_Tax() As String
            Get
                ' Total_Due_Before_Tax and Total_Tax are stored side by side with Total_Due. With
                ' "100.00" and "18.00" no code checks that Total_Due equals "118.00".
                Return Me.total_Due_Before_TaxField
            End Get
            Set
                Me.total_Due_Before_TaxField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Total_Tax() As String
            Get
                Return Me.total_TaxField
            End Get
            Set
                Me.total_TaxField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Total_Due() As String
            Get
                ' Total_Due round-trips as text, so culture-specific separators such as a comma
                ' decimal survive unchanged until a caller tries to parse them.
                Return Me.total_DueField
            End Get
            Set
                Me.total_DueField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Total_Logistics() As String
            Get
                ' The charge totals that follow (logistics, PH, freight, other) are further
                ' independent strings with no link to the amounts above.
                Return Me.total_LogisticsField
            End Get
            Set
                Me.total_LogisticsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Total_PH() As String
            Get
                Return Me.total_PHField
            End Get
            Set
                Me.total_PHField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Total_Freight() As String
            Get
                Return Me.total_FreightField
            End Get
            Set
                Me.total_FreightField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Total_Other() As String
            Get
                Return Me.total_OtherField
            End Get
            Set
                Me.total_OtherField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true)>  _
    Public Class OrderPaymentDetails
        
        ''' <summary>
        ''' Payment details hold two repeated groups. Each OrderPricing element in the input becomes
        ''' one entry of this array, in document order.
        ''' </summary>
        Private orderPricingField() As OrderPaymentDetailsOrderPricing
        
        ''' <summary>
        ''' Each PaymentReference element becomes one array entry, so an order paid by card and by
        ''' voucher would carry two entries. The array length is the only count of payments kept
        ''' here.
        ''' </summary>
        Private paymentReferenceField() As OrderPaymentDetailsPaymentReference
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("OrderPricing", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property OrderPricing() As OrderPaymentDetailsOrderPricing()
            Get
                ' Returns Nothing when the input had no OrderPricing element. Callers that loop
                ' over it need a Nothing check first.
                Return Me.orderPricingField
            End Get
            Set
                Me.orderPricingField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("PaymentReference", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property PaymentReference() As OrderPaymentDetailsPaymentReference()
            Get
                Return Me.paymentReferenceField
            End Get
            Set
                ' Stores the caller's array by reference, with no copy and no check on the number
                ' of entries.
                Me.paymentReferenceField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true)>  _
    Public Class OrderPaymentDetailsOrderPricing
        
        ''' <summary>
        ''' The pricing block holds twenty-one string totals. Charges, per-charge taxes, numbered
        ''' tax buckets and payment totals sit side by side, and none is computed from another.
        ''' </summary>
        Private total_RetailField As String
        
        Private total_DiscountField As String
        
        Private total_Discounted_RetailField As String
        
        ''' <summary>
        ''' Total_PkgHandling has a matching tax total, Total_Tax_PkgHandling, and the same holds
        ''' for freight and logistics. The pairing exists only in the names, since each value is set
        ''' on its own.
        ''' </summary>
        Private total_PkgHandlingField As String
        
        Private total_FreightField As String
        
        Private total_LogisticsField As String
        
        Private total_OtherField As String
        
        Private total_Tax_PkgHandlingField As String
        
        Private total_Tax_FreightField As String
        
        Private total_Tax_LogisticsField As String
        
        Private total_Tax_RetField As String
        
        ''' <summary>
        ''' The three numbered tax totals are generic slots. This class gives no meaning to which
        ''' tax goes in which slot.
        ''' </summary>
        Private total_Tax_1Field As String
        
        Private total_Tax_2Field As String
        
        Private total_Tax_3Field As String
        
        Private total_DueField As String
        
        ''' <summary>
        ''' Total_Due_in_Words is a separate field. It is never produced from Total_Due, so changing
        ''' one does not update the other and the two may disagree.
        ''' </summary>
        Private total_Due_in_WordsField As String
        
        ''' <summary>
        ''' Total_Payments is stored apart from the PaymentReference entries. Nothing sums their
        ''' Amount values into it.
        ''' </summary>
        Private total_PaymentsField As String
        
        Private total_Payments_in_wordsField As String
        
        Private serviceChargeField As String
        
        Private additional_TaxField As String
        
        ''' <summary>
        ''' TotalOrderQty is text as well, so fractional or padded quantities pass through
        ''' unchanged.
        ''' </summary>
        Private totalOrderQtyField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Total_Retail() As String
            Get
                ' Same getter pattern as the rest of the class: returns the stored string, or
                ' Nothing if the element was absent on read.
                Return Me.total_RetailField
            End Get
            Set
                Me.total_RetailField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Total_Discount() As String
            Get
                Return Me.total_DiscountField
            End Get
            Set
                Me.total_DiscountField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Total_Discounted_Retail() As String
            Get
                Return Me.total_Discounted_RetailField
            End Get
            Set
                Me.total_Discounted_RetailField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Total_PkgHandling() As String
            Get
                Return Me.total_PkgHandlingField
            End Get
            Set
                Me.total_PkgHandlingField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Total_Freight() As String
            Get
                Return Me.total_FreightField
            End Get
            Set
                Me.total_FreightField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Total_Logistics() As String
            Get
                Return Me.total_LogisticsField
            End Get
            Set
                Me.total_LogisticsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Total_Other() As String
            Get
                Return Me.total_OtherField
            End Get
            Set
                Me.total_OtherField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Total_Tax_PkgHandling() As String
            Get
                Return Me.total_Tax_PkgHandlingField
            End Get
            Set
                Me.total_Tax_PkgHandlingField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Total_Tax_Freight() As String
            Get
                Return Me.total_Tax_FreightField
            End Get
            Set
                Me.total_Tax_FreightField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Total_Tax_Logistics() As String
            Get
                Return Me.total_Tax_LogisticsField
            End Get
            Set
                Me.total_Tax_LogisticsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Total_Tax_Ret() As String
            Get
                Return Me.total_Tax_RetField
            End Get
            Set
                Me.total_Tax_RetField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Total_Tax_1() As String
            Get
                Return Me.total_Tax_1Field
            End Get
            Set
                Me.total_Tax_1Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Total_Tax_2() As String
            Get
                Return Me.total_Tax_2Field
            End Get
            Set
                Me.total_Tax_2Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Total_Tax_3() As String
            Get
                Return Me.total_Tax_3Field
            End Get
            Set
                Me.total_Tax_3Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Total_Due() As String
            Get
                ' Total_Due exists here and in the tax break-up class. The two are unrelated
                ' properties of different objects, and nothing keeps them equal.
                Return Me.total_DueField
            End Get
            Set
                Me.total_DueField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Total_Due_in_Words() As String
            Get
                Return Me.total_Due_in_WordsField
            End Get
            Set
                Me.total_Due_in_WordsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Total_Payments() As String
            Get
                Return Me.total_PaymentsField
            End Get
            Set
                Me.total_PaymentsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Total_Payments_in_words() As String
            Get
                Return Me.total_Payments_in_wordsField
            End Get
            Set
                Me.total_Payments_in_wordsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ServiceCharge() As String
            Get
                ' ServiceCharge and Additional_Tax are stored outside the numbered tax slots and
                ' are not folded into any total here.
                Return Me.serviceChargeField
            End Get
            Set
                Me.serviceChargeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Additional_Tax() As String
            Get
                Return Me.additional_TaxField
            End Get
            Set
                Me.additional_TaxField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property TotalOrderQty() As String
            Get
                Return Me.totalOrderQtyField
            End Get
            Set
                Me.totalOrderQtyField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true)>  _
    Public Class OrderPaymentDetailsPaymentReference
        
        ''' <summary>
        ''' Each payment reference is a type, a reference number and an amount, all as strings.
        ''' Amount is not parsed, so summing the payments requires converting each entry.
        ''' </summary>
        Private paymentTypeField As String
        
        Private referenceNoField As String
        
        Private amountField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property PaymentType() As String
            Get
                Return Me.paymentTypeField
            End Get
            Set
                Me.paymentTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ReferenceNo() As String
            Get
                ' ReferenceNo is text, so leading zeros and non-digit characters are kept.
                Return Me.referenceNoField
            End Get
            Set
                Me.referenceNoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Amount() As String
            Get
                ' Returns the amount as it was read or assigned. An empty or missing element gives
                ' a value that fails numeric parsing, so callers should test it before converting.
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true)>  _
    Public Class OrderPickList
        
        ''' <summary>
        ''' The pick list has the same shape as the order-line class: a stored count and a repeated
        ''' Item array. LinesInPickList is never derived from Item, so the two can drift apart.
        ''' </summary>
        Private linesInPickListField As String
        
        Private itemField() As Item
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property LinesInPickList() As String
            Get
                ' Returns the count as text. Comparing it with Item.Length requires parsing it and
                ' handling Nothing.
                Return Me.linesInPickListField
            End Get
            Set
                Me.linesInPickListField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Item")>  _
        Public Property Item() As Item()
            Get
                ' The Item element name here is the same as in the order-line class, so the same
                ' Item type serves both the order lines and the pick list.
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=false)>  _
    Public Class NewDataSet
        
        ''' <summary>
        ''' NewDataSet is the document root: XmlRoot with Namespace "" expects the root element in
        ''' no namespace, and IsNullable:=false means an xsi:nil form is not written for it. Its
        ''' single array holds a mix of top-level elements.
        ''' </summary>
        Private itemsField() As Object
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ShippingInstructions", GetType(ShippingInstructions)),  _
         System.Xml.Serialization.XmlElementAttribute("Item", GetType(Item)),  _
         System.Xml.Serialization.XmlElementAttribute("Order", GetType(Order))>  _
        Public Property Items() As Object()
            Get
                ' Entries come back typed as Object, so callers must test each one with TypeOf
                ' before casting it to Order, Item or ShippingInstructions.
                Return Me.itemsField
            End Get
            Set
                ' Stores the caller's array by reference. Putting an unsupported type into it goes
                ' unnoticed until serialization.
                Me.itemsField = value
            End Set
        End Property
    End Class
    
End Namespace
