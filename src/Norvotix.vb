''' <summary>
''' Imports invoice headers from three delimited text files into the IRA table of a working DataSet
''' shaped like the stored dsPrometi, matches each customer against the PARTNERI code list, and
''' shows the result in gridZaglavlja for manual correction. Schkr.dat and Kunden.dat sit in one
''' folder and Preknjizenja.dat in its parent. On first show the stored data sets are read from
''' DataPath. The file pick then runs RestoreTxt, which rewrites and parses the files into
''' dsImported, and ConvertFromNorvotix, which fills dsPrometiBeforeTemp. The last editor button
''' runs NakonRucnogPopravka, adds still unmatched customers as partners, saves all three data sets
''' and exits.
''' </summary>
Public Class Norvotix
    Inherits BaseImporterForm
    Friend Market As MarketInfoEnum = MarketInfoEnum.Hrvatska
    Friend Type As ConvertAndImportTargetType = ConvertAndImportTargetType.Nepoznato
    ''' <summary>
    ''' Holds the parsed SCHKR, KUPCI and PREKNJIZENJA tables. RestoreTxt drops and rebuilds all
    ''' three on every call, and its Relation1 links KUPCI to SCHKR by PARTNER.
    ''' </summary>
    Dim dsImported As New DataSet
    ''' <summary>
    ''' Read from DataPath when the form is first shown, and ConvertFromNorvotix clones its schema
    ''' for the working rows. NakonRucnogPopravka replaces it with an empty clone of
    ''' dsPrometiBeforeTemp and fills it, and the finish button then saves it over the file.
    ''' </summary>
    Dim dsPrometi As New DataSet
    ''' <summary>
    ''' Code lists read from DataPath. The finish button adds partners created for unmatched
    ''' customers to its PARTNERI table before saving it.
    ''' </summary>
    Dim dsSifrarnici As New DataSet
    ''' <summary>
    ''' Feeds the grid and also serves as a filtered view for AddToExistingRow, which sets its
    ''' Filter and clears it again.
    ''' </summary>
    Dim bsZaglavlja As New BindingSource
    ''' <summary>
    ''' Searched with Find by MB, EKSTERNA_SIFRA and SIFRA to match imported customers to existing
    ''' partners.
    ''' </summary>
    Dim bsPartneri As New BindingSource
    ''' <summary>
    ''' View over the PREKNJIZENJA table, searched by BROJ in FindPreknjizenje.
    ''' </summary>
    Dim bsPreknjizenja As New BindingSource
    ''' <summary>
    ''' View over the KUPCI table, searched by PARTNER in FindKupci.
    ''' </summary>
    Dim bsKUPCI As New BindingSource
    Private BindingSuppressed As Boolean = False
    Private VrstaBaze As String = "IRA"
    Dim iraBeforeTempTbl As DataTable
    Dim iraTbl As DataTable
    ''' <summary>
    ''' Rows as converted and corrected in the grid, before accounts are assigned.
    ''' ConvertFromNorvotix builds them, or the second button reads them back from dsPrometi.xml in
    ''' TakePath.
    ''' </summary>
    Dim dsPrometiBeforeTemp As DataSet
    ''' <summary>
    ''' Used only by AddToExistingRow. ConvertFromNorvotix declares locals of the same name.
    ''' </summary>
    Dim existing_row As DataRow = Nothing
    ''' <summary>
    ''' A new GUID per conversion, written into each row's IMPORT_ID so the AddToExistingRow filter
    ''' only merges rows of this import. After a reload it comes from the first loaded row.
    ''' </summary>
    Dim import_id As String = ""
    ''' <summary>
    ''' Folder of the picked file. The second button reads dsPrometi.xml from this folder and the
    ''' finish button writes it back here.
    ''' </summary>
    Dim TakePath As String = ""

    ''' <summary>
    ''' Handles the four right-hand buttons of txtPodaci, told apart by their position: export,
    ''' reload a saved session, pick new files, and finish.
    ''' </summary>
    Private Sub txtPodaci_EditorButtonClick(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles txtPodaci.EditorButtonClick
        If e.Button Is txtPodaci.ButtonsRight(0) Then
            Dim PickedFileZaglavlja As String = ""
            ' The first button exports the grid to an Excel workbook at a path the user names.
            PickedFileZaglavlja = VFPToolkit.VFPToolkit.dialogs.PutFile("Izaberite ime i lokaciju datoteke !", "Podaci", "xml")
            ' A cancelled dialog gives an empty name, and nothing is written.
            If PickedFileZaglavlja = "" Then Exit Sub
            Dim book As New Infragistics.Documents.Excel.Workbook
            ' The exporter copies the grid's rows into the new workbook, which is then saved to
            ' the chosen path.
            ExcelGridExporter.Export(Me.gridZaglavlja, book)
            book.Save(PickedFileZaglavlja)
            book = Nothing
        ElseIf e.Button Is txtPodaci.ButtonsRight(1) Then
            '//Starije
            Dim PickedFileZaglavlja As String = ""
            ' The second button resumes an earlier session. The picked file only locates the
            ' folder, because the data set is always read from dsPrometi.xml in that folder.
            PickedFileZaglavlja = PickFileDialog("xml", "Izaberite ime i lokaciju datoteke dsPrometi!", "dsPrometi")
            If System.IO.File.Exists(PickedFileZaglavlja) = False Then
                MsgBox("Datoteka " & PickedFileZaglavlja & " ne postoji!", MsgBoxStyle.Critical, "Upozorenje")
            Else
                TakePath = VFPToolkit.VFPToolkit.files.JustPath(PickedFileZaglavlja)
                ' Re-parses the .dat files of the same folder so the KUPCI lookups used by the
                ' finish button work again. Preknjizenja.dat is again taken from the parent
                ' folder.
                RestoreTxt(TakePath, VFPToolkit.VFPToolkit.files.JustPath(PickedFileZaglavlja) & "\" & "Schkr.dat", VFPToolkit.VFPToolkit.files.JustPath(PickedFileZaglavlja) & "\" & "Kunden.dat", VFPToolkit.VFPToolkit.files.JustPath(PickedFileZaglavlja) & "\" & ".." & "\" & "Preknjizenja.dat")
                dsPrometiBeforeTemp = New DataSet
                dsPrometiBeforeTemp.ReadXml(System.IO.Path.Combine(TakePath, "dsPrometi.xml"))
                ' Switched off after loading, so later edits and additions are not checked against
                ' the schema's constraints.
                dsPrometiBeforeTemp.EnforceConstraints = False
                bsZaglavlja.DataSource = dsPrometiBeforeTemp
                bsZaglavlja.DataMember = "IRA"

                ' Restores the import's GUID so AddToExistingRow merges only these rows. The IRA
                ' table must hold at least one row, or Rows(0) throws.
                import_id = dsPrometiBeforeTemp.Tables(VrstaBaze).Rows(0).Item("IMPORT_ID")

                Me.gridZaglavlja.DataSource = bsZaglavlja
                MakeGrid()
            End If
        ElseIf e.Button Is txtPodaci.ButtonsRight(2) Then
            ' The third button starts a fresh pick of Schkr.dat and a new conversion.
            PerformButtonClick()
        ElseIf e.Button Is txtPodaci.ButtonsRight(3) Then
            ' The fourth button finishes. It assigns accounts, completes partners, saves and
            ' closes the application.
            ShowStatus("Priprema za povrat podataka...")

            ' Builds dsPrometi's IRA rows with accounts from the grid rows, so iraTbl is filled
            ' before the loop below reads it.
            NakonRucnogPopravka()
            Dim Index As Integer = 0
            ' Every row still marked NEPOZNAT gets the partner code S- plus its external code, so
            ' external 012345 becomes S-012345. An existing partner with that SIFRA supplies code
            ' and name. Otherwise a new partner row is made and added to the table bsPartneri
            ' views, so a later invoice for the same customer finds it and no second partner is
            ' created.
            For Each existingRow As DataRow In iraTbl.Rows
                If existingRow.Item("PARTNER") = "NEPOZNAT" Then
                    Index = bsPartneri.Find("SIFRA", "S-" + existingRow.Item("PARTNER_EKSTERNI"))
                    If Index > -1 Then
                        Dim partner_row As DataRow = CType(bsPartneri(Index), DataRowView).Row
                        existingRow.Item("PARTNER") = partner_row.Item("SIFRA")
                        existingRow.Item("PARTNER_NAZIV") = partner_row.Item("NAZIV")
                    Else
                        Dim partner_row As DataRow = dsSifrarnici.Tables("PARTNERI").NewRow
                        With partner_row
                            .Item("SIFRA") = "S-" + existingRow.Item("PARTNER_EKSTERNI")
                            .Item("NAZIV") = existingRow.Item("PARTNER_EKSTERNI_NAZIV")
                            .Item("MJESTO") = "*"
                            .Item("ZUPANIJA") = "*"
                            ' Address, phone, fax and MB are set only when the Kunden.dat row for
                            ' the external code is found. Without it the new partner gets just
                            ' code, name and the * markers for place and county.
                            Dim Kupac_trgovina As DataRow = FindKupci(existingRow.Item("PARTNER_EKSTERNI"))
                            If Kupac_trgovina Is Nothing = False Then
                                .Item("ADRESA") = Kupac_trgovina.Item("ADRESA")
                                .Item("MB") = existingRow.Item("PARTNER_MB")
                                .Item("TELEFON") = Kupac_trgovina.Item("TELEFON")
                                .Item("FAX") = Kupac_trgovina.Item("FAX")
                            End If
                            .EndEdit()
                        End With
                        existingRow.Item("PARTNER") = "S-" + existingRow.Item("PARTNER_EKSTERNI")
                        existingRow.Item("PARTNER_NAZIV") = existingRow.Item("PARTNER_EKSTERNI_NAZIV")
                        dsSifrarnici.Tables("PARTNERI").Rows.Add(partner_row)
                    End If
                End If
            Next

            ' Saves the corrected rows back to the session folder so the second button can reload
            ' them. It then overwrites the code lists and dsPrometi in DataPath, each with its
            ' schema.
            dsPrometiBeforeTemp.WriteXml(System.IO.Path.Combine(TakePath, "dsPrometi.xml"), XmlWriteMode.WriteSchema)
            dsSifrarnici.WriteXml(System.IO.Path.Combine(DataPath, "dsSifrarnici.xml"), XmlWriteMode.WriteSchema)
            dsPrometi.WriteXml(System.IO.Path.Combine(DataPath, "dsPrometi.xml"), XmlWriteMode.WriteSchema)

            ' The application ends right after saving, so no further editing is possible in this
            ' run.
            Application.Exit()
        End If
    End Sub

    ''' <summary>
    ''' Entry point used by the Shown handler and the third button to start a new file pick.
    ''' </summary>
    Private Sub PerformButtonClick()
        GetTxtFilesLocation()
    End Sub

    ''' <summary>
    ''' Asks for Schkr.dat, checks that Kunden.dat sits beside it and Preknjizenja.dat one folder
    ''' up, then parses and converts. The working directory is saved first so the checks that give
    ''' up can put it back.
    ''' </summary>
    Private Sub GetTxtFilesLocation()
        Try
            Dim oldcd As String = Environment.CurrentDirectory
            Dim PickedFileZaglavlja As String = ""
            Dim PickedFileKupci As String = ""
            Dim pickedFilePreknjizenja As String = ""
            Dim PathToPickedFolder As String = ""
            Dim fdlgSchkr As New OpenFileDialog()
            Dim PickedFile As String = ""
            fdlgSchkr.AddExtension = True
            ' Names of files that do not exist pass the dialog. The name check and File.Exists
            ' checks below decide instead.
            fdlgSchkr.CheckFileExists = False
            fdlgSchkr.DefaultExt = "dat"
            fdlgSchkr.Filter = "Dat datoteka (Schkr.dat)|Schkr.dat|Sve datoteke (*.*)|*.*"
            fdlgSchkr.RestoreDirectory = True
            fdlgSchkr.ShowHelp = False
            fdlgSchkr.Title = "Izaberite datoteku"
            If fdlgSchkr.ShowDialog() = DialogResult.OK Then
                PickedFileZaglavlja = fdlgSchkr.FileName
            End If
            If PickedFileZaglavlja <> "" Then
                TakePath = VFPToolkit.VFPToolkit.files.JustPath(PickedFileZaglavlja)
                ' The name is compared upper-cased, so schkr.DAT is accepted, but any other file
                ' name stops the import.
                If VFPToolkit.VFPToolkit.files.JustFName(PickedFileZaglavlja.ToUpper) <> "SCHKR.DAT" Then
                    MsgBox("Izabrati se može samo datoteka sa imenom Schkr.dat!", MsgBoxStyle.OkOnly, "Upozorenje")
                    Environment.CurrentDirectory = oldcd
                    Exit Sub
                Else
                    PickedFileKupci = VFPToolkit.VFPToolkit.files.JustPath(PickedFileZaglavlja)
                    PickedFileKupci = PickedFileKupci & "\" & "Kunden.dat"
                    If System.IO.File.Exists(PickedFileKupci) = False Then
                        MsgBox("Bez datoteke Kunden.dat prijenos nije moguć!", MsgBoxStyle.OkOnly, "Upozorenje")
                        Environment.CurrentDirectory = oldcd
                        Exit Sub
                    End If

                    ' Taken from the parent folder, so a Schkr.dat in folder X\Y leads to
                    ' X\Preknjizenja.dat.
                    pickedFilePreknjizenja = VFPToolkit.VFPToolkit.files.JustPath(PickedFileZaglavlja)
                    pickedFilePreknjizenja = pickedFilePreknjizenja & "\" & ".." & "\" & "Preknjizenja.dat"
                    If System.IO.File.Exists(pickedFilePreknjizenja) = False Then
                        MsgBox("Bez datoteke Preknjizenja.dat prijenos nije moguć!", MsgBoxStyle.OkOnly, "Upozorenje")
                        Environment.CurrentDirectory = oldcd
                        Exit Sub
                    End If
                End If
                ' The text box shows the chosen folder in upper case.
                Me.txtPodaci.Text = VFPToolkit.VFPToolkit.files.JustPath(PickedFileZaglavlja.ToUpper)
                '----
                PathToPickedFolder = (VFPToolkit.VFPToolkit.files.JustPath(PickedFileZaglavlja.ToUpper))
                ' A parse failure stops here. RestoreTxt has already reported the problem, either
                ' with the exception or with one message per missing customer.
                If RestoreTxt(PathToPickedFolder, PickedFileZaglavlja, PickedFileKupci, pickedFilePreknjizenja) = False Then
                    Environment.CurrentDirectory = oldcd
                    Exit Sub
                End If
                ' ConvertFromNorvotix reports its own errors, so nothing more is shown on failure.
                If ConvertFromNorvotix() = False Then
                    Exit Sub
                End If
                '----
            End If
            Environment.CurrentDirectory = oldcd
        Catch ex As Exception
            ' Any unexpected exception ends the pick with its message and stack trace.
            MsgBox(ex.Message & ex.StackTrace, MsgBoxStyle.Critical, "Greška")
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the dsImported tables and normalises the three text files in place, adding header
    ''' lines and adjusting separators. It then parses them with TextConverter, removes empty and
    ''' duplicate customers and links customers to invoices. Returns False after reporting any
    ''' failure. The source files are overwritten with their normalised text.
    ''' </summary>
    Friend Function RestoreTxt(Path As String, PickedFileZaglavlja As String, PickedFileKupci As String, pickedFilePreknjizenja As String) As Boolean
        Dim dc As DataColumn
        Dim index As Integer = 0
        Dim txts As New TextConverter
        Try
            ' Relations and constraints are removed first, so that clearing the tables is not
            ' blocked by a relation or foreign key that still refers to them.
            dsImported.Relations.Clear()
            If dsImported.Tables.IndexOf("SCHKR") > -1 Then dsImported.Tables("SCHKR").Constraints.Clear()
            If dsImported.Tables.IndexOf("KUPCI") > -1 Then dsImported.Tables("KUPCI").Constraints.Clear()
            dsImported.Tables.Clear()
            ' broj is Integer and the money columns are Decimal. The rest stay strings until
            ' ConvertFromNorvotix interprets them.
            dsImported.Tables.Add("SCHKR")
            Dim schkrtbl As DataTable = dsImported.Tables("SCHKR")
            dc = New DataColumn("Datum", GetType(String))
            schkrtbl.Columns.Add(dc)
            dc = New DataColumn("Oznaka", GetType(String))
            schkrtbl.Columns.Add(dc)
            dc = New DataColumn("k1", GetType(String))
            schkrtbl.Columns.Add(dc)
            dc = New DataColumn("k2", GetType(String))
            schkrtbl.Columns.Add(dc)
            dc = New DataColumn("k3", GetType(String))
            schkrtbl.Columns.Add(dc)
            dc = New DataColumn("k4", GetType(String))
            schkrtbl.Columns.Add(dc)
            dc = New DataColumn("potrazuje", GetType(String))
            schkrtbl.Columns.Add(dc)
            dc = New DataColumn("partner", GetType(String))
            schkrtbl.Columns.Add(dc)
            dc = New DataColumn("valuta", GetType(String))
            schkrtbl.Columns.Add(dc)
            dc = New DataColumn("broj", GetType(Integer))
            schkrtbl.Columns.Add(dc)
            dc = New DataColumn("strvaluta", GetType(String))
            schkrtbl.Columns.Add(dc)
            dc = New DataColumn("tecaj", GetType(Decimal))
            schkrtbl.Columns.Add(dc)
            dc = New DataColumn("pw", GetType(Decimal))
            schkrtbl.Columns.Add(dc)
            dc = New DataColumn("pdv_iznos", GetType(Decimal))
            schkrtbl.Columns.Add(dc)
            dc = New DataColumn("mpw", GetType(Decimal))
            schkrtbl.Columns.Add(dc)

            ' Provizija is the only typed customer column. The rest, including the code used as
            ' the relation key, are strings.
            dsImported.Tables.Add("KUPCI")
            Dim kupci_tbl As DataTable = dsImported.Tables("KUPCI")
            dc = New DataColumn("Partner", GetType(String))
            kupci_tbl.Columns.Add(dc)
            dc = New DataColumn("Partner_naziv", GetType(String))
            kupci_tbl.Columns.Add(dc)
            dc = New DataColumn("Adresa", GetType(String))
            kupci_tbl.Columns.Add(dc)
            dc = New DataColumn("Mjesto_naziv", GetType(String))
            kupci_tbl.Columns.Add(dc)
            dc = New DataColumn("mb", GetType(String))
            kupci_tbl.Columns.Add(dc)
            dc = New DataColumn("Telefon", GetType(String))
            kupci_tbl.Columns.Add(dc)
            dc = New DataColumn("FAX", GetType(String))
            kupci_tbl.Columns.Add(dc)
            dc = New DataColumn("Provizija", GetType(Decimal))
            kupci_tbl.Columns.Add(dc)
            dsImported.Tables.Add("PREKNJIZENJA")
            Dim preknjizenja_tbl As DataTable = dsImported.Tables("PREKNJIZENJA")
            dc = New DataColumn("OJ", GetType(String))
            preknjizenja_tbl.Columns.Add(dc)
            dc = New DataColumn("BROJ", GetType(String))
            preknjizenja_tbl.Columns.Add(dc)
            ' Header lines for the three files. A file gets its header only when that exact text
            ' is not already in it, so re-reading a file this method rewrote earlier does not add
            ' a second header.
            Dim schkr_pattern As String = "Datum;Oznaka;k1;k2;k3;k4;potrazuje;partner;valuta;k6;broj;strvaluta;potrazujeval;tecaj;pw;pdv;mpw;k7;k8;k9;k10"
            Dim kunden_pattern As String = "Partner;Partner_naziv;F1;Adresa;F2;Mjesto_naziv;F3;mb;Telefon;FAX;Provizija;F10;F11;F12;F13;F14;F15;F16"
            Dim preknj_pattern As String = "OJ-BROJ"
            ' Every run of fourteen semicolons followed by a line break is removed from Kunden.dat
            ' together with the break.
            Dim endline_pattern As String = ";;;;;;;;;;;;;;" & vbCrLf
            '//Small fix for decimal separator
            Dim rgx__decimal_separator As String = System.Globalization.CultureInfo.CurrentCulture.NumberFormat.CurrencyDecimalSeparator

            '<-- Datoteka kupaca - po potrebi napra8ivanje
            Dim temp As String = VFPToolkit.VFPToolkit.strings.FileToStr(PickedFileKupci)
            temp = temp.Replace(endline_pattern, "")
            If temp.IndexOf(kunden_pattern) = -1 Then
                temp = kunden_pattern + vbCrLf + temp
            End If
            VFPToolkit.VFPToolkit.strings.StrToFile(temp, PickedFileKupci)
            '-->
            '<-- Datoteka racuna - po potrebi napra8ivanje
            temp = VFPToolkit.VFPToolkit.strings.FileToStr(PickedFileZaglavlja)
            If temp.IndexOf(schkr_pattern) = -1 Then
                temp = schkr_pattern + vbCrLf + temp
            End If
            '//Set appropriate decimal separator according to Windows Regional Settings
            temp = temp.Replace(".", rgx__decimal_separator)
            ' The replacement touches every dot in the file, not only those in amounts, so 12.50
            ' becomes 12,50 under a comma separator. The result overwrites Schkr.dat, and a second
            ' run finds no dots left to change.
            VFPToolkit.VFPToolkit.strings.StrToFile(temp, PickedFileZaglavlja)
            '-->
            '<-- Datoteka preknjizenja - po potrebi napra8ivanje
            temp = VFPToolkit.VFPToolkit.strings.FileToStr(pickedFilePreknjizenja)
            If temp.IndexOf(preknj_pattern) = -1 Then
                temp = preknj_pattern + vbCrLf + temp
            End If
            temp = temp.Replace(".", "").Replace(" ", "")
            VFPToolkit.VFPToolkit.strings.StrToFile(temp, pickedFilePreknjizenja)
            '-->

            txts.Convert(dsImported.Tables("KUPCI"), ";", PickedFileKupci, vbCrLf)
            txts.Convert(dsImported.Tables("SCHKR"), ";", PickedFileZaglavlja, vbCrLf)
            txts.Convert(dsImported.Tables("PREKNJIZENJA"), "-", pickedFilePreknjizenja, vbCrLf)

            Dim imelist As New ArrayList
            Dim kupci_count As Integer = dsImported.Tables("KUPCI").Rows.Count
            Dim k_row As DataRow
            ' Customers are walked from the last row back, so deleting a row never shifts the rows
            ' still to be visited. Codes are left-padded to six digits, so 12345 becomes 012345.
            ' Rows without a code are dropped, and for a repeated code the occurrence nearest the
            ' end of the file is kept and earlier ones are deleted.
            For index = 0 To kupci_count - 1
                k_row = dsImported.Tables("KUPCI").Rows(kupci_count - index - 1)
                ShowStatus("Brisanje praznih kupaca")
                ShowProgress((index / dsImported.Tables("KUPCI").Rows.Count) * 100)
                If k_row.Item("PARTNER") Is DBNull.Value Then
                    k_row.Delete()
                Else
                    k_row.Item("PARTNER") = k_row.Item("PARTNER").ToString.PadLeft(6, "0"c)
                    If imelist.IndexOf(k_row.Item("PARTNER")) > -1 Then
                        k_row.Delete()
                    Else
                        imelist.Add(k_row.Item("PARTNER"))
                    End If
                End If
            Next


            ' Clearing the binding source first makes it pick up the newly created KUPCI table.
            bsKUPCI.DataSource = Nothing
            bsKUPCI.DataMember = ""
            bsKUPCI.DataSource = dsImported
            bsKUPCI.DataMember = "KUPCI"

            bsPreknjizenja.DataSource = dsImported
            bsPreknjizenja.DataMember = "PREKNJIZENJA"

            dsImported.Relations.Clear()
            ' Relation1 makes KUPCI.PARTNER the unique parent key for SCHKR.PARTNER, which the
            ' de-duplication above allows. If an invoice names a customer code missing from KUPCI,
            ' creating the relation fails, and the Catch lists each missing code through
            ' CheckConsistency.
            dsImported.Relations.Add("Relation1", dsImported.Tables("KUPCI").Columns("PARTNER"), dsImported.Tables("SCHKR").Columns("PARTNER"))
        Catch ex As Exception
            ' The raw exception is shown only when CheckConsistency finds every customer, meaning
            ' the failure had another cause. Otherwise only its per-customer messages are shown.
            If CheckConsistency() Then MsgBox(ex.Message & ex.StackTrace & vbCrLf & "Tip iznimke: " & ex.GetType.ToString, MsgBoxStyle.Critical, "Upozorenje")
            Return False
        End Try
        Return True
    End Function


    ''' <summary>
    ''' Turns each SCHKR row into an IRA row of dsPrometiBeforeTemp. OZNAKA codes are rewritten or
    ''' used to drop rows, amounts are negated for BGU, GUS and BRU, a matching preknjizenje forces
    ''' the partner, VAT is split out of the gross amount and the customer is resolved. Returns
    ''' False when a customer is missing or a row cannot be converted.
    ''' </summary>
    Private Function ConvertFromNorvotix() As Boolean
        Try
            Dim oj As String = ""
            Dim firma As String = ""
            Dim irarow As DataRow
            Dim tmp_index As Integer
            Dim partnerirow As DataRow
            Dim kupci_tbl As DataTable = dsImported.Tables("KUPCI")
            Dim schkr_tbl As DataTable = dsImported.Tables("SCHKR")
            Dim head_index As Integer = 0
            Dim corresponding_preknjizenje As DataRow
            Dim broj_zaglavlja As Integer = 0
            Dim preknjizenja_list As String = ""
            Dim tmp_partner As String
            Dim existing_partner As Boolean
            Dim existing_partner_mb As String

            ' Clone copies only the schema, so the working set starts empty. The two
            ' external-customer columns added next exist only in this copy and in data sets cloned
            ' from it.
            dsPrometiBeforeTemp = dsPrometi.Clone
            dsPrometiBeforeTemp.EnforceConstraints = False
            iraBeforeTempTbl = dsPrometiBeforeTemp.Tables(VrstaBaze)

            '//Dodaj inače polja u IRA zaglavlje
            iraBeforeTempTbl.Columns.Add("PARTNER_EKSTERNI", GetType(String))
            iraBeforeTempTbl.Columns.Add("PARTNER_EKSTERNI_NAZIV", GetType(String))
            tmp_index = -1

            broj_zaglavlja = 0
            ' A fresh GUID marks every row of this run.
            import_id = Guid.NewGuid.ToString
            preknjizenja_list = ""
            broj_zaglavlja = schkr_tbl.Rows.Count
            For head_index = 0 To (broj_zaglavlja - 1)
                corresponding_preknjizenje = Nothing
                irarow = schkr_tbl.Rows(head_index)
                ' The Kunden.dat row reached through Relation1, or Nothing when the code has no
                ' customer.
                partnerirow = irarow.GetParentRow(dsImported.Relations("Relation1"))
                ShowStatus("Povlačenje podataka...")
                ShowProgress(Decimal.Truncate((head_index / broj_zaglavlja) * 100))
                ' Datum is column 0, and a null there marks a row to skip. The rules below set it
                ' to null to drop a row, and the check after them then leaves that row out of the
                ' import.
                If irarow.Item(0) Is DBNull.Value = False Then

                    ' Only an OZNAKA of BAR drops the row.
                    If NullFunc.ToString(irarow.Item("OZNAKA"), "") = "BAR" Then
                        irarow.Item(0) = DBNull.Value
                    End If


                    ' A BRU row is dropped only up to number 100000, so BRU 100000 is dropped and
                    ' BRU 100001 is kept. A null BROJ makes Integer.Parse throw and aborts the
                    ' conversion.
                    If NullFunc.ToString(irarow.Item("OZNAKA"), "") = "BRU" _
                    AndAlso Integer.Parse(NullFunc.ToString(irarow.Item("BROJ"), "")) <= 100000 Then
                        irarow.Item(0) = DBNull.Value
                    End If
                    ' The order of rewrites matters. AS with partner 870100 becomes DFB before AR
                    ' is turned into AS, so an AR row never becomes DFB. GU ends as BGU for every
                    ' partner, while GUS becomes BGU only for 870100.
                    If NullFunc.ToString(irarow.Item("OZNAKA"), "") = "AS" Then
                        If NullFunc.ToString(irarow.Item("PARTNER"), "") = "870100" Then
                            irarow.Item("OZNAKA") = "DFB"
                        End If
                    End If
                    If NullFunc.ToString(irarow.Item("OZNAKA"), "") = "GUS" OrElse NullFunc.ToString(irarow.Item("OZNAKA"), "") = "GU" Then
                        If NullFunc.ToString(irarow.Item("PARTNER"), "") = "870100" Then
                            irarow.Item("OZNAKA") = "BGU"
                        End If
                    End If

                    If NullFunc.ToString(irarow.Item("OZNAKA"), "") = "AR" Then
                        irarow.Item("OZNAKA") = "AS"
                    End If


                    If NullFunc.ToString(irarow.Item("OZNAKA"), "") = "GU" Then
                        irarow.Item("OZNAKA") = "BGU"
                    End If
                    ' A k2 of 000 takes the value of k4. If that is 000 too, the row is dropped.
                    If NullFunc.ToString(irarow.Item("k2"), "") = "000" Then
                        irarow.Item("k2") = irarow.Item("k4")
                    End If

                    If NullFunc.ToString(irarow.Item("k2"), "") = "000" Then
                        irarow.Item(0) = DBNull.Value
                    End If
                    ' Rows coded BGU, GUS or BRU get PW, PDV_IZNOS and MPW negated, so an MPW of
                    ' 122.00 is imported as -122.00.
                    If (NullFunc.ToString(irarow.Item("OZNAKA"), "") <> "BGU" AndAlso NullFunc.ToString(irarow.Item("OZNAKA"), "") <> "GUS" AndAlso NullFunc.ToString(irarow.Item("OZNAKA"), "") <> "BRU") Then
                    Else
                        irarow.Item("PW") = Decimal.Negate(NullFunc.ToDecimal(irarow.Item("PW")))
                        irarow.Item("PDV_IZNOS") = Decimal.Negate(NullFunc.ToDecimal(irarow.Item("PDV_IZNOS")))
                        irarow.Item("MPW") = Decimal.Negate(NullFunc.ToDecimal(irarow.Item("MPW")))
                    End If

                    corresponding_preknjizenje = Nothing
                    ' A preknjizenje with this invoice number replaces the partner with the code
                    ' for its unit and recodes the row as DFB. OJ 89 gives OJ-89, which is
                    ' position 2 in the unit list, hence partner 890100. An OJ not in the list
                    ' leaves 870100.
                    corresponding_preknjizenje = FindPreknjizenje(irarow.Item("BROJ"))
                    If corresponding_preknjizenje Is Nothing = False Then
                        preknjizenja_list += "Preknjiženje " + corresponding_preknjizenje.Item("BROJ") + "/" + corresponding_preknjizenje.Item("OJ") + " na "
                        firma = "870100"
                        oj = "OJ-" + corresponding_preknjizenje.Item("OJ")
                        SmjestiFirmu_i_OJ(firma, oj, True)
                        irarow.Item("PARTNER") = firma
                        irarow.Item("OZNAKA") = "DFB"
                        preknjizenja_list += firma + vbCrLf
                    End If
                    '------------------

                End If
                If irarow.Item(0) Is DBNull.Value = False Then
                    ' Builds the IRA row. Account fields stay empty here, and NakonRucnogPopravka
                    ' fills them after manual correction.
                    Dim iraraw As DataRow = iraBeforeTempTbl.NewRow
                    Try
                        With iraraw
                            .Item("RBR") = -1
                            .Item("DATUMDVO") = Dates.IntegerToDate(irarow.Item("DATUM"))
                            .Item("DATUM") = Dates.IntegerToDate(irarow.Item("DATUM"))
                            .Item("VALUTA") = Dates.IntegerToDate(irarow.Item("VALUTA"))
                            .Item("KONTOP") = ""
                            .Item("KONTOP_OPIS") = ""
                            .Item("KONTOK") = ""
                            .Item("KONTOK_OPIS") = ""
                            .Item("KONTOK_SC") = 1
                            .Item("KONTOK_VALUTA") = 1
                            .Item("KONTOK_MT") = 1


                            .Item("MT") = ""
                            .Item("MT_OPIS") = ""

                            .Item("OPIS") = "Račun " + irarow.Item("BROJ").ToString
                            .Item("DOD_OPIS") = NullFunc.ToString(irarow.Item("OZNAKA"), "")
                            .Item("STRVALUTA") = "KN"
                            .Item("IZNOSRACUNA") = NullFunc.ToDecimal(irarow.Item("MPW"))
                            ' VAT is taken out of the gross amount at a factor of 1.22. An MPW of
                            ' 122.00 gives a base of 100.00 and a PDVB of 22.00, and a negated
                            ' -122.00 gives -100.00 and -22.00.
                            .Item("OSNOVICA_PDV_B") = Math.Round(Convert.ToDouble(NullFunc.ToDecimal(irarow.Item("MPW"))) / 1.22, 2)
                            .Item("PDVB") = NullFunc.ToDecimal(.Item("IZNOSRACUNA")) - NullFunc.ToDecimal(.Item("OSNOVICA_PDV_B"))
                            ' An OZNAKA of BAZ or BRU gets TIP 1. Otherwise PDVB 0 gives TIP 4,
                            ' which happens for MPW 0 and for MPW 0.01, since 0.01 / 1.22 rounds
                            ' back to 0.01.
                            .Item("TIP") = IIf(",BAZ,BRU,".IndexOf("," & NullFunc.ToString(irarow.Item("OZNAKA"), "") & ",") = -1, IIf(.Item("PDVB") = 0, "4", "2"), "1")
                            .Item("JEDINICA") = 0
                            .Item("IMPORT_ID") = import_id
                            .Item("USERCREATED") = "SYSTEM"
                            .Item("USERMODIFIED") = "SYSTEM"
                            .Item("DATECREATED") = Date.Now
                            .Item("DATEMODIFIED") = Date.Now
                            '-----------------
                            tmp_partner = irarow.Item("PARTNER")
                            SmjestiFirmu_i_OJ(tmp_partner, .Item("MT"), False)
                            existing_partner = False
                            existing_partner_mb = ""
                            ' An unchanged code is matched against PARTNERI. A mapped code skips
                            ' to the Else branch, where the S- code serves as both partner and
                            ' name.
                            If tmp_partner = irarow.Item("PARTNER") Then
                                ' DFB and BGU rows are not matched. They go to the grid as
                                ' NEPOZNAT with their external customer, and a missing customer
                                ' row aborts the whole conversion.
                                If .Item("DOD_OPIS") <> "DFB" And .Item("DOD_OPIS") <> "BGU" Then
                                    If partnerirow Is Nothing Then
                                        MsgBox("Datoteka kupaca nije ispravna!" + vbCrLf + "Nije pronađen kupac sa šifrom " + irarow.Item("PARTNER"), MsgBoxStyle.Critical, "Greška")
                                        Return False
                                    Else
                                        '----------
                                        existing_partner_mb = partnerirow.Item("MB").ToString.Replace("MATICNI BROJ:", "").Replace("MATICNI BROJ", "").Replace("MB:", "").Replace("MB", "").Trim
                                        tmp_index = existing_partner_mb.IndexOf(":")
                                        If tmp_index > -1 Then
                                            existing_partner_mb = existing_partner_mb.Substring(tmp_index + 1)
                                        End If
                                        existing_partner_mb = existing_partner_mb.PadRight(50).Substring(0, 13).Trim
                                        .Item("PARTNER_MB") = existing_partner_mb
                                    End If
                                    '----------
                                    If NullFunc.ToString(existing_partner_mb, "") <> "" Then
                                        tmp_index = bsPartneri.Find("MB", existing_partner_mb)
                                        If tmp_index <> -1 Then
                                            Dim existing_row As DataRow = CType(bsPartneri(tmp_index), DataRowView).Row
                                            .Item("PARTNER") = existing_row.Item("SIFRA")
                                            Podaci_o_Kupcu(iraraw, existing_row)
                                            existing_partner = True
                                            If Not partnerirow Is Nothing Then
                                                .Item("PARTNER_EKSTERNI_NAZIV") = partnerirow.Item("PARTNER_NAZIV")
                                                .Item("PARTNER_EKSTERNI") = partnerirow.Item("PARTNER")
                                            End If
                                        End If
                                    End If
                                    If existing_partner = False Then
                                        tmp_index = bsPartneri.Find("EKSTERNA_SIFRA", irarow.Item("PARTNER"))
                                        If tmp_index <> -1 Then
                                            Dim existing_row As DataRow = CType(bsPartneri(tmp_index), DataRowView).Row
                                            .Item("PARTNER") = existing_row.Item("SIFRA")
                                            Podaci_o_Kupcu(iraraw, existing_row)
                                            existing_partner = True
                                            If Not partnerirow Is Nothing Then
                                                .Item("PARTNER_EKSTERNI_NAZIV") = partnerirow.Item("PARTNER_NAZIV")
                                                .Item("PARTNER_EKSTERNI") = partnerirow.Item("PARTNER")
                                            End If
                                        End If
                                    End If
                                    If existing_partner = False Then
                                        tmp_index = bsPartneri.Find("SIFRA", "S-" + irarow.Item("PARTNER"))
                                        If tmp_index <> -1 Then
                                            Dim existing_row As DataRow = CType(bsPartneri(tmp_index), DataRowView).Row
                                            .Item("PARTNER") = existing_row.Item("SIFRA")
                                            Podaci_o_Kupcu(iraraw, existing_row)
                                            existing_partner = True
                                            If Not partnerirow Is Nothing Then
                                                .Item("PARTNER_EKSTERNI_NAZIV") = partnerirow.Item("PARTNER_NAZIV")
                                                .Item("PARTNER_EKSTERNI") = partnerirow.Item("PARTNER")
                                            End If
                                        End If
                                    End If
                                    ' With no match the row is shown as NEPOZNAT for manual
                                    ' correction, keeping the external code and name for the
                                    ' finish button. A customer missing from Kunden.dat aborts the
                                    ' conversion.
                                    If existing_partner = False Then
                                        If Not partnerirow Is Nothing Then
                                            .Item("PARTNER_EKSTERNI_NAZIV") = partnerirow.Item("PARTNER_NAZIV")
                                            .Item("PARTNER_EKSTERNI") = partnerirow.Item("PARTNER")
                                            .Item("PARTNER") = "NEPOZNAT"
                                            .Item("PARTNER_NAZIV") = "NEPOZNAT"
                                        Else
                                            MsgBox("Datoteka kupaca nije ispravna!" + vbCrLf + "Nije pronađen kupac sa šifrom " + irarow.Item("PARTNER"), MsgBoxStyle.Critical, "Greška")
                                            Return False
                                        End If
                                    End If
                                ElseIf Not partnerirow Is Nothing Then
                                    .Item("PARTNER_EKSTERNI_NAZIV") = partnerirow.Item("PARTNER_NAZIV")
                                    .Item("PARTNER_EKSTERNI") = partnerirow.Item("PARTNER")
                                    .Item("PARTNER") = "NEPOZNAT"
                                    .Item("PARTNER_NAZIV") = "NEPOZNAT"
                                Else
                                    MsgBox("Datoteka kupaca nije ispravna!" + vbCrLf + "Nije pronađen kupac sa šifrom " + irarow.Item("PARTNER"), MsgBoxStyle.Critical, "Greška")
                                    Return False
                                End If
                            Else
                                ' Mapped codes carry the S- code as both partner and name, and
                                ' carry the external customer only when Kunden.dat has it.
                                If Not partnerirow Is Nothing Then
                                    .Item("PARTNER_EKSTERNI_NAZIV") = partnerirow.Item("PARTNER_NAZIV")
                                    .Item("PARTNER_EKSTERNI") = partnerirow.Item("PARTNER")
                                End If
                                .Item("PARTNER") = tmp_partner
                                .Item("PARTNER_NAZIV") = tmp_partner
                            End If
                            '----------------------------------------------------------------------
                        End With


                        ' ASN and IE rows whose source partner is 870100 are moved to unit OJ-87
                        ' under a fixed partner code. The test uses the source code, not the
                        ' mapped one. Each of the three branches below adds the row exactly once.
                        If NullFunc.ToString(irarow.Item("OZNAKA"), "") = "ASN" OrElse NullFunc.ToString(irarow.Item("OZNAKA"), "") = "IE" Then
                            If NullFunc.ToString(irarow.Item("PARTNER"), "") = "870100" Then
                                '//Modificiraj i preknji slog u ASN 89 kao IE 87
                                iraraw.Item("MT") = "OJ-87"
                                iraraw.Item("PARTNER") = "KKI-INTEREUROPA"
                                iraraw.EndEdit()
                                iraBeforeTempTbl.Rows.Add(iraraw)

                                Continue For
                            End If
                        End If
                        If NullFunc.ToString(irarow.Item("OZNAKA"), "") = "DFB" OrElse NullFunc.ToString(irarow.Item("OZNAKA"), "") = "BGU" Then
                            iraraw.EndEdit()
                            iraBeforeTempTbl.Rows.Add(iraraw)

                            Continue For
                        End If
                        iraraw.EndEdit()
                        iraBeforeTempTbl.Rows.Add(iraraw)
                    Catch ex As Exception
                        MsgBox("Podaci o računu br. " & irarow.Item("BROJ").ToString & " su neispravni! " & vbCrLf & ex.Message & " " & ex.StackTrace, MsgBoxStyle.OkOnly, "Obavijest")
                        Me.gridZaglavlja.DataSource = schkr_tbl
                        Return False
                    End Try

                End If
            Next
            HideStatus()

            ' BindingSuppressed is raised only around the rebinding below.
            BindingSuppressed = True

            ' Resetting DataSource and DataMember first makes the binding source pick up the new
            ' data set.
            bsZaglavlja.DataSource = Nothing
            bsZaglavlja.DataMember = ""
            bsZaglavlja.DataSource = dsPrometiBeforeTemp
            bsZaglavlja.DataMember = VrstaBaze

            BindingSuppressed = False

            bsZaglavlja.MoveFirst()
            Me.gridZaglavlja.DataSource = bsZaglavlja

            ' MakeGrid lays out the columns and warns when NEPOZNAT partners remain.
            MakeGrid()
            Me.gridZaglavlja.Focus()
            Me.gridZaglavlja.Select()
            Return True

        Catch ex As Exception
            MsgBox(ex.Message & ex.StackTrace, MsgBoxStyle.Critical, "Greška")
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Copies every corrected row into a fresh IRA table and assigns accounts by DOD_OPIS. DFB and
    ''' BGU rows with a known partner are merged per day, partner and unit instead of being added
    ''' one by one. It expects dsPrometiBeforeTemp and import_id from a conversion or a reload.
    ''' </summary>
    Private Sub NakonRucnogPopravka()
        ' Clone gives an empty table with the working schema, external columns included.
        dsPrometi = dsPrometiBeforeTemp.Clone
        dsPrometi.EnforceConstraints = False

        iraTbl = dsPrometi.Tables(VrstaBaze)
        iraBeforeTempTbl = dsPrometiBeforeTemp.Tables(VrstaBaze)

        ' Pointing bsZaglavlja at the new set lets AddToExistingRow search iraTbl through its
        ' Filter.
        bsZaglavlja.DataSource = dsPrometi
        bsZaglavlja.DataMember = VrstaBaze

        bsKUPCI.DataSource = dsImported
        bsKUPCI.DataMember = "KUPCI"

        For Each beforetemprow As DataRow In iraBeforeTempTbl.Rows
            Dim newtemprow As DataRow = iraTbl.NewRow
            CopyRow(beforetemprow, newtemprow)
            '//Za interno naplativo prijenos na IEE skladiste
            newtemprow.Item("KONTOK") = "1200"
            newtemprow.Item("KONTOP") = "7611"
            If NullFunc.ToString(newtemprow.Item("DOD_OPIS"), "") = "ASN" OrElse NullFunc.ToString(newtemprow.Item("DOD_OPIS"), "") = "IE" Then
                newtemprow.Item("KONTOK") = "1207"
                newtemprow.Item("KONTOP") = "7612"
                newtemprow.Item("MT") = "OJ-87"
                newtemprow.Item("PARTNER") = "KKI-INTEREUROPA"
                newtemprow.EndEdit()
                iraTbl.Rows.Add(newtemprow)
            ElseIf NullFunc.ToString(newtemprow.Item("DOD_OPIS"), "") = "BAZ" OrElse NullFunc.ToString(newtemprow.Item("DOD_OPIS"), "") = "BRU" Then
                newtemprow.Item("KONTOK") = "1800"
                newtemprow.Item("KONTOP") = "2800"
                newtemprow.Item("MT") = "OJ-87"
                newtemprow.EndEdit()
                iraTbl.Rows.Add(newtemprow)
            ElseIf NullFunc.ToString(newtemprow.Item("DOD_OPIS"), "") = "DFB" OrElse NullFunc.ToString(newtemprow.Item("DOD_OPIS"), "") = "BGU" Then
                newtemprow.Item("KONTOP") = "7612"
                ' The fifth character of the partner code picks the receivable account.
                ' S-KKG870100 gives G and 1204, S-KKK900000 gives K and 1205, S-KKČ800000 gives Č
                ' and 1100, and S-KKO015000 keeps 1200. A code shorter than five characters
                ' throws.
                Dim subinstr As String = newtemprow.Item("PARTNER").ToString.Substring(4, 1)
                If subinstr = "G" Then
                    newtemprow.Item("KONTOK") = "1204"
                ElseIf subinstr = "K" Then
                    newtemprow.Item("KONTOK") = "1205"
                ElseIf subinstr = "Č" Then
                    newtemprow.Item("KONTOK") = "1100"
                End If
                newtemprow.EndEdit()
                If newtemprow.Item("PARTNER") = "NEPOZNAT" Then
                    iraTbl.Rows.Add(newtemprow)
                Else
                    AddToExistingRow(newtemprow)
                End If
            Else
                ' Other rows are split on VAT. With PDVB 0 the base moves to OSLOBODJENO_IZVOZ and
                ' OSNOVICA_PDV_B becomes 0, so an MPW of 0.01 with no VAT lands in that column.
                If newtemprow.Item("PDVB") <> 0 Then
                    newtemprow.Item("KONTOK") = "1200"
                    newtemprow.Item("KONTOP") = "7611"
                Else
                    newtemprow.Item("KONTOK") = "1210"
                    newtemprow.Item("KONTOP") = "7610"
                    newtemprow.Item("OSLOBODJENO_IZVOZ") = newtemprow.Item("OSNOVICA_PDV_B")
                    newtemprow.Item("OSNOVICA_PDV_B") = 0
                End If
                newtemprow.EndEdit()
                iraTbl.Rows.Add(newtemprow)
            End If
        Next

    End Sub

    ''' <summary>
    ''' Merges one DFB or BGU row into a row of this import with the same date, partner and unit, or
    ''' adds it as the first such row. Take two rows of one day for partner S-KKG870100 and unit
    ''' OJ-89, with totals 122.00 and 61.00: one row remains, with 183.00, base 150.00 and VAT
    ''' 33.00. Either way VALUTA becomes the invoice date and OPIS a daily takings text.
    ''' </summary>
    Private Sub AddToExistingRow(ByVal irarow As DataRow)
        ' The filter runs over dsPrometi, which NakonRucnogPopravka bound to bsZaglavlja, and
        ' matches DATUM against the short date text of the row's date.
        bsZaglavlja.Filter = "IMPORT_ID='" + import_id + "' AND DATUM='" + CDate(irarow.Item("DATUM")).ToShortDateString + "' AND " + "PARTNER='" + irarow.Item("PARTNER") + "' AND " + "MT='" + irarow.Item("MT") + "'"
        bsZaglavlja.MoveFirst()
        If bsZaglavlja.Current Is Nothing = False Then
            existing_row = CType(bsZaglavlja.Current, DataRowView).Row
            existing_row.Item("IZNOSRACUNA") += NullFunc.ToDecimal(irarow.Item("IZNOSRACUNA"))
            existing_row.Item("OSNOVICA_PDV_B") += NullFunc.ToDecimal(irarow.Item("OSNOVICA_PDV_B"))
            existing_row.Item("PDVB") += NullFunc.ToDecimal(irarow.Item("PDVB"))
            existing_row.Item("VALUTA") = irarow.Item("DATUM")
            existing_row.Item("OPIS") = "Utržak " + irarow.Item("PARTNER") + "/" + irarow.Item("MT") + "/" + CDate(irarow.Item("DATUM")).ToShortDateString
            existing_row.EndEdit()
        Else
            irarow.Item("VALUTA") = irarow.Item("DATUM")
            irarow.Item("OPIS") = "Utržak " + irarow.Item("PARTNER") + "/" + irarow.Item("MT") + "/" + CDate(irarow.Item("DATUM")).ToShortDateString
            irarow.EndEdit()
            iraTbl.Rows.Add(irarow)
        End If
        ' The filter is cleared so the grid and later Find calls see every row again.
        bsZaglavlja.Filter = ""
    End Sub

    ''' <summary>
    ''' Hides all columns, then shows and captions only the ones listed and adds footer sums for
    ''' base, VAT and total. When any partner is still NEPOZNAT, it warns and filters the grid down
    ''' to those rows.
    ''' </summary>
    Private Sub MakeGrid()
        HideColumns(Me.gridZaglavlja)
        NameColumn(Me.gridZaglavlja, "DOD_OPIS", "Vrsta računa")
        NameColumn(Me.gridZaglavlja, "PARTNER", "Kupac")
        NameColumn(Me.gridZaglavlja, "PARTNER_EKSTERNI_NAZIV", "Norvotixov Kupac")
        NameColumn(Me.gridZaglavlja, "DATUM", "Datum")
        NameColumn(Me.gridZaglavlja, "OPIS", "Račun broj")
        NameColumn(Me.gridZaglavlja, "OSNOVICA_PDV_B", "Osnovica")
        NameColumn(Me.gridZaglavlja, "PDVB", "PDV")
        NameColumn(Me.gridZaglavlja, "IZNOSRACUNA", "Ukupno")
        NameColumn(Me.gridZaglavlja, "MT", "Jedinica")

        With Me.gridZaglavlja.DisplayLayout
            .Bands(0).SummaryFooterCaption = "UKUPNO:"
            .Bands(0).Summaries.Clear()
            .Bands(0).Summaries.Add("SumOSNOVICA_PDV_B", Infragistics.Win.UltraWinGrid.SummaryType.Sum, .Bands(0).Columns("OSNOVICA_PDV_B"))
            .Bands(0).Summaries.Add("SumPDVB", Infragistics.Win.UltraWinGrid.SummaryType.Sum, .Bands(0).Columns("PDVB"))
            .Bands(0).Summaries.Add("SumIZNOSRACUNA", Infragistics.Win.UltraWinGrid.SummaryType.Sum, .Bands(0).Columns("IZNOSRACUNA"))

            For Each cDetail As Infragistics.Win.UltraWinGrid.SummarySettings In .Bands(0).Summaries
                cDetail.Appearance.TextHAlign = Infragistics.Win.HAlign.Right
                ' The trailing 0 placeholders make a zero sum show as 0.00.
                cDetail.DisplayFormat = "{0:###,###,##0.00}"
            Next
        End With
        ' Find searches the whole bound list, not just the rows currently visible.
        If bsZaglavlja.Find("PARTNER", "NEPOZNAT") > -1 Then
            MsgBox("Postoji jedan ili više partnera koji nisu pripasani!" & vbCrLf & _
                   "Prepravite ih ili pošaljite u Domino inf. sustav kao nove!", MsgBoxStyle.OkOnly, "Upozorenje")
            Me.gridZaglavlja.DisplayLayout.Bands(0).ColumnFilters("PARTNER").FilterConditions.Add(Infragistics.Win.UltraWinGrid.FilterComparisionOperator.Match, "NEPOZNAT")
        End If
    End Sub

    ''' <summary>
    ''' Shows and captions the column whose key equals colName, and an unknown key changes nothing.
    ''' The PARTNER column also gets the icPartner editor so the user can pick a partner in the
    ''' cell.
    ''' </summary>
    Private Sub NameColumn(ByVal Grid As Infragistics.Win.UltraWinGrid.UltraGrid, ByVal colName As String, ByVal colCaption As String)
        Dim gridColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn
        For Each gridColumn In Grid.DisplayLayout.Bands(0).Columns
            If gridColumn.Key = colName Then
                gridColumn.Hidden = False
                gridColumn.Header.Caption = colCaption
                If colName = "PARTNER" Then
                    gridColumn.EditorComponent = Me.icPartner
                    gridColumn.CellActivation = Infragistics.Win.UltraWinGrid.Activation.AllowEdit
                    gridColumn.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
                    gridColumn.CellDisplayStyle = Infragistics.Win.UltraWinGrid.CellDisplayStyle.FullEditorDisplay
                    gridColumn.Width = 200
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Hides every column of the first band so that NameColumn can reveal only the chosen ones.
    ''' </summary>
    Private Sub HideColumns(ByVal Grid As Infragistics.Win.UltraWinGrid.UltraGrid)
        Dim gridColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn
        For Each gridColumn In Grid.DisplayLayout.Bands(0).Columns
            gridColumn.Hidden = True
        Next
    End Sub

    ''' <summary>
    ''' Adds dat to the DisabledExtensions and Extensions values of the Jet 4.0 Text engine key
    ''' under HKEY_LOCAL_MACHINE when the text dat is not already in them. Any failure, such as a
    ''' missing value or no write access, is ignored by the empty Catch.
    ''' </summary>
    Private Sub Norvotix_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            Dim regkey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.CreateSubKey("Software\Microsoft\Jet\4.0\Engines\Text")
            If regkey.GetValue("DisabledExtensions").ToString.IndexOf("dat") < 0 Then
                regkey.SetValue("DisabledExtensions", regkey.GetValue("DisabledExtensions").ToString + ",dat")
            End If
            If regkey.GetValue("Extensions").ToString.IndexOf("dat") < 0 Then
                regkey.SetValue("Extensions", regkey.GetValue("Extensions").ToString + ",dat")
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' The data sets are read once, guarded by Loaded. If either file is missing, the form stays
    ''' empty and no file pick starts. Partners are also copied into DsFreeTables1.PARTNERI. Each
    ''' time the form is shown after a successful load, a new file pick begins.
    ''' </summary>
    Private Sub Norvotix_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        If Loaded = False Then
            dsPrometi.Tables.Clear()
            dsSifrarnici.Tables.Clear()
            If System.IO.File.Exists(DataPath & "dsPrometi.xml") = False Then
                MsgBox("Datoteka " & DataPath & "dsPrometi.xml nije pronađena!", MsgBoxStyle.Critical, "Greška")
                Exit Sub
            Else
                If System.IO.File.Exists(DataPath & "dsSifrarnici.xml") = False Then
                    MsgBox("Datoteka " & DataPath & "dsSifrarnici.xml nije pronađena!", MsgBoxStyle.Critical, "Greška")
                    Exit Sub
                Else
                    dsPrometi.ReadXml(System.IO.Path.Combine(DataPath, "dsPrometi.xml"))
                    dsSifrarnici.ReadXml(System.IO.Path.Combine(DataPath, "dsSifrarnici.xml"))
                    dsPrometi.EnforceConstraints = False
                    dsSifrarnici.EnforceConstraints = False
                    bsPartneri.DataSource = dsSifrarnici
                    bsPartneri.DataMember = "PARTNERI"
                    Loaded = True
                    ShowStatus("Priprema partnera...")
                    CopyRows(dsSifrarnici.Tables("PARTNERI"), DsFreeTables1.PARTNERI)
                    HideStatus()
                End If
            End If
        End If
        PerformButtonClick()
    End Sub

    ''' <summary>
    ''' Maps a source partner code to a fixed S- partner and a unit. The nine code lists run in
    ''' parallel with oj_indexes, so position i always means unit oj_indexes(i). With
    ''' FiksirajNaGotovinu the unit decides: OJ-89 gives 890100, and an unknown unit leaves Firma
    ''' unchanged. Otherwise the lists are searched in order and the first hit wins, so 910000, at
    ''' position 2 of mark_array_pod, gives S-KKK900000 and OJ-89. No hit leaves Firma and sets
    ''' OJ-87.
    ''' </summary>
    Private Sub SmjestiFirmu_i_OJ(ByRef Firma As String, ByRef SifOj As String, Optional ByVal FiksirajNaGotovinu As Boolean = False)
        Dim oj_indexes() As String = {"OJ-87", "OJ-88", "OJ-89", "OJ-90", "OJ-91", "OJ-92", "OJ-93", "OJ-94", "OJ-95", "OJ-96", "OJ-97"}
        Dim oj_index As Integer = -1
        Dim mark_array_zag() As String = {"870100", "880100", "890100", "900100", "910100", "920100", "930100", "940100", "950100", "960100", "970100"}
        Dim mark_array_pod() As String = {"900000", "920000", "910000", "930000", "940000", "950000", "960000", "970000", "980000", "990000", "991000"}
        Dim mark_array_nov1() As String = {"900001", "920001", "910001", "930001", "940001", "950001", "960001", "970001", "980001", "990001", "991001"}
        Dim mark_array_nov2() As String = {"900002", "920002", "910002", "930002", "940002", "950002", "960002", "970002", "980002", "990002", "991002"}
        Dim mark_array_nov3() As String = {"800010", "820010", "810010", "830010", "840010", "850010", "860010", "870010", "880010", "890010", "891010"}
        Dim mark_array_nov4() As String = {"900004", "920004", "910004", "930004", "940004", "950004", "960004", "970004", "980004", "990004", "991004"}
        Dim mark_array_nov5() As String = {"900003", "920003", "910003", "930003", "940003", "950003", "960003", "970003", "980003", "990003", "991003"}
        Dim mark_array_nov6() As String = {"800000", "820000", "810000", "830000", "840000", "850000", "860000", "870000", "880000", "890000", "891000"}
        Dim mark_array_nov7() As String = {"015000", "015088", "015089", "015090", "015091", "015092", "015093", "015094", "015095", "015096", "015097"}

        If FiksirajNaGotovinu = True Then
            oj_index = Array.IndexOf(oj_indexes, SifOj)
            If oj_index >= 0 Then
                Firma = mark_array_zag(oj_index)
            End If
            Exit Sub
        End If

        oj_index = Array.IndexOf(mark_array_zag, Firma)
        If oj_index >= 0 Then
            Firma = "S-KKG870100"
            SifOj = oj_indexes(oj_index)
            Exit Sub
        End If
        oj_index = Array.IndexOf(mark_array_pod, Firma)
        If oj_index >= 0 Then
            Firma = "S-KKK900000"
            SifOj = oj_indexes(oj_index)
            Exit Sub
        End If
        oj_index = Array.IndexOf(mark_array_nov1, Firma)
        If oj_index >= 0 Then
            Firma = "S-KKK900001"
            SifOj = oj_indexes(oj_index)
            Exit Sub
        End If
        oj_index = Array.IndexOf(mark_array_nov2, Firma)
        If oj_index >= 0 Then
            Firma = "S-KKK900002"
            SifOj = oj_indexes(oj_index)
            Exit Sub
        End If
        oj_index = Array.IndexOf(mark_array_nov3, Firma)
        If oj_index >= 0 Then
            Firma = "S-KKK800010"
            SifOj = oj_indexes(oj_index)
            Exit Sub
        End If
        oj_index = Array.IndexOf(mark_array_nov4, Firma)
        If oj_index >= 0 Then
            Firma = "S-KKK900004"
            SifOj = oj_indexes(oj_index)
            Exit Sub
        End If
        oj_index = Array.IndexOf(mark_array_nov5, Firma)
        If oj_index >= 0 Then
            Firma = "S-KKK900003"
            SifOj = oj_indexes(oj_index)
            Exit Sub
        End If
        oj_index = Array.IndexOf(mark_array_nov6, Firma)
        If oj_index >= 0 Then
            Firma = "S-KKČ800000"
            SifOj = oj_indexes(oj_index)
            Exit Sub
        End If
        oj_index = Array.IndexOf(mark_array_nov7, Firma)
        If oj_index >= 0 Then
            Firma = "S-KKO015000"
            SifOj = oj_indexes(oj_index)
            Exit Sub
        Else
            SifOj = "OJ-87"
        End If
    End Sub

    ''' <summary>
    ''' Copies name, MB, address and place of a PARTNERI row into the invoice row, replacing the MB
    ''' taken from the customer file.
    ''' </summary>
    Private Sub Podaci_o_Kupcu(ByVal irarow As DataRow, ByVal partnerirow As DataRow)
        With irarow
            .Item("PARTNER_NAZIV") = partnerirow.Item("NAZIV")
            .Item("PARTNER_MB") = partnerirow.Item("MB")
            .Item("PARTNER_ADRESA") = partnerirow.Item("ADRESA")
            .Item("PARTNER_MJESTO") = partnerirow.Item("MJESTO")
        End With
    End Sub

    ''' <summary>
    ''' Looks up a Kunden.dat row by customer code. Codes there are zero-padded to six digits, so an
    ''' unpadded code is not found. Returns Nothing on no match.
    ''' </summary>
    Private Function FindKupci(ByVal Sifra As String) As DataRow
        Dim index As Integer = -1
        Dim findrow As DataRow = Nothing
        index = bsKUPCI.Find("PARTNER", Sifra)
        If index <> -1 Then
            findrow = CType(bsKUPCI(index), DataRowView).Row
        End If
        Return findrow
    End Function

    ''' <summary>
    ''' Looks up a preknjizenje by invoice number, where the numbers have had dots and spaces
    ''' removed. Returns Nothing on no match.
    ''' </summary>
    Private Function FindPreknjizenje(ByVal Broj As String) As DataRow
        Dim index As Integer = -1
        Dim findrow As DataRow = Nothing
        index = bsPreknjizenja.Find("BROJ", Broj)
        If index <> -1 Then
            findrow = CType(bsPreknjizenja(index), DataRowView).Row
        End If
        Return findrow
    End Function

    ''' <summary>
    ''' Reports every invoice whose customer code has no Kunden.dat row, one message each, and
    ''' returns False if there was at least one.
    ''' </summary>
    Private Function CheckConsistency() As Boolean
        Dim return_val As Boolean = True
        For Each schkr_row As DataRow In dsImported.Tables("SCHKR").Rows
            If FindKupci(schkr_row.Item("PARTNER")) Is Nothing Then
                MsgBox("Kupac sa šifrom " + schkr_row.Item("PARTNER") + " nije pronađen u datoteci kupaca!", MsgBoxStyle.Critical, "Greška")
                return_val = False
            End If
        Next

        Return return_val
    End Function

    ''' <summary>
    ''' Makes cells editable on click and gives PARTNER the icPartner editor when that column
    ''' exists.
    ''' </summary>
    Private Sub gridZaglavlja_PrivateInitializeLayout() Handles gridZaglavlja.PrivateInitializeLayout
        With Me.gridZaglavlja.DisplayLayout
            .Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
            .Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.True

            If .Bands(0).Columns.Contains("PARTNER") Then
                .Bands(0).Columns("PARTNER").EditorComponent = Me.icPartner
                .Bands(0).Columns("PARTNER").CellActivation = Infragistics.Win.UltraWinGrid.Activation.AllowEdit
                .Bands(0).Columns("PARTNER").CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
                .Bands(0).Columns("PARTNER").CellDisplayStyle = Infragistics.Win.UltraWinGrid.CellDisplayStyle.FullEditorDisplay
            End If
        End With

    End Sub

    ''' <summary>
    ''' Shows an open dialog filtered to DefaultName.ext and returns the chosen path. It does not
    ''' require the file to exist, so callers check that themselves.
    ''' </summary>
    Private Function PickFileDialog(ByVal ext As String, ByVal Title As String, ByVal DefaultName As String) As String
        Dim fdlg As New OpenFileDialog()
        fdlg.AddExtension = True
        fdlg.CheckFileExists = False
        fdlg.DefaultExt = "dat"
        fdlg.Filter = ext & " datoteka (" & DefaultName & "." & ext & ")|" & DefaultName & "." & ext & "|Sve datoteke (*.*)|*.*"
        fdlg.RestoreDirectory = True
        fdlg.ShowHelp = False
        fdlg.Title = "Izaberite datoteku"
        If fdlg.ShowDialog() <> DialogResult.None Then
            Return fdlg.FileName
        End If
        Return ""
    End Function
End Class
