' Loads order headers and items from XML into a DataSet when the form loads, and shows the headers
' in a grid. A button click then writes one pipe-delimited text file per order header into a
' folder the user picks. The load handler must run first, because the export reads the tables it
' fills. For each header the export builds a G line, narrows the item table to that header with a
' BindingSource filter, adds one P line per item, and writes the text in windows-1250. A
' successful run shows a message and exits the application.
Imports System.IO
Imports System.Text
Imports System.Globalization.DateTimeFormatInfo
Imports System.Text.Encoding
Imports System.Data

Public Class VelsaLix

    Private dsImported As New DataSet
    ''' <summary>
    ''' Holds the NARUDZBE_ZAG headers and NARUDZBE_STA items read from dsPrometi.xml; both the grid
    ''' and the export read from it.
    ''' </summary>
    Private dsPrometi As New DataSet
    Private dsSifrarnici As New DataSet

    Private tblZaglavlja As DataTable
    Private tblStavke As DataTable

    Private Sub txtPodaci_EditorButtonClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles txtPodaci.EditorButtonClick
        ' The first right-side editor button starts the export, and the second closes the
        ' application.
        If e.Button Is txtPodaci.ButtonsRight.Item(0) Then
            Export()
        ElseIf e.Button Is txtPodaci.ButtonsRight.Item(1) Then
            Application.Exit()
        End If
    End Sub

    Private Sub Export()

        Try

            Dim partner As String = ""
            Dim ff As New FolderBrowserDialog
            Dim line As String = ""

            Dim brojac As Integer = 0

            Dim red As Integer = 0
            ' Every field, including the last one on a line, is followed by this separator, so
            ' each line ends with a separator before the line break.
            Dim s As String = "|"

            Dim bsStavke As New BindingSource

            Dim rowZ As DataRow
            Dim rowS As DataRow = Nothing

            tblZaglavlja = dsPrometi.Tables("NARUDZBE_ZAG")
            tblStavke = dsPrometi.Tables("NARUDZBE_STA")

            bsStavke.DataSource = dsPrometi
            bsStavke.DataMember = "NARUDZBE_STA"

            ff.Description = "Izaberite lokaciju"
            If ff.ShowDialog = Windows.Forms.DialogResult.OK Then

                Dim tekst As StringBuilder
                Dim path As String

                path = ff.SelectedPath
                txtPodaci.Text = path

                For Each rowZ In tblZaglavlja.Rows

                    tekst = New StringBuilder

                    With rowZ
                        tekst.Append("G")
                        tekst.Append(s)
                        ' PARTNER is written twice, filling both the second and the third field of
                        ' the G line.
                        tekst.Append(.Item("PARTNER"))
                        tekst.Append(s)
                        tekst.Append(.Item("PARTNER"))
                        tekst.Append(s)
                        tekst.Append(NullFunc.ToString(.Item("BROJ"), ""))
                        tekst.Append(s)
                        tekst.Append(NullFunc.ToDateTime(.Item("DATUM"), Now).ToString("dd.MM.yyyy"))
                        tekst.Append(s)
                        tekst.Append(NullFunc.ToDateTime(.Item("VALUTA"), Now).ToString("dd.MM.yyyy"))
                        tekst.Append(s)
                        tekst.Append(NullFunc.ToString(.Item("PARTNER_NAZIV"), ""))
                        tekst.Append(s)
                        tekst.Append(NullFunc.ToString(.Item("NAPOMENA"), ""))
                        tekst.Append(s)
                        tekst.Append(NullFunc.ToString(.Item("EXTERNI_BROJ"), ""))
                        tekst.Append(s)
                        tekst.AppendLine()
                    End With

                    ' An item belongs to the header whose CID equals its PARENT_CID. The filter is
                    ' replaced for every header, so the List below holds only that header's items.
                    bsStavke.Filter = "PARENT_CID=" & rowZ("CID").ToString

                    For Each itemView As DataRowView In bsStavke.List
                        rowS = itemView.Row

                        With rowS
                            tekst.Append("P")
                            tekst.Append(s)
                            tekst.Append(NullFunc.ToString(.Item("ARTIKL_BARCODE"), ""))
                            tekst.Append(s)
                            ' Writes the ordered quantity with two decimals, using the current
                            ' culture's separators; under an English culture, 1234.5 becomes
                            ' 1,234.50.
                            tekst.Append(NullFunc.ToDecimal(.Item("NARUCENO")).ToString("###,###,##0.00"))
                            tekst.Append(s)
                            tekst.Append(NullFunc.ToString(.Item("ARTIKL_DOD_OPIS"), ""))
                            tekst.Append(s)
                            tekst.AppendLine()
                        End With

                    Next

                    Try

                        Dim sifra As Integer = NullFunc.ToInteger(rowZ("BROJ"), -1)
                        Dim datum As String
                        datum = NullFunc.ToDateTime(rowZ("DATUM"), Now).ToString("yyyyMMdd")

                        ' BROJ is padded to four digits, so 7 gives 1441_PN0007_ followed by DATUM
                        ' as yyyyMMdd; longer numbers are not cut. False overwrites an existing
                        ' file, so two headers with the same number and date leave only the later
                        ' one.
                        Dim sw As New System.IO.StreamWriter(path & "\" & "1441_PN" & sifra.ToString.PadLeft(4, "0"c) & "_" & datum & ".txt", False, Encoding.GetEncoding("windows-1250"))
                        sw.Write(tekst.ToString)
                        sw.Close()

                    Catch ex As Exception
                        MsgBox(ex.Message, MsgBoxStyle.Critical, "Greška")
                        ' A failed write stops the whole export: files already written stay on
                        ' disk, and no success message or exit follows.
                        Exit Sub
                    End Try

                Next


            ' Reached only when the folder dialog was confirmed; cancelling it leaves the form
            ' open with nothing written.
            MsgBox("Podaci su uspješno izvezeni!", MsgBoxStyle.Information, "Informacija")
            Application.Exit()
            End If

        Catch ex As Exception
            MsgBox(ex.Message & ex.StackTrace, MsgBoxStyle.Critical, "Greška")
        End Try

    End Sub


    Private Sub VelsaLix_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dsPrometi.ReadXml(Path.Combine(DataPath, "dsPrometi.xml"))
        ' Constraints are turned off after loading, so later changes to the data are not checked
        ' against the schema's keys and relations.
        dsPrometi.EnforceConstraints = False

        dsSifrarnici.ReadXml(Path.Combine(DataPath, "dsSifrarnici.xml"))
        dsSifrarnici.EnforceConstraints = False

        gridZaglavlja.DataSource = dsPrometi
        gridZaglavlja.DataMember = "NARUDZBE_ZAG"
        ' The column layout is applied after binding, because the band's columns come from the
        ' bound NARUDZBE_ZAG table.
        MakeGrid()
        With gridZaglavlja.DisplayLayout
            .Override.AllowDelete = Infragistics.Win.DefaultableBoolean.True
            .Override.RowSelectorStyle = Infragistics.Win.HeaderStyle.Standard
            .Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
            .Override.RowSelectors = Infragistics.Win.DefaultableBoolean.True
        End With
    End Sub

    Private Sub MakeGrid()
        ' All columns are hidden first; NameColumn then shows only BROJ, DATUM and PARTNER_NAZIV,
        ' each with a local caption.
        HideColumns(gridZaglavlja)
        NameColumn(gridZaglavlja, "BROJ", "Broj narudžbe")
        NameColumn(gridZaglavlja, "DATUM", "Datum")
        NameColumn(gridZaglavlja, "PARTNER_NAZIV", "Kupac/Dobavljač")
    End Sub

    Private Sub NameColumn(ByVal Grid As Infragistics.Win.UltraWinGrid.UltraGrid, ByVal colName As String, ByVal colCaption As String)
        Dim column As Infragistics.Win.UltraWinGrid.UltraGridColumn
        ' Only the first band is searched, and a key with no matching column changes nothing.
        For Each column In Grid.DisplayLayout.Bands(0).Columns
            If column.Key = colName Then
                column.Hidden = False
                column.Header.Caption = colCaption
            End If
        Next
    End Sub

    Private Sub HideColumns(ByVal Grid As Infragistics.Win.UltraWinGrid.UltraGrid)
        Dim column As Infragistics.Win.UltraWinGrid.UltraGridColumn
        For Each column In Grid.DisplayLayout.Bands(0).Columns
            column.Hidden = True
        Next
    End Sub

End Class
