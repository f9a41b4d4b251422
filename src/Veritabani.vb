Imports System.Data.OleDb

Module Veritabani
    Function Sorgula(sql As String) As DataTable
        ' Fill opens the closed connection and closes it again, and the returned DataTable keeps
        ' its rows after the Using block disposes the connection.
        Using baglanti As New OleDbConnection(My.Settings.dbConnectionString)
            Dim tbl As New DataTable
            Dim adaptor As New OleDbDataAdapter(sql, baglanti)
            adaptor.Fill(tbl)
            Return tbl
        End Using
    End Function
End Module
