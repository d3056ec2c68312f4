<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmJDPGallevel10
    Inherits System.Windows.Forms.Form

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmJDPGallevel10))
        Me.pnlTop = New DevComponents.DotNetBar.PanelEx()
        Me.btnclose = New System.Windows.Forms.Button()
        Me.lblTime = New DevComponents.DotNetBar.LabelX()
        Me.lblDate = New DevComponents.DotNetBar.LabelX()
        Me.lblHpName = New DevComponents.DotNetBar.LabelX()
        Me.pnlBottom = New DevComponents.DotNetBar.PanelEx()
        Me.txtInfo = New DevComponents.DotNetBar.LabelX()
        Me.pnlBack = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.pnlName10 = New DevComponents.DotNetBar.PanelEx()
        Me.lblName10 = New DevComponents.DotNetBar.LabelX()
        Me.pnlNum10 = New DevComponents.DotNetBar.PanelEx()
        Me.lblNum10 = New DevComponents.DotNetBar.LabelX()
        Me.pnlName05 = New DevComponents.DotNetBar.PanelEx()
        Me.lblName05 = New DevComponents.DotNetBar.LabelX()
        Me.pnlNum05 = New DevComponents.DotNetBar.PanelEx()
        Me.lblNum05 = New DevComponents.DotNetBar.LabelX()
        Me.pnlName09 = New DevComponents.DotNetBar.PanelEx()
        Me.lblName09 = New DevComponents.DotNetBar.LabelX()
        Me.pnlNum09 = New DevComponents.DotNetBar.PanelEx()
        Me.lblNum09 = New DevComponents.DotNetBar.LabelX()
        Me.pnlNum01 = New DevComponents.DotNetBar.PanelEx()
        Me.lblNum01 = New DevComponents.DotNetBar.LabelX()
        Me.pnlName01 = New DevComponents.DotNetBar.PanelEx()
        Me.lblName01 = New DevComponents.DotNetBar.LabelX()
        Me.pnlNum06 = New DevComponents.DotNetBar.PanelEx()
        Me.lblNum06 = New DevComponents.DotNetBar.LabelX()
        Me.pnlName06 = New DevComponents.DotNetBar.PanelEx()
        Me.lblName06 = New DevComponents.DotNetBar.LabelX()
        Me.pnlNum02 = New DevComponents.DotNetBar.PanelEx()
        Me.lblNum02 = New DevComponents.DotNetBar.LabelX()
        Me.pnlName02 = New DevComponents.DotNetBar.PanelEx()
        Me.lblName02 = New DevComponents.DotNetBar.LabelX()
        Me.pnlNum07 = New DevComponents.DotNetBar.PanelEx()
        Me.lblNum07 = New DevComponents.DotNetBar.LabelX()
        Me.pnlName07 = New DevComponents.DotNetBar.PanelEx()
        Me.lblName07 = New DevComponents.DotNetBar.LabelX()
        Me.pnlNum03 = New DevComponents.DotNetBar.PanelEx()
        Me.lblNum03 = New DevComponents.DotNetBar.LabelX()
        Me.pnlName03 = New DevComponents.DotNetBar.PanelEx()
        Me.lblName03 = New DevComponents.DotNetBar.LabelX()
        Me.pnlNum08 = New DevComponents.DotNetBar.PanelEx()
        Me.lblNum08 = New DevComponents.DotNetBar.LabelX()
        Me.pnlName08 = New DevComponents.DotNetBar.PanelEx()
        Me.lblName08 = New DevComponents.DotNetBar.LabelX()
        Me.pnlNum04 = New DevComponents.DotNetBar.PanelEx()
        Me.lblNum04 = New DevComponents.DotNetBar.LabelX()
        Me.pnlName04 = New DevComponents.DotNetBar.PanelEx()
        Me.lblName04 = New DevComponents.DotNetBar.LabelX()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.pnlTop.SuspendLayout()
        Me.pnlBottom.SuspendLayout()
        Me.pnlBack.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.pnlName10.SuspendLayout()
        Me.pnlNum10.SuspendLayout()
        Me.pnlName05.SuspendLayout()
        Me.pnlNum05.SuspendLayout()
        Me.pnlName09.SuspendLayout()
        Me.pnlNum09.SuspendLayout()
        Me.pnlNum01.SuspendLayout()
        Me.pnlName01.SuspendLayout()
        Me.pnlNum06.SuspendLayout()
        Me.pnlName06.SuspendLayout()
        Me.pnlNum02.SuspendLayout()
        Me.pnlName02.SuspendLayout()
        Me.pnlNum07.SuspendLayout()
        Me.pnlName07.SuspendLayout()
        Me.pnlNum03.SuspendLayout()
        Me.pnlName03.SuspendLayout()
        Me.pnlNum08.SuspendLayout()
        Me.pnlName08.SuspendLayout()
        Me.pnlNum04.SuspendLayout()
        Me.pnlName04.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlTop
        '
        Me.pnlTop.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlTop.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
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
        Me.pnlTop.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.pnlTop.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlTop.Style.GradientAngle = 90
        Me.pnlTop.TabIndex = 20
        '
        'btnclose
        '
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
        '
        'lblTime
        '
        Me.lblTime.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTime.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblTime.Font = New System.Drawing.Font("맑은 고딕", 15.0!, System.Drawing.FontStyle.Bold)
        Me.lblTime.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblTime.Location = New System.Drawing.Point(1742, 78)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(150, 27)
        Me.lblTime.TabIndex = 8
        Me.lblTime.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'lblDate
        '
        Me.lblDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDate.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDate.Font = New System.Drawing.Font("맑은 고딕", 15.0!, System.Drawing.FontStyle.Bold)
        Me.lblDate.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblDate.Location = New System.Drawing.Point(1740, 50)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(152, 27)
        Me.lblDate.TabIndex = 9
        Me.lblDate.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'lblHpName
        '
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
        '
        'pnlBottom
        '
        Me.pnlBottom.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlBottom.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.pnlBottom.Controls.Add(Me.txtInfo)
        Me.pnlBottom.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlBottom.Location = New System.Drawing.Point(0, 924)
        Me.pnlBottom.Name = "pnlBottom"
        Me.pnlBottom.Size = New System.Drawing.Size(1904, 117)
        Me.pnlBottom.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlBottom.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.pnlBottom.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.pnlBottom.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlBottom.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlBottom.Style.GradientAngle = 90
        Me.pnlBottom.TabIndex = 27
        '
        'txtInfo
        '
        Me.txtInfo.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtInfo.Font = New System.Drawing.Font("굴림", 50.0!)
        Me.txtInfo.ForeColor = System.Drawing.Color.White
        Me.txtInfo.Location = New System.Drawing.Point(12, 0)
        Me.txtInfo.Name = "txtInfo"
        Me.txtInfo.Size = New System.Drawing.Size(394, 120)
        Me.txtInfo.TabIndex = 0
        Me.txtInfo.Text = "안녕하세요"
        '
        'pnlBack
        '
        Me.pnlBack.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlBack.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.pnlBack.Controls.Add(Me.TableLayoutPanel1)
        Me.pnlBack.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlBack.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBack.Location = New System.Drawing.Point(0, 118)
        Me.pnlBack.Name = "pnlBack"
        Me.pnlBack.Size = New System.Drawing.Size(1904, 806)
        Me.pnlBack.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlBack.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pnlBack.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pnlBack.Style.BorderColor.Color = System.Drawing.Color.Transparent
        Me.pnlBack.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlBack.Style.GradientAngle = 90
        Me.pnlBack.TabIndex = 32
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.pnlName10, 3, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.pnlNum10, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.pnlName05, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.pnlNum05, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.pnlName09, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.pnlNum09, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.pnlNum01, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.pnlName01, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.pnlNum06, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.pnlName06, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.pnlNum02, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.pnlName02, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.pnlNum07, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.pnlName07, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.pnlNum03, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.pnlName03, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.pnlNum08, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.pnlName08, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.pnlNum04, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.pnlName04, 1, 3)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 5
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1904, 806)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'pnlName10
        '
        Me.pnlName10.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlName10.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.pnlName10.Controls.Add(Me.lblName10)
        Me.pnlName10.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlName10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlName10.Location = New System.Drawing.Point(1144, 647)
        Me.pnlName10.Name = "pnlName10"
        Me.pnlName10.Size = New System.Drawing.Size(757, 156)
        Me.pnlName10.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlName10.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pnlName10.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pnlName10.Style.BorderColor.Color = System.Drawing.Color.Transparent
        Me.pnlName10.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlName10.Style.GradientAngle = 90
        Me.pnlName10.TabIndex = 157
        '
        'lblName10
        '
        Me.lblName10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblName10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblName10.Font = New System.Drawing.Font("맑은 고딕", 99.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblName10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblName10.Location = New System.Drawing.Point(0, 0)
        Me.lblName10.Name = "lblName10"
        Me.lblName10.Size = New System.Drawing.Size(757, 156)
        Me.lblName10.TabIndex = 6
        Me.lblName10.Text = "홍길동"
        Me.lblName10.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlNum10
        '
        Me.pnlNum10.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlNum10.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.pnlNum10.Controls.Add(Me.lblNum10)
        Me.pnlNum10.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlNum10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlNum10.Location = New System.Drawing.Point(954, 647)
        Me.pnlNum10.Name = "pnlNum10"
        Me.pnlNum10.Size = New System.Drawing.Size(184, 156)
        Me.pnlNum10.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlNum10.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pnlNum10.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pnlNum10.Style.BorderColor.Color = System.Drawing.Color.Transparent
        Me.pnlNum10.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlNum10.Style.GradientAngle = 90
        Me.pnlNum10.TabIndex = 153
        '
        'lblNum10
        '
        Me.lblNum10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblNum10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNum10.Font = New System.Drawing.Font("맑은 고딕", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblNum10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblNum10.Location = New System.Drawing.Point(0, 0)
        Me.lblNum10.Name = "lblNum10"
        Me.lblNum10.Size = New System.Drawing.Size(184, 156)
        Me.lblNum10.TabIndex = 5
        Me.lblNum10.Text = "10"
        Me.lblNum10.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlName05
        '
        Me.pnlName05.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlName05.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.pnlName05.Controls.Add(Me.lblName05)
        Me.pnlName05.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlName05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlName05.Location = New System.Drawing.Point(193, 647)
        Me.pnlName05.Name = "pnlName05"
        Me.pnlName05.Size = New System.Drawing.Size(755, 156)
        Me.pnlName05.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlName05.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pnlName05.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pnlName05.Style.BorderColor.Color = System.Drawing.Color.Transparent
        Me.pnlName05.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlName05.Style.GradientAngle = 90
        Me.pnlName05.TabIndex = 145
        '
        'lblName05
        '
        Me.lblName05.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblName05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblName05.Font = New System.Drawing.Font("맑은 고딕", 99.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblName05.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblName05.Location = New System.Drawing.Point(0, 0)
        Me.lblName05.Name = "lblName05"
        Me.lblName05.Size = New System.Drawing.Size(755, 156)
        Me.lblName05.TabIndex = 7
        Me.lblName05.Text = "홍길동"
        Me.lblName05.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlNum05
        '
        Me.pnlNum05.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlNum05.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.pnlNum05.Controls.Add(Me.lblNum05)
        Me.pnlNum05.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlNum05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlNum05.Location = New System.Drawing.Point(3, 647)
        Me.pnlNum05.Name = "pnlNum05"
        Me.pnlNum05.Size = New System.Drawing.Size(184, 156)
        Me.pnlNum05.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlNum05.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pnlNum05.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pnlNum05.Style.BorderColor.Color = System.Drawing.Color.Transparent
        Me.pnlNum05.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlNum05.Style.GradientAngle = 90
        Me.pnlNum05.TabIndex = 141
        '
        'lblNum05
        '
        Me.lblNum05.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblNum05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNum05.Font = New System.Drawing.Font("맑은 고딕", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblNum05.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblNum05.Location = New System.Drawing.Point(0, 0)
        Me.lblNum05.Name = "lblNum05"
        Me.lblNum05.Size = New System.Drawing.Size(184, 156)
        Me.lblNum05.TabIndex = 6
        Me.lblNum05.Text = "05"
        Me.lblNum05.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlName09
        '
        Me.pnlName09.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlName09.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.pnlName09.Controls.Add(Me.lblName09)
        Me.pnlName09.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlName09.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlName09.Location = New System.Drawing.Point(1144, 486)
        Me.pnlName09.Name = "pnlName09"
        Me.pnlName09.Size = New System.Drawing.Size(757, 155)
        Me.pnlName09.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlName09.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.pnlName09.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.pnlName09.Style.BorderColor.Color = System.Drawing.Color.Transparent
        Me.pnlName09.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlName09.Style.GradientAngle = 90
        Me.pnlName09.TabIndex = 133
        '
        'lblName09
        '
        Me.lblName09.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblName09.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblName09.Font = New System.Drawing.Font("맑은 고딕", 99.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblName09.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblName09.Location = New System.Drawing.Point(0, 0)
        Me.lblName09.Name = "lblName09"
        Me.lblName09.Size = New System.Drawing.Size(757, 155)
        Me.lblName09.TabIndex = 6
        Me.lblName09.Text = "홍길동"
        Me.lblName09.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlNum09
        '
        Me.pnlNum09.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlNum09.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.pnlNum09.Controls.Add(Me.lblNum09)
        Me.pnlNum09.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlNum09.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlNum09.Location = New System.Drawing.Point(954, 486)
        Me.pnlNum09.Name = "pnlNum09"
        Me.pnlNum09.Size = New System.Drawing.Size(184, 155)
        Me.pnlNum09.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlNum09.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.pnlNum09.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.pnlNum09.Style.BorderColor.Color = System.Drawing.Color.Transparent
        Me.pnlNum09.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlNum09.Style.GradientAngle = 90
        Me.pnlNum09.TabIndex = 129
        '
        'lblNum09
        '
        Me.lblNum09.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblNum09.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNum09.Font = New System.Drawing.Font("맑은 고딕", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblNum09.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblNum09.Location = New System.Drawing.Point(0, 0)
        Me.lblNum09.Name = "lblNum09"
        Me.lblNum09.Size = New System.Drawing.Size(184, 155)
        Me.lblNum09.TabIndex = 5
        Me.lblNum09.Text = "09"
        Me.lblNum09.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlNum01
        '
        Me.pnlNum01.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlNum01.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.pnlNum01.Controls.Add(Me.lblNum01)
        Me.pnlNum01.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlNum01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlNum01.Location = New System.Drawing.Point(3, 3)
        Me.pnlNum01.Name = "pnlNum01"
        Me.pnlNum01.Size = New System.Drawing.Size(184, 155)
        Me.pnlNum01.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlNum01.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pnlNum01.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pnlNum01.Style.BorderColor.Color = System.Drawing.Color.Transparent
        Me.pnlNum01.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlNum01.Style.GradientAngle = 90
        Me.pnlNum01.TabIndex = 49
        '
        'lblNum01
        '
        Me.lblNum01.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblNum01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNum01.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 80.24999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblNum01.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblNum01.Location = New System.Drawing.Point(0, 0)
        Me.lblNum01.Name = "lblNum01"
        Me.lblNum01.Size = New System.Drawing.Size(184, 155)
        Me.lblNum01.TabIndex = 4
        Me.lblNum01.Text = "01"
        Me.lblNum01.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlName01
        '
        Me.pnlName01.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlName01.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.pnlName01.Controls.Add(Me.lblName01)
        Me.pnlName01.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlName01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlName01.Location = New System.Drawing.Point(193, 3)
        Me.pnlName01.Name = "pnlName01"
        Me.pnlName01.Size = New System.Drawing.Size(755, 155)
        Me.pnlName01.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlName01.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pnlName01.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pnlName01.Style.BorderColor.Color = System.Drawing.Color.Transparent
        Me.pnlName01.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlName01.Style.GradientAngle = 90
        Me.pnlName01.TabIndex = 53
        '
        'lblName01
        '
        Me.lblName01.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblName01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblName01.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 99.74999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblName01.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblName01.Location = New System.Drawing.Point(0, 0)
        Me.lblName01.Name = "lblName01"
        Me.lblName01.Size = New System.Drawing.Size(755, 155)
        Me.lblName01.TabIndex = 5
        Me.lblName01.Text = "홍길동"
        Me.lblName01.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlNum06
        '
        Me.pnlNum06.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlNum06.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.pnlNum06.Controls.Add(Me.lblNum06)
        Me.pnlNum06.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlNum06.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlNum06.Location = New System.Drawing.Point(954, 3)
        Me.pnlNum06.Name = "pnlNum06"
        Me.pnlNum06.Size = New System.Drawing.Size(184, 155)
        Me.pnlNum06.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlNum06.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pnlNum06.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pnlNum06.Style.BorderColor.Color = System.Drawing.Color.Transparent
        Me.pnlNum06.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlNum06.Style.GradientAngle = 90
        Me.pnlNum06.TabIndex = 61
        '
        'lblNum06
        '
        Me.lblNum06.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblNum06.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNum06.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 80.24999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblNum06.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblNum06.Location = New System.Drawing.Point(0, 0)
        Me.lblNum06.Name = "lblNum06"
        Me.lblNum06.Size = New System.Drawing.Size(184, 155)
        Me.lblNum06.TabIndex = 5
        Me.lblNum06.Text = "06"
        Me.lblNum06.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlName06
        '
        Me.pnlName06.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlName06.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.pnlName06.Controls.Add(Me.lblName06)
        Me.pnlName06.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlName06.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlName06.Location = New System.Drawing.Point(1144, 3)
        Me.pnlName06.Name = "pnlName06"
        Me.pnlName06.Size = New System.Drawing.Size(757, 155)
        Me.pnlName06.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlName06.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pnlName06.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pnlName06.Style.BorderColor.Color = System.Drawing.Color.Transparent
        Me.pnlName06.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlName06.Style.GradientAngle = 90
        Me.pnlName06.TabIndex = 65
        '
        'lblName06
        '
        Me.lblName06.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblName06.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblName06.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 99.74999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblName06.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblName06.Location = New System.Drawing.Point(0, 0)
        Me.lblName06.Name = "lblName06"
        Me.lblName06.Size = New System.Drawing.Size(757, 155)
        Me.lblName06.TabIndex = 6
        Me.lblName06.Text = "홍길동"
        Me.lblName06.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlNum02
        '
        Me.pnlNum02.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlNum02.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.pnlNum02.Controls.Add(Me.lblNum02)
        Me.pnlNum02.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlNum02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlNum02.Location = New System.Drawing.Point(3, 164)
        Me.pnlNum02.Name = "pnlNum02"
        Me.pnlNum02.Size = New System.Drawing.Size(184, 155)
        Me.pnlNum02.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlNum02.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.pnlNum02.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.pnlNum02.Style.BorderColor.Color = System.Drawing.Color.Transparent
        Me.pnlNum02.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlNum02.Style.GradientAngle = 90
        Me.pnlNum02.TabIndex = 73
        '
        'lblNum02
        '
        Me.lblNum02.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblNum02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNum02.Font = New System.Drawing.Font("맑은 고딕", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblNum02.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblNum02.Location = New System.Drawing.Point(0, 0)
        Me.lblNum02.Name = "lblNum02"
        Me.lblNum02.Size = New System.Drawing.Size(184, 155)
        Me.lblNum02.TabIndex = 5
        Me.lblNum02.Text = "02"
        Me.lblNum02.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlName02
        '
        Me.pnlName02.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlName02.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.pnlName02.Controls.Add(Me.lblName02)
        Me.pnlName02.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlName02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlName02.Location = New System.Drawing.Point(193, 164)
        Me.pnlName02.Name = "pnlName02"
        Me.pnlName02.Size = New System.Drawing.Size(755, 155)
        Me.pnlName02.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlName02.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.pnlName02.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.pnlName02.Style.BorderColor.Color = System.Drawing.Color.Transparent
        Me.pnlName02.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlName02.Style.GradientAngle = 90
        Me.pnlName02.TabIndex = 77
        '
        'lblName02
        '
        Me.lblName02.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblName02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblName02.Font = New System.Drawing.Font("맑은 고딕", 99.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblName02.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblName02.Location = New System.Drawing.Point(0, 0)
        Me.lblName02.Name = "lblName02"
        Me.lblName02.Size = New System.Drawing.Size(755, 155)
        Me.lblName02.TabIndex = 6
        Me.lblName02.Text = "홍길동"
        Me.lblName02.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlNum07
        '
        Me.pnlNum07.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlNum07.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.pnlNum07.Controls.Add(Me.lblNum07)
        Me.pnlNum07.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlNum07.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlNum07.Location = New System.Drawing.Point(954, 164)
        Me.pnlNum07.Name = "pnlNum07"
        Me.pnlNum07.Size = New System.Drawing.Size(184, 155)
        Me.pnlNum07.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlNum07.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.pnlNum07.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.pnlNum07.Style.BorderColor.Color = System.Drawing.Color.Transparent
        Me.pnlNum07.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlNum07.Style.GradientAngle = 90
        Me.pnlNum07.TabIndex = 85
        '
        'lblNum07
        '
        Me.lblNum07.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblNum07.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNum07.Font = New System.Drawing.Font("맑은 고딕", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblNum07.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblNum07.Location = New System.Drawing.Point(0, 0)
        Me.lblNum07.Name = "lblNum07"
        Me.lblNum07.Size = New System.Drawing.Size(184, 155)
        Me.lblNum07.TabIndex = 5
        Me.lblNum07.Text = "07"
        Me.lblNum07.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlName07
        '
        Me.pnlName07.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlName07.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.pnlName07.Controls.Add(Me.lblName07)
        Me.pnlName07.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlName07.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlName07.Location = New System.Drawing.Point(1144, 164)
        Me.pnlName07.Name = "pnlName07"
        Me.pnlName07.Size = New System.Drawing.Size(757, 155)
        Me.pnlName07.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlName07.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.pnlName07.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.pnlName07.Style.BorderColor.Color = System.Drawing.Color.Transparent
        Me.pnlName07.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlName07.Style.GradientAngle = 90
        Me.pnlName07.TabIndex = 89
        '
        'lblName07
        '
        Me.lblName07.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblName07.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblName07.Font = New System.Drawing.Font("맑은 고딕", 99.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblName07.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblName07.Location = New System.Drawing.Point(0, 0)
        Me.lblName07.Name = "lblName07"
        Me.lblName07.Size = New System.Drawing.Size(757, 155)
        Me.lblName07.TabIndex = 6
        Me.lblName07.Text = "홍길동"
        Me.lblName07.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlNum03
        '
        Me.pnlNum03.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlNum03.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.pnlNum03.Controls.Add(Me.lblNum03)
        Me.pnlNum03.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlNum03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlNum03.Location = New System.Drawing.Point(3, 325)
        Me.pnlNum03.Name = "pnlNum03"
        Me.pnlNum03.Size = New System.Drawing.Size(184, 155)
        Me.pnlNum03.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlNum03.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pnlNum03.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pnlNum03.Style.BorderColor.Color = System.Drawing.Color.Transparent
        Me.pnlNum03.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlNum03.Style.GradientAngle = 90
        Me.pnlNum03.TabIndex = 97
        '
        'lblNum03
        '
        Me.lblNum03.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblNum03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNum03.Font = New System.Drawing.Font("맑은 고딕", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblNum03.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblNum03.Location = New System.Drawing.Point(0, 0)
        Me.lblNum03.Name = "lblNum03"
        Me.lblNum03.Size = New System.Drawing.Size(184, 155)
        Me.lblNum03.TabIndex = 6
        Me.lblNum03.Text = "03"
        Me.lblNum03.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlName03
        '
        Me.pnlName03.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlName03.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.pnlName03.Controls.Add(Me.lblName03)
        Me.pnlName03.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlName03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlName03.Location = New System.Drawing.Point(193, 325)
        Me.pnlName03.Name = "pnlName03"
        Me.pnlName03.Size = New System.Drawing.Size(755, 155)
        Me.pnlName03.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlName03.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pnlName03.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pnlName03.Style.BorderColor.Color = System.Drawing.Color.Transparent
        Me.pnlName03.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlName03.Style.GradientAngle = 90
        Me.pnlName03.TabIndex = 101
        '
        'lblName03
        '
        Me.lblName03.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblName03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblName03.Font = New System.Drawing.Font("맑은 고딕", 99.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblName03.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblName03.Location = New System.Drawing.Point(0, 0)
        Me.lblName03.Name = "lblName03"
        Me.lblName03.Size = New System.Drawing.Size(755, 155)
        Me.lblName03.TabIndex = 7
        Me.lblName03.Text = "홍길동"
        Me.lblName03.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlNum08
        '
        Me.pnlNum08.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlNum08.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.pnlNum08.Controls.Add(Me.lblNum08)
        Me.pnlNum08.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlNum08.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlNum08.Location = New System.Drawing.Point(954, 325)
        Me.pnlNum08.Name = "pnlNum08"
        Me.pnlNum08.Size = New System.Drawing.Size(184, 155)
        Me.pnlNum08.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlNum08.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pnlNum08.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pnlNum08.Style.BorderColor.Color = System.Drawing.Color.Transparent
        Me.pnlNum08.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlNum08.Style.GradientAngle = 90
        Me.pnlNum08.TabIndex = 109
        '
        'lblNum08
        '
        Me.lblNum08.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblNum08.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNum08.Font = New System.Drawing.Font("맑은 고딕", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblNum08.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblNum08.Location = New System.Drawing.Point(0, 0)
        Me.lblNum08.Name = "lblNum08"
        Me.lblNum08.Size = New System.Drawing.Size(184, 155)
        Me.lblNum08.TabIndex = 5
        Me.lblNum08.Text = "08"
        Me.lblNum08.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlName08
        '
        Me.pnlName08.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlName08.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.pnlName08.Controls.Add(Me.lblName08)
        Me.pnlName08.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlName08.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlName08.Location = New System.Drawing.Point(1144, 325)
        Me.pnlName08.Name = "pnlName08"
        Me.pnlName08.Size = New System.Drawing.Size(757, 155)
        Me.pnlName08.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlName08.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pnlName08.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pnlName08.Style.BorderColor.Color = System.Drawing.Color.Transparent
        Me.pnlName08.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlName08.Style.GradientAngle = 90
        Me.pnlName08.TabIndex = 113
        '
        'lblName08
        '
        Me.lblName08.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblName08.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblName08.Font = New System.Drawing.Font("맑은 고딕", 99.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblName08.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblName08.Location = New System.Drawing.Point(0, 0)
        Me.lblName08.Name = "lblName08"
        Me.lblName08.Size = New System.Drawing.Size(757, 155)
        Me.lblName08.TabIndex = 6
        Me.lblName08.Text = "홍길동"
        Me.lblName08.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlNum04
        '
        Me.pnlNum04.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlNum04.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.pnlNum04.Controls.Add(Me.lblNum04)
        Me.pnlNum04.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlNum04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlNum04.Location = New System.Drawing.Point(3, 486)
        Me.pnlNum04.Name = "pnlNum04"
        Me.pnlNum04.Size = New System.Drawing.Size(184, 155)
        Me.pnlNum04.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlNum04.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.pnlNum04.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.pnlNum04.Style.BorderColor.Color = System.Drawing.Color.Transparent
        Me.pnlNum04.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlNum04.Style.GradientAngle = 90
        Me.pnlNum04.TabIndex = 121
        '
        'lblNum04
        '
        Me.lblNum04.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblNum04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNum04.Font = New System.Drawing.Font("맑은 고딕", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblNum04.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblNum04.Location = New System.Drawing.Point(0, 0)
        Me.lblNum04.Name = "lblNum04"
        Me.lblNum04.Size = New System.Drawing.Size(184, 155)
        Me.lblNum04.TabIndex = 6
        Me.lblNum04.Text = "04"
        Me.lblNum04.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlName04
        '
        Me.pnlName04.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlName04.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.pnlName04.Controls.Add(Me.lblName04)
        Me.pnlName04.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlName04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlName04.Location = New System.Drawing.Point(193, 486)
        Me.pnlName04.Name = "pnlName04"
        Me.pnlName04.Size = New System.Drawing.Size(755, 155)
        Me.pnlName04.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlName04.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.pnlName04.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.pnlName04.Style.BorderColor.Color = System.Drawing.Color.Transparent
        Me.pnlName04.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlName04.Style.GradientAngle = 90
        Me.pnlName04.TabIndex = 125
        '
        'lblName04
        '
        Me.lblName04.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblName04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblName04.Font = New System.Drawing.Font("맑은 고딕", 99.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblName04.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblName04.Location = New System.Drawing.Point(0, 0)
        Me.lblName04.Name = "lblName04"
        Me.lblName04.Size = New System.Drawing.Size(755, 155)
        Me.lblName04.TabIndex = 7
        Me.lblName04.Text = "홍길동"
        Me.lblName04.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1
        Me.Timer1.Tag = "시계"
        '
        'Timer2
        '
        Me.Timer2.Interval = 5000
        Me.Timer2.Tag = "로테이션"
        '
        'frmJDPGallevel10
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1904, 1041)
        Me.Controls.Add(Me.pnlBack)
        Me.Controls.Add(Me.pnlBottom)
        Me.Controls.Add(Me.pnlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmJDPGallevel10"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "frmJDPGumsa01"
        Me.TopMost = True
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.pnlTop.ResumeLayout(False)
        Me.pnlBottom.ResumeLayout(False)
        Me.pnlBack.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.pnlName10.ResumeLayout(False)
        Me.pnlNum10.ResumeLayout(False)
        Me.pnlName05.ResumeLayout(False)
        Me.pnlNum05.ResumeLayout(False)
        Me.pnlName09.ResumeLayout(False)
        Me.pnlNum09.ResumeLayout(False)
        Me.pnlNum01.ResumeLayout(False)
        Me.pnlName01.ResumeLayout(False)
        Me.pnlNum06.ResumeLayout(False)
        Me.pnlName06.ResumeLayout(False)
        Me.pnlNum02.ResumeLayout(False)
        Me.pnlName02.ResumeLayout(False)
        Me.pnlNum07.ResumeLayout(False)
        Me.pnlName07.ResumeLayout(False)
        Me.pnlNum03.ResumeLayout(False)
        Me.pnlName03.ResumeLayout(False)
        Me.pnlNum08.ResumeLayout(False)
        Me.pnlName08.ResumeLayout(False)
        Me.pnlNum04.ResumeLayout(False)
        Me.pnlName04.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pnlTop As DevComponents.DotNetBar.PanelEx
    Friend WithEvents btnclose As Button
    Friend WithEvents lblTime As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblDate As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblHpName As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlBottom As DevComponents.DotNetBar.PanelEx
    Friend WithEvents txtInfo As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlBack As DevComponents.DotNetBar.PanelEx
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents pnlName10 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents pnlNum10 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents pnlName05 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents pnlNum05 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents pnlName09 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents pnlNum09 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents pnlNum01 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents pnlName01 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents pnlNum06 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents pnlName06 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents pnlNum02 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents pnlName02 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents pnlNum07 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents pnlName07 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents pnlNum03 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents pnlName03 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents pnlNum08 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents pnlName08 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents pnlNum04 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents pnlName04 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lblName10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblNum10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblName05 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblNum05 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblName09 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblNum09 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblNum01 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblName01 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblNum06 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblName06 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblNum02 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblName02 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblNum07 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblName07 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblNum03 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblName03 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblNum08 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblName08 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblNum04 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblName04 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Timer1 As Timer
    Friend WithEvents Timer2 As Timer
End Class
