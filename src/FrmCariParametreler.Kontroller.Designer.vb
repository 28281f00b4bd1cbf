Partial Class FrmCariParametreler
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
        Friend WithEvents tabGenel As DevExpress.XtraTab.XtraTabPage
        Friend WithEvents chkFisOzelKod3Zorunlu As DevExpress.XtraEditors.CheckEdit
        Friend WithEvents chkFisOzelKod1Zorunlu As DevExpress.XtraEditors.CheckEdit
        Friend WithEvents chkFisOzelKod2Zorunlu As DevExpress.XtraEditors.CheckEdit
        Friend WithEvents RgbDonemSonrasiIslem As DevExpress.XtraEditors.RadioGroup
        Friend WithEvents RgbDonemOncesiIslem As DevExpress.XtraEditors.RadioGroup
        Friend WithEvents dtDonemBasi As DevExpress.XtraEditors.DateEdit
        Friend WithEvents dtDonemSonu As DevExpress.XtraEditors.DateEdit
        Friend WithEvents tabKullaniciParametreleri As DevExpress.XtraTab.XtraTabPage
        Friend WithEvents txtFisOzelKod3 As DevExpress.XtraEditors.ButtonEdit
        Friend WithEvents txtFisOzelKod2 As DevExpress.XtraEditors.ButtonEdit
        Friend WithEvents txtFisOzelKod1 As DevExpress.XtraEditors.ButtonEdit
        Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
        Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
        Friend WithEvents btnKaydet As DevExpress.XtraBars.BarButtonItem
        Friend WithEvents btnVarsayilan As DevExpress.XtraBars.BarButtonItem
        Friend WithEvents btnKapat As DevExpress.XtraBars.BarButtonItem
        Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
        Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
        Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
        Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents txtFisAciklama3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtFisAciklama2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtFisAciklama1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chkOdemeSekliZorunlu As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkKartVergiZorunlu As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkOdemeGunuZorunlu As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkYetkiliZorunlu As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkAdresZorunlu As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkIlZorunlu As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkIlceZorunlu As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkUlkeZorunlu As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkEpostaZorunlu As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkBolgeKoduZorunlu As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkSektorKoduZorunlu As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkKartOzelKod5Zorunlu As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkKartOzelKod4Zorunlu As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkKartOzelKod3Zorunlu As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkKartOzelKod1Zorunlu As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkKartOzelKod2Zorunlu As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkTeslimatSekliZorunlu As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkFisAciklama3Zorunlu As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkFisAciklama1Zorunlu As DevExpress.XtraEditors.CheckEdit
End Class
