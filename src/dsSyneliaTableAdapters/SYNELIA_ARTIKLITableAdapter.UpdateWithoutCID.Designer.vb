Namespace dsSyneliaTableAdapters
    
    Partial Public Class SYNELIA_ARTIKLITableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True)>  _
        Public Overridable Overloads Function Update( _
                    ByVal SIFRA As String,  _
                    ByVal NAZIV As String,  _
                    ByVal NAZIV_SKRACENI As String,  _
                    ByVal AKTIVAN As Boolean,  _
                    ByVal CJENIK As Boolean,  _
                    ByVal UGO_AKTIVAN As Boolean,  _
                    ByVal SERIJSKI_BROJ As Boolean,  _
                    ByVal MJERA As String,  _
                    ByVal VRSTA As String,  _
                    ByVal PDV_CID As Global.System.Nullable(Of Integer),  _
                    ByVal PDV_SIFRA As String,  _
                    ByVal PDVUG_CID As Global.System.Nullable(Of Integer),  _
                    ByVal PDVUG_SIFRA As String,  _
                    ByVal PP_CID As Global.System.Nullable(Of Integer),  _
                    ByVal PP_SIFRA As String,  _
                    ByVal TROSARINA_CID As Global.System.Nullable(Of Integer),  _
                    ByVal TROSARINA_SIFRA As String,  _
                    ByVal RABAT As Decimal,  _
                    ByVal MINMARZA As Decimal,  _
                    ByVal POPUST As Decimal,  _
                    ByVal KATBROJ As String,  _
                    ByVal KATNAZIV As String,  _
                    ByVal BARCODE As String,  _
                    ByVal BARCODE_EXPANDED As String,  _
                    ByVal CUSTOM_SIFRA As String,  _
                    ByVal OSTALI_PODACI As String,  _
                    ByVal PODGRUPA_CID As Global.System.Nullable(Of Integer),  _
                    ByVal TARIFA_CID As Global.System.Nullable(Of Integer),  _
                    ByVal TARIFA_SIFRA As String,  _
                    ByVal VPMJERA As String,  _
                    ByVal TRMJERA As String,  _
                    ByVal MJERA_U_VPMJERI As Decimal,  _
                    ByVal MJERA_U_TRMJERI As Decimal,  _
                    ByVal AMBALAZA_CID As Global.System.Nullable(Of Integer),  _
                    ByVal AMBALAZA_NAZIV As String,  _
                    ByVal AMBALAZA_SIFRA As String,  _
                    ByVal AMBALAZA_MPC As Decimal,  _
                    ByVal KALOTRG_CID As Global.System.Nullable(Of Integer),  _
                    ByVal KALOUG_CID As Global.System.Nullable(Of Integer),  _
                    ByVal KALOPR_CID As Global.System.Nullable(Of Integer),  _
                    ByVal TEZINA_BRUTO As Decimal,  _
                    ByVal TEZINA_NETO As Decimal,  _
                    ByVal DUZINA As Decimal,  _
                    ByVal SIRINA As Decimal,  _
                    ByVal VISINA As Decimal,  _
                    ByVal VOLUMEN As Decimal,  _
                    ByVal DOD_OPIS As String,  _
                    ByVal WEB_OPIS As String,  _
                    ByVal WEB_AKTIVAN As Boolean,  _
                    ByVal UPUTA As String,  _
                    ByVal JAMSTVO As String,  _
                    ByVal JAMSTVENI_ROK As Integer,  _
                    ByVal SERVISNI_INTERVAL As Integer,  _
                    ByVal PROIZVODJAC_CID As Global.System.Nullable(Of Integer),  _
                    ByVal DRZAVA_CID As Global.System.Nullable(Of Integer),  _
                    ByVal DRZAVA_NAZIV As String,  _
                    ByVal KONTO_OBRADE_CID As Global.System.Nullable(Of Integer),  _
                    ByVal KONTO_OBRADE As String,  _
                    ByVal FIKSNA_MPC As Decimal,  _
                    ByVal IMPORT_MPC As Decimal,  _
                    ByVal IMPORT_VPC As Decimal,  _
                    ByVal IMPORT_NC As Decimal,  _
                    ByVal TRZISNA_INSPEKCIJA As Boolean,  _
                    ByVal SANITARNA_INSPEKCIJA As Boolean,  _
                    ByVal MASAMJERA As String,  _
                    ByVal KNUP_VEZA As String,  _
                    ByVal ILUX_VEZA As String,  _
                    ByVal PPMIPO_VEZA As String,  _
                    ByVal KEUB_VEZA As String,  _
                    ByVal VAGA As Global.System.Nullable(Of Integer),  _
                    ByVal PLU As Global.System.Nullable(Of Integer),  _
                    ByVal VAGANJE As Boolean,  _
                    ByVal USERCREATED As String,  _
                    ByVal DATECREATED As Date,  _
                    ByVal USERMODIFIED As String,  _
                    ByVal DATEMODIFIED As Date,  _
                    ByVal Original_CID As Integer,  _
                    ByVal Original_SIFRA As String,  _
                    ByVal Original_NAZIV As String,  _
                    ByVal Original_NAZIV_SKRACENI As String,  _
                    ByVal Original_AKTIVAN As Boolean,  _
                    ByVal Original_CJENIK As Boolean,  _
                    ByVal Original_UGO_AKTIVAN As Boolean,  _
                    ByVal Original_SERIJSKI_BROJ As Boolean,  _
                    ByVal Original_MJERA As String,  _
                    ByVal Original_VRSTA As String,  _
                    ByVal Original_PDV_CID As Global.System.Nullable(Of Integer),  _
                    ByVal Original_PDV_SIFRA As String,  _
                    ByVal Original_PDVUG_CID As Global.System.Nullable(Of Integer),  _
                    ByVal Original_PDVUG_SIFRA As String,  _
                    ByVal Original_PP_CID As Global.System.Nullable(Of Integer),  _
                    ByVal Original_PP_SIFRA As String,  _
                    ByVal Original_TROSARINA_CID As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TROSARINA_SIFRA As String,  _
                    ByVal Original_RABAT As Decimal,  _
                    ByVal Original_MINMARZA As Decimal,  _
                    ByVal Original_POPUST As Decimal,  _
                    ByVal Original_KATBROJ As String,  _
                    ByVal Original_KATNAZIV As String,  _
                    ByVal Original_BARCODE As String,  _
                    ByVal Original_BARCODE_EXPANDED As String,  _
                    ByVal Original_CUSTOM_SIFRA As String,  _
                    ByVal Original_PODGRUPA_CID As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TARIFA_CID As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TARIFA_SIFRA As String,  _
                    ByVal Original_VPMJERA As String,  _
                    ByVal Original_TRMJERA As String,  _
                    ByVal Original_MJERA_U_VPMJERI As Decimal,  _
                    ByVal Original_MJERA_U_TRMJERI As Decimal,  _
                    ByVal Original_AMBALAZA_CID As Global.System.Nullable(Of Integer),  _
                    ByVal Original_AMBALAZA_NAZIV As String,  _
                    ByVal Original_AMBALAZA_SIFRA As String,  _
                    ByVal Original_AMBALAZA_MPC As Decimal,  _
                    ByVal Original_KALOTRG_CID As Global.System.Nullable(Of Integer),  _
                    ByVal Original_KALOUG_CID As Global.System.Nullable(Of Integer),  _
                    ByVal Original_KALOPR_CID As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TEZINA_BRUTO As Decimal,  _
                    ByVal Original_TEZINA_NETO As Decimal,  _
                    ByVal Original_DUZINA As Decimal,  _
                    ByVal Original_SIRINA As Decimal,  _
                    ByVal Original_VISINA As Decimal,  _
                    ByVal Original_VOLUMEN As Decimal,  _
                    ByVal Original_WEB_AKTIVAN As Boolean,  _
                    ByVal Original_JAMSTVENI_ROK As Integer,  _
                    ByVal Original_SERVISNI_INTERVAL As Integer,  _
                    ByVal Original_PROIZVODJAC_CID As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DRZAVA_CID As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DRZAVA_NAZIV As String,  _
                    ByVal Original_KONTO_OBRADE_CID As Global.System.Nullable(Of Integer),  _
                    ByVal Original_KONTO_OBRADE As String,  _
                    ByVal Original_FIKSNA_MPC As Decimal,  _
                    ByVal Original_IMPORT_MPC As Decimal,  _
                    ByVal Original_IMPORT_VPC As Decimal,  _
                    ByVal Original_IMPORT_NC As Decimal,  _
                    ByVal Original_TRZISNA_INSPEKCIJA As Boolean,  _
                    ByVal Original_SANITARNA_INSPEKCIJA As Boolean,  _
                    ByVal Original_MASAMJERA As String,  _
                    ByVal Original_KNUP_VEZA As String,  _
                    ByVal Original_ILUX_VEZA As String,  _
                    ByVal Original_PPMIPO_VEZA As String,  _
                    ByVal Original_KEUB_VEZA As String,  _
                    ByVal Original_VAGA As Global.System.Nullable(Of Integer),  _
                    ByVal Original_PLU As Global.System.Nullable(Of Integer),  _
                    ByVal Original_VAGANJE As Boolean,  _
                    ByVal Original_USERCREATED As String,  _
                    ByVal Original_DATECREATED As Date,  _
                    ByVal Original_USERMODIFIED As String,  _
                    ByVal Original_DATEMODIFIED As Date) As Integer
            Return Me.Update(SIFRA, NAZIV, NAZIV_SKRACENI, AKTIVAN, CJENIK, UGO_AKTIVAN, SERIJSKI_BROJ, MJERA, VRSTA, PDV_CID, PDV_SIFRA, PDVUG_CID, PDVUG_SIFRA, PP_CID, PP_SIFRA, TROSARINA_CID, TROSARINA_SIFRA, RABAT, MINMARZA, POPUST, KATBROJ, KATNAZIV, BARCODE, BARCODE_EXPANDED, CUSTOM_SIFRA, OSTALI_PODACI, PODGRUPA_CID, TARIFA_CID, TARIFA_SIFRA, VPMJERA, TRMJERA, MJERA_U_VPMJERI, MJERA_U_TRMJERI, AMBALAZA_CID, AMBALAZA_NAZIV, AMBALAZA_SIFRA, AMBALAZA_MPC, KALOTRG_CID, KALOUG_CID, KALOPR_CID, TEZINA_BRUTO, TEZINA_NETO, DUZINA, SIRINA, VISINA, VOLUMEN, DOD_OPIS, WEB_OPIS, WEB_AKTIVAN, UPUTA, JAMSTVO, JAMSTVENI_ROK, SERVISNI_INTERVAL, PROIZVODJAC_CID, DRZAVA_CID, DRZAVA_NAZIV, KONTO_OBRADE_CID, KONTO_OBRADE, FIKSNA_MPC, IMPORT_MPC, IMPORT_VPC, IMPORT_NC, TRZISNA_INSPEKCIJA, SANITARNA_INSPEKCIJA, MASAMJERA, KNUP_VEZA, ILUX_VEZA, PPMIPO_VEZA, KEUB_VEZA, VAGA, PLU, VAGANJE, USERCREATED, DATECREATED, USERMODIFIED, DATEMODIFIED, Original_CID, Original_SIFRA, Original_NAZIV, Original_NAZIV_SKRACENI, Original_AKTIVAN, Original_CJENIK, Original_UGO_AKTIVAN, Original_SERIJSKI_BROJ, Original_MJERA, Original_VRSTA, Original_PDV_CID, Original_PDV_SIFRA, Original_PDVUG_CID, Original_PDVUG_SIFRA, Original_PP_CID, Original_PP_SIFRA, Original_TROSARINA_CID, Original_TROSARINA_SIFRA, Original_RABAT, Original_MINMARZA, Original_POPUST, Original_KATBROJ, Original_KATNAZIV, Original_BARCODE, Original_BARCODE_EXPANDED, Original_CUSTOM_SIFRA, Original_PODGRUPA_CID, Original_TARIFA_CID, Original_TARIFA_SIFRA, Original_VPMJERA, Original_TRMJERA, Original_MJERA_U_VPMJERI, Original_MJERA_U_TRMJERI, Original_AMBALAZA_CID, Original_AMBALAZA_NAZIV, Original_AMBALAZA_SIFRA, Original_AMBALAZA_MPC, Original_KALOTRG_CID, Original_KALOUG_CID, Original_KALOPR_CID, Original_TEZINA_BRUTO, Original_TEZINA_NETO, Original_DUZINA, Original_SIRINA, Original_VISINA, Original_VOLUMEN, Original_WEB_AKTIVAN, Original_JAMSTVENI_ROK, Original_SERVISNI_INTERVAL, Original_PROIZVODJAC_CID, Original_DRZAVA_CID, Original_DRZAVA_NAZIV, Original_KONTO_OBRADE_CID, Original_KONTO_OBRADE, Original_FIKSNA_MPC, Original_IMPORT_MPC, Original_IMPORT_VPC, Original_IMPORT_NC, Original_TRZISNA_INSPEKCIJA, Original_SANITARNA_INSPEKCIJA, Original_MASAMJERA, Original_KNUP_VEZA, Original_ILUX_VEZA, Original_PPMIPO_VEZA, Original_KEUB_VEZA, Original_VAGA, Original_PLU, Original_VAGANJE, Original_USERCREATED, Original_DATECREATED, Original_USERMODIFIED, Original_DATEMODIFIED, Original_CID)
        End Function
    End Class
    
End Namespace
