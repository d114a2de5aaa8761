' Defines an XML serialization model for a document whose root element holds a list of header
' records. Each header carries scalar fields, one nested partner record and a repeated list of
' line-item records. The classes only store values: every property reads or writes its backing
' field with no checks, so the XML shape and the parsing rules come from the
' System.Xml.Serialization attributes and from how XmlSerializer handles each CLR type.
' XmlSerializer.Deserialize fills ArrayOfRacunZaglavlje, then each
' ArrayOfRacunZaglavljeRacunZaglavlje with its ArrayOfRacunZaglavljeRacunZaglavljePartner and its
' ArrayOfRacunZaglavljeRacunZaglavljeRacunStavka array, and serialization walks the same path
' outward. No field is Shared, and no call order is required.
Option Strict Off
Option Explicit On

Namespace TelroFenImport
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.33440"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=false)>  _
Partial Public Class ArrayOfRacunZaglavlje
    
    ''' <summary>
    ''' Because of XmlElement("RacunZaglavlje") without an XmlArray attribute, the header records
    ''' are repeated child elements directly under the root, with no wrapper element. The root
    ''' element name comes from the class name with an empty namespace, so a root that declares a
    ''' default xmlns will not match. When no RacunZaglavlje element is present, this stays Nothing
    ''' rather than an empty array, so callers must check it before looping.
    ''' </summary>
    Private racunZaglavljeField() As ArrayOfRacunZaglavljeRacunZaglavlje
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("RacunZaglavlje")>  _
    Public Property RacunZaglavlje() As ArrayOfRacunZaglavljeRacunZaglavlje()
        Get
            Return Me.racunZaglavljeField
        End Get
        Set
            ' The setter stores the caller's array reference as is, so later changes to that
            ' array's elements are visible through this object. Assigning Nothing or an empty
            ' array makes serialization write no RacunZaglavlje elements at all.
            Me.racunZaglavljeField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.33440"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true)>  _
Partial Public Class ArrayOfRacunZaglavljeRacunZaglavlje
    
    ''' <summary>
    ''' Child element names come from the property names exactly, including case, because
    ''' AnonymousType:=true keeps this class name out of the XML. An element with any other name or
    ''' case is ignored on read and not rejected, so a misspelled tag silently leaves its property
    ''' at its default. Reordering the properties below can change the element order written on
    ''' output.
    ''' </summary>
    Private tIPDOKUMENTAField As String
    
    ''' <summary>
    ''' Value-type properties in these classes have no companion "Specified" member. An absent
    ''' element therefore reads as the type's default, for example a missing TIP_CID gives 0, and
    ''' that can't be told apart from an explicit 0. On output, the element is always written even
    ''' if it was never set.
    ''' </summary>
    Private tIP_CIDField As Integer
    
    Private tIPField As String
    
    Private sTRVALUTAField As String
    
    ''' <summary>
    ''' Decimal values are parsed and written with XmlConvert, which is culture-invariant. For
    ''' example, "7.5" reads as 7.5D, but "7,5" fails and makes Deserialize throw an
    ''' InvalidOperationException for the whole document instead of skipping this field.
    ''' </summary>
    Private tECAJField As Decimal
    
    Private pLACANJE_CIDField As Integer
    
    Private pLACANJEField As String
    
    Private pLACANJE_NAZIVField As String
    
    Private oTPREMA_CIDField As Integer
    
    Private oTPREMAField As String
    
    Private oTPREMA_NAZIVField As String
    
    Private sTATUSField As String
    
    Private sTATUSRField As String
    
    Private jEDINICAField As Integer
    
    Private pOREZNA_VRSTAField As String
    
    Private vRSTA_PRODAJEField As String
    
    Private vRSTA_RACUNAField As String
    
    ''' <summary>
    ''' Booleans follow xs:boolean, so "true" or "1" read as True and "false" or "0" as False. Any
    ''' other text, such as "True " with a trailing space or "yes", makes deserialization fail.
    ''' Output is always lower-case "true" or "false".
    ''' </summary>
    Private oDJAVAField As Boolean
    
    Private mODELField As String
    
    ''' <summary>
    ''' Holds one nested partner element. If the element is absent this stays Nothing, so code that
    ''' reads Partner.NAZIV or other partner fields must check for Nothing first.
    ''' </summary>
    Private partnerField As ArrayOfRacunZaglavljeRacunZaglavljePartner
    
    ''' <summary>
    ''' Dates are read and written in xs:dateTime form. A missing element leaves Date.MinValue, so
    ''' this value can't show whether the element was present.
    ''' </summary>
    Private dATUMField As Date
    
    ''' <summary>
    ''' This Date-typed field is handled the same way as the one above. It has no link in code to
    ''' DATUM or DATUM_OTPREME, so no ordering between the three dates is enforced.
    ''' </summary>
    Private vALUTAField As Date
    
    Private dATUM_OTPREMEField As Date
    
    Private pARTNER_STRANACField As Boolean
    
    ''' <summary>
    ''' With IsNullable:=true, Nothing is written as an empty element marked xsi:nil="true" instead
    ''' of being left out. On read, xsi:nil gives Nothing, while a plain empty element gives "". The
    ''' same applies to the other properties marked IsNullable:=true.
    ''' </summary>
    Private nAPOMENAField As String
    
    Private kOMENTARField As String
    
    Private pDVIDField As String
    
    ''' <summary>
    ''' The header's OIB and PDVID are separate elements from the partner record's OIB and PDVID.
    ''' Nothing in these classes copies or compares the two sets.
    ''' </summary>
    Private oIBField As String
    
    ''' <summary>
    ''' Every RacunStavka element of the header is read into this array, one entry per line item.
    ''' It is Nothing when the element is absent.
    ''' </summary>
    Private racunStavkaField() As ArrayOfRacunZaglavljeRacunZaglavljeRacunStavka
    
    '''<remarks/>
    Public Property TIPDOKUMENTA() As String
        Get
            Return Me.tIPDOKUMENTAField
        End Get
        Set
            Me.tIPDOKUMENTAField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property TIP_CID() As Integer
        Get
            Return Me.tIP_CIDField
        End Get
        Set
            Me.tIP_CIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property TIP() As String
        Get
            Return Me.tIPField
        End Get
        Set
            Me.tIPField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property STRVALUTA() As String
        Get
            Return Me.sTRVALUTAField
        End Get
        Set
            Me.sTRVALUTAField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property TECAJ() As Decimal
        Get
            Return Me.tECAJField
        End Get
        Set
            Me.tECAJField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PLACANJE_CID() As Integer
        Get
            Return Me.pLACANJE_CIDField
        End Get
        Set
            Me.pLACANJE_CIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PLACANJE() As String
        Get
            Return Me.pLACANJEField
        End Get
        Set
            Me.pLACANJEField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PLACANJE_NAZIV() As String
        Get
            Return Me.pLACANJE_NAZIVField
        End Get
        Set
            Me.pLACANJE_NAZIVField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property OTPREMA_CID() As Integer
        Get
            Return Me.oTPREMA_CIDField
        End Get
        Set
            Me.oTPREMA_CIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property OTPREMA() As String
        Get
            Return Me.oTPREMAField
        End Get
        Set
            Me.oTPREMAField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property OTPREMA_NAZIV() As String
        Get
            Return Me.oTPREMA_NAZIVField
        End Get
        Set
            Me.oTPREMA_NAZIVField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property [STATUS]() As String
        Get
            Return Me.sTATUSField
        End Get
        Set
            Me.sTATUSField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property STATUSR() As String
        Get
            Return Me.sTATUSRField
        End Get
        Set
            Me.sTATUSRField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property JEDINICA() As Integer
        Get
            Return Me.jEDINICAField
        End Get
        Set
            Me.jEDINICAField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property POREZNA_VRSTA() As String
        Get
            Return Me.pOREZNA_VRSTAField
        End Get
        Set
            Me.pOREZNA_VRSTAField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property VRSTA_PRODAJE() As String
        Get
            Return Me.vRSTA_PRODAJEField
        End Get
        Set
            Me.vRSTA_PRODAJEField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property VRSTA_RACUNA() As String
        Get
            Return Me.vRSTA_RACUNAField
        End Get
        Set
            Me.vRSTA_RACUNAField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ODJAVA() As Boolean
        Get
            Return Me.oDJAVAField
        End Get
        Set
            Me.oDJAVAField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MODEL() As String
        Get
            Return Me.mODELField
        End Get
        Set
            Me.mODELField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Partner() As ArrayOfRacunZaglavljeRacunZaglavljePartner
        Get
            Return Me.partnerField
        End Get
        Set
            Me.partnerField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DATUM() As Date
        Get
            Return Me.dATUMField
        End Get
        Set
            Me.dATUMField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property VALUTA() As Date
        Get
            Return Me.vALUTAField
        End Get
        Set
            Me.vALUTAField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DATUM_OTPREME() As Date
        Get
            Return Me.dATUM_OTPREMEField
        End Get
        Set
            Me.dATUM_OTPREMEField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PARTNER_STRANAC() As Boolean
        Get
            Return Me.pARTNER_STRANACField
        End Get
        Set
            Me.pARTNER_STRANACField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property NAPOMENA() As String
        Get
            Return Me.nAPOMENAField
        End Get
        Set
            Me.nAPOMENAField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property KOMENTAR() As String
        Get
            Return Me.kOMENTARField
        End Get
        Set
            Me.kOMENTARField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property PDVID() As String
        Get
            Return Me.pDVIDField
        End Get
        Set
            Me.pDVIDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property OIB() As String
        Get
            Return Me.oIBField
        End Get
        Set
            Me.oIBField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("RacunStavka")>  _
    Public Property RacunStavka() As ArrayOfRacunZaglavljeRacunZaglavljeRacunStavka()
        Get
            ' Line items are repeated RacunStavka elements directly inside this header, with no
            ' wrapper. The getter returns the stored array itself, so changing its elements
            ' changes this header's content.
            Return Me.racunStavkaField
        End Get
        Set
            ' The setter keeps the caller's reference. Assigning an empty array or Nothing both
            ' serialize to no RacunStavka elements, so after a round trip an empty array comes
            ' back as Nothing.
            Me.racunStavkaField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.33440"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true)>  _
Partial Public Class ArrayOfRacunZaglavljeRacunZaglavljePartner
    
    ''' <summary>
    ''' NAZIV has no IsNullable attribute, so a Nothing value is simply left out of the output. In
    ''' contrast, OIB, EMAIL, TELEFON and PDVID are written as xsi:nil elements when Nothing.
    ''' </summary>
    Private nAZIVField As String
    
    Private oIBField As String
    
    Private aDRESAField As String
    
    ''' <summary>
    ''' An absent MJESTO_CID reads as 0. MJESTO is stored independently, and no code checks that the
    ''' two agree.
    ''' </summary>
    Private mJESTO_CIDField As Integer
    
    Private mJESTOField As String
    
    Private eMAILField As String
    
    Private tELEFONField As String
    
    ''' <summary>
    ''' This value is read from the partner's own STRANAC element and is separate from the header's
    ''' PARTNER_STRANAC. Each is set only from its own element, so the two can differ after a read.
    ''' </summary>
    Private sTRANACField As Boolean
    
    ''' <summary>
    ''' The partner's PDVID allows xsi:nil like its OIB. It is stored as text, so the serializer
    ''' applies no format check.
    ''' </summary>
    Private pDVIDField As String
    
    '''<remarks/>
    Public Property NAZIV() As String
        Get
            Return Me.nAZIVField
        End Get
        Set
            Me.nAZIVField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property OIB() As String
        Get
            Return Me.oIBField
        End Get
        Set
            Me.oIBField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ADRESA() As String
        Get
            Return Me.aDRESAField
        End Get
        Set
            Me.aDRESAField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MJESTO_CID() As Integer
        Get
            Return Me.mJESTO_CIDField
        End Get
        Set
            Me.mJESTO_CIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MJESTO() As String
        Get
            Return Me.mJESTOField
        End Get
        Set
            Me.mJESTOField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property EMAIL() As String
        Get
            Return Me.eMAILField
        End Get
        Set
            Me.eMAILField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property TELEFON() As String
        Get
            Return Me.tELEFONField
        End Get
        Set
            Me.tELEFONField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property STRANAC() As Boolean
        Get
            Return Me.sTRANACField
        End Get
        Set
            Me.sTRANACField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property PDVID() As String
        Get
            Return Me.pDVIDField
        End Get
        Set
            Me.pDVIDField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.33440"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true)>  _
Partial Public Class ArrayOfRacunZaglavljeRacunZaglavljeRacunStavka
    
    ''' <summary>
    ''' Each instance is one RacunStavka element of a header. All its members are plain stored
    ''' values, and every numeric member is a value type. A line item missing, for example, CIJENA
    ''' still deserializes with 0 there, so callers can't rely on a zero to mean the element was
    ''' sent.
    ''' </summary>
    Private aRTIKL_MJERA_U_VPMJERIField As Integer
    
    Private aRTIKL_MJERAField As String
    
    Private aRTIKL_VPMJERAField As String
    
    ''' <summary>
    ''' KOLICINA keeps the full decimal text precision it was given. For example, "1.250" reads as
    ''' 1.250D and is written back with that scale.
    ''' </summary>
    Private kOLICINAField As Decimal
    
    ''' <summary>
    ''' REZERVACIJA follows the same xs:boolean rules as the header flags. "1" and "true" read as
    ''' True, and anything else except "0" or "false" fails.
    ''' </summary>
    Private rEZERVACIJAField As Boolean
    
    Private cIJENAField As Decimal
    
    Private cIJENA_BODField As Decimal
    
    ''' <summary>
    ''' The RABAT_A group (RABAT_A, RABAT_A_KOMAD and RABAT_A_IZNOS) consists of independent stored
    ''' fields. No code here derives one from another or from CIJENA and KOLICINA, so a caller that
    ''' changes one must update the others itself if they need to stay consistent.
    ''' </summary>
    Private rABAT_AField As Decimal
    
    Private rABAT_A_KOMADField As Decimal
    
    Private rABAT_A_IZNOSField As Decimal
    
    ''' <summary>
    ''' The RABAT_B group is handled exactly like the RABAT_A group, with no computed link to the A
    ''' group or to the price fields.
    ''' </summary>
    Private rABAT_BField As Decimal
    
    Private rABAT_B_KOMADField As Decimal
    
    Private rABAT_B_IZNOSField As Decimal
    
    ''' <summary>
    ''' PDV_CID, PDV_SIFRA and PDV_STOPA are three separate elements. Setting one does not update
    ''' the others, and an absent PDV_STOPA reads as 0.
    ''' </summary>
    Private pDV_CIDField As Integer
    
    Private pDV_SIFRAField As String
    
    Private pOVRATNA_NAKNADAField As Decimal
    
    ''' <summary>
    ''' An absent SKLADISTE_CID reads as 0. SKLADISTE_SIFRA is read separately, and an absent one is
    ''' Nothing.
    ''' </summary>
    Private sKLADISTE_CIDField As Integer
    
    Private sKLADISTE_SIFRAField As String
    
    ''' <summary>
    ''' Like every Boolean here, ISPISANO reads as False when its element is missing and is always
    ''' written on output.
    ''' </summary>
    Private iSPISANOField As Boolean
    
    Private sLIKA_IZBORField As String
    
    ''' <summary>
    ''' ARTIKL_CID, ARTIKL_SIFRA, ARTIKL_NAZIV and ARTIKL_OPIS are stored independently. An empty
    ''' element gives "" for the strings, while a missing one gives Nothing, because none of them is
    ''' marked IsNullable.
    ''' </summary>
    Private aRTIKL_CIDField As Integer
    
    Private aRTIKL_SIFRAField As String
    
    Private aRTIKL_NAZIVField As String
    
    Private aRTIKL_OPISField As String
    
    ''' <summary>
    ''' FPCBOD, FPC, FPW, PC and PW are five independent Decimal fields with no computed relation in
    ''' this class. Each reads as 0 when its element is missing.
    ''' </summary>
    Private fPCBODField As Decimal
    
    Private fPCField As Decimal
    
    Private fPWField As Decimal
    
    ''' <summary>
    ''' The PC and PW backing fields use lower-case names that differ from the other fields'
    ''' pattern. Only the property names PC and PW decide the XML element names.
    ''' </summary>
    Private pcField As Decimal
    
    Private pwField As Decimal
    
    ''' <summary>
    ''' PDV_STOPA is read as plain decimal text. For example, "25" and "25.00" both give 25, but
    ''' "25%" fails deserialization.
    ''' </summary>
    Private pDV_STOPAField As Decimal
    
    '''<remarks/>
    Public Property ARTIKL_MJERA_U_VPMJERI() As Integer
        Get
            Return Me.aRTIKL_MJERA_U_VPMJERIField
        End Get
        Set
            Me.aRTIKL_MJERA_U_VPMJERIField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ARTIKL_MJERA() As String
        Get
            Return Me.aRTIKL_MJERAField
        End Get
        Set
            Me.aRTIKL_MJERAField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ARTIKL_VPMJERA() As String
        Get
            Return Me.aRTIKL_VPMJERAField
        End Get
        Set
            Me.aRTIKL_VPMJERAField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property KOLICINA() As Decimal
        Get
            Return Me.kOLICINAField
        End Get
        Set
            Me.kOLICINAField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property REZERVACIJA() As Boolean
        Get
            Return Me.rEZERVACIJAField
        End Get
        Set
            Me.rEZERVACIJAField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CIJENA() As Decimal
        Get
            Return Me.cIJENAField
        End Get
        Set
            Me.cIJENAField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CIJENA_BOD() As Decimal
        Get
            Return Me.cIJENA_BODField
        End Get
        Set
            Me.cIJENA_BODField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property RABAT_A() As Decimal
        Get
            Return Me.rABAT_AField
        End Get
        Set
            Me.rABAT_AField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property RABAT_A_KOMAD() As Decimal
        Get
            Return Me.rABAT_A_KOMADField
        End Get
        Set
            Me.rABAT_A_KOMADField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property RABAT_A_IZNOS() As Decimal
        Get
            Return Me.rABAT_A_IZNOSField
        End Get
        Set
            Me.rABAT_A_IZNOSField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property RABAT_B() As Decimal
        Get
            Return Me.rABAT_BField
        End Get
        Set
            Me.rABAT_BField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property RABAT_B_KOMAD() As Decimal
        Get
            Return Me.rABAT_B_KOMADField
        End Get
        Set
            Me.rABAT_B_KOMADField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property RABAT_B_IZNOS() As Decimal
        Get
            Return Me.rABAT_B_IZNOSField
        End Get
        Set
            Me.rABAT_B_IZNOSField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PDV_CID() As Integer
        Get
            Return Me.pDV_CIDField
        End Get
        Set
            Me.pDV_CIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PDV_SIFRA() As String
        Get
            Return Me.pDV_SIFRAField
        End Get
        Set
            Me.pDV_SIFRAField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property POVRATNA_NAKNADA() As Decimal
        Get
            Return Me.pOVRATNA_NAKNADAField
        End Get
        Set
            Me.pOVRATNA_NAKNADAField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SKLADISTE_CID() As Integer
        Get
            Return Me.sKLADISTE_CIDField
        End Get
        Set
            Me.sKLADISTE_CIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SKLADISTE_SIFRA() As String
        Get
            Return Me.sKLADISTE_SIFRAField
        End Get
        Set
            Me.sKLADISTE_SIFRAField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ISPISANO() As Boolean
        Get
            Return Me.iSPISANOField
        End Get
        Set
            Me.iSPISANOField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SLIKA_IZBOR() As String
        Get
            Return Me.sLIKA_IZBORField
        End Get
        Set
            Me.sLIKA_IZBORField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ARTIKL_CID() As Integer
        Get
            Return Me.aRTIKL_CIDField
        End Get
        Set
            Me.aRTIKL_CIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ARTIKL_SIFRA() As String
        Get
            Return Me.aRTIKL_SIFRAField
        End Get
        Set
            Me.aRTIKL_SIFRAField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ARTIKL_NAZIV() As String
        Get
            Return Me.aRTIKL_NAZIVField
        End Get
        Set
            Me.aRTIKL_NAZIVField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ARTIKL_OPIS() As String
        Get
            Return Me.aRTIKL_OPISField
        End Get
        Set
            Me.aRTIKL_OPISField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property FPCBOD() As Decimal
        Get
            Return Me.fPCBODField
        End Get
        Set
            Me.fPCBODField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property FPC() As Decimal
        Get
            Return Me.fPCField
        End Get
        Set
            Me.fPCField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property FPW() As Decimal
        Get
            Return Me.fPWField
        End Get
        Set
            Me.fPWField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PC() As Decimal
        Get
            Return Me.pcField
        End Get
        Set
            Me.pcField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PW() As Decimal
        Get
            Return Me.pwField
        End Get
        Set
            Me.pwField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PDV_STOPA() As Decimal
        Get
            Return Me.pDV_STOPAField
        End Get
        Set
            ' As in every setter of these classes, the value is stored with no range or
            ' consistency check. Negative quantities, prices or rates pass through unchanged to
            ' whatever consumes the object.
            Me.pDV_STOPAField = value
        End Set
    End Property
End Class
End Namespace
