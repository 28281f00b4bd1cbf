''' <summary>
''' Drives the Banka Parametreleri screen against the module 1 rows of TSABITLER. Each test signs in
''' through Ortam, seeds rows with Ortam.Ekle, opens the form by its menu title through Ac, and acts
''' on its controls and buttons. It then checks the controls, or the rows read back with
''' Ortam.Satirlar. A Diyaloglar scope answers dialogs in the order given, and its Metinler keeps
''' the texts shown. The calendar test instead clicks real screen points with xdotool inside a
''' WinForms message loop, and GunSec finds each day cell on a scratch MonthCalendar.
''' </summary>
Public Class FrmBankaParametrelerTestleri
    Private Const Modul = 1

    Private Shared Function Ac() As FrmBankaParametreler
        Return Ortam.Ac(Of FrmBankaParametreler)("Banka Parametreleri")
    End Function

    <Fact>
    Public Sub Acilis_kullanicinin_ve_ortak_satirlari_yukler_genel_sekme_yalniz_yoneticiye()
        Ortam.Giris()
        ' Shared rows have an empty user code. Topic 1 carries the period start date, topic 14
        ' with value 2 selects the third after-period option, and topic 33 with value 1 ticks
        ' chkFisOzelKod2Zorunlu.
        Ortam.Ekle(Modul, "", 1, 0, tarih:=#1/1/2024#) : Ortam.Ekle(Modul, "", 14, 2) : Ortam.Ekle(Modul, "", 33, 1)
        ' BASKA's topic 1014 row must not reach ADMIN's form, which is why txtFisOzelKod2 is
        ' expected empty.
        Ortam.Ekle(Modul, "ADMIN", 1013, 0, "OK1") : Ortam.Ekle(Modul, "ADMIN", 1012, 0, "Açıklama 3") : Ortam.Ekle(Modul, "BASKA", 1014, 0, "X")
        Dim frm = Ac()
        Assert.True(frm.tabGenel.PageVisible)
        ' No topic 2 row was seeded, so the period end stays Nothing rather than getting a default
        ' date.
        Assert.Equal(#1/1/2024#, frm.dtDonemBasi.EditValue) : Assert.Null(frm.dtDonemSonu.EditValue)
        Assert.Equal(2, frm.RgbDonemSonrasiIslem.SelectedIndex) : Assert.True(frm.chkFisOzelKod2Zorunlu.Checked)
        Assert.Equal({"OK1", "", "Açıklama 3"}, {frm.txtFisOzelKod1.Text, frm.txtFisOzelKod2.Text, frm.txtFisAciklama3.Text})
        Ortam.Kapat(frm)

        ' For a non-administrator the Genel tab is hidden and even the seeded shared start date is
        ' not loaded; only KULL's own topic 1013 is.
        Ortam.KullaniciGiris()
        Ortam.Ekle(Modul, "", 1, 0, tarih:=#1/1/2024#) : Ortam.Ekle(Modul, "KULL", 1013, 0, "OK2")
        frm = Ac()
        Assert.False(frm.tabGenel.PageVisible)
        Assert.Null(frm.dtDonemBasi.EditValue) : Assert.Equal("OK2", frm.txtFisOzelKod1.Text)
        Ortam.Kapat(frm)
    End Sub

    <Fact>
    Public Sub Kaydet_satirlari_yazar_ve_yeniden_acilinca_gosterir()
        Ortam.Giris()
        Ortam.Ekle(Modul, "BASKA", 1013, 0, "X")
        Dim frm = Ac()
        frm.dtDonemBasi.EditValue = #1/1/2024# : frm.dtDonemSonu.EditValue = #12/31/2024#
        frm.RgbDonemOncesiIslem.SelectedIndex = 1 : frm.RgbDonemSonrasiIslem.SelectedIndex = 2
        frm.chkFisOzelKod2Zorunlu.Checked = True
        frm.txtFisOzelKod1.Text = "OK1" : frm.txtFisAciklama3.Text = "Açk3"
        ' Saving first asks and then confirms, so the returned texts come in that order.
        Assert.Equal({Ortam.Kaydedilsin, Ortam.Kaydedildi}, Ortam.Kaydet(frm.btnKaydet))
        ' Rows read back as user, topic, integer, text and a last field. The shared topics 1, 2,
        ' 13, 14 and 32 to 34 come first: 13=1 and 14=2 are the chosen options, and 33=1 is the
        ' ticked check. ADMIN's topics 1010 to 1015 follow, with 1013 holding OK1 and 1012 holding
        ' Açk3. BASKA's row stays as it was seeded.
        Assert.Equal({"|1|0||0", "|2|0||0", "|13|1||0", "|14|2||0", "|32|0||0", "|33|1||0", "|34|0||0",
                      "ADMIN|1010|0||0", "ADMIN|1011|0||0", "ADMIN|1012|0|Açk3|0", "ADMIN|1013|0|OK1|0", "ADMIN|1014|0||0", "ADMIN|1015|0||0",
                      "BASKA|1013|0|X|0"}, Ortam.Satirlar(Modul))
        Ortam.Kapat(frm)

        frm = Ac()
        Assert.Equal({#1/1/2024#, #12/31/2024#}, {frm.dtDonemBasi.EditValue, frm.dtDonemSonu.EditValue})
        Assert.Equal({1, 2}, {frm.RgbDonemOncesiIslem.SelectedIndex, frm.RgbDonemSonrasiIslem.SelectedIndex})
        Assert.Equal({False, True, False}, {frm.chkFisOzelKod1Zorunlu.Checked, frm.chkFisOzelKod2Zorunlu.Checked, frm.chkFisOzelKod3Zorunlu.Checked})
        Assert.Equal({"OK1", "Açk3"}, {frm.txtFisOzelKod1.Text, frm.txtFisAciklama3.Text})
        Ortam.Kapat(frm)
    End Sub

    <Fact>
    Public Sub Takvimden_iki_kutuya_sirayla_ve_yeniden_gun_secilir_Kaydet_tarihleri_yazar()
        Ortam.Giris()
        Dim frm = Ac()
        ' GunSec lays out the calendar from each box's current value, so both boxes need a date in
        ' the target month before their popups open.
        frm.dtDonemBasi.EditValue = #1/1/2024# : frm.dtDonemSonu.EditValue = #3/1/2024#
        Dim metinler As New List(Of String)
        Dim dongu As New ApplicationContext
        ' The steps run one per tick. Reopening each calendar after a day is picked checks that a
        ' second choice is taken, and the last step ends the loop so that Application.Run returns.
        Dim adimlar As New Queue(Of Action)({
            Sub() TakvimAc(frm.dtDonemBasi), Sub() GunSec(frm.dtDonemBasi, #1/17/2024#),
            Sub() TakvimAc(frm.dtDonemSonu), Sub() GunSec(frm.dtDonemSonu, #3/20/2024#),
            Sub() TakvimAc(frm.dtDonemBasi), Sub() GunSec(frm.dtDonemBasi, #1/10/2024#),
            Sub() TakvimAc(frm.dtDonemSonu), Sub() GunSec(frm.dtDonemSonu, #3/27/2024#),
            Sub() metinler.AddRange(Ortam.Kaydet(frm.btnKaydet)),
            Sub() dongu.ExitThread()})
        ' The clicks reach the screen through a WinForms message loop, as a user's do.
        Using zamanlayici As New Timer With {.Interval = 400}
            AddHandler zamanlayici.Tick,
                Sub()
                    ' Stopping the timer before the step and restarting it only afterwards gives
                    ' each click the full interval to be handled. After ExitThread the queue is
                    ' empty, so the timer is not restarted.
                    zamanlayici.Stop()
                    adimlar.Dequeue()()
                    If adimlar.Count > 0 Then zamanlayici.Start()
                End Sub
            zamanlayici.Start()
            ' Blocks until the last step calls ExitThread; the popups and the clicks are handled
            ' by this loop.
            Application.Run(dongu)
        End Using
        Assert.Equal({#1/10/2024#, #3/27/2024#}, {frm.dtDonemBasi.EditValue, frm.dtDonemSonu.EditValue})
        Assert.Equal({Ortam.Kaydedilsin, Ortam.Kaydedildi}, metinler)
        ' The row strings carry no dates, so SABITDATE is read directly; ORDER BY puts topic 1
        ' (start) before topic 2 (end).
        Dim t = Ortam.Tablo("SELECT SABITDATE FROM ELNOTIX..TSABITLER WHERE SABITMODUL=@p0 AND SABITKONU IN (1, 2) ORDER BY SABITKONU", Modul)
        Assert.Equal({#1/10/2024#, #3/27/2024#}, t.Rows.Cast(Of DataRow).Select(Function(r) CDate(r(0))))
        Ortam.Kapat(frm)
    End Sub

    ''' <summary>Clicks with the X server's mouse (xdotool), as a user does, at this point of the control.</summary>
    Private Shared Sub Tikla(kontrol As Control, x As Integer, y As Integer)
        Dim p = kontrol.PointToScreen(New Drawing.Point(x, y))
        ' Waiting for exit means the click has been sent before the step returns and the next tick
        ' is scheduled.
        Diagnostics.Process.Start("xdotool", String.Format("mousemove {0} {1} click 1", p.X, p.Y)).WaitForExit()
    End Sub

    ''' <summary>Clicks the box's calendar button (▼).</summary>
    Private Shared Sub TakvimAc(kutu As DevExpress.XtraEditors.DateEdit)
        ' Eleven pixels in from the right edge, at half height, lands on the drop-down button.
        Tikla(kutu, kutu.Width - 11, kutu.Height \ 2)
    End Sub

    ''' <summary>Clicks the day in the calendar that the box's button opened.</summary>
    Private Shared Sub GunSec(kutu As DevExpress.XtraEditors.DateEdit, gun As Date)
        Using takvim As New MonthCalendar With {.Font = Drawing.SystemFonts.MenuFont} ' lays its days out as the box's calendar in its popup, on the box's month
            ' The box's value puts the scratch calendar on the popup's month, so the wanted day
            ' must lie in that month.
            takvim.SetDate(CDate(kutu.EditValue))
            ' Every pixel is hit-tested and those on the wanted day's cell are kept. Averaging
            ' them gives the cell centre: a cell spanning x 40 to 60 yields 50.
            Dim noktalar = (From x In Enumerable.Range(0, takvim.Width) From y In Enumerable.Range(0, takvim.Height)
                            Let h = takvim.HitTest(x, y) Where h.HitArea = MonthCalendar.HitArea.Date AndAlso h.Time = gun).ToList
            ' Adding the box height treats the popup as opening directly below the box, with left
            ' edges aligned.
            Tikla(kutu, CInt(noktalar.Average(Function(n) n.x)), kutu.Height + CInt(noktalar.Average(Function(n) n.y)))
        End Using
    End Sub

    <Fact>
    Public Sub Varsayilan_onaylaninca_secili_sekmeyi_temizler()
        Ortam.Giris()
        Dim frm = Ac()
        frm.dtDonemBasi.EditValue = #1/1/2024# : frm.RgbDonemOncesiIslem.SelectedIndex = 2 : frm.chkFisOzelKod1Zorunlu.Checked = True
        frm.txtFisOzelKod1.Text = "OK1" : frm.txtFisAciklama1.Text = "A"
        frm.XtraTabControl1.SelectedTabPage = frm.tabKullaniciParametreleri
        ' Iptal answers the first confirmation, so nothing changes. Tamam answers the second,
        ' which clears only the selected user tab and leaves the Genel date.
        Using New Diyaloglar(Diyaloglar.Iptal, Diyaloglar.Tamam)
            frm.btnVarsayilan.PerformClick()
            Assert.Equal("OK1", frm.txtFisOzelKod1.Text)
            frm.btnVarsayilan.PerformClick()
        End Using
        Assert.Equal({"", ""}, {frm.txtFisOzelKod1.Text, frm.txtFisAciklama1.Text})
        Assert.Equal(#1/1/2024#, frm.dtDonemBasi.EditValue)

        frm.XtraTabControl1.SelectedTabPage = frm.tabGenel
        ' With Genel selected, the same confirmation resets the start date to Nothing, the option
        ' to its first entry and the check to off.
        Ortam.Bas(frm.btnVarsayilan, Diyaloglar.Tamam)
        Assert.Null(frm.dtDonemBasi.EditValue) : Assert.Equal(0, frm.RgbDonemOncesiIslem.SelectedIndex) : Assert.False(frm.chkFisOzelKod1Zorunlu.Checked)
        Ortam.Kapat(frm)
    End Sub

    <Fact>
    Public Sub Kapatirken_kaydedilmemis_degisiklik_sorar_Iptal_acik_tutar_Tamam_kapatir()
        Ortam.Giris()
        Ortam.Ekle(Modul, "ADMIN", 1013, 0, "OK1")
        Dim frm = Ac()
        frm.txtFisAciklama1.Text = "A"
        ' Iptal on the unsaved-changes prompt keeps the form open, and Tamam on the second prompt
        ' closes and disposes it.
        Using d As New Diyaloglar(Diyaloglar.Iptal, Diyaloglar.Tamam)
            frm.btnKapat.PerformClick()
            Assert.True(frm.Visible)
            frm.btnKapat.PerformClick()
            Assert.True(frm.IsDisposed)
            Assert.Equal(2, d.Metinler.Count)
            Assert.All(d.Metinler, Sub(m) Assert.StartsWith("Kaydedilmemiş Değişiklikler Var", m))
        End Using
        frm = Ac()
        ' An untouched form closes with no dialog, so Bas returns no texts.
        Assert.Empty(Ortam.Bas(frm.btnKapat)) : Assert.True(frm.IsDisposed)
    End Sub

    <Fact>
    Public Sub Ozel_kod_secici_alanin_kodlarini_listeler_ve_secileni_yazar()
        Ortam.Giris()
        ' AND binds tighter than OR, so this removes module 1 fields 6 and 7 plus every BK7 row
        ' before the inserts.
        Ortam.Calistir("DELETE FROM ELNOTIX..OZKOD WHERE OZKODMODUL=1 AND OZKODALANNO IN (6, 7) OR OZKOD='BK7'")
        Ortam.Calistir("INSERT INTO ELNOTIX..OZKOD (OZKODMODUL, OZKODALANNO, OZKOD, OZKODACIKLAMA) VALUES (1, 7, 'B7', 'Banka 7'), (1, 6, 'B6', 'Banka 6'), (4, 7, 'BK7', 'Kasa 7')")
        Dim frm = Ac()
        Dim liste As New List(Of String)
        ' The answers are used in order: the first press records the offered rows into liste, and
        ' the second picks B7. Only B7 is expected, so the picker filters by both module 1 and the
        ' box's field.
        Using d As New Diyaloglar(Diyaloglar.Listele(liste), Diyaloglar.Sec("B7"))
            Ortam.Dugme(frm.txtFisOzelKod2)
            Ortam.Dugme(frm.txtFisOzelKod2)
            Assert.DoesNotContain(d.Metinler, Function(m) m.StartsWith("Hata"))
        End Using
        Assert.Equal({"B7|Banka 7"}, liste)
        Assert.Equal("B7", frm.txtFisOzelKod2.Text)
        Ortam.Kapat(frm)
    End Sub

    <Fact>
    Public Sub Donem_basi_sonundan_ileriyse_kaydetmez_sonu_bos_donem_kaydedilir()
        Ortam.Giris()
        Dim frm = Ac()
        ' A start after the end must stop the save with only the reversed-period message, and no
        ' rows may be written.
        frm.dtDonemBasi.EditValue = #2/1/2024# : frm.dtDonemSonu.EditValue = #1/1/2024#
        Assert.Equal({Ortam.TersDonem}, Ortam.Kaydet(frm.btnKaydet))
        Assert.Empty(Ortam.Satirlar(Modul))
        ' An empty end is accepted, so a period with no end saves and topic 1 keeps the start.
        frm.dtDonemSonu.EditValue = ""
        Assert.Equal({Ortam.Kaydedilsin, Ortam.Kaydedildi}, Ortam.Kaydet(frm.btnKaydet))
        Dim t = Ortam.Tablo("SELECT SABITDATE FROM ELNOTIX..TSABITLER WHERE SABITMODUL=@p0 AND SABITKONU=1", Modul)
        Assert.Equal(#2/1/2024#, CDate(t.Rows(0)(0)))
        Ortam.Kapat(frm)
    End Sub

    <Fact>
    Public Sub Yonetici_olmayanin_kaydi_ortak_satirlari_korur()
        Ortam.KullaniciGiris()
        ' A non-administrator's save must leave shared topics 1 and 32 as they were seeded and
        ' rewrite only KULL's six topics, with 1010 now set to Yeni.
        Ortam.Ekle(Modul, "", 1, 0, tarih:=#1/1/2024#) : Ortam.Ekle(Modul, "", 32, 1) : Ortam.Ekle(Modul, "KULL", 1010, 0, "Eski")
        Dim frm = Ac()
        frm.txtFisAciklama1.Text = "Yeni"
        Assert.Equal({Ortam.Kaydedilsin, Ortam.Kaydedildi}, Ortam.Kaydet(frm.btnKaydet))
        Assert.Equal({"|1|0||0", "|32|1||0", "KULL|1010|0|Yeni|0", "KULL|1011|0||0", "KULL|1012|0||0",
                      "KULL|1013|0||0", "KULL|1014|0||0", "KULL|1015|0||0"}, Ortam.Satirlar(Modul))
        Ortam.Kapat(frm)
    End Sub

End Class
