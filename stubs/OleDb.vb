' Stand-in for Jet's OLE DB provider (System.Data.OleDb), whose calls work on Windows only.
' It holds only what Veritabani calls and hands the work on to SQLite (Microsoft.Data.Sqlite):
' the database named by the Jet connection string's Data Source is an SQLite file.
Imports System.Data.Common
Imports Microsoft.Data.Sqlite

Namespace System.Data.OleDb

    Public Class OleDbConnection
        Inherits SqliteConnection

        ' Data Source of the Jet string, with |DataDirectory| put in; the file must exist, as with Jet.
        Public Sub New(connectionString As String)
            MyBase.New(New SqliteConnectionStringBuilder With {
                .DataSource = VeriKaynagi(connectionString),
                .Mode = SqliteOpenMode.ReadWrite}.ToString())
        End Sub

        Private Shared Function VeriKaynagi(connectionString As String) As String
            Dim jet As New DbConnectionStringBuilder With {.ConnectionString = connectionString}
            Dim klasor = If(AppDomain.CurrentDomain.GetData("DataDirectory"), AppContext.BaseDirectory)
            Return CStr(jet("Data Source")).Replace("|DataDirectory|", CStr(klasor)).Replace("\"c, IO.Path.DirectorySeparatorChar)
        End Function
    End Class

    Public Class OleDbDataAdapter
        Inherits DbDataAdapter

        Public Sub New(selectCommandText As String, selectConnection As OleDbConnection)
            SelectCommand = selectConnection.CreateCommand()
            SelectCommand.CommandText = selectCommandText
        End Sub
    End Class
End Namespace
