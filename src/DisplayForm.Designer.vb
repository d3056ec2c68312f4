Partial Class DisplayForm
    Inherits System.Windows.Forms.Form

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DisplayForm))
        Me.pnlTop = New DevComponents.DotNetBar.PanelEx()
        Me.btnclose = New System.Windows.Forms.Button()
        Me.lblTime = New DevComponents.DotNetBar.LabelX()
        Me.lblDate = New DevComponents.DotNetBar.LabelX()
        Me.lblHpName = New DevComponents.DotNetBar.LabelX()
        Me.pnlBottom = New DevComponents.DotNetBar.PanelEx()
        Me.txtInfo = New DevComponents.DotNetBar.LabelX()
        Me.pnlBack = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.pnlName20 = New DevComponents.DotNetBar.PanelEx()
        Me.lblName20 = New DevComponents.DotNetBar.LabelX()
        Me.pnlNum20 = New DevComponents.DotNetBar.PanelEx()
        Me.lblNum20 = New DevComponents.DotNetBar.LabelX()
        Me.pnlName10 = New DevComponents.DotNetBar.PanelEx()
        Me.lblName10 = New DevComponents.DotNetBar.LabelX()
        Me.pnlNum10 = New DevComponents.DotNetBar.PanelEx()
        Me.lblNum10 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx38 = New DevComponents.DotNetBar.PanelEx()
        Me.lblName19 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx37 = New DevComponents.DotNetBar.PanelEx()
        Me.lblNum19 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx36 = New DevComponents.DotNetBar.PanelEx()
        Me.lblName09 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx35 = New DevComponents.DotNetBar.PanelEx()
        Me.lblNum09 = New DevComponents.DotNetBar.LabelX()
        Me.pnlName18 = New DevComponents.DotNetBar.PanelEx()
        Me.lblName18 = New DevComponents.DotNetBar.LabelX()
        Me.pnlNum18 = New DevComponents.DotNetBar.PanelEx()
        Me.lblNum18 = New DevComponents.DotNetBar.LabelX()
        Me.pnlName08 = New DevComponents.DotNetBar.PanelEx()
        Me.lblName08 = New DevComponents.DotNetBar.LabelX()
        Me.pnlNum8 = New DevComponents.DotNetBar.PanelEx()
        Me.lblNum08 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx30 = New DevComponents.DotNetBar.PanelEx()
        Me.lblName17 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx29 = New DevComponents.DotNetBar.PanelEx()
        Me.lblNum17 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx28 = New DevComponents.DotNetBar.PanelEx()
        Me.lblName07 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx27 = New DevComponents.DotNetBar.PanelEx()
        Me.lblNum07 = New DevComponents.DotNetBar.LabelX()
        Me.pnlName16 = New DevComponents.DotNetBar.PanelEx()
        Me.lblName16 = New DevComponents.DotNetBar.LabelX()
        Me.pnlNum16 = New DevComponents.DotNetBar.PanelEx()
        Me.lblNum16 = New DevComponents.DotNetBar.LabelX()
        Me.pnlName06 = New DevComponents.DotNetBar.PanelEx()
        Me.lblName06 = New DevComponents.DotNetBar.LabelX()
        Me.pnlNum6 = New DevComponents.DotNetBar.PanelEx()
        Me.lblNum06 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx22 = New DevComponents.DotNetBar.PanelEx()
        Me.lblName15 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx21 = New DevComponents.DotNetBar.PanelEx()
        Me.lblNum15 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx20 = New DevComponents.DotNetBar.PanelEx()
        Me.lblName05 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx19 = New DevComponents.DotNetBar.PanelEx()
        Me.lblNum05 = New DevComponents.DotNetBar.LabelX()
        Me.pnlName14 = New DevComponents.DotNetBar.PanelEx()
        Me.lblName14 = New DevComponents.DotNetBar.LabelX()
        Me.pnlNum14 = New DevComponents.DotNetBar.PanelEx()
        Me.lblNum14 = New DevComponents.DotNetBar.LabelX()
        Me.pnlName04 = New DevComponents.DotNetBar.PanelEx()
        Me.lblName04 = New DevComponents.DotNetBar.LabelX()
        Me.pnlNum4 = New DevComponents.DotNetBar.PanelEx()
        Me.lblNum04 = New DevComponents.DotNetBar.LabelX()
        Me.pnlName12 = New DevComponents.DotNetBar.PanelEx()
        Me.lblName12 = New DevComponents.DotNetBar.LabelX()
        Me.pnlNum12 = New DevComponents.DotNetBar.PanelEx()
        Me.lblNum12 = New DevComponents.DotNetBar.LabelX()
        Me.pnlName02 = New DevComponents.DotNetBar.PanelEx()
        Me.lblName02 = New DevComponents.DotNetBar.LabelX()
        Me.pnlNum2 = New DevComponents.DotNetBar.PanelEx()
        Me.lblNum02 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx14 = New DevComponents.DotNetBar.PanelEx()
        Me.lblName13 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx13 = New DevComponents.DotNetBar.PanelEx()
        Me.lblNum13 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx12 = New DevComponents.DotNetBar.PanelEx()
        Me.lblName03 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx11 = New DevComponents.DotNetBar.PanelEx()
        Me.lblNum03 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx6 = New DevComponents.DotNetBar.PanelEx()
        Me.lblName11 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx3 = New DevComponents.DotNetBar.PanelEx()
        Me.lblNum01 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx4 = New DevComponents.DotNetBar.PanelEx()
        Me.lblName01 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx5 = New DevComponents.DotNetBar.PanelEx()
        Me.lblNum11 = New DevComponents.DotNetBar.LabelX()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.pnlTop.SuspendLayout()
        Me.pnlBottom.SuspendLayout()
        Me.pnlBack.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.pnlName20.SuspendLayout()
        Me.pnlNum20.SuspendLayout()
        Me.pnlName10.SuspendLayout()
        Me.pnlNum10.SuspendLayout()
        Me.PanelEx38.SuspendLayout()
        Me.PanelEx37.SuspendLayout()
        Me.PanelEx36.SuspendLayout()
        Me.PanelEx35.SuspendLayout()
        Me.pnlName18.SuspendLayout()
        Me.pnlNum18.SuspendLayout()
        Me.pnlName08.SuspendLayout()
        Me.pnlNum8.SuspendLayout()
        Me.PanelEx30.SuspendLayout()
        Me.PanelEx29.SuspendLayout()
        Me.PanelEx28.SuspendLayout()
        Me.PanelEx27.SuspendLayout()
        Me.pnlName16.SuspendLayout()
        Me.pnlNum16.SuspendLayout()
        Me.pnlName06.SuspendLayout()
        Me.pnlNum6.SuspendLayout()
        Me.PanelEx22.SuspendLayout()
        Me.PanelEx21.SuspendLayout()
        Me.PanelEx20.SuspendLayout()
        Me.PanelEx19.SuspendLayout()
        Me.pnlName14.SuspendLayout()
        Me.pnlNum14.SuspendLayout()
        Me.pnlName04.SuspendLayout()
        Me.pnlNum4.SuspendLayout()
        Me.pnlName12.SuspendLayout()
        Me.pnlNum12.SuspendLayout()
        Me.pnlName02.SuspendLayout()
        Me.pnlNum2.SuspendLayout()
        Me.PanelEx14.SuspendLayout()
        Me.PanelEx13.SuspendLayout()
        Me.PanelEx12.SuspendLayout()
        Me.PanelEx11.SuspendLayout()
        Me.PanelEx6.SuspendLayout()
        Me.PanelEx3.SuspendLayout()
        Me.PanelEx4.SuspendLayout()
        Me.PanelEx5.SuspendLayout()
        Me.SuspendLayout()
        'pnlTop
        Me.pnlTop.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlTop.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.pnlTop.Controls.Add(Me.btnclose)
        Me.pnlTop.Controls.Add(Me.lblTime)
        Me.pnlTop.Controls.Add(Me.lblDate)
        Me.pnlTop.Controls.Add(Me.lblHpName)
        Me.pnlTop.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Location = New System.Drawing.Point(0, 0)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(1904, 118)
        Me.pnlTop.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlTop.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.pnlTop.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.pnlTop.Style.BorderColor.ColorSchemePart = CType(53, DevComponents.DotNetBar.eColorSchemePart)
        Me.pnlTop.Style.ForeColor.ColorSchemePart = CType(54, DevComponents.DotNetBar.eColorSchemePart)
        Me.pnlTop.Style.GradientAngle = 90
        Me.pnlTop.TabIndex = 24
        'btnclose
        Me.btnclose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnclose.BackColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.btnclose.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.btnclose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnclose.ForeColor = System.Drawing.Color.White
        Me.btnclose.Location = New System.Drawing.Point(1869, 12)
        Me.btnclose.Name = "btnclose"
        Me.btnclose.Size = New System.Drawing.Size(23, 23)
        Me.btnclose.TabIndex = 12
        Me.btnclose.Text = "X"
        Me.btnclose.UseVisualStyleBackColor = False
        'lblTime
        Me.lblTime.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTime.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblTime.Font = New System.Drawing.Font("맑은 고딕", 15.0!, System.Drawing.FontStyle.Bold)
        Me.lblTime.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblTime.Location = New System.Drawing.Point(1742, 78)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(150, 27)
        Me.lblTime.TabIndex = 8
        Me.lblTime.TextAlignment = System.Drawing.StringAlignment.Far
        'lblDate
        Me.lblDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDate.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDate.Font = New System.Drawing.Font("맑은 고딕", 15.0!, System.Drawing.FontStyle.Bold)
        Me.lblDate.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDate.Location = New System.Drawing.Point(1740, 50)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(152, 27)
        Me.lblDate.TabIndex = 9
        Me.lblDate.TextAlignment = System.Drawing.StringAlignment.Far
        'lblHpName
        Me.lblHpName.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblHpName.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblHpName.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHpName.FontBold = True
        Me.lblHpName.ForeColor = System.Drawing.Color.White
        Me.lblHpName.Location = New System.Drawing.Point(12, 0)
        Me.lblHpName.Name = "lblHpName"
        Me.lblHpName.Size = New System.Drawing.Size(1039, 115)
        Me.lblHpName.TabIndex = 2
        Me.lblHpName.Text = "검사실"
        'pnlBottom
        Me.pnlBottom.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlBottom.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.pnlBottom.Controls.Add(Me.txtInfo)
        Me.pnlBottom.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlBottom.Location = New System.Drawing.Point(0, 924)
        Me.pnlBottom.Name = "pnlBottom"
        Me.pnlBottom.Size = New System.Drawing.Size(1904, 117)
        Me.pnlBottom.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlBottom.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.pnlBottom.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.pnlBottom.Style.BorderColor.ColorSchemePart = CType(53, DevComponents.DotNetBar.eColorSchemePart)
        Me.pnlBottom.Style.ForeColor.ColorSchemePart = CType(54, DevComponents.DotNetBar.eColorSchemePart)
        Me.pnlBottom.Style.GradientAngle = 90
        Me.pnlBottom.TabIndex = 31
        'txtInfo
        Me.txtInfo.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtInfo.Font = New System.Drawing.Font("굴림", 50.0!)
        Me.txtInfo.ForeColor = System.Drawing.Color.White
        Me.txtInfo.Location = New System.Drawing.Point(12, 0)
        Me.txtInfo.Name = "txtInfo"
        Me.txtInfo.Size = New System.Drawing.Size(394, 120)
        Me.txtInfo.TabIndex = 0
        Me.txtInfo.Text = "안녕하세요"
        'pnlBack
        Me.pnlBack.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlBack.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.pnlBack.Controls.Add(Me.TableLayoutPanel1)
        Me.pnlBack.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlBack.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBack.Location = New System.Drawing.Point(0, 118)
        Me.pnlBack.Name = "pnlBack"
        Me.pnlBack.Size = New System.Drawing.Size(1904, 806)
        Me.pnlBack.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlBack.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pnlBack.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pnlBack.Style.BorderColor.ColorSchemePart = CType(53, DevComponents.DotNetBar.eColorSchemePart)
        Me.pnlBack.Style.ForeColor.ColorSchemePart = CType(54, DevComponents.DotNetBar.eColorSchemePart)
        Me.pnlBack.Style.GradientAngle = 90
        Me.pnlBack.TabIndex = 32
        'TableLayoutPanel1
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.pnlName20, 3, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.pnlNum20, 2, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.pnlName10, 1, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.pnlNum10, 0, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx38, 3, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx37, 2, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx36, 1, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx35, 0, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.pnlName18, 3, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.pnlNum18, 2, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.pnlName08, 1, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.pnlNum8, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx30, 3, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx29, 2, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx28, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx27, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.pnlName16, 3, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.pnlNum16, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.pnlName06, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.pnlNum6, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx22, 3, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx21, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx20, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx19, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.pnlName14, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.pnlNum14, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.pnlName04, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.pnlNum4, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.pnlName12, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.pnlNum12, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.pnlName02, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.pnlNum2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx14, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx13, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx12, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx11, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx6, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx3, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx4, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx5, 2, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 10
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1904, 806)
        Me.TableLayoutPanel1.TabIndex = 0
        'pnlName20
        Me.pnlName20.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlName20.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.pnlName20.Controls.Add(Me.lblName20)
        Me.pnlName20.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlName20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlName20.Location = New System.Drawing.Point(1144, 723)
        Me.pnlName20.Name = "pnlName20"
        Me.pnlName20.Size = New System.Drawing.Size(757, 80)
        Me.pnlName20.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlName20.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.pnlName20.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.pnlName20.Style.BorderColor.ColorSchemePart = CType(53, DevComponents.DotNetBar.eColorSchemePart)
        Me.pnlName20.Style.ForeColor.ColorSchemePart = CType(54, DevComponents.DotNetBar.eColorSchemePart)
        Me.pnlName20.Style.GradientAngle = 90
        Me.pnlName20.TabIndex = 208
        'lblName20
        Me.lblName20.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblName20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblName20.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblName20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblName20.Location = New System.Drawing.Point(0, 0)
        Me.lblName20.Name = "lblName20"
        Me.lblName20.Size = New System.Drawing.Size(757, 80)
        Me.lblName20.TabIndex = 7
        Me.lblName20.Text = "홍길동"
        Me.lblName20.TextAlignment = System.Drawing.StringAlignment.Center
        'pnlNum20
        Me.pnlNum20.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlNum20.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.pnlNum20.Controls.Add(Me.lblNum20)
        Me.pnlNum20.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlNum20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlNum20.Location = New System.Drawing.Point(954, 723)
        Me.pnlNum20.Name = "pnlNum20"
        Me.pnlNum20.Size = New System.Drawing.Size(184, 80)
        Me.pnlNum20.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlNum20.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.pnlNum20.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.pnlNum20.Style.BorderColor.ColorSchemePart = CType(53, DevComponents.DotNetBar.eColorSchemePart)
        Me.pnlNum20.Style.ForeColor.ColorSchemePart = CType(54, DevComponents.DotNetBar.eColorSchemePart)
        Me.pnlNum20.Style.GradientAngle = 90
        Me.pnlNum20.TabIndex = 204
        'lblNum20
        Me.lblNum20.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblNum20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNum20.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblNum20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblNum20.Location = New System.Drawing.Point(0, 0)
        Me.lblNum20.Name = "lblNum20"
        Me.lblNum20.Size = New System.Drawing.Size(184, 80)
        Me.lblNum20.TabIndex = 6
        Me.lblNum20.Text = "01"
        Me.lblNum20.TextAlignment = System.Drawing.StringAlignment.Center
        'pnlName10
        Me.pnlName10.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlName10.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.pnlName10.Controls.Add(Me.lblName10)
        Me.pnlName10.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlName10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlName10.Location = New System.Drawing.Point(193, 723)
        Me.pnlName10.Name = "pnlName10"
        Me.pnlName10.Size = New System.Drawing.Size(755, 80)
        Me.pnlName10.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlName10.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.pnlName10.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.pnlName10.Style.BorderColor.ColorSchemePart = CType(53, DevComponents.DotNetBar.eColorSchemePart)
        Me.pnlName10.Style.ForeColor.ColorSchemePart = CType(54, DevComponents.DotNetBar.eColorSchemePart)
        Me.pnlName10.Style.GradientAngle = 90
        Me.pnlName10.TabIndex = 200
        'lblName10
        Me.lblName10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblName10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblName10.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblName10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblName10.Location = New System.Drawing.Point(0, 0)
        Me.lblName10.Name = "lblName10"
        Me.lblName10.Size = New System.Drawing.Size(755, 80)
        Me.lblName10.TabIndex = 7
        Me.lblName10.Text = "홍길동"
        Me.lblName10.TextAlignment = System.Drawing.StringAlignment.Center
        'pnlNum10
        Me.pnlNum10.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlNum10.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.pnlNum10.Controls.Add(Me.lblNum10)
        Me.pnlNum10.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlNum10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlNum10.Location = New System.Drawing.Point(3, 723)
        Me.pnlNum10.Name = "pnlNum10"
        Me.pnlNum10.Size = New System.Drawing.Size(184, 80)
        Me.pnlNum10.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlNum10.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.pnlNum10.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.pnlNum10.Style.BorderColor.ColorSchemePart = CType(53, DevComponents.DotNetBar.eColorSchemePart)
        Me.pnlNum10.Style.ForeColor.ColorSchemePart = CType(54, DevComponents.DotNetBar.eColorSchemePart)
        Me.pnlNum10.Style.GradientAngle = 90
        Me.pnlNum10.TabIndex = 196
        'lblNum10
        Me.lblNum10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblNum10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNum10.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblNum10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblNum10.Location = New System.Drawing.Point(0, 0)
        Me.lblNum10.Name = "lblNum10"
        Me.lblNum10.Size = New System.Drawing.Size(184, 80)
        Me.lblNum10.TabIndex = 6
        Me.lblNum10.Text = "01"
        Me.lblNum10.TextAlignment = System.Drawing.StringAlignment.Center
        'PanelEx38
        Me.PanelEx38.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx38.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.PanelEx38.Controls.Add(Me.lblName19)
        Me.PanelEx38.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx38.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx38.Location = New System.Drawing.Point(1144, 643)
        Me.PanelEx38.Name = "PanelEx38"
        Me.PanelEx38.Size = New System.Drawing.Size(757, 74)
        Me.PanelEx38.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx38.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx38.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx38.Style.BorderColor.ColorSchemePart = CType(53, DevComponents.DotNetBar.eColorSchemePart)
        Me.PanelEx38.Style.ForeColor.ColorSchemePart = CType(54, DevComponents.DotNetBar.eColorSchemePart)
        Me.PanelEx38.Style.GradientAngle = 90
        Me.PanelEx38.TabIndex = 192
        'lblName19
        Me.lblName19.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblName19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblName19.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblName19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblName19.Location = New System.Drawing.Point(0, 0)
        Me.lblName19.Name = "lblName19"
        Me.lblName19.Size = New System.Drawing.Size(757, 74)
        Me.lblName19.TabIndex = 7
        Me.lblName19.Text = "홍길동"
        Me.lblName19.TextAlignment = System.Drawing.StringAlignment.Center
        'PanelEx37
        Me.PanelEx37.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx37.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.PanelEx37.Controls.Add(Me.lblNum19)
        Me.PanelEx37.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx37.Location = New System.Drawing.Point(954, 643)
        Me.PanelEx37.Name = "PanelEx37"
        Me.PanelEx37.Size = New System.Drawing.Size(184, 74)
        Me.PanelEx37.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx37.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx37.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx37.Style.BorderColor.ColorSchemePart = CType(53, DevComponents.DotNetBar.eColorSchemePart)
        Me.PanelEx37.Style.ForeColor.ColorSchemePart = CType(54, DevComponents.DotNetBar.eColorSchemePart)
        Me.PanelEx37.Style.GradientAngle = 90
        Me.PanelEx37.TabIndex = 188
        'lblNum19
        Me.lblNum19.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblNum19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNum19.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblNum19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblNum19.Location = New System.Drawing.Point(0, 0)
        Me.lblNum19.Name = "lblNum19"
        Me.lblNum19.Size = New System.Drawing.Size(184, 74)
        Me.lblNum19.TabIndex = 6
        Me.lblNum19.Text = "01"
        Me.lblNum19.TextAlignment = System.Drawing.StringAlignment.Center
        'PanelEx36
        Me.PanelEx36.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx36.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.PanelEx36.Controls.Add(Me.lblName09)
        Me.PanelEx36.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx36.Location = New System.Drawing.Point(193, 643)
        Me.PanelEx36.Name = "PanelEx36"
        Me.PanelEx36.Size = New System.Drawing.Size(755, 74)
        Me.PanelEx36.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx36.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx36.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx36.Style.BorderColor.ColorSchemePart = CType(53, DevComponents.DotNetBar.eColorSchemePart)
        Me.PanelEx36.Style.ForeColor.ColorSchemePart = CType(54, DevComponents.DotNetBar.eColorSchemePart)
        Me.PanelEx36.Style.GradientAngle = 90
        Me.PanelEx36.TabIndex = 184
        'lblName09
        Me.lblName09.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblName09.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblName09.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblName09.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblName09.Location = New System.Drawing.Point(0, 0)
        Me.lblName09.Name = "lblName09"
        Me.lblName09.Size = New System.Drawing.Size(755, 74)
        Me.lblName09.TabIndex = 7
        Me.lblName09.Text = "홍길동"
        Me.lblName09.TextAlignment = System.Drawing.StringAlignment.Center
        'PanelEx35
        Me.PanelEx35.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx35.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.PanelEx35.Controls.Add(Me.lblNum09)
        Me.PanelEx35.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx35.Location = New System.Drawing.Point(3, 643)
        Me.PanelEx35.Name = "PanelEx35"
        Me.PanelEx35.Size = New System.Drawing.Size(184, 74)
        Me.PanelEx35.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx35.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx35.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx35.Style.BorderColor.ColorSchemePart = CType(53, DevComponents.DotNetBar.eColorSchemePart)
        Me.PanelEx35.Style.ForeColor.ColorSchemePart = CType(54, DevComponents.DotNetBar.eColorSchemePart)
        Me.PanelEx35.Style.GradientAngle = 90
        Me.PanelEx35.TabIndex = 180
        'lblNum09
        Me.lblNum09.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblNum09.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNum09.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblNum09.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblNum09.Location = New System.Drawing.Point(0, 0)
        Me.lblNum09.Name = "lblNum09"
        Me.lblNum09.Size = New System.Drawing.Size(184, 74)
        Me.lblNum09.TabIndex = 6
        Me.lblNum09.Text = "01"
        Me.lblNum09.TextAlignment = System.Drawing.StringAlignment.Center
        'pnlName18
        Me.pnlName18.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlName18.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.pnlName18.Controls.Add(Me.lblName18)
        Me.pnlName18.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlName18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlName18.Location = New System.Drawing.Point(1144, 563)
        Me.pnlName18.Name = "pnlName18"
        Me.pnlName18.Size = New System.Drawing.Size(757, 74)
        Me.pnlName18.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlName18.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.pnlName18.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.pnlName18.Style.BorderColor.ColorSchemePart = CType(53, DevComponents.DotNetBar.eColorSchemePart)
        Me.pnlName18.Style.ForeColor.ColorSchemePart = CType(54, DevComponents.DotNetBar.eColorSchemePart)
        Me.pnlName18.Style.GradientAngle = 90
        Me.pnlName18.TabIndex = 176
        'lblName18
        Me.lblName18.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblName18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblName18.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblName18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblName18.Location = New System.Drawing.Point(0, 0)
        Me.lblName18.Name = "lblName18"
        Me.lblName18.Size = New System.Drawing.Size(757, 74)
        Me.lblName18.TabIndex = 7
        Me.lblName18.Text = "홍길동"
        Me.lblName18.TextAlignment = System.Drawing.StringAlignment.Center
        'pnlNum18
        Me.pnlNum18.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlNum18.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.pnlNum18.Controls.Add(Me.lblNum18)
        Me.pnlNum18.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlNum18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlNum18.Location = New System.Drawing.Point(954, 563)
        Me.pnlNum18.Name = "pnlNum18"
        Me.pnlNum18.Size = New System.Drawing.Size(184, 74)
        Me.pnlNum18.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlNum18.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.pnlNum18.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.pnlNum18.Style.BorderColor.ColorSchemePart = CType(53, DevComponents.DotNetBar.eColorSchemePart)
        Me.pnlNum18.Style.ForeColor.ColorSchemePart = CType(54, DevComponents.DotNetBar.eColorSchemePart)
        Me.pnlNum18.Style.GradientAngle = 90
        Me.pnlNum18.TabIndex = 172
        'lblNum18
        Me.lblNum18.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblNum18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNum18.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblNum18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblNum18.Location = New System.Drawing.Point(0, 0)
        Me.lblNum18.Name = "lblNum18"
        Me.lblNum18.Size = New System.Drawing.Size(184, 74)
        Me.lblNum18.TabIndex = 6
        Me.lblNum18.Text = "01"
        Me.lblNum18.TextAlignment = System.Drawing.StringAlignment.Center
        'pnlName08
        Me.pnlName08.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlName08.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.pnlName08.Controls.Add(Me.lblName08)
        Me.pnlName08.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlName08.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlName08.Location = New System.Drawing.Point(193, 563)
        Me.pnlName08.Name = "pnlName08"
        Me.pnlName08.Size = New System.Drawing.Size(755, 74)
        Me.pnlName08.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlName08.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.pnlName08.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.pnlName08.Style.BorderColor.ColorSchemePart = CType(53, DevComponents.DotNetBar.eColorSchemePart)
        Me.pnlName08.Style.ForeColor.ColorSchemePart = CType(54, DevComponents.DotNetBar.eColorSchemePart)
        Me.pnlName08.Style.GradientAngle = 90
        Me.pnlName08.TabIndex = 168
        'lblName08
        Me.lblName08.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblName08.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblName08.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblName08.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblName08.Location = New System.Drawing.Point(0, 0)
        Me.lblName08.Name = "lblName08"
        Me.lblName08.Size = New System.Drawing.Size(755, 74)
        Me.lblName08.TabIndex = 7
        Me.lblName08.Text = "홍길동"
        Me.lblName08.TextAlignment = System.Drawing.StringAlignment.Center
        'pnlNum8
        Me.pnlNum8.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlNum8.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.pnlNum8.Controls.Add(Me.lblNum08)
        Me.pnlNum8.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlNum8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlNum8.Location = New System.Drawing.Point(3, 563)
        Me.pnlNum8.Name = "pnlNum8"
        Me.pnlNum8.Size = New System.Drawing.Size(184, 74)
        Me.pnlNum8.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlNum8.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.pnlNum8.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.pnlNum8.Style.BorderColor.ColorSchemePart = CType(53, DevComponents.DotNetBar.eColorSchemePart)
        Me.pnlNum8.Style.ForeColor.ColorSchemePart = CType(54, DevComponents.DotNetBar.eColorSchemePart)
        Me.pnlNum8.Style.GradientAngle = 90
        Me.pnlNum8.TabIndex = 164
        'lblNum08
        Me.lblNum08.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblNum08.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNum08.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblNum08.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblNum08.Location = New System.Drawing.Point(0, 0)
        Me.lblNum08.Name = "lblNum08"
        Me.lblNum08.Size = New System.Drawing.Size(184, 74)
        Me.lblNum08.TabIndex = 6
        Me.lblNum08.Text = "01"
        Me.lblNum08.TextAlignment = System.Drawing.StringAlignment.Center
        'PanelEx30
        Me.PanelEx30.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx30.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.PanelEx30.Controls.Add(Me.lblName17)
        Me.PanelEx30.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx30.Location = New System.Drawing.Point(1144, 483)
        Me.PanelEx30.Name = "PanelEx30"
        Me.PanelEx30.Size = New System.Drawing.Size(757, 74)
        Me.PanelEx30.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx30.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx30.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx30.Style.BorderColor.ColorSchemePart = CType(53, DevComponents.DotNetBar.eColorSchemePart)
        Me.PanelEx30.Style.ForeColor.ColorSchemePart = CType(54, DevComponents.DotNetBar.eColorSchemePart)
        Me.PanelEx30.Style.GradientAngle = 90
        Me.PanelEx30.TabIndex = 160
        'lblName17
        Me.lblName17.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblName17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblName17.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblName17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblName17.Location = New System.Drawing.Point(0, 0)
        Me.lblName17.Name = "lblName17"
        Me.lblName17.Size = New System.Drawing.Size(757, 74)
        Me.lblName17.TabIndex = 7
        Me.lblName17.Text = "홍길동"
        Me.lblName17.TextAlignment = System.Drawing.StringAlignment.Center
        'PanelEx29
        Me.PanelEx29.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx29.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.PanelEx29.Controls.Add(Me.lblNum17)
        Me.PanelEx29.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx29.Location = New System.Drawing.Point(954, 483)
        Me.PanelEx29.Name = "PanelEx29"
        Me.PanelEx29.Size = New System.Drawing.Size(184, 74)
        Me.PanelEx29.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx29.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx29.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx29.Style.BorderColor.ColorSchemePart = CType(53, DevComponents.DotNetBar.eColorSchemePart)
        Me.PanelEx29.Style.ForeColor.ColorSchemePart = CType(54, DevComponents.DotNetBar.eColorSchemePart)
        Me.PanelEx29.Style.GradientAngle = 90
        Me.PanelEx29.TabIndex = 156
        'lblNum17
        Me.lblNum17.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblNum17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNum17.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblNum17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblNum17.Location = New System.Drawing.Point(0, 0)
        Me.lblNum17.Name = "lblNum17"
        Me.lblNum17.Size = New System.Drawing.Size(184, 74)
        Me.lblNum17.TabIndex = 6
        Me.lblNum17.Text = "01"
        Me.lblNum17.TextAlignment = System.Drawing.StringAlignment.Center
        'PanelEx28
        Me.PanelEx28.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx28.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.PanelEx28.Controls.Add(Me.lblName07)
        Me.PanelEx28.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx28.Location = New System.Drawing.Point(193, 483)
        Me.PanelEx28.Name = "PanelEx28"
        Me.PanelEx28.Size = New System.Drawing.Size(755, 74)
        Me.PanelEx28.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx28.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx28.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx28.Style.BorderColor.ColorSchemePart = CType(53, DevComponents.DotNetBar.eColorSchemePart)
        Me.PanelEx28.Style.ForeColor.ColorSchemePart = CType(54, DevComponents.DotNetBar.eColorSchemePart)
        Me.PanelEx28.Style.GradientAngle = 90
        Me.PanelEx28.TabIndex = 152
        'lblName07
        Me.lblName07.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblName07.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblName07.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblName07.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblName07.Location = New System.Drawing.Point(0, 0)
        Me.lblName07.Name = "lblName07"
        Me.lblName07.Size = New System.Drawing.Size(755, 74)
        Me.lblName07.TabIndex = 7
        Me.lblName07.Text = "홍길동"
        Me.lblName07.TextAlignment = System.Drawing.StringAlignment.Center
        'PanelEx27
        Me.PanelEx27.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx27.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.PanelEx27.Controls.Add(Me.lblNum07)
        Me.PanelEx27.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx27.Location = New System.Drawing.Point(3, 483)
        Me.PanelEx27.Name = "PanelEx27"
        Me.PanelEx27.Size = New System.Drawing.Size(184, 74)
        Me.PanelEx27.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx27.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx27.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx27.Style.BorderColor.ColorSchemePart = CType(53, DevComponents.DotNetBar.eColorSchemePart)
        Me.PanelEx27.Style.ForeColor.ColorSchemePart = CType(54, DevComponents.DotNetBar.eColorSchemePart)
        Me.PanelEx27.Style.GradientAngle = 90
        Me.PanelEx27.TabIndex = 148
        'lblNum07
        Me.lblNum07.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblNum07.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNum07.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblNum07.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblNum07.Location = New System.Drawing.Point(0, 0)
        Me.lblNum07.Name = "lblNum07"
        Me.lblNum07.Size = New System.Drawing.Size(184, 74)
        Me.lblNum07.TabIndex = 6
        Me.lblNum07.Text = "01"
        Me.lblNum07.TextAlignment = System.Drawing.StringAlignment.Center
        'pnlName16
        Me.pnlName16.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlName16.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.pnlName16.Controls.Add(Me.lblName16)
        Me.pnlName16.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlName16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlName16.Location = New System.Drawing.Point(1144, 403)
        Me.pnlName16.Name = "pnlName16"
        Me.pnlName16.Size = New System.Drawing.Size(757, 74)
        Me.pnlName16.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlName16.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.pnlName16.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.pnlName16.Style.BorderColor.ColorSchemePart = CType(53, DevComponents.DotNetBar.eColorSchemePart)
        Me.pnlName16.Style.ForeColor.ColorSchemePart = CType(54, DevComponents.DotNetBar.eColorSchemePart)
        Me.pnlName16.Style.GradientAngle = 90
        Me.pnlName16.TabIndex = 144
        'lblName16
        Me.lblName16.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblName16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblName16.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblName16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblName16.Location = New System.Drawing.Point(0, 0)
        Me.lblName16.Name = "lblName16"
        Me.lblName16.Size = New System.Drawing.Size(757, 74)
        Me.lblName16.TabIndex = 7
        Me.lblName16.Text = "홍길동"
        Me.lblName16.TextAlignment = System.Drawing.StringAlignment.Center
        'pnlNum16
        Me.pnlNum16.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlNum16.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.pnlNum16.Controls.Add(Me.lblNum16)
        Me.pnlNum16.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlNum16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlNum16.Location = New System.Drawing.Point(954, 403)
        Me.pnlNum16.Name = "pnlNum16"
        Me.pnlNum16.Size = New System.Drawing.Size(184, 74)
        Me.pnlNum16.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlNum16.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.pnlNum16.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.pnlNum16.Style.BorderColor.ColorSchemePart = CType(53, DevComponents.DotNetBar.eColorSchemePart)
        Me.pnlNum16.Style.ForeColor.ColorSchemePart = CType(54, DevComponents.DotNetBar.eColorSchemePart)
        Me.pnlNum16.Style.GradientAngle = 90
        Me.pnlNum16.TabIndex = 140
        'lblNum16
        Me.lblNum16.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblNum16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNum16.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblNum16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblNum16.Location = New System.Drawing.Point(0, 0)
        Me.lblNum16.Name = "lblNum16"
        Me.lblNum16.Size = New System.Drawing.Size(184, 74)
        Me.lblNum16.TabIndex = 6
        Me.lblNum16.Text = "01"
        Me.lblNum16.TextAlignment = System.Drawing.StringAlignment.Center
        'pnlName06
        Me.pnlName06.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlName06.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.pnlName06.Controls.Add(Me.lblName06)
        Me.pnlName06.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlName06.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlName06.Location = New System.Drawing.Point(193, 403)
        Me.pnlName06.Name = "pnlName06"
        Me.pnlName06.Size = New System.Drawing.Size(755, 74)
        Me.pnlName06.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlName06.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.pnlName06.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.pnlName06.Style.BorderColor.ColorSchemePart = CType(53, DevComponents.DotNetBar.eColorSchemePart)
        Me.pnlName06.Style.ForeColor.ColorSchemePart = CType(54, DevComponents.DotNetBar.eColorSchemePart)
        Me.pnlName06.Style.GradientAngle = 90
        Me.pnlName06.TabIndex = 136
        'lblName06
        Me.lblName06.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblName06.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblName06.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblName06.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblName06.Location = New System.Drawing.Point(0, 0)
        Me.lblName06.Name = "lblName06"
        Me.lblName06.Size = New System.Drawing.Size(755, 74)
        Me.lblName06.TabIndex = 7
        Me.lblName06.Text = "홍길동"
        Me.lblName06.TextAlignment = System.Drawing.StringAlignment.Center
        'pnlNum6
        Me.pnlNum6.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlNum6.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.pnlNum6.Controls.Add(Me.lblNum06)
        Me.pnlNum6.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlNum6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlNum6.Location = New System.Drawing.Point(3, 403)
        Me.pnlNum6.Name = "pnlNum6"
        Me.pnlNum6.Size = New System.Drawing.Size(184, 74)
        Me.pnlNum6.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlNum6.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.pnlNum6.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.pnlNum6.Style.BorderColor.ColorSchemePart = CType(53, DevComponents.DotNetBar.eColorSchemePart)
        Me.pnlNum6.Style.ForeColor.ColorSchemePart = CType(54, DevComponents.DotNetBar.eColorSchemePart)
        Me.pnlNum6.Style.GradientAngle = 90
        Me.pnlNum6.TabIndex = 132
        'lblNum06
        Me.lblNum06.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblNum06.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNum06.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblNum06.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblNum06.Location = New System.Drawing.Point(0, 0)
        Me.lblNum06.Name = "lblNum06"
        Me.lblNum06.Size = New System.Drawing.Size(184, 74)
        Me.lblNum06.TabIndex = 6
        Me.lblNum06.Text = "01"
        Me.lblNum06.TextAlignment = System.Drawing.StringAlignment.Center
        'PanelEx22
        Me.PanelEx22.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx22.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.PanelEx22.Controls.Add(Me.lblName15)
        Me.PanelEx22.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx22.Location = New System.Drawing.Point(1144, 323)
        Me.PanelEx22.Name = "PanelEx22"
        Me.PanelEx22.Size = New System.Drawing.Size(757, 74)
        Me.PanelEx22.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx22.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx22.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx22.Style.BorderColor.ColorSchemePart = CType(53, DevComponents.DotNetBar.eColorSchemePart)
        Me.PanelEx22.Style.ForeColor.ColorSchemePart = CType(54, DevComponents.DotNetBar.eColorSchemePart)
        Me.PanelEx22.Style.GradientAngle = 90
        Me.PanelEx22.TabIndex = 128
        'lblName15
        Me.lblName15.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblName15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblName15.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblName15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblName15.Location = New System.Drawing.Point(0, 0)
        Me.lblName15.Name = "lblName15"
        Me.lblName15.Size = New System.Drawing.Size(757, 74)
        Me.lblName15.TabIndex = 7
        Me.lblName15.Text = "홍길동"
        Me.lblName15.TextAlignment = System.Drawing.StringAlignment.Center
        'PanelEx21
        Me.PanelEx21.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx21.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.PanelEx21.Controls.Add(Me.lblNum15)
        Me.PanelEx21.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx21.Location = New System.Drawing.Point(954, 323)
        Me.PanelEx21.Name = "PanelEx21"
        Me.PanelEx21.Size = New System.Drawing.Size(184, 74)
        Me.PanelEx21.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx21.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx21.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx21.Style.BorderColor.ColorSchemePart = CType(53, DevComponents.DotNetBar.eColorSchemePart)
        Me.PanelEx21.Style.ForeColor.ColorSchemePart = CType(54, DevComponents.DotNetBar.eColorSchemePart)
        Me.PanelEx21.Style.GradientAngle = 90
        Me.PanelEx21.TabIndex = 124
        'lblNum15
        Me.lblNum15.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblNum15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNum15.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblNum15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblNum15.Location = New System.Drawing.Point(0, 0)
        Me.lblNum15.Name = "lblNum15"
        Me.lblNum15.Size = New System.Drawing.Size(184, 74)
        Me.lblNum15.TabIndex = 6
        Me.lblNum15.Text = "01"
        Me.lblNum15.TextAlignment = System.Drawing.StringAlignment.Center
        'PanelEx20
        Me.PanelEx20.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx20.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.PanelEx20.Controls.Add(Me.lblName05)
        Me.PanelEx20.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx20.Location = New System.Drawing.Point(193, 323)
        Me.PanelEx20.Name = "PanelEx20"
        Me.PanelEx20.Size = New System.Drawing.Size(755, 74)
        Me.PanelEx20.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx20.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx20.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx20.Style.BorderColor.ColorSchemePart = CType(53, DevComponents.DotNetBar.eColorSchemePart)
        Me.PanelEx20.Style.ForeColor.ColorSchemePart = CType(54, DevComponents.DotNetBar.eColorSchemePart)
        Me.PanelEx20.Style.GradientAngle = 90
        Me.PanelEx20.TabIndex = 120
        'lblName05
        Me.lblName05.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblName05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblName05.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblName05.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblName05.Location = New System.Drawing.Point(0, 0)
        Me.lblName05.Name = "lblName05"
        Me.lblName05.Size = New System.Drawing.Size(755, 74)
        Me.lblName05.TabIndex = 7
        Me.lblName05.Text = "홍길동"
        Me.lblName05.TextAlignment = System.Drawing.StringAlignment.Center
        'PanelEx19
        Me.PanelEx19.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx19.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.PanelEx19.Controls.Add(Me.lblNum05)
        Me.PanelEx19.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx19.Location = New System.Drawing.Point(3, 323)
        Me.PanelEx19.Name = "PanelEx19"
        Me.PanelEx19.Size = New System.Drawing.Size(184, 74)
        Me.PanelEx19.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx19.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx19.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx19.Style.BorderColor.ColorSchemePart = CType(53, DevComponents.DotNetBar.eColorSchemePart)
        Me.PanelEx19.Style.ForeColor.ColorSchemePart = CType(54, DevComponents.DotNetBar.eColorSchemePart)
        Me.PanelEx19.Style.GradientAngle = 90
        Me.PanelEx19.TabIndex = 116
        'lblNum05
        Me.lblNum05.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblNum05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNum05.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblNum05.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblNum05.Location = New System.Drawing.Point(0, 0)
        Me.lblNum05.Name = "lblNum05"
        Me.lblNum05.Size = New System.Drawing.Size(184, 74)
        Me.lblNum05.TabIndex = 6
        Me.lblNum05.Text = "01"
        Me.lblNum05.TextAlignment = System.Drawing.StringAlignment.Center
        'pnlName14
        Me.pnlName14.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlName14.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.pnlName14.Controls.Add(Me.lblName14)
        Me.pnlName14.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlName14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlName14.Location = New System.Drawing.Point(1144, 243)
        Me.pnlName14.Name = "pnlName14"
        Me.pnlName14.Size = New System.Drawing.Size(757, 74)
        Me.pnlName14.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlName14.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.pnlName14.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.pnlName14.Style.BorderColor.ColorSchemePart = CType(53, DevComponents.DotNetBar.eColorSchemePart)
        Me.pnlName14.Style.ForeColor.ColorSchemePart = CType(54, DevComponents.DotNetBar.eColorSchemePart)
        Me.pnlName14.Style.GradientAngle = 90
        Me.pnlName14.TabIndex = 112
        'lblName14
        Me.lblName14.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblName14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblName14.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblName14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblName14.Location = New System.Drawing.Point(0, 0)
        Me.lblName14.Name = "lblName14"
        Me.lblName14.Size = New System.Drawing.Size(757, 74)
        Me.lblName14.TabIndex = 7
        Me.lblName14.Text = "홍길동"
        Me.lblName14.TextAlignment = System.Drawing.StringAlignment.Center
        'pnlNum14
        Me.pnlNum14.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlNum14.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.pnlNum14.Controls.Add(Me.lblNum14)
        Me.pnlNum14.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlNum14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlNum14.Location = New System.Drawing.Point(954, 243)
        Me.pnlNum14.Name = "pnlNum14"
        Me.pnlNum14.Size = New System.Drawing.Size(184, 74)
        Me.pnlNum14.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlNum14.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.pnlNum14.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.pnlNum14.Style.BorderColor.ColorSchemePart = CType(53, DevComponents.DotNetBar.eColorSchemePart)
        Me.pnlNum14.Style.ForeColor.ColorSchemePart = CType(54, DevComponents.DotNetBar.eColorSchemePart)
        Me.pnlNum14.Style.GradientAngle = 90
        Me.pnlNum14.TabIndex = 108
        'lblNum14
        Me.lblNum14.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblNum14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNum14.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblNum14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblNum14.Location = New System.Drawing.Point(0, 0)
        Me.lblNum14.Name = "lblNum14"
        Me.lblNum14.Size = New System.Drawing.Size(184, 74)
        Me.lblNum14.TabIndex = 6
        Me.lblNum14.Text = "01"
        Me.lblNum14.TextAlignment = System.Drawing.StringAlignment.Center
        'pnlName04
        Me.pnlName04.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlName04.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.pnlName04.Controls.Add(Me.lblName04)
        Me.pnlName04.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlName04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlName04.Location = New System.Drawing.Point(193, 243)
        Me.pnlName04.Name = "pnlName04"
        Me.pnlName04.Size = New System.Drawing.Size(755, 74)
        Me.pnlName04.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlName04.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.pnlName04.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.pnlName04.Style.BorderColor.ColorSchemePart = CType(53, DevComponents.DotNetBar.eColorSchemePart)
        Me.pnlName04.Style.ForeColor.ColorSchemePart = CType(54, DevComponents.DotNetBar.eColorSchemePart)
        Me.pnlName04.Style.GradientAngle = 90
        Me.pnlName04.TabIndex = 104
        'lblName04
        Me.lblName04.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblName04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblName04.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblName04.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblName04.Location = New System.Drawing.Point(0, 0)
        Me.lblName04.Name = "lblName04"
        Me.lblName04.Size = New System.Drawing.Size(755, 74)
        Me.lblName04.TabIndex = 7
        Me.lblName04.Text = "홍길동"
        Me.lblName04.TextAlignment = System.Drawing.StringAlignment.Center
        'pnlNum4
        Me.pnlNum4.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlNum4.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.pnlNum4.Controls.Add(Me.lblNum04)
        Me.pnlNum4.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlNum4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlNum4.Location = New System.Drawing.Point(3, 243)
        Me.pnlNum4.Name = "pnlNum4"
        Me.pnlNum4.Size = New System.Drawing.Size(184, 74)
        Me.pnlNum4.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlNum4.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.pnlNum4.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.pnlNum4.Style.BorderColor.ColorSchemePart = CType(53, DevComponents.DotNetBar.eColorSchemePart)
        Me.pnlNum4.Style.ForeColor.ColorSchemePart = CType(54, DevComponents.DotNetBar.eColorSchemePart)
        Me.pnlNum4.Style.GradientAngle = 90
        Me.pnlNum4.TabIndex = 100
        'lblNum04
        Me.lblNum04.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblNum04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNum04.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblNum04.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblNum04.Location = New System.Drawing.Point(0, 0)
        Me.lblNum04.Name = "lblNum04"
        Me.lblNum04.Size = New System.Drawing.Size(184, 74)
        Me.lblNum04.TabIndex = 6
        Me.lblNum04.Text = "01"
        Me.lblNum04.TextAlignment = System.Drawing.StringAlignment.Center
        'pnlName12
        Me.pnlName12.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlName12.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.pnlName12.Controls.Add(Me.lblName12)
        Me.pnlName12.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlName12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlName12.Location = New System.Drawing.Point(1144, 83)
        Me.pnlName12.Name = "pnlName12"
        Me.pnlName12.Size = New System.Drawing.Size(757, 74)
        Me.pnlName12.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlName12.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.pnlName12.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.pnlName12.Style.BorderColor.ColorSchemePart = CType(53, DevComponents.DotNetBar.eColorSchemePart)
        Me.pnlName12.Style.ForeColor.ColorSchemePart = CType(54, DevComponents.DotNetBar.eColorSchemePart)
        Me.pnlName12.Style.GradientAngle = 90
        Me.pnlName12.TabIndex = 96
        'lblName12
        Me.lblName12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblName12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblName12.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblName12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblName12.Location = New System.Drawing.Point(0, 0)
        Me.lblName12.Name = "lblName12"
        Me.lblName12.Size = New System.Drawing.Size(757, 74)
        Me.lblName12.TabIndex = 7
        Me.lblName12.Text = "홍길동"
        Me.lblName12.TextAlignment = System.Drawing.StringAlignment.Center
        'pnlNum12
        Me.pnlNum12.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlNum12.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.pnlNum12.Controls.Add(Me.lblNum12)
        Me.pnlNum12.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlNum12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlNum12.Location = New System.Drawing.Point(954, 83)
        Me.pnlNum12.Name = "pnlNum12"
        Me.pnlNum12.Size = New System.Drawing.Size(184, 74)
        Me.pnlNum12.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlNum12.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.pnlNum12.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.pnlNum12.Style.BorderColor.ColorSchemePart = CType(53, DevComponents.DotNetBar.eColorSchemePart)
        Me.pnlNum12.Style.ForeColor.ColorSchemePart = CType(54, DevComponents.DotNetBar.eColorSchemePart)
        Me.pnlNum12.Style.GradientAngle = 90
        Me.pnlNum12.TabIndex = 92
        'lblNum12
        Me.lblNum12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblNum12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNum12.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblNum12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblNum12.Location = New System.Drawing.Point(0, 0)
        Me.lblNum12.Name = "lblNum12"
        Me.lblNum12.Size = New System.Drawing.Size(184, 74)
        Me.lblNum12.TabIndex = 6
        Me.lblNum12.Text = "01"
        Me.lblNum12.TextAlignment = System.Drawing.StringAlignment.Center
        'pnlName02
        Me.pnlName02.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlName02.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.pnlName02.Controls.Add(Me.lblName02)
        Me.pnlName02.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlName02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlName02.Location = New System.Drawing.Point(193, 83)
        Me.pnlName02.Name = "pnlName02"
        Me.pnlName02.Size = New System.Drawing.Size(755, 74)
        Me.pnlName02.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlName02.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.pnlName02.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.pnlName02.Style.BorderColor.ColorSchemePart = CType(53, DevComponents.DotNetBar.eColorSchemePart)
        Me.pnlName02.Style.ForeColor.ColorSchemePart = CType(54, DevComponents.DotNetBar.eColorSchemePart)
        Me.pnlName02.Style.GradientAngle = 90
        Me.pnlName02.TabIndex = 88
        'lblName02
        Me.lblName02.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblName02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblName02.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblName02.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblName02.Location = New System.Drawing.Point(0, 0)
        Me.lblName02.Name = "lblName02"
        Me.lblName02.Size = New System.Drawing.Size(755, 74)
        Me.lblName02.TabIndex = 7
        Me.lblName02.Text = "홍길동"
        Me.lblName02.TextAlignment = System.Drawing.StringAlignment.Center
        'pnlNum2
        Me.pnlNum2.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlNum2.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.pnlNum2.Controls.Add(Me.lblNum02)
        Me.pnlNum2.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlNum2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlNum2.Location = New System.Drawing.Point(3, 83)
        Me.pnlNum2.Name = "pnlNum2"
        Me.pnlNum2.Size = New System.Drawing.Size(184, 74)
        Me.pnlNum2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlNum2.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.pnlNum2.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.pnlNum2.Style.BorderColor.ColorSchemePart = CType(53, DevComponents.DotNetBar.eColorSchemePart)
        Me.pnlNum2.Style.ForeColor.ColorSchemePart = CType(54, DevComponents.DotNetBar.eColorSchemePart)
        Me.pnlNum2.Style.GradientAngle = 90
        Me.pnlNum2.TabIndex = 84
        'lblNum02
        Me.lblNum02.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblNum02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNum02.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblNum02.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblNum02.Location = New System.Drawing.Point(0, 0)
        Me.lblNum02.Name = "lblNum02"
        Me.lblNum02.Size = New System.Drawing.Size(184, 74)
        Me.lblNum02.TabIndex = 6
        Me.lblNum02.Text = "01"
        Me.lblNum02.TextAlignment = System.Drawing.StringAlignment.Center
        'PanelEx14
        Me.PanelEx14.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx14.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.PanelEx14.Controls.Add(Me.lblName13)
        Me.PanelEx14.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx14.Location = New System.Drawing.Point(1144, 163)
        Me.PanelEx14.Name = "PanelEx14"
        Me.PanelEx14.Size = New System.Drawing.Size(757, 74)
        Me.PanelEx14.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx14.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx14.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx14.Style.BorderColor.ColorSchemePart = CType(53, DevComponents.DotNetBar.eColorSchemePart)
        Me.PanelEx14.Style.ForeColor.ColorSchemePart = CType(54, DevComponents.DotNetBar.eColorSchemePart)
        Me.PanelEx14.Style.GradientAngle = 90
        Me.PanelEx14.TabIndex = 80
        'lblName13
        Me.lblName13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblName13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblName13.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblName13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblName13.Location = New System.Drawing.Point(0, 0)
        Me.lblName13.Name = "lblName13"
        Me.lblName13.Size = New System.Drawing.Size(757, 74)
        Me.lblName13.TabIndex = 7
        Me.lblName13.Text = "홍길동"
        Me.lblName13.TextAlignment = System.Drawing.StringAlignment.Center
        'PanelEx13
        Me.PanelEx13.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx13.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.PanelEx13.Controls.Add(Me.lblNum13)
        Me.PanelEx13.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx13.Location = New System.Drawing.Point(954, 163)
        Me.PanelEx13.Name = "PanelEx13"
        Me.PanelEx13.Size = New System.Drawing.Size(184, 74)
        Me.PanelEx13.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx13.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx13.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx13.Style.BorderColor.ColorSchemePart = CType(53, DevComponents.DotNetBar.eColorSchemePart)
        Me.PanelEx13.Style.ForeColor.ColorSchemePart = CType(54, DevComponents.DotNetBar.eColorSchemePart)
        Me.PanelEx13.Style.GradientAngle = 90
        Me.PanelEx13.TabIndex = 76
        'lblNum13
        Me.lblNum13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblNum13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNum13.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblNum13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblNum13.Location = New System.Drawing.Point(0, 0)
        Me.lblNum13.Name = "lblNum13"
        Me.lblNum13.Size = New System.Drawing.Size(184, 74)
        Me.lblNum13.TabIndex = 6
        Me.lblNum13.Text = "01"
        Me.lblNum13.TextAlignment = System.Drawing.StringAlignment.Center
        'PanelEx12
        Me.PanelEx12.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx12.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.PanelEx12.Controls.Add(Me.lblName03)
        Me.PanelEx12.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx12.Location = New System.Drawing.Point(193, 163)
        Me.PanelEx12.Name = "PanelEx12"
        Me.PanelEx12.Size = New System.Drawing.Size(755, 74)
        Me.PanelEx12.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx12.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx12.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx12.Style.BorderColor.ColorSchemePart = CType(53, DevComponents.DotNetBar.eColorSchemePart)
        Me.PanelEx12.Style.ForeColor.ColorSchemePart = CType(54, DevComponents.DotNetBar.eColorSchemePart)
        Me.PanelEx12.Style.GradientAngle = 90
        Me.PanelEx12.TabIndex = 72
        'lblName03
        Me.lblName03.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblName03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblName03.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblName03.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblName03.Location = New System.Drawing.Point(0, 0)
        Me.lblName03.Name = "lblName03"
        Me.lblName03.Size = New System.Drawing.Size(755, 74)
        Me.lblName03.TabIndex = 7
        Me.lblName03.Text = "홍길동"
        Me.lblName03.TextAlignment = System.Drawing.StringAlignment.Center
        'PanelEx11
        Me.PanelEx11.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx11.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.PanelEx11.Controls.Add(Me.lblNum03)
        Me.PanelEx11.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx11.Location = New System.Drawing.Point(3, 163)
        Me.PanelEx11.Name = "PanelEx11"
        Me.PanelEx11.Size = New System.Drawing.Size(184, 74)
        Me.PanelEx11.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx11.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx11.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx11.Style.BorderColor.ColorSchemePart = CType(53, DevComponents.DotNetBar.eColorSchemePart)
        Me.PanelEx11.Style.ForeColor.ColorSchemePart = CType(54, DevComponents.DotNetBar.eColorSchemePart)
        Me.PanelEx11.Style.GradientAngle = 90
        Me.PanelEx11.TabIndex = 68
        'lblNum03
        Me.lblNum03.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblNum03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNum03.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblNum03.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblNum03.Location = New System.Drawing.Point(0, 0)
        Me.lblNum03.Name = "lblNum03"
        Me.lblNum03.Size = New System.Drawing.Size(184, 74)
        Me.lblNum03.TabIndex = 6
        Me.lblNum03.Text = "01"
        Me.lblNum03.TextAlignment = System.Drawing.StringAlignment.Center
        'PanelEx6
        Me.PanelEx6.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx6.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.PanelEx6.Controls.Add(Me.lblName11)
        Me.PanelEx6.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx6.Location = New System.Drawing.Point(1144, 3)
        Me.PanelEx6.Name = "PanelEx6"
        Me.PanelEx6.Size = New System.Drawing.Size(757, 74)
        Me.PanelEx6.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx6.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx6.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx6.Style.BorderColor.ColorSchemePart = CType(53, DevComponents.DotNetBar.eColorSchemePart)
        Me.PanelEx6.Style.ForeColor.ColorSchemePart = CType(54, DevComponents.DotNetBar.eColorSchemePart)
        Me.PanelEx6.Style.GradientAngle = 90
        Me.PanelEx6.TabIndex = 40
        'lblName11
        Me.lblName11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblName11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblName11.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblName11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblName11.Location = New System.Drawing.Point(0, 0)
        Me.lblName11.Name = "lblName11"
        Me.lblName11.Size = New System.Drawing.Size(757, 74)
        Me.lblName11.TabIndex = 7
        Me.lblName11.Text = "홍길동"
        Me.lblName11.TextAlignment = System.Drawing.StringAlignment.Center
        'PanelEx3
        Me.PanelEx3.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx3.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.PanelEx3.Controls.Add(Me.lblNum01)
        Me.PanelEx3.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx3.Location = New System.Drawing.Point(3, 3)
        Me.PanelEx3.Name = "PanelEx3"
        Me.PanelEx3.Size = New System.Drawing.Size(184, 74)
        Me.PanelEx3.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx3.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx3.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx3.Style.BorderColor.ColorSchemePart = CType(53, DevComponents.DotNetBar.eColorSchemePart)
        Me.PanelEx3.Style.ForeColor.ColorSchemePart = CType(54, DevComponents.DotNetBar.eColorSchemePart)
        Me.PanelEx3.Style.GradientAngle = 90
        Me.PanelEx3.TabIndex = 40
        'lblNum01
        Me.lblNum01.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblNum01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNum01.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblNum01.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblNum01.Location = New System.Drawing.Point(0, 0)
        Me.lblNum01.Name = "lblNum01"
        Me.lblNum01.Size = New System.Drawing.Size(184, 74)
        Me.lblNum01.TabIndex = 5
        Me.lblNum01.Text = "01"
        Me.lblNum01.TextAlignment = System.Drawing.StringAlignment.Center
        'PanelEx4
        Me.PanelEx4.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx4.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.PanelEx4.Controls.Add(Me.lblName01)
        Me.PanelEx4.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx4.Location = New System.Drawing.Point(193, 3)
        Me.PanelEx4.Name = "PanelEx4"
        Me.PanelEx4.Size = New System.Drawing.Size(755, 74)
        Me.PanelEx4.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx4.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx4.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx4.Style.BorderColor.ColorSchemePart = CType(53, DevComponents.DotNetBar.eColorSchemePart)
        Me.PanelEx4.Style.ForeColor.ColorSchemePart = CType(54, DevComponents.DotNetBar.eColorSchemePart)
        Me.PanelEx4.Style.GradientAngle = 90
        Me.PanelEx4.TabIndex = 44
        'lblName01
        Me.lblName01.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblName01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblName01.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblName01.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblName01.Location = New System.Drawing.Point(0, 0)
        Me.lblName01.Name = "lblName01"
        Me.lblName01.Size = New System.Drawing.Size(755, 74)
        Me.lblName01.TabIndex = 6
        Me.lblName01.Text = "홍길동"
        Me.lblName01.TextAlignment = System.Drawing.StringAlignment.Center
        'PanelEx5
        Me.PanelEx5.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx5.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.PanelEx5.Controls.Add(Me.lblNum11)
        Me.PanelEx5.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx5.Location = New System.Drawing.Point(954, 3)
        Me.PanelEx5.Name = "PanelEx5"
        Me.PanelEx5.Size = New System.Drawing.Size(184, 74)
        Me.PanelEx5.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx5.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx5.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx5.Style.BorderColor.ColorSchemePart = CType(53, DevComponents.DotNetBar.eColorSchemePart)
        Me.PanelEx5.Style.ForeColor.ColorSchemePart = CType(54, DevComponents.DotNetBar.eColorSchemePart)
        Me.PanelEx5.Style.GradientAngle = 90
        Me.PanelEx5.TabIndex = 48
        'lblNum11
        Me.lblNum11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblNum11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNum11.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblNum11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblNum11.Location = New System.Drawing.Point(0, 0)
        Me.lblNum11.Name = "lblNum11"
        Me.lblNum11.Size = New System.Drawing.Size(184, 74)
        Me.lblNum11.TabIndex = 6
        Me.lblNum11.Text = "01"
        Me.lblNum11.TextAlignment = System.Drawing.StringAlignment.Center
        'Timer1
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1
        Me.Timer1.Tag = "시계"
        'Timer2
        Me.Timer2.Interval = 5000
        Me.Timer2.Tag = "로테이션"
        'DisplayForm
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1904, 1041)
        Me.Controls.Add(Me.pnlBack)
        Me.Controls.Add(Me.pnlBottom)
        Me.Controls.Add(Me.pnlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "DisplayForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "frmJDPGumsa02"
        Me.TopMost = True
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.pnlTop.ResumeLayout(False)
        Me.pnlBottom.ResumeLayout(False)
        Me.pnlBack.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.pnlName20.ResumeLayout(False)
        Me.pnlNum20.ResumeLayout(False)
        Me.pnlName10.ResumeLayout(False)
        Me.pnlNum10.ResumeLayout(False)
        Me.PanelEx38.ResumeLayout(False)
        Me.PanelEx37.ResumeLayout(False)
        Me.PanelEx36.ResumeLayout(False)
        Me.PanelEx35.ResumeLayout(False)
        Me.pnlName18.ResumeLayout(False)
        Me.pnlNum18.ResumeLayout(False)
        Me.pnlName08.ResumeLayout(False)
        Me.pnlNum8.ResumeLayout(False)
        Me.PanelEx30.ResumeLayout(False)
        Me.PanelEx29.ResumeLayout(False)
        Me.PanelEx28.ResumeLayout(False)
        Me.PanelEx27.ResumeLayout(False)
        Me.pnlName16.ResumeLayout(False)
        Me.pnlNum16.ResumeLayout(False)
        Me.pnlName06.ResumeLayout(False)
        Me.pnlNum6.ResumeLayout(False)
        Me.PanelEx22.ResumeLayout(False)
        Me.PanelEx21.ResumeLayout(False)
        Me.PanelEx20.ResumeLayout(False)
        Me.PanelEx19.ResumeLayout(False)
        Me.pnlName14.ResumeLayout(False)
        Me.pnlNum14.ResumeLayout(False)
        Me.pnlName04.ResumeLayout(False)
        Me.pnlNum4.ResumeLayout(False)
        Me.pnlName12.ResumeLayout(False)
        Me.pnlNum12.ResumeLayout(False)
        Me.pnlName02.ResumeLayout(False)
        Me.pnlNum2.ResumeLayout(False)
        Me.PanelEx14.ResumeLayout(False)
        Me.PanelEx13.ResumeLayout(False)
        Me.PanelEx12.ResumeLayout(False)
        Me.PanelEx11.ResumeLayout(False)
        Me.PanelEx6.ResumeLayout(False)
        Me.PanelEx3.ResumeLayout(False)
        Me.PanelEx4.ResumeLayout(False)
        Me.PanelEx5.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
