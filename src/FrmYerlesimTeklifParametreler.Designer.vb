<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmYerlesimTeklifParametreler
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmYerlesimTeklifParametreler))
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.tabGenel = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtFirefiyat = New DevExpress.XtraEditors.SpinEdit()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.btnKaydet = New DevExpress.XtraBars.BarButtonItem()
        Me.btnVarsayilan = New DevExpress.XtraBars.BarButtonItem()
        Me.btnKapat = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtBukumFiyat = New DevExpress.XtraEditors.SpinEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.chkFisOzelKod3Giris = New DevExpress.XtraEditors.CheckEdit()
        Me.chkFisOzelKod2Giris = New DevExpress.XtraEditors.CheckEdit()
        Me.chkFisOzelKod1Giris = New DevExpress.XtraEditors.CheckEdit()
        Me.SeparatorControl6 = New DevExpress.XtraEditors.SeparatorControl()
        Me.chkFisOzelKod3Zorunlu = New DevExpress.XtraEditors.CheckEdit()
        Me.chkFisOzelKod1Zorunlu = New DevExpress.XtraEditors.CheckEdit()
        Me.chkFisOzelKod2Zorunlu = New DevExpress.XtraEditors.CheckEdit()
        Me.txtlazerfiyat = New DevExpress.XtraEditors.SpinEdit()
        Me.txtTevfikatKod = New DevExpress.XtraEditors.ButtonEdit()
        Me.tabKullaniciParametreleri = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.txtFisOzelKod3 = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtFisOzelKod2 = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtFisOzelKod1 = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.txtOksijenFiyat = New DevExpress.XtraEditors.SpinEdit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.tabGenel.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.txtFirefiyat.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBukumFiyat.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFisOzelKod3Giris.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFisOzelKod2Giris.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFisOzelKod1Giris.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFisOzelKod3Zorunlu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFisOzelKod1Zorunlu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFisOzelKod2Zorunlu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtlazerfiyat.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTevfikatKod.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabKullaniciParametreleri.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.txtFisOzelKod3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFisOzelKod2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFisOzelKod1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOksijenFiyat.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 33)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.tabGenel
        Me.XtraTabControl1.Size = New System.Drawing.Size(398, 506)
        Me.XtraTabControl1.TabIndex = 1
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabGenel, Me.tabKullaniciParametreleri})
        '
        'tabGenel
        '
        Me.tabGenel.Controls.Add(Me.GroupControl1)
        Me.tabGenel.ImageOptions.Image = CType(resources.GetObject("tabGenel.ImageOptions.Image"), System.Drawing.Image)
        Me.tabGenel.Name = "tabGenel"
        Me.tabGenel.Size = New System.Drawing.Size(396, 480)
        Me.tabGenel.Text = "Genel Parametreler"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.LabelControl8)
        Me.GroupControl1.Controls.Add(Me.txtOksijenFiyat)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.txtFirefiyat)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.txtBukumFiyat)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.chkFisOzelKod3Giris)
        Me.GroupControl1.Controls.Add(Me.chkFisOzelKod2Giris)
        Me.GroupControl1.Controls.Add(Me.chkFisOzelKod1Giris)
        Me.GroupControl1.Controls.Add(Me.SeparatorControl6)
        Me.GroupControl1.Controls.Add(Me.chkFisOzelKod3Zorunlu)
        Me.GroupControl1.Controls.Add(Me.chkFisOzelKod1Zorunlu)
        Me.GroupControl1.Controls.Add(Me.chkFisOzelKod2Zorunlu)
        Me.GroupControl1.Controls.Add(Me.txtlazerfiyat)
        Me.GroupControl1.Controls.Add(Me.txtTevfikatKod)
        Me.GroupControl1.GroupStyle = DevExpress.Utils.GroupStyle.Title
        Me.GroupControl1.Location = New System.Drawing.Point(3, 3)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(390, 474)
        Me.GroupControl1.TabIndex = 1
        Me.GroupControl1.Text = "Zorunlu Alan"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(5, 239)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(66, 13)
        Me.LabelControl4.TabIndex = 19
        Me.LabelControl4.Text = "Tevfikat Kodu"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(7, 211)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(47, 13)
        Me.LabelControl3.TabIndex = 17
        Me.LabelControl3.Text = "Fire Fiyatı"
        '
        'txtFirefiyat
        '
        Me.txtFirefiyat.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFirefiyat.Location = New System.Drawing.Point(77, 207)
        Me.txtFirefiyat.MenuManager = Me.BarManager1
        Me.txtFirefiyat.Name = "txtFirefiyat"
        Me.txtFirefiyat.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtFirefiyat.Properties.DisplayFormat.FormatString = "n2"
        Me.txtFirefiyat.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtFirefiyat.Properties.EditFormat.FormatString = "n2"
        Me.txtFirefiyat.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtFirefiyat.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.txtFirefiyat.Size = New System.Drawing.Size(118, 22)
        Me.txtFirefiyat.TabIndex = 16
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
        Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnKaydet, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnVarsayilan, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnKapat, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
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
        Me.btnKaydet.ImageOptions.Image = Global.ElnoTix.My.Resources.Resources.save_16x16
        Me.btnKaydet.ImageOptions.LargeImage = Global.ElnoTix.My.Resources.Resources.save_32x32
        Me.btnKaydet.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F2)
        Me.btnKaydet.Name = "btnKaydet"
        '
        'btnVarsayilan
        '
        Me.btnVarsayilan.Caption = "Varsayılan"
        Me.btnVarsayilan.Id = 1
        Me.btnVarsayilan.ImageOptions.Image = Global.ElnoTix.My.Resources.Resources.clearfilter_16x16
        Me.btnVarsayilan.ImageOptions.LargeImage = Global.ElnoTix.My.Resources.Resources.clearfilter_32x32
        Me.btnVarsayilan.Name = "btnVarsayilan"
        '
        'btnKapat
        '
        Me.btnKapat.Caption = "Kapat"
        Me.btnKapat.Id = 2
        Me.btnKapat.ImageOptions.Image = Global.ElnoTix.My.Resources.Resources.close_16x16
        Me.btnKapat.ImageOptions.LargeImage = Global.ElnoTix.My.Resources.Resources.close_32x32
        Me.btnKapat.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.Escape)
        Me.btnKapat.Name = "btnKapat"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(398, 33)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 539)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(398, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 33)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 506)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(398, 33)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 506)
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(8, 155)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(60, 13)
        Me.LabelControl2.TabIndex = 15
        Me.LabelControl2.Text = "Büküm Fiyatı"
        '
        'txtBukumFiyat
        '
        Me.txtBukumFiyat.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtBukumFiyat.Location = New System.Drawing.Point(77, 151)
        Me.txtBukumFiyat.MenuManager = Me.BarManager1
        Me.txtBukumFiyat.Name = "txtBukumFiyat"
        Me.txtBukumFiyat.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtBukumFiyat.Properties.DisplayFormat.FormatString = "n2"
        Me.txtBukumFiyat.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtBukumFiyat.Properties.EditFormat.FormatString = "n2"
        Me.txtBukumFiyat.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtBukumFiyat.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.txtBukumFiyat.Size = New System.Drawing.Size(118, 22)
        Me.txtBukumFiyat.TabIndex = 14
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(8, 127)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(55, 13)
        Me.LabelControl1.TabIndex = 13
        Me.LabelControl1.Text = "Lazer Fiyatı"
        '
        'chkFisOzelKod3Giris
        '
        Me.chkFisOzelKod3Giris.EnterMoveNextControl = True
        Me.chkFisOzelKod3Giris.Location = New System.Drawing.Point(147, 81)
        Me.chkFisOzelKod3Giris.Name = "chkFisOzelKod3Giris"
        Me.chkFisOzelKod3Giris.Properties.Caption = "Fiş Özel Kod 3 Liste Haricine İzin Verme"
        Me.chkFisOzelKod3Giris.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkFisOzelKod3Giris.Size = New System.Drawing.Size(218, 20)
        Me.chkFisOzelKod3Giris.TabIndex = 11
        Me.chkFisOzelKod3Giris.Tag = "11"
        '
        'chkFisOzelKod2Giris
        '
        Me.chkFisOzelKod2Giris.EnterMoveNextControl = True
        Me.chkFisOzelKod2Giris.Location = New System.Drawing.Point(147, 55)
        Me.chkFisOzelKod2Giris.Name = "chkFisOzelKod2Giris"
        Me.chkFisOzelKod2Giris.Properties.Caption = "Fiş Özel Kod 2 Liste Haricine İzin Verme"
        Me.chkFisOzelKod2Giris.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkFisOzelKod2Giris.Size = New System.Drawing.Size(218, 20)
        Me.chkFisOzelKod2Giris.TabIndex = 10
        Me.chkFisOzelKod2Giris.Tag = "11"
        '
        'chkFisOzelKod1Giris
        '
        Me.chkFisOzelKod1Giris.EnterMoveNextControl = True
        Me.chkFisOzelKod1Giris.Location = New System.Drawing.Point(147, 29)
        Me.chkFisOzelKod1Giris.Name = "chkFisOzelKod1Giris"
        Me.chkFisOzelKod1Giris.Properties.Caption = "Fiş Özel Kod 1 Liste Haricine İzin Verme"
        Me.chkFisOzelKod1Giris.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkFisOzelKod1Giris.Size = New System.Drawing.Size(218, 20)
        Me.chkFisOzelKod1Giris.TabIndex = 9
        Me.chkFisOzelKod1Giris.Tag = "11"
        '
        'SeparatorControl6
        '
        Me.SeparatorControl6.Location = New System.Drawing.Point(-1, 107)
        Me.SeparatorControl6.Name = "SeparatorControl6"
        Me.SeparatorControl6.Padding = New System.Windows.Forms.Padding(0)
        Me.SeparatorControl6.Size = New System.Drawing.Size(373, 10)
        Me.SeparatorControl6.TabIndex = 7
        '
        'chkFisOzelKod3Zorunlu
        '
        Me.chkFisOzelKod3Zorunlu.EnterMoveNextControl = True
        Me.chkFisOzelKod3Zorunlu.Location = New System.Drawing.Point(5, 81)
        Me.chkFisOzelKod3Zorunlu.Name = "chkFisOzelKod3Zorunlu"
        Me.chkFisOzelKod3Zorunlu.Properties.Caption = "Fiş Özel Kod 3 Zorunlu"
        Me.chkFisOzelKod3Zorunlu.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkFisOzelKod3Zorunlu.Size = New System.Drawing.Size(136, 20)
        Me.chkFisOzelKod3Zorunlu.TabIndex = 6
        Me.chkFisOzelKod3Zorunlu.Tag = "13"
        '
        'chkFisOzelKod1Zorunlu
        '
        Me.chkFisOzelKod1Zorunlu.EnterMoveNextControl = True
        Me.chkFisOzelKod1Zorunlu.Location = New System.Drawing.Point(5, 29)
        Me.chkFisOzelKod1Zorunlu.Name = "chkFisOzelKod1Zorunlu"
        Me.chkFisOzelKod1Zorunlu.Properties.Caption = "Fiş Özel Kod 1 Zorunlu"
        Me.chkFisOzelKod1Zorunlu.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkFisOzelKod1Zorunlu.Size = New System.Drawing.Size(136, 20)
        Me.chkFisOzelKod1Zorunlu.TabIndex = 4
        Me.chkFisOzelKod1Zorunlu.Tag = "11"
        '
        'chkFisOzelKod2Zorunlu
        '
        Me.chkFisOzelKod2Zorunlu.EnterMoveNextControl = True
        Me.chkFisOzelKod2Zorunlu.Location = New System.Drawing.Point(5, 55)
        Me.chkFisOzelKod2Zorunlu.Name = "chkFisOzelKod2Zorunlu"
        Me.chkFisOzelKod2Zorunlu.Properties.Caption = "Fiş Özel Kod 2 Zorunlu"
        Me.chkFisOzelKod2Zorunlu.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkFisOzelKod2Zorunlu.Size = New System.Drawing.Size(136, 20)
        Me.chkFisOzelKod2Zorunlu.TabIndex = 5
        Me.chkFisOzelKod2Zorunlu.Tag = "12"
        '
        'txtlazerfiyat
        '
        Me.txtlazerfiyat.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtlazerfiyat.Location = New System.Drawing.Point(77, 123)
        Me.txtlazerfiyat.MenuManager = Me.BarManager1
        Me.txtlazerfiyat.Name = "txtlazerfiyat"
        Me.txtlazerfiyat.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtlazerfiyat.Properties.DisplayFormat.FormatString = "n2"
        Me.txtlazerfiyat.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtlazerfiyat.Properties.EditFormat.FormatString = "n2"
        Me.txtlazerfiyat.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtlazerfiyat.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.txtlazerfiyat.Size = New System.Drawing.Size(118, 22)
        Me.txtlazerfiyat.TabIndex = 12
        '
        'txtTevfikatKod
        '
        Me.txtTevfikatKod.Location = New System.Drawing.Point(77, 235)
        Me.txtTevfikatKod.MenuManager = Me.BarManager1
        Me.txtTevfikatKod.Name = "txtTevfikatKod"
        Me.txtTevfikatKod.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtTevfikatKod.Size = New System.Drawing.Size(118, 22)
        Me.txtTevfikatKod.TabIndex = 20
        '
        'tabKullaniciParametreleri
        '
        Me.tabKullaniciParametreleri.Controls.Add(Me.GroupControl2)
        Me.tabKullaniciParametreleri.ImageOptions.Image = CType(resources.GetObject("tabKullaniciParametreleri.ImageOptions.Image"), System.Drawing.Image)
        Me.tabKullaniciParametreleri.Name = "tabKullaniciParametreleri"
        Me.tabKullaniciParametreleri.Size = New System.Drawing.Size(396, 480)
        Me.tabKullaniciParametreleri.Text = "Kullanıcı Parametreleri"
        '
        'GroupControl2
        '
        Me.GroupControl2.CaptionImageOptions.Image = CType(resources.GetObject("GroupControl2.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.GroupControl2.Controls.Add(Me.LabelControl7)
        Me.GroupControl2.Controls.Add(Me.LabelControl6)
        Me.GroupControl2.Controls.Add(Me.LabelControl5)
        Me.GroupControl2.Controls.Add(Me.txtFisOzelKod3)
        Me.GroupControl2.Controls.Add(Me.txtFisOzelKod2)
        Me.GroupControl2.Controls.Add(Me.txtFisOzelKod1)
        Me.GroupControl2.GroupStyle = DevExpress.Utils.GroupStyle.Title
        Me.GroupControl2.Location = New System.Drawing.Point(3, 3)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(390, 474)
        Me.GroupControl2.TabIndex = 0
        Me.GroupControl2.Text = "Varsayılan Değerler"
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(8, 82)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(67, 13)
        Me.LabelControl7.TabIndex = 1
        Me.LabelControl7.Text = "Fiş Özel Kod 3"
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(8, 56)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(67, 13)
        Me.LabelControl6.TabIndex = 1
        Me.LabelControl6.Text = "Fiş Özel Kod 2"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(8, 30)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(67, 13)
        Me.LabelControl5.TabIndex = 1
        Me.LabelControl5.Text = "Fiş Özel Kod 1"
        '
        'txtFisOzelKod3
        '
        Me.txtFisOzelKod3.EnterMoveNextControl = True
        Me.txtFisOzelKod3.Location = New System.Drawing.Point(109, 79)
        Me.txtFisOzelKod3.Name = "txtFisOzelKod3"
        Me.txtFisOzelKod3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(9, DevExpress.XtraEditors.Controls.ButtonPredefines), "", -1, True, True, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.LButton Or System.Windows.Forms.Keys.MButton Or System.Windows.Forms.Keys.Back Or System.Windows.Forms.Keys.Alt), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtFisOzelKod3.Properties.MaxLength = 40
        Me.txtFisOzelKod3.Size = New System.Drawing.Size(187, 22)
        Me.txtFisOzelKod3.TabIndex = 4
        Me.txtFisOzelKod3.Tag = "3"
        '
        'txtFisOzelKod2
        '
        Me.txtFisOzelKod2.EnterMoveNextControl = True
        Me.txtFisOzelKod2.Location = New System.Drawing.Point(109, 53)
        Me.txtFisOzelKod2.Name = "txtFisOzelKod2"
        Me.txtFisOzelKod2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(9, DevExpress.XtraEditors.Controls.ButtonPredefines), "", -1, True, True, False, EditorButtonImageOptions2, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.LButton Or System.Windows.Forms.Keys.MButton Or System.Windows.Forms.Keys.Back Or System.Windows.Forms.Keys.Alt), SerializableAppearanceObject5, SerializableAppearanceObject6, SerializableAppearanceObject7, SerializableAppearanceObject8, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtFisOzelKod2.Properties.MaxLength = 40
        Me.txtFisOzelKod2.Size = New System.Drawing.Size(187, 22)
        Me.txtFisOzelKod2.TabIndex = 3
        Me.txtFisOzelKod2.Tag = "2"
        '
        'txtFisOzelKod1
        '
        Me.txtFisOzelKod1.EnterMoveNextControl = True
        Me.txtFisOzelKod1.Location = New System.Drawing.Point(109, 27)
        Me.txtFisOzelKod1.Name = "txtFisOzelKod1"
        Me.txtFisOzelKod1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(9, DevExpress.XtraEditors.Controls.ButtonPredefines), "", -1, True, True, False, EditorButtonImageOptions3, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.LButton Or System.Windows.Forms.Keys.MButton Or System.Windows.Forms.Keys.Back Or System.Windows.Forms.Keys.Alt), SerializableAppearanceObject9, SerializableAppearanceObject10, SerializableAppearanceObject11, SerializableAppearanceObject12, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtFisOzelKod1.Properties.MaxLength = 40
        Me.txtFisOzelKod1.Size = New System.Drawing.Size(187, 22)
        Me.txtFisOzelKod1.TabIndex = 2
        Me.txtFisOzelKod1.Tag = "1"
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(7, 183)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(64, 13)
        Me.LabelControl8.TabIndex = 22
        Me.LabelControl8.Text = "Oksijen Fiyatı"
        '
        'txtOksijenFiyat
        '
        Me.txtOksijenFiyat.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOksijenFiyat.Location = New System.Drawing.Point(77, 179)
        Me.txtOksijenFiyat.MenuManager = Me.BarManager1
        Me.txtOksijenFiyat.Name = "txtOksijemFiyat"
        Me.txtOksijenFiyat.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtOksijenFiyat.Properties.DisplayFormat.FormatString = "n2"
        Me.txtOksijenFiyat.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtOksijenFiyat.Properties.EditFormat.FormatString = "n2"
        Me.txtOksijenFiyat.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtOksijenFiyat.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.txtOksijenFiyat.Size = New System.Drawing.Size(118, 22)
        Me.txtOksijenFiyat.TabIndex = 21
        '
        'FrmYerlesimTeklifParametreler
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(398, 539)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IconOptions.Image = CType(resources.GetObject("FrmYerlesimTeklifParametreler.IconOptions.Image"), System.Drawing.Image)
        Me.MaximizeBox = False
        Me.Name = "FrmYerlesimTeklifParametreler"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Yerleşim Teklif Parametreleri"
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.tabGenel.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.txtFirefiyat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBukumFiyat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFisOzelKod3Giris.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFisOzelKod2Giris.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFisOzelKod1Giris.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFisOzelKod3Zorunlu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFisOzelKod1Zorunlu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFisOzelKod2Zorunlu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtlazerfiyat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTevfikatKod.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabKullaniciParametreleri.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.txtFisOzelKod3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFisOzelKod2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFisOzelKod1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOksijenFiyat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tabKullaniciParametreleri As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtFisOzelKod3 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents txtFisOzelKod2 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents txtFisOzelKod1 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents tabGenel As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents btnKaydet As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVarsayilan As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnKapat As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents chkFisOzelKod3Zorunlu As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkFisOzelKod1Zorunlu As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkFisOzelKod2Zorunlu As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents SeparatorControl6 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents chkFisOzelKod1Giris As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkFisOzelKod3Giris As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkFisOzelKod2Giris As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtlazerfiyat As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtFirefiyat As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtBukumFiyat As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents txtTevfikatKod As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtOksijenFiyat As DevExpress.XtraEditors.SpinEdit
End Class
