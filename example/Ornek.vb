' Prints every islemler row that ODSMusteriler.tumMusteriler returns, after the column names.
Module Ornek
    Sub Main()
        Dim tbl As DataTable = New AcikHesapDefterii.ODSMusteriler().tumMusteriler()
        Console.WriteLine(String.Join(vbTab, tbl.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName)))
        For Each satir As DataRow In tbl.Rows
            Console.WriteLine(String.Join(vbTab, satir.ItemArray))
        Next
    End Sub
End Module
