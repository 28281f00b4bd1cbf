Public Class FrmIrsaliyeParametrelerTestleri
    Private Const Modul = 6

    Private Shared Function Ac() As FrmIrsaliyeParametreler
        Return Ortam.Ac(Of FrmIrsaliyeParametreler)("İrsaliye Parametreleri")
    End Function

    Private Shared Sub Kapat(frm As Form)
        Using New Diyaloglar(Diyaloglar.Tamam)
            frm.Close()
        End Using
        frm.Dispose()
    End Sub

    Private Shared Sub Satir(kul As String, konu As Integer, int As Integer, Optional str As String = "", Optional tarih As Date = #1/1/1900#)
        Ortam.Calistir("INSERT INTO ELNOTIX..TSABITLER (SABITMODUL, SABITKONU, SABITKULKOD, SABITINT, SABITSTR, SABITDATE, SABITDBL) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, 0)", Modul, konu, kul, int, str, tarih)
    End Sub

    Private Shared Sub Kullanici()
        Ortam.Calistir("DELETE FROM ELNOMASTER..KULKART WHERE KULKOD=@p0", "KULL")
        Ortam.Calistir("INSERT INTO ELNOMASTER..KULKART (KULKOD, KULAD, KULADMIN) VALUES (@p0, @p1, 0)", "KULL", "Kullanıcı")
        Ortam.Giris("KULL")
    End Sub

    Private Shared Sub Kodlar()
        Ortam.Calistir("DELETE FROM ELNOTIX..CARKART")
        Ortam.Calistir("DELETE FROM ELNOMASTER..IRSGENFISTIP")
        Ortam.Calistir("INSERT INTO ELNOTIX..CARKART (CARKOD, CARUNVAN) VALUES ('C1', 'Alıcı'), ('C2', 'Satıcı')")
        Ortam.Calistir("INSERT INTO ELNOMASTER..IRSGENFISTIP (IRSGENFTNO, IRSGENFTAD) VALUES (3, 'Alış'), (4, 'Satış')")
    End Sub

    <Fact>
    Public Sub Acilis_kullanicinin_ve_ortak_satirlari_yukler_genel_sekme_yalniz_yoneticiye()
        Ortam.Giris()
        Satir("", 1, 0, tarih:=#1/2/2024#)
        Satir("", 3, 2)
        Satir("", 13, 1)
        Satir("", 1028, 0, "ORTAK")
        Satir("ADMIN", 1027, 0, "C1")
        Satir("ADMIN", 1025, 3)
        Satir("KULL", 1022, 0, "BASKASI")
        Dim frm = Ac()
        Assert.True(frm.tabGenel.PageVisible)
        Assert.Equal(#1/2/2024#, frm.dtDonemBasi.EditValue)
        Assert.Equal(2, frm.RgbDonemOncesiIslem.SelectedIndex)
        Assert.True(frm.chcAlisIrsaliyeMiktarsiz.Checked)
        Assert.Equal({"C1", "ORTAK", "3", ""}, {frm.txtAlisDefaultCari.Text, frm.txtSatisDefaultCari.Text, frm.txtAlisFisTipi.Text, frm.txtFisAciklama1.Text})
        Kapat(frm)

        Kullanici()
        Satir("", 13, 1)
        Satir("", 1028, 0, "ORTAK")
        Satir("KULL", 1022, 0, "BENIM")
        frm = Ac()
        Assert.False(frm.tabGenel.PageVisible)
        Assert.Null(frm.dtDonemBasi.EditValue)
        Assert.False(frm.chcAlisIrsaliyeMiktarsiz.Checked)
        Assert.Equal({"", "ORTAK", "BENIM"}, {frm.txtAlisDefaultCari.Text, frm.txtSatisDefaultCari.Text, frm.txtFisAciklama1.Text})
        Kapat(frm)
    End Sub

    <Fact>
    Public Sub Kaydet_satirlari_yazar_ve_yeniden_acinca_gosterir()
        Ortam.Giris()
        Kodlar()
        Satir("KULL", 1022, 0, "BASKASI")
        Dim frm = Ac()
        frm.dtDonemBasi.EditValue = #1/1/2024#
        frm.dtDonemSonu.EditValue = #12/31/2024#
        frm.RgbDonemSonrasiIslem.SelectedIndex = 1
        frm.chcSatisIrsaliyeBedelsiz.Checked = True
        frm.chkFisOzelKod2Zorunlu.Checked = True
        frm.txtAlisFisTipi.Text = "3"
        frm.txtSatisDefaultCari.Text = "C2"
        frm.txtFisOzelKod3.Text = "OK3"
        frm.txtFisAciklama1.Text = "Açıklama"
        frm.RbgSatisEvrakKontrol.SelectedIndex = 2
        Using d As New Diyaloglar(Diyaloglar.Tamam, Diyaloglar.Tamam)
            frm.btnKaydet.PerformClick()
            Assert.Equal({"Kaydetmek İstiyor Musunuz ...", "Kayıt İşlemi Başarıyla Tamamlandı ..."}, d.Metinler)
        End Using
        Kapat(frm)
        Assert.Equal({"|1|0||0", "|2|0||0", "|3|0||0", "|4|1||0", "|10|0||0", "|11|1||0", "|12|0||0", "|13|0||0",
                      "|14|0||0", "|15|0||0", "|16|1||0", "ADMIN|1002|0||0", "ADMIN|1003|2||0", "ADMIN|1007|0||0", "ADMIN|1008|0||0", "ADMIN|1009|0|OK3|0",
                      "ADMIN|1022|0|Açıklama|0", "ADMIN|1023|0||0", "ADMIN|1024|0||0", "ADMIN|1025|3||0", "ADMIN|1026|0||0", "ADMIN|1027|0||0", "ADMIN|1028|0|C2|0", "KULL|1022|0|BASKASI|0"}, Ortam.Satirlar(Modul))

        frm = Ac()
        Assert.Equal({#1/1/2024#, #12/31/2024#}, {frm.dtDonemBasi.EditValue, frm.dtDonemSonu.EditValue})
        Assert.Equal({1, 2}, {frm.RgbDonemSonrasiIslem.SelectedIndex, frm.RbgSatisEvrakKontrol.SelectedIndex})
        Assert.Equal({True, True, False}, {frm.chcSatisIrsaliyeBedelsiz.Checked, frm.chkFisOzelKod2Zorunlu.Checked, frm.chcAlisIrsaliyeMiktarsiz.Checked})
        Assert.Equal({"3", "C2", "OK3", "Açıklama"}, {frm.txtAlisFisTipi.Text, frm.txtSatisDefaultCari.Text, frm.txtFisOzelKod3.Text, frm.txtFisAciklama1.Text})
        Kapat(frm)
    End Sub

    <Fact>
    Public Sub Varsayilan_onaydan_sonra_secili_sekmeyi_temizler()
        Ortam.Giris()
        Satir("", 13, 1)
        Satir("ADMIN", 1027, 0, "C1")
        Satir("ADMIN", 1002, 1)
        Dim frm = Ac()
        frm.XtraTabControl1.SelectedTabPage = frm.tabKullanici
        Using d As New Diyaloglar(Diyaloglar.Iptal)
            frm.btnVarsayılan.PerformClick()
        End Using
        Assert.Equal("C1", frm.txtAlisDefaultCari.Text)
        Using d As New Diyaloglar(Diyaloglar.Tamam)
            frm.btnVarsayılan.PerformClick()
            Assert.Equal({"Ayarlarını Sıfırlamak İstiyor Musunuz ..."}, d.Metinler)
        End Using
        Assert.Equal("", frm.txtAlisDefaultCari.Text)
        Assert.Equal(0, frm.RbgAlisEvrakKontrol.SelectedIndex)
        Assert.True(frm.chcAlisIrsaliyeMiktarsiz.Checked)
        Kapat(frm)
    End Sub

    <Fact>
    Public Sub Kapatirken_kaydedilmemis_degisiklik_sorar_iptal_pencereyi_tutar()
        Ortam.Giris()
        Dim frm = Ac()
        frm.chcAlisIrsaliyeMiktarsiz.Checked = True
        Using d As New Diyaloglar(Diyaloglar.Iptal)
            frm.btnKapat.PerformClick()
            Assert.Equal({"Kaydedilmemiş Değişiklikler Var. Kaydetmeden Çıkmak İstiyor Musunuz ..."}, d.Metinler)
        End Using
        Assert.True(frm.Visible)
        Using d As New Diyaloglar(Diyaloglar.Tamam)
            frm.btnKapat.PerformClick()
            Assert.Single(d.Metinler)
        End Using
        Assert.True(frm.IsDisposed)
    End Sub

    <Fact>
    Public Sub Secim_listeleri_alani_doldurur()
        Ortam.Giris()
        Kodlar()
        Ortam.Calistir("DELETE FROM ELNOTIX..OZKOD")
        Ortam.Calistir("INSERT INTO ELNOTIX..OZKOD (OZKODMODUL, OZKODALANNO, OZKOD) VALUES (6, 2, 'F2'), (6, 1, 'F1'), (5, 2, 'I2')")
        Dim frm = Ac()
        Dim ozkodlar As New List(Of String)
        Using d As New Diyaloglar(Diyaloglar.Sec("C2"), Diyaloglar.Sec("4"), Diyaloglar.Listele(ozkodlar), Diyaloglar.Sec("F2"))
            frm.txtSatisDefaultCari.PerformClick(frm.txtSatisDefaultCari.Properties.Buttons(0))
            frm.txtSatisFisTipi.PerformClick(frm.txtSatisFisTipi.Properties.Buttons(0))
            frm.txtFisOzelKod2.PerformClick(frm.txtFisOzelKod2.Properties.Buttons(0))
            frm.txtFisOzelKod2.PerformClick(frm.txtFisOzelKod2.Properties.Buttons(0))
            Assert.Equal(4, d.Metinler.Count)
        End Using
        Assert.Equal({"F2|"}, ozkodlar)
        Assert.Equal({"C2", "4", "F2", ""}, {frm.txtSatisDefaultCari.Text, frm.txtSatisFisTipi.Text, frm.txtFisOzelKod2.Text, frm.txtAlisDefaultCari.Text})
        Kapat(frm)
    End Sub

    <Fact>
    Public Sub Yonetici_olmayanin_kaydi_ortak_satirlari_korur()
        Kullanici()
        Kodlar()
        Satir("", 13, 1)
        Satir("ADMIN", 1027, 0, "C1")
        Dim frm = Ac()
        frm.txtFisAciklama2.Text = "K"
        Using New Diyaloglar(Diyaloglar.Tamam, Diyaloglar.Tamam)
            frm.btnKaydet.PerformClick()
        End Using
        Kapat(frm)
        Assert.Equal({"|13|1||0", "ADMIN|1027|0|C1|0", "KULL|1002|0||0", "KULL|1003|0||0", "KULL|1007|0||0", "KULL|1008|0||0", "KULL|1009|0||0", "KULL|1022|0||0",
                      "KULL|1023|0|K|0", "KULL|1024|0||0", "KULL|1025|0||0", "KULL|1026|0||0", "KULL|1027|0||0", "KULL|1028|0||0"}, Ortam.Satirlar(Modul))
    End Sub

    <Fact>
    Public Sub Olmayan_cari_fis_tipi_ve_ters_donem_kaydi_durdurur()
        Ortam.Giris()
        Kodlar()
        Satir("ADMIN", 1027, 0, "C1")
        Dim frm = Ac()
        frm.txtAlisDefaultCari.Text = "YOK"
        Durur(frm, "Cari Kodu Bulunamadı : YOK")
        frm.Yeni()
        frm.txtSatisFisTipi.Text = "9"
        Durur(frm, "Geçersiz Satış Fiş Tipi Girdiniz ...")
        frm.Yeni()
        frm.dtDonemBasi.EditValue = #2/1/2024#
        frm.dtDonemSonu.EditValue = #1/1/2024#
        Durur(frm, "Dönem Başı Tarihi Dönem Sonu Tarihinden İleri Bir Tarih Olamaz ...")
        Kapat(frm)
    End Sub

    Private Shared Sub Durur(frm As FrmIrsaliyeParametreler, mesaj As String)
        Using d As New Diyaloglar(Diyaloglar.Tamam)
            frm.btnKaydet.PerformClick()
            Assert.Equal({mesaj}, d.Metinler)
        End Using
        Assert.Equal({"ADMIN|1027|0|C1|0"}, Ortam.Satirlar(Modul))
    End Sub

End Class
