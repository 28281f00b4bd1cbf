Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSiparisParametreler
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tabKullanici As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabGenel As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtAlisSipNoTakip As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSatisSipNoTakip As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSatisFisTipi As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents txtFisOzelKod3 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents txtFisOzelKod2 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents txtFisOzelKod1 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents txtAlisFisTipi As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtFisAciklama3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtFisAciklama2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtFisAciklama1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSatisDefaultCari As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents txtAlisDefaultCari As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents SeparatorControl1 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents SeparatorControl2 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents chcSatisSiparisBedelsiz As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chcAlisSiparisBedelsizGiris As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chcSatisSiparisMiktarsiz As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chcAlisSiparisMiktarsiz As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents RgbDonemSonrasiIslem As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents RgbDonemOncesiIslem As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents dtDonemBasi As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dtDonemSonu As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkSatisSiparisTerminTarihi As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkAlisSiparisTerminTarihi As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents btnKaydet As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVarsayılan As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnKapat As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents SeparatorControl4 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents chkFisOzelKod3Zorunlu As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkFisOzelKod1Zorunlu As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkFisOzelKod2Zorunlu As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents SeparatorControl3 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents chkIhracKayitliZorunlu As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents rbgIhracKayitli As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents SeparatorControl5 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents chkPlasiyerKoduZorunlu As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents SeparatorControl6 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPlasiyerKodu As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents SeparatorControl7 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents chkFisOzelKod3Giris As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkFisOzelKod2Giris As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkFisOzelKod1Giris As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents RbgSatisEvrakKontrol As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents RbgAlisEvrakKontrol As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents chcAlisSiparisFinans As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chcSatisSiparisFinans As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chcSatisSiparisPartiGiris As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chcSatisSiparisOdemePlaniZorunlu As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chcNumuneOnayiZorunlu As DevExpress.XtraEditors.CheckEdit

End Class
