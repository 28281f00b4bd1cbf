<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSatinalmaParametreler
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmSatinalmaParametreler))
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.txtVade8 = New DevExpress.XtraEditors.TextEdit()
        Me.txtFiy10 = New DevExpress.XtraEditors.TextEdit()
        Me.txtVade10 = New DevExpress.XtraEditors.TextEdit()
        Me.txtFiy8 = New DevExpress.XtraEditors.TextEdit()
        Me.txtFiy4 = New DevExpress.XtraEditors.TextEdit()
        Me.txtVade4 = New DevExpress.XtraEditors.TextEdit()
        Me.txtFiy6 = New DevExpress.XtraEditors.TextEdit()
        Me.txtVade6 = New DevExpress.XtraEditors.TextEdit()
        Me.txtFiy2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtVade2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtFiy9 = New DevExpress.XtraEditors.TextEdit()
        Me.txtVade9 = New DevExpress.XtraEditors.TextEdit()
        Me.txtFiy7 = New DevExpress.XtraEditors.TextEdit()
        Me.txtVade7 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.txtVade3 = New DevExpress.XtraEditors.TextEdit()
        Me.txtFiy3 = New DevExpress.XtraEditors.TextEdit()
        Me.txtVade5 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.txtVade1 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.txtFiy5 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.txtFiy1 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.tabGenel = New DevExpress.XtraTab.XtraTabPage()
        Me.chcDokumanZorunlu = New DevExpress.XtraEditors.CheckEdit()
        Me.chcStokKontrolKullan = New DevExpress.XtraEditors.CheckEdit()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.chcMiktarDegisiklikIzinVer = New DevExpress.XtraEditors.CheckEdit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.txtVade8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFiy10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVade10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFiy8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFiy4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVade4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFiy6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVade6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFiy2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVade2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFiy9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVade9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFiy7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVade7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVade3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFiy3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVade5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVade1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFiy5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFiy1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.tabGenel.SuspendLayout()
        CType(Me.chcDokumanZorunlu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chcStokKontrolKullan.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chcMiktarDegisiklikIzinVer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.CaptionImageOptions.Image = CType(resources.GetObject("GroupControl1.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.GroupControl1.Controls.Add(Me.txtVade8)
        Me.GroupControl1.Controls.Add(Me.txtFiy10)
        Me.GroupControl1.Controls.Add(Me.txtVade10)
        Me.GroupControl1.Controls.Add(Me.txtFiy8)
        Me.GroupControl1.Controls.Add(Me.txtFiy4)
        Me.GroupControl1.Controls.Add(Me.txtVade4)
        Me.GroupControl1.Controls.Add(Me.txtFiy6)
        Me.GroupControl1.Controls.Add(Me.txtVade6)
        Me.GroupControl1.Controls.Add(Me.txtFiy2)
        Me.GroupControl1.Controls.Add(Me.txtVade2)
        Me.GroupControl1.Controls.Add(Me.txtFiy9)
        Me.GroupControl1.Controls.Add(Me.txtVade9)
        Me.GroupControl1.Controls.Add(Me.txtFiy7)
        Me.GroupControl1.Controls.Add(Me.txtVade7)
        Me.GroupControl1.Controls.Add(Me.LabelControl10)
        Me.GroupControl1.Controls.Add(Me.txtVade3)
        Me.GroupControl1.Controls.Add(Me.txtFiy3)
        Me.GroupControl1.Controls.Add(Me.txtVade5)
        Me.GroupControl1.Controls.Add(Me.LabelControl8)
        Me.GroupControl1.Controls.Add(Me.txtVade1)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.LabelControl9)
        Me.GroupControl1.Controls.Add(Me.txtFiy5)
        Me.GroupControl1.Controls.Add(Me.LabelControl7)
        Me.GroupControl1.Controls.Add(Me.txtFiy1)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.LabelControl12)
        Me.GroupControl1.Controls.Add(Me.LabelControl11)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Location = New System.Drawing.Point(3, 3)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(255, 315)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Satınalma Teklifi Fiyat Başlık Tanımları"
        '
        'txtVade8
        '
        Me.txtVade8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtVade8.EnterMoveNextControl = True
        Me.txtVade8.Location = New System.Drawing.Point(184, 232)
        Me.txtVade8.Name = "txtVade8"
        Me.txtVade8.Properties.Appearance.Options.UseTextOptions = True
        Me.txtVade8.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtVade8.Properties.DisplayFormat.FormatString = "n0"
        Me.txtVade8.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtVade8.Properties.EditFormat.FormatString = "n0"
        Me.txtVade8.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtVade8.Properties.MaxLength = 40
        Me.txtVade8.Properties.NullText = "0"
        Me.txtVade8.Size = New System.Drawing.Size(66, 22)
        Me.txtVade8.TabIndex = 20
        Me.txtVade8.Tag = "F8"
        '
        'txtFiy10
        '
        Me.txtFiy10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFiy10.EnterMoveNextControl = True
        Me.txtFiy10.Location = New System.Drawing.Point(75, 284)
        Me.txtFiy10.Name = "txtFiy10"
        Me.txtFiy10.Properties.MaxLength = 40
        Me.txtFiy10.Size = New System.Drawing.Size(107, 22)
        Me.txtFiy10.TabIndex = 18
        Me.txtFiy10.Tag = "10"
        '
        'txtVade10
        '
        Me.txtVade10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtVade10.EnterMoveNextControl = True
        Me.txtVade10.Location = New System.Drawing.Point(184, 284)
        Me.txtVade10.Name = "txtVade10"
        Me.txtVade10.Properties.Appearance.Options.UseTextOptions = True
        Me.txtVade10.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtVade10.Properties.DisplayFormat.FormatString = "n0"
        Me.txtVade10.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtVade10.Properties.EditFormat.FormatString = "n0"
        Me.txtVade10.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtVade10.Properties.MaxLength = 40
        Me.txtVade10.Properties.NullText = "0"
        Me.txtVade10.Size = New System.Drawing.Size(66, 22)
        Me.txtVade10.TabIndex = 19
        Me.txtVade10.Tag = "F10"
        '
        'txtFiy8
        '
        Me.txtFiy8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFiy8.EnterMoveNextControl = True
        Me.txtFiy8.Location = New System.Drawing.Point(75, 232)
        Me.txtFiy8.Name = "txtFiy8"
        Me.txtFiy8.Properties.MaxLength = 40
        Me.txtFiy8.Size = New System.Drawing.Size(107, 22)
        Me.txtFiy8.TabIndex = 14
        Me.txtFiy8.Tag = "8"
        '
        'txtFiy4
        '
        Me.txtFiy4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFiy4.EnterMoveNextControl = True
        Me.txtFiy4.Location = New System.Drawing.Point(75, 128)
        Me.txtFiy4.Name = "txtFiy4"
        Me.txtFiy4.Properties.MaxLength = 40
        Me.txtFiy4.Size = New System.Drawing.Size(107, 22)
        Me.txtFiy4.TabIndex = 6
        Me.txtFiy4.Tag = "4"
        '
        'txtVade4
        '
        Me.txtVade4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtVade4.EnterMoveNextControl = True
        Me.txtVade4.Location = New System.Drawing.Point(184, 128)
        Me.txtVade4.Name = "txtVade4"
        Me.txtVade4.Properties.Appearance.Options.UseTextOptions = True
        Me.txtVade4.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtVade4.Properties.DisplayFormat.FormatString = "n0"
        Me.txtVade4.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtVade4.Properties.EditFormat.FormatString = "n0"
        Me.txtVade4.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtVade4.Properties.MaxLength = 40
        Me.txtVade4.Properties.NullText = "0"
        Me.txtVade4.Size = New System.Drawing.Size(66, 22)
        Me.txtVade4.TabIndex = 7
        Me.txtVade4.Tag = "F4"
        '
        'txtFiy6
        '
        Me.txtFiy6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFiy6.EnterMoveNextControl = True
        Me.txtFiy6.Location = New System.Drawing.Point(75, 180)
        Me.txtFiy6.Name = "txtFiy6"
        Me.txtFiy6.Properties.MaxLength = 40
        Me.txtFiy6.Size = New System.Drawing.Size(107, 22)
        Me.txtFiy6.TabIndex = 10
        Me.txtFiy6.Tag = "6"
        '
        'txtVade6
        '
        Me.txtVade6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtVade6.EnterMoveNextControl = True
        Me.txtVade6.Location = New System.Drawing.Point(184, 180)
        Me.txtVade6.Name = "txtVade6"
        Me.txtVade6.Properties.Appearance.Options.UseTextOptions = True
        Me.txtVade6.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtVade6.Properties.DisplayFormat.FormatString = "n0"
        Me.txtVade6.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtVade6.Properties.EditFormat.FormatString = "n0"
        Me.txtVade6.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtVade6.Properties.MaxLength = 40
        Me.txtVade6.Properties.NullText = "0"
        Me.txtVade6.Size = New System.Drawing.Size(66, 22)
        Me.txtVade6.TabIndex = 11
        Me.txtVade6.Tag = "F6"
        '
        'txtFiy2
        '
        Me.txtFiy2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFiy2.EnterMoveNextControl = True
        Me.txtFiy2.Location = New System.Drawing.Point(75, 76)
        Me.txtFiy2.Name = "txtFiy2"
        Me.txtFiy2.Properties.MaxLength = 40
        Me.txtFiy2.Size = New System.Drawing.Size(107, 22)
        Me.txtFiy2.TabIndex = 2
        Me.txtFiy2.Tag = "2"
        '
        'txtVade2
        '
        Me.txtVade2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtVade2.EnterMoveNextControl = True
        Me.txtVade2.Location = New System.Drawing.Point(184, 76)
        Me.txtVade2.Name = "txtVade2"
        Me.txtVade2.Properties.Appearance.Options.UseTextOptions = True
        Me.txtVade2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtVade2.Properties.DisplayFormat.FormatString = "n0"
        Me.txtVade2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtVade2.Properties.EditFormat.FormatString = "n0"
        Me.txtVade2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtVade2.Properties.MaxLength = 40
        Me.txtVade2.Properties.NullText = "0"
        Me.txtVade2.Size = New System.Drawing.Size(66, 22)
        Me.txtVade2.TabIndex = 3
        Me.txtVade2.Tag = "F2"
        '
        'txtFiy9
        '
        Me.txtFiy9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFiy9.EnterMoveNextControl = True
        Me.txtFiy9.Location = New System.Drawing.Point(75, 258)
        Me.txtFiy9.Name = "txtFiy9"
        Me.txtFiy9.Properties.MaxLength = 40
        Me.txtFiy9.Size = New System.Drawing.Size(107, 22)
        Me.txtFiy9.TabIndex = 16
        Me.txtFiy9.Tag = "9"
        '
        'txtVade9
        '
        Me.txtVade9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtVade9.EnterMoveNextControl = True
        Me.txtVade9.Location = New System.Drawing.Point(184, 258)
        Me.txtVade9.Name = "txtVade9"
        Me.txtVade9.Properties.Appearance.Options.UseTextOptions = True
        Me.txtVade9.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtVade9.Properties.DisplayFormat.FormatString = "n0"
        Me.txtVade9.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtVade9.Properties.EditFormat.FormatString = "n0"
        Me.txtVade9.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtVade9.Properties.MaxLength = 40
        Me.txtVade9.Properties.NullText = "0"
        Me.txtVade9.Size = New System.Drawing.Size(66, 22)
        Me.txtVade9.TabIndex = 17
        Me.txtVade9.Tag = "F9"
        '
        'txtFiy7
        '
        Me.txtFiy7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFiy7.EnterMoveNextControl = True
        Me.txtFiy7.Location = New System.Drawing.Point(75, 206)
        Me.txtFiy7.Name = "txtFiy7"
        Me.txtFiy7.Properties.MaxLength = 40
        Me.txtFiy7.Size = New System.Drawing.Size(107, 22)
        Me.txtFiy7.TabIndex = 12
        Me.txtFiy7.Tag = "7"
        '
        'txtVade7
        '
        Me.txtVade7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtVade7.EnterMoveNextControl = True
        Me.txtVade7.Location = New System.Drawing.Point(184, 206)
        Me.txtVade7.Name = "txtVade7"
        Me.txtVade7.Properties.Appearance.Options.UseTextOptions = True
        Me.txtVade7.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtVade7.Properties.DisplayFormat.FormatString = "n0"
        Me.txtVade7.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtVade7.Properties.EditFormat.FormatString = "n0"
        Me.txtVade7.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtVade7.Properties.MaxLength = 40
        Me.txtVade7.Properties.NullText = "0"
        Me.txtVade7.Size = New System.Drawing.Size(66, 22)
        Me.txtVade7.TabIndex = 13
        Me.txtVade7.Tag = "F7"
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(16, 287)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(39, 13)
        Me.LabelControl10.TabIndex = 0
        Me.LabelControl10.Text = "Fiyat 10"
        '
        'txtVade3
        '
        Me.txtVade3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtVade3.EnterMoveNextControl = True
        Me.txtVade3.Location = New System.Drawing.Point(184, 102)
        Me.txtVade3.Name = "txtVade3"
        Me.txtVade3.Properties.Appearance.Options.UseTextOptions = True
        Me.txtVade3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtVade3.Properties.DisplayFormat.FormatString = "n0"
        Me.txtVade3.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtVade3.Properties.EditFormat.FormatString = "n0"
        Me.txtVade3.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtVade3.Properties.MaxLength = 40
        Me.txtVade3.Properties.NullText = "0"
        Me.txtVade3.Size = New System.Drawing.Size(66, 22)
        Me.txtVade3.TabIndex = 5
        Me.txtVade3.Tag = "F3"
        '
        'txtFiy3
        '
        Me.txtFiy3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFiy3.EnterMoveNextControl = True
        Me.txtFiy3.Location = New System.Drawing.Point(75, 102)
        Me.txtFiy3.Name = "txtFiy3"
        Me.txtFiy3.Properties.MaxLength = 40
        Me.txtFiy3.Size = New System.Drawing.Size(107, 22)
        Me.txtFiy3.TabIndex = 4
        Me.txtFiy3.Tag = "3"
        '
        'txtVade5
        '
        Me.txtVade5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtVade5.EnterMoveNextControl = True
        Me.txtVade5.Location = New System.Drawing.Point(184, 154)
        Me.txtVade5.Name = "txtVade5"
        Me.txtVade5.Properties.Appearance.Options.UseTextOptions = True
        Me.txtVade5.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtVade5.Properties.DisplayFormat.FormatString = "n0"
        Me.txtVade5.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtVade5.Properties.EditFormat.FormatString = "n0"
        Me.txtVade5.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtVade5.Properties.MaxLength = 40
        Me.txtVade5.Properties.NullText = "0"
        Me.txtVade5.Size = New System.Drawing.Size(66, 22)
        Me.txtVade5.TabIndex = 9
        Me.txtVade5.Tag = "F5"
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(16, 235)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(33, 13)
        Me.LabelControl8.TabIndex = 0
        Me.LabelControl8.Text = "Fiyat 8"
        '
        'txtVade1
        '
        Me.txtVade1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtVade1.EnterMoveNextControl = True
        Me.txtVade1.Location = New System.Drawing.Point(184, 50)
        Me.txtVade1.Name = "txtVade1"
        Me.txtVade1.Properties.Appearance.Options.UseTextOptions = True
        Me.txtVade1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtVade1.Properties.DisplayFormat.FormatString = "n0"
        Me.txtVade1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtVade1.Properties.EditFormat.FormatString = "n0"
        Me.txtVade1.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtVade1.Properties.MaxLength = 40
        Me.txtVade1.Properties.NullText = "0"
        Me.txtVade1.Size = New System.Drawing.Size(66, 22)
        Me.txtVade1.TabIndex = 1
        Me.txtVade1.Tag = "F1"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(16, 131)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(33, 13)
        Me.LabelControl4.TabIndex = 0
        Me.LabelControl4.Text = "Fiyat 4"
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(16, 261)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(33, 13)
        Me.LabelControl9.TabIndex = 0
        Me.LabelControl9.Text = "Fiyat 9"
        '
        'txtFiy5
        '
        Me.txtFiy5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFiy5.EnterMoveNextControl = True
        Me.txtFiy5.Location = New System.Drawing.Point(75, 154)
        Me.txtFiy5.Name = "txtFiy5"
        Me.txtFiy5.Properties.MaxLength = 40
        Me.txtFiy5.Size = New System.Drawing.Size(107, 22)
        Me.txtFiy5.TabIndex = 8
        Me.txtFiy5.Tag = "5"
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(16, 209)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(33, 13)
        Me.LabelControl7.TabIndex = 0
        Me.LabelControl7.Text = "Fiyat 7"
        '
        'txtFiy1
        '
        Me.txtFiy1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFiy1.EnterMoveNextControl = True
        Me.txtFiy1.Location = New System.Drawing.Point(75, 50)
        Me.txtFiy1.Name = "txtFiy1"
        Me.txtFiy1.Properties.MaxLength = 40
        Me.txtFiy1.Size = New System.Drawing.Size(107, 22)
        Me.txtFiy1.TabIndex = 0
        Me.txtFiy1.Tag = "1"
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(16, 183)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(33, 13)
        Me.LabelControl6.TabIndex = 0
        Me.LabelControl6.Text = "Fiyat 6"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(16, 105)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(33, 13)
        Me.LabelControl3.TabIndex = 0
        Me.LabelControl3.Text = "Fiyat 3"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(16, 157)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(33, 13)
        Me.LabelControl5.TabIndex = 0
        Me.LabelControl5.Text = "Fiyat 5"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(16, 79)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(33, 13)
        Me.LabelControl2.TabIndex = 0
        Me.LabelControl2.Text = "Fiyat 2"
        '
        'LabelControl12
        '
        Me.LabelControl12.Location = New System.Drawing.Point(195, 31)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(46, 13)
        Me.LabelControl12.TabIndex = 0
        Me.LabelControl12.Text = "Vade Gün"
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(100, 31)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(57, 13)
        Me.LabelControl11.TabIndex = 0
        Me.LabelControl11.Text = "Fiyat Tanımı"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(16, 53)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(33, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Fiyat 1"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(10, 43)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.tabGenel
        Me.XtraTabControl1.Size = New System.Drawing.Size(500, 402)
        Me.XtraTabControl1.TabIndex = 1
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabGenel})
        '
        'tabGenel
        '
        Me.tabGenel.Controls.Add(Me.chcMiktarDegisiklikIzinVer)
        Me.tabGenel.Controls.Add(Me.chcDokumanZorunlu)
        Me.tabGenel.Controls.Add(Me.chcStokKontrolKullan)
        Me.tabGenel.Controls.Add(Me.GroupControl1)
        Me.tabGenel.ImageOptions.Image = CType(resources.GetObject("tabGenel.ImageOptions.Image"), System.Drawing.Image)
        Me.tabGenel.Name = "tabGenel"
        Me.tabGenel.Size = New System.Drawing.Size(498, 376)
        Me.tabGenel.Text = "Genel Tanımlar"
        '
        'chcDokumanZorunlu
        '
        Me.chcDokumanZorunlu.EnterMoveNextControl = True
        Me.chcDokumanZorunlu.Location = New System.Drawing.Point(264, 29)
        Me.chcDokumanZorunlu.Name = "chcDokumanZorunlu"
        Me.chcDokumanZorunlu.Properties.AllowHtmlDraw = DevExpress.Utils.DefaultBoolean.[True]
        Me.chcDokumanZorunlu.Properties.Caption = "Talep Onay Doküman Zorunlu"
        Me.chcDokumanZorunlu.Properties.ContentAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.chcDokumanZorunlu.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chcDokumanZorunlu.Size = New System.Drawing.Size(229, 20)
        Me.chcDokumanZorunlu.TabIndex = 2
        Me.chcDokumanZorunlu.Tag = "17"
        '
        'chcStokKontrolKullan
        '
        Me.chcStokKontrolKullan.EnterMoveNextControl = True
        Me.chcStokKontrolKullan.Location = New System.Drawing.Point(264, 3)
        Me.chcStokKontrolKullan.Name = "chcStokKontrolKullan"
        Me.chcStokKontrolKullan.Properties.AllowHtmlDraw = DevExpress.Utils.DefaultBoolean.[True]
        Me.chcStokKontrolKullan.Properties.Caption = "Talep Stok Kontrolü Kullan"
        Me.chcStokKontrolKullan.Properties.ContentAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.chcStokKontrolKullan.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chcStokKontrolKullan.Size = New System.Drawing.Size(229, 20)
        Me.chcStokKontrolKullan.TabIndex = 1
        Me.chcStokKontrolKullan.Tag = "17"
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2})
        Me.BarManager1.MaxItemId = 2
        '
        'Bar1
        '
        Me.Bar1.BarName = "Tools"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarButtonItem1, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarButtonItem2, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DrawBorder = False
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.Text = "Tools"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Kaydet"
        Me.BarButtonItem1.Id = 0
        Me.BarButtonItem1.ImageOptions.Image = CType(resources.GetObject("BarButtonItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem1.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem1.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F2)
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Kapat"
        Me.BarButtonItem2.Id = 1
        Me.BarButtonItem2.ImageOptions.Image = CType(resources.GetObject("BarButtonItem2.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem2.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem2.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem2.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.Escape)
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(10, 10)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(500, 33)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(10, 445)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(500, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(10, 43)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 402)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(510, 43)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 402)
        '
        'chcMiktarDegisiklikIzinVer
        '
        Me.chcMiktarDegisiklikIzinVer.EnterMoveNextControl = True
        Me.chcMiktarDegisiklikIzinVer.Location = New System.Drawing.Point(264, 55)
        Me.chcMiktarDegisiklikIzinVer.Name = "chcMiktarDegisiklikIzinVer"
        Me.chcMiktarDegisiklikIzinVer.Properties.AllowHtmlDraw = DevExpress.Utils.DefaultBoolean.[True]
        Me.chcMiktarDegisiklikIzinVer.Properties.Caption = "Sipariş Miktar Değişikliğe İzin Ver"
        Me.chcMiktarDegisiklikIzinVer.Properties.ContentAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.chcMiktarDegisiklikIzinVer.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chcMiktarDegisiklikIzinVer.Size = New System.Drawing.Size(229, 20)
        Me.chcMiktarDegisiklikIzinVer.TabIndex = 3
        Me.chcMiktarDegisiklikIzinVer.Tag = "17"
        '
        'FrmSatinalmaParametreler
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(520, 455)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.IconOptions.Image = CType(resources.GetObject("FrmSatinalmaParametreler.IconOptions.Image"), System.Drawing.Image)
        Me.Name = "FrmSatinalmaParametreler"
        Me.Padding = New System.Windows.Forms.Padding(10)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Satınalma Parametreleri"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.txtVade8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFiy10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVade10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFiy8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFiy4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVade4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFiy6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVade6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFiy2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVade2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFiy9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVade9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFiy7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVade7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVade3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFiy3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVade5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVade1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFiy5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFiy1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.tabGenel.ResumeLayout(False)
        CType(Me.chcDokumanZorunlu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chcStokKontrolKullan.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chcMiktarDegisiklikIzinVer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtFiy10 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtFiy8 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtFiy4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtFiy6 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtFiy2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtFiy9 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtFiy7 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtFiy3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtFiy5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtFiy1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tabGenel As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents txtVade10 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtVade4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtVade6 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtVade2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtVade9 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtVade3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtVade5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtVade1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chcStokKontrolKullan As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtVade8 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtVade7 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chcDokumanZorunlu As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chcMiktarDegisiklikIzinVer As DevExpress.XtraEditors.CheckEdit
End Class
