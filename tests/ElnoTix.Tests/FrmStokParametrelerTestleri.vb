''' <summary>
''' Tests the stock-parameters screen against module 3. General keys (1 to 113 here) load and save
''' only for an administrator, while user keys 1026 to 1031 belong to the signed-in user. The local
''' Giris signs in and seeds special codes for fields 6 and 7, which the pickers list and the tests
''' type into the code boxes. Tests seed rows, open the form, and check the loaded controls, the
''' rows btnKaydet writes, and the prompts of btnVarsayilan and btnKapat. The period-end date is
''' also checked in TSABITLER, because the row strings carry no dates.
''' </summary>
Public Class FrmStokParametrelerTestleri
    Private Const Modul = 3

    ''' <summary>Signs in (a user other than ADMIN is no administrator) and adds special codes of fields 6 and 7.</summary>
    Private Shared Sub Giris(Optional kulKod As String = "ADMIN")
        If kulKod = "ADMIN" Then Ortam.Giris() Else Ortam.KullaniciGiris(kulKod)
        ' Both codes are removed across all modules before being inserted again, so repeated
        ' sign-ins do not pile up duplicate rows.
        Ortam.Calistir("DELETE FROM ELNOTIX..OZKOD WHERE OZKOD IN ('SK1', 'SK2')")
        ' The row under module 2 reuses field 6 and code SK2, which shows that the picker filters
        ' by module: txtFisOzelKod1 lists only "SK1|Bir".
        Ortam.Calistir("INSERT INTO ELNOTIX..OZKOD (OZKODMODUL, OZKODALANNO, OZKOD, OZKODACIKLAMA) VALUES (@p0, 6, 'SK1', 'Bir'), (@p0, 7, 'SK2', 'İki'), (2, 6, 'SK2', 'Cari')", Modul)
    End Sub

    Private Shared Function Ac() As FrmStokParametreler
        Return Ortam.Ac(Of FrmStokParametreler)("Stok Parametreleri")
    End Function

    <Fact>
    Public Sub Acilis_kullanici_ve_ortak_satirlari_yukler_genel_sekme_yalniz_yoneticiye()
        Giris()
        ' Key 1 carries the period-start date. Key 2 has no date, so dtDonemSonu shows empty text.
        Ortam.Ekle(Modul, "", 1, 0, tarih:=#1/1/2024#) : Ortam.Ekle(Modul, "", 2, 0) : Ortam.Ekle(Modul, "", 10, 2) : Ortam.Ekle(Modul, "", 87, 1) : Ortam.Ekle(Modul, "", 13, 1) : Ortam.Ekle(Modul, "", 112, 0, "pdm")
        Ortam.Ekle(Modul, "ADMIN", 1026, 0, "SK1") : Ortam.Ekle(Modul, "ADMIN", 1031, 0, "Not") : Ortam.Ekle(Modul, "KULL", 1026, 0, "SK2")
        Dim frm = Ac()
        Assert.True(frm.tabGenel.PageVisible)
        Assert.Equal(#1/1/2024#, frm.dtDonemBasi.EditValue)
        Assert.Equal("", frm.dtDonemSonu.Text)
        Assert.Equal({2, 1}, {frm.RgbDonemOncesiIslem.SelectedIndex, frm.chkDepoKartBakiyeKontrol.SelectedIndex})
        Assert.True(frm.chkAlisStokFisiBedelsizGiris.Checked)
        ' ADMIN's 1026 row fills txtFisOzelKod1 with "SK1", and KULL's "SK2" row is ignored.
        Assert.Equal({"pdm", "SK1", "Not"}, {frm.txtPDMKullaniciAdi.Text, frm.txtFisOzelKod1.Text, frm.txtFisAciklama3.Text})
        Ortam.Kapat(frm)
        Giris("KULL")
        Ortam.Ekle(Modul, "", 87, 1) : Ortam.Ekle(Modul, "KULL", 1026, 0, "SK2")
        frm = Ac()
        Assert.False(frm.tabGenel.PageVisible)
        ' For a plain user the general tab is hidden and the shared key 87 row leaves
        ' chkAlisStokFisiBedelsizGiris unchecked. KULL's own 1026 row still loads.
        Assert.False(frm.chkAlisStokFisiBedelsizGiris.Checked)
        Assert.Equal("SK2", frm.txtFisOzelKod1.Text)
        Ortam.Kapat(frm)
    End Sub

    <Fact>
    Public Sub Kaydet_satirlari_yazar_ve_yeniden_acilis_gosterir()
        Giris()
        Dim frm = Ac()
        frm.dtDonemBasi.EditValue = #1/1/2024#
        frm.dtDonemSonu.EditValue = #12/31/2024#
        frm.RgbDonemSonrasiIslem.SelectedIndex = 1
        frm.chkFisOzelKod2Zorunlu.Checked = True
        frm.chkSatisStokFisiMiktarsizGiris.Checked = True
        frm.chkDepoKartBakiyeKontrol.SelectedIndex = 2
        ' The trailing space is trimmed: the row stores "Kasa" and the box reopens with "Kasa".
        frm.txtPDMKasaAdi.Text = "Kasa "
        frm.txtFisOzelKod3.Text = "SK2"
        frm.txtFisAciklama1.Text = "Not"
        Assert.Equal({Ortam.Kaydedilsin, Ortam.Kaydedildi}, Ortam.Kaydet(frm.btnKaydet))
        Ortam.Kapat(frm)
        ' The save writes 15 shared rows and 6 ADMIN rows. Controls left untouched are written as
        ' 0, and the two typed codes go to 1028 and 1029.
        Assert.Equal({"|1|0||0", "|2|0||0", "|10|0||0", "|11|1||0", "|13|2||0", "|83|0||0", "|84|1||0", "|85|0||0", "|86|0||0", "|87|0||0",
                      "|88|1||0", "|89|0||0", "|111|0|Kasa|0", "|112|0||0", "|113|0||0",
                      "ADMIN|1026|0||0", "ADMIN|1027|0||0", "ADMIN|1028|0|SK2|0", "ADMIN|1029|0|Not|0", "ADMIN|1030|0||0", "ADMIN|1031|0||0"}, Ortam.Satirlar(Modul))
        ' The period-end date is stored in TSABITLER under topic 2, apart from the parameter rows.
        Assert.Equal(#12/31/2024#, Ortam.Tablo("SELECT SABITDATE FROM ELNOTIX..TSABITLER WHERE SABITMODUL=@p0 AND SABITKONU=2", Modul).Rows(0)(0))
        frm = Ac()
        Assert.Equal({#1/1/2024#, #12/31/2024#}, {frm.dtDonemBasi.EditValue, frm.dtDonemSonu.EditValue})
        Assert.Equal({1, 2}, {frm.RgbDonemSonrasiIslem.SelectedIndex, frm.chkDepoKartBakiyeKontrol.SelectedIndex})
        Assert.True(frm.chkFisOzelKod2Zorunlu.Checked AndAlso frm.chkSatisStokFisiMiktarsizGiris.Checked)
        Assert.Equal({"Kasa", "SK2", "Not"}, {frm.txtPDMKasaAdi.Text, frm.txtFisOzelKod3.Text, frm.txtFisAciklama1.Text})
        Ortam.Kapat(frm)
    End Sub

    <Fact>
    Public Sub Varsayilan_onaydan_sonra_secili_sekmeyi_temizler()
        Giris()
        Ortam.Ekle(Modul, "", 1, 0, tarih:=#1/1/2024#) : Ortam.Ekle(Modul, "", 83, 1) : Ortam.Ekle(Modul, "", 11, 2) : Ortam.Ekle(Modul, "ADMIN", 1027, 0, "SK2")
        Dim frm = Ac()
        ' The two answers are used in order: Cancel for the first click and OK for the second.
        Using New Diyaloglar(Diyaloglar.Iptal, Diyaloglar.Tamam)
            frm.btnVarsayilan.PerformClick()
            ' The first reset was cancelled, so the box checked through key 83 is still set.
            Assert.True(frm.chkFisOzelKod1Zorunlu.Checked)
            frm.btnVarsayilan.PerformClick()
        End Using
        Assert.Equal("", frm.dtDonemBasi.Text)
        Assert.False(frm.chkFisOzelKod1Zorunlu.Checked)
        Assert.Equal(0, frm.RgbDonemSonrasiIslem.SelectedIndex)
        ' Only the general tab is reset, so ADMIN's 1027 code stays in txtFisOzelKod2.
        Assert.Equal("SK2", frm.txtFisOzelKod2.Text)
        Ortam.Kapat(frm)
    End Sub

    <Fact>
    Public Sub Kapat_degisiklik_varsa_sorar_iptal_pencereyi_tutar_tamam_kapatir()
        Giris()
        Dim frm = Ac()
        frm.chkAlisStokFisiMiktarsizGiris.Checked = True
        Using d As New Diyaloglar(Diyaloglar.Iptal, Diyaloglar.Tamam)
            frm.btnKapat.PerformClick()
            Assert.True(frm.Visible)
            frm.btnKapat.PerformClick()
            Assert.False(frm.Visible)
            ' Both clicks show a message, and the first one is the unsaved-changes prompt.
            Assert.Equal(2, d.Metinler.Count)
            Assert.Contains("Kaydedilmemiş", d.Metinler(0))
        End Using
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub Ozel_kod_secici_alanin_kodlarini_listeler_ve_secileni_yazar()
        Giris()
        Dim frm = Ac()
        Dim kodlar As New List(Of String)
        ' Listele records the rows offered for field 6 and picks nothing, so txtFisOzelKod1 stays
        ' empty. Sec then picks SK2 for the field 7 box.
        Using New Diyaloglar(Diyaloglar.Listele(kodlar), Diyaloglar.Sec("SK2"))
            Ortam.Dugme(frm.txtFisOzelKod1)
            Ortam.Dugme(frm.txtFisOzelKod2)
        End Using
        Assert.Equal({"SK1|Bir"}, kodlar)
        Assert.Equal({"", "SK2"}, {frm.txtFisOzelKod1.Text, frm.txtFisOzelKod2.Text})
        Ortam.Kapat(frm)
    End Sub

    <Fact>
    Public Sub Donem_basi_sonundan_ilerideyse_kayit_durur_ve_hicbir_sey_yazilmaz()
        Giris()
        Ortam.Ekle(Modul, "", 10, 1)
        Dim frm = Ac()
        frm.dtDonemBasi.EditValue = #2/1/2024#
        frm.dtDonemSonu.EditValue = #1/31/2024#
        Assert.Equal({Ortam.TersDonem}, Ortam.Bas(frm.btnKaydet, Diyaloglar.Tamam))
        ' The seeded key 10 row keeps its value 1, so the rejected save wrote nothing.
        Assert.Equal({"|10|1||0"}, Ortam.Satirlar(Modul))
        Ortam.Kapat(frm)
    End Sub

    <Fact>
    Public Sub Yonetici_olmayanin_kaydi_ortak_satirlari_korur()
        Giris("KULL")
        Ortam.Ekle(Modul, "", 1, 0, tarih:=#1/1/2024#) : Ortam.Ekle(Modul, "", 84, 1) : Ortam.Ekle(Modul, "KULL", 1030, 0, "Eski")
        Dim frm = Ac()
        frm.txtFisOzelKod1.Text = "SK1"
        Assert.Equal({Ortam.Kaydedilsin, Ortam.Kaydedildi}, Ortam.Kaydet(frm.btnKaydet))
        Ortam.Kapat(frm)
        ' Shared rows 1 and 84 are kept, and KULL's rows 1026 to 1031 are written. "Eski" is saved
        ' back from the box it loaded into.
        Assert.Equal({"|1|0||0", "|84|1||0", "KULL|1026|0|SK1|0", "KULL|1027|0||0", "KULL|1028|0||0", "KULL|1029|0||0", "KULL|1030|0|Eski|0", "KULL|1031|0||0"}, Ortam.Satirlar(Modul))
    End Sub
End Class
