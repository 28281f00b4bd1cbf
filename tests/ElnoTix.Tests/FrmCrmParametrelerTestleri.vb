''' <summary>
''' Tests the CRM parameter form against module 10 rows. Rows are seeded with Ortam.Ekle, buttons
''' are pressed, and the stored rows are read back through Ortam.Satirlar as
''' "user|number|value|text|…" strings. Each test signs in first, because the signed-in user decides
''' whether the general tab is shown and whose rows a save touches. The single check box is backed
''' by shared parameter 1 (empty user code), which only an administrator loads and saves.
''' </summary>
Public Class FrmCrmParametrelerTestleri
    Private Const Modul = 10

    Private Shared Function Ac() As FrmCrmParametreler
        Return Ortam.Ac(Of FrmCrmParametreler)("CRM Parametreleri")
    End Function

    <Fact>
    Public Sub Acilis_ortak_satiri_yukler_genel_sekme_yalniz_yoneticiye()
        Ortam.Giris()
        Ortam.Ekle(Modul, "", 1, 1)
        Dim frm = Ac()
        Assert.True(frm.tabGenel.PageVisible) : Assert.True(frm.chkDepartmanAktiviteGor.Checked)
        Ortam.Kapat(frm)

        ' The seeded shared row is the same as above, but a non-administrator gets an unchecked
        ' box because shared general parameters are not applied while the general tab is hidden.
        Ortam.KullaniciGiris()
        Ortam.Ekle(Modul, "", 1, 1)
        frm = Ac()
        Assert.False(frm.tabGenel.PageVisible) : Assert.False(frm.chkDepartmanAktiviteGor.Checked)
        Ortam.Kapat(frm)
    End Sub

    <Fact>
    Public Sub Kaydet_satiri_yazar_ve_yeniden_acilinca_gosterir()
        Ortam.Giris()
        Ortam.Ekle(Modul, "ADMIN", 1, 0) : Ortam.Ekle(Modul, "BASKA", 1, 0)
        Dim frm = Ac()
        frm.chkDepartmanAktiviteGor.Checked = True
        Assert.Equal({Ortam.Kaydedilsin, Ortam.Kaydedildi}, Ortam.Kaydet(frm.btnKaydet))
        ' The save writes the box as shared row 1 with value 1. ADMIN's own row for number 1 is
        ' gone afterwards, and BASKA's row is left exactly as seeded.
        Assert.Equal({"|1|1||0", "BASKA|1|0||0"}, Ortam.Satirlar(Modul))
        Ortam.Kapat(frm)
        frm = Ac()
        Assert.True(frm.chkDepartmanAktiviteGor.Checked)
        Ortam.Kapat(frm)
    End Sub

    <Fact>
    Public Sub Varsayilan_onaylaninca_secili_sekmeyi_temizler()
        Ortam.Giris()
        Ortam.Ekle(Modul, "", 1, 1)
        Dim frm = Ac()
        frm.XtraTabControl1.SelectedTabPage = frm.tabKullaniciParametreleri
        ' With the user tab selected, the confirmed reset does not touch the general check box, so
        ' it is still checked afterwards.
        Ortam.Bas(frm.btnVarsayilan, Diyaloglar.Tamam)
        Assert.True(frm.chkDepartmanAktiviteGor.Checked)
        frm.XtraTabControl1.SelectedTabPage = frm.tabGenel
        ' Answers are used in order: the first click is cancelled and changes nothing, and the
        ' second is confirmed and clears the box.
        Using New Diyaloglar(Diyaloglar.Iptal, Diyaloglar.Tamam)
            frm.btnVarsayilan.PerformClick()
            Assert.True(frm.chkDepartmanAktiviteGor.Checked)
            frm.btnVarsayilan.PerformClick()
        End Using
        Assert.False(frm.chkDepartmanAktiviteGor.Checked)
        Ortam.Kapat(frm)
    End Sub

    <Fact>
    Public Sub Kapatirken_kaydedilmemis_degisiklik_sorar_Iptal_acik_tutar_Tamam_kapatir()
        Ortam.Giris()
        Ortam.Ekle(Modul, "", 1, 1)
        Dim frm = Ac()
        ' Nothing was changed, so closing shows no dialog and disposes the form at once.
        Assert.Empty(Ortam.Bas(frm.btnKapat)) : Assert.True(frm.IsDisposed)
        frm = Ac()
        frm.chkDepartmanAktiviteGor.Checked = False
        Using d As New Diyaloglar(Diyaloglar.Iptal, Diyaloglar.Tamam)
            frm.btnKapat.PerformClick()
            Assert.True(frm.Visible)
            frm.btnKapat.PerformClick()
            Assert.True(frm.IsDisposed)
            Assert.Equal(2, d.Metinler.Count)
            Assert.All(d.Metinler, Sub(m) Assert.StartsWith("Kaydedilmemiş Değişiklikler Var", m))
        End Using
    End Sub

    <Fact>
    Public Sub Yonetici_olmayanin_kaydi_ortak_satiri_korur()
        Ortam.KullaniciGiris()
        Ortam.Ekle(Modul, "", 1, 1) : Ortam.Ekle(Modul, "KULL", 1, 0)
        Dim frm = Ac()
        Assert.Equal({Ortam.Kaydedilsin, Ortam.Kaydedildi}, Ortam.Kaydet(frm.btnKaydet))
        ' Only the shared row remains: the non-administrator's KULL row is removed and shared
        ' value 1 is kept.
        Assert.Equal({"|1|1||0"}, Ortam.Satirlar(Modul))
        Ortam.Kapat(frm)
    End Sub

End Class
