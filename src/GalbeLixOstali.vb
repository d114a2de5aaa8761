' Imports distributor orders into the KASA or VPIZLAZI document tables kept in dsPrometi.xml, and
' fills an SMS form from order data pasted as text. The first editor button picks the input. An
' XML order is deserialized into xmlObject and flattened by ChangeXML2XLS into the ORD and ORDR
' tables of dsImported. A pair of semicolon text files is read into TXTORD and TXTORDR and mapped
' by ChangeTxt2XLS into the same ORD and ORDR layout. ConvertFromGalbelix then reloads dsPrometi
' and dsSifrarnici from DataPath and turns each order into a main header with the lines stock can
' cover, plus a PREDUJAM header for the rest, adding unknown partners and lowering LAGER
' quantities as it goes. The second editor button writes both datasets back to the same files and
' exits, so the shared datasets and binding sources must be rebuilt in this order on every import.
Imports System.Text
Imports System.IO
Imports System.Data.OleDb
Imports System.Xml
Imports System.Xml.Serialization
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports VFPToolkit.VFPToolkit
Imports VFPToolkit.VFPToolkit.strings
Public Class GalbeLixOstali
    Inherits BaseImporterForm

    ''' <summary>
    ''' Market picks the text-file prefix through MarketInfoEnumToStr.ShortCut and enables the
    ''' volume check for Slovenija and Srbija. It also adds the shipping surcharge on every market
    ''' except Hrvatska, and selects the SMS texts and currency.
    ''' </summary>
    Friend Market As MarketInfoEnum = MarketInfoEnum.Hrvatska
    ''' <summary>
    ''' Type decides the target: Kasa writes KASA_ZAG and KASA_STA with warehouse MP1, while any
    ''' other value writes VPIZLAZI_ZAG and VPIZLAZI_STA with warehouse VP1.
    ''' </summary>
    Friend Type As ConvertAndImportTargetType = ConvertAndImportTargetType.Nepoznato

    ''' <summary>
    ''' Every unit price is divided by Tecaj before rounding, so at its starting value of 1 prices
    ''' pass through unchanged.
    ''' </summary>
    Dim Tecaj As Decimal = 1
    Dim Provizija As Decimal = 0

    ''' <summary>
    ''' dsImported holds the import in two stages: TXTORD and TXTORDR from text files, then the
    ''' flattened ORD and ORDR tables. dsPrometi holds the document tables, LAGER and
    ''' FileRemoveHolder read from dsPrometi.xml. dsSifrarnici holds the code lists read from
    ''' dsSifrarnici.xml.
    ''' </summary>
    Dim dsImported As New DataSet, dsPrometi As New DataSet, dsSifrarnici As New DataSet
    Dim bsZaglavlja As New BindingSource, bsStavke As New BindingSource
    ''' <summary>
    ''' These sources are rebound in ConvertFromGalbelix on each import and serve as lookups through
    ''' Find and Filter rather than as grid sources.
    ''' </summary>
    Dim bsPartneri As New BindingSource, bsArtikli As New BindingSource, bsPorezi As New BindingSource, bsPlacanja As New BindingSource
    Dim bsTipovi As New BindingSource, bsOrdr As New BindingSource, bsLager As New BindingSource, bsSkladista As New BindingSource

    ''' <summary>
    ''' While True, row activation in gridZaglavlja does not call FilterRow, so lines are not
    ''' filtered against a header source that is being rebound.
    ''' </summary>
    Dim BindingSuppressed As Boolean = False
    ''' <summary>
    ''' Prefix of the target tables, combined with _ZAG and _STA. ConvertFromGalbelix sets it from
    ''' Type before any table is looked up, and every VPIZLAZI branch below keys off it.
    ''' </summary>
    Dim VrstaBaze As String = "VPIZLAZI"
    ''' <summary>
    ''' The four exemption lists and EarnBaseArtikli are searched for ",sku,", so entries must be
    ''' wrapped in commas: ",A1,B2," matches B2 but not B. While a list is empty, IndexOf returns -1
    ''' and no article is exempt.
    ''' </summary>
    Dim IzuzetoOdRabata As String = ""
    Dim IzuzetoOdOtpreme As String = ""
    Dim IzuzetoOdPakiranja As String = ""
    Dim IzuzetoOdManipulativnih As String = ""
    Dim EarnBaseArtikli As String = ""
    Dim SifraSkladista As String = ""
    ''' <summary>
    ''' Filled by GetXMLFilesLocation from the picked file and read by ChangeXML2XLS, so it must be
    ''' set before that call.
    ''' </summary>
    Dim xmlObject As GalbelixXmlSchema.Order
    ''' <summary>
    ''' Partner, BrojNarudzbe, Total and BodovnaMasa carry the values PasteAndCalculate reads from
    ''' the clipboard into SendSMS, where the manual entry form can overwrite them.
    ''' </summary>
    Dim Partner As String = ""
    Dim BrojNarudzbe As String = ""
    Dim Total As Decimal = 0
    Dim BodovnaMasa As Decimal = 0

#Region "events"

    ''' <summary>
    ''' The first right-hand button starts an import; the second runs the volume check, saves both
    ''' datasets and closes the application.
    ''' </summary>
    Private Sub txtPodaci_EditorButtonClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles txtPodaci.EditorButtonClick
        If e.Button Is txtPodaci.ButtonsRight.Item(0) Then
            PerformButtonClick()
        ElseIf e.Button Is txtPodaci.ButtonsRight.Item(1) Then
            ' The volume check only warns: whatever VolumeLevelReached returns, the datasets are
            ' still written and the application exits.
            If Market = MarketInfoEnum.Slovenija OrElse Market = MarketInfoEnum.Srbija Then
                If Type = ConvertAndImportTargetType.Kasa Then
                    VolumeLevelReached()
                End If
            End If

            ' These are the same files ConvertFromGalbelix loads, so the next import starts from
            ' this result, stock decrements and added partners included.
            dsSifrarnici.WriteXml(IO.Path.Combine(DataPath, "dsSifrarnici.xml"), XmlWriteMode.WriteSchema)
            dsPrometi.WriteXml(IO.Path.Combine(DataPath, "dsPrometi.xml"), XmlWriteMode.WriteSchema)
            Application.Exit()
        End If
    End Sub

    ''' <summary>
    ''' Adds the distributor's volume points already booked this year in the KASA and VPIZLAZI
    ''' server tables to the points of the current import, and warns when the sum passes 5000.
    ''' Example: 3000 from KASA, 1500 from VPIZLAZI and ten units of an article worth 60 points give
    ''' 3000 + 1500 + 600 = 5100, so the message shows and True is returned. A sum of exactly 5000
    ''' returns False.
    ''' </summary>
    Private Function VolumeLevelReached() As Boolean
        Dim DatumRacuna As Date

        ' Partner and year come from the first KASA_ZAG row, so the table needs at least one row.
        ' Every KASA_STA row in the dataset is counted below, including rows read from
        ' dsPrometi.xml.
        Dim ZaglavljeDataRow As DataRow = dsPrometi.Tables("KASA_ZAG").Rows(0)

        Dim Partner As String = CStr(ZaglavljeDataRow("PARTNER"))
        Dim RacunDatumOd As Date
        Dim RacunDatumDo As Date

        DatumRacuna = CDate(ZaglavljeDataRow("DATUM"))
        ' The range covers the invoice's whole calendar year, built as year-01-01 and year-12-31
        ' strings and parsed back into dates.
        RacunDatumOd = Date.Parse(DatumRacuna.Year.ToString & "-01-01")
        RacunDatumDo = Date.Parse(DatumRacuna.Year.ToString & "-12-31")

        Dim DistributorPoints As Decimal = 0
        Dim KasaVolumePoints As Decimal = 0
        Dim VPIzlaziVolumePoints As Decimal = 0

        ' Each Fill runs the server query for the partner and year, and the code takes VolumePoint
        ' from row 0, so both queries must return a row.
        KasaVolumeTableAdapter1.Fill(DsGalbelixServer1.KasaVolume, RacunDatumOd, RacunDatumDo, Partner)
        KasaVolumePoints = CType(DsGalbelixServer1.KasaVolume.Rows(0), dsGalbelixServer.KasaVolumeRow).VolumePoint

        VpizlaziVolumeTableAdapter1.Fill(DsGalbelixServer1.VPIZLAZIVolume, RacunDatumOd, RacunDatumDo, Partner)
        VPIzlaziVolumePoints = CType(DsGalbelixServer1.VPIZLAZIVolume.Rows(0), dsGalbelixServer.VPIZLAZIVolumeRow).VolumePoint

        DistributorPoints = KasaVolumePoints + VPIzlaziVolumePoints

        Dim VolumePointsOnDemand As Decimal = 0
        Dim Row As DataRow

        ' The points of this import come from its KASA_STA lines, quantity times the article's
        ' volume point value.
        For Each Row In dsPrometi.Tables("KASA_STA").Rows
            VolumePointsOnDemand += (Row("KOLICINA") * TaHelper1.VolumePointArtiklValue(CStr(Row("ARTIKL_SIFRA"))))
        Next Row

        If (DistributorPoints + VolumePointsOnDemand) > 5000 Then
            MsgBox("Preuzimanje narudžbe je upitno, jer se premašuje 5000 Volumepoint-a!", MsgBoxStyle.OkOnly, "Upozorenje")
            Return True
        End If
        Return False
    End Function

#End Region

#Region "button procedures"

    ''' <summary>
    ''' chkForceTxt selects the semicolon text pair; otherwise an XML order file is expected.
    ''' </summary>
    Private Sub PerformButtonClick()
        If chkForceTxt.Checked Then
            GetTxtFilesLocation()
        Else
            GetXMLFilesLocation()
        End If
    End Sub

    ''' <summary>
    ''' Lets the user pick one XML order, deserializes it into xmlObject, flattens it with
    ''' ChangeXML2XLS and converts it with ConvertFromGalbelix. It then records the file in
    ''' FileRemoveHolder for a move into a Backup folder beside it. A failed step shows a message
    ''' and ends the method.
    ''' </summary>
    Private Sub GetXMLFilesLocation()
        Dim pickedXMLFile, FolderName As String
        Dim OpenFileDialog1 As OpenFileDialog
        Dim FileToDelete As String = ""

        Try
            ' The working directory is saved here and set back on the exits below, so later
            ' relative paths resolve as they did before the dialog.
            Dim AktivniFolder As String = Environment.CurrentDirectory
            pickedXMLFile = ""
            FileToDelete = ""
            OpenFileDialog1 = New OpenFileDialog
            FolderName = ""

            With OpenFileDialog1
                .AddExtension = True
                ' CheckFileExists is off, so a typed name that does not exist reaches the explicit
                ' check below with its own message.
                .CheckFileExists = False
                .DefaultExt = "XML"
                .Filter = "XML datoteka (NTS_Dummy_*.XML)|NTS_Dummy_*.XML|Sve datoteke (*.*)|*.*"
                .RestoreDirectory = True
                .ShowHelp = False
                .Title = "Izaberite datoteku"
            End With

            ' Set before the dialog, so a cancelled dialog leaves this text and no import runs.
            txtPodaci.Text = "Podaci nisu izabrani"
            If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                pickedXMLFile = OpenFileDialog1.FileName
                If pickedXMLFile <> "" Then
                    ' The test is Contains on the upper-cased name, so any file whose name holds
                    ' NTS_DUMMY_ in any case passes.
                    If Not Files.JustFName(pickedXMLFile.ToUpper()).Contains("NTS_DUMMY_") Then
                        MsgBox("Izabrati se može samo datoteka koja počinje sa NTS_Dummy_!", MsgBoxStyle.OkOnly, "Upozorenje")
                        Environment.CurrentDirectory = AktivniFolder
                        Exit Sub
                    End If

                    If Not IO.File.Exists(pickedXMLFile) Then
                        MsgBox("Bez datoteke " & pickedXMLFile & " prijenos nije moguć!", MsgBoxStyle.OkOnly, "Upozorenje")
                        Environment.CurrentDirectory = AktivniFolder
                        Exit Sub
                    End If
                    'napuni XML objekt
                    Try
                        Dim FileStream As New IO.StreamReader(pickedXMLFile)
                        ' The second argument is the default XML namespace, here "Order", used for
                        ' elements that carry no namespace of their own.
                        Dim Deserializer As New XmlSerializer(GetType(DominoConverter.GalbelixXmlSchema.Order), "Order")
                        Dim ReaderSettings As New XmlReaderSettings()
                        ' With DTD processing prohibited, a document containing a DTD raises an
                        ' exception, which the Catch below reports. With no resolver, no external
                        ' entity or schema is loaded.
                        ReaderSettings.DtdProcessing = DtdProcessing.Prohibit
                        ReaderSettings.XmlResolver = Nothing
                        Using Reader As XmlReader = XmlReader.Create(FileStream, ReaderSettings)
                            xmlObject = Deserializer.Deserialize(Reader)
                        End Using

                        FileStream.Close()

                        txtPodaci.Text = IO.Path.GetFileNameWithoutExtension(pickedXMLFile)
                        FileStream.Dispose()
                    Catch ex As Exception
                        MsgBox("Greška prilikom preuzimanja datoteke " & ex.Message & vbCrLf & ex.StackTrace.ToString)
                        Exit Sub
                    End Try

                    ' Order matters: ChangeXML2XLS reads xmlObject filled above, and
                    ' ConvertFromGalbelix reads the ORD and ORDR tables it builds.
                    If Not ChangeXML2XLS(pickedXMLFile) Then Exit Sub
                    If Not ConvertFromGalbelix(GalbelixDataTypeEnum.Xml) Then Exit Sub

                    ' FileRemoveHolder lives in dsPrometi, which ConvertFromGalbelix has just
                    ' reloaded. It is cleared so it lists only the files of this import, marked to
                    ' move into Backup and not to be deleted.
                    Dim RemoveFileHolder As DataTable = dsPrometi.Tables("FileRemoveHolder")
                    ' The row is taken before Rows.Clear, which works because NewRow only creates
                    ' a detached row with the table's schema.
                    Dim NewRemoveRow As DataRow = RemoveFileHolder.NewRow

                    FolderName = IO.Path.GetDirectoryName(pickedXMLFile)
                    RemoveFileHolder.Rows.Clear()

                    ' The Backup folder is created beside the picked file when it is missing.
                    If Not IO.Directory.Exists(IO.Path.Combine(FolderName, "Backup")) Then IO.Directory.CreateDirectory(IO.Path.Combine(FolderName, "Backup"))
                    NewRemoveRow("FileName") = Files.JustFName(pickedXMLFile)
                    NewRemoveRow("DeleteFile") = False
                    NewRemoveRow("FullPath") = FolderName
                    NewRemoveRow("MoveToPath") = IO.Path.Combine(FolderName, "Backup")
                    NewRemoveRow.EndEdit()
                    RemoveFileHolder.Rows.Add(NewRemoveRow)
                End If
            End If

            Environment.CurrentDirectory = AktivniFolder
        Catch ex As Exception
            MsgBox(ex.Message & ex.StackTrace, MsgBoxStyle.Critical, "Greška")
        End Try
    End Sub

    ''' <summary>
    ''' Text import: the user picks the item file, whose name starts with the market prefix plus R,
    ''' and the header file is found next to it under the same name without the R. Both go through
    ''' RestoreTxt, ChangeTxt2XLS and ConvertFromGalbelix. Both are then listed in FileRemoveHolder
    ''' for a move into Backup.
    ''' </summary>
    Private Sub GetTxtFilesLocation()
        Try
            Dim AktivniFolder As String = Environment.CurrentDirectory
            Dim pickedTxtFile As String = ""
            Dim pickedTitleFile As String = ""
            Dim FileToDelete As String = ""
            Dim OpenFileDialog1 As OpenFileDialog = New OpenFileDialog
            Dim FolderName As String = ""

            With OpenFileDialog1
                .AddExtension = True
                .CheckFileExists = False
                .DefaultExt = "xls"
                ' The filter shows only files named prefix + R + anything + .txt for the current
                ' market.
                .Filter = "Text datoteka (" & MarketInfoEnumToStr.ShortCut(Market) & "R*.txt)|" & MarketInfoEnumToStr.ShortCut(Market) & "R*.txt|Sve datoteke (*.*)|*.*"
                .RestoreDirectory = True
                .ShowHelp = False
                .Title = "Izaberite datoteku"
            End With

            If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                pickedTitleFile = OpenFileDialog1.FileName

                If pickedTitleFile <> "" Then
                    ' Substring(0, 3) throws for names shorter than three characters, and the
                    ' Catch below reports it.
                    If (Files.JustFName(pickedTitleFile.ToUpper())).Substring(0, 3) <> MarketInfoEnumToStr.ShortCut(Market) & "R" Then
                        MsgBox("Izabrati se može samo datoteka koja počinje sa " & MarketInfoEnumToStr.ShortCut(Market) & "R!", MsgBoxStyle.OkOnly, "Upozorenje")
                        Environment.CurrentDirectory = AktivniFolder
                        Exit Sub
                    End If
                    ' Example with prefix XX: picking XXR123.TXT gives header file XX123.TXT in
                    ' the same folder, upper-cased after the prefix because the name was
                    ' upper-cased.
                    pickedTxtFile = Files.JustPath(pickedTitleFile) & "\" & MarketInfoEnumToStr.ShortCut(Market) & (Files.JustFName(pickedTitleFile.ToUpper())).Substring(3)

                    If Not IO.File.Exists(pickedTxtFile) Then
                        MsgBox("Bez datoteke " & pickedTxtFile & " prijenos nije moguć!", MsgBoxStyle.OkOnly, "Upozorenje")
                        Environment.CurrentDirectory = AktivniFolder
                        Exit Sub
                    End If
                    txtPodaci.Text = Files.JustFName(pickedTitleFile.ToUpper())
                    FolderName = Files.JustPath(pickedTitleFile.ToUpper())

                    ' The derived file is passed as the header file and the picked R file as the
                    ' item file, matching RestoreTxt's parameter order.
                    If Not RestoreTxt(FolderName, pickedTxtFile, pickedTitleFile) Then
                        Environment.CurrentDirectory = AktivniFolder
                        Exit Sub
                    End If
                    ' Must follow RestoreTxt, since ChangeTxt2XLS reads the TXTORD and TXTORDR
                    ' tables that RestoreTxt fills.
                    If Not ChangeTxt2XLS() Then Exit Sub
                    If Not ConvertFromGalbelix(GalbelixDataTypeEnum.Txt) Then Exit Sub

                    ' As in the XML path, the table is cleared after ConvertFromGalbelix has
                    ' reloaded dsPrometi. Here two rows are added, one per file.
                    Dim RemoveFileHolder As DataTable = dsPrometi.Tables("FileRemoveHolder")
                    Dim NewRemoveRow As DataRow = RemoveFileHolder.NewRow

                    RemoveFileHolder.Rows.Clear()
                    If Not IO.Directory.Exists(IO.Path.Combine(FolderName, "Backup")) Then IO.Directory.CreateDirectory(IO.Path.Combine(FolderName, "Backup"))
                    NewRemoveRow("FileName") = Files.JustFName(pickedTxtFile)
                    NewRemoveRow("DeleteFile") = False
                    NewRemoveRow("FullPath") = FolderName
                    NewRemoveRow("MoveToPath") = IO.Path.Combine(FolderName, "Backup")
                    NewRemoveRow.EndEdit()
                    RemoveFileHolder.Rows.Add(NewRemoveRow)

                    NewRemoveRow = RemoveFileHolder.NewRow
                    NewRemoveRow("FileName") = Files.JustFName(pickedTitleFile)
                    NewRemoveRow("DeleteFile") = False
                    NewRemoveRow("FullPath") = FolderName
                    NewRemoveRow("MoveToPath") = IO.Path.Combine(FolderName, "Backup")
                    NewRemoveRow.EndEdit()
                    RemoveFileHolder.Rows.Add(NewRemoveRow)
                End If
            End If
            Environment.CurrentDirectory = AktivniFolder
        Catch ex As Exception
            MsgBox(ex.Message & ex.StackTrace, MsgBoxStyle.Critical, "Greška")
            Exit Sub
        End Try
    End Sub

#End Region

#Region "file restore and structural change"

    ''' <summary>
    ''' Rebuilds dsImported with two empty tables, fills them from the header and item files, and
    ''' drops rows with an empty first column. Any exception shows a message and returns False.
    ''' </summary>
    Friend Function RestoreTxt(ByVal Path As String, ByVal PickedFileZaglavlja As String, ByVal PickedFileStavke As String) As Boolean
        Try
            ' Clearing removes every table, including ORD and ORDR from an earlier import, so
            ' ChangeTxt2XLS always starts from a fresh dataset.
            dsImported.Tables.Clear()
            dsImported.Tables.Add("TXTORD")
            dsImported.Tables.Add("TXTORDR")
            CreateTextDataset(Path, PickedFileZaglavlja, PickedFileStavke)

            DeleteEmptyRows(dsImported.Tables("TXTORDR"))

            DeleteEmptyRows(dsImported.Tables("TXTORD"))

        Catch ex As Exception
            MsgBox(ex.Message & ex.StackTrace, MsgBoxStyle.Critical, "Upozorenje")
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Rows whose first column is DBNull are deleted. AcceptChanges then commits the table, so no
    ''' row stays in a Deleted state for the loops in ChangeTxt2XLS.
    ''' </summary>
    Public Sub DeleteEmptyRows(ByVal oTbl As DataTable)
        Dim dr As DataRow
        For Each dr In oTbl.Rows
            If dr(0) Is DBNull.Value Then
                dr.Delete()
            End If
        Next
        oTbl.AcceptChanges()
    End Sub

#End Region

#Region "helper code"

    ''' <summary>
    ''' Turns the ORD and ORDR tables into document headers and lines in dsPrometi. It reloads both
    ''' datasets, rebinds the lookups and checks the warehouse and both document types. For each
    ''' order it builds a main header and a PREDUJAM copy, prices each line, takes what it can from
    ''' LAGER for the main header and puts the rest under PREDUJAM. For KASA it then writes line
    ''' totals into the headers and finally shows the grids. Any failure returns False.
    ''' </summary>
    Private Function ConvertFromGalbelix(ByVal DataType As GalbelixDataTypeEnum) As Boolean
        If Type = ConvertAndImportTargetType.Kasa Then
            ' KASA imports use warehouse MP1 and VPIZLAZI imports use VP1; the warehouse must
            ' exist in SKLADISTA or the import stops.
            SifraSkladista = "MP1"
            VrstaBaze = "KASA"
        Else
            SifraSkladista = "VP1"
            VrstaBaze = "VPIZLAZI"
        End If

        Try
            If Not IO.File.Exists(DataPath & "dsPrometi.xml") Then
                MsgBox("Datoteka " & DataPath & "dsPrometi.xml nije pronađena!", MsgBoxStyle.Critical, "Greška")
                Return False
            End If
            If Not IO.File.Exists(DataPath & "dsSifrarnici.xml") Then
                MsgBox("Datoteka " & DataPath & "dsSifrarnici.xml nije pronađena!", MsgBoxStyle.Critical, "Greška")
                Return False
            End If

            ' Reloading discards everything still in memory, including rows added by an earlier
            ' unsaved import, so each run starts from the files last written by the save button.
            dsPrometi.Tables.Clear()
            dsSifrarnici.Tables.Clear()
            dsPrometi.ReadXml(IO.Path.Combine(DataPath, "dsPrometi.xml"))
            dsSifrarnici.ReadXml(IO.Path.Combine(DataPath, "dsSifrarnici.xml"))
            ' With constraints off, the new headers, lines and partners are added without key or
            ' relation checks.
            dsPrometi.EnforceConstraints = False
            dsSifrarnici.EnforceConstraints = False

            Dim ZaglavljeTable As DataTable = dsPrometi.Tables(VrstaBaze & "_ZAG")
            Dim StavkeTable As DataTable = dsPrometi.Tables(VrstaBaze & "_STA")
            Dim PartneriTable As DataTable = dsSifrarnici.Tables("PARTNERI")
            ' ORDR and ORD are the tables built by ChangeXML2XLS or ChangeTxt2XLS, so one of them
            ' must have run first.
            Dim OrdrTable As DataTable = dsImported.Tables("ORDR")
            Dim OrdTable As DataTable = dsImported.Tables("ORD")

            ' Each data source is cleared first so the bindings pick up the tables just
            ' recreated in dsImported, dsSifrarnici and dsPrometi.
            For Each Bs As BindingSource In {bsOrdr, bsTipovi, bsPartneri, bsArtikli, bsPorezi, bsPlacanja, bsLager, bsSkladista}
                Bs.DataSource = Nothing
                Bs.DataMember = ""
            Next
            bsOrdr.DataSource = dsImported
            bsOrdr.DataMember = "ORDR"
            bsTipovi.DataSource = dsSifrarnici
            bsTipovi.DataMember = "TIPOVI"
            bsPartneri.DataSource = dsSifrarnici
            bsPartneri.DataMember = "PARTNERI"
            bsArtikli.DataSource = dsSifrarnici
            bsArtikli.DataMember = "ARTIKLI"
            bsPorezi.DataSource = dsSifrarnici
            bsPorezi.DataMember = "POREZI"
            bsPlacanja.DataSource = dsSifrarnici
            bsPlacanja.DataMember = "PLACANJA"
            bsLager.DataSource = dsPrometi
            bsLager.DataMember = "LAGER"
            bsSkladista.DataSource = dsSifrarnici
            bsSkladista.DataMember = "SKLADISTA"

            If Not PostojiLiSkladiste(SifraSkladista) Then
                MsgBox("Skladište sa šifrom " & SifraSkladista & " ne postoji. Prijenos je prekinut!", MsgBoxStyle.Critical, "Greška")
                Return False
            End If

            Dim PredujamTipDataRow As DataRow
            Dim AmbulantnaTipDataRow As DataRow

            ' Both types are required even for KASA, where no TIP is written, because the checks
            ' run before the VrstaBaze branches.
            PredujamTipDataRow = FindTip(dsSifrarnici.Tables("TIPOVI"), "IzlazniRacun", "Predujam")
            AmbulantnaTipDataRow = FindTip(dsSifrarnici.Tables("TIPOVI"), "IzlazniRacun", "Ambulantna")

            If PredujamTipDataRow Is Nothing Then
                MsgBox("Tip dokumenta Predračuni (IzlazniRacun/Predujam) ne postoji. Prijenos je prekinut.", MsgBoxStyle.OkOnly, "Greška")
                Return False
            End If
            If AmbulantnaTipDataRow Is Nothing Then
                MsgBox("Tip dokumenta Predračuni (IzlazniRacun/Ambulantna) ne postoji. Prijenos je prekinut.", MsgBoxStyle.OkOnly, "Greška")
                Return False
            End If

            Dim CijenaPoJedinici As Decimal = 0
            Dim SifraArtikla As String = ""
            Dim DirtyORD As Boolean = False
            Dim ZaglavljeDataRow As DataRow
            Dim PartnerDataRow As DataRow
            Dim StavkaDataRow As DataRow
            Dim PlacanjeRacunDataRow As DataRow
            Dim UzmiIzSkladista As Boolean
            Dim UzetoIzSkladista As Decimal
            Dim PotrebnaKolicina As Decimal
            Dim StopaPDVArtikla As Decimal
            Dim StavkaOutOfSTockDataRow As DataRow
            Dim PredujamDataRow As DataRow
            Dim ImaStavakaZaPredujam As Boolean
            Dim Rabat As Decimal
            Dim TipSkladista As String
            Dim StavkaPredujmaDataRow As DataRow

            ' One pass per order: the header fields, payment and address come from the ORD row,
            ' and the lines come from the ORDR rows that carry its order number.
            For Each StavkaXMLDataRow As DataRow In OrdTable.Rows
                ' DirtyORD turns True when any line goes to the main header; without one, the
                ' header is not added.
                DirtyORD = False
                ZaglavljeDataRow = ZaglavljeTable.NewRow()
                ZaglavljeDataRow("PARTNER") = StavkaXMLDataRow("IDDistributor")
                ZaglavljeDataRow("DATUM") = StavkaXMLDataRow("NTSDate")


                ' Both values are rounded into NAPOMENA, so an order missing either one stops the
                ' whole import.
                If StavkaXMLDataRow("TotalVolumePoint") Is DBNull.Value Then
                    MsgBox("TotalVolumePoint je prazan na narudžbi " & StavkaXMLDataRow("ORDERNUMBER") & ".", MsgBoxStyle.Critical, "Greška")
                    Return False
                End If

                If StavkaXMLDataRow("DiscountRate") Is DBNull.Value Then
                    MsgBox("DiscountRate je prazan na narudžbi " & StavkaXMLDataRow("ORDERNUMBER") & ".", MsgBoxStyle.Critical, "Greška")
                    Return False
                End If

                ZaglavljeDataRow("NAPOMENA") = StavkaXMLDataRow("InvoiceNumber").ToString() & vbCrLf & Math.Round(StavkaXMLDataRow("TotalVolumePoint"), 2).ToString() & vbCrLf & Math.Round(StavkaXMLDataRow("DiscountRate"), 2).ToString() & vbCrLf & "Izvor: " & txtPodaci.Text & vbCrLf & "Tel: " & StavkaXMLDataRow("Phone")
                ' DataRow lookup by column name ignores case when no two columns differ only in
                ' case. So ORDERNUMBER reads the OrderNumber column built by ChangeXML2XLS or
                ' ChangeTxt2XLS, and the same holds for PAYMENT, UNITPRICE and DESCRIPTION below.
                ZaglavljeDataRow("NARUDZBA") = StavkaXMLDataRow("ORDERNUMBER")
                ZaglavljeDataRow("PARTNER_NAZIV") = StavkaXMLDataRow("BillingName1").ToString.Replace(";", " ")
                If VrstaBaze = "VPIZLAZI" Then
                    ZaglavljeDataRow("PARTNER_NAZIV2") = ""
                End If
                ZaglavljeDataRow("PARTNER_ADRESA") = StavkaXMLDataRow("BillingName2")
                ' BillingName3 holds the postal code in its first five characters and the place
                ' after it: "12345 Town" gives POSTA 12345 and MJESTO Town. A value shorter than
                ' five characters makes Substring throw, and the Catch ends the import.
                ZaglavljeDataRow("PARTNER_POSTA") = StavkaXMLDataRow("BillingName3").ToString.Substring(0, 5)
                ZaglavljeDataRow("PARTNER_MJESTO") = StavkaXMLDataRow("BillingName3").ToString.Substring(5).Trim
                If VrstaBaze = "VPIZLAZI" Then
                    ZaglavljeDataRow("PARTNER_KVART_NAZIV") = ""
                End If
                ZaglavljeDataRow("PARTNER_MJESTO") = StavkaXMLDataRow("BillingName3").ToString.Substring(5).Trim
                ZaglavljeDataRow("PARTNER_DRZAVA") = "*"
                ZaglavljeDataRow("PARTNER_ZUPANIJA") = "*"

                If VrstaBaze = "VPIZLAZI" Then
                    ZaglavljeDataRow("TIP_CID") = AmbulantnaTipDataRow("CID")
                    ZaglavljeDataRow("TIP") = AmbulantnaTipDataRow("TIP")
                End If
                ' The Xls type maps every order to the payment found for EURO TO KUNA; Txt and Xml
                ' translate the order's own Payment text.
                If DataType = GalbelixDataTypeEnum.Xls Then
                    PlacanjeRacunDataRow = Prevedi_u_nase_placanje("EURO TO KUNA")
                Else
                    PlacanjeRacunDataRow = Prevedi_u_nase_placanje(StavkaXMLDataRow("PAYMENT"))
                End If
                ' On a missing payment the method returns False. Rows already added for earlier
                ' orders stay in memory until the next reload clears them.
                If PlacanjeRacunDataRow Is Nothing Then
                    Return False
                Else
                    ' VPIZLAZI headers have one payment. KASA headers fill payment A and leave B
                    ' and C empty, matching the totals that are written to A only further down.
                    If VrstaBaze = "VPIZLAZI" Then
                        ZaglavljeDataRow("PLACANJE_CID") = PlacanjeRacunDataRow("CID")
                        ZaglavljeDataRow("PLACANJE") = PlacanjeRacunDataRow("SIFRA")
                        ZaglavljeDataRow("PLACANJE_NAZIV") = PlacanjeRacunDataRow("NAZIV")
                    Else
                        ZaglavljeDataRow("PLACANJE_A_CID") = PlacanjeRacunDataRow("CID")
                        ZaglavljeDataRow("PLACANJE_A_SIFRA") = PlacanjeRacunDataRow("SIFRA")
                        ZaglavljeDataRow("PLACANJE_A_NAZIV") = PlacanjeRacunDataRow("NAZIV")
                        ZaglavljeDataRow("PLACANJE_B_CID") = DBNull.Value
                        ZaglavljeDataRow("PLACANJE_B_SIFRA") = ""
                        ZaglavljeDataRow("PLACANJE_B_NAZIV") = ""
                        ZaglavljeDataRow("PLACANJE_C_CID") = DBNull.Value
                        ZaglavljeDataRow("PLACANJE_C_SIFRA") = ""
                        ZaglavljeDataRow("PLACANJE_C_NAZIV") = ""
                    End If
                End If

                If VrstaBaze = "VPIZLAZI" Then
                    ZaglavljeDataRow("POREZNA_VRSTA") = 13
                    ZaglavljeDataRow("REZERVACIJA") = True
                    ZaglavljeDataRow("TECAJ") = 1
                Else
                    ZaglavljeDataRow("R1R2_RACUN") = True
                End If

                '********************* RAČUNICA Napomena *****************************
                If DataType = GalbelixDataTypeEnum.Txt Or DataType = GalbelixDataTypeEnum.Xml Then
                    If VrstaBaze = "VPIZLAZI" Then
                        ZaglavljeDataRow("DOSTAVA_NASLOV") = NullFunc.ToString(StavkaXMLDataRow("ShippingAddress"), "")
                        ' The two steps force exactly 50 characters: a 30-character address is
                        ' padded with 20 spaces, and a 70-character one is cut after 50.
                        If ZaglavljeDataRow("DOSTAVA_NASLOV").ToString.Length < 50 Then ZaglavljeDataRow("DOSTAVA_NASLOV") = ZaglavljeDataRow("DOSTAVA_NASLOV").ToString.PadRight(50)
                        ZaglavljeDataRow("DOSTAVA_NASLOV") = ZaglavljeDataRow("DOSTAVA_NASLOV").ToString.Substring(0, 50)
                    ElseIf Market <> MarketInfoEnum.Slovenija Then
                        ZaglavljeDataRow("NAPOMENA") = ZaglavljeDataRow("NAPOMENA") & vbCrLf & "Dostava u: " & vbCrLf & NullFunc.ToString(StavkaXMLDataRow("ShippingAddress"), "")
                    End If
                End If

                ' VRSTA_RACUNA 1 marks the main document and 2 the PREDUJAM copy. REPLICATION_ID
                ' is the key the lines point to through PARENT_REPLICATION_ID.
                ZaglavljeDataRow("VRSTA_RACUNA") = 1
                ZaglavljeDataRow("REPLICATION_ID") = System.Guid.NewGuid
                ZaglavljeDataRow.EndEdit()

                ImaStavakaZaPredujam = False
                ' The PREDUJAM header starts as a copy of the finished main header, with its own
                ' REPLICATION_ID and, for VPIZLAZI, the Predujam type. It is added only if some
                ' line cannot be covered from stock.
                PredujamDataRow = ZaglavljeTable.NewRow()
                CopyRow(ZaglavljeDataRow, PredujamDataRow)
                PredujamDataRow("VRSTA_RACUNA") = 2
                PredujamDataRow("REPLICATION_ID") = System.Guid.NewGuid
                If VrstaBaze = "VPIZLAZI" Then
                    PredujamDataRow("TIP_CID") = PredujamTipDataRow("CID")
                    PredujamDataRow("TIP") = PredujamTipDataRow("TIP")
                End If
                PredujamDataRow.EndEdit()

                'provjeriti postojanje partnera u šifrarniku
                If bsPartneri.Find("SIFRA", ZaglavljeDataRow("PARTNER")) < 0 Then
                    PartnerDataRow = dsSifrarnici.Tables("PARTNERI").NewRow
                    With PartnerDataRow
                        .Item("SIFRA") = ZaglavljeDataRow("PARTNER")
                        .Item("NAZIV") = ZaglavljeDataRow("PARTNER_NAZIV")
                        .Item("ADRESA") = ZaglavljeDataRow("PARTNER_ADRESA")
                        .Item("MJESTO") = ZaglavljeDataRow("PARTNER_MJESTO")
                        .Item("POSTA") = ZaglavljeDataRow("PARTNER_POSTA")

                        .Item("POREZNA_VRSTA") = 13
                        .Item("LIMIT_PLACANJA") = 1000000
                        .EndEdit()
                    End With
                    PartneriTable.Rows.Add(PartnerDataRow)
                End If

                Rabat = 0
                UzmiIzSkladista = True
                TipSkladista = ""
                bsOrdr.RemoveFilter()
                ' The filter limits bsOrdr to the current order's lines. It is cleared before
                ' every new filter and once more after the loop.
                bsOrdr.Filter = "OrdiniCroaziaTesta_OrderNumber='" & StavkaXMLDataRow("ORDERNUMBER") & "'"
                For Each Stavka As DataRowView In bsOrdr.List
                    StavkaDataRow = Stavka.Row
                    ' Lines with a zero or empty price are skipped entirely, so they take no stock
                    ' and produce no PREDUJAM line.
                    If NullFunc.ToDecimal(StavkaDataRow("UNITPRICE")) = 0 Then Continue For

                    StavkaOutOfSTockDataRow = StavkeTable.NewRow
                    ' Padding to 200 before cutting gives a name of exactly 50 characters,
                    ' whatever the length of the description.
                    StavkaOutOfSTockDataRow("ARTIKL_NAZIV") = StavkaDataRow("DESCRIPTION").ToString.PadRight(200).Substring(0, 50)
                    If VrstaBaze = "VPIZLAZI" Then
                        StavkaOutOfSTockDataRow("ARTIKL_OPIS") = ""
                    End If

                    StavkaOutOfSTockDataRow("ARTIKL_SIFRA") = StavkaDataRow("Sku")
                    ' An unknown article stops the import at once, so StopaPdv below can rely on
                    ' the article being present.
                    If bsArtikli.Find("SIFRA", StavkaOutOfSTockDataRow("ARTIKL_SIFRA")) < 0 Then
                        MsgBox("Artikl " & StavkaOutOfSTockDataRow("ARTIKL_NAZIV") & " (Šifra " & StavkaOutOfSTockDataRow("ARTIKL_SIFRA") & ") " & "nije pronađen u šifrarniku!" & vbCrLf & "PRIJENOS JE PREKINUT!", MsgBoxStyle.Critical, "Greška")
                        Return False
                    End If
                    ' The article's VRSTA decides the stock rule: a "U" line always goes in full
                    ' to the main header and never to PREDUJAM.
                    TipSkladista = CType(bsArtikli.List(bsArtikli.Find("SIFRA", StavkaOutOfSTockDataRow("ARTIKL_SIFRA"))), DataRowView).Row("VRSTA")
                    UzmiIzSkladista = True
                    ' Non-XML lines are priced here from the raw unit price. Example with price
                    ' 100, rate 0.25 and Tecaj 1: 100 - 25.00 = 75.00, plus 7 percent packaging
                    ' (7.00) and 5 percent handling (5.00), both taken from the undiscounted
                    ' price, gives 87.00, plus the settings percentage outside Hrvatska. An
                    ' EarnBaseArtikli article starts instead from 100 - 100 × 0.25 / 1.9 = 86.84.
                    If DataType <> GalbelixDataTypeEnum.Xml Then
                        'calculate artikle Price
                        If IzuzetoOdRabata.IndexOf("," & StavkaDataRow("Sku") & ",") > -1 Then
                            CijenaPoJedinici = Math.Round(StavkaDataRow("UNITPRICE") / Tecaj, 2)
                        Else
                            If EarnBaseArtikli.IndexOf("," & StavkaDataRow("Sku") & ",") > -1 Then
                                CijenaPoJedinici = Math.Round((StavkaDataRow("UNITPRICE") - (StavkaDataRow("UNITPRICE") * (StavkaDataRow("DiscountRate") / (1 + 0.9)))) / Tecaj, 2)
                            Else
                                CijenaPoJedinici = Math.Round((StavkaDataRow("UNITPRICE") - Math.Round(StavkaDataRow("UNITPRICE") * StavkaDataRow("DiscountRate"), 2)) / Tecaj, 2)
                            End If
                        End If

                        'add Dostava
                        If Market <> MarketInfoEnum.Hrvatska Then
                            If IzuzetoOdOtpreme.IndexOf("," & StavkaDataRow("Sku") & ",") = -1 Then
                                CijenaPoJedinici = CijenaPoJedinici + Math.Round(((StavkaDataRow("UNITPRICE") * My.Settings.Provizija) / 100) / Tecaj, 2)
                            End If
                        End If

                        'add packaging
                        If IzuzetoOdPakiranja.IndexOf("," & StavkaDataRow("Sku") & ",") = -1 Then
                            CijenaPoJedinici = CijenaPoJedinici + Math.Round(((StavkaDataRow("UNITPRICE") * 7) / 100) / Tecaj, 2)
                        End If

                        'add manipulativni troškovi
                        If IzuzetoOdManipulativnih.IndexOf("," & StavkaDataRow("Sku") & ",") = -1 Then
                            CijenaPoJedinici = CijenaPoJedinici + Math.Round(((StavkaDataRow("UNITPRICE") * 5) / 100) / Tecaj, 2)
                        End If
                    Else
                        ' XML prices already include add-ons and discount from ChangeXML2XLS, so
                        ' only the Tecaj division and rounding to two places remain.
                        CijenaPoJedinici = Math.Round(((StavkaDataRow("UNITPRICE")) / Tecaj), 2)
                    End If

                    ' VPIZLAZI lines store the unit price in CIJENA, FPC, FPCBOD and PC, and the
                    ' line value in FPW and PW; for example, 19.80 × 3 = 59.40.
                    If VrstaBaze = "VPIZLAZI" Then
                        StavkaOutOfSTockDataRow("CIJENA") = CijenaPoJedinici
                        StavkaOutOfSTockDataRow("CIJENA_BOD") = 0
                        StavkaOutOfSTockDataRow("FPC") = CijenaPoJedinici
                        StavkaOutOfSTockDataRow("FPCBOD") = CijenaPoJedinici
                        StavkaOutOfSTockDataRow("FPW") = CijenaPoJedinici * StavkaDataRow("Quantity")
                        StavkaOutOfSTockDataRow("KOLICINA") = StavkaDataRow("Quantity")

                        StavkaOutOfSTockDataRow("PC") = StavkaOutOfSTockDataRow("FPC")
                        StavkaOutOfSTockDataRow("PW") = StavkaOutOfSTockDataRow("FPW")
                        StavkaOutOfSTockDataRow("REZERVACIJA") = True
                    Else
                        ' KASA lines carry the gross price, the net price plus the article's VAT
                        ' rate from StopaPdv; for example, 19.81 at 13 percent gives 22.3853.
                        StopaPDVArtikla = StopaPdv(StavkaOutOfSTockDataRow("ARTIKL_SIFRA"))
                        StavkaOutOfSTockDataRow("KOLICINA") = StavkaDataRow("Quantity")
                        If DataType = GalbelixDataTypeEnum.Xml Then
                            ' XML keeps six decimals here, so UKUPNO below is computed from the
                            ' unrounded gross price before CIJENA is cut to two places.
                            StavkaOutOfSTockDataRow("CIJENA") = Math.Round(CijenaPoJedinici * (100 + StopaPDVArtikla) / 100, 6)

                        Else
                            StavkaOutOfSTockDataRow("CIJENA") = Math.Round(CijenaPoJedinici * (100 + StopaPDVArtikla) / 100, 2)
                        End If
                        StavkaOutOfSTockDataRow("IZNOS_STAVKE") = StavkaOutOfSTockDataRow("CIJENA")
                        StavkaOutOfSTockDataRow("UKUPNO") = StavkaOutOfSTockDataRow("CIJENA") * StavkaOutOfSTockDataRow("KOLICINA")
                    End If
                    StavkaOutOfSTockDataRow("SKLADISTE_SIFRA") = SifraSkladista
                    StavkaOutOfSTockDataRow("PARENT_REPLICATION_ID") = ZaglavljeDataRow("REPLICATION_ID")
                    StavkaOutOfSTockDataRow("REPLICATION_ID") = System.Guid.NewGuid
                    StavkaOutOfSTockDataRow.EndEdit()

                    ' The requested quantity is kept before OnStock changes LAGER, since the split
                    ' into main and PREDUJAM lines needs both numbers.
                    PotrebnaKolicina = CDec(StavkaOutOfSTockDataRow("KOLICINA"))
                    ' OnStock lowers the LAGER quantity by what it returns, also for "U" articles,
                    ' since it runs before the VRSTA test.
                    UzetoIzSkladista = OnStock(StavkaOutOfSTockDataRow("ARTIKL_SIFRA"), StavkaOutOfSTockDataRow("KOLICINA"))
                    If UzetoIzSkladista > 0 OrElse TipSkladista = "U" Then
                        'dodati stavku u narudžbenicu
                        DirtyORD = True
                        With StavkaOutOfSTockDataRow
                            If TipSkladista = "U" Then
                                .Item("KOLICINA") = PotrebnaKolicina
                            Else
                                .Item("KOLICINA") = Math.Min(UzetoIzSkladista, PotrebnaKolicina)
                            End If
                            If VrstaBaze = "VPIZLAZI" Then
                                .Item("FPW") = .Item("PC") * .Item("KOLICINA")
                                .Item("PW") = .Item("PC") * .Item("KOLICINA")
                            Else
                                ' KASA example: gross 22.3853 × 3 = 67.1559 gives UKUPNO 67.16,
                                ' while CIJENA becomes 22.39, so UKUPNO is not always CIJENA ×
                                ' KOLICINA.
                                .Item("UKUPNO") = Math.Round(.Item("CIJENA") * .Item("KOLICINA"), 2)
                                .Item("IZNOS_STAVKE") = Math.Round(.Item("IZNOS_STAVKE"), 2)
                                .Item("CIJENA") = Math.Round(.Item("IZNOS_STAVKE"), 2)
                            End If
                            .EndEdit()
                        End With
                        StavkeTable.Rows.Add(StavkaOutOfSTockDataRow)
                    End If
                    ' Whatever stock did not cover goes to a line under the PREDUJAM header, for
                    ' every article except "U".
                    If UzetoIzSkladista < PotrebnaKolicina AndAlso TipSkladista <> "U" Then
                        'dodati stavku u komitent
                        ImaStavakaZaPredujam = True
                        StavkaPredujmaDataRow = StavkeTable.NewRow
                        ' The PREDUJAM line starts from the values of the line built above, even
                        ' when that line was not added, and then gets its own quantity, parent and
                        ' ID.
                        CopyRow(StavkaOutOfSTockDataRow, StavkaPredujmaDataRow)
                        With StavkaPredujmaDataRow
                            .Item("KOLICINA") = PotrebnaKolicina - UzetoIzSkladista
                            .Item("PARENT_REPLICATION_ID") = PredujamDataRow("REPLICATION_ID")
                            .Item("REPLICATION_ID") = System.Guid.NewGuid
                            If VrstaBaze = "VPIZLAZI" Then
                                .Item("FPW") = .Item("PC") * .Item("KOLICINA")
                                .Item("PW") = .Item("PC") * .Item("KOLICINA")
                            Else
                                .Item("UKUPNO") = Math.Round(.Item("CIJENA") * .Item("KOLICINA"), 2)
                                .Item("IZNOS_STAVKE") = Math.Round(.Item("IZNOS_STAVKE"), 2)
                                .Item("CIJENA") = Math.Round(.Item("IZNOS_STAVKE"), 2)
                            End If
                            .EndEdit()
                        End With
                        StavkeTable.Rows.Add(StavkaPredujmaDataRow)
                    End If
                Next Stavka

                ' An order whose lines were all priced zero or found no stock produces no main
                ' header, only possibly a PREDUJAM one.
                If DirtyORD Then
                    ZaglavljeTable.Rows.Add(ZaglavljeDataRow)
                End If
                If ImaStavakaZaPredujam Then
                    ' USERCREATED marks the copy; the grid shows this column as "Posebna oznaka".
                    PredujamDataRow("USERCREATED") = "PREDUJAM"
                    ZaglavljeTable.Rows.Add(PredujamDataRow)
                End If
            Next StavkaXMLDataRow

            'narudžba
            bsOrdr.RemoveFilter()

            ' The header and line sources are detached first and then bound to the tables named by
            ' VrstaBaze. The flag keeps row activation from filtering lines in between.
            BindingSuppressed = True
            bsZaglavlja.DataSource = Nothing
            bsZaglavlja.DataMember = ""
            bsStavke.DataSource = Nothing
            bsStavke.DataMember = ""

            bsZaglavlja.DataSource = dsPrometi
            bsZaglavlja.DataMember = VrstaBaze & "_ZAG"
            bsStavke.DataSource = dsPrometi
            bsStavke.DataMember = VrstaBaze & "_STA"

            BindingSuppressed = False

            ' KASA headers get their totals from their lines, and every header in the table is
            ' recomputed, including those read from dsPrometi.xml. Example: lines of 49.50 and
            ' 10.00 give 59.50 in payment A gross and net, IZNOS_RACUNA and UKUPNO, with B and C
            ' zero.
            If VrstaBaze = "KASA" Then
                bsZaglavlja.MoveFirst()
                If bsZaglavlja.Count > 0 Then
                    Do
                        Dim svota As Decimal = 0
                        Dim drZaglavlje As DataRow = CType(bsZaglavlja.Current, DataRowView).Row
                        ' FilterRow narrows bsStavke to the current header's lines through
                        ' PARENT_REPLICATION_ID, which is what makes the sum per header.
                        FilterRow()
                        For Each Stavka As DataRowView In bsStavke.List
                            svota = svota + Stavka.Row("UKUPNO")
                        Next Stavka
                        drZaglavlje("PLACANJE_A_IZNOS_BRUTO") = svota
                        drZaglavlje("PLACANJE_A_POPUST") = 0
                        drZaglavlje("PLACANJE_A_IZNOS") = svota
                        drZaglavlje("PLACANJE_B_IZNOS_BRUTO") = 0
                        drZaglavlje("PLACANJE_B_POPUST") = 0
                        drZaglavlje("PLACANJE_B_IZNOS") = 0
                        drZaglavlje("PLACANJE_C_IZNOS_BRUTO") = 0
                        drZaglavlje("PLACANJE_C_POPUST") = 0
                        drZaglavlje("PLACANJE_C_IZNOS") = 0
                        drZaglavlje("IZNOS_RACUNA") = svota
                        drZaglavlje("PLACANJE_POPUST") = 0
                        drZaglavlje("UKUPNO") = svota
                        drZaglavlje.EndEdit()
                        ' The loop ends at the last position; MoveNext there would not move, so
                        ' without this test the loop would never end.
                        If bsZaglavlja.Position = bsZaglavlja.Count - 1 Then Exit Do
                        bsZaglavlja.MoveNext()
                    Loop
                End If
            End If

            ' After the loop the first header is current again and its lines are shown.
            bsZaglavlja.MoveFirst()
            FilterRow()
            gridZaglavlja.DataSource = bsZaglavlja
            gridStavke.DataSource = bsStavke
            ' Called after the grids get their data sources, since the column layout of band 0
            ' exists only then.
            MakeGridsReadonly()
            gridZaglavlja.Focus()
            gridZaglavlja.Select()
            Return True
        Catch ex As Exception
            MsgBox(ex.Message & ex.StackTrace, MsgBoxStyle.Critical, "Greška")
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Maps the order's payment text to a NAZIV in PLACANJA and returns that row, or Nothing after
    ''' a message. The second chain overrides the first: MASTERCARD/VISA first gives MASTERCARD, but
    ''' CARD then makes it POS, and DINERS CARD also ends as POS. EURO TO KUNA stays Gotovina, and
    ''' text matching no keyword is looked up upper-cased as it stands, padding included.
    ''' </summary>
    Private Function Prevedi_u_nase_placanje(ByVal Vrsta As String) As DataRow
        Dim Trazi As String = ""
        Trazi = Vrsta.ToUpper
        If Vrsta.ToUpper.IndexOf("EURO TO KUNA") > -1 Then
            Trazi = "Gotovina"
        ElseIf Vrsta.ToUpper.IndexOf("WIRE TRANSFER") > -1 Then
            Trazi = "Virman"
        ElseIf Vrsta.ToUpper.IndexOf("MASTERCARD/VISA") > -1 Then
            Trazi = "MASTERCARD"
        ElseIf Vrsta.ToUpper.IndexOf("DINERS CARD") > -1 Then
            Trazi = "DINERS"
        ElseIf Vrsta.ToUpper.IndexOf("CROATIA") > -1 Then
            Trazi = "POS"
        ElseIf Vrsta.ToUpper.IndexOf("VI VISA") > -1 Then
            Trazi = "POS"
        End If

        If Vrsta.ToUpper.IndexOf("CASH") > -1 Then
            Trazi = "Gotovina"
        ElseIf Vrsta.ToUpper.IndexOf("WIRE") > -1 Then
            Trazi = "Virman"
        ElseIf Vrsta.ToUpper.IndexOf("CARD") > -1 Then
            Trazi = "POS"
        End If

        ' A missing NAZIV returns Nothing, which makes ConvertFromGalbelix stop.
        Dim iRowIndex As Integer = bsPlacanja.Find("NAZIV", Trazi)

        If iRowIndex = -1 Then
            MsgBox("Plaćanje " & Trazi & " nije pronađeno u šifrarniku plaćanja!", MsgBoxStyle.OkOnly, "Greška")
            Return Nothing
        Else
            Return CType(bsPlacanja.List(iRowIndex), DataRowView).Row
        End If
    End Function

    ''' <summary>
    ''' Returns the first row whose GRUPA and TIP match, or Nothing when none does.
    ''' </summary>
    Private Function FindTip(ByVal tbl As DataTable, ByVal Grupa As String, ByVal Tip As String) As DataRow
        For Each dr As DataRow In tbl.Rows
            If dr("GRUPA") = Grupa AndAlso dr.Item("TIP") = Tip Then
                Return dr
            End If
        Next dr
        Return Nothing
    End Function

    ''' <summary>
    ''' Shows only the lines of the current header, with a filter such as
    ''' PARENT_REPLICATION_ID=CONVERT('{guid}','System.Guid'). With no current header a fresh GUID
    ''' is used, which no line carries, so the line list is empty.
    ''' </summary>
    Private Sub FilterRow()

        Try
            If Not (bsZaglavlja.Current Is Nothing) Then
                'display stavke
                Dim drZaglavlje As DataRow = CType(bsZaglavlja.Current, DataRowView).Row
                bsStavke.Filter = "PARENT_REPLICATION_ID=CONVERT('{" & drZaglavlje.Item("REPLICATION_ID").ToString & "}','System.Guid')"
            Else
                bsStavke.Filter = "PARENT_REPLICATION_ID=CONVERT('{" & System.Guid.NewGuid.ToString & "}','System.Guid')"
            End If
        Catch ex As Exception
            MsgBox(ex.Message & ex.StackTrace, MsgBoxStyle.Critical, "Greška")
        End Try
    End Sub

    ''' <summary>
    ''' Locks both grids, hides every column and then unhides and captions only the named ones. By
    ''' VrstaBaze it chooses PC and PW or CIJENA and UKUPNO, and it adds a sum footer on the value
    ''' column.
    ''' </summary>
    Private Sub MakeGridsReadonly()
        gridZaglavlja.DisplayLayout.Bands(0).Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        gridStavke.DisplayLayout.Bands(0).Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False

        HideColumns(gridZaglavlja)
        HideColumns(gridStavke)

        NameColumn(gridZaglavlja, "PARTNER", "Šifra")
        NameColumn(gridZaglavlja, "PARTNER_NAZIV", "Poslovni partner")
        NameColumn(gridZaglavlja, "NARUDZBA", "Broj narudžbe")
        NameColumn(gridZaglavlja, "USERCREATED", "Posebna oznaka")
        NameColumn(gridZaglavlja, "DOSTAVA_NASLOV", "Dostava u")

        NameColumn(gridStavke, "ARTIKL_SIFRA", "Šifra")
        NameColumn(gridStavke, "ARTIKL_NAZIV", "Artikl")
        NameColumn(gridStavke, "KOLICINA", "Količina")
        If VrstaBaze = "VPIZLAZI" Then
            NameColumn(gridStavke, "PC", "Cijena")
            NameColumn(gridStavke, "PW", "Iznos")
        Else
            NameColumn(gridStavke, "CIJENA", "Cijena")
            NameColumn(gridStavke, "UKUPNO", "Iznos")
        End If

        'totals
        With gridStavke.DisplayLayout
            .Bands(0).SummaryFooterCaption = "UKUPNO:"
            ' Summaries are cleared first, since this runs after every import on the same grid;
            ' the last entry is then the one just added.
            .Bands(0).Summaries.Clear()
            If VrstaBaze = "VPIZLAZI" Then
                .Bands(0).Summaries.Add("Sum", SummaryType.Sum, .Bands(0).Columns("PW"))
            Else
                .Bands(0).Summaries.Add("Sum", SummaryType.Sum, .Bands(0).Columns("UKUPNO"))
            End If
            Dim oSummare As SummarySettings = .Bands(0).Summaries(.Bands(0).Summaries.Count - 1)
            oSummare.Appearance.TextHAlign = Infragistics.Win.HAlign.Right
            oSummare.DisplayFormat = "{0:###,###,##0.00}"
        End With
    End Sub

    ''' <summary>
    ''' Unhides the column with the given key and sets its caption; a key that is not in band 0
    ''' changes nothing.
    ''' </summary>
    Private Sub NameColumn(ByVal Grid As UltraGrid, ByVal colName As String, ByVal colCaption As String)
        Dim oColumn As UltraGridColumn

        With Grid
            Dim itt As Infragistics.Win.UltraWinGrid.ColumnEnumerator = .DisplayLayout.Bands(0).Columns.GetEnumerator
            Do While itt.MoveNext()
                oColumn = itt.Current
                If oColumn.Key = colName Then
                    oColumn.Hidden = False
                    oColumn.Header.Caption = colCaption
                End If
            Loop
        End With

    End Sub

    Private Sub HideColumns(ByVal Grid As UltraGrid)
        Dim oColumn As UltraGridColumn

        With Grid
            Dim itt As Infragistics.Win.UltraWinGrid.ColumnEnumerator = .DisplayLayout.Bands(0).Columns.GetEnumerator
            Do While itt.MoveNext()
                oColumn = itt.Current
                oColumn.Hidden = True
            Loop
        End With

    End Sub

    ''' <summary>
    ''' Returns TABLE_NAME of the first row the OLE DB provider lists under Tables, or an empty
    ''' string when that list is empty.
    ''' </summary>
    Private Function GetFirstSheetName(ByVal conn As OleDbConnection) As String
        Dim sheetSchema As DataTable = conn.GetOleDbSchemaTable(OleDbSchemaGuid.Tables, Nothing)

        If sheetSchema IsNot Nothing AndAlso sheetSchema.Rows.Count > 0 Then
            Dim sheetDataRow As DataRow = sheetSchema.Rows(0)
            Return CType(sheetDataRow("TABLE_NAME"), String)
        End If

        Return ""
    End Function

    ''' <summary>
    ''' With WaitForExit False, the form shows only the SMS buttons and base OnLoad is not called,
    ''' so the Load event is not raised. Otherwise the SMS buttons are hidden, rate and commission
    ''' are reset and hidden, and the base form loads normally.
    ''' </summary>
    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        If WaitForExit = False Then
            txtPodaci.Visible = False
            txtTecaj.Visible = False
            txtProvizija.Visible = False
            gridZaglavlja.Visible = False
            gridStavke.Visible = False
            chkForceTxt.Visible = False
            Me.Height = 186
            Me.WindowState = FormWindowState.Normal
            Me.Icon = My.Resources.Start_32
            Me.Text = "Alat za slanje SMS-a"
        Else
            btnSMS_Confirmal.Visible = False
            btnSMS_CreditCardDenial.Visible = False
            btnSMS_Request.Visible = False
            Me.Height = Me.Height - 68
            chkForceTxt.Checked = False
            txtTecaj.Value = 1
            txtProvizija.Value = 0
            txtTecaj.Visible = False
            txtProvizija.Visible = False
            MyBase.OnLoad(e)
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Keeps the line grid in step with the selected header, except while the sources are being
    ''' rebound.
    ''' </summary>
    Private Sub gridZaglavlja_AfterRowActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridZaglavlja.AfterRowActivate
        If BindingSuppressed Then Exit Sub
        FilterRow()
    End Sub

    ''' <summary>
    ''' Saves the commission percentage to settings, where the shipping surcharge in
    ''' ConvertFromGalbelix reads it on the next import.
    ''' </summary>
    Private Sub txtProvizija_Validated(sender As Object, e As EventArgs) Handles txtProvizija.Validated
        My.Settings.Provizija = CDec(txtProvizija.Value)
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Saves the rate to settings; the pricing in ConvertFromGalbelix divides by the Tecaj field,
    ''' not by this setting.
    ''' </summary>
    Private Sub txtTecaj_Validated(sender As Object, e As EventArgs) Handles txtTecaj.Validated
        My.Settings.Tecaj = CDec(txtTecaj.Value)
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Builds ORD with one row and ORDR with one row per product line from the deserialized order,
    ''' using the same columns as ChangeTxt2XLS so ConvertFromGalbelix can treat both sources alike.
    ''' An order that fails the type test is moved to a .bak name and False is returned.
    ''' </summary>
    Private Function ChangeXML2XLS(ByVal pickedXMLFile As String) As Boolean
        Try
            Dim ExcelTable As DataTable = New DataTable("ORD")
            Dim ExcelRowsTable As DataTable = New DataTable("ORDR")
            ' The old ORD and ORDR tables are removed so the new ones can be added under the same
            ' names.
            If dsImported.Tables.Contains("ORD") Then dsImported.Tables.Remove("ORD")
            If dsImported.Tables.Contains("ORDR") Then dsImported.Tables.Remove("ORDR")

            Dim dc As DataColumn
            dc = New DataColumn()
            With dc
                .ColumnName = "NTSDate"
                .DataType = GetType(System.DateTime)
            End With
            ExcelTable.Columns.Add(dc)

            dc = New DataColumn()
            With dc
                .ColumnName = "IDDistributor"
                .DataType = GetType(System.String)
            End With
            ExcelTable.Columns.Add(dc)

            dc = New DataColumn()
            With dc
                .ColumnName = "InvoiceNumber"
                .DataType = GetType(System.String)
            End With
            ExcelTable.Columns.Add(dc)

            dc = New DataColumn()
            With dc
                .ColumnName = "TotalVolumePoint"
                .DataType = GetType(System.Decimal)
            End With
            ExcelTable.Columns.Add(dc)

            dc = New DataColumn()
            With dc
                .ColumnName = "DiscountRate"
                .DataType = GetType(System.Decimal)
            End With
            ExcelTable.Columns.Add(dc)

            dc = New DataColumn()
            With dc
                .ColumnName = "OrderNumber"
                .DataType = GetType(System.String)
            End With
            ExcelTable.Columns.Add(dc)

            dc = New DataColumn()
            With dc
                .ColumnName = "ShippingAddress"
                .DataType = GetType(System.String)
            End With
            ExcelTable.Columns.Add(dc)

            dc = New DataColumn()
            With dc
                .ColumnName = "BillingName1"
                .DataType = GetType(System.String)
            End With
            ExcelTable.Columns.Add(dc)

            dc = New DataColumn()
            With dc
                .ColumnName = "BillingName2"
                .DataType = GetType(System.String)
            End With
            ExcelTable.Columns.Add(dc)

            dc = New DataColumn()
            With dc
                .ColumnName = "BillingName3"
                .DataType = GetType(System.String)
            End With
            ExcelTable.Columns.Add(dc)

            dc = New DataColumn()
            With dc
                .ColumnName = "Payment"
                .DataType = GetType(System.String)
            End With
            ExcelTable.Columns.Add(dc)
            dc = New DataColumn()
            With dc
                .ColumnName = "ProductAmount"
                .DataType = GetType(System.Decimal)
            End With
            ExcelTable.Columns.Add(dc)

            dc = New DataColumn()
            With dc
                .ColumnName = "PackagingAmount"
                .DataType = GetType(System.Decimal)
            End With
            ExcelTable.Columns.Add(dc)

            dc = New DataColumn()
            With dc
                .ColumnName = "ShippingAmount"
                .DataType = GetType(System.Decimal)
            End With
            ExcelTable.Columns.Add(dc)

            dc = New DataColumn()
            With dc
                .ColumnName = "Phone"
                .DataType = GetType(System.String)
            End With
            ExcelTable.Columns.Add(dc)

            dsImported.Tables.Add(ExcelTable)

            dc = New DataColumn()
            With dc
                .ColumnName = "OrdiniCroaziaTesta_OrderNumber"
                .DataType = GetType(System.String)
            End With
            ExcelRowsTable.Columns.Add(dc)

            dc = New DataColumn()
            With dc
                .ColumnName = "Description"
                .DataType = GetType(System.String)
            End With
            ExcelRowsTable.Columns.Add(dc)

            dc = New DataColumn()
            With dc
                .ColumnName = "Sku"
                .DataType = GetType(System.String)
            End With
            ExcelRowsTable.Columns.Add(dc)

            dc = New DataColumn()
            With dc
                .ColumnName = "UnitPrice"
                .DataType = GetType(System.Decimal)
            End With
            ExcelRowsTable.Columns.Add(dc)

            dc = New DataColumn()
            With dc
                .ColumnName = "ProductAmount"
                .DataType = GetType(System.Decimal)
            End With
            ExcelRowsTable.Columns.Add(dc)

            dc = New DataColumn()
            With dc
                .ColumnName = "Quantity"
                .DataType = GetType(System.Decimal)
            End With
            ExcelRowsTable.Columns.Add(dc)

            dc = New DataColumn()
            With dc
                .ColumnName = "PackagingAmount"
                .DataType = GetType(System.Decimal)
            End With
            ExcelRowsTable.Columns.Add(dc)

            dc = New DataColumn()
            With dc
                .ColumnName = "DiscountRate"
                .DataType = GetType(System.Decimal)
            End With
            ExcelRowsTable.Columns.Add(dc)

            dsImported.Tables.Add(ExcelRowsTable)

            ' Only the first element of each array is read, so one file carries one order.
            Dim xmlOrderHeader As GalbelixXmlSchema.OrderOrderHeader = xmlObject.OrderHeader(0)
            Dim xmlOrderHeaderGeneral As GalbelixXmlSchema.OrderOrderHeaderGeneral = xmlOrderHeader.General(0)
            Dim xmlOrderHeaderDistributorDetails As GalbelixXmlSchema.OrderOrderHeaderDistributorDetails = xmlOrderHeader.DistributorDetails(0)
            Dim xmlOrderHeaderDistributorDetailsBillTo As GalbelixXmlSchema.OrderOrderHeaderDistributorDetailsBillTo = xmlOrderHeaderDistributorDetails.BillTo(0)
            Dim xmlOrderHeaderDistributorDetailsShipTo As GalbelixXmlSchema.OrderOrderHeaderDistributorDetailsShipTo = xmlOrderHeaderDistributorDetails.ShipTo(0)

            Dim xmlOrderPaymentDetails As GalbelixXmlSchema.OrderPaymentDetails = xmlObject.PaymentDetails(0)
            Dim xmlOrderPaymentDetailsReference As GalbelixXmlSchema.OrderPaymentDetailsPaymentReference = xmlOrderPaymentDetails.PaymentReference(0)
            Dim xmlOrderPaymentDetailsOrderPricing As GalbelixXmlSchema.OrderPaymentDetailsOrderPricing = xmlOrderPaymentDetails.OrderPricing(0)

            Dim IdemoDaNastavimo As Boolean = False

            ' Only an RSO order with an empty NTSStatus and command NTS is imported.
            If xmlOrderHeaderGeneral.OrderType = "RSO" AndAlso
               String.IsNullOrEmpty(xmlOrderHeaderGeneral.NTSStatus) AndAlso
               xmlOrderHeaderGeneral.Command = "NTS" Then

                IdemoDaNastavimo = True
            End If

            If Not IdemoDaNastavimo Then
                MsgBox("Izabrana datoteka ne prestavlja regularnu narudžbu i biti će izbrisana." & vbCrLf & "Izaberite drugu datoteku!", MsgBoxStyle.OkOnly, "Greška")
                ' The new name is the whole path lower-cased with every "xml" replaced; for
                ' example, NTS_Dummy_7.XML becomes nts_dummy_7.bak.
                IO.File.Move(pickedXMLFile, pickedXMLFile.ToLower.Replace("xml", "bak"))
                Return False
            End If


            Dim Povratna As Integer = 0
            Dim ExcelDataRow As DataRow
            ExcelDataRow = ExcelTable.NewRow
            With ExcelDataRow
                ' NTS_Date is parsed with the current culture's date rules.
                .Item("NTSDate") = Date.Parse(xmlOrderHeaderGeneral.NTS_Date)
                .Item("IDDistributor") = CStr(xmlOrderHeaderDistributorDetails.DSID)
                .Item("InvoiceNumber") = ""
                .Item("TotalVolumepoint") = XmlString2Decimal(xmlObject.VolumePoints)
                ' Discount is a percentage, so "25" becomes 0.25.
                .Item("DiscountRate") = XmlString2Decimal(xmlOrderHeaderGeneral.Discount) / 100
                .Item("OrderNumber") = CStr(xmlOrderHeaderGeneral.OrderNumber)
                .Item("BillingName1") = CStr(xmlOrderHeaderDistributorDetailsBillTo.Name)


                ' An empty BillTo City is taken from Address2 or Address3, whichever comes first
                ' that is not a whole number; an empty Zipcode comes from the first that is.
                ' Example: Address2 "12345" and Address3 "Town" give Zipcode 12345 and City Town.
                If xmlOrderHeaderDistributorDetailsBillTo.City = "" Then
                    If Not Integer.TryParse(xmlOrderHeaderDistributorDetailsBillTo.Address2, Povratna) Then
                        xmlOrderHeaderDistributorDetailsBillTo.City = xmlOrderHeaderDistributorDetailsBillTo.Address2
                    ElseIf Not Integer.TryParse(xmlOrderHeaderDistributorDetailsBillTo.Address3, Povratna) Then
                        xmlOrderHeaderDistributorDetailsBillTo.City = xmlOrderHeaderDistributorDetailsBillTo.Address3
                    End If
                End If

                If xmlOrderHeaderDistributorDetailsBillTo.Zipcode = "" Then
                    If Integer.TryParse(xmlOrderHeaderDistributorDetailsBillTo.Address2, Povratna) Then
                        xmlOrderHeaderDistributorDetailsBillTo.Zipcode = xmlOrderHeaderDistributorDetailsBillTo.Address2
                    ElseIf Integer.TryParse(xmlOrderHeaderDistributorDetailsBillTo.Address3, Povratna) Then
                        xmlOrderHeaderDistributorDetailsBillTo.Zipcode = xmlOrderHeaderDistributorDetailsBillTo.Address3
                    End If
                End If

                .Item("Phone") = NullFunc.ToString(xmlOrderHeaderDistributorDetailsShipTo.Phone, "")
                Dim Addr1, ZipCity As String

                ' The BillTo zip and first address line win; ShipTo fills in when they are empty.
                ZipCity = IIf(String.IsNullOrEmpty(xmlOrderHeaderDistributorDetailsBillTo.Zipcode), xmlOrderHeaderDistributorDetailsShipTo.Zipcode, xmlOrderHeaderDistributorDetailsBillTo.Zipcode)
                Addr1 = IIf(String.IsNullOrEmpty(xmlOrderHeaderDistributorDetailsBillTo.Address1), xmlOrderHeaderDistributorDetailsShipTo.Address1, xmlOrderHeaderDistributorDetailsBillTo.Address1)
                .Item("BillingName2") = Addr1

                ' Zip followed by address. ConvertFromGalbelix cuts the first 5 characters off as
                ' the postal code.
                .Item("BillingName3") = ZipCity & " " & Addr1

                ' ShippingAddress joins the ship-to name, first address line, zip and city with
                ' single spaces.
                .Item("ShippingAddress") = xmlOrderHeaderDistributorDetailsShipTo.Name & " " _
                                          & xmlOrderHeaderDistributorDetailsShipTo.Address1 & " " _
                                          & xmlOrderHeaderDistributorDetailsShipTo.Zipcode & " " _
                                          & xmlOrderHeaderDistributorDetailsShipTo.City

                .Item("Payment") = CStr(xmlOrderPaymentDetailsReference.PaymentType)
                ' A blank payment type defaults to Gotovina.
                If .Item("Payment").ToString.Trim = "" Then .Item("Payment") = "Gotovina"
                .Item("ShippingAmount") = XmlString2Decimal(xmlOrderPaymentDetailsOrderPricing.Total_Freight)
                ' LinesInPickList of the first pick list goes into ProductAmount; pricing in
                ' ConvertFromGalbelix does not read this column.
                .Item("ProductAmount") = XmlString2Decimal(xmlObject.PickList(0).LinesInPickList)
                .Item("PackagingAmount") = XmlString2Decimal(xmlOrderPaymentDetailsOrderPricing.Total_PkgHandling)

                .EndEdit()
            End With
            ExcelTable.Rows.Add(ExcelDataRow)

            Dim xmOrderLineItem As GalbelixXmlSchema.Item
            For Each xmOrderLineItem In xmlObject.OrderLine(0).Item
                ' Lines without a product code are skipped.
                If Not String.IsNullOrEmpty(xmOrderLineItem.ProductCode) Then
                    ExcelDataRow = ExcelRowsTable.NewRow
                    With ExcelDataRow
                        .Item("OrdiniCroaziaTesta_OrderNumber") = CStr(xmlOrderHeaderGeneral.OrderNumber)
                        .Item("Description") = CStr(xmOrderLineItem.ItemDescription)
                        .Item("Sku") = xmOrderLineItem.ProductCode
                        ' The unit price already includes the per-unit add-ons and discount, e.g.
                        ' 20 + 1 + 0.5 + 0.3 - 2 = 19.80. For that reason the XML branch of
                        ' ConvertFromGalbelix adds no surcharges.
                        .Item("UnitPrice") = XmlString2Decimal(xmOrderLineItem.UnitPrice) + XmlString2Decimal(xmOrderLineItem.UnitPH) + XmlString2Decimal(xmOrderLineItem.UnitFr) + XmlString2Decimal(xmOrderLineItem.UnitLog) - XmlString2Decimal(xmOrderLineItem.UnitDisc)

                        .Item("Quantity") = XmlString2Decimal(xmOrderLineItem.QtyOrdered)
                        ' The amount columns on the line are zero; only UnitPrice, Quantity and
                        ' DiscountRate carry data.
                        .Item("ProductAmount") = 0
                        .Item("PackagingAmount") = 0
                        .Item("DiscountRate") = XmlString2Decimal(xmlOrderHeaderGeneral.Discount) / 100
                        .EndEdit()
                    End With
                    ExcelRowsTable.Rows.Add(ExcelDataRow)
                End If
            Next xmOrderLineItem
        Catch ex As Exception
            MsgBox("Greška " & ex.Message & ex.StackTrace, MsgBoxStyle.Critical, "Greška")
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Maps TXTORD rows to ORD and TXTORDR rows to ORDR by positional column, creating the same
    ''' columns as ChangeXML2XLS. Each line gets the amounts and discount of its header, found by
    ''' order number. A parse error, or a line without a header, shows a message and returns False.
    ''' </summary>
    Private Function ChangeTxt2XLS() As Boolean
        Try
            Dim ExcelTable As DataTable = New DataTable("ORD")
            Dim ExcelRowsTable As DataTable = New DataTable("ORDR")
            Dim ProdajaHijerarhija As DataTable = dsImported.Tables("TXTORD")
            Dim StavkeHijerarhija As DataTable = dsImported.Tables("TXTORDR")
            If dsImported.Tables.Contains("ORD") Then dsImported.Tables.Remove("ORD")
            If dsImported.Tables.Contains("ORDR") Then dsImported.Tables.Remove("ORDR")

            Dim dc As DataColumn
            dc = New DataColumn()
            With dc
                .ColumnName = "NTSDate"
                .DataType = GetType(System.DateTime)
            End With
            ExcelTable.Columns.Add(dc)

            dc = New DataColumn()
            With dc
                .ColumnName = "IDDistributor"
                .DataType = GetType(System.String)
            End With
            ExcelTable.Columns.Add(dc)

            dc = New DataColumn()
            With dc
                .ColumnName = "InvoiceNumber"
                .DataType = GetType(System.String)
            End With
            ExcelTable.Columns.Add(dc)

            dc = New DataColumn()
            With dc
                .ColumnName = "TotalVolumePoint"
                .DataType = GetType(System.Decimal)
            End With
            ExcelTable.Columns.Add(dc)

            dc = New DataColumn()
            With dc
                .ColumnName = "DiscountRate"
                .DataType = GetType(System.Decimal)
            End With
            ExcelTable.Columns.Add(dc)

            dc = New DataColumn()
            With dc
                .ColumnName = "OrderNumber"
                .DataType = GetType(System.String)
            End With
            ExcelTable.Columns.Add(dc)

            dc = New DataColumn()
            With dc
                .ColumnName = "ShippingAddress"
                .DataType = GetType(System.String)
            End With
            ExcelTable.Columns.Add(dc)

            dc = New DataColumn()
            With dc
                .ColumnName = "BillingName1"
                .DataType = GetType(System.String)
            End With
            ExcelTable.Columns.Add(dc)

            dc = New DataColumn()
            With dc
                .ColumnName = "BillingName2"
                .DataType = GetType(System.String)
            End With
            ExcelTable.Columns.Add(dc)

            dc = New DataColumn()
            With dc
                .ColumnName = "BillingName3"
                .DataType = GetType(System.String)
            End With
            ExcelTable.Columns.Add(dc)

            dc = New DataColumn()
            With dc
                .ColumnName = "Payment"
                .DataType = GetType(System.String)
            End With
            ExcelTable.Columns.Add(dc)

            dc = New DataColumn()
            With dc
                .ColumnName = "ProductAmount"
                .DataType = GetType(System.Decimal)
            End With
            ExcelTable.Columns.Add(dc)

            dc = New DataColumn()
            With dc
                .ColumnName = "PackagingAmount"
                .DataType = GetType(System.Decimal)
            End With
            ExcelTable.Columns.Add(dc)

            dc = New DataColumn()
            With dc
                .ColumnName = "ShippingAmount"
                .DataType = GetType(System.Decimal)
            End With
            ExcelTable.Columns.Add(dc)
            ExcelTable.Columns.Add("Phone", GetType(System.String))
            dsImported.Tables.Add(ExcelTable)

            dc = New DataColumn()
            With dc
                .ColumnName = "OrdiniCroaziaTesta_OrderNumber"
                .DataType = GetType(System.String)
            End With
            ExcelRowsTable.Columns.Add(dc)

            dc = New DataColumn()
            With dc
                .ColumnName = "Description"
                .DataType = GetType(System.String)
            End With
            ExcelRowsTable.Columns.Add(dc)

            dc = New DataColumn()
            With dc
                .ColumnName = "Sku"
                .DataType = GetType(System.String)
            End With
            ExcelRowsTable.Columns.Add(dc)

            dc = New DataColumn()
            With dc
                .ColumnName = "UnitPrice"
                .DataType = GetType(System.Decimal)
            End With
            ExcelRowsTable.Columns.Add(dc)

            dc = New DataColumn()
            With dc
                .ColumnName = "ProductAmount"
                .DataType = GetType(System.Decimal)
            End With
            ExcelRowsTable.Columns.Add(dc)

            dc = New DataColumn()
            With dc
                .ColumnName = "Quantity"
                .DataType = GetType(System.Decimal)
            End With
            ExcelRowsTable.Columns.Add(dc)

            dc = New DataColumn()
            With dc
                .ColumnName = "PackagingAmount"
                .DataType = GetType(System.Decimal)
            End With
            ExcelRowsTable.Columns.Add(dc)

            dc = New DataColumn()
            With dc
                .ColumnName = "DiscountRate"
                .DataType = GetType(System.Decimal)
            End With
            ExcelRowsTable.Columns.Add(dc)

            dsImported.Tables.Add(ExcelRowsTable)

            ' One ORD row per TXTORD row, after RestoreTxt has dropped rows with an empty first
            ' column.
            For Each ProdajaStavka As DataRow In ProdajaHijerarhija.Rows
                Dim ExcelDataRow As DataRow

                ExcelDataRow = ExcelTable.NewRow
                With ExcelDataRow
                    ' Header mapping: F1 order number, F3 date, F12 distributor, F14 invoice
                    ' number, F34 volume points, F11 discount, F23 to F26 billing name and
                    ' address, F4 to F8 shipping address, F32 payment, and F15, F19 and F39
                    ' amounts.
                    .Item("NTSDate") = ProdajaStavka("F3")
                    .Item("IDDistributor") = ProdajaStavka("F12")
                    .Item("InvoiceNumber") = ProdajaStavka("F14")
                    .Item("TotalVolumepoint") = BugResolver.GetDecimalValue(ProdajaStavka("F34"))
                    ' F11 holds a percent text, so "25%" gives 0.25. An empty F11 makes
                    ' Decimal.Parse throw and ends the conversion through the Catch.
                    .Item("DiscountRate") = Decimal.Parse(NullFunc.ToString(ProdajaStavka("F11"), "").Replace("%", "")) / 100
                    .Item("OrderNumber") = ProdajaStavka("F1")

                    ' Padding to 50 keeps the Substring(0, 5) and Substring(5) calls in
                    ' ConvertFromGalbelix in range.
                    .Item("BillingName1") = NullFunc.ToString(ProdajaStavka("F23"), "").PadRight(50)
                    ' F26 decides the layout. With a space inside, it is kept whole as
                    ' BillingName3 and F24 with F25 forms the address. A single word goes before
                    ' F25, so F26 "12345" and F25 "Town" give "12345 Town". When F26 is empty, F25
                    ' alone is used.
                    If NullFunc.ToString(ProdajaStavka("F26"), "").Trim.IndexOf(" ") > -1 Then
                        .Item("BillingName2") = (NullFunc.ToString(ProdajaStavka("F24"), "").Trim & " " & NullFunc.ToString(ProdajaStavka("F25"), "")).PadRight(50)

                        .Item("BillingName3") = NullFunc.ToString(ProdajaStavka("F26"), "").PadRight(50)
                    ElseIf NullFunc.ToString(ProdajaStavka("F26"), "").Trim.IndexOf(" ") = -1 AndAlso NullFunc.ToString(ProdajaStavka("F26"), "").Trim.Length > 0 Then
                        .Item("BillingName2") = NullFunc.ToString(ProdajaStavka("F24"), "").PadRight(50)
                        .Item("BillingName3") = (NullFunc.ToString(ProdajaStavka("F26"), "").Trim & " " & NullFunc.ToString(ProdajaStavka("F25"), "")).PadRight(50)
                    Else
                        .Item("BillingName2") = NullFunc.ToString(ProdajaStavka("F24"), "").PadRight(50)
                        .Item("BillingName3") = NullFunc.ToString(ProdajaStavka("F25"), "").PadRight(50)
                    End If
                    ' F4 to F8 are trimmed, stripped of '#' and joined with line breaks.
                    .Item("ShippingAddress") = NullFunc.ToString(ProdajaStavka("F4"), "").Trim.Replace("#", "") & vbCrLf & NullFunc.ToString(ProdajaStavka("F5"), "").Trim.Replace("#", "") & vbCrLf & NullFunc.ToString(ProdajaStavka("F6"), "").Trim.Replace("#", "") & vbCrLf & NullFunc.ToString(ProdajaStavka("F7"), "").Trim.Replace("#", "") & vbCrLf & NullFunc.ToString(ProdajaStavka("F8"), "").Trim.Replace("#", "")
                    ' A blank payment pads to spaces only, trims to nothing in the next test and
                    ' becomes Gotovina.
                    .Item("Payment") = NullFunc.ToString(ProdajaStavka("F32"), "").PadRight(50)
                    If .Item("Payment").ToString.Trim = "" Then .Item("Payment") = "Gotovina"
                    .Item("ShippingAmount") = BugResolver.GetDecimalValue(ProdajaStavka("F19"))
                    .Item("ProductAmount") = BugResolver.GetDecimalValue(ProdajaStavka("F39"))
                    .Item("PackagingAmount") = BugResolver.GetDecimalValue(ProdajaStavka("F15"))
                    .EndEdit()

                End With

                ExcelTable.Rows.Add(ExcelDataRow)
            Next ProdajaStavka

            Dim LastOrderNumber As String = ""
            Dim ParentDataRow As DataRow = Nothing
            Dim bsPtxtOrd As New BindingSource, bsPxlsOrd As New BindingSource
            bsPtxtOrd.DataSource = dsImported
            bsPtxtOrd.DataMember = "TXTORD"

            ' One ORDR row per TXTORDR row, in file order.
            For Each StavkaStavkeHijerarhija As DataRow In StavkeHijerarhija.Rows
                Dim ExcelDataRow As DataRow
                ExcelDataRow = ExcelRowsTable.NewRow
                With ExcelDataRow
                    ' Line mapping: F1 order number, F2 article code, F3 quantity, F4 unit price,
                    ' F8 description.
                    .Item("OrdiniCroaziaTesta_OrderNumber") = StavkaStavkeHijerarhija("F1")
                    .Item("Description") = StavkaStavkeHijerarhija("F8")
                    .Item("Sku") = StavkaStavkeHijerarhija("F2")
                    .Item("UnitPrice") = BugResolver.GetDecimalValue(StavkaStavkeHijerarhija("F4"))
                    .Item("Quantity") = BugResolver.GetDecimalValue(StavkaStavkeHijerarhija("F3"))
                    If LastOrderNumber <> .Item("OrdiniCroaziaTesta_OrderNumber") Then
                        ' The header is looked up by F1 for the line's order number; a line whose
                        ' order has no header stops the conversion.
                        ParentDataRow = FindParentTxtOrdRow(bsPtxtOrd, .Item("OrdiniCroaziaTesta_OrderNumber"))
                        If ParentDataRow Is Nothing Then
                            MsgBox("Greška u podacima!" & vbCrLf & "Zaglavlje narudžbe " & .Item("OrdiniCroaziaTesta_OrderNumber") & " nije pronađeno!", MsgBoxStyle.Critical, "Greška")
                            Return False
                        End If
                    End If
                    ' ProductAmount, PackagingAmount and DiscountRate come from the header, so
                    ' every line of an order carries the same values.
                    .Item("ProductAmount") = BugResolver.GetDecimalValue(ParentDataRow.Item("F39"))
                    .Item("PackagingAmount") = BugResolver.GetDecimalValue(ParentDataRow.Item("F15"))
                    .Item("DiscountRate") = Decimal.Parse(NullFunc.ToString(ParentDataRow.Item("F11"), "").Replace("%", "")) / 100
                    .EndEdit()
                End With
                ExcelRowsTable.Rows.Add(ExcelDataRow)
            Next StavkaStavkeHijerarhija

        Catch ex As Exception
            MsgBox("Greška " & ex.Message & ex.StackTrace, MsgBoxStyle.Critical, "Greška")
            Return False
        End Try
        Return True

    End Function

    ''' <summary>
    ''' Finds the TXTORD row with the given F1 value, or returns Nothing.
    ''' </summary>
    Private Function FindParentTxtOrdRow(ByVal bsPtxtOrd As BindingSource, ByVal OrderNumber As String) As DataRow
        Dim idx As Integer = bsPtxtOrd.Find("F1", OrderNumber)
        If Not idx < 0 Then
            Return CType(bsPtxtOrd.List(idx), DataRowView).Row
        Else
            Return Nothing
        End If
    End Function
    ''' <summary>
    ''' Finds the row with the given OrderNumber in the source's list, or returns Nothing.
    ''' </summary>
    Private Function FindParentXLSOrdRow(ByVal bsPxlsOrd As BindingSource, ByVal OrderNumber As String) As DataRow
        Dim idx As Integer = bsPxlsOrd.Find("OrderNumber", OrderNumber)
        If Not idx < 0 Then
            Return CType(bsPxlsOrd.List(idx), DataRowView).Row
        Else
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' Takes up to the requested quantity from the article's LAGER row, lowers that row's KOLICINA
    ''' and returns what was taken. Example: 3 in stock with 5 needed returns 3 and leaves 0; 8 in
    ''' stock returns 5 and leaves 3. No row, or a zero or negative quantity, returns 0 and changes
    ''' nothing.
    ''' </summary>
    Private Function OnStock(ByVal SifraArtikla As String, ByVal PotrebnaKolicina As Decimal) As Decimal
        ' Only the first matching row is used, whichever of VP1 or MP1 it belongs to. The filter
        ' stays on bsLager after the call, and each call replaces it.
        bsLager.Filter = "(SKLADISTE_SIFRA='VP1' OR SKLADISTE_SIFRA='MP1') AND ARTIKL_SIFRA='" & SifraArtikla & "'"
        Dim LagerDataRow As DataRow
        Dim UzetoIzSkladista As Decimal = 0
        If bsLager.List.Count > 0 Then
            LagerDataRow = CType(bsLager.List(0), DataRowView).Row
            If LagerDataRow("KOLICINA") >= PotrebnaKolicina Then
                'uzeo sve što je potrebno i iz skladišta
                With LagerDataRow
                    .Item("KOLICINA") = .Item("KOLICINA") - PotrebnaKolicina
                    .EndEdit()
                End With
                Return PotrebnaKolicina
            ElseIf LagerDataRow("KOLICINA") < PotrebnaKolicina And LagerDataRow("KOLICINA") > 0 Then
                'nema više u skladištu
                UzetoIzSkladista = CDec(LagerDataRow("KOLICINA"))
                With LagerDataRow
                    .Item("KOLICINA") = .Item("KOLICINA") - UzetoIzSkladista
                    .EndEdit()
                End With
                Return UzetoIzSkladista
            Else
                'nema robe u skladištu
                Return 0
            End If
        Else
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Reads the article's PDV_CID and returns STOPA of the POREZI row with that CID. A missing tax
    ''' row makes List(-1) throw, which the Catch in ConvertFromGalbelix reports.
    ''' </summary>
    Private Function StopaPdv(ByVal SifraArtikla As String) As Decimal
        Dim PDVID As Integer
        Dim i As Integer

        i = bsArtikli.Find("SIFRA", SifraArtikla)
        PDVID = CType(bsArtikli.List(i), DataRowView).Row("PDV_CID")

        i = bsPorezi.Find("CID", PDVID)
        Dim Stopa As Decimal = CType(bsPorezi.List(i), DataRowView).Row("STOPA")

        Return Stopa
    End Function

    ''' <summary>
    ''' True when SKLADISTA has a row with this SIFRA.
    ''' </summary>
    Private Function PostojiLiSkladiste(ByVal Sifra As String) As Boolean
        If bsSkladista.Find("SIFRA", Sifra) > -1 Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' In import mode, the file dialog opens as soon as the form is shown.
    ''' </summary>
    Private Sub GalbeLixOstali_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        If WaitForExit Then PerformButtonClick()
    End Sub

    ''' <summary>
    ''' Makes sure both text files start with a header row of column names, rewriting them on disk
    ''' when it is missing. It then gives TXTORD 51 and TXTORDR 9 typed columns named to match, and
    ''' passes each table with its file to TextConverter.
    ''' </summary>
    Private Sub CreateTextDataset(ByVal Path As String, ByVal PickedFileZaglavlja As String, ByVal PickedFileStavke As String)
        Dim ConverterZaglavlje As TextConverter
        Dim ConverterStavke As TextConverter

        Dim OldText As String = FileToStr(PickedFileZaglavlja)
        Dim OldTextStavke As String = FileToStr(PickedFileStavke)

        ' A file that already holds "F1;F2;F3" counts as converted, so importing it again adds no
        ' second header row. When the header is added, double quotes are removed.
        If OldText.IndexOf("F1;F2;F3") = -1 Then
            OldText = "F1;F2;F3;F4;F5;F6;F7;F8;F9;F10;F11;F12;F13;F14;F15;F16;F17;F18;F19;F20;F21;F22;F23;F24;F25;F26;F27;F28;F29;F30;F31;F32;F33;F34;F35;F36;F37;F38;F39;F40;F41;F42;F43;F44;F45;F46;F47;F48;F49;F50;F51;" & vbCrLf & OldText.Replace("""", "")
            StrToFile(OldText, PickedFileZaglavlja)
        End If
        If OldTextStavke.IndexOf("F1;F2;F3") = -1 Then
            OldTextStavke = "F1;F2;F3;F4;F5;F6;F7;F8;F9;" & vbCrLf & OldTextStavke.Replace("""", "")
            ' Item files use a comma as the decimal separator; on a machine with another
            ' separator, every comma is replaced, so 12,50 becomes 12.50.
            If Globalization.CultureInfo.CurrentCulture.NumberFormat.CurrencyDecimalSeparator <> "," Then
                OldTextStavke = OldTextStavke.Replace(",", Globalization.CultureInfo.CurrentCulture.NumberFormat.CurrencyDecimalSeparator)
            End If
            StrToFile(OldTextStavke, PickedFileStavke)
        End If

        ' The tables get one typed column per name in the header row: mostly text, decimals for
        ' amounts such as F9, F10, F14 to F22 and F34 to F49, and a date for F13.
        CreateTextColumn(dsImported.Tables("TXTORD"), "F1", GetType(String))
        CreateTextColumn(dsImported.Tables("TXTORD"), "F2", GetType(String))
        CreateTextColumn(dsImported.Tables("TXTORD"), "F3", GetType(String))
        CreateTextColumn(dsImported.Tables("TXTORD"), "F4", GetType(String))
        CreateTextColumn(dsImported.Tables("TXTORD"), "F5", GetType(String))
        CreateTextColumn(dsImported.Tables("TXTORD"), "F6", GetType(String))
        CreateTextColumn(dsImported.Tables("TXTORD"), "F7", GetType(String))
        CreateTextColumn(dsImported.Tables("TXTORD"), "F8", GetType(String))
        CreateTextColumn(dsImported.Tables("TXTORD"), "F9", GetType(Decimal))
        CreateTextColumn(dsImported.Tables("TXTORD"), "F10", GetType(Decimal))
        CreateTextColumn(dsImported.Tables("TXTORD"), "F11", GetType(String))
        CreateTextColumn(dsImported.Tables("TXTORD"), "F12", GetType(String))
        CreateTextColumn(dsImported.Tables("TXTORD"), "F13", GetType(Date))
        CreateTextColumn(dsImported.Tables("TXTORD"), "F14", GetType(Decimal))
        CreateTextColumn(dsImported.Tables("TXTORD"), "F15", GetType(Decimal))
        CreateTextColumn(dsImported.Tables("TXTORD"), "F16", GetType(Decimal))
        CreateTextColumn(dsImported.Tables("TXTORD"), "F17", GetType(Decimal))
        CreateTextColumn(dsImported.Tables("TXTORD"), "F18", GetType(Decimal))
        CreateTextColumn(dsImported.Tables("TXTORD"), "F19", GetType(Decimal))
        CreateTextColumn(dsImported.Tables("TXTORD"), "F20", GetType(Decimal))
        CreateTextColumn(dsImported.Tables("TXTORD"), "F21", GetType(Decimal))
        CreateTextColumn(dsImported.Tables("TXTORD"), "F22", GetType(Decimal))
        CreateTextColumn(dsImported.Tables("TXTORD"), "F23", GetType(String))
        CreateTextColumn(dsImported.Tables("TXTORD"), "F24", GetType(String))
        CreateTextColumn(dsImported.Tables("TXTORD"), "F25", GetType(String))
        CreateTextColumn(dsImported.Tables("TXTORD"), "F26", GetType(String))
        CreateTextColumn(dsImported.Tables("TXTORD"), "F27", GetType(String))
        CreateTextColumn(dsImported.Tables("TXTORD"), "F28", GetType(String))
        CreateTextColumn(dsImported.Tables("TXTORD"), "F29", GetType(String))
        CreateTextColumn(dsImported.Tables("TXTORD"), "F30", GetType(String))
        CreateTextColumn(dsImported.Tables("TXTORD"), "F31", GetType(String))
        CreateTextColumn(dsImported.Tables("TXTORD"), "F32", GetType(String))
        CreateTextColumn(dsImported.Tables("TXTORD"), "F33", GetType(String))
        CreateTextColumn(dsImported.Tables("TXTORD"), "F34", GetType(Decimal))
        CreateTextColumn(dsImported.Tables("TXTORD"), "F35", GetType(Decimal))
        CreateTextColumn(dsImported.Tables("TXTORD"), "F36", GetType(Decimal))
        CreateTextColumn(dsImported.Tables("TXTORD"), "F37", GetType(Decimal))
        CreateTextColumn(dsImported.Tables("TXTORD"), "F38", GetType(Decimal))
        CreateTextColumn(dsImported.Tables("TXTORD"), "F39", GetType(Decimal))
        CreateTextColumn(dsImported.Tables("TXTORD"), "F40", GetType(Decimal))
        CreateTextColumn(dsImported.Tables("TXTORD"), "F41", GetType(Decimal))
        CreateTextColumn(dsImported.Tables("TXTORD"), "F42", GetType(Decimal))
        CreateTextColumn(dsImported.Tables("TXTORD"), "F43", GetType(Decimal))
        CreateTextColumn(dsImported.Tables("TXTORD"), "F44", GetType(Decimal))
        CreateTextColumn(dsImported.Tables("TXTORD"), "F45", GetType(Decimal))
        CreateTextColumn(dsImported.Tables("TXTORD"), "F46", GetType(Decimal))
        CreateTextColumn(dsImported.Tables("TXTORD"), "F47", GetType(Decimal))
        CreateTextColumn(dsImported.Tables("TXTORD"), "F48", GetType(Decimal))
        CreateTextColumn(dsImported.Tables("TXTORD"), "F49", GetType(Decimal))
        CreateTextColumn(dsImported.Tables("TXTORD"), "F50", GetType(String))
        CreateTextColumn(dsImported.Tables("TXTORD"), "F51", GetType(String))

        CreateTextColumn(dsImported.Tables("TXTORDR"), "F1", GetType(String))
        CreateTextColumn(dsImported.Tables("TXTORDR"), "F2", GetType(String))
        CreateTextColumn(dsImported.Tables("TXTORDR"), "F3", GetType(Decimal))
        CreateTextColumn(dsImported.Tables("TXTORDR"), "F4", GetType(Decimal))
        CreateTextColumn(dsImported.Tables("TXTORDR"), "F5", GetType(Decimal))
        CreateTextColumn(dsImported.Tables("TXTORDR"), "F6", GetType(Decimal))
        CreateTextColumn(dsImported.Tables("TXTORDR"), "F7", GetType(String))
        CreateTextColumn(dsImported.Tables("TXTORDR"), "F8", GetType(String))
        CreateTextColumn(dsImported.Tables("TXTORDR"), "F9", GetType(Decimal))

        ConverterZaglavlje = New TextConverter
        ' Each table is handed to its own TextConverter with ';' and vbCrLf as the separators.
        ConverterZaglavlje.Convert(dsImported.Tables("TXTORD"), ";", PickedFileZaglavlja, vbCrLf)

        ConverterStavke = New TextConverter
        ConverterStavke.Convert(dsImported.Tables("TXTORDR"), ";", PickedFileStavke, vbCrLf)
    End Sub

    Private Sub CreateTextColumn(ByVal table As DataTable, ByVal ColumnName As String, ByVal ColumnType As System.Type)
        Dim dc As DataColumn
        dc = New DataColumn()
        With dc
            .ColumnName = ColumnName
            .DataType = ColumnType
        End With
        table.Columns.Add(dc)
    End Sub

    ''' <summary>
    ''' Accepts either '.' or ',' as the decimal mark by swapping each for the current culture's
    ''' separator; "12.5" becomes 12,5 where that separator is ','. Text that still fails to parse
    ''' shows a message and yields 0.
    ''' </summary>
    Private Function XmlString2Decimal(ByVal var As String) As Decimal
        Dim result As Decimal = 0
        var = var.Replace(",", "#").Replace(".", "#")
        If Decimal.TryParse(var.Replace("#", Globalization.CultureInfo.CurrentCulture.NumberFormat.CurrencyDecimalSeparator), result) Then
            Return result
        Else
            MsgBox("Error converting value " & var & " to decimal!", MsgBoxStyle.Critical, "Greška")
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Each SMS button picks the message text, currency and account string by Market and passes
    ''' them to SendSMS; markets not listed do nothing.
    ''' </summary>
    Private Sub btnSMS_Confirmal_Click(sender As Object, e As EventArgs) Handles btnSMS_Confirmal.Click
        Dim Poruka As String
        Select Case Market
            Case MarketInfoEnum.Bosna
                Poruka = My.Resources.HR_SMS_Potvrda_Uplate
                SendSMS(Poruka, smsType.Potvrda, "BAM", "1000000000000001")
            Case MarketInfoEnum.Makedonija
                Poruka = My.Resources.MK_SMS_Potvrda_Uplate
                SendSMS(Poruka, smsType.Potvrda, "MKD", "200000000000002")
            Case MarketInfoEnum.Srbija
                Poruka = My.Resources.SR_SMS_Potvrda_Uplate
                SendSMS(Poruka, smsType.Potvrda, "RSD", "100-0000000000003-00")
            Case MarketInfoEnum.Slovenija
                Poruka = My.Resources.SL_SMS_Potvrda_Uplate
                SendSMS(Poruka, smsType.Potvrda, "EUR", "0000-0000-0000-004")
            Case Else
        End Select
    End Sub

    Private Sub btnSMS_Request_Click(sender As Object, e As EventArgs) Handles btnSMS_Request.Click
        Dim Poruka As String
        Select Case Market
            Case MarketInfoEnum.Bosna
                Poruka = My.Resources.HR_SMS_Molba
                SendSMS(Poruka, smsType.Molba, "BAM", "1000000000000001")
            Case MarketInfoEnum.Makedonija
                Poruka = My.Resources.MK_SMS_Molba
                SendSMS(Poruka, smsType.Molba, "MKD", "200000000000002")
            Case MarketInfoEnum.Srbija
                Poruka = My.Resources.SR_SMS_Molba
                SendSMS(Poruka, smsType.Molba, "RSD", "100-0000000000003-00")
            Case MarketInfoEnum.Slovenija
                Poruka = My.Resources.SL_SMS_Molba
                SendSMS(Poruka, smsType.Molba, "EUR", "0000-0000-0000-004")
            Case Else
        End Select
    End Sub

    Private Sub btnSMS_CreditCardDenial_Click(sender As Object, e As EventArgs) Handles btnSMS_CreditCardDenial.Click
        Dim Poruka As String
        Select Case Market
            Case MarketInfoEnum.Bosna
                Poruka = My.Resources.HR_SMS_Odbitak_Kreditne_Kartice
                SendSMS(Poruka, smsType.Odbijenica, "BAM", "1000000000000001")
            Case MarketInfoEnum.Makedonija
                Poruka = My.Resources.MK_SMS_Odbitak_Kreditne_Kartice
                SendSMS(Poruka, smsType.Odbijenica, "MKD", "200000000000002")
            Case MarketInfoEnum.Srbija
                Poruka = My.Resources.SR_SMS_Odbitak_Kreditne_Kartice
                SendSMS(Poruka, smsType.Odbijenica, "RSD", "100-0000000000003-00")
            Case MarketInfoEnum.Slovenija
                Poruka = My.Resources.SL_SMS_Odbitak_Kreditne_Kartice
                SendSMS(Poruka, smsType.Odbijenica, "EUR", "0000-0000-0000-004")
            Case Else
        End Select
    End Sub

    ''' <summary>
    ''' Reads order data pasted as text and fills Partner, BrojNarudzbe, Total and BodovnaMasa. Text
    ''' without "PURCHASER ID:" is rejected with a message, leaving the fields unchanged apart from
    ''' BrojNarudzbe, which SendSMS has just cleared.
    ''' </summary>
    Private Sub PasteAndCalculate()
        If Not Clipboard.ContainsText Then
            MsgBox("Podaci nisu ispravno kopirani iz HSM-a!", MsgBoxStyle.OkOnly, "Upozorenje")
            Exit Sub
        End If
        If Not Clipboard.GetText().Contains("PURCHASER ID:") Then
            MsgBox("Podaci nisu ispravno kopirani iz HSM-a!", MsgBoxStyle.OkOnly, "Upozorenje")
            Exit Sub
        End If

        Dim RedciHSM As String = Clipboard.GetText()
        Dim RedaciPodataka() As String = RedciHSM.Split(vbCrLf)
        BodovnaMasa = 0
        For Each Red As String In RedaciPodataka
            If Red.Contains("PURCHASER ID:") Then
                ' Each value is the second colon-separated part of its line; only the partner is
                ' trimmed.
                Partner = Red.Split(":")(1).Trim
            ElseIf Red.Contains("ORDER ID:") Then
                BrojNarudzbe = Red.Split(":")(1)
            ElseIf Red.Contains("TOTAL RETAIL WITH VAT:") Then
                ' Read with the invariant culture, so '.' is the decimal separator on any machine.
                Total = Decimal.Parse(Red.Split(":")(1).Replace("%", "").Trim(), Globalization.CultureInfo.InvariantCulture)
            ElseIf Red.Contains("TOTAL VOLUME POINTS:") Then
                ' Volume points are summed over every matching line, so 12.5 and 7.5 give 20.
                BodovnaMasa = BodovnaMasa + Decimal.Parse(Red.Split(":")(1).Trim, Globalization.CultureInfo.InvariantCulture)
            End If
        Next

    End Sub

    ''' <summary>
    ''' Fills the SMS form for one order. It first reads the clipboard; when no order number comes
    ''' out, a manual form prefilled with what was read collects the values, and Cancel ends here.
    ''' It then looks up the customer's mobile number, formats the message and shows the SMS form.
    ''' If the user confirms with a changed number, the new number can be written back.
    ''' </summary>
    Private Sub SendSMS(ByVal msg As String, ByVal tip As smsType, valuta As String, ziro As String)
        Try
            BrojNarudzbe = ""
            PasteAndCalculate()
            If String.IsNullOrEmpty(BrojNarudzbe) Then
                Dim frm As New SMSRucniUpis
                frm.StartPosition = FormStartPosition.CenterScreen
                frm.icPartner.Text = Partner
                frm.lblPartner_Naziv.Text = ""
                frm.icBodovnaMasa.Value = BodovnaMasa
                frm.icIznosNarudzbe.Value = Total
                frm.icNarudzba.Text = BrojNarudzbe

                Dim result As DialogResult = frm.ShowDialog
                ' The values are read back before the result is checked, so a cancelled form still
                ' updates the fields.
                Partner = frm.icPartner.Text
                BrojNarudzbe = frm.icNarudzba.Text
                Total = CDec(frm.icIznosNarudzbe.Value)
                BodovnaMasa = CDec(frm.icBodovnaMasa.Value)
                If result = DialogResult.Cancel Then
                    Exit Sub
                End If
            End If
            If Not String.IsNullOrEmpty(BrojNarudzbe) Then
                Dim frmSMS As New TELNEREX_SMS
                ' Any '+' is removed from the stored number, both for the form and for the
                ' comparison below.
                Dim BrojKupca As String = TaHelper1.BrojMobitelaKupca(Partner.Trim).ToString().Replace("+", "")
                Select Case tip
                    ' Placeholders per type: Molba takes total, currency, account and order
                    ' number; Potvrda takes order number, volume points, total and currency;
                    ' Odbijenica takes only the order number. Amounts use the ###,###,##0.00
                    ' pattern, so 1234.5 shows as 1,234.50 where ',' groups thousands.
                    Case smsType.Molba : frmSMS.txtSMS.Text = String.Format(msg, Total.ToString("###,###,##0.00"), valuta, ziro, BrojNarudzbe)
                    Case smsType.Potvrda : frmSMS.txtSMS.Text = String.Format(msg, BrojNarudzbe, BodovnaMasa.ToString("###,###,##0.00"), Total.ToString("###,###,##0.00"), valuta)
                    Case smsType.Odbijenica : frmSMS.txtSMS.Text = String.Format(msg, BrojNarudzbe)
                End Select
                frmSMS.txtMobileNumber.Text = BrojKupca
                frmSMS.StartPosition = FormStartPosition.CenterScreen
                Dim SmsResult As DialogResult = frmSMS.ShowDialog
                ' Numbers are compared without '+', so only a change of digits asks to save.
                If SmsResult = Windows.Forms.DialogResult.OK AndAlso BrojKupca.Replace("+", "") <> frmSMS.txtMobileNumber.Text.Trim.Replace("+", "") Then
                    Dim Mbx As MsgBoxResult = MsgBox("Ispravili ste broj mobitela." & vbCrLf & "Želite li ga zapisati na tom distributeru?", MsgBoxStyle.YesNo, "Upit")
                    If Mbx = MsgBoxResult.Yes Then
                        Try
                            ' The number is stored with one leading '+'; a failure shows the error
                            ' and ends the method.
                            TaHelper1.UpisiBrojMobitelaKupca("+" & frmSMS.txtMobileNumber.Text.Trim.Replace("+", ""), Partner.Trim)
                        Catch ex As Exception
                            MsgBox(ex.Message() & vbCrLf & ex.StackTrace.ToString(), MsgBoxStyle.Critical, "Greška")
                            Exit Sub
                        End Try
                    End If
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message() & vbCrLf & ex.StackTrace.ToString(), MsgBoxStyle.Critical, "Greška")
        End Try
    End Sub

End Class
