<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmDepoParametreler
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmDepoParametreler))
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
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.btnKaydet = New DevExpress.XtraBars.BarButtonItem()
        Me.btnVarsayilan = New DevExpress.XtraBars.BarButtonItem()
        Me.btnKapat = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.tabGenel = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.RgAlisSiparisMiktarFarki = New DevExpress.XtraEditors.RadioGroup()
        Me.chkOtoBirimDonusum = New DevExpress.XtraEditors.CheckEdit()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.txtDepoTalepTakipNo = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.tabKullanici = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.txtKaliteRedDepoKodu = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.txtKaliteSartliKabulDepoKodu = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtKaliteKabulDepoKodu = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.txtMalRedDepoKodu = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.txtMalSartliKabulDepoKodu = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtMalKabulDepoKodu = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.txtRezerveDepoKodu = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.rgKarsiDepoBosOlabilir = New DevExpress.XtraEditors.RadioGroup()
        Me.txtKarsiDepoKodu = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.rgAnaDepoBosOlabilir = New DevExpress.XtraEditors.RadioGroup()
        Me.txtAnaDepoKodu = New DevExpress.XtraEditors.ButtonEdit()
        Me.chkTakipNoPartiKoduOlsun = New DevExpress.XtraEditors.CheckEdit()
        Me.chkPartiKoduZorunlu = New DevExpress.XtraEditors.CheckEdit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.tabGenel.SuspendLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.RgAlisSiparisMiktarFarki.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkOtoBirimDonusum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.txtDepoTalepTakipNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabKullanici.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.txtKaliteRedDepoKodu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKaliteSartliKabulDepoKodu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKaliteKabulDepoKodu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.txtMalRedDepoKodu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMalSartliKabulDepoKodu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMalKabulDepoKodu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRezerveDepoKodu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgKarsiDepoBosOlabilir.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKarsiDepoKodu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgAnaDepoBosOlabilir.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAnaDepoKodu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTakipNoPartiKoduOlsun.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPartiKoduZorunlu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Bar2
        '
        Me.Bar2.BarName = "Main menu"
        Me.Bar2.DockCol = 0
        Me.Bar2.DockRow = 0
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar2.OptionsBar.AllowQuickCustomization = False
        Me.Bar2.OptionsBar.DrawBorder = False
        Me.Bar2.OptionsBar.DrawDragBorder = False
        Me.Bar2.OptionsBar.RotateWhenVertical = False
        Me.Bar2.OptionsBar.UseWholeRow = True
        Me.Bar2.Text = "Main menu"
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar3})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnKaydet, Me.btnVarsayilan, Me.btnKapat})
        Me.BarManager1.MainMenu = Me.Bar3
        Me.BarManager1.MaxItemId = 3
        '
        'Bar3
        '
        Me.Bar3.BarName = "Main menu"
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.Caption, Me.btnKaydet, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.Caption, Me.btnVarsayilan, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.Caption, Me.btnKapat, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawBorder = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.RotateWhenVertical = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Main menu"
        '
        'btnKaydet
        '
        Me.btnKaydet.Caption = "Kaydet"
        Me.btnKaydet.Id = 0
        Me.btnKaydet.ImageOptions.Image = Global.ElnoTix.My.Resources.Resources.save_16x161
        Me.btnKaydet.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F2)
        Me.btnKaydet.Name = "btnKaydet"
        '
        'btnVarsayilan
        '
        Me.btnVarsayilan.Caption = "Varsayılan"
        Me.btnVarsayilan.Id = 1
        Me.btnVarsayilan.ImageOptions.Image = Global.ElnoTix.My.Resources.Resources.clearfilter_16x161
        Me.btnVarsayilan.Name = "btnVarsayilan"
        '
        'btnKapat
        '
        Me.btnKapat.Caption = "Kapat"
        Me.btnKapat.Id = 2
        Me.btnKapat.ImageOptions.Image = Global.ElnoTix.My.Resources.Resources.close_16x161
        Me.btnKapat.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.Escape)
        Me.btnKapat.Name = "btnKapat"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(650, 33)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 450)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(650, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 33)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 417)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(650, 33)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 417)
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 33)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.tabGenel
        Me.XtraTabControl1.Size = New System.Drawing.Size(650, 417)
        Me.XtraTabControl1.TabIndex = 4
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabGenel, Me.tabKullanici})
        '
        'tabGenel
        '
        Me.tabGenel.Controls.Add(Me.GroupControl5)
        Me.tabGenel.Controls.Add(Me.GroupControl4)
        Me.tabGenel.ImageOptions.Image = CType(resources.GetObject("tabGenel.ImageOptions.Image"), System.Drawing.Image)
        Me.tabGenel.Name = "tabGenel"
        Me.tabGenel.Size = New System.Drawing.Size(648, 391)
        Me.tabGenel.Text = "Genel Parametreler"
        '
        'GroupControl5
        '
        Me.GroupControl5.Controls.Add(Me.chkPartiKoduZorunlu)
        Me.GroupControl5.Controls.Add(Me.chkTakipNoPartiKoduOlsun)
        Me.GroupControl5.Controls.Add(Me.LabelControl17)
        Me.GroupControl5.Controls.Add(Me.RgAlisSiparisMiktarFarki)
        Me.GroupControl5.Controls.Add(Me.chkOtoBirimDonusum)
        Me.GroupControl5.GroupStyle = DevExpress.Utils.GroupStyle.Title
        Me.GroupControl5.Location = New System.Drawing.Point(11, 82)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(449, 134)
        Me.GroupControl5.TabIndex = 3
        Me.GroupControl5.Text = "Mal Kabul"
        '
        'LabelControl17
        '
        Me.LabelControl17.Location = New System.Drawing.Point(7, 29)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(117, 13)
        Me.LabelControl17.TabIndex = 3
        Me.LabelControl17.Text = "Alış Sipariş Miktar Fazlası"
        '
        'RgAlisSiparisMiktarFarki
        '
        Me.RgAlisSiparisMiktarFarki.EditValue = 0
        Me.RgAlisSiparisMiktarFarki.EnterMoveNextControl = True
        Me.RgAlisSiparisMiktarFarki.Location = New System.Drawing.Point(172, 24)
        Me.RgAlisSiparisMiktarFarki.Name = "RgAlisSiparisMiktarFarki"
        Me.RgAlisSiparisMiktarFarki.Properties.Appearance.Options.UseTextOptions = True
        Me.RgAlisSiparisMiktarFarki.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.RgAlisSiparisMiktarFarki.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(0, "0 - İzin Ver&me"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "1- İzin &Ver"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Short), "2 - Uyar")})
        Me.RgAlisSiparisMiktarFarki.Size = New System.Drawing.Size(272, 24)
        Me.RgAlisSiparisMiktarFarki.TabIndex = 4
        Me.RgAlisSiparisMiktarFarki.Tag = "3"
        '
        'chkOtoBirimDonusum
        '
        Me.chkOtoBirimDonusum.EnterMoveNextControl = True
        Me.chkOtoBirimDonusum.Location = New System.Drawing.Point(7, 53)
        Me.chkOtoBirimDonusum.Name = "chkOtoBirimDonusum"
        Me.chkOtoBirimDonusum.Properties.Caption = "Otomatik Birim Dönüştürme"
        Me.chkOtoBirimDonusum.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkOtoBirimDonusum.Size = New System.Drawing.Size(241, 20)
        Me.chkOtoBirimDonusum.TabIndex = 1
        Me.chkOtoBirimDonusum.Tag = "11"
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.txtDepoTalepTakipNo)
        Me.GroupControl4.Controls.Add(Me.LabelControl13)
        Me.GroupControl4.GroupStyle = DevExpress.Utils.GroupStyle.Title
        Me.GroupControl4.Location = New System.Drawing.Point(11, 13)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(449, 63)
        Me.GroupControl4.TabIndex = 2
        Me.GroupControl4.Text = "Depo Takip No Bilgileri"
        '
        'txtDepoTalepTakipNo
        '
        Me.txtDepoTalepTakipNo.EnterMoveNextControl = True
        Me.txtDepoTalepTakipNo.Location = New System.Drawing.Point(130, 27)
        Me.txtDepoTalepTakipNo.Name = "txtDepoTalepTakipNo"
        Me.txtDepoTalepTakipNo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.LButton Or System.Windows.Forms.Keys.MButton Or System.Windows.Forms.Keys.Back Or System.Windows.Forms.Keys.Alt), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtDepoTalepTakipNo.Size = New System.Drawing.Size(195, 22)
        Me.txtDepoTalepTakipNo.TabIndex = 0
        Me.txtDepoTalepTakipNo.Tag = "15"
        '
        'LabelControl13
        '
        Me.LabelControl13.Location = New System.Drawing.Point(5, 31)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(98, 13)
        Me.LabelControl13.TabIndex = 1
        Me.LabelControl13.Text = "Depo Talep Takip No"
        '
        'tabKullanici
        '
        Me.tabKullanici.Controls.Add(Me.GroupControl2)
        Me.tabKullanici.ImageOptions.Image = CType(resources.GetObject("tabKullanici.ImageOptions.Image"), System.Drawing.Image)
        Me.tabKullanici.Name = "tabKullanici"
        Me.tabKullanici.Size = New System.Drawing.Size(648, 391)
        Me.tabKullanici.Text = "Kullanıcı Parametreleri"
        '
        'GroupControl2
        '
        Me.GroupControl2.CaptionImageOptions.Image = CType(resources.GetObject("GroupControl2.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.GroupControl2.Controls.Add(Me.GroupControl3)
        Me.GroupControl2.Controls.Add(Me.GroupControl1)
        Me.GroupControl2.Controls.Add(Me.LabelControl8)
        Me.GroupControl2.Controls.Add(Me.txtRezerveDepoKodu)
        Me.GroupControl2.Controls.Add(Me.LabelControl2)
        Me.GroupControl2.Controls.Add(Me.LabelControl3)
        Me.GroupControl2.Controls.Add(Me.rgKarsiDepoBosOlabilir)
        Me.GroupControl2.Controls.Add(Me.txtKarsiDepoKodu)
        Me.GroupControl2.Controls.Add(Me.LabelControl1)
        Me.GroupControl2.Controls.Add(Me.LabelControl5)
        Me.GroupControl2.Controls.Add(Me.rgAnaDepoBosOlabilir)
        Me.GroupControl2.Controls.Add(Me.txtAnaDepoKodu)
        Me.GroupControl2.GroupStyle = DevExpress.Utils.GroupStyle.Title
        Me.GroupControl2.Location = New System.Drawing.Point(11, 3)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(632, 385)
        Me.GroupControl2.TabIndex = 0
        Me.GroupControl2.Text = "Varsayılan Değerler"
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.txtKaliteRedDepoKodu)
        Me.GroupControl3.Controls.Add(Me.LabelControl4)
        Me.GroupControl3.Controls.Add(Me.LabelControl7)
        Me.GroupControl3.Controls.Add(Me.txtKaliteSartliKabulDepoKodu)
        Me.GroupControl3.Controls.Add(Me.txtKaliteKabulDepoKodu)
        Me.GroupControl3.Controls.Add(Me.LabelControl9)
        Me.GroupControl3.GroupStyle = DevExpress.Utils.GroupStyle.Title
        Me.GroupControl3.Location = New System.Drawing.Point(317, 127)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(296, 127)
        Me.GroupControl3.TabIndex = 27
        Me.GroupControl3.Text = "Kalite Depo"
        '
        'txtKaliteRedDepoKodu
        '
        Me.txtKaliteRedDepoKodu.EnterMoveNextControl = True
        Me.txtKaliteRedDepoKodu.Location = New System.Drawing.Point(119, 36)
        Me.txtKaliteRedDepoKodu.Name = "txtKaliteRedDepoKodu"
        Me.txtKaliteRedDepoKodu.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, EditorButtonImageOptions2, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.LButton Or System.Windows.Forms.Keys.MButton Or System.Windows.Forms.Keys.Back Or System.Windows.Forms.Keys.Alt), SerializableAppearanceObject5, SerializableAppearanceObject6, SerializableAppearanceObject7, SerializableAppearanceObject8, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtKaliteRedDepoKodu.Properties.MaxLength = 40
        Me.txtKaliteRedDepoKodu.Size = New System.Drawing.Size(172, 22)
        Me.txtKaliteRedDepoKodu.TabIndex = 17
        Me.txtKaliteRedDepoKodu.Tag = "2"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(5, 96)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(108, 13)
        Me.LabelControl4.TabIndex = 23
        Me.LabelControl4.Text = "Şartlı Kabul Depo Kodu"
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(5, 40)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(74, 13)
        Me.LabelControl7.TabIndex = 15
        Me.LabelControl7.Text = "Red Depo Kodu"
        '
        'txtKaliteSartliKabulDepoKodu
        '
        Me.txtKaliteSartliKabulDepoKodu.EnterMoveNextControl = True
        Me.txtKaliteSartliKabulDepoKodu.Location = New System.Drawing.Point(119, 92)
        Me.txtKaliteSartliKabulDepoKodu.Name = "txtKaliteSartliKabulDepoKodu"
        Me.txtKaliteSartliKabulDepoKodu.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, EditorButtonImageOptions3, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.LButton Or System.Windows.Forms.Keys.MButton Or System.Windows.Forms.Keys.Back Or System.Windows.Forms.Keys.Alt), SerializableAppearanceObject9, SerializableAppearanceObject10, SerializableAppearanceObject11, SerializableAppearanceObject12, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtKaliteSartliKabulDepoKodu.Properties.MaxLength = 40
        Me.txtKaliteSartliKabulDepoKodu.Size = New System.Drawing.Size(172, 22)
        Me.txtKaliteSartliKabulDepoKodu.TabIndex = 25
        Me.txtKaliteSartliKabulDepoKodu.Tag = "2"
        '
        'txtKaliteKabulDepoKodu
        '
        Me.txtKaliteKabulDepoKodu.EnterMoveNextControl = True
        Me.txtKaliteKabulDepoKodu.Location = New System.Drawing.Point(119, 64)
        Me.txtKaliteKabulDepoKodu.Name = "txtKaliteKabulDepoKodu"
        Me.txtKaliteKabulDepoKodu.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, EditorButtonImageOptions4, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.LButton Or System.Windows.Forms.Keys.MButton Or System.Windows.Forms.Keys.Back Or System.Windows.Forms.Keys.Alt), SerializableAppearanceObject13, SerializableAppearanceObject14, SerializableAppearanceObject15, SerializableAppearanceObject16, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtKaliteKabulDepoKodu.Properties.MaxLength = 40
        Me.txtKaliteKabulDepoKodu.Size = New System.Drawing.Size(172, 22)
        Me.txtKaliteKabulDepoKodu.TabIndex = 21
        Me.txtKaliteKabulDepoKodu.Tag = "2"
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(5, 68)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(81, 13)
        Me.LabelControl9.TabIndex = 19
        Me.LabelControl9.Text = "Kabul Depo Kodu"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.txtMalRedDepoKodu)
        Me.GroupControl1.Controls.Add(Me.LabelControl12)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Controls.Add(Me.txtMalSartliKabulDepoKodu)
        Me.GroupControl1.Controls.Add(Me.txtMalKabulDepoKodu)
        Me.GroupControl1.Controls.Add(Me.LabelControl10)
        Me.GroupControl1.GroupStyle = DevExpress.Utils.GroupStyle.Title
        Me.GroupControl1.Location = New System.Drawing.Point(15, 127)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(296, 127)
        Me.GroupControl1.TabIndex = 26
        Me.GroupControl1.Text = "Stok Kabul Depo"
        '
        'txtMalRedDepoKodu
        '
        Me.txtMalRedDepoKodu.EnterMoveNextControl = True
        Me.txtMalRedDepoKodu.Location = New System.Drawing.Point(119, 36)
        Me.txtMalRedDepoKodu.Name = "txtMalRedDepoKodu"
        Me.txtMalRedDepoKodu.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, EditorButtonImageOptions5, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.LButton Or System.Windows.Forms.Keys.MButton Or System.Windows.Forms.Keys.Back Or System.Windows.Forms.Keys.Alt), SerializableAppearanceObject17, SerializableAppearanceObject18, SerializableAppearanceObject19, SerializableAppearanceObject20, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtMalRedDepoKodu.Properties.MaxLength = 40
        Me.txtMalRedDepoKodu.Size = New System.Drawing.Size(172, 22)
        Me.txtMalRedDepoKodu.TabIndex = 17
        Me.txtMalRedDepoKodu.Tag = "2"
        '
        'LabelControl12
        '
        Me.LabelControl12.Location = New System.Drawing.Point(5, 96)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(108, 13)
        Me.LabelControl12.TabIndex = 23
        Me.LabelControl12.Text = "Şartlı Kabul Depo Kodu"
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(5, 40)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(74, 13)
        Me.LabelControl6.TabIndex = 15
        Me.LabelControl6.Text = "Red Depo Kodu"
        '
        'txtMalSartliKabulDepoKodu
        '
        Me.txtMalSartliKabulDepoKodu.EnterMoveNextControl = True
        Me.txtMalSartliKabulDepoKodu.Location = New System.Drawing.Point(119, 92)
        Me.txtMalSartliKabulDepoKodu.Name = "txtMalSartliKabulDepoKodu"
        Me.txtMalSartliKabulDepoKodu.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, EditorButtonImageOptions6, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.LButton Or System.Windows.Forms.Keys.MButton Or System.Windows.Forms.Keys.Back Or System.Windows.Forms.Keys.Alt), SerializableAppearanceObject21, SerializableAppearanceObject22, SerializableAppearanceObject23, SerializableAppearanceObject24, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtMalSartliKabulDepoKodu.Properties.MaxLength = 40
        Me.txtMalSartliKabulDepoKodu.Size = New System.Drawing.Size(172, 22)
        Me.txtMalSartliKabulDepoKodu.TabIndex = 25
        Me.txtMalSartliKabulDepoKodu.Tag = "2"
        '
        'txtMalKabulDepoKodu
        '
        Me.txtMalKabulDepoKodu.EnterMoveNextControl = True
        Me.txtMalKabulDepoKodu.Location = New System.Drawing.Point(119, 64)
        Me.txtMalKabulDepoKodu.Name = "txtMalKabulDepoKodu"
        Me.txtMalKabulDepoKodu.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, EditorButtonImageOptions7, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.LButton Or System.Windows.Forms.Keys.MButton Or System.Windows.Forms.Keys.Back Or System.Windows.Forms.Keys.Alt), SerializableAppearanceObject25, SerializableAppearanceObject26, SerializableAppearanceObject27, SerializableAppearanceObject28, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtMalKabulDepoKodu.Properties.MaxLength = 40
        Me.txtMalKabulDepoKodu.Size = New System.Drawing.Size(172, 22)
        Me.txtMalKabulDepoKodu.TabIndex = 21
        Me.txtMalKabulDepoKodu.Tag = "2"
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(5, 68)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(81, 13)
        Me.LabelControl10.TabIndex = 19
        Me.LabelControl10.Text = "Kabul Depo Kodu"
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(15, 102)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(95, 13)
        Me.LabelControl8.TabIndex = 11
        Me.LabelControl8.Text = "Rezerve Depo Kodu"
        '
        'txtRezerveDepoKodu
        '
        Me.txtRezerveDepoKodu.EnterMoveNextControl = True
        Me.txtRezerveDepoKodu.Location = New System.Drawing.Point(132, 99)
        Me.txtRezerveDepoKodu.Name = "txtRezerveDepoKodu"
        Me.txtRezerveDepoKodu.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, EditorButtonImageOptions8, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.LButton Or System.Windows.Forms.Keys.MButton Or System.Windows.Forms.Keys.Back Or System.Windows.Forms.Keys.Alt), SerializableAppearanceObject29, SerializableAppearanceObject30, SerializableAppearanceObject31, SerializableAppearanceObject32, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtRezerveDepoKodu.Properties.MaxLength = 40
        Me.txtRezerveDepoKodu.Size = New System.Drawing.Size(158, 22)
        Me.txtRezerveDepoKodu.TabIndex = 13
        Me.txtRezerveDepoKodu.Tag = "2"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(312, 68)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(133, 13)
        Me.LabelControl2.TabIndex = 6
        Me.LabelControl2.Text = "Karşı Depo Kodu Boş Olabilir"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(15, 68)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(78, 13)
        Me.LabelControl3.TabIndex = 7
        Me.LabelControl3.Text = "Karşı Depo Kodu"
        '
        'rgKarsiDepoBosOlabilir
        '
        Me.rgKarsiDepoBosOlabilir.EditValue = CType(0, Short)
        Me.rgKarsiDepoBosOlabilir.EnterMoveNextControl = True
        Me.rgKarsiDepoBosOlabilir.Location = New System.Drawing.Point(461, 61)
        Me.rgKarsiDepoBosOlabilir.Name = "rgKarsiDepoBosOlabilir"
        Me.rgKarsiDepoBosOlabilir.Properties.Appearance.Options.UseTextOptions = True
        Me.rgKarsiDepoBosOlabilir.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rgKarsiDepoBosOlabilir.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Short), "0 - Hayır"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "1 - Evet")})
        Me.rgKarsiDepoBosOlabilir.Size = New System.Drawing.Size(164, 28)
        Me.rgKarsiDepoBosOlabilir.TabIndex = 8
        Me.rgKarsiDepoBosOlabilir.Tag = "21"
        '
        'txtKarsiDepoKodu
        '
        Me.txtKarsiDepoKodu.EnterMoveNextControl = True
        Me.txtKarsiDepoKodu.Location = New System.Drawing.Point(132, 65)
        Me.txtKarsiDepoKodu.Name = "txtKarsiDepoKodu"
        Me.txtKarsiDepoKodu.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, EditorButtonImageOptions9, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.LButton Or System.Windows.Forms.Keys.MButton Or System.Windows.Forms.Keys.Back Or System.Windows.Forms.Keys.Alt), SerializableAppearanceObject33, SerializableAppearanceObject34, SerializableAppearanceObject35, SerializableAppearanceObject36, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtKarsiDepoKodu.Properties.MaxLength = 40
        Me.txtKarsiDepoKodu.Size = New System.Drawing.Size(158, 22)
        Me.txtKarsiDepoKodu.TabIndex = 9
        Me.txtKarsiDepoKodu.Tag = "2"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(312, 33)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(129, 13)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "Ana Depo Kodu Boş Olabilir"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(15, 33)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(74, 13)
        Me.LabelControl5.TabIndex = 1
        Me.LabelControl5.Text = "Ana Depo Kodu"
        '
        'rgAnaDepoBosOlabilir
        '
        Me.rgAnaDepoBosOlabilir.EditValue = CType(0, Short)
        Me.rgAnaDepoBosOlabilir.EnterMoveNextControl = True
        Me.rgAnaDepoBosOlabilir.Location = New System.Drawing.Point(461, 26)
        Me.rgAnaDepoBosOlabilir.Name = "rgAnaDepoBosOlabilir"
        Me.rgAnaDepoBosOlabilir.Properties.Appearance.Options.UseTextOptions = True
        Me.rgAnaDepoBosOlabilir.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rgAnaDepoBosOlabilir.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Short), "0 - Hayır"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "1 - Evet")})
        Me.rgAnaDepoBosOlabilir.Size = New System.Drawing.Size(164, 28)
        Me.rgAnaDepoBosOlabilir.TabIndex = 1
        Me.rgAnaDepoBosOlabilir.Tag = "21"
        '
        'txtAnaDepoKodu
        '
        Me.txtAnaDepoKodu.EnterMoveNextControl = True
        Me.txtAnaDepoKodu.Location = New System.Drawing.Point(132, 30)
        Me.txtAnaDepoKodu.Name = "txtAnaDepoKodu"
        Me.txtAnaDepoKodu.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, EditorButtonImageOptions10, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.LButton Or System.Windows.Forms.Keys.MButton Or System.Windows.Forms.Keys.Back Or System.Windows.Forms.Keys.Alt), SerializableAppearanceObject37, SerializableAppearanceObject38, SerializableAppearanceObject39, SerializableAppearanceObject40, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtAnaDepoKodu.Properties.MaxLength = 40
        Me.txtAnaDepoKodu.Size = New System.Drawing.Size(158, 22)
        Me.txtAnaDepoKodu.TabIndex = 5
        Me.txtAnaDepoKodu.Tag = "2"
        '
        'chkTakipNoPartiKoduOlsun
        '
        Me.chkTakipNoPartiKoduOlsun.EnterMoveNextControl = True
        Me.chkTakipNoPartiKoduOlsun.Location = New System.Drawing.Point(7, 79)
        Me.chkTakipNoPartiKoduOlsun.Name = "chkTakipNoPartiKoduOlsun"
        Me.chkTakipNoPartiKoduOlsun.Properties.Caption = "Takip Numarası Parti Koduna Aktarılsın"
        Me.chkTakipNoPartiKoduOlsun.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkTakipNoPartiKoduOlsun.Size = New System.Drawing.Size(241, 20)
        Me.chkTakipNoPartiKoduOlsun.TabIndex = 5
        Me.chkTakipNoPartiKoduOlsun.Tag = "11"
        '
        'chkPartiKoduZorunlu
        '
        Me.chkPartiKoduZorunlu.EnterMoveNextControl = True
        Me.chkPartiKoduZorunlu.Location = New System.Drawing.Point(7, 105)
        Me.chkPartiKoduZorunlu.Name = "chkPartiKoduZorunlu"
        Me.chkPartiKoduZorunlu.Properties.Caption = "Depo Talep Karşılama Parti Kodu Zorunlu"
        Me.chkPartiKoduZorunlu.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkPartiKoduZorunlu.Size = New System.Drawing.Size(241, 20)
        Me.chkPartiKoduZorunlu.TabIndex = 6
        Me.chkPartiKoduZorunlu.Tag = "11"
        '
        'FrmDepoParametreler
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(650, 450)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IconOptions.Image = CType(resources.GetObject("FrmDepoParametreler.IconOptions.Image"), System.Drawing.Image)
        Me.MaximizeBox = False
        Me.Name = "FrmDepoParametreler"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Depo Parametreleri"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.tabGenel.ResumeLayout(False)
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        Me.GroupControl5.PerformLayout()
        CType(Me.RgAlisSiparisMiktarFarki.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkOtoBirimDonusum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        CType(Me.txtDepoTalepTakipNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabKullanici.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.txtKaliteRedDepoKodu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKaliteSartliKabulDepoKodu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKaliteKabulDepoKodu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.txtMalRedDepoKodu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMalSartliKabulDepoKodu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMalKabulDepoKodu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRezerveDepoKodu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgKarsiDepoBosOlabilir.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKarsiDepoKodu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgAnaDepoBosOlabilir.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAnaDepoKodu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTakipNoPartiKoduOlsun.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPartiKoduZorunlu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents btnKaydet As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVarsayilan As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnKapat As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tabGenel As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabKullanici As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents rgAnaDepoBosOlabilir As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtAnaDepoKodu As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtMalSartliKabulDepoKodu As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtMalKabulDepoKodu As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtMalRedDepoKodu As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtRezerveDepoKodu As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents rgKarsiDepoBosOlabilir As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents txtKarsiDepoKodu As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtKaliteRedDepoKodu As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtKaliteSartliKabulDepoKodu As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents txtKaliteKabulDepoKodu As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents chkOtoBirimDonusum As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtDepoTalepTakipNo As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents RgAlisSiparisMiktarFarki As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents chkPartiKoduZorunlu As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkTakipNoPartiKoduOlsun As DevExpress.XtraEditors.CheckEdit
End Class
