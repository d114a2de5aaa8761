' Exports invoice rows and a partner list, both loaded from XML files at form load, into two
' semicolon-delimited text files in a folder the user picks. On load, the form reads the two
' DataSets, binds the invoice table to the grid and shows only a chosen set of captioned columns.
' A text editor's right-hand buttons drive the rest: one runs the export, the other quits. The
' export writes Racuni.txt first and Partneri.txt second, then reports either success or the
' invoice customers whose OIB could not be found.
Imports System.IO
Imports System.Text

Public Class TaskInterface
    Dim dsImported As New DataSet
    ''' <summary>
    ''' Filled in the Load handler from dsQueries.xml; the RASTER_VPRACUNA table is both the grid's
    ''' data source and the source of the invoice export.
    ''' </summary>
    Dim dsQueries As New DataSet
    ''' <summary>
    ''' Filled from dsSifrarnici.xml; only its PARTNERI table is read, when building Partneri.txt.
    ''' </summary>
    Dim dsSifrarnici As New DataSet

    ''' <summary>
    ''' Buttons are identified by their position in ButtonsRight: index 0 starts the export and
    ''' index 1 ends the whole application, so reordering the buttons changes which action runs.
    ''' </summary>
    Private Sub txtPodaci_EditorButtonClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles txtPodaci.EditorButtonClick
        If e.Button Is txtPodaci.ButtonsRight(0) Then
            Export()
        ElseIf e.Button Is txtPodaci.ButtonsRight(1) Then
            Windows.Forms.Application.Exit()
        End If
    End Sub

    Private Sub Export()
        Dim brojRedova As Integer
        Dim brojacZaglavlja As Integer
        Dim pathDestination As String : Dim dirPath As String
        Dim exportData As StringBuilder
        Dim errorData As StringBuilder
        Dim dataRow As DataRow
        Try
            dirPath = ""
            Dim dlgBrowser As New System.Windows.Forms.FolderBrowserDialog
            pathDestination = ""
            brojacZaglavlja = 0
            brojRedova = 0
            dlgBrowser.Description = "Izaberite lokaciju"
            ' Nothing is written or shown unless the dialog returns OK; cancelling leaves the text
            ' box and the files untouched.
            If dlgBrowser.ShowDialog = Windows.Forms.DialogResult.OK Then

                Dim valDir As String : valDir = dlgBrowser.SelectedPath

                exportData = New StringBuilder
                errorData = New StringBuilder
                ' The chosen folder is shown in the same editor whose buttons started the export.
                txtPodaci.Text = valDir

                '-----------------------------
                brojRedova = dsQueries.Tables("RASTER_VPRACUNA").Rows.Count

                ' One output line per invoice row; with zero rows the loop body never runs and an
                ' empty Racuni.txt is still written.
                For brojacZaglavlja = 0 To brojRedova - 1
                    dataRow = dsQueries.Tables("RASTER_VPRACUNA").Rows(brojacZaglavlja)
                    With dataRow
                        exportData.Append(ToStringRemoveDelimiter(.Item("BROJ"))) 'broj računa
                        exportData.Append(";")
                        ' Both dates are written as yyyy-MM-dd, whatever the machine's culture;
                        ' the value is passed through ToDateTime with Now as the second argument.
                        exportData.Append(ToDateTime(.Item("DATUM"), Now).ToString("yyyy-MM-dd")) 'datum
                        exportData.Append(";")
                        exportData.Append(ToDateTime(.Item("VALUTA"), Now).ToString("yyyy-MM-dd")) 'valuta
                        exportData.Append(";")
                        ' The parent partner's OIB takes priority; the partner's own OIB is used
                        ' only when the parent one comes back empty, so the row always has exactly
                        ' one OIB field.
                        If ToStringRemoveDelimiter(.Item("PARENT_PARTNERI_OIB")) = "" Then
                            exportData.Append(ToStringRemoveDelimiter(.Item("PARTNER_OIB"))) 'oib
                            exportData.Append(";")
                            ' A customer name is recorded only when both OIBs are empty; the line
                            ' is still written with an empty OIB field, and the list is shown only
                            ' after both files are saved.
                            If ToStringRemoveDelimiter(.Item("PARTNER_OIB")) = "" Then errorData.AppendLine(ToStringRemoveDelimiter(.Item("PARTNER_NAZIV")))
                        Else
                            exportData.Append(ToStringRemoveDelimiter(.Item("PARENT_PARTNERI_OIB"))) 'parent oib
                            exportData.Append(";")
                        End If
                        ' Numeric fields have commas replaced by dots, so a value rendered as
                        ' 1234,56 under a comma-decimal culture is written as 1234.56.
                        exportData.Append(ToStringRemoveDelimiter(.Item("FPW")).Replace(",", ".")) 'osnovica
                        exportData.Append(";")
                        exportData.Append(ToStringRemoveDelimiter(.Item("PW")).Replace(",", ".")) 'osnovica
                        exportData.Append(";")
                        exportData.Append(ToStringRemoveDelimiter(.Item("RABAT_A_IZNOS")).Replace(",", ".")) 'rabat a
                        exportData.Append(";")
                        exportData.Append(ToStringRemoveDelimiter(.Item("RABAT_B_IZNOS")).Replace(",", ".")) 'rabat b
                        exportData.Append(";")
                        exportData.Append(ToStringRemoveDelimiter(.Item("NW")).Replace(",", ".")) 'iznos
                        exportData.Append(";")
                        exportData.Append(ToStringRemoveDelimiter(.Item("PDV_A")).Replace(",", ".")) 'pdv a
                        exportData.Append(";")
                        exportData.Append(ToStringRemoveDelimiter(.Item("PDV_B")).Replace(",", ".")) 'pdv b
                        exportData.Append(";")
                        ' The gross total is built from PW plus both VAT amounts before conversion
                        ' to text, e.g. PW 100,5, PDV_A 25,13, PDV_B 0 gives 125,63 written as
                        ' 125.63.
                        exportData.Append(ToStringRemoveDelimiter(.Item("PW") + .Item("PDV_A") + .Item("PDV_B")).Replace(",", "."))
                        exportData.Append(";")
                        exportData.Append(ToStringRemoveDelimiter(.Item("STRVALUTA")).Replace(",", ".")) 'sifra valute
                        exportData.Append(";")
                        exportData.Append(ToStringRemoveDelimiter(.Item("PW_VAL")).Replace(",", "."))
                        exportData.Append(";")
                        exportData.Append(ToStringRemoveDelimiter(.Item("PRAVNI_SUBJEKT")).Replace(",", ".")) 'pravni subjekt
                        exportData.Append(";")
                        exportData.Append(ToStringRemoveDelimiter(.Item("R1R2")).Replace(",", ".")) 'tip dokumenta
                        exportData.Append(";")
                        exportData.Append(ToStringRemoveDelimiter(.Item("STRANAC")).Replace(",", "."))
                        exportData.Append(";")
                        exportData.Append(ToStringRemoveDelimiter(.Item("OPIS_KNJIZENJA")).Replace(",", ".")) 'opis knjiženja

                    End With
                    ' A line break is added only between rows, so the file has no trailing newline
                    ' after the last invoice.
                    If brojacZaglavlja <> brojRedova - 1 Then exportData.AppendLine()
                Next
                '-----------------------------

                Try
                    ' WriteAllText replaces any existing Racuni.txt in the folder; on failure the
                    ' method stops here, so Partneri.txt is not written and the OIB report is not
                    ' shown.
                    IO.File.WriteAllText(Path.Combine(valDir, "Racuni.txt"), exportData.ToString)
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical, "Greška")
                    Exit Sub
                End Try

                ' The same builder is emptied and reused for the partner file, so none of the
                ' invoice text carries over.
                exportData.Remove(0, exportData.Length)

                brojRedova = dsSifrarnici.Tables("PARTNERI").Rows.Count

                ' Every partner row is exported, not only partners that appear on the exported
                ' invoices.
                For brojacZaglavlja = 0 To brojRedova - 1
                    dataRow = dsSifrarnici.Tables("PARTNERI").Rows(brojacZaglavlja)
                    With dataRow

                        exportData.Append(ToStringRemoveDelimiter(.Item("OIB")))
                        exportData.Append(";")
                        exportData.Append(ToStringRemoveDelimiter(.Item("NAZIV")))
                        exportData.Append(";")
                        exportData.Append(ToStringRemoveDelimiter(.Item("ADRESA")))
                        exportData.Append(";")
                        exportData.Append(ToStringRemoveDelimiter(.Item("POSTA")))
                        exportData.Append(";")
                        exportData.Append(ToStringRemoveDelimiter(.Item("MJESTO")))
                        exportData.Append(";")
                        exportData.Append(ToStringRemoveDelimiter(.Item("ZUPANIJA")))
                        exportData.Append(";")
                        exportData.Append(ToStringRemoveDelimiter(.Item("DRZAVA")))
                        exportData.Append(";")
                        exportData.Append(ToStringRemoveDelimiter(.Item("TELEFON")))
                        exportData.Append(";")
                        exportData.Append(ToStringRemoveDelimiter(.Item("FAX")))
                        exportData.Append(";")
                        exportData.Append(ToStringRemoveDelimiter(.Item("MOBITEL")))
                        exportData.Append(";")
                        exportData.Append(ToStringRemoveDelimiter(.Item("EMAIL")))
                        ' Unlike invoice lines, each partner line ends with a semicolon after
                        ' EMAIL, giving eleven values followed by a delimiter.
                        exportData.Append(";")
                    End With
                    If brojacZaglavlja <> brojRedova - 1 Then exportData.AppendLine()
                Next
                '-----------------------------
                Try
                    IO.File.WriteAllText(Path.Combine(valDir, "Partneri.txt"), exportData.ToString)
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical, "Greška")
                    Exit Sub
                End Try

                ' The missing-OIB message replaces the success message, although both files have
                ' already been written by this point.
                If errorData.Length > 0 Then
                    MsgBox("Slijedeći kupci nemaju definirane OIB-e:" + vbCrLf + errorData.ToString, MsgBoxStyle.Critical, "Greška")
                Else
                    MsgBox("Podaci su uspješno izvezeni!", MsgBoxStyle.OkOnly, "Obavijest")
                End If
            End If

        Catch ex As Exception
            ' Any other failure, such as a missing table or column in the DataSets, lands here
            ' with the message and stack trace shown together.
            MsgBox(ex.Message + ex.StackTrace, MsgBoxStyle.Critical, "Greška")
        End Try
    End Sub

    Private Sub TaskInterface_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dsQueries.ReadXml(Path.Combine(DataPath, "dsQueries.xml"))
        ' Constraint checking is turned off only after ReadXml has filled the DataSet.
        dsQueries.EnforceConstraints = False

        dsSifrarnici.ReadXml(Path.Combine(DataPath, "dsSifrarnici.xml"))
        dsSifrarnici.EnforceConstraints = False

        ' Binding must happen before MakeGrid so that band 0 already holds the table's columns to
        ' hide and rename.
        gridZaglavlja.DataSource = dsQueries
        gridZaglavlja.DataMember = "RASTER_VPRACUNA"
        MakeGrid()
        With gridZaglavlja.DisplayLayout
            ' Rows deleted in the grid are removed from the bound table, so they drop out of the
            ' next export.
            .Override.AllowDelete = Infragistics.Win.DefaultableBoolean.True
            .Override.RowSelectorStyle = Infragistics.Win.HeaderStyle.Standard
            .Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
            .Override.RowSelectors = Infragistics.Win.DefaultableBoolean.True
        End With
    End Sub

    ''' <summary>
    ''' Every column is hidden first and then only the listed ones are shown again, so a column
    ''' added to the table later stays hidden unless a NameColumn call is added for it.
    ''' </summary>
    Private Sub MakeGrid()
        HideColumns(gridZaglavlja)
        NameColumn(gridZaglavlja, "BROJ", "Broj računa")
        NameColumn(gridZaglavlja, "DATUM", "Datum")
        NameColumn(gridZaglavlja, "PARTNER_NAZIV", "Kupac")
        NameColumn(gridZaglavlja, "FPW", "VPV")
        NameColumn(gridZaglavlja, "RABAT_A_IZNOS", "Rabat A")
        NameColumn(gridZaglavlja, "RABAT_B_IZNOS", "Rabat B")
        NameColumn(gridZaglavlja, "PW", "PV")
        NameColumn(gridZaglavlja, "NW", "NV")
    End Sub

    ''' <summary>
    ''' Scans every column in the top band and unhides and captions the one whose Key equals
    ''' colName; a name with no matching column changes nothing and raises no error.
    ''' </summary>
    Private Sub NameColumn(ByVal Grid As Infragistics.Win.UltraWinGrid.UltraGrid, ByVal colName As String, ByVal colCaption As String)
        Dim col As Infragistics.Win.UltraWinGrid.UltraGridColumn
        For Each col In Grid.DisplayLayout.Bands(0).Columns
            If col.Key = colName Then
                col.Hidden = False
                col.Header.Caption = colCaption
            End If
        Next
    End Sub

    Private Sub HideColumns(ByVal Grid As Infragistics.Win.UltraWinGrid.UltraGrid)
        Dim col As Infragistics.Win.UltraWinGrid.UltraGridColumn
        For Each col In Grid.DisplayLayout.Bands(0).Columns
            col.Hidden = True
        Next
    End Sub
End Class
