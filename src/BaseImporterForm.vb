''' <summary>
''' Copies data between DataTables by matching column names and reports progress on the form's
''' status bar. Copying either writes into an existing row, skipping columns the target lacks or
''' holds read-only, or appends one new target row per source row after lifting read-only on every
''' target column. The status methods share the status bar's first two panels: the first carries
''' text and the second carries the progress bar.
''' </summary>
Public Class BaseImporterForm
    Public DataPath As String = ""
    Friend Loaded As Boolean = False
    Friend WaitForExit As Boolean = True

    Friend Sub CopyRow(ByVal sourceRow As DataRow, ByVal TargetRow As DataRow)
        For Each [column] As DataColumn In sourceRow.Table.Columns
            ' Writing a read-only column of an existing row would throw, so such columns keep
            ' their old values.
            If TargetRow.Table.Columns.Contains([column].ColumnName) AndAlso Not TargetRow.Table.Columns([column].ColumnName).ReadOnly Then
                TargetRow([column].ColumnName) = sourceRow([column].ColumnName)
            End If
        Next
        TargetRow.EndEdit()
    End Sub
    Friend Sub CopyRows(ByVal SourceTable As DataTable, ByVal TargetTable As DataTable)
        ' Read-only is lifted on every target column and stays lifted after the copy returns.
        For Each [column] As DataColumn In TargetTable.Columns
            [column].ReadOnly = False
        Next
        For Each sourceRow As DataRow In SourceTable.Rows
            Dim targetRow As DataRow = TargetTable.NewRow()
            For Each [column] As DataColumn In TargetTable.Columns
                If sourceRow.Table.Columns.Contains([column].ColumnName) Then
                    targetRow([column].ColumnName) = sourceRow([column].ColumnName)
                End If
            Next
            TargetTable.Rows.Add(targetRow)
        Next
    End Sub

    Friend Sub ShowStatus(ByVal StatusText As String)
        StatusBar.Panels(0).Text = StatusText
        StatusBar.Panels(1).Visible = True
    End Sub
    Friend Sub HideStatus()
        StatusBar.Panels(0).Text = ""
        StatusBar.Panels(1).Visible = False
    End Sub
    Friend Sub ShowProgress(ByVal Progress As Integer)
        ' Only multiples of ten update the bar, so 30 sets it while 31 to 39 are ignored; DoEvents
        ' then lets the form repaint during long work.
        If Progress Mod 10 = 0 Then
            StatusBar.Panels(1).ProgressBarInfo.Value = Progress
            System.Windows.Forms.Application.DoEvents()
        End If
    End Sub
End Class
