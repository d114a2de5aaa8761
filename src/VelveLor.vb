' Windows form that loads the working period for a chosen year, fills an import table for that
' period and shows any returned rows in a grid. On Run it first rebuilds two connection strings
' from the shared SQL values, then queries the period, clears the dataset table and fills it,
' stopping with a message box at the first failure. Rows left in the table are shown with a
' warning that partners were not found; an empty table is reported as a successful import. Load
' sets the year to the current one and makes the grid read-only with a filter row.
Imports DominoConverter.GlobFunc

Public Class VelveLor
    Inherits BaseImporterForm

    ''' <summary>
    ''' Application.Exit ends the whole application, not only this form.
    ''' </summary>
    Private Sub btnQuit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuit.Click
        Application.Exit()
    End Sub


    ''' <summary>
    ''' The import table is filled only when this is KnjigaIra; with any other value the table stays
    ''' empty and Run reports success.
    ''' </summary>
    Public TargetType As ConvertAndImportTargetType = ConvertAndImportTargetType.KnjigaIra


#Region "btnRun.Click"
    Private Sub btnRun_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRun.Click

        ' Points at the catalog named by SQLDB as it stands.
        My.Settings("VelveLorSpecificConnectionString") = "Data Source=" & SQLHost & _
            ";Initial Catalog=" & SQLDB & _
            ";application name=DOMINO BYPASS TRIGGERS" & _
            ";Persist Security Info=False;User ID=" & SQLUSER & _
            ";Password=" & SQLPASSWORD

        ' Drops the last seven characters of SQLDB to name a second catalog, so an 11-character
        ' name keeps its first 4; a name shorter than seven characters makes Substring throw.
        My.Settings("VelveLorConnectionString") = "Data Source=" & SQLHost & _
            ";Initial Catalog=" & SQLDB.Substring(0, SQLDB.Length - 7) & _
            ";application name=DOMINO BYPASS TRIGGERS" & _
            ";Persist Security Info=False;User ID=" & SQLUSER & _
            ";Password=" & SQLPASSWORD
        ' Both are application-scoped settings, which Save does not write, so they hold for this
        ' run only.
        My.Settings.Save()

        Dim dtRadniPeriod As New dsVelveLor.KOMITENTIGODINEDataTable
        Dim bRPOK As Boolean = False

        ' The period lookup takes SQLDB and January 1 of the chosen year, so 2024 becomes the text
        ' "2024-01-01" before parsing.
        KomitentigodineTableAdapter1.Fill(dtRadniPeriod, SQLDB, DateTime.Parse(icGodina.Value.ToString & "-01-01"))
        ' With no period row there are no dates to fill by, so the import table is left untouched.
        If dtRadniPeriod.Rows.Count = 0 Then
            MsgBox("Nije moguće dohvatiti radni period!", MsgBoxStyle.OkOnly, "Greška")
            Exit Sub
        End If

        'Clean data in DsVelvelor.IMPORT_IRA_VELVELOR
        IMPORT_IRA_VELVELORTableAdapter1.ClearBeforeFill = False
        ' Because ClearBeforeFill is off, Fill would add to existing rows; clearing here keeps an
        ' earlier run's rows out of this result.
        DsVelveLor1.IMPORT_IRA_VELVELOR.Rows.Clear()

        Try
            ' Only the first period row is used; its DATUMPG_OD and DATUMPG_DO bound the import
            ' query.
            Dim rwRadniP As dsVelveLor.KOMITENTIGODINERow = dtRadniPeriod.Rows(0)
            'last year
            If (TargetType = ConvertAndImportTargetType.KnjigaIra) Then
                IMPORT_IRA_VELVELORTableAdapter1.Fill(DsVelveLor1.IMPORT_IRA_VELVELOR, rwRadniP.DATUMPG_OD, rwRadniP.DATUMPG_DO)
            End If
        Catch ex As Exception
            ' Any failure from the cast or the fill is shown as its message and Run stops before
            ' the grid is touched.
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Greška")
            Exit Sub
        End Try

        ' The result is judged only by whether rows came back, not by their content.
        If DsVelveLor1.IMPORT_IRA_VELVELOR.Rows.Count > 0 Then
            ' DataMember selects the import table inside the dataset, so the grid shows only that
            ' table.
            UltraGrid1.DataSource = DsVelveLor1
            UltraGrid1.DataMember = "IMPORT_IRA_VELVELOR"
            UltraGrid1.Visible = True
            MsgBox("Jedan ili više partnera nisu pronađeni u Domino IS-u", MsgBoxStyle.OkOnly, "Upozorenje")
        Else
            MsgBox("Uvoz podataka je uspješno obavljen!", MsgBoxStyle.OkOnly, "Obavijest")
        End If

    End Sub

#End Region

    Private Sub VelveLor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Defaults the year picker to the current year, which Run turns into the January 1 query
        ' date.
        icGodina.Value = DateTime.Now.Year

        ' Makes the grid read-only apart from copying cells: adding, deleting and editing are off,
        ' a cell click selects the whole row, and the filter row matches values that start with
        ' the typed text.
        With UltraGrid1.DisplayLayout
            .Appearance.BackColor = System.Drawing.SystemColors.ControlLightLight
            .EmptyRowSettings.ShowEmptyRows = False
            .EmptyRowSettings.Style = Infragistics.Win.UltraWinGrid.EmptyRowStyle.AlignWithDataRows
            .MaxColScrollRegions = 1
            .MaxRowScrollRegions = 1
            .ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
            .ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
            .Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.[None]
            .Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.[None]
            .Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.[None]
            .Override.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Borderless
            .GroupByBox.Prompt = "Dovucite ovdje naslov kolone, kako biste izvršili grupiranje po njoj!"
            .Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.[No]
            .Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
            .Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
            .Override.AllowMultiCellOperations = Infragistics.Win.UltraWinGrid.AllowMultiCellOperation.Copy
            .Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
            .Override.CellMultiLine = Infragistics.Win.DefaultableBoolean.[False]
            .Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
            .Override.HeaderAppearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.[False]
            .Override.FilterUIType = Infragistics.Win.UltraWinGrid.FilterUIType.FilterRow
            .Override.FilterEvaluationTrigger = Infragistics.Win.UltraWinGrid.FilterEvaluationTrigger.OnCellValueChange
            .Override.FilterOperatorLocation = Infragistics.Win.UltraWinGrid.FilterOperatorLocation.WithOperand
            .Override.FilterOperatorDefaultValue = Infragistics.Win.UltraWinGrid.FilterOperatorDefaultValue.StartsWith
            .Override.FixedRowStyle = Infragistics.Win.UltraWinGrid.FixedRowStyle.Top
            .Override.FixedRowIndicator = Infragistics.Win.UltraWinGrid.FixedRowIndicator.Button
            .Override.FixedRowSortOrder = Infragistics.Win.UltraWinGrid.FixedRowSortOrder.Sorted
            .Override.FilterRowAppearance.BackColor = System.Drawing.SystemColors.Control
            .Override.FilterRowSelectorAppearance.BackColor = System.Drawing.SystemColors.Control
            .Override.FixedRowAppearance.BackColor = System.Drawing.Color.LightYellow
            .Override.FixedCellAppearance.BackColor = System.Drawing.Color.LightYellow
            .UseFixedHeaders = True
            .Override.NullText = ""
            .Override.RowSelectorHeaderStyle = Infragistics.Win.UltraWinGrid.RowSelectorHeaderStyle.ColumnChooserButton
            .Override.RowSelectorNumberStyle = Infragistics.Win.UltraWinGrid.RowSelectorNumberStyle.RowIndex
            .Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[True]
            .Override.RowSelectorAppearance.TextHAlign = Infragistics.Win.HAlign.Center
        End With

        'enable row filtering
        UltraGrid1.DrawFilter = New NoRowBorders_DrawFilter
        ' Row filtering is switched on for the top band only.
        UltraGrid1.DisplayLayout.Bands(0).Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.True

        UltraGrid1.DisplayLayout.Bands(0).SummaryFooterCaption = "Ukupno:"
    End Sub

End Class
