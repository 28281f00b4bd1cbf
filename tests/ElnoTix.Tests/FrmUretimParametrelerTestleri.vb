''' <summary>
''' Tests the production-parameters screen against module 9. General keys 1 to 4 and 30 load and
''' save only for an administrator, and user keys 1003 to 1005 belong to the signed-in user. The
''' local Giris seeds tracking series 5 of module 9 and production slip type 3 for the pickers, then
''' switches to the requested session. Tests check the values each user loads, the rows btnKaydet
''' writes, and that empty boxes are saved as 0. They also check resets confirmed through
''' btnVarsayilan, the close prompts, and that a reversed period blocks the save.
''' </summary>
Public Class FrmUretimParametrelerTestleri
    Private Const Modul = 9

    Private Shared Function Ac() As FrmUretimParametreler
        Return Ortam.Ac(Of FrmUretimParametreler)("Üretim Parametreleri")
    End Function

    ''' <summary>Lays the codes the pickers list and signs the user in (KULL: a non-administrator).</summary>
    Private Shared Sub Giris(Optional kulKod As String = "ADMIN")
        Ortam.Giris()
        Ortam.Kullanici()
        ' Deleting before inserting keeps a single series row for module 9 across repeated calls.
        Ortam.Calistir("DELETE FROM ELNOTIX..EVRAKNO WHERE EVRNOMODUL=9")
        Ortam.Calistir("INSERT INTO ELNOTIX..EVRAKNO (EVRNOMODUL, EVRSIRANO, EVRNOACIKLAMA) VALUES (9, 5, @p0)", "İş emri")
        Ortam.Calistir("DELETE FROM ELNOMASTER..URTGENFISTIP WHERE URTGENFTNO=3")
        Ortam.Calistir("INSERT INTO ELNOMASTER..URTGENFISTIP (URTGENFTNO, URTGENFTAD) VALUES (3, @p0)", "Üretim")
        Ortam.Oturum(kulKod)
    End Sub

    <Fact>
    Public Sub Acilis_kullanicinin_ve_ortak_satirlari_yukler_genel_sekme_yalniz_yoneticiye()
        Giris()
        Ortam.Ekle(Modul, "", 1, 0, tarih:=#2024-01-01#)
        ' Shared key 30 feeds txtIsEmriTakipNo for ADMIN only; KULL sees "" below.
        Ortam.Ekle(Modul, "", 30, 5)
        Ortam.Ekle(Modul, "ADMIN", 1003, 7)
        ' The shared 1005 row fills txtUretimEmirAcmaFisTipi for both users, since neither has a
        ' row of their own.
        Ortam.Ekle(Modul, "", 1005, 6)
        Ortam.Ekle(Modul, "KULL", 1004, 8)
        Using frm = Ac()
            Assert.True(frm.tabGenel.PageVisible)
            Assert.Equal(#2024-01-01#, frm.dtDonemBasi.EditValue)
            ' KULL's 1004 value 8 is not shown to ADMIN, so txtIsEmriKapamaFisTipi is empty.
            Assert.Equal({"5", "7", "6", ""}, {frm.txtIsEmriTakipNo.Text, frm.txtIsEmriAcmaFisTipi.Text, frm.txtUretimEmirAcmaFisTipi.Text, frm.txtIsEmriKapamaFisTipi.Text})
        End Using
        Ortam.Oturum("KULL")
        Using frm = Ac()
            Assert.False(frm.tabGenel.PageVisible)
            ' KULL gets neither ADMIN's 1003 value nor shared key 30, but does get shared 1005 and
            ' its own 1004.
            Assert.Equal({"", "", "6", "8"}, {frm.txtIsEmriTakipNo.Text, frm.txtIsEmriAcmaFisTipi.Text, frm.txtUretimEmirAcmaFisTipi.Text, frm.txtIsEmriKapamaFisTipi.Text})
        End Using
    End Sub

    <Fact>
    Public Sub Kaydet_ekranin_satirlarini_yazar_ve_yeniden_acilista_gosterir()
        Giris()
        Dim frm = Ac()
        frm.dtDonemBasi.EditValue = #2024-01-01#
        frm.dtDonemSonu.EditValue = #2024-12-31#
        frm.RgbDonemOncesiIslem.SelectedIndex = 1
        frm.RgbDonemSonrasiIslem.SelectedIndex = 2
        frm.txtIsEmriTakipNo.Text = "5"
        frm.txtIsEmriAcmaFisTipi.Text = "3"
        frm.txtIsEmriKapamaFisTipi.Text = "4"
        frm.txtUretimEmirAcmaFisTipi.Text = "6"
        Assert.Equal({Ortam.Kaydedilsin, Ortam.Kaydedildi}, Ortam.Kaydet(frm.btnKaydet))
        Ortam.Kapat(frm)
        ' Radio indices 1 and 2 are written to keys 3 and 4 and the tracking number to key 30. The
        ' three slip types go to ADMIN's keys 1003 to 1005.
        Assert.Equal({"|1|0||0", "|2|0||0", "|3|1||0", "|4|2||0", "|30|5||0", "ADMIN|1003|3||0", "ADMIN|1004|4||0", "ADMIN|1005|6||0"}, Ortam.Satirlar(Modul))
        Using yeni = Ac()
            Assert.Equal(#2024-12-31#, yeni.dtDonemSonu.EditValue)
            Assert.Equal({1, 2}, {yeni.RgbDonemOncesiIslem.SelectedIndex, yeni.RgbDonemSonrasiIslem.SelectedIndex})
            Assert.Equal({"5", "3", "4", "6"}, {yeni.txtIsEmriTakipNo.Text, yeni.txtIsEmriAcmaFisTipi.Text, yeni.txtIsEmriKapamaFisTipi.Text, yeni.txtUretimEmirAcmaFisTipi.Text})
        End Using
    End Sub

    <Fact>
    Public Sub Kaydet_bos_takip_no_ve_fis_tipleriyle_sifir_yazar()
        Giris()
        Dim frm = Ac()
        Assert.Equal({Ortam.Kaydedilsin, Ortam.Kaydedildi}, Ortam.Kaydet(frm.btnKaydet))
        Ortam.Kapat(frm)
        ' With nothing entered, each empty tracking or slip-type box is saved as 0.
        Assert.Equal({"|1|0||0", "|2|0||0", "|3|0||0", "|4|0||0", "|30|0||0", "ADMIN|1003|0||0", "ADMIN|1004|0||0", "ADMIN|1005|0||0"}, Ortam.Satirlar(Modul))
    End Sub

    <Fact>
    Public Sub Varsayilan_onaydan_sonra_genel_sekmeyi_temizler()
        Giris()
        Dim frm = Ac()
        frm.dtDonemBasi.EditValue = #2024-01-01#
        frm.RgbDonemSonrasiIslem.SelectedIndex = 2
        frm.txtIsEmriTakipNo.Text = "5"
        Ortam.Bas(frm.btnVarsayilan, Diyaloglar.Iptal)
        Assert.Equal("5", frm.txtIsEmriTakipNo.Text)
        Ortam.Bas(frm.btnVarsayilan, Diyaloglar.Tamam)
        ' After OK, the reset clears the period-start date to null and returns the radio group to
        ' index 0.
        Assert.Null(frm.dtDonemBasi.EditValue)
        Assert.Equal(0, frm.RgbDonemSonrasiIslem.SelectedIndex)
        Assert.Equal("", frm.txtIsEmriTakipNo.Text)
        Ortam.Kapat(frm)
    End Sub

    <Fact>
    Public Sub Kapat_degisiklik_varsa_sorar_iptal_pencereyi_tutar_tamam_kapatir()
        Giris()
        Dim frm = Ac()
        Assert.Empty(Ortam.Bas(frm.btnKapat))
        Assert.True(frm.IsDisposed)
        Dim degisiklikler As Action(Of FrmUretimParametreler)() = {Sub(f) f.dtDonemSonu.EditValue = #2024-01-01#, Sub(f) f.txtIsEmriKapamaFisTipi.Text = "3"}
        For Each degistir In degisiklikler
            frm = Ac()
            degistir(frm)
            ' Each change triggers exactly one unsaved-changes prompt, and Cancel keeps the form
            ' visible.
            Assert.StartsWith("Kaydedilmemiş", Ortam.Bas(frm.btnKapat, Diyaloglar.Iptal).Single)
            Assert.True(frm.Visible)
            Ortam.Bas(frm.btnKapat, Diyaloglar.Tamam)
            Assert.True(frm.IsDisposed)
        Next
    End Sub

    <Fact>
    Public Sub Seciciler_evrak_no_ve_uretim_fis_tipini_alana_yazar()
        Giris()
        Using frm = Ac()
            ' There are four answers, one per picker in the loop's order. Slip type 3 is chosen
            ' for all three slip-type boxes.
            Using New Diyaloglar(Diyaloglar.Sec("5"), Diyaloglar.Sec("3"), Diyaloglar.Sec("3"), Diyaloglar.Sec("3"))
                For Each b In {frm.txtIsEmriTakipNo, frm.txtIsEmriAcmaFisTipi, frm.txtIsEmriKapamaFisTipi, frm.txtUretimEmirAcmaFisTipi}
                    Ortam.Dugme(b)
                Next
            End Using
            Assert.Equal({"5", "3", "3", "3"}, {frm.txtIsEmriTakipNo.Text, frm.txtIsEmriAcmaFisTipi.Text, frm.txtIsEmriKapamaFisTipi.Text, frm.txtUretimEmirAcmaFisTipi.Text})
            Ortam.Kapat(frm)
        End Using
    End Sub

    <Fact>
    Public Sub Kullanici_kaydi_ortak_satirlari_korur()
        Giris("KULL")
        Ortam.Ekle(Modul, "", 3, 1)
        Ortam.Ekle(Modul, "ADMIN", 1003, 7)
        Dim frm = Ac()
        frm.txtIsEmriKapamaFisTipi.Text = "4"
        Assert.Equal({Ortam.Kaydedilsin, Ortam.Kaydedildi}, Ortam.Kaydet(frm.btnKaydet))
        Ortam.Kapat(frm)
        ' KULL gets its own rows 1003 to 1005, with 1003 at 0 rather than ADMIN's 7. Shared key 3
        ' and ADMIN's row stay as seeded.
        Assert.Equal({"|3|1||0", "ADMIN|1003|7||0", "KULL|1003|0||0", "KULL|1004|4||0", "KULL|1005|0||0"}, Ortam.Satirlar(Modul))
    End Sub

    <Fact>
    Public Sub Kaydet_ters_donemle_yazmaz()
        Giris()
        Dim frm = Ac()
        frm.dtDonemBasi.EditValue = #2024-12-31#
        frm.dtDonemSonu.EditValue = #2024-01-01#
        ' A period start after its end stops the save with a message beginning "Dönem Başı
        ' Tarihi", and module 9 stays empty.
        Assert.StartsWith("Dönem Başı Tarihi", Ortam.Kaydet(frm.btnKaydet).Single)
        Assert.Empty(Ortam.Satirlar(Modul))
        Ortam.Kapat(frm)
    End Sub

End Class
