<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmJDPSuSul02
    Inherits System.Windows.Forms.Form

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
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

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmJDPSuSul02))
        Me.pnlTop = New DevComponents.DotNetBar.PanelEx()
        Me.btnclose = New System.Windows.Forms.Button()
        Me.lblTime = New DevComponents.DotNetBar.LabelX()
        Me.lblDate = New DevComponents.DotNetBar.LabelX()
        Me.lblHpName = New DevComponents.DotNetBar.LabelX()
        Me.pnlBottom = New DevComponents.DotNetBar.PanelEx()
        Me.txtInfo = New DevComponents.DotNetBar.LabelX()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.PanelEx32 = New DevComponents.DotNetBar.PanelEx()
        Me.lblProgress07 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx29 = New DevComponents.DotNetBar.PanelEx()
        Me.lblJinName07 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx27 = New DevComponents.DotNetBar.PanelEx()
        Me.lblPname07 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx21 = New DevComponents.DotNetBar.PanelEx()
        Me.lblSexAge07 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx5 = New DevComponents.DotNetBar.PanelEx()
        Me.lblJinName03 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx2 = New DevComponents.DotNetBar.PanelEx()
        Me.lblJinName05 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx7 = New DevComponents.DotNetBar.PanelEx()
        Me.lblPname01 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx9 = New DevComponents.DotNetBar.PanelEx()
        Me.lblPname03 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx11 = New DevComponents.DotNetBar.PanelEx()
        Me.lblPname05 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx13 = New DevComponents.DotNetBar.PanelEx()
        Me.lblSexAge01 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx14 = New DevComponents.DotNetBar.PanelEx()
        Me.lblSexAge03 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx17 = New DevComponents.DotNetBar.PanelEx()
        Me.lblSexAge05 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx20 = New DevComponents.DotNetBar.PanelEx()
        Me.lblProgress01 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx22 = New DevComponents.DotNetBar.PanelEx()
        Me.lblProgress03 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx24 = New DevComponents.DotNetBar.PanelEx()
        Me.lblProgress05 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx3 = New DevComponents.DotNetBar.PanelEx()
        Me.lblJinName01 = New DevComponents.DotNetBar.LabelX()
        Me.pnlJintitle = New DevComponents.DotNetBar.PanelEx()
        Me.lblJintitle = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx4 = New DevComponents.DotNetBar.PanelEx()
        Me.lblJinName02 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx6 = New DevComponents.DotNetBar.PanelEx()
        Me.lblJinName04 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx28 = New DevComponents.DotNetBar.PanelEx()
        Me.lblJinName06 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx8 = New DevComponents.DotNetBar.PanelEx()
        Me.lblpNameTitle = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx10 = New DevComponents.DotNetBar.PanelEx()
        Me.lblPname02 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx12 = New DevComponents.DotNetBar.PanelEx()
        Me.lblPname04 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx26 = New DevComponents.DotNetBar.PanelEx()
        Me.lblPname06 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx15 = New DevComponents.DotNetBar.PanelEx()
        Me.lblsexageTitle = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx16 = New DevComponents.DotNetBar.PanelEx()
        Me.lblSexAge02 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx18 = New DevComponents.DotNetBar.PanelEx()
        Me.lblSexAge04 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx30 = New DevComponents.DotNetBar.PanelEx()
        Me.lblSexAge06 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx19 = New DevComponents.DotNetBar.PanelEx()
        Me.lblProgressTitle = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx23 = New DevComponents.DotNetBar.PanelEx()
        Me.lblProgress02 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx25 = New DevComponents.DotNetBar.PanelEx()
        Me.lblProgress04 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx31 = New DevComponents.DotNetBar.PanelEx()
        Me.lblProgress06 = New DevComponents.DotNetBar.LabelX()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.pnlBack = New DevComponents.DotNetBar.PanelEx()
        Me.pnlTop.SuspendLayout()
        Me.pnlBottom.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.PanelEx32.SuspendLayout()
        Me.PanelEx29.SuspendLayout()
        Me.PanelEx27.SuspendLayout()
        Me.PanelEx21.SuspendLayout()
        Me.PanelEx5.SuspendLayout()
        Me.PanelEx2.SuspendLayout()
        Me.PanelEx7.SuspendLayout()
        Me.PanelEx9.SuspendLayout()
        Me.PanelEx11.SuspendLayout()
        Me.PanelEx13.SuspendLayout()
        Me.PanelEx14.SuspendLayout()
        Me.PanelEx17.SuspendLayout()
        Me.PanelEx20.SuspendLayout()
        Me.PanelEx22.SuspendLayout()
        Me.PanelEx24.SuspendLayout()
        Me.PanelEx3.SuspendLayout()
        Me.pnlJintitle.SuspendLayout()
        Me.PanelEx4.SuspendLayout()
        Me.PanelEx6.SuspendLayout()
        Me.PanelEx28.SuspendLayout()
        Me.PanelEx8.SuspendLayout()
        Me.PanelEx10.SuspendLayout()
        Me.PanelEx12.SuspendLayout()
        Me.PanelEx26.SuspendLayout()
        Me.PanelEx15.SuspendLayout()
        Me.PanelEx16.SuspendLayout()
        Me.PanelEx18.SuspendLayout()
        Me.PanelEx30.SuspendLayout()
        Me.PanelEx19.SuspendLayout()
        Me.PanelEx23.SuspendLayout()
        Me.PanelEx25.SuspendLayout()
        Me.PanelEx31.SuspendLayout()
        Me.pnlBack.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlTop
        '
        Me.pnlTop.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlTop.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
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
        Me.pnlTop.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.pnlTop.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.pnlTop.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlTop.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlTop.Style.GradientAngle = 90
        Me.pnlTop.TabIndex = 12
        '
        'btnclose
        '
        Me.btnclose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnclose.BackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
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
        '
        '
        '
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
        '
        '
        '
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
        Me.lblHpName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.lblHpName.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblHpName.Font = New System.Drawing.Font("Microsoft Sans Serif", 50.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblHpName.FontBold = True
        Me.lblHpName.ForeColor = System.Drawing.Color.White
        Me.lblHpName.Location = New System.Drawing.Point(12, 0)
        Me.lblHpName.Name = "lblHpName"
        Me.lblHpName.Size = New System.Drawing.Size(1039, 115)
        Me.lblHpName.TabIndex = 2
        Me.lblHpName.Text = "수술실 진행상황"
        '
        'pnlBottom
        '
        Me.pnlBottom.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlBottom.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.pnlBottom.Controls.Add(Me.txtInfo)
        Me.pnlBottom.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlBottom.Location = New System.Drawing.Point(0, 924)
        Me.pnlBottom.Name = "pnlBottom"
        Me.pnlBottom.Size = New System.Drawing.Size(1904, 117)
        Me.pnlBottom.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlBottom.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.pnlBottom.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.pnlBottom.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlBottom.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlBottom.Style.GradientAngle = 90
        Me.pnlBottom.TabIndex = 19
        '
        'txtInfo
        '
        '
        '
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
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 23.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 27.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx32, 3, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx29, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx27, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx21, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx5, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx2, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx7, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx9, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx11, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx13, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx14, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx17, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx20, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx22, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx24, 3, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx3, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.pnlJintitle, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx4, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx6, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx28, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx8, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx10, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx12, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx26, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx15, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx16, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx18, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx30, 2, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx19, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx23, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx25, 3, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx31, 3, 6)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 8
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1904, 806)
        Me.TableLayoutPanel1.TabIndex = 39
        '
        'PanelEx32
        '
        Me.PanelEx32.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx32.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.PanelEx32.Controls.Add(Me.lblProgress07)
        Me.PanelEx32.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx32.Location = New System.Drawing.Point(1239, 703)
        Me.PanelEx32.Name = "PanelEx32"
        Me.PanelEx32.Size = New System.Drawing.Size(662, 100)
        Me.PanelEx32.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx32.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.PanelEx32.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.PanelEx32.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx32.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx32.Style.GradientAngle = 90
        Me.PanelEx32.TabIndex = 384
        '
        'lblProgress07
        '
        '
        '
        '
        Me.lblProgress07.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblProgress07.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProgress07.Font = New System.Drawing.Font("Microsoft Sans Serif", 69.74999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblProgress07.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblProgress07.Location = New System.Drawing.Point(0, 0)
        Me.lblProgress07.Name = "lblProgress07"
        Me.lblProgress07.Size = New System.Drawing.Size(662, 100)
        Me.lblProgress07.TabIndex = 2
        Me.lblProgress07.Text = "수술대기중"
        Me.lblProgress07.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx29
        '
        Me.PanelEx29.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx29.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.PanelEx29.Controls.Add(Me.lblJinName07)
        Me.PanelEx29.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx29.Location = New System.Drawing.Point(3, 703)
        Me.PanelEx29.Name = "PanelEx29"
        Me.PanelEx29.Size = New System.Drawing.Size(431, 100)
        Me.PanelEx29.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx29.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx29.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx29.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx29.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx29.Style.GradientAngle = 90
        Me.PanelEx29.TabIndex = 368
        '
        'lblJinName07
        '
        '
        '
        '
        Me.lblJinName07.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblJinName07.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblJinName07.Font = New System.Drawing.Font("Microsoft Sans Serif", 69.74999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblJinName07.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblJinName07.Location = New System.Drawing.Point(0, 0)
        Me.lblJinName07.Name = "lblJinName07"
        Me.lblJinName07.Size = New System.Drawing.Size(431, 100)
        Me.lblJinName07.TabIndex = 2
        Me.lblJinName07.Text = "LabelX6"
        Me.lblJinName07.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx27
        '
        Me.PanelEx27.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx27.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.PanelEx27.Controls.Add(Me.lblPname07)
        Me.PanelEx27.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx27.Location = New System.Drawing.Point(440, 703)
        Me.PanelEx27.Name = "PanelEx27"
        Me.PanelEx27.Size = New System.Drawing.Size(508, 100)
        Me.PanelEx27.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx27.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.PanelEx27.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.PanelEx27.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx27.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx27.Style.GradientAngle = 90
        Me.PanelEx27.TabIndex = 276
        '
        'lblPname07
        '
        '
        '
        '
        Me.lblPname07.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblPname07.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPname07.Font = New System.Drawing.Font("Microsoft Sans Serif", 69.74999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblPname07.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblPname07.Location = New System.Drawing.Point(0, 0)
        Me.lblPname07.Name = "lblPname07"
        Me.lblPname07.Size = New System.Drawing.Size(508, 100)
        Me.lblPname07.TabIndex = 2
        Me.lblPname07.Text = "홍길동"
        Me.lblPname07.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx21
        '
        Me.PanelEx21.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx21.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.PanelEx21.Controls.Add(Me.lblSexAge07)
        Me.PanelEx21.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx21.Location = New System.Drawing.Point(954, 703)
        Me.PanelEx21.Name = "PanelEx21"
        Me.PanelEx21.Size = New System.Drawing.Size(279, 100)
        Me.PanelEx21.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx21.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx21.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx21.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx21.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx21.Style.GradientAngle = 90
        Me.PanelEx21.TabIndex = 252
        '
        'lblSexAge07
        '
        '
        '
        '
        Me.lblSexAge07.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblSexAge07.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSexAge07.Font = New System.Drawing.Font("Microsoft Sans Serif", 65.24999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblSexAge07.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblSexAge07.Location = New System.Drawing.Point(0, 0)
        Me.lblSexAge07.Name = "lblSexAge07"
        Me.lblSexAge07.Size = New System.Drawing.Size(279, 100)
        Me.lblSexAge07.TabIndex = 2
        Me.lblSexAge07.Text = "남/47"
        Me.lblSexAge07.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx5
        '
        Me.PanelEx5.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx5.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.PanelEx5.Controls.Add(Me.lblJinName03)
        Me.PanelEx5.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx5.Location = New System.Drawing.Point(3, 303)
        Me.PanelEx5.Name = "PanelEx5"
        Me.PanelEx5.Size = New System.Drawing.Size(431, 94)
        Me.PanelEx5.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx5.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx5.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx5.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx5.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx5.Style.GradientAngle = 90
        Me.PanelEx5.TabIndex = 188
        '
        'lblJinName03
        '
        '
        '
        '
        Me.lblJinName03.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblJinName03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblJinName03.Font = New System.Drawing.Font("Microsoft Sans Serif", 69.74999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblJinName03.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblJinName03.Location = New System.Drawing.Point(0, 0)
        Me.lblJinName03.Name = "lblJinName03"
        Me.lblJinName03.Size = New System.Drawing.Size(431, 94)
        Me.lblJinName03.TabIndex = 2
        Me.lblJinName03.Text = "LabelX6"
        Me.lblJinName03.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx2
        '
        Me.PanelEx2.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.PanelEx2.Controls.Add(Me.lblJinName05)
        Me.PanelEx2.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx2.Location = New System.Drawing.Point(3, 503)
        Me.PanelEx2.Name = "PanelEx2"
        Me.PanelEx2.Size = New System.Drawing.Size(431, 94)
        Me.PanelEx2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx2.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx2.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx2.Style.GradientAngle = 90
        Me.PanelEx2.TabIndex = 180
        '
        'lblJinName05
        '
        '
        '
        '
        Me.lblJinName05.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblJinName05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblJinName05.Font = New System.Drawing.Font("Microsoft Sans Serif", 69.74999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblJinName05.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblJinName05.Location = New System.Drawing.Point(0, 0)
        Me.lblJinName05.Name = "lblJinName05"
        Me.lblJinName05.Size = New System.Drawing.Size(431, 94)
        Me.lblJinName05.TabIndex = 2
        Me.lblJinName05.Text = "LabelX6"
        Me.lblJinName05.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx7
        '
        Me.PanelEx7.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx7.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.PanelEx7.Controls.Add(Me.lblPname01)
        Me.PanelEx7.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx7.Location = New System.Drawing.Point(440, 103)
        Me.PanelEx7.Name = "PanelEx7"
        Me.PanelEx7.Size = New System.Drawing.Size(508, 94)
        Me.PanelEx7.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx7.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.PanelEx7.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.PanelEx7.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx7.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx7.Style.GradientAngle = 90
        Me.PanelEx7.TabIndex = 196
        '
        'lblPname01
        '
        '
        '
        '
        Me.lblPname01.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblPname01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPname01.Font = New System.Drawing.Font("Microsoft Sans Serif", 69.74999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblPname01.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblPname01.Location = New System.Drawing.Point(0, 0)
        Me.lblPname01.Name = "lblPname01"
        Me.lblPname01.Size = New System.Drawing.Size(508, 94)
        Me.lblPname01.TabIndex = 2
        Me.lblPname01.Text = "홍길동"
        Me.lblPname01.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx9
        '
        Me.PanelEx9.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx9.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.PanelEx9.Controls.Add(Me.lblPname03)
        Me.PanelEx9.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx9.Location = New System.Drawing.Point(440, 303)
        Me.PanelEx9.Name = "PanelEx9"
        Me.PanelEx9.Size = New System.Drawing.Size(508, 94)
        Me.PanelEx9.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx9.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.PanelEx9.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.PanelEx9.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx9.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx9.Style.GradientAngle = 90
        Me.PanelEx9.TabIndex = 204
        '
        'lblPname03
        '
        '
        '
        '
        Me.lblPname03.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblPname03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPname03.Font = New System.Drawing.Font("Microsoft Sans Serif", 69.74999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblPname03.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblPname03.Location = New System.Drawing.Point(0, 0)
        Me.lblPname03.Name = "lblPname03"
        Me.lblPname03.Size = New System.Drawing.Size(508, 94)
        Me.lblPname03.TabIndex = 2
        Me.lblPname03.Text = "홍길동"
        Me.lblPname03.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx11
        '
        Me.PanelEx11.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx11.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.PanelEx11.Controls.Add(Me.lblPname05)
        Me.PanelEx11.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx11.Location = New System.Drawing.Point(440, 503)
        Me.PanelEx11.Name = "PanelEx11"
        Me.PanelEx11.Size = New System.Drawing.Size(508, 94)
        Me.PanelEx11.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx11.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.PanelEx11.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.PanelEx11.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx11.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx11.Style.GradientAngle = 90
        Me.PanelEx11.TabIndex = 212
        '
        'lblPname05
        '
        '
        '
        '
        Me.lblPname05.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblPname05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPname05.Font = New System.Drawing.Font("Microsoft Sans Serif", 69.74999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblPname05.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblPname05.Location = New System.Drawing.Point(0, 0)
        Me.lblPname05.Name = "lblPname05"
        Me.lblPname05.Size = New System.Drawing.Size(508, 94)
        Me.lblPname05.TabIndex = 2
        Me.lblPname05.Text = "홍길동"
        Me.lblPname05.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx13
        '
        Me.PanelEx13.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx13.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.PanelEx13.Controls.Add(Me.lblSexAge01)
        Me.PanelEx13.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx13.Location = New System.Drawing.Point(954, 103)
        Me.PanelEx13.Name = "PanelEx13"
        Me.PanelEx13.Size = New System.Drawing.Size(279, 94)
        Me.PanelEx13.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx13.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx13.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx13.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx13.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx13.Style.GradientAngle = 90
        Me.PanelEx13.TabIndex = 220
        '
        'lblSexAge01
        '
        '
        '
        '
        Me.lblSexAge01.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblSexAge01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSexAge01.Font = New System.Drawing.Font("Microsoft Sans Serif", 65.24999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblSexAge01.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblSexAge01.Location = New System.Drawing.Point(0, 0)
        Me.lblSexAge01.Name = "lblSexAge01"
        Me.lblSexAge01.Size = New System.Drawing.Size(279, 94)
        Me.lblSexAge01.TabIndex = 2
        Me.lblSexAge01.Text = "남/47"
        Me.lblSexAge01.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx14
        '
        Me.PanelEx14.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx14.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.PanelEx14.Controls.Add(Me.lblSexAge03)
        Me.PanelEx14.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx14.Location = New System.Drawing.Point(954, 303)
        Me.PanelEx14.Name = "PanelEx14"
        Me.PanelEx14.Size = New System.Drawing.Size(279, 94)
        Me.PanelEx14.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx14.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx14.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx14.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx14.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx14.Style.GradientAngle = 90
        Me.PanelEx14.TabIndex = 224
        '
        'lblSexAge03
        '
        '
        '
        '
        Me.lblSexAge03.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblSexAge03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSexAge03.Font = New System.Drawing.Font("Microsoft Sans Serif", 65.24999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblSexAge03.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblSexAge03.Location = New System.Drawing.Point(0, 0)
        Me.lblSexAge03.Name = "lblSexAge03"
        Me.lblSexAge03.Size = New System.Drawing.Size(279, 94)
        Me.lblSexAge03.TabIndex = 2
        Me.lblSexAge03.Text = "남/47"
        Me.lblSexAge03.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx17
        '
        Me.PanelEx17.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx17.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.PanelEx17.Controls.Add(Me.lblSexAge05)
        Me.PanelEx17.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx17.Location = New System.Drawing.Point(954, 503)
        Me.PanelEx17.Name = "PanelEx17"
        Me.PanelEx17.Size = New System.Drawing.Size(279, 94)
        Me.PanelEx17.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx17.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx17.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx17.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx17.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx17.Style.GradientAngle = 90
        Me.PanelEx17.TabIndex = 236
        '
        'lblSexAge05
        '
        '
        '
        '
        Me.lblSexAge05.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblSexAge05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSexAge05.Font = New System.Drawing.Font("Microsoft Sans Serif", 65.24999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblSexAge05.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblSexAge05.Location = New System.Drawing.Point(0, 0)
        Me.lblSexAge05.Name = "lblSexAge05"
        Me.lblSexAge05.Size = New System.Drawing.Size(279, 94)
        Me.lblSexAge05.TabIndex = 2
        Me.lblSexAge05.Text = "남/47"
        Me.lblSexAge05.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx20
        '
        Me.PanelEx20.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx20.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.PanelEx20.Controls.Add(Me.lblProgress01)
        Me.PanelEx20.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx20.Location = New System.Drawing.Point(1239, 103)
        Me.PanelEx20.Name = "PanelEx20"
        Me.PanelEx20.Size = New System.Drawing.Size(662, 94)
        Me.PanelEx20.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx20.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.PanelEx20.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.PanelEx20.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx20.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx20.Style.GradientAngle = 90
        Me.PanelEx20.TabIndex = 248
        '
        'lblProgress01
        '
        '
        '
        '
        Me.lblProgress01.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblProgress01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProgress01.Font = New System.Drawing.Font("Microsoft Sans Serif", 69.74999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblProgress01.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblProgress01.Location = New System.Drawing.Point(0, 0)
        Me.lblProgress01.Name = "lblProgress01"
        Me.lblProgress01.Size = New System.Drawing.Size(662, 94)
        Me.lblProgress01.TabIndex = 2
        Me.lblProgress01.Text = "수술대기중"
        Me.lblProgress01.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx22
        '
        Me.PanelEx22.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx22.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.PanelEx22.Controls.Add(Me.lblProgress03)
        Me.PanelEx22.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx22.Location = New System.Drawing.Point(1239, 303)
        Me.PanelEx22.Name = "PanelEx22"
        Me.PanelEx22.Size = New System.Drawing.Size(662, 94)
        Me.PanelEx22.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx22.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.PanelEx22.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.PanelEx22.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx22.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx22.Style.GradientAngle = 90
        Me.PanelEx22.TabIndex = 256
        '
        'lblProgress03
        '
        '
        '
        '
        Me.lblProgress03.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblProgress03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProgress03.Font = New System.Drawing.Font("Microsoft Sans Serif", 69.74999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblProgress03.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblProgress03.Location = New System.Drawing.Point(0, 0)
        Me.lblProgress03.Name = "lblProgress03"
        Me.lblProgress03.Size = New System.Drawing.Size(662, 94)
        Me.lblProgress03.TabIndex = 2
        Me.lblProgress03.Text = "수술대기중"
        Me.lblProgress03.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx24
        '
        Me.PanelEx24.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx24.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.PanelEx24.Controls.Add(Me.lblProgress05)
        Me.PanelEx24.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx24.Location = New System.Drawing.Point(1239, 503)
        Me.PanelEx24.Name = "PanelEx24"
        Me.PanelEx24.Size = New System.Drawing.Size(662, 94)
        Me.PanelEx24.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx24.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.PanelEx24.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.PanelEx24.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx24.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx24.Style.GradientAngle = 90
        Me.PanelEx24.TabIndex = 264
        '
        'lblProgress05
        '
        '
        '
        '
        Me.lblProgress05.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblProgress05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProgress05.Font = New System.Drawing.Font("Microsoft Sans Serif", 69.74999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblProgress05.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblProgress05.Location = New System.Drawing.Point(0, 0)
        Me.lblProgress05.Name = "lblProgress05"
        Me.lblProgress05.Size = New System.Drawing.Size(662, 94)
        Me.lblProgress05.TabIndex = 2
        Me.lblProgress05.Text = "수술대기중"
        Me.lblProgress05.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx3
        '
        Me.PanelEx3.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.PanelEx3.Controls.Add(Me.lblJinName01)
        Me.PanelEx3.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx3.Location = New System.Drawing.Point(3, 103)
        Me.PanelEx3.Name = "PanelEx3"
        Me.PanelEx3.Size = New System.Drawing.Size(431, 94)
        Me.PanelEx3.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx3.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx3.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx3.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx3.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx3.Style.GradientAngle = 90
        Me.PanelEx3.TabIndex = 36
        '
        'lblJinName01
        '
        '
        '
        '
        Me.lblJinName01.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblJinName01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblJinName01.Font = New System.Drawing.Font("Microsoft Sans Serif", 69.74999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblJinName01.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblJinName01.Location = New System.Drawing.Point(0, 0)
        Me.lblJinName01.Name = "lblJinName01"
        Me.lblJinName01.Size = New System.Drawing.Size(431, 94)
        Me.lblJinName01.TabIndex = 1
        Me.lblJinName01.Text = "신경외과"
        Me.lblJinName01.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlJintitle
        '
        Me.pnlJintitle.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlJintitle.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.pnlJintitle.Controls.Add(Me.lblJintitle)
        Me.pnlJintitle.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlJintitle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlJintitle.Location = New System.Drawing.Point(3, 3)
        Me.pnlJintitle.Name = "pnlJintitle"
        Me.pnlJintitle.Size = New System.Drawing.Size(431, 94)
        Me.pnlJintitle.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlJintitle.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.pnlJintitle.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.pnlJintitle.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlJintitle.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlJintitle.Style.GradientAngle = 90
        Me.pnlJintitle.TabIndex = 176
        '
        'lblJintitle
        '
        '
        '
        '
        Me.lblJintitle.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblJintitle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblJintitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 50.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblJintitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblJintitle.Location = New System.Drawing.Point(0, 0)
        Me.lblJintitle.Name = "lblJintitle"
        Me.lblJintitle.Size = New System.Drawing.Size(431, 94)
        Me.lblJintitle.TabIndex = 1
        Me.lblJintitle.Text = "진료과"
        Me.lblJintitle.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx4
        '
        Me.PanelEx4.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.PanelEx4.Controls.Add(Me.lblJinName02)
        Me.PanelEx4.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx4.Location = New System.Drawing.Point(3, 203)
        Me.PanelEx4.Name = "PanelEx4"
        Me.PanelEx4.Size = New System.Drawing.Size(431, 94)
        Me.PanelEx4.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx4.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.PanelEx4.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.PanelEx4.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx4.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx4.Style.GradientAngle = 90
        Me.PanelEx4.TabIndex = 184
        '
        'lblJinName02
        '
        '
        '
        '
        Me.lblJinName02.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblJinName02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblJinName02.Font = New System.Drawing.Font("Microsoft Sans Serif", 69.74999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblJinName02.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblJinName02.Location = New System.Drawing.Point(0, 0)
        Me.lblJinName02.Name = "lblJinName02"
        Me.lblJinName02.Size = New System.Drawing.Size(431, 94)
        Me.lblJinName02.TabIndex = 2
        Me.lblJinName02.Text = "LabelX6"
        Me.lblJinName02.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx6
        '
        Me.PanelEx6.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx6.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.PanelEx6.Controls.Add(Me.lblJinName04)
        Me.PanelEx6.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx6.Location = New System.Drawing.Point(3, 403)
        Me.PanelEx6.Name = "PanelEx6"
        Me.PanelEx6.Size = New System.Drawing.Size(431, 94)
        Me.PanelEx6.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx6.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.PanelEx6.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.PanelEx6.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx6.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx6.Style.GradientAngle = 90
        Me.PanelEx6.TabIndex = 192
        '
        'lblJinName04
        '
        '
        '
        '
        Me.lblJinName04.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblJinName04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblJinName04.Font = New System.Drawing.Font("Microsoft Sans Serif", 69.74999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblJinName04.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblJinName04.Location = New System.Drawing.Point(0, 0)
        Me.lblJinName04.Name = "lblJinName04"
        Me.lblJinName04.Size = New System.Drawing.Size(431, 94)
        Me.lblJinName04.TabIndex = 2
        Me.lblJinName04.Text = "LabelX6"
        Me.lblJinName04.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx28
        '
        Me.PanelEx28.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx28.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.PanelEx28.Controls.Add(Me.lblJinName06)
        Me.PanelEx28.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx28.Location = New System.Drawing.Point(3, 603)
        Me.PanelEx28.Name = "PanelEx28"
        Me.PanelEx28.Size = New System.Drawing.Size(431, 94)
        Me.PanelEx28.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx28.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.PanelEx28.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.PanelEx28.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx28.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx28.Style.GradientAngle = 90
        Me.PanelEx28.TabIndex = 280
        '
        'lblJinName06
        '
        '
        '
        '
        Me.lblJinName06.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblJinName06.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblJinName06.Font = New System.Drawing.Font("Microsoft Sans Serif", 69.74999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblJinName06.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblJinName06.Location = New System.Drawing.Point(0, 0)
        Me.lblJinName06.Name = "lblJinName06"
        Me.lblJinName06.Size = New System.Drawing.Size(431, 94)
        Me.lblJinName06.TabIndex = 2
        Me.lblJinName06.Text = "LabelX6"
        Me.lblJinName06.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx8
        '
        Me.PanelEx8.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx8.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.PanelEx8.Controls.Add(Me.lblpNameTitle)
        Me.PanelEx8.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx8.Location = New System.Drawing.Point(440, 3)
        Me.PanelEx8.Name = "PanelEx8"
        Me.PanelEx8.Size = New System.Drawing.Size(508, 94)
        Me.PanelEx8.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx8.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.PanelEx8.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.PanelEx8.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx8.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx8.Style.GradientAngle = 90
        Me.PanelEx8.TabIndex = 200
        '
        'lblpNameTitle
        '
        '
        '
        '
        Me.lblpNameTitle.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblpNameTitle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblpNameTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 50.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblpNameTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblpNameTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblpNameTitle.Name = "lblpNameTitle"
        Me.lblpNameTitle.Size = New System.Drawing.Size(508, 94)
        Me.lblpNameTitle.TabIndex = 2
        Me.lblpNameTitle.Text = "환자이름"
        Me.lblpNameTitle.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx10
        '
        Me.PanelEx10.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx10.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.PanelEx10.Controls.Add(Me.lblPname02)
        Me.PanelEx10.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx10.Location = New System.Drawing.Point(440, 203)
        Me.PanelEx10.Name = "PanelEx10"
        Me.PanelEx10.Size = New System.Drawing.Size(508, 94)
        Me.PanelEx10.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx10.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.PanelEx10.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.PanelEx10.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx10.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx10.Style.GradientAngle = 90
        Me.PanelEx10.TabIndex = 208
        '
        'lblPname02
        '
        '
        '
        '
        Me.lblPname02.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblPname02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPname02.Font = New System.Drawing.Font("Microsoft Sans Serif", 69.74999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblPname02.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblPname02.Location = New System.Drawing.Point(0, 0)
        Me.lblPname02.Name = "lblPname02"
        Me.lblPname02.Size = New System.Drawing.Size(508, 94)
        Me.lblPname02.TabIndex = 2
        Me.lblPname02.Text = "홍길동"
        Me.lblPname02.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx12
        '
        Me.PanelEx12.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx12.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.PanelEx12.Controls.Add(Me.lblPname04)
        Me.PanelEx12.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx12.Location = New System.Drawing.Point(440, 403)
        Me.PanelEx12.Name = "PanelEx12"
        Me.PanelEx12.Size = New System.Drawing.Size(508, 94)
        Me.PanelEx12.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx12.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.PanelEx12.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.PanelEx12.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx12.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx12.Style.GradientAngle = 90
        Me.PanelEx12.TabIndex = 216
        '
        'lblPname04
        '
        '
        '
        '
        Me.lblPname04.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblPname04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPname04.Font = New System.Drawing.Font("Microsoft Sans Serif", 69.74999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblPname04.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblPname04.Location = New System.Drawing.Point(0, 0)
        Me.lblPname04.Name = "lblPname04"
        Me.lblPname04.Size = New System.Drawing.Size(508, 94)
        Me.lblPname04.TabIndex = 2
        Me.lblPname04.Text = "홍길동"
        Me.lblPname04.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx26
        '
        Me.PanelEx26.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx26.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.PanelEx26.Controls.Add(Me.lblPname06)
        Me.PanelEx26.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx26.Location = New System.Drawing.Point(440, 603)
        Me.PanelEx26.Name = "PanelEx26"
        Me.PanelEx26.Size = New System.Drawing.Size(508, 94)
        Me.PanelEx26.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx26.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.PanelEx26.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.PanelEx26.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx26.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx26.Style.GradientAngle = 90
        Me.PanelEx26.TabIndex = 372
        '
        'lblPname06
        '
        '
        '
        '
        Me.lblPname06.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblPname06.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPname06.Font = New System.Drawing.Font("Microsoft Sans Serif", 69.74999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblPname06.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblPname06.Location = New System.Drawing.Point(0, 0)
        Me.lblPname06.Name = "lblPname06"
        Me.lblPname06.Size = New System.Drawing.Size(508, 94)
        Me.lblPname06.TabIndex = 2
        Me.lblPname06.Text = "홍길동"
        Me.lblPname06.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx15
        '
        Me.PanelEx15.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx15.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.PanelEx15.Controls.Add(Me.lblsexageTitle)
        Me.PanelEx15.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx15.Location = New System.Drawing.Point(954, 3)
        Me.PanelEx15.Name = "PanelEx15"
        Me.PanelEx15.Size = New System.Drawing.Size(279, 94)
        Me.PanelEx15.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx15.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.PanelEx15.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.PanelEx15.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx15.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx15.Style.GradientAngle = 90
        Me.PanelEx15.TabIndex = 228
        '
        'lblsexageTitle
        '
        '
        '
        '
        Me.lblsexageTitle.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblsexageTitle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblsexageTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 39.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblsexageTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblsexageTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblsexageTitle.Name = "lblsexageTitle"
        Me.lblsexageTitle.Size = New System.Drawing.Size(279, 94)
        Me.lblsexageTitle.TabIndex = 2
        Me.lblsexageTitle.Text = "성별/나이"
        Me.lblsexageTitle.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx16
        '
        Me.PanelEx16.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx16.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.PanelEx16.Controls.Add(Me.lblSexAge02)
        Me.PanelEx16.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx16.Location = New System.Drawing.Point(954, 203)
        Me.PanelEx16.Name = "PanelEx16"
        Me.PanelEx16.Size = New System.Drawing.Size(279, 94)
        Me.PanelEx16.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx16.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.PanelEx16.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.PanelEx16.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx16.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx16.Style.GradientAngle = 90
        Me.PanelEx16.TabIndex = 232
        '
        'lblSexAge02
        '
        '
        '
        '
        Me.lblSexAge02.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblSexAge02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSexAge02.Font = New System.Drawing.Font("Microsoft Sans Serif", 65.24999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblSexAge02.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblSexAge02.Location = New System.Drawing.Point(0, 0)
        Me.lblSexAge02.Name = "lblSexAge02"
        Me.lblSexAge02.Size = New System.Drawing.Size(279, 94)
        Me.lblSexAge02.TabIndex = 2
        Me.lblSexAge02.Text = "남/47"
        Me.lblSexAge02.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx18
        '
        Me.PanelEx18.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx18.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.PanelEx18.Controls.Add(Me.lblSexAge04)
        Me.PanelEx18.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx18.Location = New System.Drawing.Point(954, 403)
        Me.PanelEx18.Name = "PanelEx18"
        Me.PanelEx18.Size = New System.Drawing.Size(279, 94)
        Me.PanelEx18.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx18.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.PanelEx18.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.PanelEx18.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx18.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx18.Style.GradientAngle = 90
        Me.PanelEx18.TabIndex = 240
        '
        'lblSexAge04
        '
        '
        '
        '
        Me.lblSexAge04.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblSexAge04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSexAge04.Font = New System.Drawing.Font("Microsoft Sans Serif", 65.24999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblSexAge04.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblSexAge04.Location = New System.Drawing.Point(0, 0)
        Me.lblSexAge04.Name = "lblSexAge04"
        Me.lblSexAge04.Size = New System.Drawing.Size(279, 94)
        Me.lblSexAge04.TabIndex = 2
        Me.lblSexAge04.Text = "남/47"
        Me.lblSexAge04.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx30
        '
        Me.PanelEx30.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx30.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.PanelEx30.Controls.Add(Me.lblSexAge06)
        Me.PanelEx30.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx30.Location = New System.Drawing.Point(954, 603)
        Me.PanelEx30.Name = "PanelEx30"
        Me.PanelEx30.Size = New System.Drawing.Size(279, 94)
        Me.PanelEx30.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx30.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.PanelEx30.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.PanelEx30.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx30.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx30.Style.GradientAngle = 90
        Me.PanelEx30.TabIndex = 376
        '
        'lblSexAge06
        '
        '
        '
        '
        Me.lblSexAge06.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblSexAge06.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSexAge06.Font = New System.Drawing.Font("Microsoft Sans Serif", 65.24999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblSexAge06.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblSexAge06.Location = New System.Drawing.Point(0, 0)
        Me.lblSexAge06.Name = "lblSexAge06"
        Me.lblSexAge06.Size = New System.Drawing.Size(279, 94)
        Me.lblSexAge06.TabIndex = 2
        Me.lblSexAge06.Text = "남/47"
        Me.lblSexAge06.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx19
        '
        Me.PanelEx19.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx19.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.PanelEx19.Controls.Add(Me.lblProgressTitle)
        Me.PanelEx19.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx19.Location = New System.Drawing.Point(1239, 3)
        Me.PanelEx19.Name = "PanelEx19"
        Me.PanelEx19.Size = New System.Drawing.Size(662, 94)
        Me.PanelEx19.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx19.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.PanelEx19.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.PanelEx19.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx19.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx19.Style.GradientAngle = 90
        Me.PanelEx19.TabIndex = 244
        '
        'lblProgressTitle
        '
        '
        '
        '
        Me.lblProgressTitle.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblProgressTitle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProgressTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 50.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblProgressTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblProgressTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblProgressTitle.Name = "lblProgressTitle"
        Me.lblProgressTitle.Size = New System.Drawing.Size(662, 94)
        Me.lblProgressTitle.TabIndex = 2
        Me.lblProgressTitle.Text = "진행상황"
        Me.lblProgressTitle.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx23
        '
        Me.PanelEx23.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx23.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.PanelEx23.Controls.Add(Me.lblProgress02)
        Me.PanelEx23.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx23.Location = New System.Drawing.Point(1239, 203)
        Me.PanelEx23.Name = "PanelEx23"
        Me.PanelEx23.Size = New System.Drawing.Size(662, 94)
        Me.PanelEx23.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx23.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.PanelEx23.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.PanelEx23.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx23.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx23.Style.GradientAngle = 90
        Me.PanelEx23.TabIndex = 260
        '
        'lblProgress02
        '
        '
        '
        '
        Me.lblProgress02.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblProgress02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProgress02.Font = New System.Drawing.Font("Microsoft Sans Serif", 69.74999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblProgress02.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblProgress02.Location = New System.Drawing.Point(0, 0)
        Me.lblProgress02.Name = "lblProgress02"
        Me.lblProgress02.Size = New System.Drawing.Size(662, 94)
        Me.lblProgress02.TabIndex = 2
        Me.lblProgress02.Text = "수술대기중"
        Me.lblProgress02.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx25
        '
        Me.PanelEx25.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx25.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.PanelEx25.Controls.Add(Me.lblProgress04)
        Me.PanelEx25.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx25.Location = New System.Drawing.Point(1239, 403)
        Me.PanelEx25.Name = "PanelEx25"
        Me.PanelEx25.Size = New System.Drawing.Size(662, 94)
        Me.PanelEx25.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx25.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.PanelEx25.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.PanelEx25.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx25.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx25.Style.GradientAngle = 90
        Me.PanelEx25.TabIndex = 268
        '
        'lblProgress04
        '
        '
        '
        '
        Me.lblProgress04.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblProgress04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProgress04.Font = New System.Drawing.Font("Microsoft Sans Serif", 69.74999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblProgress04.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblProgress04.Location = New System.Drawing.Point(0, 0)
        Me.lblProgress04.Name = "lblProgress04"
        Me.lblProgress04.Size = New System.Drawing.Size(662, 94)
        Me.lblProgress04.TabIndex = 2
        Me.lblProgress04.Text = "수술대기중"
        Me.lblProgress04.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx31
        '
        Me.PanelEx31.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx31.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.PanelEx31.Controls.Add(Me.lblProgress06)
        Me.PanelEx31.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx31.Location = New System.Drawing.Point(1239, 603)
        Me.PanelEx31.Name = "PanelEx31"
        Me.PanelEx31.Size = New System.Drawing.Size(662, 94)
        Me.PanelEx31.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx31.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.PanelEx31.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.PanelEx31.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx31.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx31.Style.GradientAngle = 90
        Me.PanelEx31.TabIndex = 380
        '
        'lblProgress06
        '
        '
        '
        '
        Me.lblProgress06.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblProgress06.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProgress06.Font = New System.Drawing.Font("Microsoft Sans Serif", 69.74999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblProgress06.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblProgress06.Location = New System.Drawing.Point(0, 0)
        Me.lblProgress06.Name = "lblProgress06"
        Me.lblProgress06.Size = New System.Drawing.Size(662, 94)
        Me.lblProgress06.TabIndex = 2
        Me.lblProgress06.Text = "수술대기중"
        Me.lblProgress06.TextAlignment = System.Drawing.StringAlignment.Center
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
        'pnlBack
        '
        Me.pnlBack.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlBack.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.pnlBack.Controls.Add(Me.TableLayoutPanel1)
        Me.pnlBack.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlBack.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBack.Location = New System.Drawing.Point(0, 118)
        Me.pnlBack.Name = "pnlBack"
        Me.pnlBack.Size = New System.Drawing.Size(1904, 806)
        Me.pnlBack.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlBack.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pnlBack.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pnlBack.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlBack.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlBack.Style.GradientAngle = 90
        Me.pnlBack.TabIndex = 46
        '
        'frmJDPSuSul02
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1904, 1041)
        Me.Controls.Add(Me.pnlBack)
        Me.Controls.Add(Me.pnlBottom)
        Me.Controls.Add(Me.pnlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmJDPSuSul02"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "frmJDPSuSul02"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.pnlTop.ResumeLayout(False)
        Me.pnlBottom.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.PanelEx32.ResumeLayout(False)
        Me.PanelEx29.ResumeLayout(False)
        Me.PanelEx27.ResumeLayout(False)
        Me.PanelEx21.ResumeLayout(False)
        Me.PanelEx5.ResumeLayout(False)
        Me.PanelEx2.ResumeLayout(False)
        Me.PanelEx7.ResumeLayout(False)
        Me.PanelEx9.ResumeLayout(False)
        Me.PanelEx11.ResumeLayout(False)
        Me.PanelEx13.ResumeLayout(False)
        Me.PanelEx14.ResumeLayout(False)
        Me.PanelEx17.ResumeLayout(False)
        Me.PanelEx20.ResumeLayout(False)
        Me.PanelEx22.ResumeLayout(False)
        Me.PanelEx24.ResumeLayout(False)
        Me.PanelEx3.ResumeLayout(False)
        Me.pnlJintitle.ResumeLayout(False)
        Me.PanelEx4.ResumeLayout(False)
        Me.PanelEx6.ResumeLayout(False)
        Me.PanelEx28.ResumeLayout(False)
        Me.PanelEx8.ResumeLayout(False)
        Me.PanelEx10.ResumeLayout(False)
        Me.PanelEx12.ResumeLayout(False)
        Me.PanelEx26.ResumeLayout(False)
        Me.PanelEx15.ResumeLayout(False)
        Me.PanelEx16.ResumeLayout(False)
        Me.PanelEx18.ResumeLayout(False)
        Me.PanelEx30.ResumeLayout(False)
        Me.PanelEx19.ResumeLayout(False)
        Me.PanelEx23.ResumeLayout(False)
        Me.PanelEx25.ResumeLayout(False)
        Me.PanelEx31.ResumeLayout(False)
        Me.pnlBack.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlTop As DevComponents.DotNetBar.PanelEx
    Friend WithEvents btnclose As System.Windows.Forms.Button
    Friend WithEvents lblTime As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblDate As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblHpName As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlBottom As DevComponents.DotNetBar.PanelEx
    Friend WithEvents txtInfo As DevComponents.DotNetBar.LabelX
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents PanelEx14 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx13 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx3 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents pnlJintitle As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx5 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx4 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx2 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx6 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx7 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx8 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx9 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx10 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx11 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx12 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx28 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx27 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx21 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx15 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx16 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx17 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx18 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx20 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx19 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx22 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx23 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx24 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx25 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx32 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx29 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx26 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx30 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx31 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lblJintitle As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblpNameTitle As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblsexageTitle As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblProgressTitle As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblJinName01 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblJinName07 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblJinName03 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblJinName05 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblJinName02 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblJinName04 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblJinName06 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblPname07 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblPname01 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblPname03 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblPname05 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblPname02 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblPname04 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblPname06 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblSexAge07 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblSexAge01 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblSexAge03 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblSexAge05 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblSexAge02 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblSexAge04 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblSexAge06 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblProgress07 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblProgress01 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblProgress03 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblProgress05 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblProgress02 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblProgress04 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblProgress06 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents pnlBack As DevComponents.DotNetBar.PanelEx
End Class
