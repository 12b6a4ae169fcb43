Module DataTableExport

    ''' <summary>
    ''' Writes every current row of the table, in table order, to the CSV file chosen in the
    ''' dialog, as LifeListForm writes its rows: a header of column names, then one record a row.
    ''' </summary>
    Public Sub ExportDataTable(ByVal table As DataTable, ByVal dialog As SaveFileDialog)
        Dim outFile As Integer = FreeFile()
        Dim colmax As Integer = table.Columns.Count
        Dim Row As DataRow
        Dim col As Integer

        With dialog
            .Filter = "csvファイル(*.csv)|*.csv"  'ファイルの種類
            .FileName = table.TableName & "_export.csv"      'ファイル名
            .Title = "データの保存"                'ダイアログボックスのタイトル

            If .ShowDialog() = DialogResult.OK Then
                FileOpen(outFile, .FileName, OpenMode.Output)
                For col = 0 To colmax - 2
                    Write(outFile, table.Columns(col).ColumnName)
                Next
                WriteLine(outFile, table.Columns(colmax - 1).ColumnName)

                For Each Row In table.Select()
                    For col = 0 To colmax - 2
                        Write(outFile, Row(col).ToString)
                    Next
                    WriteLine(outFile, Row(colmax - 1).ToString)
                Next
                FileClose(outFile)
            End If
        End With
    End Sub

End Module
