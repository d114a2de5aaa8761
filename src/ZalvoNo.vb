''' <summary>
''' Imports a fixed-width item text file into the ZALVONO table and then appends those items to the
''' ARTIKLI table of the dsSifrarnici.xml file in DataPath. The editor's "Izbor" button runs
''' RestoreTxt, which parses the file into DsFreeTables1.ZALVONO. The "Domino" button, after
''' confirmation, runs SendToDomino, which copies every ZALVONO row into ARTIKLI and writes the file
''' back. ZALVONO is the only state the two steps share, so SendToDomino sends whatever the last
''' import left there.
''' </summary>
Public Class ZalvoNo

    Private Sub txtPodaci_EditorButtonClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles txtPodaci.EditorButtonClick
        ' The action is chosen by the clicked button's caption, so renaming a button's Text breaks
        ' the match.
        If CType(e.Button, Infragistics.Win.UltraWinEditors.EditorButton).Text = "Izbor" Then
            RestoreTxt()
        ElseIf CType(e.Button, Infragistics.Win.UltraWinEditors.EditorButton).Text = "Domino" Then
            If MsgBox("Jeste li sigurni da želite preuzeti artikle u Domino IS?", MsgBoxStyle.YesNo, "Upit") = MsgBoxResult.Yes Then
                SendToDomino()
            End If
        End If
    End Sub

    Private Sub RestoreTxt()
        Dim backupCurrentDir As String = Environment.CurrentDirectory
        Try

            Dim rowStavka As dsFreeTables.ZALVONORow
            Dim stavke() As String

            Dim filePathName As String = ""
            Dim openFileDialog1 As New System.Windows.Forms.OpenFileDialog()
            Dim strFileHeaders As String = ""

            Dim contents As String
            Dim ind As Integer
            Dim cnt As Integer

            openFileDialog1.AddExtension = True
            openFileDialog1.CheckFileExists = False
            openFileDialog1.DefaultExt = "txt"
            openFileDialog1.Filter = "Txt datoteka (zalvono.txt)|zalvono.txt|Sve datoteke (*.*)|*.*"
            openFileDialog1.RestoreDirectory = True
            openFileDialog1.ShowHelp = False
            openFileDialog1.Title = "Izaberite datoteku"

            ' The table is emptied before the dialog opens, so cancelling the dialog also leaves
            ' it empty.
            DsFreeTables1.ZALVONO.Rows.Clear()

            If (openFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK) Then
                Me.txtPodaci.Text = openFileDialog1.FileName
                ShowStatus("Priprema za preuzimanje podataka...")
                filePathName = openFileDialog1.FileName
                ' A field of spaces followed by a bare point, such as "     .50", becomes "
                ' 0.50" before parsing.
                contents = VFPToolkit.VFPToolkit.strings.FileToStr(filePathName).Replace("     .", "     0.")

                ' The split is on CR only; the LF of a CRLF pair stays at the start of the next
                ' piece and is stripped below.
                stavke = contents.Split(ChrW(13))
                rowStavka = Nothing
                cnt = stavke.Length
                ind = -1

                If stavke.Length > 0 Then
                    For Each stavka As String In stavke

                        stavka = stavka.Replace(ControlChars.Cr, "").Replace(ControlChars.Lf, "")

                        ' Pieces of 40 characters or fewer, such as a trailing empty line, are
                        ' skipped and not counted in ind.
                        If stavka.Length > 40 Then
                            ind = ind + 1
                            ' Progress is shown every 50 records against all split pieces, skipped
                            ' ones included; for example, ind 100 of cnt 400 shows 25.
                            If ind Mod 50 = 0 Then
                                ShowStatus("Priprema sloga " & ind.ToString())
                                ShowProgress(Convert.ToInt32(Decimal.Truncate(CDec(ind / cnt * 100))))
                            End If
                            rowStavka = DsFreeTables1.ZALVONO.NewZALVONORow

                            With rowStavka
                                ' The layout is SIFRA 15 characters, OSTALI_PODACI 40, a 100-wide
                                ' NAZIV field of which only the first 50 are kept, MJERA_U_TRMJERI
                                ' 10, and IMPORT_VPC as the rest. A line shorter than 165
                                ' characters throws in Substring, and the import stops with the
                                ' rows added so far still in the table.
                                .SIFRA = stavka.Substring(0, 15).Trim
                                stavka = stavka.Substring(15)
                                .OSTALI_PODACI = stavka.Substring(0, 40).Trim
                                stavka = stavka.Substring(40)
                                .NAZIV = stavka.PadRight(100).Substring(0, 50).Trim
                                stavka = stavka.Substring(100)
                                .MJERA_U_TRMJERI = Int32.Parse(stavka.Substring(0, 10).Trim)
                                stavka = stavka.Substring(10)
                                ' The value is parsed with the invariant culture, so "12.50" reads as
                                ' 12.50 whatever the machine's decimal separator is.
                                .IMPORT_VPC = Decimal.Parse(stavka.Trim, Globalization.CultureInfo.InvariantCulture)
                                .EndEdit()
                                DsFreeTables1.ZALVONO.Rows.Add(rowStavka)
                            End With

                        End If

                    Next
                    HideStatus()
                    ' ind starts at -1, so 0 or more means at least one row was added.
                    If ind >= 0 Then
                        MsgBox("Priprema za preuzimanje je uspješno obavljena!", MsgBoxStyle.OkOnly, "Obavijest")
                    Else
                        MsgBox("Ne postoji niti jedan artikl u datoteci!", MsgBoxStyle.OkOnly, "Obavijest")
                    End If
                Else
                    MsgBox("Ne postoji niti jedan artikl u datoteci!", MsgBoxStyle.OkOnly, "Obavijest")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message & ex.StackTrace, MsgBoxStyle.Critical, "Greška")
        Finally
            ' The file dialog can change the current directory; restoring it keeps relative paths
            ' used elsewhere pointing where they did.
            Environment.CurrentDirectory = backupCurrentDir
        End Try
    End Sub

    Private Sub SendToDomino()
        Dim rNovi As DataRow
        Dim cnt As Integer
        Dim ind As Integer

        cnt = DsFreeTables1.ZALVONO.Rows.Count
        ind = -1
        rNovi = Nothing

        Try
            Dim dsSifrarnici As New DataSet
            dsSifrarnici.ReadXml(System.IO.Path.Combine(DataPath, "dsSifrarnici.xml"), XmlReadMode.ReadSchema)
            ' With constraints off, rows that would break the file's schema constraints can still
            ' be added.
            dsSifrarnici.EnforceConstraints = False

            Dim dtArtikli As DataTable = dsSifrarnici.Tables("ARTIKLI")
            For Each rStavka As dsFreeTables.ZALVONORow In DsFreeTables1.ZALVONO.Rows
                ind = ind + 1
                If ind Mod 50 = 0 Then
                    ShowStatus("Priprema sloga " & ind.ToString())
                    ShowProgress(Convert.ToInt32(Decimal.Truncate(CDec(ind / cnt * 100))))
                End If
                rNovi = dtArtikli.NewRow
                rNovi("SIFRA") = rStavka.SIFRA
                rNovi("OSTALI_PODACI") = rStavka.OSTALI_PODACI
                rNovi("NAZIV") = rStavka.NAZIV
                rNovi("MJERA_U_TRMJERI") = rStavka.MJERA_U_TRMJERI
                rNovi("IMPORT_VPC") = rStavka.IMPORT_VPC
                rNovi.EndEdit()
                dtArtikli.Rows.Add(rNovi)
            Next
            ' AcceptChanges marks the new rows as unchanged before they are written.
            dtArtikli.AcceptChanges()
            dsSifrarnici.WriteXml(System.IO.Path.Combine(DataPath, "dsSifrarnici.xml"), XmlWriteMode.WriteSchema)
            ' The program exits only after a successful write; if anything fails, the message is
            ' shown and the program keeps running.
            Application.Exit()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Greška")
        End Try

    End Sub

End Class
