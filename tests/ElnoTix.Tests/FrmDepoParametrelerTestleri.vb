''' <summary>
''' Tests the depot parameter form on module 11. Shared general rows (numbers 26–30, empty user)
''' load only for an administrator, while per-user rows 1001–1011 hold depot codes and options.
''' Giris reseeds depots D1 and D2 and the tracking numbers before each test, so depot and
''' tracking-number validation always meets known data. Each test opens the form, edits controls and
''' presses buttons with queued dialog answers. It then compares Ortam.Satirlar strings to prove
''' what was written or left alone.
''' </summary>
Public Class FrmDepoParametrelerTestleri
    Private Const Modul = 11

    ''' <summary>Signs in (a user other than ADMIN is no administrator), adds depots D1, D2 and tracking number 5.</summary>
    Private Shared Sub Giris(Optional kulKod As String = "ADMIN")
        ' ADMIN goes through Ortam.Giris, and any other code goes through Ortam.KullaniciGiris.
        ' The tests treat the latter as a non-administrator.
        If kulKod = "ADMIN" Then Ortam.Giris() Else Ortam.KullaniciGiris(kulKod)
        Ortam.Calistir("DELETE FROM ELNOTIX..DEPKART WHERE DEPKOD IN ('D1', 'D2')")
        Ortam.Calistir("INSERT INTO ELNOTIX..DEPKART (DEPKOD, DEPAD) VALUES ('D1', 'Ana'), ('D2', 'Kalite')")
        ' Tracking number 5 belongs to module 11 and 6 belongs to module 3, so 5 is valid for this
        ' form and 6 is not. The picker list and the rejection test both depend on this split.
        Ortam.Calistir("DELETE FROM ELNOTIX..EVRAKNO WHERE EVRNOMODUL IN (@p0, 3)", Modul)
        Ortam.Calistir("INSERT INTO ELNOTIX..EVRAKNO (EVRNOMODUL, EVRSIRANO, EVRNOACIKLAMA) VALUES (@p0, 5, 'Talep'), (3, 6, 'Stok')", Modul)
    End Sub

    Private Shared Function Ac() As FrmDepoParametreler
        Return Ortam.Ac(Of FrmDepoParametreler)("Depo Parametreleri")
    End Function

    <Fact>
    Public Sub Acilis_kullanici_ve_ortak_satirlari_yukler_genel_sekme_yalniz_yoneticiye()
        Giris()
        ' Shared 26 value 1 drives chkOtoBirimDonusum. Shared 27 value 5 fills the tracking number
        ' as the text "5". Shared 30 value 2 selects radio index 2.
        Ortam.Ekle(Modul, "", 26, 1) : Ortam.Ekle(Modul, "", 27, 5) : Ortam.Ekle(Modul, "", 30, 2)
        ' ADMIN's own rows are 1001 with D1, 1003 with value 1 (index 1 of rgAnaDepoBosOlabilir)
        ' and 1011 with D2. KULL's 1001 row must not reach ADMIN's form.
        Ortam.Ekle(Modul, "ADMIN", 1001, 0, "D1") : Ortam.Ekle(Modul, "ADMIN", 1003, 1) : Ortam.Ekle(Modul, "ADMIN", 1011, 0, "D2")
        Ortam.Ekle(Modul, "KULL", 1001, 0, "D2")
        Dim frm = Ac()
        Assert.True(frm.tabGenel.PageVisible)
        Assert.True(frm.chkOtoBirimDonusum.Checked)
        Assert.Equal("5", frm.txtDepoTalepTakipNo.Text)
        Assert.Equal(2, frm.RgAlisSiparisMiktarFarki.SelectedIndex)
        Assert.Equal({"D1", "D2"}, {frm.txtAnaDepoKodu.Text, frm.txtKaliteSartliKabulDepoKodu.Text})
        Assert.Equal(1, frm.rgAnaDepoBosOlabilir.SelectedIndex)
        Ortam.Kapat(frm)
        ' As KULL, shared 26 is not applied, and KULL's own 1001 row supplies D2.
        Giris("KULL")
        Ortam.Ekle(Modul, "", 26, 1) : Ortam.Ekle(Modul, "KULL", 1001, 0, "D2")
        frm = Ac()
        Assert.False(frm.tabGenel.PageVisible)
        Assert.False(frm.chkOtoBirimDonusum.Checked)
        Assert.Equal("D2", frm.txtAnaDepoKodu.Text)
        Ortam.Kapat(frm)
    End Sub

    <Fact>
    Public Sub Kaydet_satirlari_yazar_ve_yeniden_acilis_gosterir()
        Giris()
        Dim frm = Ac()
        frm.chkPartiKoduZorunlu.Checked = True
        frm.txtDepoTalepTakipNo.Text = "5"
        frm.RgAlisSiparisMiktarFarki.SelectedIndex = 1
        frm.txtAnaDepoKodu.Text = "D1"
        frm.rgKarsiDepoBosOlabilir.SelectedIndex = 1
        frm.txtKaliteRedDepoKodu.Text = "D2"
        Dim metinler = Ortam.Kaydet(frm.btnKaydet)
        Assert.Equal(2, metinler.Count)
        Assert.Contains("Başarıyla", metinler(1))
        Ortam.Kapat(frm)
        ' An administrator's save writes all five shared rows 26–30 and all eleven ADMIN rows
        ' 1001–1011, with 0 and empty text for fields not edited. For example, chkPartiKoduZorunlu
        ' becomes |29|1, rgKarsiDepoBosOlabilir index 1 becomes 1004 value 1, and D2 from
        ' txtKaliteRedDepoKodu lands in 1009.
        Assert.Equal({"|26|0||0", "|27|5||0", "|28|0||0", "|29|1||0", "|30|1||0",
                      "ADMIN|1001|0|D1|0", "ADMIN|1002|0||0", "ADMIN|1003|0||0", "ADMIN|1004|1||0", "ADMIN|1005|0||0", "ADMIN|1006|0||0",
                      "ADMIN|1007|0||0", "ADMIN|1008|0||0", "ADMIN|1009|0|D2|0", "ADMIN|1010|0||0", "ADMIN|1011|0||0"}, Ortam.Satirlar(Modul))
        frm = Ac()
        Assert.True(frm.chkPartiKoduZorunlu.Checked)
        Assert.Equal({"5", "D1", "D2"}, {frm.txtDepoTalepTakipNo.Text, frm.txtAnaDepoKodu.Text, frm.txtKaliteRedDepoKodu.Text})
        Assert.Equal({1, 1}, {frm.RgAlisSiparisMiktarFarki.SelectedIndex, frm.rgKarsiDepoBosOlabilir.SelectedIndex})
        Ortam.Kapat(frm)
    End Sub
    <Fact>
    Public Sub Varsayilan_onaydan_sonra_secili_sekmeyi_temizler()
        Giris()
        Ortam.Ekle(Modul, "", 26, 1) : Ortam.Ekle(Modul, "ADMIN", 1001, 0, "D1") : Ortam.Ekle(Modul, "ADMIN", 1004, 1)
        Dim frm = Ac()
        ' The user tab is selected, so the confirmed reset clears only user fields: depot codes
        ' become empty and radios return to index 0. Shared 26 keeps chkOtoBirimDonusum checked.
        frm.XtraTabControl1.SelectedTabPage = frm.tabKullanici
        Using New Diyaloglar(Diyaloglar.Iptal, Diyaloglar.Tamam)
            frm.btnVarsayilan.PerformClick()
            Assert.Equal("D1", frm.txtAnaDepoKodu.Text)
            frm.btnVarsayilan.PerformClick()
        End Using
        Assert.Equal({"", "0"}, {frm.txtAnaDepoKodu.Text, frm.rgKarsiDepoBosOlabilir.SelectedIndex.ToString})
        Assert.True(frm.chkOtoBirimDonusum.Checked)
        Ortam.Kapat(frm)
    End Sub

    <Fact>
    Public Sub Kapat_degisiklik_varsa_sorar_iptal_pencereyi_tutar_tamam_kapatir()
        Giris()
        Dim frm = Ac()
        frm.txtKaliteKabulDepoKodu.Text = "D2"
        Using d As New Diyaloglar(Diyaloglar.Iptal, Diyaloglar.Tamam)
            frm.btnKapat.PerformClick()
            Assert.True(frm.Visible)
            frm.btnKapat.PerformClick()
            ' Only invisibility is asserted after the confirmed close, so the test disposes the
            ' form itself.
            Assert.False(frm.Visible)
            Assert.Equal(2, d.Metinler.Count)
            Assert.Contains("Kaydedilmemiş", d.Metinler(0))
        End Using
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub Depo_ve_takip_no_secicileri_secilen_kodu_alana_yazar()
        Giris()
        Dim frm = Ac()
        Dim evraklar As New List(Of String)
        ' Answers are used in call order. Sec("D2") answers the depot picker, Listele captures the
        ' first tracking-number list, and Sec("5") answers the second.
        Using New Diyaloglar(Diyaloglar.Sec("D2"), Diyaloglar.Listele(evraklar), Diyaloglar.Sec("5"))
            Ortam.Dugme(frm.txtMalSartliKabulDepoKodu)
            Ortam.Dugme(frm.txtDepoTalepTakipNo)
            Ortam.Dugme(frm.txtDepoTalepTakipNo)
        End Using
        Assert.Equal("D2", frm.txtMalSartliKabulDepoKodu.Text)
        ' Only module 11's number 5 is offered, as "number|description", and module 3's number 6
        ' is left out.
        Assert.Equal({"5|Talep"}, evraklar)
        Assert.Equal("5", frm.txtDepoTalepTakipNo.Text)
        Ortam.Kapat(frm)
    End Sub

    <Fact>
    Public Sub Olmayan_depo_kodu_ya_da_takip_no_kaydi_durdurur_ve_hicbir_sey_yazmaz()
        Giris()
        Ortam.Ekle(Modul, "", 27, 5) : Ortam.Ekle(Modul, "ADMIN", 1001, 0, "D1")
        Dim frm = Ac()
        frm.txtKaliteRedDepoKodu.Text = "YOK"
        ' YOK is not in DEPKART, so the save stops with a single message once Tamam is answered.
        Assert.Equal({"Depo Kodu Bulunamadı : YOK"}, Ortam.Bas(frm.btnKaydet, Diyaloglar.Tamam))
        frm.txtKaliteRedDepoKodu.Text = ""
        frm.txtDepoTalepTakipNo.Text = "6"
        ' Number 6 exists only for module 3, so the form rejects it.
        Assert.Equal({"Geçersiz Alış Siparişi Takip No Girdiniz ..."}, Ortam.Bas(frm.btnKaydet, Diyaloglar.Tamam))
        ' Both failed saves left the two seeded rows unchanged, so validation finishes before any
        ' row is written.
        Assert.Equal({"|27|5||0", "ADMIN|1001|0|D1|0"}, Ortam.Satirlar(Modul))
        Ortam.Kapat(frm)
    End Sub

    <Fact>
    Public Sub Yonetici_olmayanin_kaydi_ortak_satirlari_korur()
        Giris("KULL")
        Ortam.Ekle(Modul, "", 26, 1) : Ortam.Ekle(Modul, "", 27, 5) : Ortam.Ekle(Modul, "KULL", 1005, 0, "D2")
        Dim frm = Ac()
        frm.txtAnaDepoKodu.Text = "D1"
        Assert.Equal(2, Ortam.Kaydet(frm.btnKaydet).Count)
        Ortam.Kapat(frm)
        ' The non-administrator writes only its eleven KULL rows, and shared 26 and 27 keep their
        ' seeded values. Row 1001 takes the edited D1, and 1005 keeps the D2 loaded from KULL's
        ' own row.
        Assert.Equal({"|26|1||0", "|27|5||0", "KULL|1001|0|D1|0", "KULL|1002|0||0", "KULL|1003|0||0", "KULL|1004|0||0", "KULL|1005|0|D2|0",
                      "KULL|1006|0||0", "KULL|1007|0||0", "KULL|1008|0||0", "KULL|1009|0||0", "KULL|1010|0||0", "KULL|1011|0||0"}, Ortam.Satirlar(Modul))
    End Sub
End Class
