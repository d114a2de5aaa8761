' Turns a payroll Excel sheet into PLACE_PODSTA rows of the dsPrometi.xml dataset file. Picking a
' file reads the first worksheet into DsFreeTables.LanveMex_Place, with one row per employee per
' accepted value cell. Loading the form stores a connection string and sets up the grid's layout.
' The Domino button then checks each imported row against employee and compensation tables filled
' through TARadnici and TANaknade_Placa, works out the rates and amounts, writes the file and ends
' the application. That step relies on an earlier import; if LanveMex_Place is empty, it writes
' the file with an empty PLACE_PODSTA table and still exits.
Imports Infragistics.Documents.Excel
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinGrid
Imports VFP = VFPToolkit.strings

Public Class Galsalio

    Public TargetType As ConvertAndImportTargetType = ConvertAndImportTargetType.Place

    Private Sub btnChooseExcelFile_Click(sender As Object, e As EventArgs) Handles btnChooseExcelFile.Click
        Dim objOpen As New OpenFileDialog()
        objOpen.AddExtension = True
        ' With this off, the dialog can return a name that does not exist; Workbook.Load then
        ' throws and ProcessExcelFile shows the message and stops.
        objOpen.CheckFileExists = False
        objOpen.DefaultExt = "xls"
        objOpen.Filter = "Excel file (*.xls)|*.xls|Excel file 2007 (*.xlsx)|*.xlsx"
        objOpen.RestoreDirectory = True
        objOpen.ShowHelp = False
        objOpen.Title = "Izaberite Excel datoteku"

        If objOpen.ShowDialog() = DialogResult.OK Then
            ProcessExcelFile(objOpen.FileName)
        End If

        ' The dialog is disposed whether or not the user confirmed, because ShowDialog forms are
        ' not disposed when they close.
        objOpen.Dispose()
    End Sub

    Private Sub ProcessExcelFile(ByVal FileName As String)
        Dim objWorkBook As Workbook = New Workbook()

        Dim xlsWorksheet As Worksheet = Nothing
        Dim tempMT As String

        Try
            ' Load replaces the empty workbook made above; a load error is shown and ends the
            ' import before the table is touched.
            objWorkBook = Workbook.Load(FileName)
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical, "Greška")
            Exit Sub
        End Try

        xlsWorksheet = objWorkBook.Worksheets(0)
        ' Only the first worksheet is used, and its A1 must read MT, ignoring case and surrounding
        ' spaces; otherwise nothing is imported.
        If xlsWorksheet.GetCell("A1").Value Is Nothing OrElse xlsWorksheet.GetCell("A1").Value.ToString.ToUpper.Trim <> "MT" Then
            MsgBox("Datoteka nije ispravna. Kolona A1 mora biti mjesto troška.", vbCritical + vbOKOnly, "Greška")
            Exit Sub
        End If

        Dim tempLanveMex_Place As dsFreeTables.LanveMex_PlaceDataTable = DsFreeTables.LanveMex_Place
        ' Earlier imports are discarded, so the table only ever holds the latest file.
        DsFreeTables.LanveMex_Place.Clear()
        Dim tempLanveMex_PlaceRow As dsFreeTables.LanveMex_PlaceRow = Nothing

        Dim CheckColumns As New Dictionary(Of String, String)()
        For Each rowdata As WorksheetRow In xlsWorksheet.Rows
            ' Index 0 is the header row, so it is skipped as data; rows with an empty column A are
            ' ignored entirely.
            If rowdata.Index > 0 Then
                If rowdata.Cells(0).Value IsNot Nothing AndAlso rowdata.Cells(0).Value.ToString <> "" Then
                    For Each column As WorksheetColumn In xlsWorksheet.Columns


                        If rowdata.Cells(column.Index).Value IsNot Nothing AndAlso column.Index > 8 AndAlso
                          Not Convert.ToString(xlsWorksheet.Rows(0).Cells(column.Index).Value).Contains("ST-") Then

                            ' A value under a blank header stops the whole import, naming the
                            ' column by its one-based number.
                            If String.IsNullOrEmpty(Convert.ToString(xlsWorksheet.Rows(0).Cells(column.Index).Value)) Then

                                MsgBox("Nedostaje opis kolone br. " & (column.Index + 1).ToString & ".", vbCritical, "Greška")
                                DsFreeTables.LanveMex_Place.Clear()
                                Exit Sub

                            ElseIf xlsWorksheet.Rows(0).Cells(column.Index).Value.ToString.Trim = "*" Then

                                ' Columns headed * are skipped for every employee, whatever they
                                ' contain.
                                Continue For

                            Else

                                If Not CheckColumns.ContainsKey(xlsWorksheet.Rows(0).Cells(column.Index).Value.ToString.Trim) Then
                                    CheckColumns.Add(xlsWorksheet.Rows(0).Cells(column.Index).Value.ToString.Trim, rowdata.Cells(0).Value.ToString.Trim)

                                End If

                                tempLanveMex_PlaceRow = DsFreeTables.LanveMex_Place.NewLanveMex_PlaceRow()

                                tempLanveMex_PlaceRow.MT = rowdata.Cells(0).Value.ToString.Trim
                                tempLanveMex_PlaceRow.RADNIK_SIFRA = rowdata.Cells(1).Value.ToString
                                tempLanveMex_PlaceRow.RADNIK_PREZIME_IME = rowdata.Cells(2).Value.ToString & " " & rowdata.Cells(3).Value.ToString

                                Dim tempValue As New TimeSpan
                                Dim tempDate As New DateTime

                                ' The day number counts days from the start of 1900 after
                                ' subtracting two. For example, a cell value of 10 adds 8 days to
                                ' that base. Convert.ToInt32 rounds fractional values instead of
                                ' cutting off the time part.
                                tempValue = New TimeSpan(Convert.ToInt32(rowdata.Cells(7).Value) - 2, 0, 0, 0)

                                tempDate = New DateTime(1900, 1, 1)

                                tempDate = tempDate.Add(tempValue)

                                tempLanveMex_PlaceRow.DATUMOD = tempDate

                                tempValue = New TimeSpan(Convert.ToInt32(rowdata.Cells(8).Value) - 2, 0, 0, 0)

                                tempDate = New DateTime(1900, 1, 1)

                                tempDate = tempDate.Add(tempValue)

                                tempLanveMex_PlaceRow.DATUMDO = tempDate

                                ' The cell's font picks how the value is read. Bold means the
                                ' value is a finished amount and hours stay 0. Italic means the
                                ' value is an amount whose hours come from the cell to its left.
                                ' Plain means the value is hours paid at the base rate from column
                                ' F.
                                If rowdata.Cells(column.Index).CellFormat.Font.Bold = ExcelDefaultableBoolean.True Then ' IZNOSI
                                    tempLanveMex_PlaceRow.IZNOS = rowdata.Cells(column.Index).Value
                                    tempLanveMex_PlaceRow.OSNOVNA_SATNICA = 0
                                    tempLanveMex_PlaceRow.SATI = 0

                                ElseIf rowdata.Cells(column.Index).CellFormat.Font.Italic = ExcelDefaultableBoolean.True Then  'SATI
                                    tempLanveMex_PlaceRow.IZNOS = rowdata.Cells(column.Index).Value
                                    tempLanveMex_PlaceRow.OSNOVNA_SATNICA = 0
                                    ' For italic cells the cell to the left must hold a nonzero
                                    ' hour count; a missing or zero value stops the import for all
                                    ' rows.
                                    If rowdata.Cells(column.Index - 1).Value Is Nothing OrElse rowdata.Cells(column.Index - 1).Value = 0 Then
                                        MsgBox("Niste definirali sate bolovanja za radnika " & rowdata.Cells(2).Value.ToString & "!", , "Upozorenje")
                                        DsFreeTables.LanveMex_Place.Clear()
                                        Exit Sub
                                    End If
                                    tempLanveMex_PlaceRow.SATI = rowdata.Cells(column.Index - 1).Value

                                Else 'SATNICE
                                    tempLanveMex_PlaceRow.IZNOS = 0
                                    tempLanveMex_PlaceRow.OSNOVNA_SATNICA = rowdata.Cells(5).Value
                                    tempLanveMex_PlaceRow.SATI = rowdata.Cells(column.Index).Value

                                End If

                                ' The trimmed header becomes the compensation code;
                                ' btnDomino_Click looks it up together with MT first and on its
                                ' own after that.
                                tempLanveMex_PlaceRow.NAKNADE_PLACE_SIFRA = xlsWorksheet.Rows(0).Cells(column.Index).Value.ToString.Trim

                                ' A following column headed ST- is stored as a percentage. A cell
                                ' value of 0.15 gives 15.
                                If xlsWorksheet.Rows(0).Cells(column.Index + 1).Value IsNot Nothing AndAlso xlsWorksheet.Rows(0).Cells(column.Index + 1).Value.ToString.Contains("ST-") Then
                                    tempLanveMex_PlaceRow.STIMULACIJA_POSTO = CDec(rowdata.Cells(column.Index + 1).Value) * 100
                                End If

                                DsFreeTables.LanveMex_Place.Rows.Add(tempLanveMex_PlaceRow)
                            End If
                        End If
                    Next
                End If
            End If
        Next

    End Sub

    Private Sub Galsalio_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection string is built from GlobFunc's host, database, user and password and
        ' saved to user settings before the grid is set up.
        My.Settings("GalsalioSpecificConnectionString") = "Data Source=" & GlobFunc.SQLHost & ";Initial Catalog=" & GlobFunc.SQLDB &
        ";application name=DOMINO BYPASS TRIGGERS;Persist Security Info=False;User ID=" &
        GlobFunc.SQLUSER & ";Password=" & GlobFunc.SQLPASSWORD
        My.Settings.Save()


        Dim tempLayout As UltraGridLayout

        tempLayout = UltraGrid1.DisplayLayout
        '''basic layout properties
        tempLayout.Appearance.BackColor = System.Drawing.SystemColors.ControlLightLight
        ' The grid is read-only and selects whole rows. It has a filter row that matches from the
        ' start of the text as each cell changes, and fixed rows pinned to the top.
        tempLayout.EmptyRowSettings.ShowEmptyRows = False
        tempLayout.EmptyRowSettings.Style = Infragistics.Win.UltraWinGrid.EmptyRowStyle.AlignWithDataRows
        tempLayout.MaxColScrollRegions = 1
        tempLayout.MaxRowScrollRegions = 1
        tempLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        tempLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate


        tempLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.None
        tempLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.None
        tempLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.None
        tempLayout.Override.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Flat
        tempLayout.GroupByBox.Prompt = "Dovucite ovdje naslov kolone, kako biste izvršili grupiranje po njoj!"

        '''grid behavior properties
        tempLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        tempLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        tempLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        tempLayout.Override.AllowMultiCellOperations = Infragistics.Win.UltraWinGrid.AllowMultiCellOperation.Copy
        tempLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        tempLayout.Override.CellMultiLine = Infragistics.Win.DefaultableBoolean.False

        '''sorting props
        tempLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        tempLayout.Override.HeaderAppearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.False
        tempLayout.Override.FilterUIType = Infragistics.Win.UltraWinGrid.FilterUIType.FilterRow
        tempLayout.Override.FilterEvaluationTrigger = Infragistics.Win.UltraWinGrid.FilterEvaluationTrigger.OnCellValueChange
        tempLayout.Override.FilterOperatorLocation = Infragistics.Win.UltraWinGrid.FilterOperatorLocation.Hidden
        tempLayout.Override.FilterOperatorDefaultValue = Infragistics.Win.UltraWinGrid.FilterOperatorDefaultValue.StartsWith
        tempLayout.Override.FixedRowStyle = Infragistics.Win.UltraWinGrid.FixedRowStyle.Top
        tempLayout.Override.FixedRowIndicator = Infragistics.Win.UltraWinGrid.FixedRowIndicator.Button
        tempLayout.Override.FixedRowSortOrder = Infragistics.Win.UltraWinGrid.FixedRowSortOrder.Sorted
        tempLayout.Override.FilterRowAppearance.BackColor = System.Drawing.SystemColors.Control
        tempLayout.Override.FilterRowSelectorAppearance.BackColor = System.Drawing.SystemColors.Control
        tempLayout.Override.FixedRowAppearance.BackColor = Color.LightYellow
        tempLayout.Override.FixedCellAppearance.BackColor = Color.LightYellow
        tempLayout.UseFixedHeaders = True

        'NullValue
        tempLayout.Override.NullText = ""

        'Row Selectors
        tempLayout.Override.RowSelectorHeaderStyle = Infragistics.Win.UltraWinGrid.RowSelectorHeaderStyle.SeparateElement
        tempLayout.Override.RowSelectorNumberStyle = Infragistics.Win.UltraWinGrid.RowSelectorNumberStyle.RowIndex
        tempLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.True
        tempLayout.Override.RowSelectorAppearance.TextHAlign = Infragistics.Win.HAlign.Right

        tempLayout = Nothing

        UltraGrid1.DrawFilter = New NoRowBorders_DrawFilter()
        ' Filtering and the footer caption are set on band 0 only, the top level of the bound
        ' data.
        UltraGrid1.DisplayLayout.Bands(0).Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.True

        UltraGrid1.DisplayLayout.Bands(0).SummaryFooterCaption = "Ukupno:"

    End Sub

    ''' <summary>
    ''' Runs the second stage: validate every LanveMex_Place row against the lookups, build
    ''' PLACE_PODSTA rows, then save the file and quit. A failed check or an exception ends the
    ''' method before WriteXml, so the file on disk is left unchanged.
    ''' </summary>
    Private Sub btnDomino_Click(sender As Object, e As EventArgs) Handles btnDomino.Click

        Dim pdsPrometi As New Data.DataSet
        ' The dataset's schema comes from the file itself, so dsPrometi.xml must already exist
        ' under DataPath with a PLACE_PODSTA table. Its old rows are cleared in memory, and the
        ' new set replaces them when the file is written.
        pdsPrometi.ReadXml(System.IO.Path.Combine(DataPath, "dsPrometi.xml"))
        pdsPrometi.Tables("PLACE_PODSTA").Rows.Clear()

        ' Employees are keyed by SIFRA. A repeated SIFRA makes Add throw, and these loops run
        ' before the Try, so that exception is not caught in this method.
        Dim tempRadnici As New Dictionary(Of String, GalsalioRadnik)()
        Dim tempGalsalioRadnik As GalsalioRadnik
        TARadnici.Fill(DsGalsalio1.RADNICI)
        For Each Radnik As DominoConverter.dsGalsalio.RADNICIRow In DsGalsalio1.RADNICI.Rows
            tempGalsalioRadnik = New GalsalioRadnik()
            tempGalsalioRadnik.Radnik_Cid = Radnik.CID
            tempGalsalioRadnik.Koeficijent_Sata = Radnik.KOEFICIJENT_SATA
            tempGalsalioRadnik.Ime = Radnik.IME.Trim
            tempGalsalioRadnik.Prezime = Radnik.PREZIME.Trim
            tempRadnici.Add(Radnik.SIFRA, tempGalsalioRadnik)

        Next
        Dim tempNaknade As New Dictionary(Of String, GalsalioNaknada)()
        Dim tempGalsalioNaknada As GalsalioNaknada
        TANaknade_Placa.Fill(DsGalsalio1.NAKNADE_PLACA)
        For Each Naknada As DominoConverter.dsGalsalio.NAKNADE_PLACARow In DsGalsalio1.NAKNADE_PLACA.Rows
            tempGalsalioNaknada = New GalsalioNaknada()
            With tempGalsalioNaknada
                .Koeficijent_Dohotka = Naknada.KOEFICIJENT_DOHOTKA
                .Naknada_Cid = Naknada.CID
                .Naknada_Naziv = Naknada.NAZIV
                .Naknada_Sifra = Naknada.SIFRA
                .BrutoNeto = Naknada.BRUTO_NETO
                .Oznaka_Mjeseca = Naknada.JOPPD_OZNAKA_MJESECA
            End With
            ' Compensation codes can be stored as the plain code or as code-dash-MT; both forms
            ' share this one dictionary.
            tempNaknade.Add(Naknada.SIFRA, tempGalsalioNaknada) 'NEMA ZNAČENJA PROVJERAVATI DUPLIKATE.
        Next

        Try
            Dim tempNaknada As GalsalioNaknada
            Dim tempRadnik As GalsalioRadnik
            For Each row As DominoConverter.dsFreeTables.LanveMex_PlaceRow In DsFreeTables.LanveMex_Place.Rows
                ' A missing code ends the run on the first bad row, so later rows are not checked.
                If Not tempRadnici.ContainsKey(row.RADNIK_SIFRA) Then
                    MsgBox("Radnik sa šifrom " & row.RADNIK_SIFRA & " ne postoji u šifrarniku djelatnika.", vbOKOnly + vbCritical, "Greška")
                    Exit Sub
                Else
                    tempRadnik = Nothing
                    If tempRadnici.TryGetValue(row.RADNIK_SIFRA, tempRadnik) Then
                        ' Names are compared after removing all spaces, in surname-then-name order
                        ' against columns C and D. Surname X with name Y matches an Excel entry of
                        ' X and Y, but not Y and X.
                        If (tempRadnik.Prezime & tempRadnik.Ime).Replace(" ", "") <> row.RADNIK_PREZIME_IME.Replace(" ", "") Then
                            MsgBox("Radnik sa šifrom " & row.RADNIK_SIFRA & " ima drugačije ime/prezime." & vbNewLine &
                                   tempRadnik.Prezime & " " & tempRadnik.Ime & " se razlikuje od " & row.RADNIK_PREZIME_IME & ".",
                                   MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Greška")
                            Exit Sub
                        End If
                    Else
                        MsgBox("Radnik sa šifrom " & row.RADNIK_SIFRA & " ne postoji.", vbOKOnly + vbCritical, "Greška")
                        Exit Sub
                    End If
                End If
                tempRadnik = tempRadnici(row.RADNIK_SIFRA)
                ' A place-specific entry wins over the general one. For code 100 at MT 05, the key
                ' 100-05 is tried first, then 100.
                If tempNaknade.ContainsKey(row.NAKNADE_PLACE_SIFRA + "-" + row.MT) Then
                    tempNaknada = tempNaknade(row.NAKNADE_PLACE_SIFRA + "-" + row.MT)
                ElseIf tempNaknade.ContainsKey(row.NAKNADE_PLACE_SIFRA) Then
                    tempNaknada = tempNaknade(row.NAKNADE_PLACE_SIFRA)
                Else
                    MsgBox("Niti naknada '" + row.NAKNADE_PLACE_SIFRA + "-" + row.MT + "' niti naknada '" + row.NAKNADE_PLACE_SIFRA + "' nisu pronađene u šifrarniku naknada.", vbOKOnly + vbCritical, "Greška")
                    Exit Sub
                End If

                Dim DataRow_PLACE_PODSTA As Data.DataRow = pdsPrometi.Tables("PLACE_PODSTA").NewRow()

                With DataRow_PLACE_PODSTA
                    .Item("NAKNADE_PLACE_CID") = tempNaknada.Naknada_Cid
                    .Item("NAKNADE_PLACE_SIFRA") = tempNaknada.Naknada_Sifra
                    .Item("NAKNADE_PLACE_NAZIV") = tempNaknada.Naknada_Naziv
                    .Item("BRUTO_NETO") = tempNaknada.BrutoNeto
                    .Item("KOEFICIJENT_SATA") = tempRadnik.Koeficijent_Sata
                    .Item("KOEFICIJENT_DOHOTKA") = tempNaknada.Koeficijent_Dohotka
                    .Item("RADNIK_CID") = tempRadnik.Radnik_Cid
                    .Item("RADNIK_SIFRA") = row.RADNIK_SIFRA
                    .Item("MT") = row.MT
                    .Item("PLANIRANI_SATI") = row.SATI
                    .Item("SATI") = row.SATI
                    .Item("SATI_PO_NORMI") = 0
                    .Item("JOPPD_OZNAKA_MJESECA") = tempNaknada.Oznaka_Mjeseca
                    'IZNOSI############################################################
                    If row.OSNOVNA_SATNICA <> 0 Then
                        'SATNICE###########################################################
                        .Item("SATNICA_OSNOVNA") = row.OSNOVNA_SATNICA
                        ' Hourly rate is the base rate times both coefficients. With a base rate
                        ' of 10 and coefficients of 1.5 and 1.2 it is 18; 8 hours then give
                        ' 144.00. Ties round away from zero, so 137.4975 becomes 137.50.
                        .Item("SATNICA_BEZ_MINULOG_RADA") = row.OSNOVNA_SATNICA * tempNaknada.Koeficijent_Dohotka * tempRadnik.Koeficijent_Sata
                        .Item("SATNICA") = .Item("SATNICA_BEZ_MINULOG_RADA")
                        .Item("NAKNADA") = Math.Round(row.SATI * .Item("SATNICA"), 2, MidpointRounding.AwayFromZero)
                        .Item("STIMULACIJA_POSTO") = NullFunc.ToDecimal(row.STIMULACIJA_POSTO)
                    Else
                        .Item("SATNICA_OSNOVNA") = 0
                        .Item("SATNICA_BEZ_MINULOG_RADA") = 0
                        .Item("SATNICA") = 0
                        .Item("NAKNADA") = row.IZNOS
                        .Item("STIMULACIJA_POSTO") = NullFunc.ToDecimal(row.STIMULACIJA_POSTO)

                    End If

                    ' The bonus amount and seniority fields start at zero, so the total equals
                    ' NAKNADA; STIMULACIJA_POSTO is copied over but not applied here.
                    .Item("STIMULACIJA_IZNOS") = 0
                    .Item("NAKNADA_UKUPNO") = .Item("NAKNADA")
                    .Item("MINULI_RAD_POSTO") = 0
                    .Item("MINULI_RAD_IZNOS") = 0
                    .Item("BODOVI") = 0
                    .Item("UMANJENJE_PRIMITKA") = 0
                    .Item("PAUSALNI_IZDATAK") = 0
                    ' The from and to dates come from the Excel day numbers converted in
                    ' ProcessExcelFile.
                    .Item("DATUM_OD") = row.DATUMOD
                    .Item("DATUM_DO") = row.DATUMDO

                    .Item("USERCREATED") = "SYSTEM"
                    .Item("USERMODIFIED") = ""
                    .Item("DATECREATED") = Date.Now
                    .Item("DATEMODIFIED") = Date.Now
                    ' EndEdit commits pending edits on the detached row before it is added to the
                    ' table.
                    .EndEdit()

                End With

                pdsPrometi.Tables("PLACE_PODSTA").Rows.Add(DataRow_PLACE_PODSTA)

            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Greška")
            Exit Sub
        End Try

        pdsPrometi.WriteXml(System.IO.Path.Combine(DataPath, "dsPrometi.xml"), Data.XmlWriteMode.WriteSchema)

        ' The application closes only after a successful write; every error path returns to the
        ' form instead.
        System.Windows.Forms.Application.Exit()

    End Sub

End Class
