''' <summary>
''' Exercises the Cari Parametreleri screen against the module 2 rows, in the same pattern as the
''' bank screen tests. Giris signs in and seeds special codes before each test. OrtakKonular and
''' Satirlar build the full list of rows a save should write, so the save tests compare whole
''' tables. Diyaloglar scopes answer the dialogs in order.
''' </summary>
Public Class FrmCariParametrelerTestleri
    Private Const Modul = 2
    ''' <summary>
    ''' These are the 32 shared topics a save writes: 1, 2, 16 and 17, then 48 to 67, then 76, 77
    ''' and 80 to 85, in the order Satirlar lists them.
    ''' </summary>
    Private Shared ReadOnly OrtakKonular As Integer() = {1, 2, 16, 17}.Concat(Enumerable.Range(48, 20)).Concat({76, 77, 80, 81, 82, 83, 84, 85}).ToArray

    ''' <summary>Signs in (a user other than ADMIN is no administrator), adds special codes of fields 1 and 6.</summary>
    Private Shared Sub Giris(Optional kulKod As String = "ADMIN")
        If kulKod = "ADMIN" Then Ortam.Giris() Else Ortam.KullaniciGiris(kulKod)
        Ortam.Calistir("DELETE FROM ELNOTIX..OZKOD WHERE OZKOD IN ('KK1', 'FK1')")
        ' FK1 exists both in module 14 field 6 and in module 3 field 1. Because the picker lists
        ' only KK1 for a module 14 field 1 box, listing must filter by module as well as by field.
        Ortam.Calistir("INSERT INTO ELNOTIX..OZKOD (OZKODMODUL, OZKODALANNO, OZKOD, OZKODACIKLAMA) VALUES (14, 1, 'KK1', 'Kart'), (14, 6, 'FK1', 'Fiş'), (3, 1, 'FK1', 'Stok')")
    End Sub

    Private Shared Function Ac() As FrmCariParametreler
        Return Ortam.Ac(Of FrmCariParametreler)("Cari Parametreleri")
    End Function

    ''' <summary>The rows Kaydet writes (shared ones if ortak), with these SABITINT / SABITSTR values.</summary>
    Private Shared Function Satirlar(ortak As Boolean, kulKod As String, sayilar As Dictionary(Of Integer, Integer), metinler As Dictionary(Of Integer, String)) As List(Of String)
        ' Shared rows come first, with SABITINT taken from sayilar or 0, followed by user topics
        ' 1023 to 1038 with SABITSTR taken from metinler or left empty. For example,
        ' Satirlar(False, "KULL", empty, {1034: "Yeni"}) gives 16 rows, the twelfth being
        ' KULL|1034|0|Yeni|0.
        Return If(ortak, OrtakKonular, {}).Select(Function(k) "|" & k & "|" & If(sayilar.ContainsKey(k), sayilar(k), 0) & "||0").
            Concat(Enumerable.Range(1023, 16).Select(Function(k) kulKod & "|" & k & "|0|" & If(metinler.ContainsKey(k), metinler(k), "") & "|0")).ToList
    End Function

    <Fact>
    Public Sub Acilis_kullanici_ve_ortak_satirlari_yukler_genel_sekme_yalniz_yoneticiye()
        Giris()
        ' Topic 2 has no date, so the end stays Nothing; topics 16, 52 and 82 set the
        ' before-period option and the two checks asserted below.
        Ortam.Ekle(Modul, "", 1, 0, tarih:=#1/1/2024#) : Ortam.Ekle(Modul, "", 2, 0) : Ortam.Ekle(Modul, "", 16, 1) : Ortam.Ekle(Modul, "", 52, 1) : Ortam.Ekle(Modul, "", 82, 1)
        ' KULL's topic 1023 must not reach ADMIN's form, which shows its own FK1.
        Ortam.Ekle(Modul, "ADMIN", 1023, 0, "FK1") : Ortam.Ekle(Modul, "ADMIN", 1038, 0, "Not") : Ortam.Ekle(Modul, "KULL", 1023, 0, "X")
        Dim frm = Ac()
        Assert.True(frm.tabGenel.PageVisible)
        Assert.Equal({#1/1/2024#, Nothing}, {frm.dtDonemBasi.EditValue, frm.dtDonemSonu.EditValue})
        Assert.Equal(1, frm.RgbDonemOncesiIslem.SelectedIndex)
        Assert.True(frm.chkFisAciklama2Zorunlu.Checked AndAlso frm.chkUlkeZorunlu.Checked)
        Assert.False(frm.chkIlZorunlu.Checked)
        Assert.Equal({"FK1", "Not"}, {frm.txtFisOzelKod1.Text, frm.txtKartAciklama5.Text})
        Ortam.Kapat(frm)
        Giris("KULL")
        ' The non-administrator sees topic 82 unticked although it was seeded, and sees only
        ' KULL's own 1023 text.
        Ortam.Ekle(Modul, "", 82, 1) : Ortam.Ekle(Modul, "KULL", 1023, 0, "X")
        frm = Ac()
        Assert.False(frm.tabGenel.PageVisible)
        Assert.False(frm.chkUlkeZorunlu.Checked)
        Assert.Equal("X", frm.txtFisOzelKod1.Text)
        Ortam.Kapat(frm)
    End Sub

    <Fact>
    Public Sub Kaydet_satirlari_yazar_ve_yeniden_acilis_gosterir()
        Giris()
        Dim frm = Ac()
        frm.dtDonemBasi.EditValue = #1/1/2024#
        frm.dtDonemSonu.EditValue = #12/31/2024#
        frm.RgbDonemSonrasiIslem.SelectedIndex = 2
        frm.chkFisAciklama3Zorunlu.Checked = True
        frm.chkOdemeSekliZorunlu.Checked = True
        frm.chkSektorKoduZorunlu.Checked = True
        frm.txtKartOzelKod2.Text = "KK1"
        frm.txtFisAciklama1.Text = "Not"
        Assert.Equal({Ortam.Kaydedilsin, Ortam.Kaydedildi}, Ortam.Kaydet(frm.btnKaydet))
        Ortam.Kapat(frm)
        ' Topic 17 holds after-period option 2, and topics 53, 66 and 85 hold the three ticked
        ' checks. Topic 1030 holds the card code and topic 1026 the note.
        Assert.Equal(Satirlar(True, "ADMIN", New Dictionary(Of Integer, Integer) From {{17, 2}, {53, 1}, {66, 1}, {85, 1}},
                              New Dictionary(Of Integer, String) From {{1030, "KK1"}, {1026, "Not"}}), Ortam.Satirlar(Modul))
        ' The row strings carry no dates, so the end date on topic 2 is read directly.
        Assert.Equal(#12/31/2024#, Ortam.Tablo("SELECT SABITDATE FROM ELNOTIX..TSABITLER WHERE SABITMODUL=@p0 AND SABITKONU=2", Modul).Rows(0)(0))
        frm = Ac()
        Assert.Equal({#1/1/2024#, #12/31/2024#}, {frm.dtDonemBasi.EditValue, frm.dtDonemSonu.EditValue})
        Assert.Equal(2, frm.RgbDonemSonrasiIslem.SelectedIndex)
        Assert.True(frm.chkFisAciklama3Zorunlu.Checked AndAlso frm.chkOdemeSekliZorunlu.Checked AndAlso frm.chkSektorKoduZorunlu.Checked)
        Assert.False(frm.chkOdemeGunuZorunlu.Checked)
        Assert.Equal({"KK1", "Not"}, {frm.txtKartOzelKod2.Text, frm.txtFisAciklama1.Text})
        Ortam.Kapat(frm)
    End Sub

    <Fact>
    Public Sub Varsayilan_onaydan_sonra_secili_sekmeyi_temizler()
        Giris()
        Ortam.Ekle(Modul, "", 54, 1) : Ortam.Ekle(Modul, "ADMIN", 1029, 0, "KK1") : Ortam.Ekle(Modul, "ADMIN", 1028, 0, "Not")
        Dim frm = Ac()
        frm.XtraTabControl1.SelectedTabPage = frm.tabKullaniciParametreleri
        ' Iptal keeps the values. After Tamam only the user tab is cleared, and the shared topic
        ' 54 check stays ticked.
        Using New Diyaloglar(Diyaloglar.Iptal, Diyaloglar.Tamam)
            frm.btnVarsayilan.PerformClick()
            Assert.Equal("KK1", frm.txtKartOzelKod1.Text)
            frm.btnVarsayilan.PerformClick()
        End Using
        Assert.Equal({"", ""}, {frm.txtKartOzelKod1.Text, frm.txtFisAciklama3.Text})
        Assert.True(frm.chkKartOzelKod1Zorunlu.Checked)
        Ortam.Kapat(frm)
    End Sub

    <Fact>
    Public Sub Kapat_degisiklik_varsa_sorar_iptal_pencereyi_tutar_tamam_kapatir()
        Giris()
        Dim frm = Ac()
        frm.chkKartVergiZorunlu.Checked = True
        Using d As New Diyaloglar(Diyaloglar.Iptal, Diyaloglar.Tamam)
            frm.btnKapat.PerformClick()
            Assert.True(frm.Visible)
            frm.btnKapat.PerformClick()
            ' Only Visible is asserted here, so the form is disposed explicitly at the end.
            Assert.False(frm.Visible)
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
        ' The press on txtKartOzelKod1 records the offered codes without writing the box, and the
        ' press on txtFisOzelKod1 selects FK1.
        Using New Diyaloglar(Diyaloglar.Listele(kodlar), Diyaloglar.Sec("FK1"))
            Ortam.Dugme(frm.txtKartOzelKod1)
            Ortam.Dugme(frm.txtFisOzelKod1)
        End Using
        Assert.Equal({"KK1|Kart"}, kodlar)
        Assert.Equal({"", "FK1"}, {frm.txtKartOzelKod1.Text, frm.txtFisOzelKod1.Text})
        Ortam.Kapat(frm)
    End Sub

    <Fact>
    Public Sub Donem_basi_sonundan_ilerideyse_kayit_durur_ve_hicbir_sey_yazilmaz()
        Giris()
        Ortam.Ekle(Modul, "", 16, 1)
        Dim frm = Ac()
        frm.dtDonemBasi.EditValue = #2/1/2024#
        frm.dtDonemSonu.EditValue = #1/31/2024#
        ' Tamam answers the reversed-period warning. The seeded topic 16 row stays untouched, so
        ' nothing is written or removed.
        Assert.Equal({Ortam.TersDonem}, Ortam.Bas(frm.btnKaydet, Diyaloglar.Tamam))
        Assert.Equal({"|16|1||0"}, Ortam.Satirlar(Modul))
        Ortam.Kapat(frm)
    End Sub

    <Fact>
    Public Sub Yonetici_olmayanin_kaydi_ortak_satirlari_korur()
        Giris("KULL")
        ' Shared topics 1 and 60 must survive a non-administrator's save, and Eski on topic 1037
        ' is loaded and written back beside the new 1034 text.
        Ortam.Ekle(Modul, "", 1, 0, tarih:=#1/1/2024#) : Ortam.Ekle(Modul, "", 60, 1) : Ortam.Ekle(Modul, "KULL", 1037, 0, "Eski")
        Dim frm = Ac()
        frm.txtKartAciklama1.Text = "Yeni"
        Assert.Equal({Ortam.Kaydedilsin, Ortam.Kaydedildi}, Ortam.Kaydet(frm.btnKaydet))
        Ortam.Kapat(frm)
        Assert.Equal({"|1|0||0", "|60|1||0"}.Concat(Satirlar(False, "KULL", New Dictionary(Of Integer, Integer),
                      New Dictionary(Of Integer, String) From {{1034, "Yeni"}, {1037, "Eski"}})), Ortam.Satirlar(Modul))
    End Sub
End Class
