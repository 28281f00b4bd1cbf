Public Class FrmYerlesimTeklifParametrelerTestleri
    ''' <summary>
    ''' The OZKOD statements in Giris use the literal 12 instead of this constant, so the two must
    ''' change together.
    ''' </summary>
    Private Const Modul = 12

    Private Shared Function Ac() As FrmYerlesimTeklifParametreler
        ' Ortam.Ac finds the screen by IndexOf on the main menu's list, so this caption must match
        ' a list entry exactly.
        Return Ortam.Ac(Of FrmYerlesimTeklifParametreler)("Yerleşim Teklif Parametreleri")
    End Function

    ''' <summary>Lays the codes the pickers list and signs the user in (KULL: a non-administrator).</summary>
    Private Shared Sub Giris(Optional kulKod As String = "ADMIN")
        Ortam.Giris()
        Ortam.Kullanici()
        Ortam.Calistir("DELETE FROM ELNOTIX..OZKOD WHERE OZKODMODUL=12")
        ' Field numbers 1 and 3 give the pickers the values Y1 and Y3; the picker test chooses Y3
        ' for txtFisOzelKod3.
        Ortam.Calistir("INSERT INTO ELNOTIX..OZKOD (OZKODMODUL, OZKODALANNO, OZKOD) VALUES (12, 1, @p0), (12, 3, @p1)", "Y1", "Y3")
        Ortam.Calistir("DELETE FROM ELNOTIX..TEVKIFAT WHERE TEVKOD IN (@p0, @p1)", "T1", "T2")
        ' T1 and T2 differ only in TEVTIP, and the picker test expects only T1 to be listed.
        Ortam.Calistir("INSERT INTO ELNOTIX..TEVKIFAT (TEVKOD, TEVTIP, TEVAD) VALUES (@p0, 1, @p0), (@p1, 2, @p1)", "T1", "T2")
        ' Sign-in runs last, after Ortam.Kullanici has laid the KULL row, so a later
        ' Oturum("KULL") succeeds.
        Ortam.Oturum(kulKod)
    End Sub

    <Fact>
    Public Sub Acilis_kullanicinin_ve_ortak_satirlari_yukler_genel_sekme_yalniz_yoneticiye()
        Giris()
        ' Rows with an empty user code are shared, while topics from 1001 up belong to one user,
        ' as the saved rows below show.
        Ortam.Ekle(Modul, "", 2, 1)
        Ortam.Ekle(Modul, "", 7, 0, dbl:=150)
        Ortam.Ekle(Modul, "", 10, 0, "T1")
        Ortam.Ekle(Modul, "ADMIN", 1002, 0, "Y2")
        Ortam.Ekle(Modul, "KULL", 1001, 0, "kull")
        Using frm = Ac()
            Assert.True(frm.tabGenel.PageVisible)
            Assert.True(frm.chkFisOzelKod2Zorunlu.Checked)
            Assert.Equal(150D, frm.txtlazerfiyat.EditValue)
            Assert.Equal({"T1", "Y2", ""}, {frm.txtTevfikatKod.Text, frm.txtFisOzelKod2.Text, frm.txtFisOzelKod1.Text})
        End Using
        ' The tables are unchanged, yet the non-administrator sees none of the shared values
        ' (hidden tab, 0 price, no code) and only its own 1001 row.
        Ortam.Oturum("KULL")
        Using frm = Ac()
            Assert.False(frm.tabGenel.PageVisible)
            Assert.False(frm.chkFisOzelKod2Zorunlu.Checked)
            Assert.Equal(0D, frm.txtlazerfiyat.EditValue)
            Assert.Equal({"", "", "kull"}, {frm.txtTevfikatKod.Text, frm.txtFisOzelKod2.Text, frm.txtFisOzelKod1.Text})
        End Using
    End Sub

    <Fact>
    Public Sub Kaydet_ekranin_satirlarini_yazar_ve_yeniden_acilista_gosterir()
        Giris()
        Dim frm = Ac()
        frm.chkFisOzelKod3Zorunlu.Checked = True
        frm.chkFisOzelKod1Giris.Checked = True
        frm.txtlazerfiyat.EditValue = 100
        frm.txtBukumFiyat.EditValue = 200
        frm.txtFirefiyat.EditValue = 300
        frm.txtOksijenFiyat.EditValue = 400
        frm.txtTevfikatKod.Text = "T1"
        frm.txtFisOzelKod1.Text = "Y1"
        Assert.Equal({Ortam.Kaydedilsin, Ortam.Kaydedildi}, Ortam.Kaydet(frm.btnKaydet))
        Ortam.Kapat(frm)
        ' Trace: checkboxes give |3|1 and |4|1, the prices go to SABITDBL of topics 7, 8, 9 and
        ' 11, T1 goes to topic 10, and Y1 goes to ADMIN's 1001.
        Assert.Equal({"|1|0||0", "|2|0||0", "|3|1||0", "|4|1||0", "|5|0||0", "|6|0||0", "|7|0||100", "|8|0||200", "|9|0||300", "|10|0|T1|0", "|11|0||400",
                      "ADMIN|1001|0|Y1|0", "ADMIN|1002|0||0", "ADMIN|1003|0||0"}, Ortam.Satirlar(Modul))
        Using yeni = Ac()
            Assert.True(yeni.chkFisOzelKod3Zorunlu.Checked AndAlso yeni.chkFisOzelKod1Giris.Checked)
            Assert.False(yeni.chkFisOzelKod1Zorunlu.Checked)
            Assert.Equal({100D, 200D, 300D, 400D}, {yeni.txtlazerfiyat.EditValue, yeni.txtBukumFiyat.EditValue, yeni.txtFirefiyat.EditValue, yeni.txtOksijenFiyat.EditValue})
            Assert.Equal({"T1", "Y1"}, {yeni.txtTevfikatKod.Text, yeni.txtFisOzelKod1.Text})
        End Using
    End Sub

    <Fact>
    Public Sub Varsayilan_onaydan_sonra_secili_sekmeyi_temizler()
        Giris()
        Dim frm = Ac()
        frm.chkFisOzelKod1Giris.Checked = True
        frm.txtFirefiyat.EditValue = 300
        frm.txtFisOzelKod1.Text = "Y1"
        ' Cancelling keeps the edits. OK resets only the selected tab, which is the general tab at
        ' first, so Y1 on the user tab survives.
        Ortam.Bas(frm.btnVarsayilan, Diyaloglar.Iptal)
        Assert.True(frm.chkFisOzelKod1Giris.Checked)
        Ortam.Bas(frm.btnVarsayilan, Diyaloglar.Tamam)
        Assert.False(frm.chkFisOzelKod1Giris.Checked)
        Assert.Equal(0D, frm.txtFirefiyat.EditValue)
        Assert.Equal("Y1", frm.txtFisOzelKod1.Text)
        frm.XtraTabControl1.SelectedTabPage = frm.tabKullaniciParametreleri
        Ortam.Bas(frm.btnVarsayilan, Diyaloglar.Tamam)
        Assert.Equal("", frm.txtFisOzelKod1.Text)
        Ortam.Kapat(frm)
    End Sub

    <Fact>
    Public Sub Kapat_degisiklik_varsa_sorar_iptal_pencereyi_tutar_tamam_kapatir()
        Giris()
        Dim frm = Ac()
        ' With no edits, closing asks nothing, so no text is collected and the form is disposed.
        Assert.Empty(Ortam.Bas(frm.btnKapat))
        Assert.True(frm.IsDisposed)
        Dim degisiklikler As Action(Of FrmYerlesimTeklifParametreler)() = {
            Sub(f) f.txtFisOzelKod1.Text = "x", Sub(f) f.chkFisOzelKod2Giris.Checked = True, Sub(f) f.txtOksijenFiyat.EditValue = 5, Sub(f) f.txtTevfikatKod.Text = "T1"}
        For Each degistir In degisiklikler
            frm = Ac()
            degistir(frm)
            ' Each edit touches a different tab or kind of control, and every one must raise the
            ' unsaved-changes question.
            Assert.StartsWith("Kaydedilmemiş", Ortam.Bas(frm.btnKapat, Diyaloglar.Iptal).Single)
            Assert.True(frm.Visible)
            Ortam.Bas(frm.btnKapat, Diyaloglar.Tamam)
            Assert.True(frm.IsDisposed)
        Next
    End Sub

    <Fact>
    Public Sub Seciciler_ozel_kod_ve_tevkifat_kodunu_alana_yazar()
        Giris()
        Using frm = Ac()
            ' The answers are used in order, so the first picker gets Y3 and the second gets T1.
            Using New Diyaloglar(Diyaloglar.Sec("Y3"), Diyaloglar.Sec("T1"))
                Ortam.Dugme(frm.txtFisOzelKod3)
                Ortam.Dugme(frm.txtTevfikatKod)
            End Using
            Assert.Equal({"Y3", "T1"}, {frm.txtFisOzelKod3.Text, frm.txtTevfikatKod.Text})
            Dim liste As New List(Of String)
            Using New Diyaloglar(Diyaloglar.Listele(liste))
                Ortam.Dugme(frm.txtTevfikatKod)
            End Using
            ' Listele joins a row's cells with "|". T1 was seeded with TEVAD equal to its code,
            ' hence "T1|T1".
            Assert.Equal({"T1|T1"}, liste)
            Ortam.Kapat(frm)
        End Using
    End Sub

    <Fact>
    Public Sub Kullanici_kaydi_ortak_satirlari_korur()
        Giris("KULL")
        Ortam.Ekle(Modul, "", 1, 1)
        Ortam.Ekle(Modul, "ADMIN", 1001, 0, "Y1")
        Dim frm = Ac()
        frm.txtFisOzelKod2.Text = "K2"
        Assert.Equal({Ortam.Kaydedilsin, Ortam.Kaydedildi}, Ortam.Kaydet(frm.btnKaydet))
        Ortam.Kapat(frm)
        ' The shared topic 1 row and ADMIN's row are left as they were, and KULL gets its own rows
        ' 1001 to 1003.
        Assert.Equal({"|1|1||0", "ADMIN|1001|0|Y1|0", "KULL|1001|0||0", "KULL|1002|0|K2|0", "KULL|1003|0||0"}, Ortam.Satirlar(Modul))
    End Sub

End Class
