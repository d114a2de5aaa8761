' Imports an order as a pair of text files: the items file the user picks and a header file found
' next to it. The first editor button starts the import. GetTxtFilesLocation then runs it in
' order: registration check, file dialog, header lookup, distributor type, RestoreTxt,
' ConvertFromGalbeLixZagreb, and finally queuing both files into FileRemoveHolder. RestoreTxt
' fills dsImported, which the conversion reads. GetTxtFilesLocation saves the process working
' directory and restores it before leaving.
Imports System.IO
Imports System.Xml
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinEditors
Imports VFPToolkit.VFPToolkit.files

Partial Public Class GalbeLixZagreb
    Inherits BaseImporterForm

    Private Sub txtPodaci_EditorButtonClick(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles txtPodaci.EditorButtonClick
        ' The first right button starts an import. The second saves both datasets with their
        ' schema to DataPath, so they can be reloaded with column types, and then quits the
        ' application.
        If e.Button Is txtPodaci.ButtonsRight(0) Then
            PerformButtonClick()

        ElseIf e.Button Is txtPodaci.ButtonsRight(1) Then
            dsSifrarnici.WriteXml(Path.Combine(DataPath, "dsSifrarnici.xml"), XmlWriteMode.WriteSchema)
            dsPrometi.WriteXml(Path.Combine(DataPath, "dsPrometi.xml"), XmlWriteMode.WriteSchema)
            Application.Exit()

        End If
    End Sub

    Private Sub PerformButtonClick()
        GetTxtFilesLocation()
    End Sub

    Private Sub GetTxtFilesLocation()
        ' The import is refused outright when the registration check fails.
        If PassesRegosRegistration = False Then
            MsgBox("Status sa REGOS-om nije verificiran i račun ne može biti preuzet!")
            Exit Sub
        End If

        Try
            ' The dialog may change the working directory, so it is saved here and put back before
            ' returning.
            Dim p As String = System.Environment.CurrentDirectory
            Dim NewPath As String
            Dim sOdabranaDatoteka As String = ""
            Dim sOdabranaDatotekaZaglavlja As String = ""
            Dim sFile As String = ""

            Dim OpenFileDialog As New OpenFileDialog

            NewPath = ""
            OpenFileDialog.AddExtension = True
            OpenFileDialog.CheckFileExists = False
            OpenFileDialog.DefaultExt = "txt"

            ' The dialog filter depends on the target type: Kasa accepts HRS*ORDR* files, every
            ' other type accepts HROBRT_ORDR* files.
            If Type = ConvertAndImportTargetType.Kasa Then
                OpenFileDialog.Filter = "Datoteke neovisnih distributera i samostalnih djelatnosti (HRS*ORDR*.txt)|HRS*ORDR*.txt"
            Else
                OpenFileDialog.Filter = "Datoteke obrtnika (HROBRT_ORDR*.txt)|HROBRT_ORDR*.txt"
            End If

            OpenFileDialog.RestoreDirectory = True
            OpenFileDialog.ShowHelp = False
            OpenFileDialog.Title = "Izaberite datoteku"

            If OpenFileDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
                sOdabranaDatoteka = OpenFileDialog.FileName

                If sOdabranaDatoteka <> "" Then
                    ' The header file name comes from the upper-cased items name with ORDR
                    ' replaced by ORD. For example, hrsid_ordr1.txt gives HRSID_ORD1.TXT in the
                    ' same folder.
                    sOdabranaDatotekaZaglavlja = JustPath(sOdabranaDatoteka) & "\" & justfname(sOdabranaDatoteka.ToUpper).Replace("ORDR", "ORD")


                    If Not System.IO.File.Exists(sOdabranaDatotekaZaglavlja) Then
                        MsgBox("Bez datoteke " & sOdabranaDatotekaZaglavlja & " prijenos nije moguć!", MsgBoxStyle.OkOnly, "Upozorenje")
                        System.Environment.CurrentDirectory = p
                        Exit Sub
                    End If

                    ' The header name picks the distributor type. If no prefix matches,
                    ' DistributorType keeps its earlier value.
                    If sOdabranaDatotekaZaglavlja.IndexOf("HRSREGRPO_ORD") > -1 Then
                        DistributorType = DistributorTypeEnum.RPO
                    ElseIf sOdabranaDatotekaZaglavlja.IndexOf("HRSID_ORD") > -1 Then
                        DistributorType = DistributorTypeEnum.IndependentDistributor
                    ElseIf sOdabranaDatotekaZaglavlja.IndexOf("HROBRT_ORD") > -1 Then
                        DistributorType = DistributorTypeEnum.Obrt
                    End If

                    Me.txtPodaci.Text = justfname(sOdabranaDatoteka.ToUpper)
                    NewPath = JustPath(sOdabranaDatoteka.ToUpper)

                    ' A failed load has already shown its error, so the import simply stops here.
                    If Not RestoreTxt(NewPath, sOdabranaDatotekaZaglavlja, sOdabranaDatoteka) Then
                        System.Environment.CurrentDirectory = p
                        Exit Sub
                    End If


                    If ConvertFromGalbeLixZagreb() = False Then
                        Exit Sub
                    End If

                    Dim row As DataRow
                    Dim RemoveTable As DataTable

                    ' The table is cleared and refilled with two rows, the header file first and
                    ' then the items file. Both rows are marked to be moved into Backup rather
                    ' than deleted.
                    RemoveTable = dsPrometi.Tables("FileRemoveHolder")
                    row = RemoveTable.NewRow()
                    RemoveTable.Rows.Clear()

                    If Not Directory.Exists(Path.Combine(NewPath, "Backup")) Then
                        Directory.CreateDirectory(Path.Combine(NewPath, "Backup"))
                    End If
                    row("FileName") = justfname(sOdabranaDatotekaZaglavlja)
                    row("DeleteFile") = False
                    row("FullPath") = NewPath
                    row("MoveToPath") = Path.Combine(NewPath, "Backup")
                    row.EndEdit()
                    RemoveTable.Rows.Add(row)

                    row = RemoveTable.NewRow()
                    row("FileName") = justfname(sOdabranaDatoteka)
                    row("DeleteFile") = False
                    row("FullPath") = NewPath
                    row("MoveToPath") = Path.Combine(NewPath, "Backup")
                    row.EndEdit()
                    RemoveTable.Rows.Add(row)

                End If
            End If
            System.Environment.CurrentDirectory = p

        Catch ex As Exception
            MsgBox(ex.Message & ex.StackTrace, MsgBoxStyle.Critical, "Greška")
        End Try
    End Sub

    Friend Function RestoreTxt(ByVal Path As String, ByVal PickedFileZaglavlja As String, ByVal PickedFileStavke As String) As Boolean
        Try
            ' Rows from a previous import are cleared from both the VPIZLAZI and KASA tables.
            ' dsImported is rebuilt with empty ORD and ORDR tables for CreateTextDataset to fill.
            dsPrometi.Tables("VPIZLAZI_ZAG").Rows.Clear()
            dsPrometi.Tables("VPIZLAZI_STA").Rows.Clear()

            dsPrometi.Tables("KASA_ZAG").Rows.Clear()
            dsPrometi.Tables("KASA_STA").Rows.Clear()

            dsImported.Tables.Clear()
            dsImported.Tables.Add("ORD")
            dsImported.Tables.Add("ORDR")

            CreateTextDataset(Path, PickedFileZaglavlja, PickedFileStavke)
            ' Rows whose first column is null are dropped from both tables after loading.
            DeleteEmptyRows(dsImported.Tables("ORDR"))
            DeleteEmptyRows(dsImported.Tables("ORD"))

            Return True
        Catch ex As Exception
            MsgBox(ex.Message & ex.StackTrace, MsgBoxStyle.Critical, "Upozorenje")
            ' Returning False makes the caller abort the import.
            Return False
        End Try
    End Function

    Public Sub DeleteEmptyRows(ByVal oTbl As DataTable)
        Dim iOrigCount As Integer
        Dim iMax, i As Integer
        Dim oRow As DataRow

        iOrigCount = oTbl.Rows.Count

        iMax = iOrigCount - 1
        ' The loop walks from the last row back to the first using index iOrigCount - i - 1, so
        ' three rows are visited as 2, 1, 0. Deleting a newly added row removes it from the
        ' collection at once, and going in reverse keeps the indexes not yet visited valid. An
        ' empty table gives iMax = -1, so the loop body never runs.
        For i = 0 To iMax
            oRow = oTbl.Rows(iOrigCount - i - 1)
            If oRow(0) Is DBNull.Value Then
                oRow.Delete()
            End If
        Next

        ' AcceptChanges drops any rows still marked deleted and marks the remaining rows
        ' unchanged.
        oTbl.AcceptChanges()
    End Sub

End Class
