''' <summary>
''' Public fields describe one record; tumMusteriler ignores them and returns every islemler row
''' through Veritabani.Sorgula.
''' </summary>
Public Class ODSMusteriler
Public musteriID As Int32
Public aciklama As String
Public tutar As Double
Public islemtarihi As String
Public eknot As String

Public Function tumMusteriler() As DataTable
        ' The query has no filter, so the result grows with the whole table.
        Dim tbl As DataTable = Veritabani.Sorgula("select * from islemler")
        Return tbl
    End Function
End Class
