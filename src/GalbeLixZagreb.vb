' Declares an importer form built on BaseImporterForm: the grid, tab, editor, button and
' table-adapter controls it exposes, plus the form-level state its logic shares. That state holds
' several DataSets and one BindingSource per data set, a suppression flag, a target type, a
' distributor type, a string defaulting to "VPIZLAZI", and numeric thresholds seeded at 25 and 13.
' The constructor only runs InitializeComponent, so every WithEvents control is created there
' before the form is used. Dispose releases the designer's component container and then always
' hands off to the base class.
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinEditors
Imports System.Web.Services
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinStatusBar
Imports Infragistics.Win.UltraWinToolbars
Imports Infragistics.Win.UltraWinGrid.ExcelExport
Imports Infragistics.Documents.Excel
Imports System.Data.SqlClient
Imports DominoConverter.DominoConverterBOExtensions
Imports Infragistics.Shared.L10N
Imports Infragistics.Win.UltraWinTabControl
Imports System.ComponentModel
Imports Infragistics.Shared.FileBackedReorderedCollection
Imports Infragistics.Shared
Imports System.Data.Odbc
Imports System.Transactions
Imports DominoConverter.GalbelixServerBO
Imports DominoConverter.GalbelixServerBO.BOExtensions
Imports System.Data.Common
Imports System.Text.RegularExpressions.Regex

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class GalbeLixZagreb
    Inherits BaseImporterForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control is declared WithEvents so that handlers elsewhere in the class can attach to it
    ''' with Handles clauses. Being Friend, they are reachable from any code in the same assembly.
    ''' </summary>
    Friend WithEvents txtPodaci As uTextBox
    Friend WithEvents gridZaglavlja As GenericGrid
    Friend WithEvents gridStavke As GenericGrid
    Friend WithEvents DsGalbeLixServer1 As dsGalbelixServer
    Friend WithEvents IzuzeciTableAdapter1 As dsGalbelixServerTableAdapters.IzuzeciTableAdapter
    Friend WithEvents UltraTabControl1 As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents icTotalAmount As uNumericBox
    Friend WithEvents icPartner As uTextBox
    Friend WithEvents icAdditionalDiscountRate As uNumericBox
    Friend WithEvents icUmanjenjePopusta As uNumericBox
    Friend WithEvents icPDV As uNumericBox
    Friend WithEvents icIznosBezPDV As uNumericBox
    Friend WithEvents icWithHoldings As uNumericBox
    Friend WithEvents icAdditionalDiscount As uNumericBox
    Friend WithEvents icDiscountAmount As uNumericBox
    Friend WithEvents icDiscountRate As uNumericBox
    Friend WithEvents UltraGroupBox2 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents icTotal As uNumericBox
    Friend WithEvents UltraGroupBox1 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents grpNewDistributor As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents icPensionFond As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents icOIB As uTextBox
    Friend WithEvents icFirstName As uTextBox
    Friend WithEvents icLastName As uTextBox
    Friend WithEvents icPostalCode As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents icCity As uTextBox
    Friend WithEvents icAddress As uTextBox
    Friend WithEvents icDistributorType As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents btnAddDistributor As Infragistics.Win.Misc.UltraButton
    Friend WithEvents TaHelper1 As dsGalbelixServerTableAdapters.TAHelper
    Friend WithEvents MjestaTableAdapter1 As dsGalbelixServerTableAdapters.MJESTATableAdapter
    Friend WithEvents btnProvjera_i_Izracun As Infragistics.Win.Misc.UltraButton
    Friend WithEvents KasA_DrugiDohodakTableAdapter1 As dsGalbelixServerTableAdapters.KASA_DrugiDohodakTableAdapter
    Friend WithEvents icIznosSaPDV As uNumericBox
    Friend WithEvents UltraGroupBox5 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraGroupBox3 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents icTotalRetail As uNumericBox
    Friend WithEvents icProductRTL As uNumericBox
    Friend WithEvents icProductEAB As uNumericBox
    Friend WithEvents icRealDiscountRate As uNumericBox
    Friend WithEvents icTotalFreight As uNumericBox
    Friend WithEvents icTotalPH As uNumericBox
    Friend WithEvents PartneriTableAdapter As dsGalbelixServerTableAdapters.PARTNERITableAdapter
    Friend WithEvents RadniciTableAdapter1 As dsGalbelixServerTableAdapters.RADNICITableAdapter
    Friend WithEvents btnPasteAndCalculate As Infragistics.Win.Misc.UltraButton
    Friend WithEvents icObrtName As uTextBox
    Friend WithEvents pictRegos As Infragistics.Win.UltraWinEditors.UltraPictureBox
    Friend WithEvents btnSMS_Confirmal As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnSMS_Request As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnSMS_CreditCardDenial As Infragistics.Win.Misc.UltraButton
    Friend WithEvents chkDopustiUvozIstihNarudzbi As Infragistics.Win.UltraWinEditors.UltraCheckEditor

    ''' <summary>
    ''' Starts as Nepoznato, so code reading this field sees that value until something assigns a
    ''' real target type.
    ''' </summary>
    Friend [Type] As ConvertAndImportTargetType = ConvertAndImportTargetType.Nepoznato
    ''' <summary>
    ''' Class-level Dim fields are Private. Their New initializers run before the constructor body,
    ''' so these objects already exist when InitializeComponent executes.
    ''' </summary>
    Dim dsImported As New DataSet

    Dim dsPrometi As New DataSet
    Dim dsSifrarnici As New DataSet
    Dim dsNotForReplicationSifrarnici As New DataSet
    ''' <summary>
    ''' There is one BindingSource per data area. Keeping them as fields lets the grids and editors
    ''' stay bound to the same source objects while the underlying data is swapped.
    ''' </summary>
    Dim bsZaglavlja As New BindingSource
    Dim bsStavke As New BindingSource
    Dim bsPartneri As New BindingSource
    Dim bsRadnici As New BindingSource
    Dim bsArtikli As New BindingSource
    Dim bsPorezi As New BindingSource
    Dim bsPlacanja As New BindingSource
    Dim bsTipovi As New BindingSource
    Dim bsOrdr As New BindingSource
    Dim bsLager As New BindingSource
    Dim bsSkladista As New BindingSource

    ''' <summary>
    ''' The flag is False by default, so binding-related handling is not suppressed until code sets
    ''' it explicitly.
    ''' </summary>
    Dim BindingSuppressed As Boolean = False

    ''' <summary>
    ''' Starts at Unknown and keeps that value until code on the form assigns a distributor type.
    ''' </summary>
    Dim DistributorType As DistributorTypeEnum = DistributorTypeEnum.Unknown

    Dim VrstaBaze As String = "VPIZLAZI"

    ''' <summary>
    ''' Starts empty. A check for "not yet chosen" therefore compares against an empty string rather
    ''' than Nothing.
    ''' </summary>
    Dim SifraSkladista As String = ""

    ''' <summary>
    ''' Seeded at 25 for normal products and 13 for special products. These are plain field
    ''' defaults, so any code that assigns them overrides them for the life of the form.
    ''' </summary>
    Dim AllowedDiscountRateForNormalProducts As Decimal = 25
    Dim AllowedDiscountRateForSpecialProducts As Decimal = 13
    ''' <summary>
    ''' The flag, the order number and the point total start at False, empty and 0 respectively.
    ''' </summary>
    Dim PassesRegosRegistration As Boolean = False
    Dim BrojNarudzbe As String = ""
    Dim BodovnaMasa As Decimal = 0

    ''' <summary>
    ''' All control creation happens in InitializeComponent. Skipping that call would leave every
    ''' WithEvents field above as Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block guarantees that MyBase.Dispose runs even if disposing the component
        ' container throws.
        Try
            ' The disposing flag is False when the call comes from finalization, and managed
            ' components are left alone in that case. The components field stays Nothing when the
            ' designer registered nothing in a container, hence the null check.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
