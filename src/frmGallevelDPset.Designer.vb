<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGallevelDPset
    Inherits System.Windows.Forms.Form

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGallevelDPset))
        Me.PanelEx2 = New DevComponents.DotNetBar.PanelEx()
        Me.btnOpen = New DevComponents.DotNetBar.ButtonX()
        Me.btndpend = New DevComponents.DotNetBar.ButtonX()
        Me.cmbComputer = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.btnExit = New DevComponents.DotNetBar.ButtonX()
        Me.btnSave = New DevComponents.DotNetBar.ButtonX()
        Me.TabSet = New DevComponents.DotNetBar.TabControl()
        Me.TabControlPanel1 = New DevComponents.DotNetBar.TabControlPanel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PanelEx3 = New DevComponents.DotNetBar.PanelEx()
        Me.chkSingle = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkDual = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkbigo = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PanelEx7 = New DevComponents.DotNetBar.PanelEx()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.cmbFontFam = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.chkFontBold = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.cmbFontSize = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelX22 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX19 = New DevComponents.DotNetBar.LabelX()
        Me.txtAneMent = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX15 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX16 = New DevComponents.DotNetBar.LabelX()
        Me.sldAne = New DevComponents.DotNetBar.Controls.Slider()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PanelEx5 = New DevComponents.DotNetBar.PanelEx()
        Me.txtComInput = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.lblComInput = New DevComponents.DotNetBar.LabelX()
        Me.cmbCompletion = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.lblCompletion = New DevComponents.DotNetBar.LabelX()
        Me.chkNameProtect = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkRotation = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.pnlRotation = New DevComponents.DotNetBar.PanelEx()
        Me.sldDaegi = New DevComponents.DotNetBar.Controls.Slider()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX25 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX23 = New DevComponents.DotNetBar.LabelX()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PnlDpUse = New DevComponents.DotNetBar.PanelEx()
        Me.cmbWeibguChoice = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.chkUseRadiAll = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.lblGallevelCode = New System.Windows.Forms.Label()
        Me.cmbGallevelCode = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.chkUseRadiXray = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkUseEndo03 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkUseEndo02 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkUseRadiMRI = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.pnlDpUseSusul = New DevComponents.DotNetBar.PanelEx()
        Me.chkDpway20 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkDpway7 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkDpway5 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkDpway10 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkUseOper = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkUseEndo01 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkUseRadiCT = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkUseGumsa = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.TabItem1 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel2 = New DevComponents.DotNetBar.TabControlPanel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.pnlAd = New DevComponents.DotNetBar.PanelEx()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.btnVimgDel5 = New DevComponents.DotNetBar.ButtonX()
        Me.btnVimgDel4 = New DevComponents.DotNetBar.ButtonX()
        Me.btnVimgDel3 = New DevComponents.DotNetBar.ButtonX()
        Me.btnVimgDel2 = New DevComponents.DotNetBar.ButtonX()
        Me.btnVimgDel1 = New DevComponents.DotNetBar.ButtonX()
        Me.cmbadimg = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelX37 = New DevComponents.DotNetBar.LabelX()
        Me.pb_adimg5 = New System.Windows.Forms.PictureBox()
        Me.pb_adimg4 = New System.Windows.Forms.PictureBox()
        Me.pb_adimg3 = New System.Windows.Forms.PictureBox()
        Me.pb_adimg2 = New System.Windows.Forms.PictureBox()
        Me.btnVimgPath5 = New DevComponents.DotNetBar.ButtonX()
        Me.txtVimgpath5 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX36 = New DevComponents.DotNetBar.LabelX()
        Me.btnVimgPath4 = New DevComponents.DotNetBar.ButtonX()
        Me.txtVimgpath4 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX34 = New DevComponents.DotNetBar.LabelX()
        Me.btnVimgPath3 = New DevComponents.DotNetBar.ButtonX()
        Me.txtVimgpath3 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX33 = New DevComponents.DotNetBar.LabelX()
        Me.btnVimgPath2 = New DevComponents.DotNetBar.ButtonX()
        Me.txtVimgpath2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX30 = New DevComponents.DotNetBar.LabelX()
        Me.pb_adimg1 = New System.Windows.Forms.PictureBox()
        Me.btnVimgPath1 = New DevComponents.DotNetBar.ButtonX()
        Me.txtVimgpath1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX35 = New DevComponents.DotNetBar.LabelX()
        Me.pnlVideo = New DevComponents.DotNetBar.PanelEx()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtVideoFile2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.addPlaylist2 = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX41 = New DevComponents.DotNetBar.LabelX()
        Me.txtVideok2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX42 = New DevComponents.DotNetBar.LabelX()
        Me.btnVideoVol = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX27 = New DevComponents.DotNetBar.LabelX()
        Me.sldVideoVol = New DevComponents.DotNetBar.Controls.Slider()
        Me.txtVideoFile = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.addPlaylist = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX24 = New DevComponents.DotNetBar.LabelX()
        Me.txtVideok = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX26 = New DevComponents.DotNetBar.LabelX()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.chkAdimg = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkAdVideo = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.TabItemAd = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.PanelEx2.SuspendLayout()
        CType(Me.TabSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabSet.SuspendLayout()
        Me.TabControlPanel1.SuspendLayout()
        Me.PanelEx3.SuspendLayout()
        Me.PanelEx7.SuspendLayout()
        Me.PanelEx5.SuspendLayout()
        Me.pnlRotation.SuspendLayout()
        Me.PnlDpUse.SuspendLayout()
        Me.pnlDpUseSusul.SuspendLayout()
        Me.TabControlPanel2.SuspendLayout()
        Me.pnlAd.SuspendLayout()
        CType(Me.pb_adimg5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_adimg4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_adimg3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_adimg2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_adimg1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlVideo.SuspendLayout()
        Me.PanelEx1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelEx2
        '
        Me.PanelEx2.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx2.Controls.Add(Me.btnOpen)
        Me.PanelEx2.Controls.Add(Me.btndpend)
        Me.PanelEx2.Controls.Add(Me.cmbComputer)
        Me.PanelEx2.Controls.Add(Me.LabelX5)
        Me.PanelEx2.Controls.Add(Me.btnExit)
        Me.PanelEx2.Controls.Add(Me.btnSave)
        Me.PanelEx2.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEx2.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx2.Name = "PanelEx2"
        Me.PanelEx2.Size = New System.Drawing.Size(610, 58)
        Me.PanelEx2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx2.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx2.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PanelEx2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx2.Style.GradientAngle = 90
        Me.PanelEx2.TabIndex = 11
        '
        'btnOpen
        '
        Me.btnOpen.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnOpen.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.btnOpen.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnOpen.Enabled = False
        Me.btnOpen.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnOpen.ImageTextSpacing = -4
        Me.btnOpen.Location = New System.Drawing.Point(337, 11)
        Me.btnOpen.Name = "btnOpen"
        Me.btnOpen.Size = New System.Drawing.Size(98, 37)
        Me.btnOpen.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.btnOpen.SubItemsExpandWidth = 4
        Me.btnOpen.Symbol = "57399"
        Me.btnOpen.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.btnOpen.TabIndex = 0
        Me.btnOpen.Text = "화면 띄움"
        Me.btnOpen.TextColor = System.Drawing.Color.Yellow
        '
        'btndpend
        '
        Me.btndpend.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btndpend.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.btndpend.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btndpend.Enabled = False
        Me.btndpend.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btndpend.ImageTextSpacing = -4
        Me.btndpend.Location = New System.Drawing.Point(337, 11)
        Me.btndpend.Name = "btndpend"
        Me.btndpend.Size = New System.Drawing.Size(98, 37)
        Me.btndpend.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.btndpend.SubItemsExpandWidth = 4
        Me.btndpend.Symbol = "57395"
        Me.btndpend.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.btndpend.TabIndex = 34
        Me.btndpend.Text = "화면 종료"
        Me.btndpend.TextColor = System.Drawing.Color.Pink
        '
        'cmbComputer
        '
        Me.cmbComputer.DisplayMember = "Text"
        Me.cmbComputer.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbComputer.FormattingEnabled = True
        Me.cmbComputer.ItemHeight = 15
        Me.cmbComputer.Location = New System.Drawing.Point(133, 19)
        Me.cmbComputer.Name = "cmbComputer"
        Me.cmbComputer.Size = New System.Drawing.Size(121, 21)
        Me.cmbComputer.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmbComputer.TabIndex = 33
        '
        'LabelX5
        '
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Location = New System.Drawing.Point(11, 18)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(119, 23)
        Me.LabelX5.TabIndex = 32
        Me.LabelX5.Text = "대기자 설정 컴퓨터"
        '
        'btnExit
        '
        Me.btnExit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnExit.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.btnExit.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnExit.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnExit.ImageTextSpacing = -4
        Me.btnExit.Location = New System.Drawing.Point(537, 11)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(67, 37)
        Me.btnExit.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.btnExit.SubItemsExpandWidth = 4
        Me.btnExit.Symbol = "57395"
        Me.btnExit.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.btnExit.TabIndex = 2
        Me.btnExit.Text = "종료"
        Me.btnExit.TextColor = System.Drawing.Color.White
        '
        'btnSave
        '
        Me.btnSave.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnSave.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.btnSave.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnSave.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnSave.ImageTextSpacing = -4
        Me.btnSave.Location = New System.Drawing.Point(437, 11)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(98, 37)
        Me.btnSave.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.btnSave.SubItemsExpandWidth = 4
        Me.btnSave.Symbol = "57673"
        Me.btnSave.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.btnSave.TabIndex = 1
        Me.btnSave.Text = "설정 저장"
        Me.btnSave.TextColor = System.Drawing.Color.White
        '
        'TabSet
        '
        Me.TabSet.CanReorderTabs = True
        Me.TabSet.Controls.Add(Me.TabControlPanel1)
        Me.TabSet.Controls.Add(Me.TabControlPanel2)
        Me.TabSet.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabSet.Location = New System.Drawing.Point(0, 58)
        Me.TabSet.Name = "TabSet"
        Me.TabSet.SelectedTabFont = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TabSet.SelectedTabIndex = 0
        Me.TabSet.Size = New System.Drawing.Size(610, 604)
        Me.TabSet.Style = DevComponents.DotNetBar.eTabStripStyle.Office2007
        Me.TabSet.TabIndex = 12
        Me.TabSet.TabLayoutType = DevComponents.DotNetBar.eTabLayoutType.FixedWithNavigationBox
        Me.TabSet.Tabs.Add(Me.TabItem1)
        Me.TabSet.Tabs.Add(Me.TabItemAd)
        Me.TabSet.Text = "TabControl1"
        '
        'TabControlPanel1
        '
        Me.TabControlPanel1.Controls.Add(Me.Label2)
        Me.TabControlPanel1.Controls.Add(Me.PanelEx3)
        Me.TabControlPanel1.Controls.Add(Me.chkbigo)
        Me.TabControlPanel1.Controls.Add(Me.Label8)
        Me.TabControlPanel1.Controls.Add(Me.PanelEx7)
        Me.TabControlPanel1.Controls.Add(Me.Label5)
        Me.TabControlPanel1.Controls.Add(Me.PanelEx5)
        Me.TabControlPanel1.Controls.Add(Me.Label6)
        Me.TabControlPanel1.Controls.Add(Me.PnlDpUse)
        Me.TabControlPanel1.DisabledBackColor = System.Drawing.Color.Empty
        Me.TabControlPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel1.Location = New System.Drawing.Point(0, 25)
        Me.TabControlPanel1.Name = "TabControlPanel1"
        Me.TabControlPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel1.Size = New System.Drawing.Size(610, 579)
        Me.TabControlPanel1.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControlPanel1.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TabControlPanel1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel1.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.TabControlPanel1.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
            Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel1.Style.GradientAngle = 90
        Me.TabControlPanel1.TabIndex = 1
        Me.TabControlPanel1.TabItem = Me.TabItem1
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label2.Location = New System.Drawing.Point(8, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(111, 28)
        Me.Label2.TabIndex = 134
        Me.Label2.Text = "화면 표시 방법"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelEx3
        '
        Me.PanelEx3.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx3.Controls.Add(Me.chkSingle)
        Me.PanelEx3.Controls.Add(Me.chkDual)
        Me.PanelEx3.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx3.Location = New System.Drawing.Point(11, 30)
        Me.PanelEx3.Name = "PanelEx3"
        Me.PanelEx3.Size = New System.Drawing.Size(357, 40)
        Me.PanelEx3.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx3.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx3.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PanelEx3.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx3.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx3.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx3.Style.GradientAngle = 90
        Me.PanelEx3.TabIndex = 133
        '
        'chkSingle
        '
        Me.chkSingle.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkSingle.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkSingle.Checked = True
        Me.chkSingle.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSingle.CheckValue = "Y"
        Me.chkSingle.Location = New System.Drawing.Point(147, 9)
        Me.chkSingle.Name = "chkSingle"
        Me.chkSingle.Size = New System.Drawing.Size(86, 21)
        Me.chkSingle.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkSingle.TabIndex = 21
        Me.chkSingle.Text = "모니터 1번"
        '
        'chkDual
        '
        Me.chkDual.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkDual.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkDual.Location = New System.Drawing.Point(253, 9)
        Me.chkDual.Name = "chkDual"
        Me.chkDual.Size = New System.Drawing.Size(89, 21)
        Me.chkDual.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkDual.TabIndex = 23
        Me.chkDual.Text = "모니터 2번"
        '
        'chkbigo
        '
        Me.chkbigo.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkbigo.Location = New System.Drawing.Point(379, 38)
        Me.chkbigo.Name = "chkbigo"
        Me.chkbigo.Size = New System.Drawing.Size(83, 23)
        Me.chkbigo.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkbigo.TabIndex = 60
        Me.chkbigo.Text = "비고 표시"
        Me.chkbigo.Visible = False
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.White
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label8.Location = New System.Drawing.Point(10, 344)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(111, 28)
        Me.Label8.TabIndex = 117
        Me.Label8.Text = "안내멘트 설정"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelEx7
        '
        Me.PanelEx7.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx7.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx7.Controls.Add(Me.LabelX1)
        Me.PanelEx7.Controls.Add(Me.cmbFontFam)
        Me.PanelEx7.Controls.Add(Me.chkFontBold)
        Me.PanelEx7.Controls.Add(Me.cmbFontSize)
        Me.PanelEx7.Controls.Add(Me.LabelX22)
        Me.PanelEx7.Controls.Add(Me.LabelX19)
        Me.PanelEx7.Controls.Add(Me.txtAneMent)
        Me.PanelEx7.Controls.Add(Me.LabelX15)
        Me.PanelEx7.Controls.Add(Me.LabelX16)
        Me.PanelEx7.Controls.Add(Me.sldAne)
        Me.PanelEx7.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx7.Location = New System.Drawing.Point(13, 361)
        Me.PanelEx7.Name = "PanelEx7"
        Me.PanelEx7.Size = New System.Drawing.Size(587, 206)
        Me.PanelEx7.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx7.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx7.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PanelEx7.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx7.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx7.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx7.Style.GradientAngle = 90
        Me.PanelEx7.TabIndex = 116
        '
        'LabelX1
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(3, 57)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(105, 23)
        Me.LabelX1.TabIndex = 55
        Me.LabelX1.Text = "안내폰트 설정"
        Me.LabelX1.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'cmbFontFam
        '
        Me.cmbFontFam.DisplayMember = "Text"
        Me.cmbFontFam.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbFontFam.FormattingEnabled = True
        Me.cmbFontFam.ItemHeight = 15
        Me.cmbFontFam.Location = New System.Drawing.Point(424, 57)
        Me.cmbFontFam.Name = "cmbFontFam"
        Me.cmbFontFam.Size = New System.Drawing.Size(113, 21)
        Me.cmbFontFam.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmbFontFam.TabIndex = 54
        '
        'chkFontBold
        '
        Me.chkFontBold.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkFontBold.Checked = True
        Me.chkFontBold.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkFontBold.CheckValue = "Y"
        Me.chkFontBold.Location = New System.Drawing.Point(122, 55)
        Me.chkFontBold.Name = "chkFontBold"
        Me.chkFontBold.Size = New System.Drawing.Size(80, 23)
        Me.chkFontBold.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkFontBold.TabIndex = 53
        Me.chkFontBold.Text = "폰트 굵게"
        '
        'cmbFontSize
        '
        Me.cmbFontSize.DisplayMember = "Text"
        Me.cmbFontSize.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbFontSize.FormattingEnabled = True
        Me.cmbFontSize.ItemHeight = 15
        Me.cmbFontSize.Location = New System.Drawing.Point(276, 57)
        Me.cmbFontSize.Name = "cmbFontSize"
        Me.cmbFontSize.Size = New System.Drawing.Size(55, 21)
        Me.cmbFontSize.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmbFontSize.TabIndex = 52
        '
        'LabelX22
        '
        Me.LabelX22.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX22.Location = New System.Drawing.Point(206, 57)
        Me.LabelX22.Name = "LabelX22"
        Me.LabelX22.Size = New System.Drawing.Size(66, 23)
        Me.LabelX22.TabIndex = 51
        Me.LabelX22.Text = "폰트 크기"
        Me.LabelX22.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'LabelX19
        '
        Me.LabelX19.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX19.Location = New System.Drawing.Point(347, 57)
        Me.LabelX19.Name = "LabelX19"
        Me.LabelX19.Size = New System.Drawing.Size(66, 23)
        Me.LabelX19.TabIndex = 48
        Me.LabelX19.Text = "폰트 지정"
        Me.LabelX19.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'txtAneMent
        '
        '
        '
        '
        Me.txtAneMent.Border.Class = "TextBoxBorder"
        Me.txtAneMent.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtAneMent.Location = New System.Drawing.Point(119, 97)
        Me.txtAneMent.Multiline = True
        Me.txtAneMent.Name = "txtAneMent"
        Me.txtAneMent.PreventEnterBeep = True
        Me.txtAneMent.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.txtAneMent.Size = New System.Drawing.Size(451, 97)
        Me.txtAneMent.TabIndex = 38
        '
        'LabelX15
        '
        Me.LabelX15.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX15.Location = New System.Drawing.Point(16, 96)
        Me.LabelX15.Name = "LabelX15"
        Me.LabelX15.Size = New System.Drawing.Size(90, 23)
        Me.LabelX15.TabIndex = 34
        Me.LabelX15.Text = "안내멘트 입력"
        Me.LabelX15.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'LabelX16
        '
        Me.LabelX16.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX16.Location = New System.Drawing.Point(19, 20)
        Me.LabelX16.Name = "LabelX16"
        Me.LabelX16.Size = New System.Drawing.Size(90, 23)
        Me.LabelX16.TabIndex = 33
        Me.LabelX16.Text = "안내문 속도"
        Me.LabelX16.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'sldAne
        '
        Me.sldAne.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.sldAne.LabelVisible = False
        Me.sldAne.Location = New System.Drawing.Point(122, 18)
        Me.sldAne.Name = "sldAne"
        Me.sldAne.Size = New System.Drawing.Size(415, 23)
        Me.sldAne.Step = 20
        Me.sldAne.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.sldAne.TabIndex = 0
        Me.sldAne.Text = "Slider2"
        Me.sldAne.Value = 0
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label5.Location = New System.Drawing.Point(9, 220)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(111, 28)
        Me.Label5.TabIndex = 103
        Me.Label5.Text = "대기자 설정"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelEx5
        '
        Me.PanelEx5.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx5.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx5.Controls.Add(Me.txtComInput)
        Me.PanelEx5.Controls.Add(Me.lblComInput)
        Me.PanelEx5.Controls.Add(Me.cmbCompletion)
        Me.PanelEx5.Controls.Add(Me.lblCompletion)
        Me.PanelEx5.Controls.Add(Me.chkNameProtect)
        Me.PanelEx5.Controls.Add(Me.chkRotation)
        Me.PanelEx5.Controls.Add(Me.pnlRotation)
        Me.PanelEx5.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx5.Location = New System.Drawing.Point(12, 233)
        Me.PanelEx5.Name = "PanelEx5"
        Me.PanelEx5.Size = New System.Drawing.Size(587, 93)
        Me.PanelEx5.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx5.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx5.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PanelEx5.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx5.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx5.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx5.Style.GradientAngle = 90
        Me.PanelEx5.TabIndex = 102
        '
        'txtComInput
        '
        '
        '
        '
        Me.txtComInput.Border.Class = "TextBoxBorder"
        Me.txtComInput.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtComInput.Location = New System.Drawing.Point(50, 65)
        Me.txtComInput.Name = "txtComInput"
        Me.txtComInput.PreventEnterBeep = True
        Me.txtComInput.Size = New System.Drawing.Size(49, 21)
        Me.txtComInput.TabIndex = 77
        Me.txtComInput.Visible = False
        '
        'lblComInput
        '
        Me.lblComInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblComInput.Location = New System.Drawing.Point(101, 66)
        Me.lblComInput.Name = "lblComInput"
        Me.lblComInput.Size = New System.Drawing.Size(16, 23)
        Me.lblComInput.TabIndex = 76
        Me.lblComInput.Text = "분"
        Me.lblComInput.Visible = False
        '
        'cmbCompletion
        '
        Me.cmbCompletion.DisplayMember = "Text"
        Me.cmbCompletion.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbCompletion.FormattingEnabled = True
        Me.cmbCompletion.ItemHeight = 15
        Me.cmbCompletion.Location = New System.Drawing.Point(10, 42)
        Me.cmbCompletion.Name = "cmbCompletion"
        Me.cmbCompletion.Size = New System.Drawing.Size(108, 21)
        Me.cmbCompletion.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmbCompletion.TabIndex = 71
        Me.cmbCompletion.Visible = False
        '
        'lblCompletion
        '
        Me.lblCompletion.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblCompletion.Location = New System.Drawing.Point(10, 19)
        Me.lblCompletion.Name = "lblCompletion"
        Me.lblCompletion.Size = New System.Drawing.Size(85, 23)
        Me.lblCompletion.TabIndex = 70
        Me.lblCompletion.Text = "※ 완료자표시"
        Me.lblCompletion.Visible = False
        '
        'chkNameProtect
        '
        Me.chkNameProtect.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkNameProtect.Location = New System.Drawing.Point(278, 14)
        Me.chkNameProtect.Name = "chkNameProtect"
        Me.chkNameProtect.Size = New System.Drawing.Size(111, 23)
        Me.chkNameProtect.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkNameProtect.TabIndex = 66
        Me.chkNameProtect.Text = "대기자명 보호"
        '
        'chkRotation
        '
        Me.chkRotation.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkRotation.Location = New System.Drawing.Point(145, 14)
        Me.chkRotation.Name = "chkRotation"
        Me.chkRotation.Size = New System.Drawing.Size(103, 23)
        Me.chkRotation.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkRotation.TabIndex = 62
        Me.chkRotation.Text = "인원 로테이션"
        '
        'pnlRotation
        '
        Me.pnlRotation.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlRotation.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnlRotation.Controls.Add(Me.sldDaegi)
        Me.pnlRotation.Controls.Add(Me.LabelX7)
        Me.pnlRotation.Controls.Add(Me.LabelX6)
        Me.pnlRotation.Controls.Add(Me.LabelX4)
        Me.pnlRotation.Controls.Add(Me.LabelX2)
        Me.pnlRotation.Controls.Add(Me.LabelX25)
        Me.pnlRotation.Controls.Add(Me.LabelX3)
        Me.pnlRotation.Controls.Add(Me.LabelX23)
        Me.pnlRotation.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlRotation.Enabled = False
        Me.pnlRotation.Location = New System.Drawing.Point(136, 43)
        Me.pnlRotation.Name = "pnlRotation"
        Me.pnlRotation.Size = New System.Drawing.Size(412, 46)
        Me.pnlRotation.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlRotation.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pnlRotation.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pnlRotation.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.pnlRotation.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlRotation.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlRotation.Style.GradientAngle = 90
        Me.pnlRotation.TabIndex = 59
        '
        'sldDaegi
        '
        Me.sldDaegi.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.sldDaegi.LabelVisible = False
        Me.sldDaegi.Location = New System.Drawing.Point(9, 20)
        Me.sldDaegi.Name = "sldDaegi"
        Me.sldDaegi.Size = New System.Drawing.Size(393, 23)
        Me.sldDaegi.Step = 10
        Me.sldDaegi.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.sldDaegi.TabIndex = 0
        Me.sldDaegi.Text = "Slider1"
        Me.sldDaegi.Value = 50
        '
        'LabelX7
        '
        Me.LabelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX7.Location = New System.Drawing.Point(332, 3)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(25, 23)
        Me.LabelX7.TabIndex = 62
        Me.LabelX7.Text = "9초"
        '
        'LabelX6
        '
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.Location = New System.Drawing.Point(297, 3)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(25, 23)
        Me.LabelX6.TabIndex = 61
        Me.LabelX6.Text = "8초"
        '
        'LabelX4
        '
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Location = New System.Drawing.Point(263, 3)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(25, 23)
        Me.LabelX4.TabIndex = 60
        Me.LabelX4.Text = "7초"
        '
        'LabelX2
        '
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Location = New System.Drawing.Point(228, 3)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(25, 23)
        Me.LabelX2.TabIndex = 59
        Me.LabelX2.Text = "6초"
        '
        'LabelX25
        '
        Me.LabelX25.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX25.Location = New System.Drawing.Point(195, 3)
        Me.LabelX25.Name = "LabelX25"
        Me.LabelX25.Size = New System.Drawing.Size(25, 23)
        Me.LabelX25.TabIndex = 58
        Me.LabelX25.Text = "5초"
        '
        'LabelX3
        '
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Location = New System.Drawing.Point(8, 3)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(43, 23)
        Me.LabelX3.TabIndex = 56
        Me.LabelX3.Text = "0초"
        '
        'LabelX23
        '
        Me.LabelX23.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX23.Location = New System.Drawing.Point(378, 3)
        Me.LabelX23.Name = "LabelX23"
        Me.LabelX23.Size = New System.Drawing.Size(34, 23)
        Me.LabelX23.TabIndex = 57
        Me.LabelX23.Text = "10초"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label6.Location = New System.Drawing.Point(9, 88)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(111, 28)
        Me.Label6.TabIndex = 93
        Me.Label6.Text = "화면 사용"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PnlDpUse
        '
        Me.PnlDpUse.CanvasColor = System.Drawing.SystemColors.Control
        Me.PnlDpUse.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PnlDpUse.Controls.Add(Me.cmbWeibguChoice)
        Me.PnlDpUse.Controls.Add(Me.chkUseRadiAll)
        Me.PnlDpUse.Controls.Add(Me.lblGallevelCode)
        Me.PnlDpUse.Controls.Add(Me.cmbGallevelCode)
        Me.PnlDpUse.Controls.Add(Me.chkUseRadiXray)
        Me.PnlDpUse.Controls.Add(Me.chkUseEndo03)
        Me.PnlDpUse.Controls.Add(Me.chkUseEndo02)
        Me.PnlDpUse.Controls.Add(Me.chkUseRadiMRI)
        Me.PnlDpUse.Controls.Add(Me.pnlDpUseSusul)
        Me.PnlDpUse.Controls.Add(Me.chkUseOper)
        Me.PnlDpUse.Controls.Add(Me.chkUseEndo01)
        Me.PnlDpUse.Controls.Add(Me.chkUseRadiCT)
        Me.PnlDpUse.Controls.Add(Me.chkUseGumsa)
        Me.PnlDpUse.DisabledBackColor = System.Drawing.Color.Empty
        Me.PnlDpUse.Location = New System.Drawing.Point(12, 100)
        Me.PnlDpUse.Name = "PnlDpUse"
        Me.PnlDpUse.Size = New System.Drawing.Size(587, 101)
        Me.PnlDpUse.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PnlDpUse.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PnlDpUse.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PnlDpUse.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PnlDpUse.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PnlDpUse.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PnlDpUse.Style.GradientAngle = 90
        Me.PnlDpUse.TabIndex = 92
        '
        'cmbWeibguChoice
        '
        Me.cmbWeibguChoice.DisplayMember = "Text"
        Me.cmbWeibguChoice.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbWeibguChoice.FormattingEnabled = True
        Me.cmbWeibguChoice.Items.AddRange(New Object() {"0  전체", "1  입원", "2  외래"})
        Me.cmbWeibguChoice.ItemHeight = 15
        Me.cmbWeibguChoice.Location = New System.Drawing.Point(10, 67)
        Me.cmbWeibguChoice.Name = "cmbWeibguChoice"
        Me.cmbWeibguChoice.Size = New System.Drawing.Size(108, 21)
        Me.cmbWeibguChoice.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmbWeibguChoice.TabIndex = 161
        Me.cmbWeibguChoice.Visible = False
        '
        'chkUseRadiAll
        '
        Me.chkUseRadiAll.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkUseRadiAll.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkUseRadiAll.Location = New System.Drawing.Point(226, 69)
        Me.chkUseRadiAll.Name = "chkUseRadiAll"
        Me.chkUseRadiAll.Size = New System.Drawing.Size(84, 21)
        Me.chkUseRadiAll.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkUseRadiAll.TabIndex = 157
        Me.chkUseRadiAll.Text = "방사선전체"
        '
        'lblGallevelCode
        '
        Me.lblGallevelCode.AutoSize = True
        Me.lblGallevelCode.Location = New System.Drawing.Point(8, 27)
        Me.lblGallevelCode.Name = "lblGallevelCode"
        Me.lblGallevelCode.Size = New System.Drawing.Size(69, 12)
        Me.lblGallevelCode.TabIndex = 153
        Me.lblGallevelCode.Text = "※ 코드분류"
        Me.lblGallevelCode.Visible = False
        '
        'cmbGallevelCode
        '
        Me.cmbGallevelCode.DisplayMember = "Text"
        Me.cmbGallevelCode.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbGallevelCode.FormattingEnabled = True
        Me.cmbGallevelCode.ItemHeight = 15
        Me.cmbGallevelCode.Location = New System.Drawing.Point(10, 43)
        Me.cmbGallevelCode.Name = "cmbGallevelCode"
        Me.cmbGallevelCode.Size = New System.Drawing.Size(108, 21)
        Me.cmbGallevelCode.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmbGallevelCode.TabIndex = 147
        Me.cmbGallevelCode.Visible = False
        '
        'chkUseRadiXray
        '
        Me.chkUseRadiXray.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkUseRadiXray.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkUseRadiXray.Location = New System.Drawing.Point(479, 69)
        Me.chkUseRadiXray.Name = "chkUseRadiXray"
        Me.chkUseRadiXray.Size = New System.Drawing.Size(59, 21)
        Me.chkUseRadiXray.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkUseRadiXray.TabIndex = 143
        Me.chkUseRadiXray.Text = "X-Ray"
        '
        'chkUseEndo03
        '
        Me.chkUseEndo03.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkUseEndo03.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkUseEndo03.Location = New System.Drawing.Point(479, 45)
        Me.chkUseEndo03.Name = "chkUseEndo03"
        Me.chkUseEndo03.Size = New System.Drawing.Size(71, 21)
        Me.chkUseEndo03.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkUseEndo03.TabIndex = 142
        Me.chkUseEndo03.Text = "EKG"
        '
        'chkUseEndo02
        '
        Me.chkUseEndo02.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkUseEndo02.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkUseEndo02.Location = New System.Drawing.Point(367, 45)
        Me.chkUseEndo02.Name = "chkUseEndo02"
        Me.chkUseEndo02.Size = New System.Drawing.Size(71, 21)
        Me.chkUseEndo02.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkUseEndo02.TabIndex = 141
        Me.chkUseEndo02.Text = "초음파"
        '
        'chkUseRadiMRI
        '
        Me.chkUseRadiMRI.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkUseRadiMRI.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkUseRadiMRI.Location = New System.Drawing.Point(401, 69)
        Me.chkUseRadiMRI.Name = "chkUseRadiMRI"
        Me.chkUseRadiMRI.Size = New System.Drawing.Size(45, 21)
        Me.chkUseRadiMRI.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkUseRadiMRI.TabIndex = 27
        Me.chkUseRadiMRI.Text = "MRI"
        '
        'pnlDpUseSusul
        '
        Me.pnlDpUseSusul.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlDpUseSusul.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnlDpUseSusul.Controls.Add(Me.chkDpway20)
        Me.pnlDpUseSusul.Controls.Add(Me.chkDpway7)
        Me.pnlDpUseSusul.Controls.Add(Me.chkDpway5)
        Me.pnlDpUseSusul.Controls.Add(Me.chkDpway10)
        Me.pnlDpUseSusul.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlDpUseSusul.Location = New System.Drawing.Point(136, 9)
        Me.pnlDpUseSusul.Name = "pnlDpUseSusul"
        Me.pnlDpUseSusul.Size = New System.Drawing.Size(334, 30)
        Me.pnlDpUseSusul.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlDpUseSusul.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.pnlDpUseSusul.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pnlDpUseSusul.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.pnlDpUseSusul.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlDpUseSusul.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlDpUseSusul.Style.GradientAngle = 90
        Me.pnlDpUseSusul.TabIndex = 137
        '
        'chkDpway20
        '
        Me.chkDpway20.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkDpway20.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkDpway20.Location = New System.Drawing.Point(245, 4)
        Me.chkDpway20.Name = "chkDpway20"
        Me.chkDpway20.Size = New System.Drawing.Size(86, 21)
        Me.chkDpway20.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkDpway20.TabIndex = 27
        Me.chkDpway20.Text = "20인"
        Me.chkDpway20.TextColor = System.Drawing.Color.Gray
        '
        'chkDpway7
        '
        Me.chkDpway7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkDpway7.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkDpway7.Location = New System.Drawing.Point(90, 4)
        Me.chkDpway7.Name = "chkDpway7"
        Me.chkDpway7.Size = New System.Drawing.Size(49, 21)
        Me.chkDpway7.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkDpway7.TabIndex = 27
        Me.chkDpway7.Text = "7인"
        Me.chkDpway7.TextColor = System.Drawing.Color.Gray
        '
        'chkDpway5
        '
        Me.chkDpway5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkDpway5.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkDpway5.Checked = True
        Me.chkDpway5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDpway5.CheckValue = "Y"
        Me.chkDpway5.Location = New System.Drawing.Point(10, 4)
        Me.chkDpway5.Name = "chkDpway5"
        Me.chkDpway5.Size = New System.Drawing.Size(49, 21)
        Me.chkDpway5.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.chkDpway5.TabIndex = 21
        Me.chkDpway5.Text = "5인"
        Me.chkDpway5.TextColor = System.Drawing.Color.Gray
        '
        'chkDpway10
        '
        Me.chkDpway10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkDpway10.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkDpway10.Location = New System.Drawing.Point(167, 4)
        Me.chkDpway10.Name = "chkDpway10"
        Me.chkDpway10.Size = New System.Drawing.Size(50, 21)
        Me.chkDpway10.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkDpway10.TabIndex = 23
        Me.chkDpway10.Text = "10인"
        Me.chkDpway10.TextColor = System.Drawing.Color.Gray
        '
        'chkUseOper
        '
        Me.chkUseOper.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkUseOper.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkUseOper.Checked = True
        Me.chkUseOper.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkUseOper.CheckValue = "Y"
        Me.chkUseOper.Location = New System.Drawing.Point(145, 69)
        Me.chkUseOper.Name = "chkUseOper"
        Me.chkUseOper.Size = New System.Drawing.Size(67, 21)
        Me.chkUseOper.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkUseOper.TabIndex = 26
        Me.chkUseOper.Text = "수술실"
        '
        'chkUseEndo01
        '
        Me.chkUseEndo01.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkUseEndo01.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkUseEndo01.Location = New System.Drawing.Point(256, 45)
        Me.chkUseEndo01.Name = "chkUseEndo01"
        Me.chkUseEndo01.Size = New System.Drawing.Size(71, 21)
        Me.chkUseEndo01.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkUseEndo01.TabIndex = 25
        Me.chkUseEndo01.Text = "내시경"
        '
        'chkUseRadiCT
        '
        Me.chkUseRadiCT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkUseRadiCT.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkUseRadiCT.Location = New System.Drawing.Point(331, 69)
        Me.chkUseRadiCT.Name = "chkUseRadiCT"
        Me.chkUseRadiCT.Size = New System.Drawing.Size(40, 21)
        Me.chkUseRadiCT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkUseRadiCT.TabIndex = 24
        Me.chkUseRadiCT.Text = "CT"
        '
        'chkUseGumsa
        '
        Me.chkUseGumsa.BackColor = System.Drawing.Color.Transparent
        Me.chkUseGumsa.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkUseGumsa.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkUseGumsa.Location = New System.Drawing.Point(146, 45)
        Me.chkUseGumsa.Name = "chkUseGumsa"
        Me.chkUseGumsa.Size = New System.Drawing.Size(68, 21)
        Me.chkUseGumsa.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkUseGumsa.TabIndex = 21
        Me.chkUseGumsa.Text = "검사실"
        '
        'TabItem1
        '
        Me.TabItem1.AttachedControl = Me.TabControlPanel1
        Me.TabItem1.Name = "TabItem1"
        Me.TabItem1.Text = "설정"
        '
        'TabControlPanel2
        '
        Me.TabControlPanel2.Controls.Add(Me.Label10)
        Me.TabControlPanel2.Controls.Add(Me.Label9)
        Me.TabControlPanel2.Controls.Add(Me.pnlAd)
        Me.TabControlPanel2.Controls.Add(Me.pnlVideo)
        Me.TabControlPanel2.Controls.Add(Me.Label1)
        Me.TabControlPanel2.Controls.Add(Me.PanelEx1)
        Me.TabControlPanel2.DisabledBackColor = System.Drawing.Color.Empty
        Me.TabControlPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel2.Location = New System.Drawing.Point(0, 25)
        Me.TabControlPanel2.Name = "TabControlPanel2"
        Me.TabControlPanel2.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel2.Size = New System.Drawing.Size(610, 579)
        Me.TabControlPanel2.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControlPanel2.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TabControlPanel2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel2.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.TabControlPanel2.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
            Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel2.Style.GradientAngle = 90
        Me.TabControlPanel2.TabIndex = 5
        Me.TabControlPanel2.TabItem = Me.TabItemAd
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.White
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label10.Location = New System.Drawing.Point(10, 282)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(111, 28)
        Me.Label10.TabIndex = 103
        Me.Label10.Text = "이미지광고 설정"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.White
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label9.Location = New System.Drawing.Point(10, 92)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(111, 28)
        Me.Label9.TabIndex = 102
        Me.Label9.Text = "동영상광고 설정"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlAd
        '
        Me.pnlAd.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlAd.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnlAd.Controls.Add(Me.LabelControl2)
        Me.pnlAd.Controls.Add(Me.btnVimgDel5)
        Me.pnlAd.Controls.Add(Me.btnVimgDel4)
        Me.pnlAd.Controls.Add(Me.btnVimgDel3)
        Me.pnlAd.Controls.Add(Me.btnVimgDel2)
        Me.pnlAd.Controls.Add(Me.btnVimgDel1)
        Me.pnlAd.Controls.Add(Me.cmbadimg)
        Me.pnlAd.Controls.Add(Me.LabelX37)
        Me.pnlAd.Controls.Add(Me.pb_adimg5)
        Me.pnlAd.Controls.Add(Me.pb_adimg4)
        Me.pnlAd.Controls.Add(Me.pb_adimg3)
        Me.pnlAd.Controls.Add(Me.pb_adimg2)
        Me.pnlAd.Controls.Add(Me.btnVimgPath5)
        Me.pnlAd.Controls.Add(Me.txtVimgpath5)
        Me.pnlAd.Controls.Add(Me.LabelX36)
        Me.pnlAd.Controls.Add(Me.btnVimgPath4)
        Me.pnlAd.Controls.Add(Me.txtVimgpath4)
        Me.pnlAd.Controls.Add(Me.LabelX34)
        Me.pnlAd.Controls.Add(Me.btnVimgPath3)
        Me.pnlAd.Controls.Add(Me.txtVimgpath3)
        Me.pnlAd.Controls.Add(Me.LabelX33)
        Me.pnlAd.Controls.Add(Me.btnVimgPath2)
        Me.pnlAd.Controls.Add(Me.txtVimgpath2)
        Me.pnlAd.Controls.Add(Me.LabelX30)
        Me.pnlAd.Controls.Add(Me.pb_adimg1)
        Me.pnlAd.Controls.Add(Me.btnVimgPath1)
        Me.pnlAd.Controls.Add(Me.txtVimgpath1)
        Me.pnlAd.Controls.Add(Me.LabelX35)
        Me.pnlAd.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlAd.Location = New System.Drawing.Point(13, 298)
        Me.pnlAd.Name = "pnlAd"
        Me.pnlAd.Size = New System.Drawing.Size(587, 199)
        Me.pnlAd.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlAd.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.pnlAd.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pnlAd.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.pnlAd.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlAd.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlAd.Style.GradientAngle = 90
        Me.pnlAd.TabIndex = 101
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("돋움체", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Brown
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(207, 20)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(330, 12)
        Me.LabelControl2.TabIndex = 67
        Me.LabelControl2.Text = "※ 광고이미지의 크기는 1324 x 845 사이즈에 맞춰주세요!!"
        '
        'btnVimgDel5
        '
        Me.btnVimgDel5.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnVimgDel5.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnVimgDel5.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnVimgDel5.Location = New System.Drawing.Point(475, 152)
        Me.btnVimgDel5.Name = "btnVimgDel5"
        Me.btnVimgDel5.Size = New System.Drawing.Size(44, 21)
        Me.btnVimgDel5.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnVimgDel5.TabIndex = 66
        Me.btnVimgDel5.Text = "삭제"
        Me.btnVimgDel5.TextColor = System.Drawing.Color.White
        '
        'btnVimgDel4
        '
        Me.btnVimgDel4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnVimgDel4.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnVimgDel4.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnVimgDel4.Location = New System.Drawing.Point(475, 125)
        Me.btnVimgDel4.Name = "btnVimgDel4"
        Me.btnVimgDel4.Size = New System.Drawing.Size(44, 21)
        Me.btnVimgDel4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnVimgDel4.TabIndex = 65
        Me.btnVimgDel4.Text = "삭제"
        Me.btnVimgDel4.TextColor = System.Drawing.Color.White
        '
        'btnVimgDel3
        '
        Me.btnVimgDel3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnVimgDel3.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnVimgDel3.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnVimgDel3.Location = New System.Drawing.Point(475, 98)
        Me.btnVimgDel3.Name = "btnVimgDel3"
        Me.btnVimgDel3.Size = New System.Drawing.Size(44, 21)
        Me.btnVimgDel3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnVimgDel3.TabIndex = 64
        Me.btnVimgDel3.Text = "삭제"
        Me.btnVimgDel3.TextColor = System.Drawing.Color.White
        '
        'btnVimgDel2
        '
        Me.btnVimgDel2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnVimgDel2.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnVimgDel2.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnVimgDel2.Location = New System.Drawing.Point(475, 71)
        Me.btnVimgDel2.Name = "btnVimgDel2"
        Me.btnVimgDel2.Size = New System.Drawing.Size(44, 21)
        Me.btnVimgDel2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnVimgDel2.TabIndex = 63
        Me.btnVimgDel2.Text = "삭제"
        Me.btnVimgDel2.TextColor = System.Drawing.Color.White
        '
        'btnVimgDel1
        '
        Me.btnVimgDel1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnVimgDel1.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnVimgDel1.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnVimgDel1.Location = New System.Drawing.Point(475, 44)
        Me.btnVimgDel1.Name = "btnVimgDel1"
        Me.btnVimgDel1.Size = New System.Drawing.Size(44, 21)
        Me.btnVimgDel1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnVimgDel1.TabIndex = 62
        Me.btnVimgDel1.Text = "삭제"
        Me.btnVimgDel1.TextColor = System.Drawing.Color.White
        '
        'cmbadimg
        '
        Me.cmbadimg.DisplayMember = "Text"
        Me.cmbadimg.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbadimg.FormattingEnabled = True
        Me.cmbadimg.ItemHeight = 15
        Me.cmbadimg.Location = New System.Drawing.Point(122, 15)
        Me.cmbadimg.Name = "cmbadimg"
        Me.cmbadimg.Size = New System.Drawing.Size(75, 21)
        Me.cmbadimg.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmbadimg.TabIndex = 61
        '
        'LabelX37
        '
        Me.LabelX37.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX37.Location = New System.Drawing.Point(19, 16)
        Me.LabelX37.Name = "LabelX37"
        Me.LabelX37.Size = New System.Drawing.Size(90, 23)
        Me.LabelX37.TabIndex = 60
        Me.LabelX37.Text = "광고교체속도"
        Me.LabelX37.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'pb_adimg5
        '
        Me.pb_adimg5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pb_adimg5.Location = New System.Drawing.Point(527, 152)
        Me.pb_adimg5.Name = "pb_adimg5"
        Me.pb_adimg5.Size = New System.Drawing.Size(36, 21)
        Me.pb_adimg5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pb_adimg5.TabIndex = 58
        Me.pb_adimg5.TabStop = False
        '
        'pb_adimg4
        '
        Me.pb_adimg4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pb_adimg4.Location = New System.Drawing.Point(527, 125)
        Me.pb_adimg4.Name = "pb_adimg4"
        Me.pb_adimg4.Size = New System.Drawing.Size(36, 21)
        Me.pb_adimg4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pb_adimg4.TabIndex = 57
        Me.pb_adimg4.TabStop = False
        '
        'pb_adimg3
        '
        Me.pb_adimg3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pb_adimg3.Location = New System.Drawing.Point(527, 98)
        Me.pb_adimg3.Name = "pb_adimg3"
        Me.pb_adimg3.Size = New System.Drawing.Size(36, 21)
        Me.pb_adimg3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pb_adimg3.TabIndex = 56
        Me.pb_adimg3.TabStop = False
        '
        'pb_adimg2
        '
        Me.pb_adimg2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pb_adimg2.Location = New System.Drawing.Point(527, 71)
        Me.pb_adimg2.Name = "pb_adimg2"
        Me.pb_adimg2.Size = New System.Drawing.Size(36, 21)
        Me.pb_adimg2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pb_adimg2.TabIndex = 55
        Me.pb_adimg2.TabStop = False
        '
        'btnVimgPath5
        '
        Me.btnVimgPath5.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnVimgPath5.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnVimgPath5.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnVimgPath5.Location = New System.Drawing.Point(428, 152)
        Me.btnVimgPath5.Name = "btnVimgPath5"
        Me.btnVimgPath5.Size = New System.Drawing.Size(44, 21)
        Me.btnVimgPath5.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnVimgPath5.TabIndex = 54
        Me.btnVimgPath5.Text = "경로"
        Me.btnVimgPath5.TextColor = System.Drawing.Color.White
        '
        'txtVimgpath5
        '
        '
        '
        '
        Me.txtVimgpath5.Border.Class = "TextBoxBorder"
        Me.txtVimgpath5.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtVimgpath5.Location = New System.Drawing.Point(122, 152)
        Me.txtVimgpath5.Name = "txtVimgpath5"
        Me.txtVimgpath5.PreventEnterBeep = True
        Me.txtVimgpath5.Size = New System.Drawing.Size(300, 21)
        Me.txtVimgpath5.TabIndex = 53
        '
        'LabelX36
        '
        Me.LabelX36.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX36.Location = New System.Drawing.Point(18, 152)
        Me.LabelX36.Name = "LabelX36"
        Me.LabelX36.Size = New System.Drawing.Size(90, 23)
        Me.LabelX36.TabIndex = 52
        Me.LabelX36.Text = "이미지 경로5"
        Me.LabelX36.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'btnVimgPath4
        '
        Me.btnVimgPath4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnVimgPath4.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnVimgPath4.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnVimgPath4.Location = New System.Drawing.Point(428, 125)
        Me.btnVimgPath4.Name = "btnVimgPath4"
        Me.btnVimgPath4.Size = New System.Drawing.Size(44, 21)
        Me.btnVimgPath4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnVimgPath4.TabIndex = 51
        Me.btnVimgPath4.Text = "경로"
        Me.btnVimgPath4.TextColor = System.Drawing.Color.White
        '
        'txtVimgpath4
        '
        '
        '
        '
        Me.txtVimgpath4.Border.Class = "TextBoxBorder"
        Me.txtVimgpath4.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtVimgpath4.Location = New System.Drawing.Point(122, 125)
        Me.txtVimgpath4.Name = "txtVimgpath4"
        Me.txtVimgpath4.PreventEnterBeep = True
        Me.txtVimgpath4.Size = New System.Drawing.Size(300, 21)
        Me.txtVimgpath4.TabIndex = 50
        '
        'LabelX34
        '
        Me.LabelX34.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX34.Location = New System.Drawing.Point(19, 125)
        Me.LabelX34.Name = "LabelX34"
        Me.LabelX34.Size = New System.Drawing.Size(90, 23)
        Me.LabelX34.TabIndex = 49
        Me.LabelX34.Text = "이미지 경로4"
        Me.LabelX34.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'btnVimgPath3
        '
        Me.btnVimgPath3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnVimgPath3.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnVimgPath3.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnVimgPath3.Location = New System.Drawing.Point(428, 98)
        Me.btnVimgPath3.Name = "btnVimgPath3"
        Me.btnVimgPath3.Size = New System.Drawing.Size(44, 21)
        Me.btnVimgPath3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnVimgPath3.TabIndex = 48
        Me.btnVimgPath3.Text = "경로"
        Me.btnVimgPath3.TextColor = System.Drawing.Color.White
        '
        'txtVimgpath3
        '
        '
        '
        '
        Me.txtVimgpath3.Border.Class = "TextBoxBorder"
        Me.txtVimgpath3.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtVimgpath3.Location = New System.Drawing.Point(122, 98)
        Me.txtVimgpath3.Name = "txtVimgpath3"
        Me.txtVimgpath3.PreventEnterBeep = True
        Me.txtVimgpath3.Size = New System.Drawing.Size(300, 21)
        Me.txtVimgpath3.TabIndex = 47
        '
        'LabelX33
        '
        Me.LabelX33.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX33.Location = New System.Drawing.Point(19, 98)
        Me.LabelX33.Name = "LabelX33"
        Me.LabelX33.Size = New System.Drawing.Size(90, 23)
        Me.LabelX33.TabIndex = 46
        Me.LabelX33.Text = "이미지 경로3"
        Me.LabelX33.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'btnVimgPath2
        '
        Me.btnVimgPath2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnVimgPath2.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnVimgPath2.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnVimgPath2.Location = New System.Drawing.Point(428, 71)
        Me.btnVimgPath2.Name = "btnVimgPath2"
        Me.btnVimgPath2.Size = New System.Drawing.Size(44, 21)
        Me.btnVimgPath2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnVimgPath2.TabIndex = 45
        Me.btnVimgPath2.Text = "경로"
        Me.btnVimgPath2.TextColor = System.Drawing.Color.White
        '
        'txtVimgpath2
        '
        '
        '
        '
        Me.txtVimgpath2.Border.Class = "TextBoxBorder"
        Me.txtVimgpath2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtVimgpath2.Location = New System.Drawing.Point(122, 71)
        Me.txtVimgpath2.Name = "txtVimgpath2"
        Me.txtVimgpath2.PreventEnterBeep = True
        Me.txtVimgpath2.Size = New System.Drawing.Size(300, 21)
        Me.txtVimgpath2.TabIndex = 44
        '
        'LabelX30
        '
        Me.LabelX30.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX30.Location = New System.Drawing.Point(19, 71)
        Me.LabelX30.Name = "LabelX30"
        Me.LabelX30.Size = New System.Drawing.Size(90, 23)
        Me.LabelX30.TabIndex = 43
        Me.LabelX30.Text = "이미지 경로2"
        Me.LabelX30.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'pb_adimg1
        '
        Me.pb_adimg1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pb_adimg1.Location = New System.Drawing.Point(527, 44)
        Me.pb_adimg1.Name = "pb_adimg1"
        Me.pb_adimg1.Size = New System.Drawing.Size(36, 21)
        Me.pb_adimg1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pb_adimg1.TabIndex = 42
        Me.pb_adimg1.TabStop = False
        '
        'btnVimgPath1
        '
        Me.btnVimgPath1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnVimgPath1.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnVimgPath1.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnVimgPath1.Location = New System.Drawing.Point(428, 44)
        Me.btnVimgPath1.Name = "btnVimgPath1"
        Me.btnVimgPath1.Size = New System.Drawing.Size(44, 21)
        Me.btnVimgPath1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnVimgPath1.TabIndex = 41
        Me.btnVimgPath1.Text = "경로"
        Me.btnVimgPath1.TextColor = System.Drawing.Color.White
        '
        'txtVimgpath1
        '
        '
        '
        '
        Me.txtVimgpath1.Border.Class = "TextBoxBorder"
        Me.txtVimgpath1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtVimgpath1.Location = New System.Drawing.Point(122, 44)
        Me.txtVimgpath1.Name = "txtVimgpath1"
        Me.txtVimgpath1.PreventEnterBeep = True
        Me.txtVimgpath1.Size = New System.Drawing.Size(300, 21)
        Me.txtVimgpath1.TabIndex = 36
        '
        'LabelX35
        '
        Me.LabelX35.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX35.Location = New System.Drawing.Point(19, 44)
        Me.LabelX35.Name = "LabelX35"
        Me.LabelX35.Size = New System.Drawing.Size(90, 23)
        Me.LabelX35.TabIndex = 33
        Me.LabelX35.Text = "이미지 경로1"
        Me.LabelX35.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'pnlVideo
        '
        Me.pnlVideo.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlVideo.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnlVideo.Controls.Add(Me.LabelControl1)
        Me.pnlVideo.Controls.Add(Me.txtVideoFile2)
        Me.pnlVideo.Controls.Add(Me.addPlaylist2)
        Me.pnlVideo.Controls.Add(Me.LabelX41)
        Me.pnlVideo.Controls.Add(Me.txtVideok2)
        Me.pnlVideo.Controls.Add(Me.LabelX42)
        Me.pnlVideo.Controls.Add(Me.btnVideoVol)
        Me.pnlVideo.Controls.Add(Me.LabelX27)
        Me.pnlVideo.Controls.Add(Me.sldVideoVol)
        Me.pnlVideo.Controls.Add(Me.txtVideoFile)
        Me.pnlVideo.Controls.Add(Me.addPlaylist)
        Me.pnlVideo.Controls.Add(Me.LabelX24)
        Me.pnlVideo.Controls.Add(Me.txtVideok)
        Me.pnlVideo.Controls.Add(Me.LabelX26)
        Me.pnlVideo.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlVideo.Location = New System.Drawing.Point(13, 108)
        Me.pnlVideo.Name = "pnlVideo"
        Me.pnlVideo.Size = New System.Drawing.Size(587, 157)
        Me.pnlVideo.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlVideo.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.pnlVideo.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pnlVideo.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.pnlVideo.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlVideo.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlVideo.Style.GradientAngle = 90
        Me.pnlVideo.TabIndex = 100
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Tomato
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(327, 102)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(218, 12)
        Me.LabelControl1.TabIndex = 62
        Me.LabelControl1.Text = "※ 2개의 영상을 연속으로 재생하기 위함"
        '
        'txtVideoFile2
        '
        '
        '
        '
        Me.txtVideoFile2.Border.Class = "TextBoxBorder"
        Me.txtVideoFile2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtVideoFile2.Location = New System.Drawing.Point(122, 95)
        Me.txtVideoFile2.Name = "txtVideoFile2"
        Me.txtVideoFile2.PreventEnterBeep = True
        Me.txtVideoFile2.Size = New System.Drawing.Size(198, 21)
        Me.txtVideoFile2.TabIndex = 61
        '
        'addPlaylist2
        '
        Me.addPlaylist2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.addPlaylist2.BackColor = System.Drawing.Color.DodgerBlue
        Me.addPlaylist2.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.addPlaylist2.Location = New System.Drawing.Point(504, 70)
        Me.addPlaylist2.Name = "addPlaylist2"
        Me.addPlaylist2.Size = New System.Drawing.Size(44, 21)
        Me.addPlaylist2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.addPlaylist2.TabIndex = 60
        Me.addPlaylist2.Text = "경로"
        Me.addPlaylist2.TextColor = System.Drawing.Color.White
        '
        'LabelX41
        '
        Me.LabelX41.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX41.Location = New System.Drawing.Point(3, 96)
        Me.LabelX41.Name = "LabelX41"
        Me.LabelX41.Size = New System.Drawing.Size(106, 23)
        Me.LabelX41.TabIndex = 59
        Me.LabelX41.Text = "실행파일명2"
        Me.LabelX41.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'txtVideok2
        '
        '
        '
        '
        Me.txtVideok2.Border.Class = "TextBoxBorder"
        Me.txtVideok2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtVideok2.Location = New System.Drawing.Point(122, 70)
        Me.txtVideok2.Name = "txtVideok2"
        Me.txtVideok2.PreventEnterBeep = True
        Me.txtVideok2.Size = New System.Drawing.Size(376, 21)
        Me.txtVideok2.TabIndex = 58
        '
        'LabelX42
        '
        Me.LabelX42.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX42.Location = New System.Drawing.Point(3, 70)
        Me.LabelX42.Name = "LabelX42"
        Me.LabelX42.Size = New System.Drawing.Size(106, 23)
        Me.LabelX42.TabIndex = 57
        Me.LabelX42.Text = "영상 파일 경로2"
        Me.LabelX42.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'btnVideoVol
        '
        Me.btnVideoVol.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnVideoVol.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnVideoVol.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnVideoVol.Enabled = False
        Me.btnVideoVol.Location = New System.Drawing.Point(512, 122)
        Me.btnVideoVol.Name = "btnVideoVol"
        Me.btnVideoVol.Size = New System.Drawing.Size(61, 21)
        Me.btnVideoVol.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnVideoVol.TabIndex = 51
        Me.btnVideoVol.Text = "적용"
        Me.btnVideoVol.TextColor = System.Drawing.Color.White
        '
        'LabelX27
        '
        Me.LabelX27.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX27.Location = New System.Drawing.Point(18, 123)
        Me.LabelX27.Name = "LabelX27"
        Me.LabelX27.Size = New System.Drawing.Size(90, 23)
        Me.LabelX27.TabIndex = 49
        Me.LabelX27.Text = "영상 볼륨"
        Me.LabelX27.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'sldVideoVol
        '
        Me.sldVideoVol.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.sldVideoVol.Location = New System.Drawing.Point(79, 122)
        Me.sldVideoVol.Name = "sldVideoVol"
        Me.sldVideoVol.Size = New System.Drawing.Size(419, 23)
        Me.sldVideoVol.Step = 10
        Me.sldVideoVol.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.sldVideoVol.TabIndex = 48
        Me.sldVideoVol.Value = 50
        '
        'txtVideoFile
        '
        '
        '
        '
        Me.txtVideoFile.Border.Class = "TextBoxBorder"
        Me.txtVideoFile.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtVideoFile.Location = New System.Drawing.Point(122, 45)
        Me.txtVideoFile.Name = "txtVideoFile"
        Me.txtVideoFile.PreventEnterBeep = True
        Me.txtVideoFile.Size = New System.Drawing.Size(198, 21)
        Me.txtVideoFile.TabIndex = 46
        '
        'addPlaylist
        '
        Me.addPlaylist.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.addPlaylist.BackColor = System.Drawing.Color.DodgerBlue
        Me.addPlaylist.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.addPlaylist.Location = New System.Drawing.Point(504, 19)
        Me.addPlaylist.Name = "addPlaylist"
        Me.addPlaylist.Size = New System.Drawing.Size(44, 21)
        Me.addPlaylist.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.addPlaylist.TabIndex = 41
        Me.addPlaylist.Text = "경로"
        Me.addPlaylist.TextColor = System.Drawing.Color.White
        '
        'LabelX24
        '
        Me.LabelX24.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX24.Location = New System.Drawing.Point(19, 46)
        Me.LabelX24.Name = "LabelX24"
        Me.LabelX24.Size = New System.Drawing.Size(90, 23)
        Me.LabelX24.TabIndex = 37
        Me.LabelX24.Text = "실행파일명1"
        Me.LabelX24.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'txtVideok
        '
        '
        '
        '
        Me.txtVideok.Border.Class = "TextBoxBorder"
        Me.txtVideok.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtVideok.Location = New System.Drawing.Point(122, 19)
        Me.txtVideok.Name = "txtVideok"
        Me.txtVideok.PreventEnterBeep = True
        Me.txtVideok.Size = New System.Drawing.Size(376, 21)
        Me.txtVideok.TabIndex = 36
        '
        'LabelX26
        '
        Me.LabelX26.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX26.Location = New System.Drawing.Point(3, 19)
        Me.LabelX26.Name = "LabelX26"
        Me.LabelX26.Size = New System.Drawing.Size(106, 23)
        Me.LabelX26.TabIndex = 33
        Me.LabelX26.Text = "영상 파일 경로1"
        Me.LabelX26.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label1.Location = New System.Drawing.Point(9, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(111, 28)
        Me.Label1.TabIndex = 93
        Me.Label1.Text = "광고 화면 사용"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelEx1
        '
        Me.PanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx1.Controls.Add(Me.chkAdimg)
        Me.PanelEx1.Controls.Add(Me.chkAdVideo)
        Me.PanelEx1.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx1.Location = New System.Drawing.Point(12, 35)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Size = New System.Drawing.Size(587, 40)
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx1.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.TabIndex = 92
        '
        'chkAdimg
        '
        Me.chkAdimg.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkAdimg.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkAdimg.Location = New System.Drawing.Point(271, 9)
        Me.chkAdimg.Name = "chkAdimg"
        Me.chkAdimg.Size = New System.Drawing.Size(101, 21)
        Me.chkAdimg.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkAdimg.TabIndex = 25
        Me.chkAdimg.Text = "이미지 광고"
        '
        'chkAdVideo
        '
        Me.chkAdVideo.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkAdVideo.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkAdVideo.Location = New System.Drawing.Point(131, 9)
        Me.chkAdVideo.Name = "chkAdVideo"
        Me.chkAdVideo.Size = New System.Drawing.Size(101, 21)
        Me.chkAdVideo.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkAdVideo.TabIndex = 24
        Me.chkAdVideo.Text = "동영상 광고"
        '
        'TabItemAd
        '
        Me.TabItemAd.AttachedControl = Me.TabControlPanel2
        Me.TabItemAd.Name = "TabItemAd"
        Me.TabItemAd.Text = "광고설정"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'frmGallevelDPset
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(610, 662)
        Me.Controls.Add(Me.TabSet)
        Me.Controls.Add(Me.PanelEx2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmGallevelDPset"
        Me.Text = "지원실 대기자 디스플레이 설정"
        Me.PanelEx2.ResumeLayout(False)
        CType(Me.TabSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabSet.ResumeLayout(False)
        Me.TabControlPanel1.ResumeLayout(False)
        Me.PanelEx3.ResumeLayout(False)
        Me.PanelEx7.ResumeLayout(False)
        Me.PanelEx5.ResumeLayout(False)
        Me.pnlRotation.ResumeLayout(False)
        Me.PnlDpUse.ResumeLayout(False)
        Me.PnlDpUse.PerformLayout()
        Me.pnlDpUseSusul.ResumeLayout(False)
        Me.TabControlPanel2.ResumeLayout(False)
        Me.pnlAd.ResumeLayout(False)
        Me.pnlAd.PerformLayout()
        CType(Me.pb_adimg5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_adimg4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_adimg3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_adimg2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_adimg1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlVideo.ResumeLayout(False)
        Me.pnlVideo.PerformLayout()
        Me.PanelEx1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents btnVideoVol As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnVimgDel1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnVimgDel2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnVimgDel3 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnVimgDel4 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnVimgDel5 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents addPlaylist As DevComponents.DotNetBar.ButtonX
    Friend WithEvents addPlaylist2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelX24 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX26 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX27 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX30 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX33 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX34 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX35 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX36 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX37 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX41 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX42 As DevComponents.DotNetBar.LabelX
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
End Class
