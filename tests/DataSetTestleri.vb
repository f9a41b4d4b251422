Imports System.IO
Imports System.Xml.Serialization
Imports AcikHesapDefterii
Imports Xunit

Public Class DataSetTestleri
    ''' <summary>
    ''' One shared date for every row, so no test depends on the clock.
    ''' </summary>
    Private Shared ReadOnly Tarih As New Date(2026, 12, 1)

    Private Shared Function DoludbDataSet() As dbDataSet
        Dim ds As New dbDataSet
        ' Only adsoyad, karaliste and the date are given, and the key is generated: the tests find
        ' these two customers as -1 and -2, in the order they were added.
        ds.musteriler.AddmusterilerRow("Ayşe Yılmaz", "hayır", Tarih)
        ds.musteriler.AddmusterilerRow("Mehmet Kaya", "evet", Tarih)
        ' In dbDataSet the first argument is musteriID, here the customers -1 and -2, and tutar is
        ' a string ("12,50"), not a number.
        ds.islemler.AddislemlerRow(-1, "Un", "12,50", Tarih, "not")
        ds.islemler.AddislemlerRow(-2, "Şeker", "30", Tarih, "")
        Return ds
    End Function

    ''' <summary>
    ''' From dbDataSet1 on, tutar is Decimal and the data keep tutar equal to the seventh argument
    ''' times fiyat: 2 × 6.25 = 12.5 and 1 × 30 = 30.
    ''' </summary>
    Private Shared Function DoludbDataSet1() As dbDataSet1
        Dim ds As New dbDataSet1
        ds.islemler.AddislemlerRow(1, "Un", 12.5D, Tarih, "not", False, 2D, 6.25D)
        ds.islemler.AddislemlerRow(2, "Şeker", 30D, Tarih, "", True, 1D, 30D)
        Return ds
    End Function

    Private Shared Function DoludbDataSet2() As dbDataSet2
        Dim ds As New dbDataSet2
        ds.islemler.AddislemlerRow(1, "Un", 12.5D, Tarih, "not", False, 2D, 6.25D, "kg")
        ds.islemler.AddislemlerRow(2, "Şeker", 30D, Tarih, "", True, 1D, 30D, "adet")
        Return ds
    End Function

    ''' <summary>
    ''' The iskontofiyat values follow iskontooran: 6.25 less 4 % is 6.0, and 30 less 10 % is 27.
    ''' </summary>
    Private Shared Function DoludbDataSet3() As dbDataSet3
        Dim ds As New dbDataSet3
        ds.islemler.AddislemlerRow(1, "Un", 12.5D, Tarih, "not", False, 2D, 6.25D, "kg", 6D, 4)
        ds.islemler.AddislemlerRow(2, "Şeker", 30D, Tarih, "", True, 1D, 30D, "adet", 27D, 10)
        Return ds
    End Function

    <Fact>
    Public Sub dbDataSet_musterileri_ve_islemleri_tutar()
        Dim ds = DoludbDataSet()
        Dim musteri = ds.musteriler.FindBymusteriID(-2)
        Assert.Equal("Mehmet Kaya", musteri.adsoyad)
        Assert.Equal("evet", musteri.karaliste)
        Dim islem = ds.islemler.FindByislemID(-1)
        Assert.Equal(-1, islem.musteriID)
        Assert.Equal("12,50", islem.tutar)
        Assert.Equal(-2, ds.islemler.FindByislemID(-2).musteriID)
        ds.islemler.RemoveislemlerRow(islem)
        Assert.Null(ds.islemler.FindByislemID(-1))
        ds.musteriler.RemovemusterilerRow(musteri)
        Assert.Equal(1, ds.musteriler.Count)
    End Sub

    <Fact>
    Public Sub dbDataSet1_islemleri_tutar()
        Dim ds = DoludbDataSet1()
        Dim islem = ds.islemler.FindByislemID(-1)
        Assert.Equal(12.5D, islem.tutar)
        Assert.Equal(6.25D, islem.fiyat)
        Assert.False(islem.iptal)
        Assert.True(ds.islemler.FindByislemID(-2).iptal)
        ds.islemler.RemoveislemlerRow(islem)
        Assert.Null(ds.islemler.FindByislemID(-1))
    End Sub

    <Fact>
    Public Sub dbDataSet2_islemleri_birimiyle_tutar()
        Dim ds = DoludbDataSet2()
        Dim islem = ds.islemler.FindByislemID(-2)
        Assert.Equal("adet", islem.birim)
        Assert.Equal(30D, islem.tutar)
        ds.islemler.RemoveislemlerRow(islem)
        Assert.Null(ds.islemler.FindByislemID(-2))
        Assert.Equal("kg", ds.islemler.FindByislemID(-1).birim)
    End Sub

    <Fact>
    Public Sub dbDataSet3_islemleri_iskontosuyla_tutar()
        Dim ds = DoludbDataSet3()
        ' The index follows insertion order, so row 1 is the second row added, whose islemID is
        ' -2.
        Dim islem = ds.islemler(1)
        Assert.Equal(-2, islem.islemID)
        Assert.Equal(27D, islem.iskontofiyat)
        Assert.Equal(10, islem.iskontooran)
        ' Removing row 0 shifts the remaining row down to index 0.
        ds.islemler.RemoveislemlerRow(ds.islemler(0))
        Assert.Equal(1, ds.islemler.Count)
        Assert.Equal("Şeker", ds.islemler(0).aciklama)
    End Sub

    <Fact>
    Public Sub Yinelenen_anahtar_reddedilir_dbDataSet3_haric()
        Dim ds = DoludbDataSet()
        ' Setting a key to a value another row already holds breaks the unique key, and the
        ' assignment throws at once.
        Assert.Throws(Of ConstraintException)(Sub() ds.islemler.FindByislemID(-2).islemID = -1)
        Assert.Throws(Of ConstraintException)(Sub() ds.musteriler.FindBymusteriID(-2).musteriID = -1)
        Dim ds1 = DoludbDataSet1()
        Assert.Throws(Of ConstraintException)(Sub() ds1.islemler.FindByislemID(-2).islemID = -1)
        Dim ds2 = DoludbDataSet2()
        Assert.Throws(Of ConstraintException)(Sub() ds2.islemler.FindByislemID(-2).islemID = -1)
        Dim ds3 = DoludbDataSet3()
        ' dbDataSet3 accepts the duplicate, so its islemID carries no unique constraint.
        ds3.islemler(1).islemID = -1
        Assert.Equal(-1, ds3.islemler(1).islemID)
    End Sub

    <Fact>
    Public Sub Bos_sutun_tipli_ozellikten_okunamaz()
        Dim islem = DoludbDataSet().islemler.FindByislemID(-1)
        ' SettutarNull stores DBNull, which IstutarNull then reports.
        islem.SettutarNull()
        Assert.True(islem.IstutarNull())
        ' The typed getter cannot return DBNull as its type, so it throws StrongTypingException
        ' instead of returning a default.
        Assert.Throws(Of StrongTypingException)(Function() islem.tutar)
        Dim islem1 = DoludbDataSet1().islemler.FindByislemID(-1)
        islem1.SetiptalNull()
        Assert.Throws(Of StrongTypingException)(Function() islem1.iptal)
        Dim islem2 = DoludbDataSet2().islemler.FindByislemID(-1)
        islem2.SetbirimNull()
        Assert.Throws(Of StrongTypingException)(Function() islem2.birim)
        ' Only dbDataSet3 lets islemID be null.
        Dim islem3 = DoludbDataSet3().islemler(0)
        islem3.SetislemIDNull()
        Assert.True(islem3.IsislemIDNull())
        Assert.Throws(Of StrongTypingException)(Function() islem3.islemID)
        ' In dbDataSet1, islemID refuses DBNull even through the untyped indexer, unlike
        ' dbDataSet3 above.
        Assert.Throws(Of NoNullAllowedException)(Sub() DoludbDataSet1().islemler.FindByislemID(-1)("islemID") = DBNull.Value)
    End Sub

    ''' <summary>
    ''' One filled instance of each of the four typed sets, for the round-trip tests.
    ''' </summary>
    Private Shared Function DoluSetler() As DataSet()
        Return {DoludbDataSet(), DoludbDataSet1(), DoludbDataSet2(), DoludbDataSet3()}
    End Function

    <Fact>
    Public Sub Semayla_XML_uzerinden_gidip_gelir()
        For Each ds In DoluSetler()
            Dim yazilan As New StringWriter
            ' WriteSchema puts the schema into the XML, so ReadXml can rebuild the tables before
            ' loading the rows.
            ds.WriteXml(yazilan, XmlWriteMode.WriteSchema)
            ' A new empty instance of the same typed set, made with its parameterless constructor.
            Dim yeni = CType(Activator.CreateInstance(ds.GetType()), DataSet)
            yeni.ReadXml(New StringReader(yazilan.ToString()))
            ' The table must come back as the typed table class, and GetXml must then match row
            ' for row.
            Assert.IsType(ds.Tables("islemler").GetType(), yeni.Tables("islemler"))
            Assert.Equal(ds.GetXml(), yeni.GetXml())
        Next
    End Sub

    <Fact>
    Public Sub XmlSerializer_ile_gidip_gelir()
        For Each ds In DoluSetler()
            ' XmlSerializer is built for the concrete typed set, so Deserialize returns that type
            ' rather than a plain DataSet.
            Dim serializer As New XmlSerializer(ds.GetType())
            Dim yazilan As New StringWriter
            serializer.Serialize(yazilan, ds)
            Dim yeni = CType(serializer.Deserialize(New StringReader(yazilan.ToString())), DataSet)
            Assert.IsType(ds.GetType(), yeni)
            Assert.IsType(ds.Tables("islemler").GetType(), yeni.Tables("islemler"))
            Assert.Equal(ds.GetXml(), yeni.GetXml())
        Next
    End Sub
End Class
