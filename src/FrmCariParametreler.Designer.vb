Partial Class FrmCariParametreler
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmCariParametreler))
        Dim ColumnDefinition1 As DevExpress.XtraLayout.ColumnDefinition = New DevExpress.XtraLayout.ColumnDefinition()
        Dim ColumnDefinition2 As DevExpress.XtraLayout.ColumnDefinition = New DevExpress.XtraLayout.ColumnDefinition()
        Dim RowDefinition1 As DevExpress.XtraLayout.RowDefinition = New DevExpress.XtraLayout.RowDefinition()
        Dim RowDefinition2 As DevExpress.XtraLayout.RowDefinition = New DevExpress.XtraLayout.RowDefinition()
        Dim RowDefinition3 As DevExpress.XtraLayout.RowDefinition = New DevExpress.XtraLayout.RowDefinition()
        Dim ColumnDefinition3 As DevExpress.XtraLayout.ColumnDefinition = New DevExpress.XtraLayout.ColumnDefinition()
        Dim ColumnDefinition4 As DevExpress.XtraLayout.ColumnDefinition = New DevExpress.XtraLayout.ColumnDefinition()
        Dim RowDefinition4 As DevExpress.XtraLayout.RowDefinition = New DevExpress.XtraLayout.RowDefinition()
        Dim RowDefinition5 As DevExpress.XtraLayout.RowDefinition = New DevExpress.XtraLayout.RowDefinition()
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions2 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject5 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject6 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject7 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject8 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim ColumnDefinition5 As DevExpress.XtraLayout.ColumnDefinition = New DevExpress.XtraLayout.ColumnDefinition()
        Dim ColumnDefinition6 As DevExpress.XtraLayout.ColumnDefinition = New DevExpress.XtraLayout.ColumnDefinition()
        Dim RowDefinition6 As DevExpress.XtraLayout.RowDefinition = New DevExpress.XtraLayout.RowDefinition()
        Dim RowDefinition7 As DevExpress.XtraLayout.RowDefinition = New DevExpress.XtraLayout.RowDefinition()
        Dim RowDefinition8 As DevExpress.XtraLayout.RowDefinition = New DevExpress.XtraLayout.RowDefinition()
        Dim RowDefinition9 As DevExpress.XtraLayout.RowDefinition = New DevExpress.XtraLayout.RowDefinition()
        Dim RowDefinition10 As DevExpress.XtraLayout.RowDefinition = New DevExpress.XtraLayout.RowDefinition()
        Dim RowDefinition11 As DevExpress.XtraLayout.RowDefinition = New DevExpress.XtraLayout.RowDefinition()
        Dim RowDefinition12 As DevExpress.XtraLayout.RowDefinition = New DevExpress.XtraLayout.RowDefinition()
        Dim ColumnDefinition7 As DevExpress.XtraLayout.ColumnDefinition = New DevExpress.XtraLayout.ColumnDefinition()
        Dim ColumnDefinition8 As DevExpress.XtraLayout.ColumnDefinition = New DevExpress.XtraLayout.ColumnDefinition()
        Dim RowDefinition13 As DevExpress.XtraLayout.RowDefinition = New DevExpress.XtraLayout.RowDefinition()
        Dim RowDefinition14 As DevExpress.XtraLayout.RowDefinition = New DevExpress.XtraLayout.RowDefinition()
        Dim RowDefinition15 As DevExpress.XtraLayout.RowDefinition = New DevExpress.XtraLayout.RowDefinition()
        Dim RowDefinition16 As DevExpress.XtraLayout.RowDefinition = New DevExpress.XtraLayout.RowDefinition()
        Dim RowDefinition17 As DevExpress.XtraLayout.RowDefinition = New DevExpress.XtraLayout.RowDefinition()
        Dim RowDefinition18 As DevExpress.XtraLayout.RowDefinition = New DevExpress.XtraLayout.RowDefinition()
        Dim ColumnDefinition9 As DevExpress.XtraLayout.ColumnDefinition = New DevExpress.XtraLayout.ColumnDefinition()
        Dim ColumnDefinition10 As DevExpress.XtraLayout.ColumnDefinition = New DevExpress.XtraLayout.ColumnDefinition()
        Dim ColumnDefinition11 As DevExpress.XtraLayout.ColumnDefinition = New DevExpress.XtraLayout.ColumnDefinition()
        Dim RowDefinition19 As DevExpress.XtraLayout.RowDefinition = New DevExpress.XtraLayout.RowDefinition()
        Dim RowDefinition20 As DevExpress.XtraLayout.RowDefinition = New DevExpress.XtraLayout.RowDefinition()
        Dim ColumnDefinition12 As DevExpress.XtraLayout.ColumnDefinition = New DevExpress.XtraLayout.ColumnDefinition()
        Dim ColumnDefinition13 As DevExpress.XtraLayout.ColumnDefinition = New DevExpress.XtraLayout.ColumnDefinition()
        Dim ColumnDefinition14 As DevExpress.XtraLayout.ColumnDefinition = New DevExpress.XtraLayout.ColumnDefinition()
        Dim RowDefinition21 As DevExpress.XtraLayout.RowDefinition = New DevExpress.XtraLayout.RowDefinition()
        Dim ColumnDefinition15 As DevExpress.XtraLayout.ColumnDefinition = New DevExpress.XtraLayout.ColumnDefinition()
        Dim RowDefinition22 As DevExpress.XtraLayout.RowDefinition = New DevExpress.XtraLayout.RowDefinition()
        Dim RowDefinition23 As DevExpress.XtraLayout.RowDefinition = New DevExpress.XtraLayout.RowDefinition()
        Dim RowDefinition24 As DevExpress.XtraLayout.RowDefinition = New DevExpress.XtraLayout.RowDefinition()
        Dim RowDefinition25 As DevExpress.XtraLayout.RowDefinition = New DevExpress.XtraLayout.RowDefinition()
        Dim RowDefinition26 As DevExpress.XtraLayout.RowDefinition = New DevExpress.XtraLayout.RowDefinition()
        Dim RowDefinition27 As DevExpress.XtraLayout.RowDefinition = New DevExpress.XtraLayout.RowDefinition()
        Dim EditorButtonImageOptions3 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject9 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject10 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject11 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject12 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions4 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject13 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject14 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject15 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject16 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions5 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject17 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject18 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject19 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject20 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions6 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject21 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject22 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject23 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject24 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions7 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject25 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject26 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject27 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject28 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim ColumnDefinition16 As DevExpress.XtraLayout.ColumnDefinition = New DevExpress.XtraLayout.ColumnDefinition()
        Dim RowDefinition28 As DevExpress.XtraLayout.RowDefinition = New DevExpress.XtraLayout.RowDefinition()
        Dim RowDefinition29 As DevExpress.XtraLayout.RowDefinition = New DevExpress.XtraLayout.RowDefinition()
        Dim RowDefinition30 As DevExpress.XtraLayout.RowDefinition = New DevExpress.XtraLayout.RowDefinition()
        Dim RowDefinition31 As DevExpress.XtraLayout.RowDefinition = New DevExpress.XtraLayout.RowDefinition()
        Dim RowDefinition32 As DevExpress.XtraLayout.RowDefinition = New DevExpress.XtraLayout.RowDefinition()
        Dim RowDefinition33 As DevExpress.XtraLayout.RowDefinition = New DevExpress.XtraLayout.RowDefinition()
        Dim ColumnDefinition17 As DevExpress.XtraLayout.ColumnDefinition = New DevExpress.XtraLayout.ColumnDefinition()
        Dim RowDefinition34 As DevExpress.XtraLayout.RowDefinition = New DevExpress.XtraLayout.RowDefinition()
        Dim RowDefinition35 As DevExpress.XtraLayout.RowDefinition = New DevExpress.XtraLayout.RowDefinition()
        Dim RowDefinition36 As DevExpress.XtraLayout.RowDefinition = New DevExpress.XtraLayout.RowDefinition()
        Dim RowDefinition37 As DevExpress.XtraLayout.RowDefinition = New DevExpress.XtraLayout.RowDefinition()
        Dim RowDefinition38 As DevExpress.XtraLayout.RowDefinition = New DevExpress.XtraLayout.RowDefinition()
        Dim RowDefinition39 As DevExpress.XtraLayout.RowDefinition = New DevExpress.XtraLayout.RowDefinition()
        Dim RowDefinition40 As DevExpress.XtraLayout.RowDefinition = New DevExpress.XtraLayout.RowDefinition()
        Dim EditorButtonImageOptions8 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject29 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject30 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject31 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject32 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions9 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject33 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject34 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject35 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject36 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions10 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject37 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject38 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject39 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject40 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.tabGenel = New DevExpress.XtraTab.XtraTabPage()
        Me.layoutGenel = New DevExpress.XtraLayout.LayoutControl()
        Me.layoutGenelRoot = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.grpCalismaDonemi = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lcidtDonemBasi = New DevExpress.XtraLayout.LayoutControlItem()
        Me.dtDonemBasi = New DevExpress.XtraEditors.DateEdit()
        Me.lcidtDonemSonu = New DevExpress.XtraLayout.LayoutControlItem()
        Me.dtDonemSonu = New DevExpress.XtraEditors.DateEdit()
        Me.lciRgbDonemOncesiIslem = New DevExpress.XtraLayout.LayoutControlItem()
        Me.RgbDonemOncesiIslem = New DevExpress.XtraEditors.RadioGroup()
        Me.lciRgbDonemSonrasiIslem = New DevExpress.XtraLayout.LayoutControlItem()
        Me.RgbDonemSonrasiIslem = New DevExpress.XtraEditors.RadioGroup()
        Me.grpKartZorunlu = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lcichkKartVergiZorunlu = New DevExpress.XtraLayout.LayoutControlItem()
        Me.chkKartVergiZorunlu = New DevExpress.XtraEditors.CheckEdit()
        Me.lcichkOdemeSekliZorunlu = New DevExpress.XtraLayout.LayoutControlItem()
        Me.chkOdemeSekliZorunlu = New DevExpress.XtraEditors.CheckEdit()
        Me.lcichkOdemeGunuZorunlu = New DevExpress.XtraLayout.LayoutControlItem()
        Me.chkOdemeGunuZorunlu = New DevExpress.XtraEditors.CheckEdit()
        Me.lcichkTeslimatSekliZorunlu = New DevExpress.XtraLayout.LayoutControlItem()
        Me.chkTeslimatSekliZorunlu = New DevExpress.XtraEditors.CheckEdit()
        Me.lcichkYetkiliZorunlu = New DevExpress.XtraLayout.LayoutControlItem()
        Me.chkYetkiliZorunlu = New DevExpress.XtraEditors.CheckEdit()
        Me.lcichkUlkeZorunlu = New DevExpress.XtraLayout.LayoutControlItem()
        Me.chkUlkeZorunlu = New DevExpress.XtraEditors.CheckEdit()
        Me.lcichkAdresZorunlu = New DevExpress.XtraLayout.LayoutControlItem()
        Me.chkAdresZorunlu = New DevExpress.XtraEditors.CheckEdit()
        Me.lcichkIlZorunlu = New DevExpress.XtraLayout.LayoutControlItem()
        Me.chkIlZorunlu = New DevExpress.XtraEditors.CheckEdit()
        Me.lcichkEpostaZorunlu = New DevExpress.XtraLayout.LayoutControlItem()
        Me.chkEpostaZorunlu = New DevExpress.XtraEditors.CheckEdit()
        Me.lcichkIlceZorunlu = New DevExpress.XtraLayout.LayoutControlItem()
        Me.chkIlceZorunlu = New DevExpress.XtraEditors.CheckEdit()
        Me.lcichkBolgeKoduZorunlu = New DevExpress.XtraLayout.LayoutControlItem()
        Me.chkBolgeKoduZorunlu = New DevExpress.XtraEditors.CheckEdit()
        Me.lcichkSektorKoduZorunlu = New DevExpress.XtraLayout.LayoutControlItem()
        Me.chkSektorKoduZorunlu = New DevExpress.XtraEditors.CheckEdit()
        Me.spaceKartZorunlu = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.grpKartKodAciklama = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lcichkKartOzelKod1Zorunlu = New DevExpress.XtraLayout.LayoutControlItem()
        Me.chkKartOzelKod1Zorunlu = New DevExpress.XtraEditors.CheckEdit()
        Me.lcichkKartAciklama1Zorunlu = New DevExpress.XtraLayout.LayoutControlItem()
        Me.chkKartAciklama1Zorunlu = New DevExpress.XtraEditors.CheckEdit()
        Me.lcichkKartOzelKod2Zorunlu = New DevExpress.XtraLayout.LayoutControlItem()
        Me.chkKartOzelKod2Zorunlu = New DevExpress.XtraEditors.CheckEdit()
        Me.lcichkKartAciklama2Zorunlu = New DevExpress.XtraLayout.LayoutControlItem()
        Me.chkKartAciklama2Zorunlu = New DevExpress.XtraEditors.CheckEdit()
        Me.lcichkKartOzelKod3Zorunlu = New DevExpress.XtraLayout.LayoutControlItem()
        Me.chkKartOzelKod3Zorunlu = New DevExpress.XtraEditors.CheckEdit()
        Me.lcichkKartAciklama3Zorunlu = New DevExpress.XtraLayout.LayoutControlItem()
        Me.chkKartAciklama3Zorunlu = New DevExpress.XtraEditors.CheckEdit()
        Me.lcichkKartOzelKod4Zorunlu = New DevExpress.XtraLayout.LayoutControlItem()
        Me.chkKartOzelKod4Zorunlu = New DevExpress.XtraEditors.CheckEdit()
        Me.lcichkKartAciklama4Zorunlu = New DevExpress.XtraLayout.LayoutControlItem()
        Me.chkKartAciklama4Zorunlu = New DevExpress.XtraEditors.CheckEdit()
        Me.lcichkKartOzelKod5Zorunlu = New DevExpress.XtraLayout.LayoutControlItem()
        Me.chkKartOzelKod5Zorunlu = New DevExpress.XtraEditors.CheckEdit()
        Me.lcichkKartAciklama5Zorunlu = New DevExpress.XtraLayout.LayoutControlItem()
        Me.chkKartAciklama5Zorunlu = New DevExpress.XtraEditors.CheckEdit()
        Me.spaceKartKodAciklama = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.grpFisZorunlu = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lcichkFisOzelKod1Zorunlu = New DevExpress.XtraLayout.LayoutControlItem()
        Me.chkFisOzelKod1Zorunlu = New DevExpress.XtraEditors.CheckEdit()
        Me.lcichkFisOzelKod2Zorunlu = New DevExpress.XtraLayout.LayoutControlItem()
        Me.chkFisOzelKod2Zorunlu = New DevExpress.XtraEditors.CheckEdit()
        Me.lcichkFisOzelKod3Zorunlu = New DevExpress.XtraLayout.LayoutControlItem()
        Me.chkFisOzelKod3Zorunlu = New DevExpress.XtraEditors.CheckEdit()
        Me.lcichkFisAciklama1Zorunlu = New DevExpress.XtraLayout.LayoutControlItem()
        Me.chkFisAciklama1Zorunlu = New DevExpress.XtraEditors.CheckEdit()
        Me.lcichkFisAciklama2Zorunlu = New DevExpress.XtraLayout.LayoutControlItem()
        Me.chkFisAciklama2Zorunlu = New DevExpress.XtraEditors.CheckEdit()
        Me.lcichkFisAciklama3Zorunlu = New DevExpress.XtraLayout.LayoutControlItem()
        Me.chkFisAciklama3Zorunlu = New DevExpress.XtraEditors.CheckEdit()
        Me.tabKullaniciParametreleri = New DevExpress.XtraTab.XtraTabPage()
        Me.layoutKullanici = New DevExpress.XtraLayout.LayoutControl()
        Me.layoutKullaniciRoot = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.grpKartKodOnDeger = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lcitxtKartOzelKod1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.txtKartOzelKod1 = New DevExpress.XtraEditors.ButtonEdit()
        Me.lcitxtKartOzelKod2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.txtKartOzelKod2 = New DevExpress.XtraEditors.ButtonEdit()
        Me.lcitxtKartOzelKod3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.txtKartOzelKod3 = New DevExpress.XtraEditors.ButtonEdit()
        Me.lcitxtKartOzelKod4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.txtKartOzelKod4 = New DevExpress.XtraEditors.ButtonEdit()
        Me.lcitxtKartOzelKod5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.txtKartOzelKod5 = New DevExpress.XtraEditors.ButtonEdit()
        Me.spaceKartKodOnDeger = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.grpKartAciklamaOnDeger = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lcitxtKartAciklama1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.txtKartAciklama1 = New DevExpress.XtraEditors.TextEdit()
        Me.lcitxtKartAciklama2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.txtKartAciklama2 = New DevExpress.XtraEditors.TextEdit()
        Me.lcitxtKartAciklama3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.txtKartAciklama3 = New DevExpress.XtraEditors.TextEdit()
        Me.lcitxtKartAciklama4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.txtKartAciklama4 = New DevExpress.XtraEditors.TextEdit()
        Me.lcitxtKartAciklama5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.txtKartAciklama5 = New DevExpress.XtraEditors.TextEdit()
        Me.spaceKartAciklamaOnDeger = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.grpFisOnDeger = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lcitxtFisOzelKod1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.txtFisOzelKod1 = New DevExpress.XtraEditors.ButtonEdit()
        Me.lcitxtFisOzelKod2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.txtFisOzelKod2 = New DevExpress.XtraEditors.ButtonEdit()
        Me.lcitxtFisOzelKod3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.txtFisOzelKod3 = New DevExpress.XtraEditors.ButtonEdit()
        Me.lcitxtFisAciklama1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.txtFisAciklama1 = New DevExpress.XtraEditors.TextEdit()
        Me.lcitxtFisAciklama2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.txtFisAciklama2 = New DevExpress.XtraEditors.TextEdit()
        Me.lcitxtFisAciklama3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.txtFisAciklama3 = New DevExpress.XtraEditors.TextEdit()
        Me.spaceFisOnDeger = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.btnKaydet = New DevExpress.XtraBars.BarButtonItem()
        Me.btnVarsayilan = New DevExpress.XtraBars.BarButtonItem()
        Me.btnKapat = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.tabGenel.SuspendLayout()
        CType(Me.layoutGenel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.layoutGenel.SuspendLayout()
        CType(Me.layoutGenelRoot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpCalismaDonemi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcidtDonemBasi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDonemBasi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDonemBasi.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcidtDonemSonu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDonemSonu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDonemSonu.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciRgbDonemOncesiIslem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RgbDonemOncesiIslem.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciRgbDonemSonrasiIslem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RgbDonemSonrasiIslem.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpKartZorunlu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcichkKartVergiZorunlu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkKartVergiZorunlu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcichkOdemeSekliZorunlu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkOdemeSekliZorunlu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcichkOdemeGunuZorunlu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkOdemeGunuZorunlu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcichkTeslimatSekliZorunlu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTeslimatSekliZorunlu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcichkYetkiliZorunlu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkYetkiliZorunlu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcichkUlkeZorunlu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUlkeZorunlu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcichkAdresZorunlu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAdresZorunlu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcichkIlZorunlu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkIlZorunlu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcichkEpostaZorunlu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkEpostaZorunlu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcichkIlceZorunlu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkIlceZorunlu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcichkBolgeKoduZorunlu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkBolgeKoduZorunlu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcichkSektorKoduZorunlu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSektorKoduZorunlu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spaceKartZorunlu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpKartKodAciklama, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcichkKartOzelKod1Zorunlu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkKartOzelKod1Zorunlu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcichkKartAciklama1Zorunlu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkKartAciklama1Zorunlu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcichkKartOzelKod2Zorunlu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkKartOzelKod2Zorunlu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcichkKartAciklama2Zorunlu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkKartAciklama2Zorunlu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcichkKartOzelKod3Zorunlu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkKartOzelKod3Zorunlu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcichkKartAciklama3Zorunlu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkKartAciklama3Zorunlu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcichkKartOzelKod4Zorunlu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkKartOzelKod4Zorunlu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcichkKartAciklama4Zorunlu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkKartAciklama4Zorunlu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcichkKartOzelKod5Zorunlu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkKartOzelKod5Zorunlu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcichkKartAciklama5Zorunlu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkKartAciklama5Zorunlu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spaceKartKodAciklama, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpFisZorunlu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcichkFisOzelKod1Zorunlu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFisOzelKod1Zorunlu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcichkFisOzelKod2Zorunlu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFisOzelKod2Zorunlu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcichkFisOzelKod3Zorunlu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFisOzelKod3Zorunlu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcichkFisAciklama1Zorunlu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFisAciklama1Zorunlu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcichkFisAciklama2Zorunlu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFisAciklama2Zorunlu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcichkFisAciklama3Zorunlu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFisAciklama3Zorunlu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabKullaniciParametreleri.SuspendLayout()
        CType(Me.layoutKullanici, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.layoutKullanici.SuspendLayout()
        CType(Me.layoutKullaniciRoot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpKartKodOnDeger, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcitxtKartOzelKod1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKartOzelKod1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcitxtKartOzelKod2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKartOzelKod2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcitxtKartOzelKod3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKartOzelKod3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcitxtKartOzelKod4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKartOzelKod4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcitxtKartOzelKod5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKartOzelKod5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spaceKartKodOnDeger, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpKartAciklamaOnDeger, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcitxtKartAciklama1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKartAciklama1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcitxtKartAciklama2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKartAciklama2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcitxtKartAciklama3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKartAciklama3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcitxtKartAciklama4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKartAciklama4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcitxtKartAciklama5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKartAciklama5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spaceKartAciklamaOnDeger, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpFisOnDeger, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcitxtFisOzelKod1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFisOzelKod1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcitxtFisOzelKod2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFisOzelKod2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcitxtFisOzelKod3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFisOzelKod3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcitxtFisAciklama1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFisAciklama1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcitxtFisAciklama2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFisAciklama2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcitxtFisAciklama3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFisAciklama3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spaceFisOnDeger, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 33)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.tabGenel
        Me.XtraTabControl1.Size = New System.Drawing.Size(940, 447)
        Me.XtraTabControl1.TabIndex = 0
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabGenel, Me.tabKullaniciParametreleri})
        '
        'tabGenel
        '
        Me.tabGenel.Controls.Add(Me.layoutGenel)
        Me.tabGenel.ImageOptions.Image = CType(resources.GetObject("tabGenel.ImageOptions.Image"), System.Drawing.Image)
        Me.tabGenel.Name = "tabGenel"
        Me.tabGenel.Size = New System.Drawing.Size(938, 421)
        Me.tabGenel.Text = "Genel Parametreler"
        '
        'layoutGenel
        '
        Me.layoutGenel.AllowCustomization = False
        Me.layoutGenel.Controls.Add(Me.dtDonemBasi)
        Me.layoutGenel.Controls.Add(Me.dtDonemSonu)
        Me.layoutGenel.Controls.Add(Me.RgbDonemOncesiIslem)
        Me.layoutGenel.Controls.Add(Me.RgbDonemSonrasiIslem)
        Me.layoutGenel.Controls.Add(Me.chkKartVergiZorunlu)
        Me.layoutGenel.Controls.Add(Me.chkOdemeSekliZorunlu)
        Me.layoutGenel.Controls.Add(Me.chkOdemeGunuZorunlu)
        Me.layoutGenel.Controls.Add(Me.chkTeslimatSekliZorunlu)
        Me.layoutGenel.Controls.Add(Me.chkYetkiliZorunlu)
        Me.layoutGenel.Controls.Add(Me.chkUlkeZorunlu)
        Me.layoutGenel.Controls.Add(Me.chkAdresZorunlu)
        Me.layoutGenel.Controls.Add(Me.chkIlZorunlu)
        Me.layoutGenel.Controls.Add(Me.chkEpostaZorunlu)
        Me.layoutGenel.Controls.Add(Me.chkIlceZorunlu)
        Me.layoutGenel.Controls.Add(Me.chkBolgeKoduZorunlu)
        Me.layoutGenel.Controls.Add(Me.chkSektorKoduZorunlu)
        Me.layoutGenel.Controls.Add(Me.chkKartOzelKod1Zorunlu)
        Me.layoutGenel.Controls.Add(Me.chkKartAciklama1Zorunlu)
        Me.layoutGenel.Controls.Add(Me.chkKartOzelKod2Zorunlu)
        Me.layoutGenel.Controls.Add(Me.chkKartAciklama2Zorunlu)
        Me.layoutGenel.Controls.Add(Me.chkKartOzelKod3Zorunlu)
        Me.layoutGenel.Controls.Add(Me.chkKartAciklama3Zorunlu)
        Me.layoutGenel.Controls.Add(Me.chkKartOzelKod4Zorunlu)
        Me.layoutGenel.Controls.Add(Me.chkKartAciklama4Zorunlu)
        Me.layoutGenel.Controls.Add(Me.chkKartOzelKod5Zorunlu)
        Me.layoutGenel.Controls.Add(Me.chkKartAciklama5Zorunlu)
        Me.layoutGenel.Controls.Add(Me.chkFisOzelKod1Zorunlu)
        Me.layoutGenel.Controls.Add(Me.chkFisOzelKod2Zorunlu)
        Me.layoutGenel.Controls.Add(Me.chkFisOzelKod3Zorunlu)
        Me.layoutGenel.Controls.Add(Me.chkFisAciklama1Zorunlu)
        Me.layoutGenel.Controls.Add(Me.chkFisAciklama2Zorunlu)
        Me.layoutGenel.Controls.Add(Me.chkFisAciklama3Zorunlu)
        Me.layoutGenel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layoutGenel.Location = New System.Drawing.Point(0, 0)
        Me.layoutGenel.Name = "layoutGenel"
        Me.layoutGenel.Root = Me.layoutGenelRoot
        Me.layoutGenel.Size = New System.Drawing.Size(938, 421)
        Me.layoutGenel.TabIndex = 0
        '
        'layoutGenelRoot
        '
        Me.layoutGenelRoot.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.layoutGenelRoot.GroupBordersVisible = False
        Me.layoutGenelRoot.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.grpCalismaDonemi, Me.grpKartZorunlu, Me.grpKartKodAciklama, Me.grpFisZorunlu})
        Me.layoutGenelRoot.LayoutMode = DevExpress.XtraLayout.Utils.LayoutMode.Table
        Me.layoutGenelRoot.Name = "layoutGenelRoot"
        ColumnDefinition1.SizeType = System.Windows.Forms.SizeType.Percent
        ColumnDefinition1.Width = 50.0R
        ColumnDefinition2.SizeType = System.Windows.Forms.SizeType.Percent
        ColumnDefinition2.Width = 50.0R
        Me.layoutGenelRoot.OptionsTableLayoutGroup.ColumnDefinitions.AddRange(New DevExpress.XtraLayout.ColumnDefinition() {ColumnDefinition1, ColumnDefinition2})
        RowDefinition1.Height = 100.0R
        RowDefinition1.SizeType = System.Windows.Forms.SizeType.Absolute
        RowDefinition2.Height = 100.0R
        RowDefinition2.SizeType = System.Windows.Forms.SizeType.Percent
        RowDefinition3.Height = 84.0R
        RowDefinition3.SizeType = System.Windows.Forms.SizeType.Absolute
        Me.layoutGenelRoot.OptionsTableLayoutGroup.RowDefinitions.AddRange(New DevExpress.XtraLayout.RowDefinition() {RowDefinition1, RowDefinition2, RowDefinition3})
        Me.layoutGenelRoot.Padding = New DevExpress.XtraLayout.Utils.Padding(8, 8, 8, 8)
        Me.layoutGenelRoot.Size = New System.Drawing.Size(938, 421)
        Me.layoutGenelRoot.TextVisible = False
        '
        'grpCalismaDonemi
        '
        Me.grpCalismaDonemi.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lcidtDonemBasi, Me.lcidtDonemSonu, Me.lciRgbDonemOncesiIslem, Me.lciRgbDonemSonrasiIslem})
        Me.grpCalismaDonemi.LayoutMode = DevExpress.XtraLayout.Utils.LayoutMode.Table
        Me.grpCalismaDonemi.Location = New System.Drawing.Point(0, 0)
        Me.grpCalismaDonemi.Name = "grpCalismaDonemi"
        ColumnDefinition3.SizeType = System.Windows.Forms.SizeType.Percent
        ColumnDefinition3.Width = 50.0R
        ColumnDefinition4.SizeType = System.Windows.Forms.SizeType.Percent
        ColumnDefinition4.Width = 50.0R
        Me.grpCalismaDonemi.OptionsTableLayoutGroup.ColumnDefinitions.AddRange(New DevExpress.XtraLayout.ColumnDefinition() {ColumnDefinition3, ColumnDefinition4})
        RowDefinition4.Height = 26.0R
        RowDefinition4.SizeType = System.Windows.Forms.SizeType.Absolute
        RowDefinition5.Height = 26.0R
        RowDefinition5.SizeType = System.Windows.Forms.SizeType.Absolute
        Me.grpCalismaDonemi.OptionsTableLayoutGroup.RowDefinitions.AddRange(New DevExpress.XtraLayout.RowDefinition() {RowDefinition4, RowDefinition5})
        Me.grpCalismaDonemi.OptionsTableLayoutItem.ColumnSpan = 2
        Me.grpCalismaDonemi.Padding = New DevExpress.XtraLayout.Utils.Padding(6, 6, 6, 6)
        Me.grpCalismaDonemi.Size = New System.Drawing.Size(922, 100)
        Me.grpCalismaDonemi.Text = "Çalışma Dönemi"
        '
        'lcidtDonemBasi
        '
        Me.lcidtDonemBasi.Control = Me.dtDonemBasi
        Me.lcidtDonemBasi.Location = New System.Drawing.Point(0, 0)
        Me.lcidtDonemBasi.Name = "lcidtDonemBasi"
        Me.lcidtDonemBasi.Size = New System.Drawing.Size(452, 26)
        Me.lcidtDonemBasi.Text = "Dönem Başı"
        Me.lcidtDonemBasi.TextSize = New System.Drawing.Size(111, 13)
        '
        'dtDonemBasi
        '
        Me.dtDonemBasi.EditValue = Nothing
        Me.dtDonemBasi.EnterMoveNextControl = True
        Me.dtDonemBasi.Location = New System.Drawing.Point(142, 39)
        Me.dtDonemBasi.Name = "dtDonemBasi"
        Me.dtDonemBasi.Properties.AutoHeight = False
        EditorButtonImageOptions1.Image = My.Resources.Resources.adateoccurring_16x16
        Me.dtDonemBasi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.dtDonemBasi.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtDonemBasi.Size = New System.Drawing.Size(325, 22)
        Me.dtDonemBasi.StyleController = Me.layoutGenel
        Me.dtDonemBasi.TabIndex = 0
        Me.dtDonemBasi.Tag = "1"
        '
        'lcidtDonemSonu
        '
        Me.lcidtDonemSonu.Control = Me.dtDonemSonu
        Me.lcidtDonemSonu.Location = New System.Drawing.Point(452, 0)
        Me.lcidtDonemSonu.Name = "lcidtDonemSonu"
        Me.lcidtDonemSonu.OptionsTableLayoutItem.ColumnIndex = 1
        Me.lcidtDonemSonu.Size = New System.Drawing.Size(452, 26)
        Me.lcidtDonemSonu.Text = "Dönem Sonu"
        Me.lcidtDonemSonu.TextSize = New System.Drawing.Size(111, 13)
        '
        'dtDonemSonu
        '
        Me.dtDonemSonu.EditValue = Nothing
        Me.dtDonemSonu.EnterMoveNextControl = True
        Me.dtDonemSonu.Location = New System.Drawing.Point(594, 39)
        Me.dtDonemSonu.Name = "dtDonemSonu"
        Me.dtDonemSonu.Properties.AutoHeight = False
        EditorButtonImageOptions2.Image = My.Resources.Resources.adateoccurring_16x161
        Me.dtDonemSonu.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, EditorButtonImageOptions2, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject5, SerializableAppearanceObject6, SerializableAppearanceObject7, SerializableAppearanceObject8, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.dtDonemSonu.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtDonemSonu.Size = New System.Drawing.Size(325, 22)
        Me.dtDonemSonu.StyleController = Me.layoutGenel
        Me.dtDonemSonu.TabIndex = 1
        Me.dtDonemSonu.Tag = "2"
        '
        'lciRgbDonemOncesiIslem
        '
        Me.lciRgbDonemOncesiIslem.Control = Me.RgbDonemOncesiIslem
        Me.lciRgbDonemOncesiIslem.Location = New System.Drawing.Point(0, 26)
        Me.lciRgbDonemOncesiIslem.Name = "lciRgbDonemOncesiIslem"
        Me.lciRgbDonemOncesiIslem.OptionsTableLayoutItem.RowIndex = 1
        Me.lciRgbDonemOncesiIslem.Size = New System.Drawing.Size(452, 36)
        Me.lciRgbDonemOncesiIslem.Text = "Dönem Öncesine İşlem"
        Me.lciRgbDonemOncesiIslem.TextSize = New System.Drawing.Size(111, 13)
        '
        'RgbDonemOncesiIslem
        '
        Me.RgbDonemOncesiIslem.EditValue = 0
        Me.RgbDonemOncesiIslem.EnterMoveNextControl = True
        Me.RgbDonemOncesiIslem.Location = New System.Drawing.Point(142, 65)
        Me.RgbDonemOncesiIslem.Name = "RgbDonemOncesiIslem"
        Me.RgbDonemOncesiIslem.Properties.Appearance.Options.UseTextOptions = True
        Me.RgbDonemOncesiIslem.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.RgbDonemOncesiIslem.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(0, "0 - İzin Ver&me"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "1- İzin &Ver"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Short), "2 - Uyarı")})
        Me.RgbDonemOncesiIslem.Size = New System.Drawing.Size(325, 32)
        Me.RgbDonemOncesiIslem.StyleController = Me.layoutGenel
        Me.RgbDonemOncesiIslem.TabIndex = 2
        Me.RgbDonemOncesiIslem.Tag = "3"
        '
        'lciRgbDonemSonrasiIslem
        '
        Me.lciRgbDonemSonrasiIslem.Control = Me.RgbDonemSonrasiIslem
        Me.lciRgbDonemSonrasiIslem.Location = New System.Drawing.Point(452, 26)
        Me.lciRgbDonemSonrasiIslem.Name = "lciRgbDonemSonrasiIslem"
        Me.lciRgbDonemSonrasiIslem.OptionsTableLayoutItem.ColumnIndex = 1
        Me.lciRgbDonemSonrasiIslem.OptionsTableLayoutItem.RowIndex = 1
        Me.lciRgbDonemSonrasiIslem.Size = New System.Drawing.Size(452, 36)
        Me.lciRgbDonemSonrasiIslem.Text = "Dönem Sonrasına İşlem"
        Me.lciRgbDonemSonrasiIslem.TextSize = New System.Drawing.Size(111, 13)
        '
        'RgbDonemSonrasiIslem
        '
        Me.RgbDonemSonrasiIslem.EditValue = 0
        Me.RgbDonemSonrasiIslem.EnterMoveNextControl = True
        Me.RgbDonemSonrasiIslem.Location = New System.Drawing.Point(594, 65)
        Me.RgbDonemSonrasiIslem.Name = "RgbDonemSonrasiIslem"
        Me.RgbDonemSonrasiIslem.Properties.Appearance.Options.UseTextOptions = True
        Me.RgbDonemSonrasiIslem.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.RgbDonemSonrasiIslem.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(0, "0 - İzin Ver&me"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "1- İzin &Ver"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Short), "2 - Uyarı")})
        Me.RgbDonemSonrasiIslem.Size = New System.Drawing.Size(325, 32)
        Me.RgbDonemSonrasiIslem.StyleController = Me.layoutGenel
        Me.RgbDonemSonrasiIslem.TabIndex = 3
        Me.RgbDonemSonrasiIslem.Tag = "4"
        '
        'grpKartZorunlu
        '
        Me.grpKartZorunlu.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lcichkKartVergiZorunlu, Me.lcichkOdemeSekliZorunlu, Me.lcichkOdemeGunuZorunlu, Me.lcichkTeslimatSekliZorunlu, Me.lcichkYetkiliZorunlu, Me.lcichkUlkeZorunlu, Me.lcichkAdresZorunlu, Me.lcichkIlZorunlu, Me.lcichkEpostaZorunlu, Me.lcichkIlceZorunlu, Me.lcichkBolgeKoduZorunlu, Me.lcichkSektorKoduZorunlu, Me.spaceKartZorunlu})
        Me.grpKartZorunlu.LayoutMode = DevExpress.XtraLayout.Utils.LayoutMode.Table
        Me.grpKartZorunlu.Location = New System.Drawing.Point(0, 100)
        Me.grpKartZorunlu.Name = "grpKartZorunlu"
        ColumnDefinition5.SizeType = System.Windows.Forms.SizeType.Percent
        ColumnDefinition5.Width = 50.0R
        ColumnDefinition6.SizeType = System.Windows.Forms.SizeType.Percent
        ColumnDefinition6.Width = 50.0R
        Me.grpKartZorunlu.OptionsTableLayoutGroup.ColumnDefinitions.AddRange(New DevExpress.XtraLayout.ColumnDefinition() {ColumnDefinition5, ColumnDefinition6})
        RowDefinition6.Height = 26.0R
        RowDefinition6.SizeType = System.Windows.Forms.SizeType.Absolute
        RowDefinition7.Height = 26.0R
        RowDefinition7.SizeType = System.Windows.Forms.SizeType.Absolute
        RowDefinition8.Height = 26.0R
        RowDefinition8.SizeType = System.Windows.Forms.SizeType.Absolute
        RowDefinition9.Height = 26.0R
        RowDefinition9.SizeType = System.Windows.Forms.SizeType.Absolute
        RowDefinition10.Height = 26.0R
        RowDefinition10.SizeType = System.Windows.Forms.SizeType.Absolute
        RowDefinition11.Height = 26.0R
        RowDefinition11.SizeType = System.Windows.Forms.SizeType.Absolute
        RowDefinition12.Height = 100.0R
        RowDefinition12.SizeType = System.Windows.Forms.SizeType.Percent
        Me.grpKartZorunlu.OptionsTableLayoutGroup.RowDefinitions.AddRange(New DevExpress.XtraLayout.RowDefinition() {RowDefinition6, RowDefinition7, RowDefinition8, RowDefinition9, RowDefinition10, RowDefinition11, RowDefinition12})
        Me.grpKartZorunlu.OptionsTableLayoutItem.RowIndex = 1
        Me.grpKartZorunlu.Padding = New DevExpress.XtraLayout.Utils.Padding(6, 6, 6, 6)
        Me.grpKartZorunlu.Size = New System.Drawing.Size(461, 221)
        Me.grpKartZorunlu.Text = "Kart Zorunlu Alanları"
        '
        'lcichkKartVergiZorunlu
        '
        Me.lcichkKartVergiZorunlu.Control = Me.chkKartVergiZorunlu
        Me.lcichkKartVergiZorunlu.Location = New System.Drawing.Point(0, 0)
        Me.lcichkKartVergiZorunlu.Name = "lcichkKartVergiZorunlu"
        Me.lcichkKartVergiZorunlu.Size = New System.Drawing.Size(221, 26)
        Me.lcichkKartVergiZorunlu.TextSize = New System.Drawing.Size(0, 0)
        Me.lcichkKartVergiZorunlu.TextVisible = False
        '
        'chkKartVergiZorunlu
        '
        Me.chkKartVergiZorunlu.EnterMoveNextControl = True
        Me.chkKartVergiZorunlu.Location = New System.Drawing.Point(19, 139)
        Me.chkKartVergiZorunlu.Name = "chkKartVergiZorunlu"
        Me.chkKartVergiZorunlu.Properties.Caption = "Vergi Dairesi - Vergi No Zorunlu"
        Me.chkKartVergiZorunlu.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkKartVergiZorunlu.Size = New System.Drawing.Size(217, 20)
        Me.chkKartVergiZorunlu.StyleController = Me.layoutGenel
        Me.chkKartVergiZorunlu.TabIndex = 4
        Me.chkKartVergiZorunlu.Tag = "11"
        '
        'lcichkOdemeSekliZorunlu
        '
        Me.lcichkOdemeSekliZorunlu.Control = Me.chkOdemeSekliZorunlu
        Me.lcichkOdemeSekliZorunlu.Location = New System.Drawing.Point(221, 0)
        Me.lcichkOdemeSekliZorunlu.Name = "lcichkOdemeSekliZorunlu"
        Me.lcichkOdemeSekliZorunlu.OptionsTableLayoutItem.ColumnIndex = 1
        Me.lcichkOdemeSekliZorunlu.Size = New System.Drawing.Size(222, 26)
        Me.lcichkOdemeSekliZorunlu.TextSize = New System.Drawing.Size(0, 0)
        Me.lcichkOdemeSekliZorunlu.TextVisible = False
        '
        'chkOdemeSekliZorunlu
        '
        Me.chkOdemeSekliZorunlu.EnterMoveNextControl = True
        Me.chkOdemeSekliZorunlu.Location = New System.Drawing.Point(240, 139)
        Me.chkOdemeSekliZorunlu.Name = "chkOdemeSekliZorunlu"
        Me.chkOdemeSekliZorunlu.Properties.Caption = "Ödeme Şekli Zorunlu"
        Me.chkOdemeSekliZorunlu.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkOdemeSekliZorunlu.Size = New System.Drawing.Size(218, 20)
        Me.chkOdemeSekliZorunlu.StyleController = Me.layoutGenel
        Me.chkOdemeSekliZorunlu.TabIndex = 5
        Me.chkOdemeSekliZorunlu.Tag = "13"
        '
        'lcichkOdemeGunuZorunlu
        '
        Me.lcichkOdemeGunuZorunlu.Control = Me.chkOdemeGunuZorunlu
        Me.lcichkOdemeGunuZorunlu.Location = New System.Drawing.Point(0, 26)
        Me.lcichkOdemeGunuZorunlu.Name = "lcichkOdemeGunuZorunlu"
        Me.lcichkOdemeGunuZorunlu.OptionsTableLayoutItem.RowIndex = 1
        Me.lcichkOdemeGunuZorunlu.Size = New System.Drawing.Size(221, 26)
        Me.lcichkOdemeGunuZorunlu.TextSize = New System.Drawing.Size(0, 0)
        Me.lcichkOdemeGunuZorunlu.TextVisible = False
        '
        'chkOdemeGunuZorunlu
        '
        Me.chkOdemeGunuZorunlu.EnterMoveNextControl = True
        Me.chkOdemeGunuZorunlu.Location = New System.Drawing.Point(19, 165)
        Me.chkOdemeGunuZorunlu.Name = "chkOdemeGunuZorunlu"
        Me.chkOdemeGunuZorunlu.Properties.Caption = "Ödeme Günü Zorunlu"
        Me.chkOdemeGunuZorunlu.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkOdemeGunuZorunlu.Size = New System.Drawing.Size(217, 20)
        Me.chkOdemeGunuZorunlu.StyleController = Me.layoutGenel
        Me.chkOdemeGunuZorunlu.TabIndex = 6
        Me.chkOdemeGunuZorunlu.Tag = "12"
        '
        'lcichkTeslimatSekliZorunlu
        '
        Me.lcichkTeslimatSekliZorunlu.Control = Me.chkTeslimatSekliZorunlu
        Me.lcichkTeslimatSekliZorunlu.Location = New System.Drawing.Point(221, 26)
        Me.lcichkTeslimatSekliZorunlu.Name = "lcichkTeslimatSekliZorunlu"
        Me.lcichkTeslimatSekliZorunlu.OptionsTableLayoutItem.ColumnIndex = 1
        Me.lcichkTeslimatSekliZorunlu.OptionsTableLayoutItem.RowIndex = 1
        Me.lcichkTeslimatSekliZorunlu.Size = New System.Drawing.Size(222, 26)
        Me.lcichkTeslimatSekliZorunlu.TextSize = New System.Drawing.Size(0, 0)
        Me.lcichkTeslimatSekliZorunlu.TextVisible = False
        '
        'chkTeslimatSekliZorunlu
        '
        Me.chkTeslimatSekliZorunlu.EnterMoveNextControl = True
        Me.chkTeslimatSekliZorunlu.Location = New System.Drawing.Point(240, 165)
        Me.chkTeslimatSekliZorunlu.Name = "chkTeslimatSekliZorunlu"
        Me.chkTeslimatSekliZorunlu.Properties.Caption = "Teslimat Şekli Zorunlu"
        Me.chkTeslimatSekliZorunlu.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkTeslimatSekliZorunlu.Size = New System.Drawing.Size(218, 20)
        Me.chkTeslimatSekliZorunlu.StyleController = Me.layoutGenel
        Me.chkTeslimatSekliZorunlu.TabIndex = 7
        Me.chkTeslimatSekliZorunlu.Tag = "13"
        '
        'lcichkYetkiliZorunlu
        '
        Me.lcichkYetkiliZorunlu.Control = Me.chkYetkiliZorunlu
        Me.lcichkYetkiliZorunlu.Location = New System.Drawing.Point(0, 52)
        Me.lcichkYetkiliZorunlu.Name = "lcichkYetkiliZorunlu"
        Me.lcichkYetkiliZorunlu.OptionsTableLayoutItem.RowIndex = 2
        Me.lcichkYetkiliZorunlu.Size = New System.Drawing.Size(221, 26)
        Me.lcichkYetkiliZorunlu.TextSize = New System.Drawing.Size(0, 0)
        Me.lcichkYetkiliZorunlu.TextVisible = False
        '
        'chkYetkiliZorunlu
        '
        Me.chkYetkiliZorunlu.EnterMoveNextControl = True
        Me.chkYetkiliZorunlu.Location = New System.Drawing.Point(19, 191)
        Me.chkYetkiliZorunlu.Name = "chkYetkiliZorunlu"
        Me.chkYetkiliZorunlu.Properties.Caption = "Yetkili Zorunlu"
        Me.chkYetkiliZorunlu.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkYetkiliZorunlu.Size = New System.Drawing.Size(217, 20)
        Me.chkYetkiliZorunlu.StyleController = Me.layoutGenel
        Me.chkYetkiliZorunlu.TabIndex = 8
        '
        'lcichkUlkeZorunlu
        '
        Me.lcichkUlkeZorunlu.Control = Me.chkUlkeZorunlu
        Me.lcichkUlkeZorunlu.Location = New System.Drawing.Point(221, 52)
        Me.lcichkUlkeZorunlu.Name = "lcichkUlkeZorunlu"
        Me.lcichkUlkeZorunlu.OptionsTableLayoutItem.ColumnIndex = 1
        Me.lcichkUlkeZorunlu.OptionsTableLayoutItem.RowIndex = 2
        Me.lcichkUlkeZorunlu.Size = New System.Drawing.Size(222, 26)
        Me.lcichkUlkeZorunlu.TextSize = New System.Drawing.Size(0, 0)
        Me.lcichkUlkeZorunlu.TextVisible = False
        '
        'chkUlkeZorunlu
        '
        Me.chkUlkeZorunlu.EnterMoveNextControl = True
        Me.chkUlkeZorunlu.Location = New System.Drawing.Point(240, 191)
        Me.chkUlkeZorunlu.Name = "chkUlkeZorunlu"
        Me.chkUlkeZorunlu.Properties.Caption = "Ülke Zorunlu"
        Me.chkUlkeZorunlu.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkUlkeZorunlu.Size = New System.Drawing.Size(218, 20)
        Me.chkUlkeZorunlu.StyleController = Me.layoutGenel
        Me.chkUlkeZorunlu.TabIndex = 9
        '
        'lcichkAdresZorunlu
        '
        Me.lcichkAdresZorunlu.Control = Me.chkAdresZorunlu
        Me.lcichkAdresZorunlu.Location = New System.Drawing.Point(0, 78)
        Me.lcichkAdresZorunlu.Name = "lcichkAdresZorunlu"
        Me.lcichkAdresZorunlu.OptionsTableLayoutItem.RowIndex = 3
        Me.lcichkAdresZorunlu.Size = New System.Drawing.Size(221, 26)
        Me.lcichkAdresZorunlu.TextSize = New System.Drawing.Size(0, 0)
        Me.lcichkAdresZorunlu.TextVisible = False
        '
        'chkAdresZorunlu
        '
        Me.chkAdresZorunlu.EnterMoveNextControl = True
        Me.chkAdresZorunlu.Location = New System.Drawing.Point(19, 217)
        Me.chkAdresZorunlu.Name = "chkAdresZorunlu"
        Me.chkAdresZorunlu.Properties.Caption = "Adres Zorunlu"
        Me.chkAdresZorunlu.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkAdresZorunlu.Size = New System.Drawing.Size(217, 20)
        Me.chkAdresZorunlu.StyleController = Me.layoutGenel
        Me.chkAdresZorunlu.TabIndex = 10
        '
        'lcichkIlZorunlu
        '
        Me.lcichkIlZorunlu.Control = Me.chkIlZorunlu
        Me.lcichkIlZorunlu.Location = New System.Drawing.Point(221, 78)
        Me.lcichkIlZorunlu.Name = "lcichkIlZorunlu"
        Me.lcichkIlZorunlu.OptionsTableLayoutItem.ColumnIndex = 1
        Me.lcichkIlZorunlu.OptionsTableLayoutItem.RowIndex = 3
        Me.lcichkIlZorunlu.Size = New System.Drawing.Size(222, 26)
        Me.lcichkIlZorunlu.TextSize = New System.Drawing.Size(0, 0)
        Me.lcichkIlZorunlu.TextVisible = False
        '
        'chkIlZorunlu
        '
        Me.chkIlZorunlu.EnterMoveNextControl = True
        Me.chkIlZorunlu.Location = New System.Drawing.Point(240, 217)
        Me.chkIlZorunlu.Name = "chkIlZorunlu"
        Me.chkIlZorunlu.Properties.Caption = "İl Zorunlu"
        Me.chkIlZorunlu.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkIlZorunlu.Size = New System.Drawing.Size(218, 20)
        Me.chkIlZorunlu.StyleController = Me.layoutGenel
        Me.chkIlZorunlu.TabIndex = 11
        '
        'lcichkEpostaZorunlu
        '
        Me.lcichkEpostaZorunlu.Control = Me.chkEpostaZorunlu
        Me.lcichkEpostaZorunlu.Location = New System.Drawing.Point(0, 104)
        Me.lcichkEpostaZorunlu.Name = "lcichkEpostaZorunlu"
        Me.lcichkEpostaZorunlu.OptionsTableLayoutItem.RowIndex = 4
        Me.lcichkEpostaZorunlu.Size = New System.Drawing.Size(221, 26)
        Me.lcichkEpostaZorunlu.TextSize = New System.Drawing.Size(0, 0)
        Me.lcichkEpostaZorunlu.TextVisible = False
        '
        'chkEpostaZorunlu
        '
        Me.chkEpostaZorunlu.EnterMoveNextControl = True
        Me.chkEpostaZorunlu.Location = New System.Drawing.Point(19, 243)
        Me.chkEpostaZorunlu.Name = "chkEpostaZorunlu"
        Me.chkEpostaZorunlu.Properties.Caption = "E-posta Zorunlu"
        Me.chkEpostaZorunlu.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkEpostaZorunlu.Size = New System.Drawing.Size(217, 20)
        Me.chkEpostaZorunlu.StyleController = Me.layoutGenel
        Me.chkEpostaZorunlu.TabIndex = 12
        '
        'lcichkIlceZorunlu
        '
        Me.lcichkIlceZorunlu.Control = Me.chkIlceZorunlu
        Me.lcichkIlceZorunlu.Location = New System.Drawing.Point(221, 104)
        Me.lcichkIlceZorunlu.Name = "lcichkIlceZorunlu"
        Me.lcichkIlceZorunlu.OptionsTableLayoutItem.ColumnIndex = 1
        Me.lcichkIlceZorunlu.OptionsTableLayoutItem.RowIndex = 4
        Me.lcichkIlceZorunlu.Size = New System.Drawing.Size(222, 26)
        Me.lcichkIlceZorunlu.TextSize = New System.Drawing.Size(0, 0)
        Me.lcichkIlceZorunlu.TextVisible = False
        '
        'chkIlceZorunlu
        '
        Me.chkIlceZorunlu.EnterMoveNextControl = True
        Me.chkIlceZorunlu.Location = New System.Drawing.Point(240, 243)
        Me.chkIlceZorunlu.Name = "chkIlceZorunlu"
        Me.chkIlceZorunlu.Properties.Caption = "İlçe Zorunlu"
        Me.chkIlceZorunlu.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkIlceZorunlu.Size = New System.Drawing.Size(218, 20)
        Me.chkIlceZorunlu.StyleController = Me.layoutGenel
        Me.chkIlceZorunlu.TabIndex = 13
        '
        'lcichkBolgeKoduZorunlu
        '
        Me.lcichkBolgeKoduZorunlu.Control = Me.chkBolgeKoduZorunlu
        Me.lcichkBolgeKoduZorunlu.Location = New System.Drawing.Point(0, 130)
        Me.lcichkBolgeKoduZorunlu.Name = "lcichkBolgeKoduZorunlu"
        Me.lcichkBolgeKoduZorunlu.OptionsTableLayoutItem.RowIndex = 5
        Me.lcichkBolgeKoduZorunlu.Size = New System.Drawing.Size(221, 26)
        Me.lcichkBolgeKoduZorunlu.TextSize = New System.Drawing.Size(0, 0)
        Me.lcichkBolgeKoduZorunlu.TextVisible = False
        '
        'chkBolgeKoduZorunlu
        '
        Me.chkBolgeKoduZorunlu.EnterMoveNextControl = True
        Me.chkBolgeKoduZorunlu.Location = New System.Drawing.Point(19, 269)
        Me.chkBolgeKoduZorunlu.Name = "chkBolgeKoduZorunlu"
        Me.chkBolgeKoduZorunlu.Properties.Caption = "Bölge Kodu Zorunlu"
        Me.chkBolgeKoduZorunlu.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkBolgeKoduZorunlu.Size = New System.Drawing.Size(217, 20)
        Me.chkBolgeKoduZorunlu.StyleController = Me.layoutGenel
        Me.chkBolgeKoduZorunlu.TabIndex = 14
        '
        'lcichkSektorKoduZorunlu
        '
        Me.lcichkSektorKoduZorunlu.Control = Me.chkSektorKoduZorunlu
        Me.lcichkSektorKoduZorunlu.Location = New System.Drawing.Point(221, 130)
        Me.lcichkSektorKoduZorunlu.Name = "lcichkSektorKoduZorunlu"
        Me.lcichkSektorKoduZorunlu.OptionsTableLayoutItem.ColumnIndex = 1
        Me.lcichkSektorKoduZorunlu.OptionsTableLayoutItem.RowIndex = 5
        Me.lcichkSektorKoduZorunlu.Size = New System.Drawing.Size(222, 26)
        Me.lcichkSektorKoduZorunlu.TextSize = New System.Drawing.Size(0, 0)
        Me.lcichkSektorKoduZorunlu.TextVisible = False
        '
        'chkSektorKoduZorunlu
        '
        Me.chkSektorKoduZorunlu.EnterMoveNextControl = True
        Me.chkSektorKoduZorunlu.Location = New System.Drawing.Point(240, 269)
        Me.chkSektorKoduZorunlu.Name = "chkSektorKoduZorunlu"
        Me.chkSektorKoduZorunlu.Properties.Caption = "Sektör Kodu Zorunlu"
        Me.chkSektorKoduZorunlu.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkSektorKoduZorunlu.Size = New System.Drawing.Size(218, 20)
        Me.chkSektorKoduZorunlu.StyleController = Me.layoutGenel
        Me.chkSektorKoduZorunlu.TabIndex = 15
        '
        'spaceKartZorunlu
        '
        Me.spaceKartZorunlu.AllowHotTrack = False
        Me.spaceKartZorunlu.Location = New System.Drawing.Point(0, 156)
        Me.spaceKartZorunlu.Name = "spaceKartZorunlu"
        Me.spaceKartZorunlu.OptionsTableLayoutItem.ColumnSpan = 2
        Me.spaceKartZorunlu.OptionsTableLayoutItem.RowIndex = 6
        Me.spaceKartZorunlu.Size = New System.Drawing.Size(443, 27)
        Me.spaceKartZorunlu.TextSize = New System.Drawing.Size(0, 0)
        '
        'grpKartKodAciklama
        '
        Me.grpKartKodAciklama.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lcichkKartOzelKod1Zorunlu, Me.lcichkKartAciklama1Zorunlu, Me.lcichkKartOzelKod2Zorunlu, Me.lcichkKartAciklama2Zorunlu, Me.lcichkKartOzelKod3Zorunlu, Me.lcichkKartAciklama3Zorunlu, Me.lcichkKartOzelKod4Zorunlu, Me.lcichkKartAciklama4Zorunlu, Me.lcichkKartOzelKod5Zorunlu, Me.lcichkKartAciklama5Zorunlu, Me.spaceKartKodAciklama})
        Me.grpKartKodAciklama.LayoutMode = DevExpress.XtraLayout.Utils.LayoutMode.Table
        Me.grpKartKodAciklama.Location = New System.Drawing.Point(461, 100)
        Me.grpKartKodAciklama.Name = "grpKartKodAciklama"
        ColumnDefinition7.SizeType = System.Windows.Forms.SizeType.Percent
        ColumnDefinition7.Width = 50.0R
        ColumnDefinition8.SizeType = System.Windows.Forms.SizeType.Percent
        ColumnDefinition8.Width = 50.0R
        Me.grpKartKodAciklama.OptionsTableLayoutGroup.ColumnDefinitions.AddRange(New DevExpress.XtraLayout.ColumnDefinition() {ColumnDefinition7, ColumnDefinition8})
        RowDefinition13.Height = 26.0R
        RowDefinition13.SizeType = System.Windows.Forms.SizeType.Absolute
        RowDefinition14.Height = 26.0R
        RowDefinition14.SizeType = System.Windows.Forms.SizeType.Absolute
        RowDefinition15.Height = 26.0R
        RowDefinition15.SizeType = System.Windows.Forms.SizeType.Absolute
        RowDefinition16.Height = 26.0R
        RowDefinition16.SizeType = System.Windows.Forms.SizeType.Absolute
        RowDefinition17.Height = 26.0R
        RowDefinition17.SizeType = System.Windows.Forms.SizeType.Absolute
        RowDefinition18.Height = 100.0R
        RowDefinition18.SizeType = System.Windows.Forms.SizeType.Percent
        Me.grpKartKodAciklama.OptionsTableLayoutGroup.RowDefinitions.AddRange(New DevExpress.XtraLayout.RowDefinition() {RowDefinition13, RowDefinition14, RowDefinition15, RowDefinition16, RowDefinition17, RowDefinition18})
        Me.grpKartKodAciklama.OptionsTableLayoutItem.ColumnIndex = 1
        Me.grpKartKodAciklama.OptionsTableLayoutItem.RowIndex = 1
        Me.grpKartKodAciklama.Padding = New DevExpress.XtraLayout.Utils.Padding(6, 6, 6, 6)
        Me.grpKartKodAciklama.Size = New System.Drawing.Size(461, 221)
        Me.grpKartKodAciklama.Text = "Kart Özel Kod ve Açıklama Zorunlulukları"
        '
        'lcichkKartOzelKod1Zorunlu
        '
        Me.lcichkKartOzelKod1Zorunlu.Control = Me.chkKartOzelKod1Zorunlu
        Me.lcichkKartOzelKod1Zorunlu.Location = New System.Drawing.Point(0, 0)
        Me.lcichkKartOzelKod1Zorunlu.Name = "lcichkKartOzelKod1Zorunlu"
        Me.lcichkKartOzelKod1Zorunlu.Size = New System.Drawing.Size(221, 26)
        Me.lcichkKartOzelKod1Zorunlu.TextSize = New System.Drawing.Size(0, 0)
        Me.lcichkKartOzelKod1Zorunlu.TextVisible = False
        '
        'chkKartOzelKod1Zorunlu
        '
        Me.chkKartOzelKod1Zorunlu.EnterMoveNextControl = True
        Me.chkKartOzelKod1Zorunlu.Location = New System.Drawing.Point(480, 139)
        Me.chkKartOzelKod1Zorunlu.Name = "chkKartOzelKod1Zorunlu"
        Me.chkKartOzelKod1Zorunlu.Properties.Caption = "Kart Özel Kod 1 Zorunlu"
        Me.chkKartOzelKod1Zorunlu.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkKartOzelKod1Zorunlu.Size = New System.Drawing.Size(217, 20)
        Me.chkKartOzelKod1Zorunlu.StyleController = Me.layoutGenel
        Me.chkKartOzelKod1Zorunlu.TabIndex = 16
        Me.chkKartOzelKod1Zorunlu.Tag = "11"
        '
        'lcichkKartAciklama1Zorunlu
        '
        Me.lcichkKartAciklama1Zorunlu.Control = Me.chkKartAciklama1Zorunlu
        Me.lcichkKartAciklama1Zorunlu.Location = New System.Drawing.Point(221, 0)
        Me.lcichkKartAciklama1Zorunlu.Name = "lcichkKartAciklama1Zorunlu"
        Me.lcichkKartAciklama1Zorunlu.OptionsTableLayoutItem.ColumnIndex = 1
        Me.lcichkKartAciklama1Zorunlu.Size = New System.Drawing.Size(222, 26)
        Me.lcichkKartAciklama1Zorunlu.TextSize = New System.Drawing.Size(0, 0)
        Me.lcichkKartAciklama1Zorunlu.TextVisible = False
        '
        'chkKartAciklama1Zorunlu
        '
        Me.chkKartAciklama1Zorunlu.EnterMoveNextControl = True
        Me.chkKartAciklama1Zorunlu.Location = New System.Drawing.Point(701, 139)
        Me.chkKartAciklama1Zorunlu.Name = "chkKartAciklama1Zorunlu"
        Me.chkKartAciklama1Zorunlu.Properties.Caption = "Kart Açıklama 1 Zorunlu"
        Me.chkKartAciklama1Zorunlu.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkKartAciklama1Zorunlu.Size = New System.Drawing.Size(218, 20)
        Me.chkKartAciklama1Zorunlu.StyleController = Me.layoutGenel
        Me.chkKartAciklama1Zorunlu.TabIndex = 17
        Me.chkKartAciklama1Zorunlu.Tag = "11"
        '
        'lcichkKartOzelKod2Zorunlu
        '
        Me.lcichkKartOzelKod2Zorunlu.Control = Me.chkKartOzelKod2Zorunlu
        Me.lcichkKartOzelKod2Zorunlu.Location = New System.Drawing.Point(0, 26)
        Me.lcichkKartOzelKod2Zorunlu.Name = "lcichkKartOzelKod2Zorunlu"
        Me.lcichkKartOzelKod2Zorunlu.OptionsTableLayoutItem.RowIndex = 1
        Me.lcichkKartOzelKod2Zorunlu.Size = New System.Drawing.Size(221, 26)
        Me.lcichkKartOzelKod2Zorunlu.TextSize = New System.Drawing.Size(0, 0)
        Me.lcichkKartOzelKod2Zorunlu.TextVisible = False
        '
        'chkKartOzelKod2Zorunlu
        '
        Me.chkKartOzelKod2Zorunlu.EnterMoveNextControl = True
        Me.chkKartOzelKod2Zorunlu.Location = New System.Drawing.Point(480, 165)
        Me.chkKartOzelKod2Zorunlu.Name = "chkKartOzelKod2Zorunlu"
        Me.chkKartOzelKod2Zorunlu.Properties.Caption = "Kart Özel Kod 2 Zorunlu"
        Me.chkKartOzelKod2Zorunlu.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkKartOzelKod2Zorunlu.Size = New System.Drawing.Size(217, 20)
        Me.chkKartOzelKod2Zorunlu.StyleController = Me.layoutGenel
        Me.chkKartOzelKod2Zorunlu.TabIndex = 18
        Me.chkKartOzelKod2Zorunlu.Tag = "12"
        '
        'lcichkKartAciklama2Zorunlu
        '
        Me.lcichkKartAciklama2Zorunlu.Control = Me.chkKartAciklama2Zorunlu
        Me.lcichkKartAciklama2Zorunlu.Location = New System.Drawing.Point(221, 26)
        Me.lcichkKartAciklama2Zorunlu.Name = "lcichkKartAciklama2Zorunlu"
        Me.lcichkKartAciklama2Zorunlu.OptionsTableLayoutItem.ColumnIndex = 1
        Me.lcichkKartAciklama2Zorunlu.OptionsTableLayoutItem.RowIndex = 1
        Me.lcichkKartAciklama2Zorunlu.Size = New System.Drawing.Size(222, 26)
        Me.lcichkKartAciklama2Zorunlu.TextSize = New System.Drawing.Size(0, 0)
        Me.lcichkKartAciklama2Zorunlu.TextVisible = False
        '
        'chkKartAciklama2Zorunlu
        '
        Me.chkKartAciklama2Zorunlu.EnterMoveNextControl = True
        Me.chkKartAciklama2Zorunlu.Location = New System.Drawing.Point(701, 165)
        Me.chkKartAciklama2Zorunlu.Name = "chkKartAciklama2Zorunlu"
        Me.chkKartAciklama2Zorunlu.Properties.Caption = "Kart Açıklama 2 Zorunlu"
        Me.chkKartAciklama2Zorunlu.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkKartAciklama2Zorunlu.Size = New System.Drawing.Size(218, 20)
        Me.chkKartAciklama2Zorunlu.StyleController = Me.layoutGenel
        Me.chkKartAciklama2Zorunlu.TabIndex = 19
        Me.chkKartAciklama2Zorunlu.Tag = "12"
        '
        'lcichkKartOzelKod3Zorunlu
        '
        Me.lcichkKartOzelKod3Zorunlu.Control = Me.chkKartOzelKod3Zorunlu
        Me.lcichkKartOzelKod3Zorunlu.Location = New System.Drawing.Point(0, 52)
        Me.lcichkKartOzelKod3Zorunlu.Name = "lcichkKartOzelKod3Zorunlu"
        Me.lcichkKartOzelKod3Zorunlu.OptionsTableLayoutItem.RowIndex = 2
        Me.lcichkKartOzelKod3Zorunlu.Size = New System.Drawing.Size(221, 26)
        Me.lcichkKartOzelKod3Zorunlu.TextSize = New System.Drawing.Size(0, 0)
        Me.lcichkKartOzelKod3Zorunlu.TextVisible = False
        '
        'chkKartOzelKod3Zorunlu
        '
        Me.chkKartOzelKod3Zorunlu.EnterMoveNextControl = True
        Me.chkKartOzelKod3Zorunlu.Location = New System.Drawing.Point(480, 191)
        Me.chkKartOzelKod3Zorunlu.Name = "chkKartOzelKod3Zorunlu"
        Me.chkKartOzelKod3Zorunlu.Properties.Caption = "Kart Özel Kod 3 Zorunlu"
        Me.chkKartOzelKod3Zorunlu.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkKartOzelKod3Zorunlu.Size = New System.Drawing.Size(217, 20)
        Me.chkKartOzelKod3Zorunlu.StyleController = Me.layoutGenel
        Me.chkKartOzelKod3Zorunlu.TabIndex = 20
        Me.chkKartOzelKod3Zorunlu.Tag = "13"
        '
        'lcichkKartAciklama3Zorunlu
        '
        Me.lcichkKartAciklama3Zorunlu.Control = Me.chkKartAciklama3Zorunlu
        Me.lcichkKartAciklama3Zorunlu.Location = New System.Drawing.Point(221, 52)
        Me.lcichkKartAciklama3Zorunlu.Name = "lcichkKartAciklama3Zorunlu"
        Me.lcichkKartAciklama3Zorunlu.OptionsTableLayoutItem.ColumnIndex = 1
        Me.lcichkKartAciklama3Zorunlu.OptionsTableLayoutItem.RowIndex = 2
        Me.lcichkKartAciklama3Zorunlu.Size = New System.Drawing.Size(222, 26)
        Me.lcichkKartAciklama3Zorunlu.TextSize = New System.Drawing.Size(0, 0)
        Me.lcichkKartAciklama3Zorunlu.TextVisible = False
        '
        'chkKartAciklama3Zorunlu
        '
        Me.chkKartAciklama3Zorunlu.EnterMoveNextControl = True
        Me.chkKartAciklama3Zorunlu.Location = New System.Drawing.Point(701, 191)
        Me.chkKartAciklama3Zorunlu.Name = "chkKartAciklama3Zorunlu"
        Me.chkKartAciklama3Zorunlu.Properties.Caption = "Kart Açıklama 3 Zorunlu"
        Me.chkKartAciklama3Zorunlu.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkKartAciklama3Zorunlu.Size = New System.Drawing.Size(218, 20)
        Me.chkKartAciklama3Zorunlu.StyleController = Me.layoutGenel
        Me.chkKartAciklama3Zorunlu.TabIndex = 21
        Me.chkKartAciklama3Zorunlu.Tag = "13"
        '
        'lcichkKartOzelKod4Zorunlu
        '
        Me.lcichkKartOzelKod4Zorunlu.Control = Me.chkKartOzelKod4Zorunlu
        Me.lcichkKartOzelKod4Zorunlu.Location = New System.Drawing.Point(0, 78)
        Me.lcichkKartOzelKod4Zorunlu.Name = "lcichkKartOzelKod4Zorunlu"
        Me.lcichkKartOzelKod4Zorunlu.OptionsTableLayoutItem.RowIndex = 3
        Me.lcichkKartOzelKod4Zorunlu.Size = New System.Drawing.Size(221, 26)
        Me.lcichkKartOzelKod4Zorunlu.TextSize = New System.Drawing.Size(0, 0)
        Me.lcichkKartOzelKod4Zorunlu.TextVisible = False
        '
        'chkKartOzelKod4Zorunlu
        '
        Me.chkKartOzelKod4Zorunlu.EnterMoveNextControl = True
        Me.chkKartOzelKod4Zorunlu.Location = New System.Drawing.Point(480, 217)
        Me.chkKartOzelKod4Zorunlu.Name = "chkKartOzelKod4Zorunlu"
        Me.chkKartOzelKod4Zorunlu.Properties.Caption = "Kart Özel Kod 4 Zorunlu"
        Me.chkKartOzelKod4Zorunlu.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkKartOzelKod4Zorunlu.Size = New System.Drawing.Size(217, 20)
        Me.chkKartOzelKod4Zorunlu.StyleController = Me.layoutGenel
        Me.chkKartOzelKod4Zorunlu.TabIndex = 22
        Me.chkKartOzelKod4Zorunlu.Tag = "12"
        '
        'lcichkKartAciklama4Zorunlu
        '
        Me.lcichkKartAciklama4Zorunlu.Control = Me.chkKartAciklama4Zorunlu
        Me.lcichkKartAciklama4Zorunlu.Location = New System.Drawing.Point(221, 78)
        Me.lcichkKartAciklama4Zorunlu.Name = "lcichkKartAciklama4Zorunlu"
        Me.lcichkKartAciklama4Zorunlu.OptionsTableLayoutItem.ColumnIndex = 1
        Me.lcichkKartAciklama4Zorunlu.OptionsTableLayoutItem.RowIndex = 3
        Me.lcichkKartAciklama4Zorunlu.Size = New System.Drawing.Size(222, 26)
        Me.lcichkKartAciklama4Zorunlu.TextSize = New System.Drawing.Size(0, 0)
        Me.lcichkKartAciklama4Zorunlu.TextVisible = False
        '
        'chkKartAciklama4Zorunlu
        '
        Me.chkKartAciklama4Zorunlu.EnterMoveNextControl = True
        Me.chkKartAciklama4Zorunlu.Location = New System.Drawing.Point(701, 217)
        Me.chkKartAciklama4Zorunlu.Name = "chkKartAciklama4Zorunlu"
        Me.chkKartAciklama4Zorunlu.Properties.Caption = "Kart Açıklama 4 Zorunlu"
        Me.chkKartAciklama4Zorunlu.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkKartAciklama4Zorunlu.Size = New System.Drawing.Size(218, 20)
        Me.chkKartAciklama4Zorunlu.StyleController = Me.layoutGenel
        Me.chkKartAciklama4Zorunlu.TabIndex = 23
        Me.chkKartAciklama4Zorunlu.Tag = "12"
        '
        'lcichkKartOzelKod5Zorunlu
        '
        Me.lcichkKartOzelKod5Zorunlu.Control = Me.chkKartOzelKod5Zorunlu
        Me.lcichkKartOzelKod5Zorunlu.Location = New System.Drawing.Point(0, 104)
        Me.lcichkKartOzelKod5Zorunlu.Name = "lcichkKartOzelKod5Zorunlu"
        Me.lcichkKartOzelKod5Zorunlu.OptionsTableLayoutItem.RowIndex = 4
        Me.lcichkKartOzelKod5Zorunlu.Size = New System.Drawing.Size(221, 26)
        Me.lcichkKartOzelKod5Zorunlu.TextSize = New System.Drawing.Size(0, 0)
        Me.lcichkKartOzelKod5Zorunlu.TextVisible = False
        '
        'chkKartOzelKod5Zorunlu
        '
        Me.chkKartOzelKod5Zorunlu.EnterMoveNextControl = True
        Me.chkKartOzelKod5Zorunlu.Location = New System.Drawing.Point(480, 243)
        Me.chkKartOzelKod5Zorunlu.Name = "chkKartOzelKod5Zorunlu"
        Me.chkKartOzelKod5Zorunlu.Properties.Caption = "Kart Özel Kod 5 Zorunlu"
        Me.chkKartOzelKod5Zorunlu.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkKartOzelKod5Zorunlu.Size = New System.Drawing.Size(217, 20)
        Me.chkKartOzelKod5Zorunlu.StyleController = Me.layoutGenel
        Me.chkKartOzelKod5Zorunlu.TabIndex = 24
        Me.chkKartOzelKod5Zorunlu.Tag = "13"
        '
        'lcichkKartAciklama5Zorunlu
        '
        Me.lcichkKartAciklama5Zorunlu.Control = Me.chkKartAciklama5Zorunlu
        Me.lcichkKartAciklama5Zorunlu.Location = New System.Drawing.Point(221, 104)
        Me.lcichkKartAciklama5Zorunlu.Name = "lcichkKartAciklama5Zorunlu"
        Me.lcichkKartAciklama5Zorunlu.OptionsTableLayoutItem.ColumnIndex = 1
        Me.lcichkKartAciklama5Zorunlu.OptionsTableLayoutItem.RowIndex = 4
        Me.lcichkKartAciklama5Zorunlu.Size = New System.Drawing.Size(222, 26)
        Me.lcichkKartAciklama5Zorunlu.TextSize = New System.Drawing.Size(0, 0)
        Me.lcichkKartAciklama5Zorunlu.TextVisible = False
        '
        'chkKartAciklama5Zorunlu
        '
        Me.chkKartAciklama5Zorunlu.EnterMoveNextControl = True
        Me.chkKartAciklama5Zorunlu.Location = New System.Drawing.Point(701, 243)
        Me.chkKartAciklama5Zorunlu.Name = "chkKartAciklama5Zorunlu"
        Me.chkKartAciklama5Zorunlu.Properties.Caption = "Kart Açıklama 5 Zorunlu"
        Me.chkKartAciklama5Zorunlu.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkKartAciklama5Zorunlu.Size = New System.Drawing.Size(218, 20)
        Me.chkKartAciklama5Zorunlu.StyleController = Me.layoutGenel
        Me.chkKartAciklama5Zorunlu.TabIndex = 25
        Me.chkKartAciklama5Zorunlu.Tag = "13"
        '
        'spaceKartKodAciklama
        '
        Me.spaceKartKodAciklama.AllowHotTrack = False
        Me.spaceKartKodAciklama.Location = New System.Drawing.Point(0, 130)
        Me.spaceKartKodAciklama.Name = "spaceKartKodAciklama"
        Me.spaceKartKodAciklama.OptionsTableLayoutItem.ColumnSpan = 2
        Me.spaceKartKodAciklama.OptionsTableLayoutItem.RowIndex = 5
        Me.spaceKartKodAciklama.Size = New System.Drawing.Size(443, 53)
        Me.spaceKartKodAciklama.TextSize = New System.Drawing.Size(0, 0)
        '
        'grpFisZorunlu
        '
        Me.grpFisZorunlu.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lcichkFisOzelKod1Zorunlu, Me.lcichkFisOzelKod2Zorunlu, Me.lcichkFisOzelKod3Zorunlu, Me.lcichkFisAciklama1Zorunlu, Me.lcichkFisAciklama2Zorunlu, Me.lcichkFisAciklama3Zorunlu})
        Me.grpFisZorunlu.LayoutMode = DevExpress.XtraLayout.Utils.LayoutMode.Table
        Me.grpFisZorunlu.Location = New System.Drawing.Point(0, 321)
        Me.grpFisZorunlu.Name = "grpFisZorunlu"
        ColumnDefinition9.SizeType = System.Windows.Forms.SizeType.Percent
        ColumnDefinition9.Width = 33.333R
        ColumnDefinition10.SizeType = System.Windows.Forms.SizeType.Percent
        ColumnDefinition10.Width = 33.333R
        ColumnDefinition11.SizeType = System.Windows.Forms.SizeType.Percent
        ColumnDefinition11.Width = 33.334R
        Me.grpFisZorunlu.OptionsTableLayoutGroup.ColumnDefinitions.AddRange(New DevExpress.XtraLayout.ColumnDefinition() {ColumnDefinition9, ColumnDefinition10, ColumnDefinition11})
        RowDefinition19.Height = 26.0R
        RowDefinition19.SizeType = System.Windows.Forms.SizeType.Absolute
        RowDefinition20.Height = 26.0R
        RowDefinition20.SizeType = System.Windows.Forms.SizeType.Absolute
        Me.grpFisZorunlu.OptionsTableLayoutGroup.RowDefinitions.AddRange(New DevExpress.XtraLayout.RowDefinition() {RowDefinition19, RowDefinition20})
        Me.grpFisZorunlu.OptionsTableLayoutItem.ColumnSpan = 2
        Me.grpFisZorunlu.OptionsTableLayoutItem.RowIndex = 2
        Me.grpFisZorunlu.Padding = New DevExpress.XtraLayout.Utils.Padding(6, 6, 6, 6)
        Me.grpFisZorunlu.Size = New System.Drawing.Size(922, 84)
        Me.grpFisZorunlu.Text = "Fiş Zorunlu Alanları"
        '
        'lcichkFisOzelKod1Zorunlu
        '
        Me.lcichkFisOzelKod1Zorunlu.Control = Me.chkFisOzelKod1Zorunlu
        Me.lcichkFisOzelKod1Zorunlu.Location = New System.Drawing.Point(0, 0)
        Me.lcichkFisOzelKod1Zorunlu.Name = "lcichkFisOzelKod1Zorunlu"
        Me.lcichkFisOzelKod1Zorunlu.Size = New System.Drawing.Size(301, 26)
        Me.lcichkFisOzelKod1Zorunlu.TextSize = New System.Drawing.Size(0, 0)
        Me.lcichkFisOzelKod1Zorunlu.TextVisible = False
        '
        'chkFisOzelKod1Zorunlu
        '
        Me.chkFisOzelKod1Zorunlu.EnterMoveNextControl = True
        Me.chkFisOzelKod1Zorunlu.Location = New System.Drawing.Point(19, 360)
        Me.chkFisOzelKod1Zorunlu.Name = "chkFisOzelKod1Zorunlu"
        Me.chkFisOzelKod1Zorunlu.Properties.Caption = "Fiş Özel Kod 1 Zorunlu"
        Me.chkFisOzelKod1Zorunlu.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkFisOzelKod1Zorunlu.Size = New System.Drawing.Size(297, 20)
        Me.chkFisOzelKod1Zorunlu.StyleController = Me.layoutGenel
        Me.chkFisOzelKod1Zorunlu.TabIndex = 26
        Me.chkFisOzelKod1Zorunlu.Tag = "11"
        '
        'lcichkFisOzelKod2Zorunlu
        '
        Me.lcichkFisOzelKod2Zorunlu.Control = Me.chkFisOzelKod2Zorunlu
        Me.lcichkFisOzelKod2Zorunlu.Location = New System.Drawing.Point(301, 0)
        Me.lcichkFisOzelKod2Zorunlu.Name = "lcichkFisOzelKod2Zorunlu"
        Me.lcichkFisOzelKod2Zorunlu.OptionsTableLayoutItem.ColumnIndex = 1
        Me.lcichkFisOzelKod2Zorunlu.Size = New System.Drawing.Size(301, 26)
        Me.lcichkFisOzelKod2Zorunlu.TextSize = New System.Drawing.Size(0, 0)
        Me.lcichkFisOzelKod2Zorunlu.TextVisible = False
        '
        'chkFisOzelKod2Zorunlu
        '
        Me.chkFisOzelKod2Zorunlu.EnterMoveNextControl = True
        Me.chkFisOzelKod2Zorunlu.Location = New System.Drawing.Point(320, 360)
        Me.chkFisOzelKod2Zorunlu.Name = "chkFisOzelKod2Zorunlu"
        Me.chkFisOzelKod2Zorunlu.Properties.Caption = "Fiş Özel Kod 2 Zorunlu"
        Me.chkFisOzelKod2Zorunlu.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkFisOzelKod2Zorunlu.Size = New System.Drawing.Size(297, 20)
        Me.chkFisOzelKod2Zorunlu.StyleController = Me.layoutGenel
        Me.chkFisOzelKod2Zorunlu.TabIndex = 27
        Me.chkFisOzelKod2Zorunlu.Tag = "12"
        '
        'lcichkFisOzelKod3Zorunlu
        '
        Me.lcichkFisOzelKod3Zorunlu.Control = Me.chkFisOzelKod3Zorunlu
        Me.lcichkFisOzelKod3Zorunlu.Location = New System.Drawing.Point(602, 0)
        Me.lcichkFisOzelKod3Zorunlu.Name = "lcichkFisOzelKod3Zorunlu"
        Me.lcichkFisOzelKod3Zorunlu.OptionsTableLayoutItem.ColumnIndex = 2
        Me.lcichkFisOzelKod3Zorunlu.Size = New System.Drawing.Size(302, 26)
        Me.lcichkFisOzelKod3Zorunlu.TextSize = New System.Drawing.Size(0, 0)
        Me.lcichkFisOzelKod3Zorunlu.TextVisible = False
        '
        'chkFisOzelKod3Zorunlu
        '
        Me.chkFisOzelKod3Zorunlu.EnterMoveNextControl = True
        Me.chkFisOzelKod3Zorunlu.Location = New System.Drawing.Point(621, 360)
        Me.chkFisOzelKod3Zorunlu.Name = "chkFisOzelKod3Zorunlu"
        Me.chkFisOzelKod3Zorunlu.Properties.Caption = "Fiş Özel Kod 3 Zorunlu"
        Me.chkFisOzelKod3Zorunlu.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkFisOzelKod3Zorunlu.Size = New System.Drawing.Size(298, 20)
        Me.chkFisOzelKod3Zorunlu.StyleController = Me.layoutGenel
        Me.chkFisOzelKod3Zorunlu.TabIndex = 28
        Me.chkFisOzelKod3Zorunlu.Tag = "13"
        '
        'lcichkFisAciklama1Zorunlu
        '
        Me.lcichkFisAciklama1Zorunlu.Control = Me.chkFisAciklama1Zorunlu
        Me.lcichkFisAciklama1Zorunlu.Location = New System.Drawing.Point(0, 26)
        Me.lcichkFisAciklama1Zorunlu.Name = "lcichkFisAciklama1Zorunlu"
        Me.lcichkFisAciklama1Zorunlu.OptionsTableLayoutItem.RowIndex = 1
        Me.lcichkFisAciklama1Zorunlu.Size = New System.Drawing.Size(301, 26)
        Me.lcichkFisAciklama1Zorunlu.TextSize = New System.Drawing.Size(0, 0)
        Me.lcichkFisAciklama1Zorunlu.TextVisible = False
        '
        'chkFisAciklama1Zorunlu
        '
        Me.chkFisAciklama1Zorunlu.EnterMoveNextControl = True
        Me.chkFisAciklama1Zorunlu.Location = New System.Drawing.Point(19, 386)
        Me.chkFisAciklama1Zorunlu.Name = "chkFisAciklama1Zorunlu"
        Me.chkFisAciklama1Zorunlu.Properties.Caption = "Fiş Açıklama 1 Zorunlu"
        Me.chkFisAciklama1Zorunlu.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkFisAciklama1Zorunlu.Size = New System.Drawing.Size(297, 20)
        Me.chkFisAciklama1Zorunlu.StyleController = Me.layoutGenel
        Me.chkFisAciklama1Zorunlu.TabIndex = 29
        Me.chkFisAciklama1Zorunlu.Tag = "11"
        '
        'lcichkFisAciklama2Zorunlu
        '
        Me.lcichkFisAciklama2Zorunlu.Control = Me.chkFisAciklama2Zorunlu
        Me.lcichkFisAciklama2Zorunlu.Location = New System.Drawing.Point(301, 26)
        Me.lcichkFisAciklama2Zorunlu.Name = "lcichkFisAciklama2Zorunlu"
        Me.lcichkFisAciklama2Zorunlu.OptionsTableLayoutItem.ColumnIndex = 1
        Me.lcichkFisAciklama2Zorunlu.OptionsTableLayoutItem.RowIndex = 1
        Me.lcichkFisAciklama2Zorunlu.Size = New System.Drawing.Size(301, 26)
        Me.lcichkFisAciklama2Zorunlu.TextSize = New System.Drawing.Size(0, 0)
        Me.lcichkFisAciklama2Zorunlu.TextVisible = False
        '
        'chkFisAciklama2Zorunlu
        '
        Me.chkFisAciklama2Zorunlu.EnterMoveNextControl = True
        Me.chkFisAciklama2Zorunlu.Location = New System.Drawing.Point(320, 386)
        Me.chkFisAciklama2Zorunlu.Name = "chkFisAciklama2Zorunlu"
        Me.chkFisAciklama2Zorunlu.Properties.Caption = "Fiş Açıklama 2 Zorunlu"
        Me.chkFisAciklama2Zorunlu.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkFisAciklama2Zorunlu.Size = New System.Drawing.Size(297, 20)
        Me.chkFisAciklama2Zorunlu.StyleController = Me.layoutGenel
        Me.chkFisAciklama2Zorunlu.TabIndex = 30
        Me.chkFisAciklama2Zorunlu.Tag = "12"
        '
        'lcichkFisAciklama3Zorunlu
        '
        Me.lcichkFisAciklama3Zorunlu.Control = Me.chkFisAciklama3Zorunlu
        Me.lcichkFisAciklama3Zorunlu.Location = New System.Drawing.Point(602, 26)
        Me.lcichkFisAciklama3Zorunlu.Name = "lcichkFisAciklama3Zorunlu"
        Me.lcichkFisAciklama3Zorunlu.OptionsTableLayoutItem.ColumnIndex = 2
        Me.lcichkFisAciklama3Zorunlu.OptionsTableLayoutItem.RowIndex = 1
        Me.lcichkFisAciklama3Zorunlu.Size = New System.Drawing.Size(302, 26)
        Me.lcichkFisAciklama3Zorunlu.TextSize = New System.Drawing.Size(0, 0)
        Me.lcichkFisAciklama3Zorunlu.TextVisible = False
        '
        'chkFisAciklama3Zorunlu
        '
        Me.chkFisAciklama3Zorunlu.EnterMoveNextControl = True
        Me.chkFisAciklama3Zorunlu.Location = New System.Drawing.Point(621, 386)
        Me.chkFisAciklama3Zorunlu.Name = "chkFisAciklama3Zorunlu"
        Me.chkFisAciklama3Zorunlu.Properties.Caption = "Fiş Açıklama 3 Zorunlu"
        Me.chkFisAciklama3Zorunlu.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkFisAciklama3Zorunlu.Size = New System.Drawing.Size(298, 20)
        Me.chkFisAciklama3Zorunlu.StyleController = Me.layoutGenel
        Me.chkFisAciklama3Zorunlu.TabIndex = 31
        Me.chkFisAciklama3Zorunlu.Tag = "13"
        '
        'tabKullaniciParametreleri
        '
        Me.tabKullaniciParametreleri.Controls.Add(Me.layoutKullanici)
        Me.tabKullaniciParametreleri.ImageOptions.Image = CType(resources.GetObject("tabKullaniciParametreleri.ImageOptions.Image"), System.Drawing.Image)
        Me.tabKullaniciParametreleri.Name = "tabKullaniciParametreleri"
        Me.tabKullaniciParametreleri.Size = New System.Drawing.Size(938, 421)
        Me.tabKullaniciParametreleri.Text = "Kullanıcı Parametreleri"
        '
        'layoutKullanici
        '
        Me.layoutKullanici.AllowCustomization = False
        Me.layoutKullanici.Controls.Add(Me.txtKartOzelKod1)
        Me.layoutKullanici.Controls.Add(Me.txtKartOzelKod2)
        Me.layoutKullanici.Controls.Add(Me.txtKartOzelKod3)
        Me.layoutKullanici.Controls.Add(Me.txtKartOzelKod4)
        Me.layoutKullanici.Controls.Add(Me.txtKartOzelKod5)
        Me.layoutKullanici.Controls.Add(Me.txtKartAciklama1)
        Me.layoutKullanici.Controls.Add(Me.txtKartAciklama2)
        Me.layoutKullanici.Controls.Add(Me.txtKartAciklama3)
        Me.layoutKullanici.Controls.Add(Me.txtKartAciklama4)
        Me.layoutKullanici.Controls.Add(Me.txtKartAciklama5)
        Me.layoutKullanici.Controls.Add(Me.txtFisOzelKod1)
        Me.layoutKullanici.Controls.Add(Me.txtFisOzelKod2)
        Me.layoutKullanici.Controls.Add(Me.txtFisOzelKod3)
        Me.layoutKullanici.Controls.Add(Me.txtFisAciklama1)
        Me.layoutKullanici.Controls.Add(Me.txtFisAciklama2)
        Me.layoutKullanici.Controls.Add(Me.txtFisAciklama3)
        Me.layoutKullanici.Dock = System.Windows.Forms.DockStyle.Fill
        Me.layoutKullanici.Location = New System.Drawing.Point(0, 0)
        Me.layoutKullanici.Name = "layoutKullanici"
        Me.layoutKullanici.Root = Me.layoutKullaniciRoot
        Me.layoutKullanici.Size = New System.Drawing.Size(938, 421)
        Me.layoutKullanici.TabIndex = 0
        '
        'layoutKullaniciRoot
        '
        Me.layoutKullaniciRoot.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.layoutKullaniciRoot.GroupBordersVisible = False
        Me.layoutKullaniciRoot.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.grpKartKodOnDeger, Me.grpKartAciklamaOnDeger, Me.grpFisOnDeger})
        Me.layoutKullaniciRoot.LayoutMode = DevExpress.XtraLayout.Utils.LayoutMode.Table
        Me.layoutKullaniciRoot.Name = "layoutKullaniciRoot"
        ColumnDefinition12.SizeType = System.Windows.Forms.SizeType.Percent
        ColumnDefinition12.Width = 33.333R
        ColumnDefinition13.SizeType = System.Windows.Forms.SizeType.Percent
        ColumnDefinition13.Width = 33.333R
        ColumnDefinition14.SizeType = System.Windows.Forms.SizeType.Percent
        ColumnDefinition14.Width = 33.334R
        Me.layoutKullaniciRoot.OptionsTableLayoutGroup.ColumnDefinitions.AddRange(New DevExpress.XtraLayout.ColumnDefinition() {ColumnDefinition12, ColumnDefinition13, ColumnDefinition14})
        RowDefinition21.Height = 100.0R
        RowDefinition21.SizeType = System.Windows.Forms.SizeType.Percent
        Me.layoutKullaniciRoot.OptionsTableLayoutGroup.RowDefinitions.AddRange(New DevExpress.XtraLayout.RowDefinition() {RowDefinition21})
        Me.layoutKullaniciRoot.Padding = New DevExpress.XtraLayout.Utils.Padding(8, 8, 8, 8)
        Me.layoutKullaniciRoot.Size = New System.Drawing.Size(938, 421)
        Me.layoutKullaniciRoot.TextVisible = False
        '
        'grpKartKodOnDeger
        '
        Me.grpKartKodOnDeger.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lcitxtKartOzelKod1, Me.lcitxtKartOzelKod2, Me.lcitxtKartOzelKod3, Me.lcitxtKartOzelKod4, Me.lcitxtKartOzelKod5, Me.spaceKartKodOnDeger})
        Me.grpKartKodOnDeger.LayoutMode = DevExpress.XtraLayout.Utils.LayoutMode.Table
        Me.grpKartKodOnDeger.Location = New System.Drawing.Point(0, 0)
        Me.grpKartKodOnDeger.Name = "grpKartKodOnDeger"
        ColumnDefinition15.SizeType = System.Windows.Forms.SizeType.Percent
        ColumnDefinition15.Width = 100.0R
        Me.grpKartKodOnDeger.OptionsTableLayoutGroup.ColumnDefinitions.AddRange(New DevExpress.XtraLayout.ColumnDefinition() {ColumnDefinition15})
        RowDefinition22.Height = 26.0R
        RowDefinition22.SizeType = System.Windows.Forms.SizeType.Absolute
        RowDefinition23.Height = 26.0R
        RowDefinition23.SizeType = System.Windows.Forms.SizeType.Absolute
        RowDefinition24.Height = 26.0R
        RowDefinition24.SizeType = System.Windows.Forms.SizeType.Absolute
        RowDefinition25.Height = 26.0R
        RowDefinition25.SizeType = System.Windows.Forms.SizeType.Absolute
        RowDefinition26.Height = 26.0R
        RowDefinition26.SizeType = System.Windows.Forms.SizeType.Absolute
        RowDefinition27.Height = 100.0R
        RowDefinition27.SizeType = System.Windows.Forms.SizeType.Percent
        Me.grpKartKodOnDeger.OptionsTableLayoutGroup.RowDefinitions.AddRange(New DevExpress.XtraLayout.RowDefinition() {RowDefinition22, RowDefinition23, RowDefinition24, RowDefinition25, RowDefinition26, RowDefinition27})
        Me.grpKartKodOnDeger.Padding = New DevExpress.XtraLayout.Utils.Padding(6, 6, 6, 6)
        Me.grpKartKodOnDeger.Size = New System.Drawing.Size(307, 405)
        Me.grpKartKodOnDeger.Text = "Kart Özel Kod Ön Değerleri"
        '
        'lcitxtKartOzelKod1
        '
        Me.lcitxtKartOzelKod1.Control = Me.txtKartOzelKod1
        Me.lcitxtKartOzelKod1.Location = New System.Drawing.Point(0, 0)
        Me.lcitxtKartOzelKod1.Name = "lcitxtKartOzelKod1"
        Me.lcitxtKartOzelKod1.Size = New System.Drawing.Size(289, 26)
        Me.lcitxtKartOzelKod1.Text = "Kart Özel Kod 1"
        Me.lcitxtKartOzelKod1.TextSize = New System.Drawing.Size(74, 13)
        '
        'txtKartOzelKod1
        '
        Me.txtKartOzelKod1.EnterMoveNextControl = True
        Me.txtKartOzelKod1.Location = New System.Drawing.Point(105, 39)
        Me.txtKartOzelKod1.Name = "txtKartOzelKod1"
        Me.txtKartOzelKod1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(9, DevExpress.XtraEditors.Controls.ButtonPredefines), "", -1, True, True, False, EditorButtonImageOptions3, New DevExpress.Utils.KeyShortcut(CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys)), SerializableAppearanceObject9, SerializableAppearanceObject10, SerializableAppearanceObject11, SerializableAppearanceObject12, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.txtKartOzelKod1.Properties.MaxLength = 40
        Me.txtKartOzelKod1.Size = New System.Drawing.Size(199, 22)
        Me.txtKartOzelKod1.StyleController = Me.layoutKullanici
        Me.txtKartOzelKod1.TabIndex = 0
        Me.txtKartOzelKod1.Tag = "1"
        '
        'lcitxtKartOzelKod2
        '
        Me.lcitxtKartOzelKod2.Control = Me.txtKartOzelKod2
        Me.lcitxtKartOzelKod2.Location = New System.Drawing.Point(0, 26)
        Me.lcitxtKartOzelKod2.Name = "lcitxtKartOzelKod2"
        Me.lcitxtKartOzelKod2.OptionsTableLayoutItem.RowIndex = 1
        Me.lcitxtKartOzelKod2.Size = New System.Drawing.Size(289, 26)
        Me.lcitxtKartOzelKod2.Text = "Kart Özel Kod 2"
        Me.lcitxtKartOzelKod2.TextSize = New System.Drawing.Size(74, 13)
        '
        'txtKartOzelKod2
        '
        Me.txtKartOzelKod2.EnterMoveNextControl = True
        Me.txtKartOzelKod2.Location = New System.Drawing.Point(105, 65)
        Me.txtKartOzelKod2.Name = "txtKartOzelKod2"
        Me.txtKartOzelKod2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(9, DevExpress.XtraEditors.Controls.ButtonPredefines), "", -1, True, True, False, EditorButtonImageOptions4, New DevExpress.Utils.KeyShortcut(CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys)), SerializableAppearanceObject13, SerializableAppearanceObject14, SerializableAppearanceObject15, SerializableAppearanceObject16, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.txtKartOzelKod2.Properties.MaxLength = 40
        Me.txtKartOzelKod2.Size = New System.Drawing.Size(199, 22)
        Me.txtKartOzelKod2.StyleController = Me.layoutKullanici
        Me.txtKartOzelKod2.TabIndex = 1
        Me.txtKartOzelKod2.Tag = "2"
        '
        'lcitxtKartOzelKod3
        '
        Me.lcitxtKartOzelKod3.Control = Me.txtKartOzelKod3
        Me.lcitxtKartOzelKod3.Location = New System.Drawing.Point(0, 52)
        Me.lcitxtKartOzelKod3.Name = "lcitxtKartOzelKod3"
        Me.lcitxtKartOzelKod3.OptionsTableLayoutItem.RowIndex = 2
        Me.lcitxtKartOzelKod3.Size = New System.Drawing.Size(289, 26)
        Me.lcitxtKartOzelKod3.Text = "Kart Özel Kod 3"
        Me.lcitxtKartOzelKod3.TextSize = New System.Drawing.Size(74, 13)
        '
        'txtKartOzelKod3
        '
        Me.txtKartOzelKod3.EnterMoveNextControl = True
        Me.txtKartOzelKod3.Location = New System.Drawing.Point(105, 91)
        Me.txtKartOzelKod3.Name = "txtKartOzelKod3"
        Me.txtKartOzelKod3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(9, DevExpress.XtraEditors.Controls.ButtonPredefines), "", -1, True, True, False, EditorButtonImageOptions5, New DevExpress.Utils.KeyShortcut(CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys)), SerializableAppearanceObject17, SerializableAppearanceObject18, SerializableAppearanceObject19, SerializableAppearanceObject20, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.txtKartOzelKod3.Properties.MaxLength = 40
        Me.txtKartOzelKod3.Size = New System.Drawing.Size(199, 22)
        Me.txtKartOzelKod3.StyleController = Me.layoutKullanici
        Me.txtKartOzelKod3.TabIndex = 2
        Me.txtKartOzelKod3.Tag = "3"
        '
        'lcitxtKartOzelKod4
        '
        Me.lcitxtKartOzelKod4.Control = Me.txtKartOzelKod4
        Me.lcitxtKartOzelKod4.Location = New System.Drawing.Point(0, 78)
        Me.lcitxtKartOzelKod4.Name = "lcitxtKartOzelKod4"
        Me.lcitxtKartOzelKod4.OptionsTableLayoutItem.RowIndex = 3
        Me.lcitxtKartOzelKod4.Size = New System.Drawing.Size(289, 26)
        Me.lcitxtKartOzelKod4.Text = "Kart Özel Kod 4"
        Me.lcitxtKartOzelKod4.TextSize = New System.Drawing.Size(74, 13)
        '
        'txtKartOzelKod4
        '
        Me.txtKartOzelKod4.EnterMoveNextControl = True
        Me.txtKartOzelKod4.Location = New System.Drawing.Point(105, 117)
        Me.txtKartOzelKod4.Name = "txtKartOzelKod4"
        Me.txtKartOzelKod4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(9, DevExpress.XtraEditors.Controls.ButtonPredefines), "", -1, True, True, False, EditorButtonImageOptions6, New DevExpress.Utils.KeyShortcut(CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys)), SerializableAppearanceObject21, SerializableAppearanceObject22, SerializableAppearanceObject23, SerializableAppearanceObject24, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.txtKartOzelKod4.Properties.MaxLength = 40
        Me.txtKartOzelKod4.Size = New System.Drawing.Size(199, 22)
        Me.txtKartOzelKod4.StyleController = Me.layoutKullanici
        Me.txtKartOzelKod4.TabIndex = 3
        Me.txtKartOzelKod4.Tag = "4"
        '
        'lcitxtKartOzelKod5
        '
        Me.lcitxtKartOzelKod5.Control = Me.txtKartOzelKod5
        Me.lcitxtKartOzelKod5.Location = New System.Drawing.Point(0, 104)
        Me.lcitxtKartOzelKod5.Name = "lcitxtKartOzelKod5"
        Me.lcitxtKartOzelKod5.OptionsTableLayoutItem.RowIndex = 4
        Me.lcitxtKartOzelKod5.Size = New System.Drawing.Size(289, 26)
        Me.lcitxtKartOzelKod5.Text = "Kart Özel Kod 5"
        Me.lcitxtKartOzelKod5.TextSize = New System.Drawing.Size(74, 13)
        '
        'txtKartOzelKod5
        '
        Me.txtKartOzelKod5.EnterMoveNextControl = True
        Me.txtKartOzelKod5.Location = New System.Drawing.Point(105, 143)
        Me.txtKartOzelKod5.Name = "txtKartOzelKod5"
        Me.txtKartOzelKod5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(9, DevExpress.XtraEditors.Controls.ButtonPredefines), "", -1, True, True, False, EditorButtonImageOptions7, New DevExpress.Utils.KeyShortcut(CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys)), SerializableAppearanceObject25, SerializableAppearanceObject26, SerializableAppearanceObject27, SerializableAppearanceObject28, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.txtKartOzelKod5.Properties.MaxLength = 40
        Me.txtKartOzelKod5.Size = New System.Drawing.Size(199, 22)
        Me.txtKartOzelKod5.StyleController = Me.layoutKullanici
        Me.txtKartOzelKod5.TabIndex = 4
        Me.txtKartOzelKod5.Tag = "5"
        '
        'spaceKartKodOnDeger
        '
        Me.spaceKartKodOnDeger.AllowHotTrack = False
        Me.spaceKartKodOnDeger.Location = New System.Drawing.Point(0, 130)
        Me.spaceKartKodOnDeger.Name = "spaceKartKodOnDeger"
        Me.spaceKartKodOnDeger.OptionsTableLayoutItem.RowIndex = 5
        Me.spaceKartKodOnDeger.Size = New System.Drawing.Size(289, 237)
        Me.spaceKartKodOnDeger.TextSize = New System.Drawing.Size(0, 0)
        '
        'grpKartAciklamaOnDeger
        '
        Me.grpKartAciklamaOnDeger.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lcitxtKartAciklama1, Me.lcitxtKartAciklama2, Me.lcitxtKartAciklama3, Me.lcitxtKartAciklama4, Me.lcitxtKartAciklama5, Me.spaceKartAciklamaOnDeger})
        Me.grpKartAciklamaOnDeger.LayoutMode = DevExpress.XtraLayout.Utils.LayoutMode.Table
        Me.grpKartAciklamaOnDeger.Location = New System.Drawing.Point(307, 0)
        Me.grpKartAciklamaOnDeger.Name = "grpKartAciklamaOnDeger"
        ColumnDefinition16.SizeType = System.Windows.Forms.SizeType.Percent
        ColumnDefinition16.Width = 100.0R
        Me.grpKartAciklamaOnDeger.OptionsTableLayoutGroup.ColumnDefinitions.AddRange(New DevExpress.XtraLayout.ColumnDefinition() {ColumnDefinition16})
        RowDefinition28.Height = 26.0R
        RowDefinition28.SizeType = System.Windows.Forms.SizeType.Absolute
        RowDefinition29.Height = 26.0R
        RowDefinition29.SizeType = System.Windows.Forms.SizeType.Absolute
        RowDefinition30.Height = 26.0R
        RowDefinition30.SizeType = System.Windows.Forms.SizeType.Absolute
        RowDefinition31.Height = 26.0R
        RowDefinition31.SizeType = System.Windows.Forms.SizeType.Absolute
        RowDefinition32.Height = 26.0R
        RowDefinition32.SizeType = System.Windows.Forms.SizeType.Absolute
        RowDefinition33.Height = 100.0R
        RowDefinition33.SizeType = System.Windows.Forms.SizeType.Percent
        Me.grpKartAciklamaOnDeger.OptionsTableLayoutGroup.RowDefinitions.AddRange(New DevExpress.XtraLayout.RowDefinition() {RowDefinition28, RowDefinition29, RowDefinition30, RowDefinition31, RowDefinition32, RowDefinition33})
        Me.grpKartAciklamaOnDeger.OptionsTableLayoutItem.ColumnIndex = 1
        Me.grpKartAciklamaOnDeger.Padding = New DevExpress.XtraLayout.Utils.Padding(6, 6, 6, 6)
        Me.grpKartAciklamaOnDeger.Size = New System.Drawing.Size(307, 405)
        Me.grpKartAciklamaOnDeger.Text = "Kart Açıklama Ön Değerleri"
        '
        'lcitxtKartAciklama1
        '
        Me.lcitxtKartAciklama1.Control = Me.txtKartAciklama1
        Me.lcitxtKartAciklama1.Location = New System.Drawing.Point(0, 0)
        Me.lcitxtKartAciklama1.Name = "lcitxtKartAciklama1"
        Me.lcitxtKartAciklama1.Size = New System.Drawing.Size(289, 26)
        Me.lcitxtKartAciklama1.Text = "Kart Açıklama 1"
        Me.lcitxtKartAciklama1.TextSize = New System.Drawing.Size(74, 13)
        '
        'txtKartAciklama1
        '
        Me.txtKartAciklama1.EnterMoveNextControl = True
        Me.txtKartAciklama1.Location = New System.Drawing.Point(412, 39)
        Me.txtKartAciklama1.Name = "txtKartAciklama1"
        Me.txtKartAciklama1.Properties.MaxLength = 80
        Me.txtKartAciklama1.Size = New System.Drawing.Size(199, 22)
        Me.txtKartAciklama1.StyleController = Me.layoutKullanici
        Me.txtKartAciklama1.TabIndex = 5
        Me.txtKartAciklama1.Tag = "12"
        '
        'lcitxtKartAciklama2
        '
        Me.lcitxtKartAciklama2.Control = Me.txtKartAciklama2
        Me.lcitxtKartAciklama2.Location = New System.Drawing.Point(0, 26)
        Me.lcitxtKartAciklama2.Name = "lcitxtKartAciklama2"
        Me.lcitxtKartAciklama2.OptionsTableLayoutItem.RowIndex = 1
        Me.lcitxtKartAciklama2.Size = New System.Drawing.Size(289, 26)
        Me.lcitxtKartAciklama2.Text = "Kart Açıklama 2"
        Me.lcitxtKartAciklama2.TextSize = New System.Drawing.Size(74, 13)
        '
        'txtKartAciklama2
        '
        Me.txtKartAciklama2.EnterMoveNextControl = True
        Me.txtKartAciklama2.Location = New System.Drawing.Point(412, 65)
        Me.txtKartAciklama2.Name = "txtKartAciklama2"
        Me.txtKartAciklama2.Properties.MaxLength = 80
        Me.txtKartAciklama2.Size = New System.Drawing.Size(199, 22)
        Me.txtKartAciklama2.StyleController = Me.layoutKullanici
        Me.txtKartAciklama2.TabIndex = 6
        Me.txtKartAciklama2.Tag = "13"
        '
        'lcitxtKartAciklama3
        '
        Me.lcitxtKartAciklama3.Control = Me.txtKartAciklama3
        Me.lcitxtKartAciklama3.Location = New System.Drawing.Point(0, 52)
        Me.lcitxtKartAciklama3.Name = "lcitxtKartAciklama3"
        Me.lcitxtKartAciklama3.OptionsTableLayoutItem.RowIndex = 2
        Me.lcitxtKartAciklama3.Size = New System.Drawing.Size(289, 26)
        Me.lcitxtKartAciklama3.Text = "Kart Açıklama 3"
        Me.lcitxtKartAciklama3.TextSize = New System.Drawing.Size(74, 13)
        '
        'txtKartAciklama3
        '
        Me.txtKartAciklama3.EnterMoveNextControl = True
        Me.txtKartAciklama3.Location = New System.Drawing.Point(412, 91)
        Me.txtKartAciklama3.Name = "txtKartAciklama3"
        Me.txtKartAciklama3.Properties.MaxLength = 80
        Me.txtKartAciklama3.Size = New System.Drawing.Size(199, 22)
        Me.txtKartAciklama3.StyleController = Me.layoutKullanici
        Me.txtKartAciklama3.TabIndex = 7
        Me.txtKartAciklama3.Tag = "14"
        '
        'lcitxtKartAciklama4
        '
        Me.lcitxtKartAciklama4.Control = Me.txtKartAciklama4
        Me.lcitxtKartAciklama4.Location = New System.Drawing.Point(0, 78)
        Me.lcitxtKartAciklama4.Name = "lcitxtKartAciklama4"
        Me.lcitxtKartAciklama4.OptionsTableLayoutItem.RowIndex = 3
        Me.lcitxtKartAciklama4.Size = New System.Drawing.Size(289, 26)
        Me.lcitxtKartAciklama4.Text = "Kart Açıklama 4"
        Me.lcitxtKartAciklama4.TextSize = New System.Drawing.Size(74, 13)
        '
        'txtKartAciklama4
        '
        Me.txtKartAciklama4.EnterMoveNextControl = True
        Me.txtKartAciklama4.Location = New System.Drawing.Point(412, 117)
        Me.txtKartAciklama4.Name = "txtKartAciklama4"
        Me.txtKartAciklama4.Properties.MaxLength = 80
        Me.txtKartAciklama4.Size = New System.Drawing.Size(199, 22)
        Me.txtKartAciklama4.StyleController = Me.layoutKullanici
        Me.txtKartAciklama4.TabIndex = 8
        Me.txtKartAciklama4.Tag = "13"
        '
        'lcitxtKartAciklama5
        '
        Me.lcitxtKartAciklama5.Control = Me.txtKartAciklama5
        Me.lcitxtKartAciklama5.Location = New System.Drawing.Point(0, 104)
        Me.lcitxtKartAciklama5.Name = "lcitxtKartAciklama5"
        Me.lcitxtKartAciklama5.OptionsTableLayoutItem.RowIndex = 4
        Me.lcitxtKartAciklama5.Size = New System.Drawing.Size(289, 26)
        Me.lcitxtKartAciklama5.Text = "Kart Açıklama 5"
        Me.lcitxtKartAciklama5.TextSize = New System.Drawing.Size(74, 13)
        '
        'txtKartAciklama5
        '
        Me.txtKartAciklama5.EnterMoveNextControl = True
        Me.txtKartAciklama5.Location = New System.Drawing.Point(412, 143)
        Me.txtKartAciklama5.Name = "txtKartAciklama5"
        Me.txtKartAciklama5.Properties.MaxLength = 80
        Me.txtKartAciklama5.Size = New System.Drawing.Size(199, 22)
        Me.txtKartAciklama5.StyleController = Me.layoutKullanici
        Me.txtKartAciklama5.TabIndex = 9
        Me.txtKartAciklama5.Tag = "14"
        '
        'spaceKartAciklamaOnDeger
        '
        Me.spaceKartAciklamaOnDeger.AllowHotTrack = False
        Me.spaceKartAciklamaOnDeger.Location = New System.Drawing.Point(0, 130)
        Me.spaceKartAciklamaOnDeger.Name = "spaceKartAciklamaOnDeger"
        Me.spaceKartAciklamaOnDeger.OptionsTableLayoutItem.RowIndex = 5
        Me.spaceKartAciklamaOnDeger.Size = New System.Drawing.Size(289, 237)
        Me.spaceKartAciklamaOnDeger.TextSize = New System.Drawing.Size(0, 0)
        '
        'grpFisOnDeger
        '
        Me.grpFisOnDeger.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lcitxtFisOzelKod1, Me.lcitxtFisOzelKod2, Me.lcitxtFisOzelKod3, Me.lcitxtFisAciklama1, Me.lcitxtFisAciklama2, Me.lcitxtFisAciklama3, Me.spaceFisOnDeger})
        Me.grpFisOnDeger.LayoutMode = DevExpress.XtraLayout.Utils.LayoutMode.Table
        Me.grpFisOnDeger.Location = New System.Drawing.Point(614, 0)
        Me.grpFisOnDeger.Name = "grpFisOnDeger"
        ColumnDefinition17.SizeType = System.Windows.Forms.SizeType.Percent
        ColumnDefinition17.Width = 100.0R
        Me.grpFisOnDeger.OptionsTableLayoutGroup.ColumnDefinitions.AddRange(New DevExpress.XtraLayout.ColumnDefinition() {ColumnDefinition17})
        RowDefinition34.Height = 26.0R
        RowDefinition34.SizeType = System.Windows.Forms.SizeType.Absolute
        RowDefinition35.Height = 26.0R
        RowDefinition35.SizeType = System.Windows.Forms.SizeType.Absolute
        RowDefinition36.Height = 26.0R
        RowDefinition36.SizeType = System.Windows.Forms.SizeType.Absolute
        RowDefinition37.Height = 26.0R
        RowDefinition37.SizeType = System.Windows.Forms.SizeType.Absolute
        RowDefinition38.Height = 26.0R
        RowDefinition38.SizeType = System.Windows.Forms.SizeType.Absolute
        RowDefinition39.Height = 26.0R
        RowDefinition39.SizeType = System.Windows.Forms.SizeType.Absolute
        RowDefinition40.Height = 100.0R
        RowDefinition40.SizeType = System.Windows.Forms.SizeType.Percent
        Me.grpFisOnDeger.OptionsTableLayoutGroup.RowDefinitions.AddRange(New DevExpress.XtraLayout.RowDefinition() {RowDefinition34, RowDefinition35, RowDefinition36, RowDefinition37, RowDefinition38, RowDefinition39, RowDefinition40})
        Me.grpFisOnDeger.OptionsTableLayoutItem.ColumnIndex = 2
        Me.grpFisOnDeger.Padding = New DevExpress.XtraLayout.Utils.Padding(6, 6, 6, 6)
        Me.grpFisOnDeger.Size = New System.Drawing.Size(308, 405)
        Me.grpFisOnDeger.Text = "Fiş Ön Değerleri"
        '
        'lcitxtFisOzelKod1
        '
        Me.lcitxtFisOzelKod1.Control = Me.txtFisOzelKod1
        Me.lcitxtFisOzelKod1.Location = New System.Drawing.Point(0, 0)
        Me.lcitxtFisOzelKod1.Name = "lcitxtFisOzelKod1"
        Me.lcitxtFisOzelKod1.Size = New System.Drawing.Size(290, 26)
        Me.lcitxtFisOzelKod1.Text = "Fiş Özel Kod 1"
        Me.lcitxtFisOzelKod1.TextSize = New System.Drawing.Size(74, 13)
        '
        'txtFisOzelKod1
        '
        Me.txtFisOzelKod1.EnterMoveNextControl = True
        Me.txtFisOzelKod1.Location = New System.Drawing.Point(719, 39)
        Me.txtFisOzelKod1.Name = "txtFisOzelKod1"
        Me.txtFisOzelKod1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(9, DevExpress.XtraEditors.Controls.ButtonPredefines), "", -1, True, True, False, EditorButtonImageOptions8, New DevExpress.Utils.KeyShortcut(CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys)), SerializableAppearanceObject29, SerializableAppearanceObject30, SerializableAppearanceObject31, SerializableAppearanceObject32, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.txtFisOzelKod1.Properties.MaxLength = 40
        Me.txtFisOzelKod1.Size = New System.Drawing.Size(200, 22)
        Me.txtFisOzelKod1.StyleController = Me.layoutKullanici
        Me.txtFisOzelKod1.TabIndex = 10
        Me.txtFisOzelKod1.Tag = "6"
        '
        'lcitxtFisOzelKod2
        '
        Me.lcitxtFisOzelKod2.Control = Me.txtFisOzelKod2
        Me.lcitxtFisOzelKod2.Location = New System.Drawing.Point(0, 26)
        Me.lcitxtFisOzelKod2.Name = "lcitxtFisOzelKod2"
        Me.lcitxtFisOzelKod2.OptionsTableLayoutItem.RowIndex = 1
        Me.lcitxtFisOzelKod2.Size = New System.Drawing.Size(290, 26)
        Me.lcitxtFisOzelKod2.Text = "Fiş Özel Kod 2"
        Me.lcitxtFisOzelKod2.TextSize = New System.Drawing.Size(74, 13)
        '
        'txtFisOzelKod2
        '
        Me.txtFisOzelKod2.EnterMoveNextControl = True
        Me.txtFisOzelKod2.Location = New System.Drawing.Point(719, 65)
        Me.txtFisOzelKod2.Name = "txtFisOzelKod2"
        Me.txtFisOzelKod2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(9, DevExpress.XtraEditors.Controls.ButtonPredefines), "", -1, True, True, False, EditorButtonImageOptions9, New DevExpress.Utils.KeyShortcut(CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys)), SerializableAppearanceObject33, SerializableAppearanceObject34, SerializableAppearanceObject35, SerializableAppearanceObject36, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.txtFisOzelKod2.Properties.MaxLength = 40
        Me.txtFisOzelKod2.Size = New System.Drawing.Size(200, 22)
        Me.txtFisOzelKod2.StyleController = Me.layoutKullanici
        Me.txtFisOzelKod2.TabIndex = 11
        Me.txtFisOzelKod2.Tag = "7"
        '
        'lcitxtFisOzelKod3
        '
        Me.lcitxtFisOzelKod3.Control = Me.txtFisOzelKod3
        Me.lcitxtFisOzelKod3.Location = New System.Drawing.Point(0, 52)
        Me.lcitxtFisOzelKod3.Name = "lcitxtFisOzelKod3"
        Me.lcitxtFisOzelKod3.OptionsTableLayoutItem.RowIndex = 2
        Me.lcitxtFisOzelKod3.Size = New System.Drawing.Size(290, 26)
        Me.lcitxtFisOzelKod3.Text = "Fiş Özel Kod 3"
        Me.lcitxtFisOzelKod3.TextSize = New System.Drawing.Size(74, 13)
        '
        'txtFisOzelKod3
        '
        Me.txtFisOzelKod3.EnterMoveNextControl = True
        Me.txtFisOzelKod3.Location = New System.Drawing.Point(719, 91)
        Me.txtFisOzelKod3.Name = "txtFisOzelKod3"
        Me.txtFisOzelKod3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(9, DevExpress.XtraEditors.Controls.ButtonPredefines), "", -1, True, True, False, EditorButtonImageOptions10, New DevExpress.Utils.KeyShortcut(CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys)), SerializableAppearanceObject37, SerializableAppearanceObject38, SerializableAppearanceObject39, SerializableAppearanceObject40, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.txtFisOzelKod3.Properties.MaxLength = 40
        Me.txtFisOzelKod3.Size = New System.Drawing.Size(200, 22)
        Me.txtFisOzelKod3.StyleController = Me.layoutKullanici
        Me.txtFisOzelKod3.TabIndex = 12
        Me.txtFisOzelKod3.Tag = "8"
        '
        'lcitxtFisAciklama1
        '
        Me.lcitxtFisAciklama1.Control = Me.txtFisAciklama1
        Me.lcitxtFisAciklama1.Location = New System.Drawing.Point(0, 78)
        Me.lcitxtFisAciklama1.Name = "lcitxtFisAciklama1"
        Me.lcitxtFisAciklama1.OptionsTableLayoutItem.RowIndex = 3
        Me.lcitxtFisAciklama1.Size = New System.Drawing.Size(290, 26)
        Me.lcitxtFisAciklama1.Text = "Fiş Açıklama 1"
        Me.lcitxtFisAciklama1.TextSize = New System.Drawing.Size(74, 13)
        '
        'txtFisAciklama1
        '
        Me.txtFisAciklama1.EnterMoveNextControl = True
        Me.txtFisAciklama1.Location = New System.Drawing.Point(719, 117)
        Me.txtFisAciklama1.Name = "txtFisAciklama1"
        Me.txtFisAciklama1.Properties.MaxLength = 80
        Me.txtFisAciklama1.Size = New System.Drawing.Size(200, 22)
        Me.txtFisAciklama1.StyleController = Me.layoutKullanici
        Me.txtFisAciklama1.TabIndex = 13
        Me.txtFisAciklama1.Tag = "12"
        '
        'lcitxtFisAciklama2
        '
        Me.lcitxtFisAciklama2.Control = Me.txtFisAciklama2
        Me.lcitxtFisAciklama2.Location = New System.Drawing.Point(0, 104)
        Me.lcitxtFisAciklama2.Name = "lcitxtFisAciklama2"
        Me.lcitxtFisAciklama2.OptionsTableLayoutItem.RowIndex = 4
        Me.lcitxtFisAciklama2.Size = New System.Drawing.Size(290, 26)
        Me.lcitxtFisAciklama2.Text = "Fiş Açıklama 2"
        Me.lcitxtFisAciklama2.TextSize = New System.Drawing.Size(74, 13)
        '
        'txtFisAciklama2
        '
        Me.txtFisAciklama2.EnterMoveNextControl = True
        Me.txtFisAciklama2.Location = New System.Drawing.Point(719, 143)
        Me.txtFisAciklama2.Name = "txtFisAciklama2"
        Me.txtFisAciklama2.Properties.MaxLength = 80
        Me.txtFisAciklama2.Size = New System.Drawing.Size(200, 22)
        Me.txtFisAciklama2.StyleController = Me.layoutKullanici
        Me.txtFisAciklama2.TabIndex = 14
        Me.txtFisAciklama2.Tag = "13"
        '
        'lcitxtFisAciklama3
        '
        Me.lcitxtFisAciklama3.Control = Me.txtFisAciklama3
        Me.lcitxtFisAciklama3.Location = New System.Drawing.Point(0, 130)
        Me.lcitxtFisAciklama3.Name = "lcitxtFisAciklama3"
        Me.lcitxtFisAciklama3.OptionsTableLayoutItem.RowIndex = 5
        Me.lcitxtFisAciklama3.Size = New System.Drawing.Size(290, 26)
        Me.lcitxtFisAciklama3.Text = "Fiş Açıklama 3"
        Me.lcitxtFisAciklama3.TextSize = New System.Drawing.Size(74, 13)
        '
        'txtFisAciklama3
        '
        Me.txtFisAciklama3.EnterMoveNextControl = True
        Me.txtFisAciklama3.Location = New System.Drawing.Point(719, 169)
        Me.txtFisAciklama3.Name = "txtFisAciklama3"
        Me.txtFisAciklama3.Properties.MaxLength = 80
        Me.txtFisAciklama3.Size = New System.Drawing.Size(200, 22)
        Me.txtFisAciklama3.StyleController = Me.layoutKullanici
        Me.txtFisAciklama3.TabIndex = 15
        Me.txtFisAciklama3.Tag = "14"
        '
        'spaceFisOnDeger
        '
        Me.spaceFisOnDeger.AllowHotTrack = False
        Me.spaceFisOnDeger.Location = New System.Drawing.Point(0, 156)
        Me.spaceFisOnDeger.Name = "spaceFisOnDeger"
        Me.spaceFisOnDeger.OptionsTableLayoutItem.RowIndex = 6
        Me.spaceFisOnDeger.Size = New System.Drawing.Size(290, 211)
        Me.spaceFisOnDeger.TextSize = New System.Drawing.Size(0, 0)
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar2})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnKaydet, Me.btnVarsayilan, Me.btnKapat})
        Me.BarManager1.MainMenu = Me.Bar2
        Me.BarManager1.MaxItemId = 3
        '
        'Bar2
        '
        Me.Bar2.BarName = "Main menu"
        Me.Bar2.DockCol = 0
        Me.Bar2.DockRow = 0
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnKaydet, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnVarsayilan, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnKapat, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar2.OptionsBar.AllowQuickCustomization = False
        Me.Bar2.OptionsBar.DrawBorder = False
        Me.Bar2.OptionsBar.DrawDragBorder = False
        Me.Bar2.OptionsBar.RotateWhenVertical = False
        Me.Bar2.OptionsBar.UseWholeRow = True
        Me.Bar2.Text = "Main menu"
        '
        'btnKaydet
        '
        Me.btnKaydet.Caption = "Kaydet"
        Me.btnKaydet.Id = 0
        Me.btnKaydet.ImageOptions.Image = My.Resources.Resources.save_16x161
        Me.btnKaydet.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F2)
        Me.btnKaydet.Name = "btnKaydet"
        '
        'btnVarsayilan
        '
        Me.btnVarsayilan.Caption = "Varsayılan"
        Me.btnVarsayilan.Id = 1
        Me.btnVarsayilan.ImageOptions.Image = My.Resources.Resources.clearfilter_16x161
        Me.btnVarsayilan.Name = "btnVarsayilan"
        '
        'btnKapat
        '
        Me.btnKapat.Caption = "Kapat"
        Me.btnKapat.Id = 2
        Me.btnKapat.ImageOptions.Image = My.Resources.Resources.close_16x161
        Me.btnKapat.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.Escape)
        Me.btnKapat.Name = "btnKapat"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(940, 33)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 480)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(940, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 33)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 447)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(940, 33)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 447)
        '
        'FrmCariParametreler
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(940, 480)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.IconOptions.Image = CType(resources.GetObject("FrmCariParametreler.IconOptions.Image"), System.Drawing.Image)
        Me.MinimumSize = New System.Drawing.Size(900, 500)
        Me.Name = "FrmCariParametreler"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cari Parametreleri"
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.tabGenel.ResumeLayout(False)
        CType(Me.layoutGenel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.layoutGenel.ResumeLayout(False)
        CType(Me.layoutGenelRoot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpCalismaDonemi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcidtDonemBasi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDonemBasi.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDonemBasi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcidtDonemSonu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDonemSonu.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDonemSonu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciRgbDonemOncesiIslem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RgbDonemOncesiIslem.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciRgbDonemSonrasiIslem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RgbDonemSonrasiIslem.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpKartZorunlu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcichkKartVergiZorunlu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkKartVergiZorunlu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcichkOdemeSekliZorunlu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkOdemeSekliZorunlu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcichkOdemeGunuZorunlu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkOdemeGunuZorunlu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcichkTeslimatSekliZorunlu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTeslimatSekliZorunlu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcichkYetkiliZorunlu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkYetkiliZorunlu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcichkUlkeZorunlu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUlkeZorunlu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcichkAdresZorunlu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAdresZorunlu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcichkIlZorunlu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkIlZorunlu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcichkEpostaZorunlu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkEpostaZorunlu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcichkIlceZorunlu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkIlceZorunlu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcichkBolgeKoduZorunlu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkBolgeKoduZorunlu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcichkSektorKoduZorunlu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSektorKoduZorunlu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spaceKartZorunlu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpKartKodAciklama, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcichkKartOzelKod1Zorunlu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkKartOzelKod1Zorunlu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcichkKartAciklama1Zorunlu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkKartAciklama1Zorunlu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcichkKartOzelKod2Zorunlu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkKartOzelKod2Zorunlu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcichkKartAciklama2Zorunlu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkKartAciklama2Zorunlu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcichkKartOzelKod3Zorunlu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkKartOzelKod3Zorunlu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcichkKartAciklama3Zorunlu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkKartAciklama3Zorunlu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcichkKartOzelKod4Zorunlu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkKartOzelKod4Zorunlu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcichkKartAciklama4Zorunlu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkKartAciklama4Zorunlu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcichkKartOzelKod5Zorunlu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkKartOzelKod5Zorunlu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcichkKartAciklama5Zorunlu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkKartAciklama5Zorunlu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spaceKartKodAciklama, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpFisZorunlu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcichkFisOzelKod1Zorunlu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFisOzelKod1Zorunlu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcichkFisOzelKod2Zorunlu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFisOzelKod2Zorunlu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcichkFisOzelKod3Zorunlu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFisOzelKod3Zorunlu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcichkFisAciklama1Zorunlu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFisAciklama1Zorunlu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcichkFisAciklama2Zorunlu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFisAciklama2Zorunlu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcichkFisAciklama3Zorunlu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFisAciklama3Zorunlu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabKullaniciParametreleri.ResumeLayout(False)
        CType(Me.layoutKullanici, System.ComponentModel.ISupportInitialize).EndInit()
        Me.layoutKullanici.ResumeLayout(False)
        CType(Me.layoutKullaniciRoot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpKartKodOnDeger, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcitxtKartOzelKod1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKartOzelKod1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcitxtKartOzelKod2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKartOzelKod2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcitxtKartOzelKod3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKartOzelKod3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcitxtKartOzelKod4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKartOzelKod4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcitxtKartOzelKod5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKartOzelKod5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spaceKartKodOnDeger, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpKartAciklamaOnDeger, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcitxtKartAciklama1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKartAciklama1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcitxtKartAciklama2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKartAciklama2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcitxtKartAciklama3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKartAciklama3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcitxtKartAciklama4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKartAciklama4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcitxtKartAciklama5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKartAciklama5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spaceKartAciklamaOnDeger, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpFisOnDeger, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcitxtFisOzelKod1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFisOzelKod1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcitxtFisOzelKod2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFisOzelKod2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcitxtFisOzelKod3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFisOzelKod3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcitxtFisAciklama1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFisAciklama1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcitxtFisAciklama2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFisAciklama2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcitxtFisAciklama3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFisAciklama3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spaceFisOnDeger, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
