Partial Class GalbeLixZagreb
    Inherits BaseImporterForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim EditorButton1 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton
        Dim EditorButton2 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim EditorButton3 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton
        Dim EditorButton4 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim EditorButton5 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton
        Dim EditorButton6 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton
        Dim EditorButton7 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim EditorButton8 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim EditorButton9 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim EditorButton10 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim EditorButton11 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim EditorButton12 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim EditorButton13 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim EditorButton14 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim EditorButton15 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim EditorButton16 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton
        Dim EditorButton17 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton
        Dim EditorButton18 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton
        Dim EditorButton19 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton
        Dim EditorButton20 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton
        Dim EditorButton21 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton
        Dim EditorButton22 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton
        Dim EditorButton23 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton
        Dim EditorButton24 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton
        Dim EditorButton25 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton
        Dim EditorButton26 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim EditorButton27 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GalbeLixZagreb))
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.grpNewDistributor = New Infragistics.Win.Misc.UltraGroupBox
        Me.pictRegos = New Infragistics.Win.UltraWinEditors.UltraPictureBox
        Me.icObrtName = New uTextBox
        Me.btnAddDistributor = New Infragistics.Win.Misc.UltraButton
        Me.icPostalCode = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.icCity = New uTextBox
        Me.icAddress = New uTextBox
        Me.icDistributorType = New Infragistics.Win.UltraWinEditors.UltraOptionSet
        Me.icPensionFond = New Infragistics.Win.UltraWinEditors.UltraOptionSet
        Me.icOIB = New uTextBox
        Me.icFirstName = New uTextBox
        Me.icLastName = New uTextBox
        Me.UltraGroupBox2 = New Infragistics.Win.Misc.UltraGroupBox
        Me.icRealDiscountRate = New uNumericBox
        Me.icIznosSaPDV = New uNumericBox
        Me.icAdditionalDiscount = New uNumericBox
        Me.icTotalAmount = New uNumericBox
        Me.icUmanjenjePopusta = New uNumericBox
        Me.icPDV = New uNumericBox
        Me.icTotal = New uNumericBox
        Me.icAdditionalDiscountRate = New uNumericBox
        Me.icWithHoldings = New uNumericBox
        Me.icIznosBezPDV = New uNumericBox
        Me.UltraGroupBox1 = New Infragistics.Win.Misc.UltraGroupBox
        Me.btnPasteAndCalculate = New Infragistics.Win.Misc.UltraButton
        Me.UltraGroupBox5 = New Infragistics.Win.Misc.UltraGroupBox
        Me.icPartner = New uTextBox
        Me.icDiscountRate = New uNumericBox
        Me.UltraGroupBox3 = New Infragistics.Win.Misc.UltraGroupBox
        Me.icTotalFreight = New uNumericBox
        Me.icTotalPH = New uNumericBox
        Me.icTotalRetail = New uNumericBox
        Me.icProductRTL = New uNumericBox
        Me.icDiscountAmount = New uNumericBox
        Me.icProductEAB = New uNumericBox
        Me.btnProvjera_i_Izracun = New Infragistics.Win.Misc.UltraButton
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.txtPodaci = New uTextBox
        Me.gridStavke = New GenericGrid
        Me.gridZaglavlja = New GenericGrid
        Me.btnSMS_CreditCardDenial = New Infragistics.Win.Misc.UltraButton
        Me.btnSMS_Confirmal = New Infragistics.Win.Misc.UltraButton
        Me.btnSMS_Request = New Infragistics.Win.Misc.UltraButton
        Me.DsGalbeLixServer1 = New dsGalbelixServer
        Me.IzuzeciTableAdapter1 = New DominoConverter.dsGalbelixServerTableAdapters.IzuzeciTableAdapter
        Me.UltraTabControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabControl
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.TaHelper1 = New DominoConverter.dsGalbelixServerTableAdapters.TAHelper
        Me.MjestaTableAdapter1 = New DominoConverter.dsGalbelixServerTableAdapters.MJESTATableAdapter
        Me.KasA_DrugiDohodakTableAdapter1 = New DominoConverter.dsGalbelixServerTableAdapters.KASA_DrugiDohodakTableAdapter
        Me.PartneriTableAdapter = New DominoConverter.dsGalbelixServerTableAdapters.PARTNERITableAdapter
        Me.RadniciTableAdapter1 = New DominoConverter.dsGalbelixServerTableAdapters.RADNICITableAdapter
        Me.chkDopustiUvozIstihNarudzbi = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.UltraTabPageControl2.SuspendLayout()
        CType(Me.grpNewDistributor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpNewDistributor.SuspendLayout()
        CType(Me.icObrtName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.icPostalCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.icCity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.icAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.icDistributorType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.icPensionFond, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.icOIB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.icFirstName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.icLastName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox2.SuspendLayout()
        CType(Me.icRealDiscountRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.icIznosSaPDV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.icAdditionalDiscount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.icTotalAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.icUmanjenjePopusta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.icPDV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.icTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.icAdditionalDiscountRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.icWithHoldings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.icIznosBezPDV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox1.SuspendLayout()
        CType(Me.UltraGroupBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox5.SuspendLayout()
        CType(Me.icPartner, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.icDiscountRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox3.SuspendLayout()
        CType(Me.icTotalFreight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.icTotalPH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.icTotalRetail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.icProductRTL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.icDiscountAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.icProductEAB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl1.SuspendLayout()
        CType(Me.txtPodaci, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridStavke, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridZaglavlja, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGalbeLixServer1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabControl1.SuspendLayout()
        CType(Me.chkDopustiUvozIstihNarudzbi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.grpNewDistributor)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraGroupBox2)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraGroupBox1)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(909, 550)
        '
        'grpNewDistributor
        '
        Me.grpNewDistributor.Controls.Add(Me.pictRegos)
        Me.grpNewDistributor.Controls.Add(Me.icObrtName)
        Me.grpNewDistributor.Controls.Add(Me.btnAddDistributor)
        Me.grpNewDistributor.Controls.Add(Me.icPostalCode)
        Me.grpNewDistributor.Controls.Add(Me.icCity)
        Me.grpNewDistributor.Controls.Add(Me.icAddress)
        Me.grpNewDistributor.Controls.Add(Me.icDistributorType)
        Me.grpNewDistributor.Controls.Add(Me.icPensionFond)
        Me.grpNewDistributor.Controls.Add(Me.icOIB)
        Me.grpNewDistributor.Controls.Add(Me.icFirstName)
        Me.grpNewDistributor.Controls.Add(Me.icLastName)
        Me.grpNewDistributor.Location = New System.Drawing.Point(511, 2)
        Me.grpNewDistributor.Name = "grpNewDistributor"
        Me.grpNewDistributor.Size = New System.Drawing.Size(387, 545)
        Me.grpNewDistributor.TabIndex = 0
        Me.grpNewDistributor.Text = "Podaci o kupcu"
        Me.grpNewDistributor.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2010
        '
        'pictRegos
        '
        Me.pictRegos.BorderShadowColor = System.Drawing.Color.Empty
        Me.pictRegos.Location = New System.Drawing.Point(16, 370)
        Me.pictRegos.Name = "pictRegos"
        Me.pictRegos.ScaleImage = Infragistics.Win.ScaleImage.Never
        Me.pictRegos.Size = New System.Drawing.Size(199, 50)
        Me.pictRegos.TabIndex = 10
        '
        'icObrtName
        '
        EditorButton1.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2010Button
        EditorButton1.Text = "Naziv obrta"
        EditorButton1.Width = 105
        Me.icObrtName.ButtonsLeft.Add(EditorButton1)
        Me.icObrtName.Location = New System.Drawing.Point(16, 87)
        Me.icObrtName.MaxLength = 50
        Me.icObrtName.Name = "icObrtName"
        Me.icObrtName.Size = New System.Drawing.Size(348, 21)
        Me.icObrtName.TabIndex = 2
        '
        'btnAddDistributor
        '
        Me.btnAddDistributor.Location = New System.Drawing.Point(220, 370)
        Me.btnAddDistributor.Name = "btnAddDistributor"
        Me.btnAddDistributor.Size = New System.Drawing.Size(143, 50)
        Me.btnAddDistributor.TabIndex = 9
        Me.btnAddDistributor.TabStop = False
        Me.btnAddDistributor.Text = "Spremi kupca"
        '
        'icPostalCode
        '
        EditorButton2.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2013Button
        EditorButton2.Text = "Pošt. broj"
        EditorButton2.Width = 105
        Me.icPostalCode.ButtonsLeft.Add(EditorButton2)
        Me.icPostalCode.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        Me.icPostalCode.Location = New System.Drawing.Point(16, 314)
        Me.icPostalCode.MaxLength = 5
        Me.icPostalCode.Name = "icPostalCode"
        Me.icPostalCode.Size = New System.Drawing.Size(199, 21)
        Me.icPostalCode.TabIndex = 7
        '
        'icCity
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColor2 = System.Drawing.Color.White
        Me.icCity.Appearance = Appearance1
        Me.icCity.BackColor = System.Drawing.Color.White
        EditorButton3.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2010Button
        EditorButton3.Text = "Mjesto"
        EditorButton3.Width = 105
        Me.icCity.ButtonsLeft.Add(EditorButton3)
        Me.icCity.Location = New System.Drawing.Point(16, 341)
        Me.icCity.Name = "icCity"
        Me.icCity.ReadOnly = True
        Me.icCity.Size = New System.Drawing.Size(348, 21)
        Me.icCity.TabIndex = 8
        Me.icCity.TabStop = False
        '
        'icAddress
        '
        EditorButton4.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2010Button
        EditorButton4.Text = "Ulica i kućni broj"
        EditorButton4.Width = 105
        Me.icAddress.ButtonsLeft.Add(EditorButton4)
        Me.icAddress.Location = New System.Drawing.Point(16, 287)
        Me.icAddress.MaxLength = 50
        Me.icAddress.Name = "icAddress"
        Me.icAddress.Size = New System.Drawing.Size(348, 21)
        Me.icAddress.TabIndex = 6
        '
        'icDistributorType
        '
        Me.icDistributorType.BackColor = System.Drawing.Color.Transparent
        Me.icDistributorType.BackColorInternal = System.Drawing.Color.Transparent
        Me.icDistributorType.CheckedIndex = 0
        ValueListItem1.DataValue = 1
        ValueListItem1.DisplayText = "Krajnji korisnik"
        ValueListItem2.DataValue = 2
        ValueListItem2.DisplayText = "Obrtnik"
        ValueListItem3.DataValue = 3
        ValueListItem3.DisplayText = "Samostalna djelatnost"
        Me.icDistributorType.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2, ValueListItem3})
        Me.icDistributorType.Location = New System.Drawing.Point(16, 225)
        Me.icDistributorType.Name = "icDistributorType"
        Me.icDistributorType.Size = New System.Drawing.Size(348, 49)
        Me.icDistributorType.TabIndex = 5
        Me.icDistributorType.Text = "Krajnji korisnik"
        '
        'icPensionFond
        '
        Me.icPensionFond.BackColor = System.Drawing.Color.Transparent
        Me.icPensionFond.BackColorInternal = System.Drawing.Color.Transparent
        Me.icPensionFond.CheckedIndex = 1
        ValueListItem4.DataValue = "1"
        ValueListItem4.DisplayText = "U prvom stupu mirovinskog"
        ValueListItem5.DataValue = "2"
        ValueListItem5.DisplayText = "U prvom i drugom stupu mirovinskog"
        ValueListItem6.DataValue = "R"
        ValueListItem6.DisplayText = "Nije obveznik doprinosa"
        Me.icPensionFond.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem4, ValueListItem5, ValueListItem6})
        Me.icPensionFond.Location = New System.Drawing.Point(16, 158)
        Me.icPensionFond.Name = "icPensionFond"
        Me.icPensionFond.Size = New System.Drawing.Size(348, 49)
        Me.icPensionFond.TabIndex = 4
        Me.icPensionFond.Text = "U prvom i drugom stupu mirovinskog"
        '
        'icOIB
        '
        EditorButton5.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2010Button
        EditorButton5.Text = "OIB"
        EditorButton5.Width = 105
        Me.icOIB.ButtonsLeft.Add(EditorButton5)
        Me.icOIB.Location = New System.Drawing.Point(16, 116)
        Me.icOIB.MaxLength = 11
        Me.icOIB.Name = "icOIB"
        Me.icOIB.Size = New System.Drawing.Size(256, 21)
        Me.icOIB.TabIndex = 3
        '
        'icFirstName
        '
        EditorButton6.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2010Button
        EditorButton6.Text = "Ime"
        EditorButton6.Width = 105
        Me.icFirstName.ButtonsLeft.Add(EditorButton6)
        Me.icFirstName.Location = New System.Drawing.Point(16, 33)
        Me.icFirstName.MaxLength = 50
        Me.icFirstName.Name = "icFirstName"
        Me.icFirstName.Size = New System.Drawing.Size(348, 21)
        Me.icFirstName.TabIndex = 0
        '
        'icLastName
        '
        EditorButton7.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2010Button
        EditorButton7.Text = "Prezime"
        EditorButton7.Width = 105
        Me.icLastName.ButtonsLeft.Add(EditorButton7)
        Me.icLastName.Location = New System.Drawing.Point(16, 60)
        Me.icLastName.MaxLength = 50
        Me.icLastName.Name = "icLastName"
        Me.icLastName.Size = New System.Drawing.Size(348, 21)
        Me.icLastName.TabIndex = 1
        '
        'UltraGroupBox2
        '
        Me.UltraGroupBox2.Controls.Add(Me.icRealDiscountRate)
        Me.UltraGroupBox2.Controls.Add(Me.icIznosSaPDV)
        Me.UltraGroupBox2.Controls.Add(Me.icAdditionalDiscount)
        Me.UltraGroupBox2.Controls.Add(Me.icTotalAmount)
        Me.UltraGroupBox2.Controls.Add(Me.icUmanjenjePopusta)
        Me.UltraGroupBox2.Controls.Add(Me.icPDV)
        Me.UltraGroupBox2.Controls.Add(Me.icTotal)
        Me.UltraGroupBox2.Controls.Add(Me.icAdditionalDiscountRate)
        Me.UltraGroupBox2.Controls.Add(Me.icWithHoldings)
        Me.UltraGroupBox2.Controls.Add(Me.icIznosBezPDV)
        Me.UltraGroupBox2.Location = New System.Drawing.Point(11, 319)
        Me.UltraGroupBox2.Name = "UltraGroupBox2"
        Me.UltraGroupBox2.Size = New System.Drawing.Size(481, 228)
        Me.UltraGroupBox2.TabIndex = 2
        Me.UltraGroupBox2.Text = "Izračunati iznosi"
        Me.UltraGroupBox2.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2010
        '
        'icRealDiscountRate
        '
        Appearance2.BackColor = System.Drawing.Color.White
        Me.icRealDiscountRate.Appearance = Appearance2
        Me.icRealDiscountRate.BackColor = System.Drawing.Color.White
        EditorButton8.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2010Button
        EditorButton8.Text = "Ispravni popust"
        EditorButton8.Width = 105
        Me.icRealDiscountRate.ButtonsLeft.Add(EditorButton8)
        Me.icRealDiscountRate.FormatProvider = New System.Globalization.CultureInfo("hr-HR")
        Me.icRealDiscountRate.FormatString = "###,###,##0.00000"
        Me.icRealDiscountRate.Location = New System.Drawing.Point(17, 24)
        Me.icRealDiscountRate.MaskInput = "nnn,nnn,nnn.nnnnn"
        Me.icRealDiscountRate.MaxValue = 100.0R
        Me.icRealDiscountRate.MinValue = 0.0R
        Me.icRealDiscountRate.Name = "icRealDiscountRate"
        Me.icRealDiscountRate.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.icRealDiscountRate.ReadOnly = True
        Me.icRealDiscountRate.Size = New System.Drawing.Size(181, 21)
        Me.icRealDiscountRate.TabIndex = 0
        Me.icRealDiscountRate.TabNavigation = Infragistics.Win.UltraWinMaskedEdit.MaskedEditTabNavigation.NextControl
        Me.icRealDiscountRate.TabStop = False
        '
        'icIznosSaPDV
        '
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.BackColorDisabled = System.Drawing.Color.White
        Appearance3.BackColorDisabled2 = System.Drawing.Color.White
        Me.icIznosSaPDV.Appearance = Appearance3
        Me.icIznosSaPDV.BackColor = System.Drawing.Color.White
        EditorButton9.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2010Button
        EditorButton9.Text = "Iznos s PDV-om"
        EditorButton9.Width = 105
        Me.icIznosSaPDV.ButtonsLeft.Add(EditorButton9)
        Me.icIznosSaPDV.FormatProvider = New System.Globalization.CultureInfo("hr-HR")
        Me.icIznosSaPDV.FormatString = "###,###,##0.00"
        Me.icIznosSaPDV.Location = New System.Drawing.Point(17, 179)
        Me.icIznosSaPDV.MaskInput = "nnn,nnn,nnn.nn"
        Me.icIznosSaPDV.Name = "icIznosSaPDV"
        Me.icIznosSaPDV.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.icIznosSaPDV.ReadOnly = True
        Me.icIznosSaPDV.Size = New System.Drawing.Size(181, 21)
        Me.icIznosSaPDV.TabIndex = 7
        Me.icIznosSaPDV.TabStop = False
        '
        'icAdditionalDiscount
        '
        Appearance4.BackColor = System.Drawing.Color.White
        Appearance4.BackColorDisabled = System.Drawing.Color.White
        Appearance4.BackColorDisabled2 = System.Drawing.Color.White
        Me.icAdditionalDiscount.Appearance = Appearance4
        Me.icAdditionalDiscount.BackColor = System.Drawing.Color.White
        EditorButton10.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2010Button
        EditorButton10.Text = "Oporezivi popust"
        EditorButton10.Width = 105
        Me.icAdditionalDiscount.ButtonsLeft.Add(EditorButton10)
        Me.icAdditionalDiscount.FormatProvider = New System.Globalization.CultureInfo("hr-HR")
        Me.icAdditionalDiscount.FormatString = "###,###,##0.00"
        Me.icAdditionalDiscount.Location = New System.Drawing.Point(17, 87)
        Me.icAdditionalDiscount.MaskInput = "nnn,nnn,nnn.nn"
        Me.icAdditionalDiscount.Name = "icAdditionalDiscount"
        Me.icAdditionalDiscount.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.icAdditionalDiscount.ReadOnly = True
        Me.icAdditionalDiscount.Size = New System.Drawing.Size(181, 21)
        Me.icAdditionalDiscount.TabIndex = 2
        Me.icAdditionalDiscount.TabStop = False
        '
        'icTotalAmount
        '
        Appearance5.BackColor = System.Drawing.Color.White
        Appearance5.BackColor2 = System.Drawing.Color.White
        Me.icTotalAmount.Appearance = Appearance5
        Me.icTotalAmount.BackColor = System.Drawing.Color.White
        EditorButton11.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2010Button
        EditorButton11.Text = "Iznos narudžbe"
        EditorButton11.Width = 105
        Me.icTotalAmount.ButtonsLeft.Add(EditorButton11)
        Me.icTotalAmount.FormatProvider = New System.Globalization.CultureInfo("hr-HR")
        Me.icTotalAmount.FormatString = "###,###,##0.00"
        Me.icTotalAmount.Location = New System.Drawing.Point(17, 51)
        Me.icTotalAmount.MaskInput = "nnn,nnn,nnn.nn"
        Me.icTotalAmount.MinValue = 0.0R
        Me.icTotalAmount.Name = "icTotalAmount"
        Me.icTotalAmount.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.icTotalAmount.ReadOnly = True
        Me.icTotalAmount.Size = New System.Drawing.Size(181, 21)
        Me.icTotalAmount.TabIndex = 1
        Me.icTotalAmount.TabNavigation = Infragistics.Win.UltraWinMaskedEdit.MaskedEditTabNavigation.NextControl
        Me.icTotalAmount.TabStop = False
        '
        'icUmanjenjePopusta
        '
        Appearance6.BackColor = System.Drawing.Color.White
        Me.icUmanjenjePopusta.Appearance = Appearance6
        Me.icUmanjenjePopusta.BackColor = System.Drawing.Color.White
        EditorButton12.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2010Button
        EditorButton12.Text = "Popust"
        EditorButton12.Width = 105
        Me.icUmanjenjePopusta.ButtonsLeft.Add(EditorButton12)
        Me.icUmanjenjePopusta.FormatProvider = New System.Globalization.CultureInfo("hr-HR")
        Me.icUmanjenjePopusta.FormatString = "###,###,##0.00"
        Me.icUmanjenjePopusta.Location = New System.Drawing.Point(17, 156)
        Me.icUmanjenjePopusta.MaskInput = "nnn,nnn,nnn.nn"
        Me.icUmanjenjePopusta.Name = "icUmanjenjePopusta"
        Me.icUmanjenjePopusta.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.icUmanjenjePopusta.ReadOnly = True
        Me.icUmanjenjePopusta.Size = New System.Drawing.Size(181, 21)
        Me.icUmanjenjePopusta.TabIndex = 6
        Me.icUmanjenjePopusta.TabStop = False
        '
        'icPDV
        '
        Appearance7.BackColor = System.Drawing.Color.White
        Appearance7.BackColorDisabled = System.Drawing.Color.White
        Appearance7.BackColorDisabled2 = System.Drawing.Color.White
        Me.icPDV.Appearance = Appearance7
        Me.icPDV.BackColor = System.Drawing.Color.White
        EditorButton13.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2010Button
        EditorButton13.Text = "Iznos PDV-a"
        EditorButton13.Width = 105
        Me.icPDV.ButtonsLeft.Add(EditorButton13)
        Me.icPDV.FormatProvider = New System.Globalization.CultureInfo("hr-HR")
        Me.icPDV.FormatString = "###,###,##0.00"
        Me.icPDV.Location = New System.Drawing.Point(17, 133)
        Me.icPDV.MaskInput = "nnn,nnn,nnn.nn"
        Me.icPDV.Name = "icPDV"
        Me.icPDV.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.icPDV.ReadOnly = True
        Me.icPDV.Size = New System.Drawing.Size(181, 21)
        Me.icPDV.TabIndex = 5
        Me.icPDV.TabStop = False
        '
        'icTotal
        '
        Appearance8.BackColor = System.Drawing.Color.White
        Appearance8.BackColorDisabled = System.Drawing.Color.White
        Appearance8.BackColorDisabled2 = System.Drawing.Color.White
        Me.icTotal.Appearance = Appearance8
        Me.icTotal.BackColor = System.Drawing.Color.White
        Me.icTotal.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        EditorButton14.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2010Button
        EditorButton14.Text = "TOTAL"
        EditorButton14.Width = 105
        Me.icTotal.ButtonsLeft.Add(EditorButton14)
        Me.icTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.icTotal.FormatProvider = New System.Globalization.CultureInfo("hr-HR")
        Me.icTotal.FormatString = "###,###,##0.00"
        Me.icTotal.Location = New System.Drawing.Point(204, 185)
        Me.icTotal.MaskInput = "nnn,nnn,nnn.nn"
        Me.icTotal.Name = "icTotal"
        Me.icTotal.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.icTotal.ReadOnly = True
        Me.icTotal.Size = New System.Drawing.Size(273, 39)
        Me.icTotal.TabIndex = 9
        Me.icTotal.TabStop = False
        '
        'icAdditionalDiscountRate
        '
        Appearance9.BackColor = System.Drawing.Color.White
        Appearance9.BackColorDisabled = System.Drawing.Color.White
        Appearance9.BackColorDisabled2 = System.Drawing.Color.White
        Me.icAdditionalDiscountRate.Appearance = Appearance9
        Me.icAdditionalDiscountRate.BackColor = System.Drawing.Color.White
        Me.icAdditionalDiscountRate.FormatProvider = New System.Globalization.CultureInfo("hr-HR")
        Me.icAdditionalDiscountRate.FormatString = "##0.00\%"
        Me.icAdditionalDiscountRate.Location = New System.Drawing.Point(204, 87)
        Me.icAdditionalDiscountRate.Name = "icAdditionalDiscountRate"
        Me.icAdditionalDiscountRate.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.icAdditionalDiscountRate.ReadOnly = True
        Me.icAdditionalDiscountRate.Size = New System.Drawing.Size(62, 21)
        Me.icAdditionalDiscountRate.TabIndex = 3
        Me.icAdditionalDiscountRate.TabStop = False
        '
        'icWithHoldings
        '
        Appearance10.BackColor = System.Drawing.Color.White
        Appearance10.BackColorDisabled = System.Drawing.Color.White
        Appearance10.BackColorDisabled2 = System.Drawing.Color.White
        Me.icWithHoldings.Appearance = Appearance10
        Me.icWithHoldings.BackColor = System.Drawing.Color.White
        EditorButton15.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2010Button
        EditorButton15.Text = "Porezi i doprinosi"
        EditorButton15.Width = 105
        Me.icWithHoldings.ButtonsLeft.Add(EditorButton15)
        Me.icWithHoldings.FormatProvider = New System.Globalization.CultureInfo("hr-HR")
        Me.icWithHoldings.FormatString = "###,###,##0.00"
        Me.icWithHoldings.Location = New System.Drawing.Point(17, 203)
        Me.icWithHoldings.MaskInput = "nnn,nnn,nnn.nn"
        Me.icWithHoldings.Name = "icWithHoldings"
        Me.icWithHoldings.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.icWithHoldings.ReadOnly = True
        Me.icWithHoldings.Size = New System.Drawing.Size(181, 21)
        Me.icWithHoldings.TabIndex = 8
        Me.icWithHoldings.TabStop = False
        '
        'icIznosBezPDV
        '
        Appearance11.BackColor = System.Drawing.Color.White
        Appearance11.BackColorDisabled = System.Drawing.Color.White
        Appearance11.BackColorDisabled2 = System.Drawing.Color.White
        Me.icIznosBezPDV.Appearance = Appearance11
        Me.icIznosBezPDV.BackColor = System.Drawing.Color.White
        EditorButton16.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2010Button
        EditorButton16.Text = "Osnovica za PDV"
        EditorButton16.Width = 105
        Me.icIznosBezPDV.ButtonsLeft.Add(EditorButton16)
        Me.icIznosBezPDV.FormatProvider = New System.Globalization.CultureInfo("hr-HR")
        Me.icIznosBezPDV.FormatString = "###,###,##0.00"
        Me.icIznosBezPDV.Location = New System.Drawing.Point(17, 110)
        Me.icIznosBezPDV.MaskInput = "nnn,nnn,nnn.nn"
        Me.icIznosBezPDV.Name = "icIznosBezPDV"
        Me.icIznosBezPDV.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.icIznosBezPDV.ReadOnly = True
        Me.icIznosBezPDV.Size = New System.Drawing.Size(181, 21)
        Me.icIznosBezPDV.TabIndex = 4
        Me.icIznosBezPDV.TabStop = False
        '
        'UltraGroupBox1
        '
        Me.UltraGroupBox1.Controls.Add(Me.btnPasteAndCalculate)
        Me.UltraGroupBox1.Controls.Add(Me.UltraGroupBox5)
        Me.UltraGroupBox1.Controls.Add(Me.UltraGroupBox3)
        Me.UltraGroupBox1.Controls.Add(Me.btnProvjera_i_Izracun)
        Me.UltraGroupBox1.Location = New System.Drawing.Point(11, 2)
        Me.UltraGroupBox1.Name = "UltraGroupBox1"
        Me.UltraGroupBox1.Size = New System.Drawing.Size(481, 313)
        Me.UltraGroupBox1.TabIndex = 0
        Me.UltraGroupBox1.Text = "Upišite podatke iz HS Oracle sustava"
        Me.UltraGroupBox1.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2010
        '
        'btnPasteAndCalculate
        '
        Me.btnPasteAndCalculate.Location = New System.Drawing.Point(204, 269)
        Me.btnPasteAndCalculate.Name = "btnPasteAndCalculate"
        Me.btnPasteAndCalculate.Size = New System.Drawing.Size(186, 32)
        Me.btnPasteAndCalculate.TabIndex = 3
        Me.btnPasteAndCalculate.Text = "PASTE && Calculate"
        '
        'UltraGroupBox5
        '
        Me.UltraGroupBox5.Controls.Add(Me.icPartner)
        Me.UltraGroupBox5.Controls.Add(Me.icDiscountRate)
        Me.UltraGroupBox5.Location = New System.Drawing.Point(6, 25)
        Me.UltraGroupBox5.Name = "UltraGroupBox5"
        Me.UltraGroupBox5.Size = New System.Drawing.Size(458, 89)
        Me.UltraGroupBox5.TabIndex = 0
        Me.UltraGroupBox5.Text = "Main Window"
        Me.UltraGroupBox5.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2010
        '
        'icPartner
        '
        EditorButton17.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2010Button
        EditorButton17.Text = "Distributer"
        EditorButton17.Width = 105
        Me.icPartner.ButtonsLeft.Add(EditorButton17)
        Me.icPartner.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.icPartner.Location = New System.Drawing.Point(8, 28)
        Me.icPartner.MaxLength = 10
        Me.icPartner.Name = "icPartner"
        Me.icPartner.ReadOnly = True
        Me.icPartner.Size = New System.Drawing.Size(258, 31)
        Me.icPartner.TabIndex = 0
        '
        'icDiscountRate
        '
        EditorButton18.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2010Button
        EditorButton18.Text = "Discount Percent"
        EditorButton18.Width = 105
        Me.icDiscountRate.ButtonsLeft.Add(EditorButton18)
        Me.icDiscountRate.FormatProvider = New System.Globalization.CultureInfo("hr-HR")
        Me.icDiscountRate.FormatString = "###,###,##0.00000"
        Me.icDiscountRate.Location = New System.Drawing.Point(8, 61)
        Me.icDiscountRate.MaskInput = "nnn,nnn,nnn.nnnnn"
        Me.icDiscountRate.MaxValue = 100.0R
        Me.icDiscountRate.MinValue = 0.0R
        Me.icDiscountRate.Name = "icDiscountRate"
        Me.icDiscountRate.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.icDiscountRate.ReadOnly = True
        Me.icDiscountRate.Size = New System.Drawing.Size(181, 21)
        Me.icDiscountRate.TabIndex = 1
        Me.icDiscountRate.TabNavigation = Infragistics.Win.UltraWinMaskedEdit.MaskedEditTabNavigation.NextControl
        '
        'UltraGroupBox3
        '
        Me.UltraGroupBox3.Controls.Add(Me.icTotalFreight)
        Me.UltraGroupBox3.Controls.Add(Me.icTotalPH)
        Me.UltraGroupBox3.Controls.Add(Me.icTotalRetail)
        Me.UltraGroupBox3.Controls.Add(Me.icProductRTL)
        Me.UltraGroupBox3.Controls.Add(Me.icDiscountAmount)
        Me.UltraGroupBox3.Controls.Add(Me.icProductEAB)
        Me.UltraGroupBox3.Location = New System.Drawing.Point(6, 120)
        Me.UltraGroupBox3.Name = "UltraGroupBox3"
        Me.UltraGroupBox3.Size = New System.Drawing.Size(384, 145)
        Me.UltraGroupBox3.TabIndex = 1
        Me.UltraGroupBox3.Text = "Order Payments Window"
        Me.UltraGroupBox3.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2010
        '
        'icTotalFreight
        '
        EditorButton19.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2010Button
        EditorButton19.Text = "Freight"
        EditorButton19.Width = 105
        Me.icTotalFreight.ButtonsLeft.Add(EditorButton19)
        Me.icTotalFreight.FormatProvider = New System.Globalization.CultureInfo("hr-HR")
        Me.icTotalFreight.FormatString = "###,###,##0.00"
        Me.icTotalFreight.Location = New System.Drawing.Point(193, 58)
        Me.icTotalFreight.MaskInput = "nnn,nnn,nnn.nn"
        Me.icTotalFreight.MaxValue = 999999.0R
        Me.icTotalFreight.MinValue = 0.0R
        Me.icTotalFreight.Name = "icTotalFreight"
        Me.icTotalFreight.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.icTotalFreight.ReadOnly = True
        Me.icTotalFreight.Size = New System.Drawing.Size(181, 21)
        Me.icTotalFreight.TabIndex = 3
        Me.icTotalFreight.TabNavigation = Infragistics.Win.UltraWinMaskedEdit.MaskedEditTabNavigation.NextControl
        '
        'icTotalPH
        '
        EditorButton20.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2010Button
        EditorButton20.Text = "Pkg and Hnd"
        EditorButton20.Width = 105
        Me.icTotalPH.ButtonsLeft.Add(EditorButton20)
        Me.icTotalPH.FormatProvider = New System.Globalization.CultureInfo("hr-HR")
        Me.icTotalPH.FormatString = "###,###,##0.00"
        Me.icTotalPH.Location = New System.Drawing.Point(6, 58)
        Me.icTotalPH.MaskInput = "nnn,nnn,nnn.nn"
        Me.icTotalPH.MaxValue = 999999.0R
        Me.icTotalPH.MinValue = 0.0R
        Me.icTotalPH.Name = "icTotalPH"
        Me.icTotalPH.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.icTotalPH.ReadOnly = True
        Me.icTotalPH.Size = New System.Drawing.Size(181, 21)
        Me.icTotalPH.TabIndex = 2
        Me.icTotalPH.TabNavigation = Infragistics.Win.UltraWinMaskedEdit.MaskedEditTabNavigation.NextControl
        '
        'icTotalRetail
        '
        EditorButton21.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2010Button
        EditorButton21.Text = "Total Rtl"
        EditorButton21.Width = 105
        Me.icTotalRetail.ButtonsLeft.Add(EditorButton21)
        Me.icTotalRetail.FormatProvider = New System.Globalization.CultureInfo("hr-HR")
        Me.icTotalRetail.FormatString = "###,###,##0.00"
        Me.icTotalRetail.Location = New System.Drawing.Point(6, 26)
        Me.icTotalRetail.MaskInput = "nnn,nnn,nnn.nn"
        Me.icTotalRetail.MaxValue = 999999.0R
        Me.icTotalRetail.MinValue = 0.0R
        Me.icTotalRetail.Name = "icTotalRetail"
        Me.icTotalRetail.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.icTotalRetail.ReadOnly = True
        Me.icTotalRetail.Size = New System.Drawing.Size(181, 21)
        Me.icTotalRetail.TabIndex = 0
        Me.icTotalRetail.TabNavigation = Infragistics.Win.UltraWinMaskedEdit.MaskedEditTabNavigation.NextControl
        '
        'icProductRTL
        '
        EditorButton22.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2010Button
        EditorButton22.Text = "Product Rtl"
        EditorButton22.Width = 105
        Me.icProductRTL.ButtonsLeft.Add(EditorButton22)
        Me.icProductRTL.FormatProvider = New System.Globalization.CultureInfo("hr-HR")
        Me.icProductRTL.FormatString = "###,###,##0.00"
        Me.icProductRTL.Location = New System.Drawing.Point(6, 114)
        Me.icProductRTL.MaskInput = "nnn,nnn,nnn.nn"
        Me.icProductRTL.MaxValue = 999999.0R
        Me.icProductRTL.MinValue = 0.0R
        Me.icProductRTL.Name = "icProductRTL"
        Me.icProductRTL.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.icProductRTL.ReadOnly = True
        Me.icProductRTL.Size = New System.Drawing.Size(181, 21)
        Me.icProductRTL.TabIndex = 5
        Me.icProductRTL.TabNavigation = Infragistics.Win.UltraWinMaskedEdit.MaskedEditTabNavigation.NextControl
        '
        'icDiscountAmount
        '
        EditorButton23.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2010Button
        EditorButton23.Text = "Disc Amt"
        EditorButton23.Width = 105
        Me.icDiscountAmount.ButtonsLeft.Add(EditorButton23)
        Me.icDiscountAmount.FormatProvider = New System.Globalization.CultureInfo("hr-HR")
        Me.icDiscountAmount.FormatString = "###,###,##0.00"
        Me.icDiscountAmount.Location = New System.Drawing.Point(193, 26)
        Me.icDiscountAmount.MaskInput = "nnn,nnn,nnn.nn"
        Me.icDiscountAmount.MaxValue = 999999.0R
        Me.icDiscountAmount.MinValue = 0.0R
        Me.icDiscountAmount.Name = "icDiscountAmount"
        Me.icDiscountAmount.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.icDiscountAmount.ReadOnly = True
        Me.icDiscountAmount.Size = New System.Drawing.Size(181, 21)
        Me.icDiscountAmount.TabIndex = 1
        Me.icDiscountAmount.TabNavigation = Infragistics.Win.UltraWinMaskedEdit.MaskedEditTabNavigation.NextControl
        '
        'icProductEAB
        '
        EditorButton24.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2010Button
        EditorButton24.Text = "Product EAB"
        EditorButton24.Width = 105
        Me.icProductEAB.ButtonsLeft.Add(EditorButton24)
        Me.icProductEAB.FormatProvider = New System.Globalization.CultureInfo("hr-HR")
        Me.icProductEAB.FormatString = "###,###,##0.00"
        Me.icProductEAB.Location = New System.Drawing.Point(6, 85)
        Me.icProductEAB.MaskInput = "nnn,nnn,nnn.nn"
        Me.icProductEAB.MaxValue = 999999.0R
        Me.icProductEAB.MinValue = 0.0R
        Me.icProductEAB.Name = "icProductEAB"
        Me.icProductEAB.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.icProductEAB.ReadOnly = True
        Me.icProductEAB.Size = New System.Drawing.Size(181, 21)
        Me.icProductEAB.TabIndex = 4
        Me.icProductEAB.TabNavigation = Infragistics.Win.UltraWinMaskedEdit.MaskedEditTabNavigation.NextControl
        '
        'btnProvjera_i_Izracun
        '
        Me.btnProvjera_i_Izracun.Location = New System.Drawing.Point(6, 269)
        Me.btnProvjera_i_Izracun.Name = "btnProvjera_i_Izracun"
        Me.btnProvjera_i_Izracun.Size = New System.Drawing.Size(186, 32)
        Me.btnProvjera_i_Izracun.TabIndex = 2
        Me.btnProvjera_i_Izracun.Text = "Calculate"
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.chkDopustiUvozIstihNarudzbi)
        Me.UltraTabPageControl1.Controls.Add(Me.txtPodaci)
        Me.UltraTabPageControl1.Controls.Add(Me.gridStavke)
        Me.UltraTabPageControl1.Controls.Add(Me.gridZaglavlja)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Padding = New System.Windows.Forms.Padding(10)
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(909, 550)
        '
        'txtPodaci
        '
        EditorButton25.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2013Button
        EditorButton25.Text = "GalbeLix izvorni podaci"
        Me.txtPodaci.ButtonsLeft.Add(EditorButton25)
        Appearance12.FontData.SizeInPoints = 10.0!
        Appearance12.Image = My.Resources.Resources.Download_From_Harddisk
        EditorButton26.Appearance = Appearance12
        EditorButton26.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2013Button
        EditorButton26.Text = "Izbor"
        EditorButton26.Width = 80
        Appearance13.FontData.SizeInPoints = 10.0!
        Appearance13.Image = My.Resources.Resources.Domino
        EditorButton27.Appearance = Appearance13
        EditorButton27.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2013Button
        EditorButton27.Text = "Domino"
        EditorButton27.Width = 80
        Me.txtPodaci.ButtonsRight.Add(EditorButton26)
        Me.txtPodaci.ButtonsRight.Add(EditorButton27)
        Me.txtPodaci.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtPodaci.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPodaci.Location = New System.Drawing.Point(10, 10)
        Me.txtPodaci.Name = "txtPodaci"
        Me.txtPodaci.Size = New System.Drawing.Size(889, 31)
        Me.txtPodaci.TabIndex = 0
        Me.txtPodaci.Text = "Podaci nisu izabrani"
        '
        'gridStavke
        '
        Me.gridStavke.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance14.BackColor = System.Drawing.SystemColors.Window
        Appearance14.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.gridStavke.DisplayLayout.Appearance = Appearance14
        Me.gridStavke.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance15.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance15.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance15.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance15.BorderColor = System.Drawing.SystemColors.Window
        Me.gridStavke.DisplayLayout.GroupByBox.Appearance = Appearance15
        Appearance16.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gridStavke.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance16
        Me.gridStavke.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance17.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance17.BackColor2 = System.Drawing.SystemColors.Control
        Appearance17.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance17.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gridStavke.DisplayLayout.GroupByBox.PromptAppearance = Appearance17
        Me.gridStavke.DisplayLayout.MaxColScrollRegions = 1
        Me.gridStavke.DisplayLayout.MaxRowScrollRegions = 1
        Appearance18.BackColor = System.Drawing.SystemColors.Window
        Appearance18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gridStavke.DisplayLayout.Override.ActiveCellAppearance = Appearance18
        Appearance19.BackColor = System.Drawing.SystemColors.Highlight
        Appearance19.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.gridStavke.DisplayLayout.Override.ActiveRowAppearance = Appearance19
        Me.gridStavke.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.gridStavke.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance20.BackColor = System.Drawing.SystemColors.Window
        Me.gridStavke.DisplayLayout.Override.CardAreaAppearance = Appearance20
        Appearance21.BorderColor = System.Drawing.Color.Silver
        Appearance21.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.gridStavke.DisplayLayout.Override.CellAppearance = Appearance21
        Me.gridStavke.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.gridStavke.DisplayLayout.Override.CellPadding = 0
        Appearance22.BackColor = System.Drawing.SystemColors.Control
        Appearance22.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance22.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance22.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance22.BorderColor = System.Drawing.SystemColors.Window
        Me.gridStavke.DisplayLayout.Override.GroupByRowAppearance = Appearance22
        Appearance23.TextHAlignAsString = "Left"
        Me.gridStavke.DisplayLayout.Override.HeaderAppearance = Appearance23
        Me.gridStavke.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.gridStavke.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance24.BackColor = System.Drawing.SystemColors.Window
        Appearance24.BorderColor = System.Drawing.Color.Silver
        Me.gridStavke.DisplayLayout.Override.RowAppearance = Appearance24
        Me.gridStavke.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance25.BackColor = System.Drawing.SystemColors.ControlLight
        Me.gridStavke.DisplayLayout.Override.TemplateAddRowAppearance = Appearance25
        Me.gridStavke.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.gridStavke.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.gridStavke.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.gridStavke.Location = New System.Drawing.Point(10, 208)
        Me.gridStavke.Name = "gridStavke"
        Me.gridStavke.Size = New System.Drawing.Size(891, 251)
        Me.gridStavke.TabIndex = 3
        Me.gridStavke.Text = "Stavke narudžbi"
        '
        'gridZaglavlja
        '
        Me.gridZaglavlja.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance26.BackColor = System.Drawing.SystemColors.Window
        Appearance26.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.gridZaglavlja.DisplayLayout.Appearance = Appearance26
        Me.gridZaglavlja.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance27.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance27.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance27.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance27.BorderColor = System.Drawing.SystemColors.Window
        Me.gridZaglavlja.DisplayLayout.GroupByBox.Appearance = Appearance27
        Appearance28.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gridZaglavlja.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance28
        Me.gridZaglavlja.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance29.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance29.BackColor2 = System.Drawing.SystemColors.Control
        Appearance29.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance29.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gridZaglavlja.DisplayLayout.GroupByBox.PromptAppearance = Appearance29
        Me.gridZaglavlja.DisplayLayout.MaxColScrollRegions = 1
        Me.gridZaglavlja.DisplayLayout.MaxRowScrollRegions = 1
        Appearance30.BackColor = System.Drawing.SystemColors.Window
        Appearance30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gridZaglavlja.DisplayLayout.Override.ActiveCellAppearance = Appearance30
        Appearance31.BackColor = System.Drawing.SystemColors.Highlight
        Appearance31.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.gridZaglavlja.DisplayLayout.Override.ActiveRowAppearance = Appearance31
        Me.gridZaglavlja.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.gridZaglavlja.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance32.BackColor = System.Drawing.SystemColors.Window
        Me.gridZaglavlja.DisplayLayout.Override.CardAreaAppearance = Appearance32
        Appearance33.BorderColor = System.Drawing.Color.Silver
        Appearance33.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.gridZaglavlja.DisplayLayout.Override.CellAppearance = Appearance33
        Me.gridZaglavlja.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.gridZaglavlja.DisplayLayout.Override.CellPadding = 0
        Appearance34.BackColor = System.Drawing.SystemColors.Control
        Appearance34.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance34.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance34.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance34.BorderColor = System.Drawing.SystemColors.Window
        Me.gridZaglavlja.DisplayLayout.Override.GroupByRowAppearance = Appearance34
        Appearance35.TextHAlignAsString = "Left"
        Me.gridZaglavlja.DisplayLayout.Override.HeaderAppearance = Appearance35
        Me.gridZaglavlja.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.gridZaglavlja.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance36.BackColor = System.Drawing.SystemColors.Window
        Appearance36.BorderColor = System.Drawing.Color.Silver
        Me.gridZaglavlja.DisplayLayout.Override.RowAppearance = Appearance36
        Me.gridZaglavlja.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance37.BackColor = System.Drawing.SystemColors.ControlLight
        Me.gridZaglavlja.DisplayLayout.Override.TemplateAddRowAppearance = Appearance37
        Me.gridZaglavlja.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.gridZaglavlja.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.gridZaglavlja.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.gridZaglavlja.Location = New System.Drawing.Point(8, 47)
        Me.gridZaglavlja.Name = "gridZaglavlja"
        Me.gridZaglavlja.Size = New System.Drawing.Size(891, 155)
        Me.gridZaglavlja.TabIndex = 2
        Me.gridZaglavlja.Text = "Popis narudžbi"
        '
        'btnSMS_CreditCardDenial
        '
        Me.btnSMS_CreditCardDenial.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance38.Image = My.Resources.Resources.sms_128
        Me.btnSMS_CreditCardDenial.Appearance = Appearance38
        Me.btnSMS_CreditCardDenial.ImageSize = New System.Drawing.Size(64, 64)
        Me.btnSMS_CreditCardDenial.Location = New System.Drawing.Point(729, 578)
        Me.btnSMS_CreditCardDenial.Name = "btnSMS_CreditCardDenial"
        Me.btnSMS_CreditCardDenial.Size = New System.Drawing.Size(170, 66)
        Me.btnSMS_CreditCardDenial.TabIndex = 13
        Me.btnSMS_CreditCardDenial.TabStop = False
        Me.btnSMS_CreditCardDenial.Text = "NEUSPJELA AUTORIZACIJA"
        '
        'btnSMS_Confirmal
        '
        Me.btnSMS_Confirmal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Appearance39.Image = My.Resources.Resources.sms_128
        Me.btnSMS_Confirmal.Appearance = Appearance39
        Me.btnSMS_Confirmal.ImageSize = New System.Drawing.Size(64, 64)
        Me.btnSMS_Confirmal.Location = New System.Drawing.Point(188, 578)
        Me.btnSMS_Confirmal.Name = "btnSMS_Confirmal"
        Me.btnSMS_Confirmal.Size = New System.Drawing.Size(170, 66)
        Me.btnSMS_Confirmal.TabIndex = 12
        Me.btnSMS_Confirmal.TabStop = False
        Me.btnSMS_Confirmal.Text = "PODIZANJE ROBE"
        '
        'btnSMS_Request
        '
        Me.btnSMS_Request.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Appearance40.Image = My.Resources.Resources.sms_128
        Me.btnSMS_Request.Appearance = Appearance40
        Me.btnSMS_Request.ImageSize = New System.Drawing.Size(64, 64)
        Me.btnSMS_Request.Location = New System.Drawing.Point(12, 578)
        Me.btnSMS_Request.Name = "btnSMS_Request"
        Me.btnSMS_Request.Size = New System.Drawing.Size(170, 66)
        Me.btnSMS_Request.TabIndex = 11
        Me.btnSMS_Request.TabStop = False
        Me.btnSMS_Request.Text = "ZAHTJEV"
        '
        'DsGalbeLixServer1
        '
        Me.DsGalbeLixServer1.DataSetName = "dsGalbeLixServer"
        Me.DsGalbeLixServer1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'IzuzeciTableAdapter1
        '
        Me.IzuzeciTableAdapter1.ClearBeforeFill = True
        '
        'UltraTabControl1
        '
        Me.UltraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl2)
        Me.UltraTabControl1.Location = New System.Drawing.Point(0, 0)
        Me.UltraTabControl1.Name = "UltraTabControl1"
        Me.UltraTabControl1.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.UltraTabControl1.Size = New System.Drawing.Size(913, 576)
        Me.UltraTabControl1.TabIndex = 0
        UltraTab2.TabPage = Me.UltraTabPageControl2
        UltraTab2.Text = "Izračun plaćanja"
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Preuzimanje računa"
        Me.UltraTabControl1.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab2, UltraTab1})
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(909, 550)
        '
        'MjestaTableAdapter1
        '
        Me.MjestaTableAdapter1.ClearBeforeFill = True
        '
        'KasA_DrugiDohodakTableAdapter1
        '
        Me.KasA_DrugiDohodakTableAdapter1.ClearBeforeFill = True
        '
        'PartneriTableAdapter
        '
        Me.PartneriTableAdapter.ClearBeforeFill = True
        '
        'RadniciTableAdapter1
        '
        Me.RadniciTableAdapter1.ClearBeforeFill = True
        '
        'chkDopustiUvozIstihNarudzbi
        '
        Me.chkDopustiUvozIstihNarudzbi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkDopustiUvozIstihNarudzbi.BackColor = System.Drawing.Color.Transparent
        Me.chkDopustiUvozIstihNarudzbi.BackColorInternal = System.Drawing.Color.Transparent
        Me.chkDopustiUvozIstihNarudzbi.Location = New System.Drawing.Point(744, 464)
        Me.chkDopustiUvozIstihNarudzbi.Name = "chkDopustiUvozIstihNarudzbi"
        Me.chkDopustiUvozIstihNarudzbi.Size = New System.Drawing.Size(160, 20)
        Me.chkDopustiUvozIstihNarudzbi.TabIndex = 4
        Me.chkDopustiUvozIstihNarudzbi.Text = "Dopusti uvoz iste narudžbe"
        '
        'GalbeLixZagreb
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(913, 670)
        Me.Controls.Add(Me.btnSMS_CreditCardDenial)
        Me.Controls.Add(Me.UltraTabControl1)
        Me.Controls.Add(Me.btnSMS_Confirmal)
        Me.Controls.Add(Me.btnSMS_Request)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "GalbeLixZagreb"
        Me.Text = "Alat za uvoz podataka iz sustava GalbeLixZagreb u Domino informacijski sustav"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.btnSMS_Request, 0)
        Me.Controls.SetChildIndex(Me.btnSMS_Confirmal, 0)
        Me.Controls.SetChildIndex(Me.UltraTabControl1, 0)
        Me.Controls.SetChildIndex(Me.btnSMS_CreditCardDenial, 0)
        Me.UltraTabPageControl2.ResumeLayout(False)
        CType(Me.grpNewDistributor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpNewDistributor.ResumeLayout(False)
        Me.grpNewDistributor.PerformLayout()
        CType(Me.icObrtName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.icPostalCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.icCity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.icAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.icDistributorType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.icPensionFond, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.icOIB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.icFirstName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.icLastName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox2.ResumeLayout(False)
        Me.UltraGroupBox2.PerformLayout()
        CType(Me.icRealDiscountRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.icIznosSaPDV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.icAdditionalDiscount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.icTotalAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.icUmanjenjePopusta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.icPDV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.icTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.icAdditionalDiscountRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.icWithHoldings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.icIznosBezPDV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox1.ResumeLayout(False)
        CType(Me.UltraGroupBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox5.ResumeLayout(False)
        Me.UltraGroupBox5.PerformLayout()
        CType(Me.icPartner, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.icDiscountRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox3.ResumeLayout(False)
        Me.UltraGroupBox3.PerformLayout()
        CType(Me.icTotalFreight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.icTotalPH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.icTotalRetail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.icProductRTL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.icDiscountAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.icProductEAB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.UltraTabPageControl1.PerformLayout()
        CType(Me.txtPodaci, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridStavke, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridZaglavlja, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGalbeLixServer1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabControl1.ResumeLayout(False)
        CType(Me.chkDopustiUvozIstihNarudzbi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
