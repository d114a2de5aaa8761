' Imports a fixed-width text export into the IRA and IRA_OSTALO tables of a dataset loaded from
' dsPrometi.xml, looking up each record's partner in the PARTNERI table loaded from
' dsSifrarnici.xml. When the form is shown it reads both XML files once and then opens the file
' picker. RestoreTxt rebuilds the Zelina table and Convert parses the picked file into it.
' ConvertFromRalveVio then turns those rows into IRA and IRA_OSTALO rows that share one import id,
' and shows the Zelina rows in gridZaglavlja with summed amount and PDV columns. The second editor
' button writes both datasets back to XML, but only after they were loaded, and exits the
' application.
Imports System.IO
Imports System.IO.Path
Imports System.Text
Imports Infragistics.Win.UltraWinGrid
Imports VFPToolkit.VFPToolkit
Imports VFPToolkit.VFPToolkit.files


Public Class RalveVio

    Inherits BaseImporterForm

    Friend [Type] As ConvertAndImportTargetType = ConvertAndImportTargetType.KnjigaIra
    ''' <summary>
    ''' Holds only the Zelina table built by RestoreTxt; it is the source for ConvertFromRalveVio
    ''' and for the grid.
    ''' </summary>
    Dim dsImported As New DataSet
    ''' <summary>
    ''' Filled from dsPrometi.xml in RalveVio_Shown; imported rows are appended to its IRA and
    ''' IRA_OSTALO tables and written back on exit.
    ''' </summary>
    Dim dsPrometi As New DataSet
    Dim dsSifrarnici As New DataSet
    Dim bsIra As New BindingSource
    ''' <summary>
    ''' Bound to PARTNERI so its Filter can look partners up by SIFRA.
    ''' </summary>
    Dim bsPartneri As New BindingSource
    Dim VrstaBaze As String = "IRA"
    ''' <summary>
    ''' A new GUID per ConvertFromRalveVio run, stamped on every IRA row created in that run.
    ''' </summary>
    Dim import_id As String = ""
    Dim TakePath As String = ""

    ''' <summary>
    ''' Fills refTable from a fixed-width file. A line counts as a record when its first four
    ''' characters are neither blank nor 0000 and its first six are not 999999. The line after it
    ''' supplies KONTO and the line two below supplies PDV, so the file's blank lines must be
    ''' removed first.
    ''' </summary>
    Public Function Convert(ByVal refTable As DataTable, ByVal FilePath As String) As Boolean

        Dim linesOfFile() As String = {""}, Line As String = "", Line2 As String = "", LineDodatno As String = "", PartnerSifra As String = ""
        ' Clearing first means a second pick does not add to rows left from the previous file.
        refTable.Rows.Clear()
        refTable.AcceptChanges()

        Dim fileContent As String = strings.FileToStr(FilePath)
        Dim buffer As New StringBuilder
        With buffer
            .Append(fileContent)
            ' Form feeds are dropped and CR, LF and CRLF all become LF. Each pass of the
            ' doubled-LF replace halves a run, so CRLF CRLF (four LFs) becomes one LF. That keeps
            ' the i+1 and i+2 offsets pointing at real data lines.
            .Replace(Chr(12), "")
            .Replace(Chr(13), Chr(10))
            .Replace(Chr(10) & Chr(10), Chr(10))
            .Replace(Chr(10) & Chr(10), Chr(10))
            ' LF is turned into CR so the Split below cuts on one character.
            .Replace(Chr(10), Chr(13))
        End With
        fileContent = buffer.ToString
        linesOfFile = fileContent.Split(Chr(13))
        For i = 0 To linesOfFile.Length - 1

            Line = linesOfFile(i)
            Line = Line.Replace(Chr(13), "").Replace(Chr(10), "")

            If Line.PadLeft(4).Substring(0, 4).Trim <> "0000" AndAlso Line.PadLeft(6).Substring(0, 6).Trim <> "999999" AndAlso Line.PadLeft(4).Substring(0, 4).Trim <> "" Then

                Line2 = linesOfFile(i + 2)
                LineDodatno = linesOfFile(i + 1)

                Try
                    Dim row As DataRow = refTable.NewRow

                    ' PartnerSifra is declared outside the loop, so a record whose first ten
                    ' characters are blank reuses the code of the previous record.
                    If Line.Substring(0, 10).Trim <> "" Then PartnerSifra = Line.Substring(0, 10).Trim

                    row.Item("SIFRA") = PartnerSifra
                    row.Item("KONTO") = LineDodatno.Substring(9, 5).Trim
                    row.Item("NAZIV") = ""
                    row.Item("BROJ") = Integer.Parse(Line.Substring(17, 8).Trim)
                    ' Columns 25-30 hold day, month and two-digit year, so 150324 becomes
                    ' 2024-03-15; VALUTA reads columns 31-36 the same way.
                    row.Item("DATUM") = DateTime.Parse("20" & Line.Substring(29, 2).Trim & "-" & Line.Substring(27, 2).Trim & "-" & Line.Substring(25, 2).Trim)
                    row.Item("VALUTA") = DateTime.Parse("20" & Line.Substring(35, 2).Trim & "-" & Line.Substring(33, 2).Trim & "-" & Line.Substring(31, 2).Trim)
                    ' Column 50 is the sign and columns 51-61 the amount, so "-" and "   1250.00"
                    ' parse as -1250.00; PDV is read from the same columns of Line2.
                    row.Item("IZNOS") = Decimal.Parse(Line.Substring(50, 1).Trim & Line.Substring(51, 11).Trim)
                    row.Item("PDV") = Decimal.Parse(Line2.Substring(50, 1).Trim & Line2.Substring(51, 11).Trim)

                    refTable.Rows.Add(row)

                Catch ex As Exception
                    ' Any parse error stops the whole conversion and returns False; rows added
                    ' before the failing record stay in refTable.
                    MsgBox("Dogodila se greška i nisu preuzete sve stavke. Javite se tehničkoj podršci!" & vbNewLine &
                           ex.Message &
                           ex.StackTrace & vbNewLine &
                           "LineIznos: " & vbNewLine &
                           Line)
                    Return False

                End Try

            End If

        Next

        Return True
    End Function

    ''' <summary>
    ''' The first right-hand button starts the import; the second saves and exits.
    ''' </summary>
    Private Sub txtPodaci_EditorButtonClick(sender As Object, e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles txtPodaci.EditorButtonClick

        If e.Button Is Me.txtPodaci.ButtonsRight.Item(0) Then
            PerformButtonClick()
        ElseIf e.Button Is Me.txtPodaci.ButtonsRight.Item(1) Then
            ShowStatus("Priprema za povrat podataka...")
            If Loaded Then
                ' Writing with the schema lets RalveVio_Shown read the column types back. The
                ' Loaded check keeps datasets that were never filled from overwriting the files.
                dsSifrarnici.WriteXml(System.IO.Path.Combine(DataPath, "dsSifrarnici.xml"), XmlWriteMode.WriteSchema)
                dsPrometi.WriteXml(System.IO.Path.Combine(DataPath, "dsPrometi.xml"), XmlWriteMode.WriteSchema)
            End If
            Application.Exit()
        End If

    End Sub

    Private Sub PerformButtonClick()
        GetTxtFilesLocation()
    End Sub

    ''' <summary>
    ''' Remembers the working directory and restores it after a successful pick, so the dialog
    ''' cannot leave it changed. Parsing (RestoreTxt) must succeed before the rows are posted
    ''' (ConvertFromRalveVio).
    ''' </summary>
    Private Sub GetTxtFilesLocation()

        Dim CurrentPath As String = System.Environment.CurrentDirectory
        Dim pickedFileStavke As String = ""
        Dim path_mjenjacnica As String = ""
        Try
            Dim fd As New OpenFileDialog()
            Dim pickedFilePath As String = ""
            fd.AddExtension = True
            fd.CheckFileExists = False
            fd.DefaultExt = "txt"
            fd.Filter = "Text datoteka (*.txt)|*.txt|Sve datoteke (*.*)|*.*"
            fd.RestoreDirectory = True
            fd.ShowHelp = False
            fd.Title = "Izaberite datoteku"
            If (fd.ShowDialog = DialogResult.OK) Then
                pickedFileStavke = fd.FileName
                If pickedFileStavke <> "" Then
                    TakePath = JustPath(pickedFileStavke)
                    txtPodaci.Text = pickedFileStavke
                    pickedFilePath = JustPath(pickedFileStavke.ToUpper)

                    If Not RestoreTxt(pickedFilePath, pickedFileStavke) Then
                        System.Environment.CurrentDirectory = CurrentPath
                        Exit Sub
                    End If

                    If Not ConvertFromRalveVio() Then
                        Exit Sub
                    End If
                End If

            End If

            System.Environment.CurrentDirectory = CurrentPath

        Catch ex As Exception
            MsgBox(ex.Message & ex.StackTrace, MsgBoxStyle.Critical, "Greška")
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds Zelina from scratch on every call, so each import starts with an empty, freshly
    ''' typed table.
    ''' </summary>
    Friend Function RestoreTxt(ByVal Path As String, ByVal pickedFileStavke As String) As Boolean
        Dim current As Integer = 0
        Try

            ' Relations and constraints are cleared first because the DataSet will not remove a
            ' table that one of them still refers to.
            dsImported.Relations.Clear()
            If dsImported.Tables.IndexOf("Zelina") > -1 Then
                dsImported.Tables("Zelina").Constraints.Clear()
            End If
            dsImported.Tables.Clear()

            dsImported.Tables.Add("Zelina")
            With dsImported.Tables("Zelina")
                Dim column As DataColumn
                column = New DataColumn("SIFRA") : column.DataType = GetType(System.String) : .Columns.Add(column)
                column = New DataColumn("KONTO") : column.DataType = GetType(System.String) : .Columns.Add(column)
                column = New DataColumn("NAZIV") : column.DataType = GetType(System.String) : .Columns.Add(column)
                ' Convert, MakeGrid and ConvertFromRalveVio use upper-case names such as BROJ and
                ' DATUM. DataTable column lookup falls back to a case-insensitive match, so both
                ' spellings reach these columns.
                column = New DataColumn("Broj") : column.DataType = GetType(System.Int32) : .Columns.Add(column)
                column = New DataColumn("Datum") : column.DataType = GetType(System.DateTime) : .Columns.Add(column)
                column = New DataColumn("Valuta") : column.DataType = GetType(System.DateTime) : .Columns.Add(column)
                column = New DataColumn("Iznos") : column.DataType = GetType(System.Decimal) : .Columns.Add(column)
                column = New DataColumn("PDV") : column.DataType = GetType(System.Decimal) : .Columns.Add(column)
            End With

            ' A failed conversion or an exception makes RestoreTxt return False.
            If Not Convert(dsImported.Tables("Zelina"), pickedFileStavke) Then
                Return False
            End If

        Catch ex As Exception
            MsgBox(ex.Message & ex.StackTrace, MsgBoxStyle.Critical, "Greška")
            Return False
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Posts each Zelina row as an IRA row with fixed counter account 1200, taking the partner's
    ''' CID and name from PARTNERI. Every row also yields an IRA_OSTALO row marked IRA_STAVKA. An
    ''' IRA row is only added when its OPIS differs from that of the previously added one. For
    ''' example, rows with BROJ 15, 15 and 16 give two IRA rows but three IRA_OSTALO rows.
    ''' </summary>
    Private Function ConvertFromRalveVio() As Boolean

        Try
            Dim RowIra, RowPartner, RowIraDodatno As DataRow
            Dim tblPartneri As DataTable
            Dim tblIRA, tblIraOstalo, tblDodatnoIznosi As DataTable
            Dim RedniBroj As Integer = 0

            Dim opis As String = ""

            tblIRA = dsPrometi.Tables("IRA")
            tblIraOstalo = dsPrometi.Tables("IRA_OSTALO")
            tblPartneri = dsSifrarnici.Tables("PARTNERI")
            tblDodatnoIznosi = dsImported.Tables("Zelina")
            Dim brojRedova As Integer = 0
            Dim RowDodatno As DataRow

            bsIra.DataSource = dsPrometi
            bsIra.DataMember = "IRA"

            bsPartneri.DataSource = dsSifrarnici
            bsPartneri.DataMember = "PARTNERI"

            import_id = System.Guid.NewGuid.ToString

            Dim rowDodatnoCid As String = ""
            ' The starting row counts let the missing-partner branch remove only the rows this run
            ' added.
            Dim iraCountStart As Integer = tblIRA.Rows.Count
            Dim ostaloCountStart As Integer = tblIraOstalo.Rows.Count

            brojRedova = tblDodatnoIznosi.Rows.Count
            For RedniBroj = 0 To brojRedova - 1
                RowDodatno = tblDodatnoIznosi.Rows(RedniBroj)
                ShowStatus("Povlačenje podataka...")
                ' Uses floating division, so row 3 of 8 gives 37.5, which is truncated to 37
                ' percent.
                ShowProgress(System.Convert.ToInt32(Decimal.Truncate(CDec((RedniBroj / brojRedova) * 100))))
                ' Partner
                If Not RowDodatno.Item(0) Is DBNull.Value Then
                    RowIra = tblIRA.NewRow
                    RowIraDodatno = tblIraOstalo.NewRow


                    Try

                        With RowIra
                            .Item("RBR") = -1
                            .Item("DATUMDVO") = RowDodatno.Item("DATUM")
                            .Item("DATUM") = RowDodatno.Item("DATUM")
                            .Item("VALUTA") = RowDodatno.Item("VALUTA")
                            .Item("KONTOP") = RowDodatno.Item("KONTO")
                            .Item("KONTOP_OPIS") = ""
                            .Item("KONTOK") = "1200"
                            .Item("KONTOK_OPIS") = "Potraživanja od kupaca dobara"
                            .Item("KONTOK_SC") = 1
                            .Item("KONTOK_VALUTA") = 1
                            .Item("KONTOK_MT") = 1
                            .Item("KONTOK_CID") = 7075
                            .Item("MT") = ""
                            .Item("MT_OPIS") = ""
                            .Item("OPIS") = RowDodatno.Item("BROJ").ToString()
                            .Item("DOD_OPIS") = ""
                            .Item("STRVALUTA") = "KN"
                            .Item("IZNOSRACUNA") = NullFunc.ToDecimal(RowDodatno.Item("IZNOS"))
                            ' The base is the gross amount minus PDV, e.g. 125.00 - 25.00 =
                            ' 100.00.
                            .Item("OSNOVICA_PDV_B") = NullFunc.ToDecimal(RowDodatno.Item("IZNOS")) - NullFunc.ToDecimal(RowDodatno.Item("PDV"))
                            .Item("PDVB") = NullFunc.ToDecimal(RowDodatno.Item("PDV"))
                            .Item("TIP") = "2"
                            .Item("JEDINICA") = 0
                            .Item("IMPORT_ID") = import_id
                            .Item("USERCREATED") = "SYSTEM"
                            .Item("USERMODIFIED") = "SYSTEM"
                            .Item("DATECREATED") = DateTime.Now
                            .Item("DATEMODIFIED") = DateTime.Now

                            ' Doubling apostrophes keeps the code a valid filter literal: O'K
                            ' becomes SIFRA='O''K'.
                            bsPartneri.Filter = "SIFRA='" + CStr(RowDodatno.Item("SIFRA")).Replace("'", "''") + "'"
                            If bsPartneri.List.Count = 0 Then

                                MsgBox("Partner sa šifrom " & CStr(RowDodatno.Item("SIFRA")) & " nije pronađen." & vbNewLine & "Prijenos je prekinut", MsgBoxStyle.OkOnly, "Greška")
                                ' Rows added to IRA and IRA_OSTALO in this run are removed.
                                TrimRows(tblIRA, iraCountStart)
                                TrimRows(tblIraOstalo, ostaloCountStart)
                                Return False
                            End If

                            ' If several partners share the code, the first row in the filtered
                            ' list is used.
                            RowPartner = DirectCast(bsPartneri.List(0), DataRowView).Row
                            .Item("PARTNER_CID") = RowPartner.Item("CID")
                            .Item("PARTNER") = RowPartner.Item("SIFRA")
                            .Item("PARTNER_NAZIV") = RowPartner.Item("NAZIV")

                            ' The partner name is copied back into the Zelina row so the grid's
                            ' Kupac column shows it.
                            RowDodatno.Item("NAZIV") = RowPartner.Item("NAZIV")
                            RowDodatno.EndEdit()

                        End With

                        RowIra.EndEdit()

                        ' opis carries the number of the last IRA row added, so consecutive
                        ' records for one invoice produce a single IRA row.
                        If opis <> RowIra.Item("OPIS") Then
                            tblIRA.Rows.Add(RowIra)
                            opis = RowIra.Item("OPIS")
                        End If

                        ' The IRA_OSTALO row is built and added even when the IRA row above was
                        ' skipped as a repeat of the same invoice.
                        GlobFunc.CopySingleRowData(RowIra, RowIraDodatno)
                        RowIraDodatno.Item("DOD_OPIS") = RowIra.Item("OPIS")
                        RowIraDodatno.Item("IRA_STAVKA") = True
                        RowIraDodatno.EndEdit()
                        tblIraOstalo.Rows.Add(RowIraDodatno)

                    Catch ex As Exception
                        MsgBox("Podaci o računu br. " & RowDodatno.Item("BROJ").ToString & " su neispravni! " & vbNewLine & ex.Message & " " & ex.StackTrace, MsgBoxStyle.OkOnly, "Obavijest")
                        Return False
                    End Try
                End If
            Next

            HideStatus()

            gridZaglavlja.DataSource = dsImported.Tables("Zelina")

            MakeGrid()
            gridZaglavlja.Focus()
            gridZaglavlja.Select()

            Return True
        Catch ex As Exception
            MsgBox(ex.Message & ex.StackTrace, MsgBoxStyle.Critical, "Greška")
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Removes rows from the end down to index keepCount, so earlier indexes do not shift during
    ''' removal. When keepCount is not below the row count, nothing is removed.
    ''' </summary>
    Private Sub TrimRows(ByVal tbl As DataTable, ByVal keepCount As Integer)
        For k As Integer = tbl.Rows.Count - 1 To keepCount Step -1
            tbl.Rows.RemoveAt(k)
        Next
    End Sub

    ''' <summary>
    ''' Every column is hidden and then only the seven named ones are shown again with captions.
    ''' Summaries are cleared before they are added so a repeated import does not stack them.
    ''' </summary>
    Private Sub MakeGrid()

        HideColumns(gridZaglavlja)

        NameColumn(gridZaglavlja, "BROJ", "Račun")
        NameColumn(gridZaglavlja, "KONTO", "Konto")
        NameColumn(gridZaglavlja, "DATUM", "Datum")
        NameColumn(gridZaglavlja, "VALUTA", "Dospijeće")
        NameColumn(gridZaglavlja, "NAZIV", "Kupac")
        NameColumn(gridZaglavlja, "IZNOS", "Iznos")
        NameColumn(gridZaglavlja, "PDV", "PDV")

        With gridZaglavlja.DisplayLayout
            .Bands(0).SummaryFooterCaption = "UKUPNO:"
            .Bands(0).Summaries.Clear()
            .Bands(0).Summaries.Add("SumIZNOS", Infragistics.Win.UltraWinGrid.SummaryType.Sum, .Bands(0).Columns("IZNOS"))
            .Bands(0).Summaries.Add("SumPDV", Infragistics.Win.UltraWinGrid.SummaryType.Sum, .Bands(0).Columns("PDV"))
            Dim summary As Infragistics.Win.UltraWinGrid.SummarySettings
            For Each summary In .Bands(0).Summaries
                summary.Appearance.TextHAlign = Infragistics.Win.HAlign.Right
                ' The format shows 1234567.5 as 1,234,567.50, with the current culture's
                ' separators.
                summary.DisplayFormat = "{0:###,###,##0.00}"
            Next
        End With

    End Sub

    ''' <summary>
    ''' Matches the column key case-insensitively, so BROJ finds the Broj column; a name with no
    ''' match changes nothing.
    ''' </summary>
    Private Sub NameColumn(ByVal Grid As UltraGrid, ByVal colName As String, ByVal colCaption As String)

        Dim col As UltraGridColumn
        Dim en As ColumnEnumerator = Grid.DisplayLayout.Bands(0).Columns.GetEnumerator

        While en.MoveNext
            col = en.Current
            If col.Key.ToUpper = colName.ToUpper Then
                col.Hidden = False
                col.Header.Caption = colCaption
            End If
        End While

    End Sub

    Private Sub HideColumns(ByVal Grid As UltraGrid)

        Dim col As UltraGridColumn
        Dim en As ColumnEnumerator = Grid.DisplayLayout.Bands(0).Columns.GetEnumerator

        While en.MoveNext
            col = en.Current
            col.Hidden = True
        End While

    End Sub

    ''' <summary>
    ''' Loads both XML datasets only on the first showing. If either file is missing it returns
    ''' before opening the picker. Otherwise the picker opens on every showing.
    ''' </summary>
    Private Sub RalveVio_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown

        If Not Loaded Then
            dsPrometi.Tables.Clear()
            dsSifrarnici.Tables.Clear()

            If Not File.Exists(DataPath & "dsPrometi.xml") Then
                MsgBox("Datoteka " & DataPath & "dsPrometi.xml nije pronađena!", MsgBoxStyle.Critical, "Greška")
                Exit Sub
            End If

            If Not File.Exists(DataPath & "dsSifrarnici.xml") Then
                MsgBox("Datoteka " & DataPath & "dsSifrarnici.xml nije pronađena!", MsgBoxStyle.Critical, "Greška")
                Exit Sub
            End If

            dsPrometi.ReadXml(Combine(DataPath, "dsPrometi.xml"))
            dsSifrarnici.ReadXml(Combine(DataPath, "dsSifrarnici.xml"))

            ' Constraints are switched off after loading so appended rows are not checked against
            ' the stored schema's constraints.
            dsPrometi.EnforceConstraints = False
            dsSifrarnici.EnforceConstraints = False

            Loaded = True
            ShowStatus("Priprema partnera...")
            HideStatus()

        End If

        PerformButtonClick()

    End Sub

    ''' <summary>
    ''' Builds the filter from its arguments: ext dat and DefaultName podaci give "dat datoteka
    ''' (podaci.dat)|podaci.dat|Sve datoteke (*.*)|*.*".
    ''' </summary>
    Private Function PickFileDialog(ByVal ext As String, ByVal Title As String, ByVal DefaultName As String) As String
        Dim ofd As New OpenFileDialog
        ofd.AddExtension = True
        ofd.CheckFileExists = False
        ofd.DefaultExt = "dat"
        ofd.Filter = ext & " datoteka (" & DefaultName & "." & ext & ")|" & DefaultName & "." & ext & "|Sve datoteke (*.*)|*.*"
        ofd.RestoreDirectory = True
        ofd.ShowHelp = False
        ofd.Title = "Izaberite datoteku"
        If ofd.ShowDialog Then
            Return ofd.FileName
        End If
        Return ""

    End Function

End Class
