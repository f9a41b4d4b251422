Imports System.IO
Imports AcikHesapDefterii
Imports Microsoft.Data.Sqlite
Imports Xunit

' The tests of one class run one after another, so each may set DataDirectory.
Public Class TumMusterilerTestleri
    ''' <summary>
    ''' The database shipped beside the test output; the first test works on a copy, so this file
    ''' stays without rows.
    ''' </summary>
    Private Shared ReadOnly Gelen As String = Path.Combine(AppContext.BaseDirectory, "vt", "db.mdb")

    <Fact>
    Public Sub DataDirectory_altindaki_vt_db_mdb_nin_tum_islemlerini_dondurur()
        ' A fresh temporary folder keeps the inserts away from Gelen and from other runs.
        Dim klasor = Directory.CreateTempSubdirectory().FullName
        Directory.CreateDirectory(Path.Combine(klasor, "vt"))
        Dim vt = Path.Combine(klasor, "vt", "db.mdb")
        File.Copy(Gelen, vt)
        Using baglanti As New SqliteConnection("Data Source=" & vt)
            baglanti.Open()
            Dim komut = baglanti.CreateCommand()
            ' islemID is left to the database, which numbers the two rows 1 and 2, as the asserts
            ' below expect.
            komut.CommandText = "insert into islemler (musteriID, aciklama, tutar, islemtarihi, birim, iskontooran) values ($musteri, $aciklama, $tutar, '2026-12-01', $birim, $oran)"
            For Each islem In {(8, "Şeker", 30D, "adet", 0), (7, "Un", 12.5D, "kg", 4)}
                komut.Parameters.Clear()
                komut.Parameters.AddWithValue("$musteri", islem.Item1)
                komut.Parameters.AddWithValue("$aciklama", islem.Item2)
                komut.Parameters.AddWithValue("$tutar", islem.Item3)
                komut.Parameters.AddWithValue("$birim", islem.Item4)
                komut.Parameters.AddWithValue("$oran", islem.Item5)
                komut.ExecuteNonQuery()
            Next
        End Using
        ' From here the |DataDirectory| part of a Jet connection string resolves to klasor.
        AppDomain.CurrentDomain.SetData("DataDirectory", klasor)
        Try
            Dim tbl = New ODSMusteriler().tumMusteriler()
            Assert.Equal(2, tbl.Rows.Count)
            ' A whole amount in the first row must not make the later amounts whole.
            Assert.Equal({1, 8, "Şeker", 30D, "adet", 0}, Degerler(tbl.Rows(0)))
            Assert.Equal({2, 7, "Un", 12.5D, "kg", 4}, Degerler(tbl.Rows(1)))
        Finally
            ' Clearing DataDirectory sends later tests back to the database beside the program,
            ' and clearing the pools releases file handles so the folder can be deleted.
            AppDomain.CurrentDomain.SetData("DataDirectory", Nothing)
            SqliteConnection.ClearAllPools()
            Directory.Delete(klasor, True)
        End Try
    End Sub

    Private Shared Function Degerler(satir As DataRow) As Object()
        ' CInt and CDec make the comparison independent of the CLR types the provider returns for
        ' each column.
        Return {CInt(satir("islemID")), CInt(satir("musteriID")), satir("aciklama"), CDec(satir("tutar")), satir("birim"), CInt(satir("iskontooran"))}
    End Function

    <Fact>
    Public Sub Gelen_veritabaninda_dbDataSet3_islemler_sutunlari_var_ve_satir_yok()
        ' No DataDirectory: the database beside the program, as the example reads it.
        Dim tbl = New ODSMusteriler().tumMusteriler()
        ' The expected names, in order, are the columns of dbDataSet3's islemler table.
        Dim beklenen = New dbDataSet3().islemler.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName)
        Assert.Equal(beklenen, tbl.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName))
        Assert.Equal(0, tbl.Rows.Count)
    End Sub
End Class
