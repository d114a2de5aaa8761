' Holds connection details and CID values that Main fills from the command line, plus a helper
' that copies one DataRow into another by matching column names.
Imports System.Data.SqlClient

Public Module GlobFunc
    Public SQLHost As String = ""
    Public SQLDB As String = ""
    Public SQLUSER As String = ""
    Public SQLPASSWORD As String = ""
    Public ExternalDataLocation As String = ""
    Public ZagRow_CID As Int32 = -1
    Public StaRow_CID As Int32 = -1
    Public PodStaRow_CID As Int32 = -1

    Public Sub CopySingleRowData(SourceRow As DataRow, TargetRow As DataRow)
        Dim targTable = TargetRow.Table

        For Each column As DataColumn In targTable.Columns
            If SourceRow.Table.Columns.Contains(column.ColumnName) Then
                ' Read-only target columns other than CID (in any case) are unlocked permanently
                ' on the table. A read-only CID is never copied, and columns missing from the
                ' source are left untouched.
                If column.ReadOnly AndAlso column.ColumnName.ToUpper <> "CID" Then
                    column.ReadOnly = False
                End If
                If Not column.ReadOnly Then
                    TargetRow(column.ColumnName) = SourceRow(column.ColumnName)
                End If
            End If
        Next
    End Sub

End Module
