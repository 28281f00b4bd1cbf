''' <summary>
''' Tests the purchasing-parameters screen against module 106. Switch rows go through Ortam.Ekle and
''' Ortam.Satirlar. Price-title rows (item number, name, due days, user code) are written directly
''' to BASLIKTANIM by Baslik and read back by Basliklar. Each test signs in as an administrator or a
''' plain user, seeds rows, opens the form, and then checks what the controls load or what a save
''' writes. A form is closed and disposed before the next Ac, so the reopened form reads from the
''' tables again.
''' </summary>
Public Class FrmSatinalmaParametrelerTestleri
    Private Const Modul = 106

    Private Shared Function Ac() As FrmSatinalmaParametreler
        Return Ortam.Ac(Of FrmSatinalmaParametreler)("Satınalma Parametreleri")
    End Function

    ''' <summary>
    ''' Writes one title row under module 106, topic 1. Leaving kul empty makes it the shared row
    ''' the form loads, while a non-empty code marks another user's row.
    ''' </summary>
    Private Shared Sub Baslik(itemNo As Integer, ad As String, vade As Integer, Optional kul As String = "")
        Ortam.Calistir("INSERT INTO ELNOTIX..BASLIKTANIM (BASTANMODUL, BASTANKONU, BASTANITEMNO, BASTANSTR, BASTANINT, BASTANKULKOD) VALUES (106, 1, @p0, @p1, @p2, @p3)", itemNo, ad, vade, kul)
    End Sub

    Private Shared Function Basliklar() As List(Of String)
        ' Rows sort by user code first, so empty-code rows come before "BASKA" rows. Each row is
        ' joined with "|" in column order, for example "3|Başkası|9|BASKA".
        Dim t = Ortam.Tablo("SELECT BASTANITEMNO, BASTANSTR, BASTANINT, BASTANKULKOD FROM ELNOTIX..BASLIKTANIM WHERE BASTANMODUL=106 AND BASTANKONU=1 ORDER BY BASTANKULKOD, BASTANITEMNO")
        Return t.Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray)).ToList
    End Function

    <Fact>
    Public Sub Acilis_anahtarlari_yoneticiye_basliklari_herkese_yukler()
        Ortam.Giris()
        ' The "BASKA" title row for item 3 is not loaded, so txtFiy3 falls back to "Fiyat 3" and
        ' its due days to 0. An empty stored name gets the same fallback, as item 5 shows.
        Ortam.Ekle(Modul, "", 4, 1) : Ortam.Ekle(Modul, "", 6, 1) : Baslik(2, "Liste", 30) : Baslik(5, "", 0) : Baslik(3, "Başkası", 9, "BASKA")
        Dim frm = Ac()
        Assert.True(frm.tabGenel.PageVisible)
        Assert.Equal({True, False, True}, {frm.chcStokKontrolKullan.Checked, frm.chcDokumanZorunlu.Checked, frm.chcMiktarDegisiklikIzinVer.Checked})
        Assert.Equal({"Fiyat 1", "Liste", "Fiyat 3", "Fiyat 5"}, {frm.txtFiy1.Text, frm.txtFiy2.Text, frm.txtFiy3.Text, frm.txtFiy5.Text})
        Assert.Equal({0D, 30D, 0D}, {frm.txtVade1.EditValue, frm.txtVade2.EditValue, frm.txtVade3.EditValue})
        frm.Close() : frm.Dispose()

        Ortam.KullaniciGiris()
        Ortam.Ekle(Modul, "", 4, 1) : Baslik(2, "Liste", 30)
        frm = Ac()
        ' For a plain user the general tab is hidden and the shared key 4 row does not check the
        ' box. The shared title for item 2 is still loaded.
        Assert.False(frm.tabGenel.PageVisible) : Assert.False(frm.chcStokKontrolKullan.Checked)
        Assert.Equal("Liste", frm.txtFiy2.Text)
        frm.Close() : frm.Dispose()
    End Sub

    <Fact>
    Public Sub Kaydet_anahtarlari_ve_basliklari_yazar_bos_baslik_yeniden_acilinca_Fiyat_N_olur()
        Ortam.Giris()
        Ortam.Ekle(Modul, "BASKA", 4, 0) : Baslik(1, "Eski", 5) : Baslik(3, "Başkası", 9, "BASKA")
        Dim frm = Ac()
        frm.chcStokKontrolKullan.Checked = True : frm.chcMiktarDegisiklikIzinVer.Checked = True
        frm.txtFiy1.Text = "Peşin" : frm.txtFiy3.Text = "" : frm.txtFiy10.Text = "Son"
        frm.txtVade2.Text = "30" : frm.txtVade10.Text = "90"
        ' Ortam.Kaydet returns the messages shown during the save: the confirmation first, then
        ' the success notice.
        Assert.Equal({Ortam.Kaydedilsin, Ortam.Kaydedildi}, Ortam.Kaydet(frm.BarButtonItem1))
        ' Shared keys 4 to 6 are rewritten from the checkboxes, and the other user's key 4 row
        ' stays as seeded.
        Assert.Equal({"|4|1||0", "|5|0||0", "|6|1||0", "BASKA|4|0||0"}, Ortam.Satirlar(Modul))
        ' All ten items are written. The typed "30" becomes the due days of item 2 under its
        ' default name, and item 3 keeps its empty name. Item 1 keeps the 5 days it loaded with,
        ' and the other user's item 3 row is left alone.
        Assert.Equal({"1|Peşin|5|", "2|Fiyat 2|30|", "3||0|", "4|Fiyat 4|0|", "5|Fiyat 5|0|", "6|Fiyat 6|0|", "7|Fiyat 7|0|",
                      "8|Fiyat 8|0|", "9|Fiyat 9|0|", "10|Son|90|", "3|Başkası|9|BASKA"}, Basliklar())
        frm.Close() : frm.Dispose()

        frm = Ac()
        Assert.Equal({True, False, True}, {frm.chcStokKontrolKullan.Checked, frm.chcDokumanZorunlu.Checked, frm.chcMiktarDegisiklikIzinVer.Checked})
        ' The empty name stored for item 3 reopens as "Fiyat 3".
        Assert.Equal({"Peşin", "Fiyat 2", "Fiyat 3", "Son"}, {frm.txtFiy1.Text, frm.txtFiy2.Text, frm.txtFiy3.Text, frm.txtFiy10.Text})
        Assert.Equal({5D, 30D, 90D}, {frm.txtVade1.EditValue, frm.txtVade2.EditValue, frm.txtVade10.EditValue})
        frm.Close() : frm.Dispose()
    End Sub

    <Fact>
    Public Sub Kapat_pencereyi_sormadan_kapatir()
        Ortam.Giris()
        Dim frm = Ac()
        frm.txtFiy1.Text = "Değişti"
        ' No message is returned even after an edit, and the form ends up disposed.
        Assert.Empty(Ortam.Bas(frm.BarButtonItem2)) : Assert.True(frm.IsDisposed)
    End Sub

    <Fact>
    Public Sub Yonetici_olmayanin_kaydi_ortak_anahtarlari_korur()
        Ortam.KullaniciGiris()
        Ortam.Ekle(Modul, "", 4, 1) : Ortam.Ekle(Modul, "", 5, 1) : Ortam.Ekle(Modul, "", 6, 0)
        Dim frm = Ac()
        frm.txtFiy1.Text = "Peşin"
        Assert.Equal({Ortam.Kaydedilsin, Ortam.Kaydedildi}, Ortam.Kaydet(frm.BarButtonItem1))
        ' A plain user's save leaves shared keys 4 to 6 as seeded, yet it still writes title row
        ' 1.
        Assert.Equal({"|4|1||0", "|5|1||0", "|6|0||0"}, Ortam.Satirlar(Modul))
        Assert.Equal("1|Peşin|0|", Basliklar().First)
        frm.Close() : frm.Dispose()
    End Sub

End Class
