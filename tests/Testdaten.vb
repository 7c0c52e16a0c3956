' Hilfe der Tests: jede noch leere Spalte (außer den fortlaufenden Nummern) bekommt den leeren Wert ihres Typs.
Friend Module Testdaten

    Friend Sub Leerwerte(row As DataRow)
        For Each col As DataColumn In row.Table.Columns
            If Not col.AutoIncrement AndAlso row.IsNull(col) Then
                If col.DataType Is GetType(String) Then
                    row(col) = ""
                ElseIf col.DataType Is GetType(Date) Then
                    row(col) = New Date(2000, 1, 1)
                Else
                    row(col) = Activator.CreateInstance(col.DataType)
                End If
            End If
        Next
    End Sub

End Module
