''' <summary>
''' Maps one shop to the MT value and location prefix passed to the IRA fill. The loop below runs
''' one fill per instance.
''' </summary>
Public Class TauPortal
    Public LocID As Integer = -1 'ID prodajne, koja je povezana sa određenim portalom, null znači svi storeovi
    Public MT As String = ""  'određena vrijednost ili null, ako je null onda su svi portali istog MT
    Public LocPrefix As String = ""
    Public Sub New(ByVal LocID As Integer, ByVal MT As String, ByVal LocPrefix As String)
        Me.LocID = LocID
        Me.MT = MT
        Me.LocPrefix = LocPrefix
    End Sub
End Class
Public Class LanveMex
    Inherits BaseImporterForm
    ''' <summary>
    ''' KnjigaIra is the default. Set this before btnRun is clicked; it decides which import table
    ''' is filled.
    ''' </summary>
    Public TargetType As ConvertAndImportTargetType = ConvertAndImportTargetType.KnjigaIra


#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#End Region

    Private Sub btnQuit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuit.Click
        ' Application.Exit closes the whole application, not just this form.
        System.Windows.Forms.Application.Exit()
    End Sub

    Private Sub btnRun_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRun.Click
        'sa calendar contola treba povući datum poslovne godine, sa tim da je prvo for prvi dan poslovne godine, a drugo for zadnji dan poslovne
        My.Settings.Item("LanveMexSpecificConnectionString") = "Data Source=" + SQLHost + ";Initial Catalog=" + SQLDB + ";application name=DOMINO BYPASS TRIGGERS;Persist Security Info=False;User ID=" + SQLUSER + ";Password=" + SQLPASSWORD
        My.Settings.Item("LanveMexConnectionString") = "Data Source=" + SQLHost + ";Initial Catalog=LanveMex;application name=DOMINO BYPASS TRIGGERS;Persist Security Info=False;User ID=" + SQLUSER + ";Password=" + SQLPASSWORD
        ' Both are application-scoped settings, which Save does not write, so they hold for this
        ' run only.
        My.Settings.Save()

        Dim KomitentGodina As New dsLanveMex.KOMITENTIGODINEDataTable

        ' Uses the current database name and the two calendar dates. Only the first returned row
        ' is used later.
        KomitentigodineTableAdapter1.Fill(KomitentGodina, GlobFunc.SQLDB, icDatumOd.Value, icDatumDo.Value)

        ' Stops before the import tables are cleared, so a grid from an earlier run stays as it
        ' was.
        If KomitentGodina.Rows.Count = 0 Then
            MsgBox("Nije moguće dohvatiti radni period!", , "Greška")
            Exit Sub
        End If

        Dim lsStoreovi As New List(Of TauPortal)

        'lsStoreovi - prvi ID broj je na IS-u prodajna, a drugi ID je na domino IS-u partner. Kada se pod ID partner doda pod partneru u CRM sustavu Location ID onda CRM sustav sam zna na temelju eventa iz kojeg MT-a se podatak šalje
        'dakle, CRM sustav šalje samo ID partnera i ID Store.
        '
        'ono što napravi Import je da upamti za svakog partnera njegov Mt, kako bi kod komunikacije za artikle šalio upit na pravi MT,
        'a kod komunikacije po partnerima prosljeđuje povratne informacije o postojanju partnera na odgovarajuću stavku u Import tablici.
        lsStoreovi.Add(New TauPortal(1, "MT-1", ""))
        ' Three shops share MT-2 and differ only by prefix. Shop 1 has an empty prefix.
        lsStoreovi.Add(New TauPortal(7, "MT-2", "4K-"))
        lsStoreovi.Add(New TauPortal(8, "MT-2", "CN-"))
        lsStoreovi.Add(New TauPortal(9, "MT-2", "KP-"))
        lsStoreovi.Add(New TauPortal(10, "MT-3", "EC-"))


        ' With ClearBeforeFill off, each per-shop Fill appends to the rows of earlier shops
        ' instead of replacing them. That is why both tables are emptied by hand once, before the
        ' loop. Without that, rows from an earlier click would pile up.
        ImporT_IRA_TOLTableAdapter1.ClearBeforeFill = False
        ImporT_URA_TOLTableAdapter1.ClearBeforeFill = False
        DsLanveMex1.IMPORT_IRA_TOL.Rows.Clear()
        DsLanveMex1.IMPORT_URA_TOL.Rows.Clear()

        ' Only KnjigaIra fetches anything here. For KnjigaUra every pass does nothing, and the URA
        ' fill runs once after the loop, without shop parameters.
        For Each Store As TauPortal In lsStoreovi

            Try
                ' Row 0 exists because of the empty check above.
                Dim Godina As dsLanveMex.KOMITENTIGODINERow = CType(KomitentGodina.Rows(0), dsLanveMex.KOMITENTIGODINERow)


                If TargetType = ConvertAndImportTargetType.KnjigaIra Then
                    'povlačim sve račune sa svih predaka, a onda prizvoljno određujem kojem agentu š'u šta dodijeliti
                    ImporT_IRA_TOLTableAdapter1.Fill(DsLanveMex1.IMPORT_IRA_TOL, Godina.DATUMPG_OD, Godina.DATUMPG_DO, Store.LocID, Store.LocPrefix, Store.MT)
                End If


            Catch exp As Exception
                ' The first failing shop ends the whole run. Rows appended for earlier shops stay
                ' in the dataset but are not bound to the grid.
                MsgBox(exp.Message, , "Greška")
                Exit Sub
            End Try


        Next
        If TargetType = ConvertAndImportTargetType.KnjigaUra Then
            Try
                Dim Godina As dsLanveMex.KOMITENTIGODINERow = CType(KomitentGodina.Rows(0), dsLanveMex.KOMITENTIGODINERow)

                ImporT_URA_TOLTableAdapter1.Fill(DsLanveMex1.IMPORT_URA_TOL, Godina.DATUMPG_OD, Godina.DATUMPG_DO)

            Catch exp As Exception
                MsgBox(exp.Message, , "Greška")
                Exit Sub
            End Try
        End If


        ' Any returned row is reported as a partner not found in Domino IS. Both tables were
        ' cleared and only the target's table is filled, so at most one branch can find rows.
        If DsLanveMex1.IMPORT_URA_TOL.Rows.Count > 0 Then
            UltraGrid1.DataSource = DsLanveMex1
            UltraGrid1.DataMember = "IMPORT_URA_TOL"
            UltraGrid1.Visible = True
            MsgBox("Jedan ili više partnera nisu pronađeni u Domino IS-u", , "Upozorenje")
        ElseIf DsLanveMex1.IMPORT_IRA_TOL.Rows.Count > 0 Then

            UltraGrid1.DataSource = DsLanveMex1
            UltraGrid1.DataMember = "IMPORT_IRA_TOL"
            UltraGrid1.Visible = True
            MsgBox("Jedan ili više partnera nisu pronađeni u Domino IS-u", , "Upozorenje")
        Else
            ' Reached only when both tables are empty.
            MsgBox("Uvoz podataka je uspješno obavljen!", , "Obavijest")
        End If
       


    End Sub

    Private Sub LanveMex_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The default fiscal year runs from 1 October of last year to 30 September of this year.
        ' For example, in 2024 it covers 2023-10-01 to 2024-09-30.
        icDatumOd.Value = Date.Parse((Date.Now.Year - 1).ToString & "-10-01")
        icDatumDo.Value = Date.Parse(Date.Now.Year.ToString & "-09-30")

        With UltraGrid1.DisplayLayout
            '' PROPERTIES OF AN UltraGrid OBJECT
            ' BACKCOLOR
            .Appearance.BackColor = System.Drawing.SystemColors.ControlLightLight

            ' DISPLAY EMPTY ROWS
            .EmptyRowSettings.ShowEmptyRows = False

            ' OVERRIDE EMPTY ROW STYLE
            .EmptyRowSettings.Style = Infragistics.Win.UltraWinGrid.EmptyRowStyle.AlignWithDataRows

            ' MAX COLUMN SCROLL REGIONS
            .MaxColScrollRegions = 1
            ' MAX ROW SCROLL REGIONS
            .MaxRowScrollRegions = 1
            ' SCROLL BOUNDS
            .ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
            ' OVERRIDE SCROLL STYLE
            .ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate

            ' OVERRIDE BORDER STYLES - CELL, ROW AND HEADER
            .Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.None
            .Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.None
            .Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.None

            ' OVERRIDE BUTTON STYLE
            .Override.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Popup

            ' SET PROMOT IN GROUP BY AREA
            .GroupByBox.Prompt = "Dovucite ovdje naslov kolone, kako biste izvršili grupiranje po njoj!"

            ' PROPERTIES OF Override OBJECT
            ' ALLOW USERS TO ADD NEW ROWS
            .Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes

            ' DISALLOW DELETE
            .Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
            ' DISALLOW EDIT USING GRID
            .Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]

            ' ALLOW USERS TO COPY MULTIPLE SELECTED CELLS
            .Override.AllowMultiCellOperations = Infragistics.Win.UltraWinGrid.AllowMultiCellOperation.Copy

            ' STYLE EDITING OF THE CELL
            .Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect


            ' DISABLE MULTI-LINE CELLS
            .Override.CellMultiLine = Infragistics.Win.DefaultableBoolean.[False]

            ' REACT TO CLICK ON COLUMN HEADER TO SORT
            .Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti

            ' SET COLUMN HEADER APPEARANCE
            .Override.HeaderAppearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.[False]


            ' ALLOW USERS TO DO ROW FILTERING OF GRID DATA
            .Override.FilterUIType = Infragistics.Win.UltraWinGrid.FilterUIType.FilterRow


            ' SET FILTER EVALUATION TRIGGER FOR COLUMN TO CELL VALUE CHANGE
            .Override.FilterEvaluationTrigger = Infragistics.Win.UltraWinGrid.FilterEvaluationTrigger.OnCellValueChange

            ' HIDE THE OPERATORS DROP DOWN AND SET THE DEFAULT OPERATOR
            .Override.FilterOperatorLocation = Infragistics.Win.UltraWinGrid.FilterOperatorLocation.Hidden
            ' The operator dropdown is hidden, so typing in the filter row always matches from the
            ' start of the cell text.
            .Override.FilterOperatorDefaultValue = Infragistics.Win.UltraWinGrid.FilterOperatorDefaultValue.StartsWith


            ' SET THE FIXED ROW STYLE TO ALWAYS BE AT THE TOP
            .Override.FixedRowStyle = Infragistics.Win.UltraWinGrid.FixedRowStyle.Top

            ' FORCE FIXED ROW INDICATOR TO SHOW
            .Override.FixedRowIndicator = Infragistics.Win.UltraWinGrid.FixedRowIndicator.Button

            ' SET THE SORT ORDER OF FIXED ROWS
            .Override.FixedRowSortOrder = Infragistics.Win.UltraWinGrid.FixedRowSortOrder.Sorted


            ' SET FILTER ROW & FILTER ROW SELECTOR COLOR
            .Override.FilterRowAppearance.BackColor = System.Drawing.SystemColors.Control
            .Override.FilterRowSelectorAppearance.BackColor = System.Drawing.SystemColors.Control


            ' Rows the user pins to the top with the fixed-row button are shown in light yellow.
            .Override.FixedRowAppearance.BackColor = System.Drawing.Color.LightYellow
            .Override.FixedCellAppearance.BackColor = System.Drawing.Color.LightYellow

            .UseFixedHeaders = True

            ' SET NULL VALUES TO DISPLAY AS ''
            .Override.NullText = ""

            ' PROPERTIES OF RowSelectors
            ' SET ROW SELECTOR HEADER STYLE
            .Override.RowSelectorHeaderStyle = Infragistics.Win.UltraWinGrid.RowSelectorHeaderStyle.SeparateElement

            ' SET ROW SELECTOR NUMBER STYLE
            .Override.RowSelectorNumberStyle = Infragistics.Win.UltraWinGrid.RowSelectorNumberStyle.RowIndex

            ' SET IF ROW SELETORS ARE DISPLAYED
            .Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[True]

            ' SET DEFAULT ROW SELECTOR APPEARANCE TO RIGHT-ALIGNED.
            .Override.RowSelectorAppearance.TextHAlign = Infragistics.Win.HAlign.Right

        End With

        UltraGrid1.DrawFilter = New NoRowBorders_DrawFilter()
        UltraGrid1.DisplayLayout.Bands(0).Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.True
        UltraGrid1.DisplayLayout.Bands(0).SummaryFooterCaption = "Ukupno:"

    End Sub

End Class
