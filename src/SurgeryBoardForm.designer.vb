Partial Class SurgeryBoardForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SurgeryBoardForm))
        Me.pnlTop = New DevComponents.DotNetBar.PanelEx()
        Me.btnclose = New System.Windows.Forms.Button()
        Me.lblTime = New DevComponents.DotNetBar.LabelX()
        Me.lblDate = New DevComponents.DotNetBar.LabelX()
        Me.lblHpName = New DevComponents.DotNetBar.LabelX()
        Me.pnlBottom = New DevComponents.DotNetBar.PanelEx()
        Me.txtInfo = New DevComponents.DotNetBar.LabelX()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.PanelEx3 = New DevComponents.DotNetBar.PanelEx()
        Me.lblJintitle = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx7 = New DevComponents.DotNetBar.PanelEx()
        Me.lblpNameTitle = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx19 = New DevComponents.DotNetBar.PanelEx()
        Me.lblsexageTitle = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx29 = New DevComponents.DotNetBar.PanelEx()
        Me.lblProgressTitle = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx43 = New DevComponents.DotNetBar.PanelEx()
        Me.lblJinName01 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx44 = New DevComponents.DotNetBar.PanelEx()
        Me.lblJinName02 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx42 = New DevComponents.DotNetBar.PanelEx()
        Me.lblJinName03 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx49 = New DevComponents.DotNetBar.PanelEx()
        Me.lblPname01 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx51 = New DevComponents.DotNetBar.PanelEx()
        Me.lblSexAge01 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx50 = New DevComponents.DotNetBar.PanelEx()
        Me.lblProgress01 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx52 = New DevComponents.DotNetBar.PanelEx()
        Me.lblPname02 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx53 = New DevComponents.DotNetBar.PanelEx()
        Me.lblSexAge02 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx54 = New DevComponents.DotNetBar.PanelEx()
        Me.lblProgress02 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx45 = New DevComponents.DotNetBar.PanelEx()
        Me.lblPname03 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx41 = New DevComponents.DotNetBar.PanelEx()
        Me.lblSexAge03 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx46 = New DevComponents.DotNetBar.PanelEx()
        Me.lblProgress03 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx47 = New DevComponents.DotNetBar.PanelEx()
        Me.lblJinName04 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx48 = New DevComponents.DotNetBar.PanelEx()
        Me.lblPname04 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.lblSexAge04 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx2 = New DevComponents.DotNetBar.PanelEx()
        Me.lblProgress04 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx4 = New DevComponents.DotNetBar.PanelEx()
        Me.lblProgress05 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx6 = New DevComponents.DotNetBar.PanelEx()
        Me.lblSexAge05 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx12 = New DevComponents.DotNetBar.PanelEx()
        Me.lblPname05 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx15 = New DevComponents.DotNetBar.PanelEx()
        Me.lblJinName05 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx16 = New DevComponents.DotNetBar.PanelEx()
        Me.lblProgress06 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx18 = New DevComponents.DotNetBar.PanelEx()
        Me.lblSexAge06 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx20 = New DevComponents.DotNetBar.PanelEx()
        Me.lblPname06 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx9 = New DevComponents.DotNetBar.PanelEx()
        Me.lblJinName06 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx22 = New DevComponents.DotNetBar.PanelEx()
        Me.lblJinName07 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx24 = New DevComponents.DotNetBar.PanelEx()
        Me.lblPname07 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx25 = New DevComponents.DotNetBar.PanelEx()
        Me.lblSexAge07 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx28 = New DevComponents.DotNetBar.PanelEx()
        Me.lblProgress07 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx30 = New DevComponents.DotNetBar.PanelEx()
        Me.lblJinName08 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx32 = New DevComponents.DotNetBar.PanelEx()
        Me.lblPname08 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx33 = New DevComponents.DotNetBar.PanelEx()
        Me.lblSexAge08 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx34 = New DevComponents.DotNetBar.PanelEx()
        Me.lblProgress08 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx21 = New DevComponents.DotNetBar.PanelEx()
        Me.lblJinName09 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx27 = New DevComponents.DotNetBar.PanelEx()
        Me.lblSexAge09 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx8 = New DevComponents.DotNetBar.PanelEx()
        Me.lblProgress09 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx35 = New DevComponents.DotNetBar.PanelEx()
        Me.lblPname09 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx36 = New DevComponents.DotNetBar.PanelEx()
        Me.lblJinName10 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx37 = New DevComponents.DotNetBar.PanelEx()
        Me.lblSexAge10 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx55 = New DevComponents.DotNetBar.PanelEx()
        Me.lblProgress10 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx56 = New DevComponents.DotNetBar.PanelEx()
        Me.lblPname10 = New DevComponents.DotNetBar.LabelX()
        Me.pnlBack = New DevComponents.DotNetBar.PanelEx()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.pnlTop.SuspendLayout()
        Me.pnlBottom.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.PanelEx3.SuspendLayout()
        Me.PanelEx7.SuspendLayout()
        Me.PanelEx19.SuspendLayout()
        Me.PanelEx29.SuspendLayout()
        Me.PanelEx43.SuspendLayout()
        Me.PanelEx44.SuspendLayout()
        Me.PanelEx42.SuspendLayout()
        Me.PanelEx49.SuspendLayout()
        Me.PanelEx51.SuspendLayout()
        Me.PanelEx50.SuspendLayout()
        Me.PanelEx52.SuspendLayout()
        Me.PanelEx53.SuspendLayout()
        Me.PanelEx54.SuspendLayout()
        Me.PanelEx45.SuspendLayout()
        Me.PanelEx41.SuspendLayout()
        Me.PanelEx46.SuspendLayout()
        Me.PanelEx47.SuspendLayout()
        Me.PanelEx48.SuspendLayout()
        Me.PanelEx1.SuspendLayout()
        Me.PanelEx2.SuspendLayout()
        Me.PanelEx4.SuspendLayout()
        Me.PanelEx6.SuspendLayout()
        Me.PanelEx12.SuspendLayout()
        Me.PanelEx15.SuspendLayout()
        Me.PanelEx16.SuspendLayout()
        Me.PanelEx18.SuspendLayout()
        Me.PanelEx20.SuspendLayout()
        Me.PanelEx9.SuspendLayout()
        Me.PanelEx22.SuspendLayout()
        Me.PanelEx24.SuspendLayout()
        Me.PanelEx25.SuspendLayout()
        Me.PanelEx28.SuspendLayout()
        Me.PanelEx30.SuspendLayout()
        Me.PanelEx32.SuspendLayout()
        Me.PanelEx33.SuspendLayout()
        Me.PanelEx34.SuspendLayout()
        Me.PanelEx21.SuspendLayout()
        Me.PanelEx27.SuspendLayout()
        Me.PanelEx8.SuspendLayout()
        Me.PanelEx35.SuspendLayout()
        Me.PanelEx36.SuspendLayout()
        Me.PanelEx37.SuspendLayout()
        Me.PanelEx55.SuspendLayout()
        Me.PanelEx56.SuspendLayout()
        Me.pnlBack.SuspendLayout()
        Me.SuspendLayout()
        'pnlTop
        Me.pnlTop.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlTop.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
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
        Me.pnlTop.TabIndex = 16
        'btnclose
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
        Me.lblHpName.Font = New System.Drawing.Font("Microsoft Sans Serif", 50.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblHpName.FontBold = True
        Me.lblHpName.ForeColor = System.Drawing.Color.White
        Me.lblHpName.Location = New System.Drawing.Point(12, 0)
        Me.lblHpName.Name = "lblHpName"
        Me.lblHpName.Size = New System.Drawing.Size(1039, 115)
        Me.lblHpName.TabIndex = 2
        Me.lblHpName.Text = "수술실 진행상황"
        'pnlBottom
        Me.pnlBottom.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlBottom.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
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
        Me.pnlBottom.TabIndex = 23
        'txtInfo
        Me.txtInfo.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtInfo.Font = New System.Drawing.Font("굴림", 50.0!)
        Me.txtInfo.ForeColor = System.Drawing.Color.White
        Me.txtInfo.Location = New System.Drawing.Point(12, 0)
        Me.txtInfo.Name = "txtInfo"
        Me.txtInfo.Size = New System.Drawing.Size(394, 120)
        Me.txtInfo.TabIndex = 0
        Me.txtInfo.Text = "안녕하세요"
        'TableLayoutPanel1
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 23.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 27.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx3, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx7, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx19, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx29, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx43, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx44, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx42, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx49, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx51, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx50, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx52, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx53, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx54, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx45, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx41, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx46, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx47, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx48, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx1, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx2, 3, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx4, 3, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx6, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx12, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx15, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx16, 3, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx18, 2, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx20, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx9, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx22, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx24, 1, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx25, 2, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx28, 3, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx30, 0, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx32, 1, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx33, 2, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx34, 3, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx21, 0, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx27, 2, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx8, 3, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx35, 1, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx36, 0, DISPLAY_ROW_COUNT)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx37, 2, DISPLAY_ROW_COUNT)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx55, 3, DISPLAY_ROW_COUNT)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx56, 1, DISPLAY_ROW_COUNT)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 11
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.000001!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.200001!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.200001!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.200001!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.200001!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.200001!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.200001!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.200001!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.200001!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.200001!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.200001!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1904, 806)
        Me.TableLayoutPanel1.TabIndex = 40
        'PanelEx3
        Me.PanelEx3.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx3.Controls.Add(Me.lblJintitle)
        Me.PanelEx3.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx3.Location = New System.Drawing.Point(3, 3)
        Me.PanelEx3.Name = "PanelEx3"
        Me.PanelEx3.Size = New System.Drawing.Size(431, 58)
        Me.PanelEx3.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx3.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.PanelEx3.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.PanelEx3.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx3.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx3.Style.GradientAngle = 90
        Me.PanelEx3.TabIndex = 36
        'lblJintitle
        Me.lblJintitle.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblJintitle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblJintitle.Font = New System.Drawing.Font("맑은 고딕", 35.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJintitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblJintitle.Location = New System.Drawing.Point(0, 0)
        Me.lblJintitle.Name = "lblJintitle"
        Me.lblJintitle.Size = New System.Drawing.Size(431, 58)
        Me.lblJintitle.TabIndex = 2
        Me.lblJintitle.Text = "진료과"
        Me.lblJintitle.TextAlignment = System.Drawing.StringAlignment.Center
        'PanelEx7
        Me.PanelEx7.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx7.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx7.Controls.Add(Me.lblpNameTitle)
        Me.PanelEx7.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx7.Location = New System.Drawing.Point(440, 3)
        Me.PanelEx7.Name = "PanelEx7"
        Me.PanelEx7.Size = New System.Drawing.Size(508, 58)
        Me.PanelEx7.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx7.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.PanelEx7.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.PanelEx7.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx7.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx7.Style.GradientAngle = 90
        Me.PanelEx7.TabIndex = 196
        'lblpNameTitle
        Me.lblpNameTitle.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblpNameTitle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblpNameTitle.Font = New System.Drawing.Font("맑은 고딕", 35.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpNameTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblpNameTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblpNameTitle.Name = "lblpNameTitle"
        Me.lblpNameTitle.Size = New System.Drawing.Size(508, 58)
        Me.lblpNameTitle.TabIndex = 3
        Me.lblpNameTitle.Text = "환자이름"
        Me.lblpNameTitle.TextAlignment = System.Drawing.StringAlignment.Center
        'PanelEx19
        Me.PanelEx19.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx19.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx19.Controls.Add(Me.lblsexageTitle)
        Me.PanelEx19.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx19.Location = New System.Drawing.Point(954, 3)
        Me.PanelEx19.Name = "PanelEx19"
        Me.PanelEx19.Size = New System.Drawing.Size(279, 58)
        Me.PanelEx19.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx19.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.PanelEx19.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.PanelEx19.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx19.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx19.Style.GradientAngle = 90
        Me.PanelEx19.TabIndex = 286
        'lblsexageTitle
        Me.lblsexageTitle.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblsexageTitle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblsexageTitle.Font = New System.Drawing.Font("맑은 고딕", 35.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsexageTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblsexageTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblsexageTitle.Name = "lblsexageTitle"
        Me.lblsexageTitle.Size = New System.Drawing.Size(279, 58)
        Me.lblsexageTitle.TabIndex = 3
        Me.lblsexageTitle.Text = "성별/나이"
        Me.lblsexageTitle.TextAlignment = System.Drawing.StringAlignment.Center
        'PanelEx29
        Me.PanelEx29.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx29.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx29.Controls.Add(Me.lblProgressTitle)
        Me.PanelEx29.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx29.Location = New System.Drawing.Point(1239, 3)
        Me.PanelEx29.Name = "PanelEx29"
        Me.PanelEx29.Size = New System.Drawing.Size(662, 58)
        Me.PanelEx29.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx29.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.PanelEx29.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.PanelEx29.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx29.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx29.Style.GradientAngle = 90
        Me.PanelEx29.TabIndex = 326
        'lblProgressTitle
        Me.lblProgressTitle.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblProgressTitle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProgressTitle.Font = New System.Drawing.Font("맑은 고딕", 35.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProgressTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblProgressTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblProgressTitle.Name = "lblProgressTitle"
        Me.lblProgressTitle.Size = New System.Drawing.Size(662, 58)
        Me.lblProgressTitle.TabIndex = 3
        Me.lblProgressTitle.Text = "진행상황"
        Me.lblProgressTitle.TextAlignment = System.Drawing.StringAlignment.Center
        'PanelEx43
        Me.PanelEx43.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx43.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx43.Controls.Add(Me.lblJinName01)
        Me.PanelEx43.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx43.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx43.Location = New System.Drawing.Point(3, 67)
        Me.PanelEx43.Name = "PanelEx43"
        Me.PanelEx43.Size = New System.Drawing.Size(431, 68)
        Me.PanelEx43.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx43.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx43.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx43.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx43.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx43.Style.GradientAngle = 90
        Me.PanelEx43.TabIndex = 502
        'lblJinName01
        Me.lblJinName01.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblJinName01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblJinName01.Font = New System.Drawing.Font("맑은 고딕", 40.0!, System.Drawing.FontStyle.Bold)
        Me.lblJinName01.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblJinName01.Location = New System.Drawing.Point(0, 0)
        Me.lblJinName01.Name = "lblJinName01"
        Me.lblJinName01.Size = New System.Drawing.Size(431, 68)
        Me.lblJinName01.TabIndex = 2
        Me.lblJinName01.Text = "신경외과"
        Me.lblJinName01.TextAlignment = System.Drawing.StringAlignment.Center
        'PanelEx44
        Me.PanelEx44.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx44.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx44.Controls.Add(Me.lblJinName02)
        Me.PanelEx44.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx44.Location = New System.Drawing.Point(3, 141)
        Me.PanelEx44.Name = "PanelEx44"
        Me.PanelEx44.Size = New System.Drawing.Size(431, 68)
        Me.PanelEx44.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx44.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.PanelEx44.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.PanelEx44.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx44.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx44.Style.GradientAngle = 90
        Me.PanelEx44.TabIndex = 506
        'lblJinName02
        Me.lblJinName02.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblJinName02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblJinName02.Font = New System.Drawing.Font("맑은 고딕", 40.0!, System.Drawing.FontStyle.Bold)
        Me.lblJinName02.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblJinName02.Location = New System.Drawing.Point(0, 0)
        Me.lblJinName02.Name = "lblJinName02"
        Me.lblJinName02.Size = New System.Drawing.Size(431, 68)
        Me.lblJinName02.TabIndex = 3
        Me.lblJinName02.Text = "신경외과"
        Me.lblJinName02.TextAlignment = System.Drawing.StringAlignment.Center
        'PanelEx42
        Me.PanelEx42.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx42.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx42.Controls.Add(Me.lblJinName03)
        Me.PanelEx42.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx42.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx42.Location = New System.Drawing.Point(3, 215)
        Me.PanelEx42.Name = "PanelEx42"
        Me.PanelEx42.Size = New System.Drawing.Size(431, 68)
        Me.PanelEx42.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx42.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx42.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx42.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx42.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx42.Style.GradientAngle = 90
        Me.PanelEx42.TabIndex = 498
        'lblJinName03
        Me.lblJinName03.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblJinName03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblJinName03.Font = New System.Drawing.Font("맑은 고딕", 40.0!, System.Drawing.FontStyle.Bold)
        Me.lblJinName03.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblJinName03.Location = New System.Drawing.Point(0, 0)
        Me.lblJinName03.Name = "lblJinName03"
        Me.lblJinName03.Size = New System.Drawing.Size(431, 68)
        Me.lblJinName03.TabIndex = 3
        Me.lblJinName03.Text = "신경외과"
        Me.lblJinName03.TextAlignment = System.Drawing.StringAlignment.Center
        'PanelEx49
        Me.PanelEx49.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx49.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx49.Controls.Add(Me.lblPname01)
        Me.PanelEx49.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx49.Location = New System.Drawing.Point(440, 67)
        Me.PanelEx49.Name = "PanelEx49"
        Me.PanelEx49.Size = New System.Drawing.Size(508, 68)
        Me.PanelEx49.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx49.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.PanelEx49.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.PanelEx49.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx49.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx49.Style.GradientAngle = 90
        Me.PanelEx49.TabIndex = 658
        'lblPname01
        Me.lblPname01.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblPname01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPname01.Font = New System.Drawing.Font("맑은 고딕", 39.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPname01.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblPname01.Location = New System.Drawing.Point(0, 0)
        Me.lblPname01.Name = "lblPname01"
        Me.lblPname01.Size = New System.Drawing.Size(508, 68)
        Me.lblPname01.TabIndex = 3
        Me.lblPname01.Text = "홍길동"
        Me.lblPname01.TextAlignment = System.Drawing.StringAlignment.Center
        'PanelEx51
        Me.PanelEx51.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx51.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx51.Controls.Add(Me.lblSexAge01)
        Me.PanelEx51.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx51.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx51.Location = New System.Drawing.Point(954, 67)
        Me.PanelEx51.Name = "PanelEx51"
        Me.PanelEx51.Size = New System.Drawing.Size(279, 68)
        Me.PanelEx51.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx51.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx51.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx51.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx51.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx51.Style.GradientAngle = 90
        Me.PanelEx51.TabIndex = 666
        'lblSexAge01
        Me.lblSexAge01.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblSexAge01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSexAge01.Font = New System.Drawing.Font("맑은 고딕", 39.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSexAge01.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblSexAge01.Location = New System.Drawing.Point(0, 0)
        Me.lblSexAge01.Name = "lblSexAge01"
        Me.lblSexAge01.Size = New System.Drawing.Size(279, 68)
        Me.lblSexAge01.TabIndex = 3
        Me.lblSexAge01.Text = "남/47"
        Me.lblSexAge01.TextAlignment = System.Drawing.StringAlignment.Center
        'PanelEx50
        Me.PanelEx50.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx50.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx50.Controls.Add(Me.lblProgress01)
        Me.PanelEx50.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx50.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx50.Location = New System.Drawing.Point(1239, 67)
        Me.PanelEx50.Name = "PanelEx50"
        Me.PanelEx50.Size = New System.Drawing.Size(662, 68)
        Me.PanelEx50.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx50.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.PanelEx50.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.PanelEx50.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx50.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx50.Style.GradientAngle = 90
        Me.PanelEx50.TabIndex = 662
        'lblProgress01
        Me.lblProgress01.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblProgress01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProgress01.Font = New System.Drawing.Font("맑은 고딕", 39.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProgress01.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblProgress01.Location = New System.Drawing.Point(0, 0)
        Me.lblProgress01.Name = "lblProgress01"
        Me.lblProgress01.Size = New System.Drawing.Size(662, 68)
        Me.lblProgress01.TabIndex = 3
        Me.lblProgress01.Text = "수술대기중"
        Me.lblProgress01.TextAlignment = System.Drawing.StringAlignment.Center
        'PanelEx52
        Me.PanelEx52.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx52.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx52.Controls.Add(Me.lblPname02)
        Me.PanelEx52.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx52.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx52.Location = New System.Drawing.Point(440, 141)
        Me.PanelEx52.Name = "PanelEx52"
        Me.PanelEx52.Size = New System.Drawing.Size(508, 68)
        Me.PanelEx52.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx52.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.PanelEx52.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.PanelEx52.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx52.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx52.Style.GradientAngle = 90
        Me.PanelEx52.TabIndex = 670
        'lblPname02
        Me.lblPname02.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblPname02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPname02.Font = New System.Drawing.Font("맑은 고딕", 39.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPname02.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblPname02.Location = New System.Drawing.Point(0, 0)
        Me.lblPname02.Name = "lblPname02"
        Me.lblPname02.Size = New System.Drawing.Size(508, 68)
        Me.lblPname02.TabIndex = 4
        Me.lblPname02.Text = "홍길동"
        Me.lblPname02.TextAlignment = System.Drawing.StringAlignment.Center
        'PanelEx53
        Me.PanelEx53.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx53.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx53.Controls.Add(Me.lblSexAge02)
        Me.PanelEx53.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx53.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx53.Location = New System.Drawing.Point(954, 141)
        Me.PanelEx53.Name = "PanelEx53"
        Me.PanelEx53.Size = New System.Drawing.Size(279, 68)
        Me.PanelEx53.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx53.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.PanelEx53.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.PanelEx53.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx53.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx53.Style.GradientAngle = 90
        Me.PanelEx53.TabIndex = 674
        'lblSexAge02
        Me.lblSexAge02.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblSexAge02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSexAge02.Font = New System.Drawing.Font("맑은 고딕", 39.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSexAge02.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblSexAge02.Location = New System.Drawing.Point(0, 0)
        Me.lblSexAge02.Name = "lblSexAge02"
        Me.lblSexAge02.Size = New System.Drawing.Size(279, 68)
        Me.lblSexAge02.TabIndex = 4
        Me.lblSexAge02.Text = "남/47"
        Me.lblSexAge02.TextAlignment = System.Drawing.StringAlignment.Center
        'PanelEx54
        Me.PanelEx54.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx54.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx54.Controls.Add(Me.lblProgress02)
        Me.PanelEx54.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx54.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx54.Location = New System.Drawing.Point(1239, 141)
        Me.PanelEx54.Name = "PanelEx54"
        Me.PanelEx54.Size = New System.Drawing.Size(662, 68)
        Me.PanelEx54.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx54.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.PanelEx54.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.PanelEx54.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx54.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx54.Style.GradientAngle = 90
        Me.PanelEx54.TabIndex = 678
        'lblProgress02
        Me.lblProgress02.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblProgress02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProgress02.Font = New System.Drawing.Font("맑은 고딕", 39.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProgress02.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblProgress02.Location = New System.Drawing.Point(0, 0)
        Me.lblProgress02.Name = "lblProgress02"
        Me.lblProgress02.Size = New System.Drawing.Size(662, 68)
        Me.lblProgress02.TabIndex = 4
        Me.lblProgress02.Text = "수술대기중"
        Me.lblProgress02.TextAlignment = System.Drawing.StringAlignment.Center
        'PanelEx45
        Me.PanelEx45.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx45.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx45.Controls.Add(Me.lblPname03)
        Me.PanelEx45.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx45.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx45.Location = New System.Drawing.Point(440, 215)
        Me.PanelEx45.Name = "PanelEx45"
        Me.PanelEx45.Size = New System.Drawing.Size(508, 68)
        Me.PanelEx45.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx45.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.PanelEx45.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.PanelEx45.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx45.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx45.Style.GradientAngle = 90
        Me.PanelEx45.TabIndex = 642
        'lblPname03
        Me.lblPname03.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblPname03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPname03.Font = New System.Drawing.Font("맑은 고딕", 39.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPname03.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblPname03.Location = New System.Drawing.Point(0, 0)
        Me.lblPname03.Name = "lblPname03"
        Me.lblPname03.Size = New System.Drawing.Size(508, 68)
        Me.lblPname03.TabIndex = 4
        Me.lblPname03.Text = "홍길동"
        Me.lblPname03.TextAlignment = System.Drawing.StringAlignment.Center
        'PanelEx41
        Me.PanelEx41.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx41.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx41.Controls.Add(Me.lblSexAge03)
        Me.PanelEx41.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx41.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx41.Location = New System.Drawing.Point(954, 215)
        Me.PanelEx41.Name = "PanelEx41"
        Me.PanelEx41.Size = New System.Drawing.Size(279, 68)
        Me.PanelEx41.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx41.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx41.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx41.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx41.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx41.Style.GradientAngle = 90
        Me.PanelEx41.TabIndex = 494
        'lblSexAge03
        Me.lblSexAge03.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblSexAge03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSexAge03.Font = New System.Drawing.Font("맑은 고딕", 39.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSexAge03.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblSexAge03.Location = New System.Drawing.Point(0, 0)
        Me.lblSexAge03.Name = "lblSexAge03"
        Me.lblSexAge03.Size = New System.Drawing.Size(279, 68)
        Me.lblSexAge03.TabIndex = 4
        Me.lblSexAge03.Text = "남/47"
        Me.lblSexAge03.TextAlignment = System.Drawing.StringAlignment.Center
        'PanelEx46
        Me.PanelEx46.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx46.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx46.Controls.Add(Me.lblProgress03)
        Me.PanelEx46.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx46.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx46.Location = New System.Drawing.Point(1239, 215)
        Me.PanelEx46.Name = "PanelEx46"
        Me.PanelEx46.Size = New System.Drawing.Size(662, 68)
        Me.PanelEx46.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx46.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.PanelEx46.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.PanelEx46.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx46.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx46.Style.GradientAngle = 90
        Me.PanelEx46.TabIndex = 646
        'lblProgress03
        Me.lblProgress03.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblProgress03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProgress03.Font = New System.Drawing.Font("맑은 고딕", 39.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProgress03.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblProgress03.Location = New System.Drawing.Point(0, 0)
        Me.lblProgress03.Name = "lblProgress03"
        Me.lblProgress03.Size = New System.Drawing.Size(662, 68)
        Me.lblProgress03.TabIndex = 4
        Me.lblProgress03.Text = "수술대기중"
        Me.lblProgress03.TextAlignment = System.Drawing.StringAlignment.Center
        'PanelEx47
        Me.PanelEx47.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx47.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx47.Controls.Add(Me.lblJinName04)
        Me.PanelEx47.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx47.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx47.Location = New System.Drawing.Point(3, 289)
        Me.PanelEx47.Name = "PanelEx47"
        Me.PanelEx47.Size = New System.Drawing.Size(431, 68)
        Me.PanelEx47.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx47.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.PanelEx47.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.PanelEx47.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx47.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx47.Style.GradientAngle = 90
        Me.PanelEx47.TabIndex = 650
        'lblJinName04
        Me.lblJinName04.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblJinName04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblJinName04.Font = New System.Drawing.Font("맑은 고딕", 40.0!, System.Drawing.FontStyle.Bold)
        Me.lblJinName04.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblJinName04.Location = New System.Drawing.Point(0, 0)
        Me.lblJinName04.Name = "lblJinName04"
        Me.lblJinName04.Size = New System.Drawing.Size(431, 68)
        Me.lblJinName04.TabIndex = 3
        Me.lblJinName04.Text = "신경외과"
        Me.lblJinName04.TextAlignment = System.Drawing.StringAlignment.Center
        'PanelEx48
        Me.PanelEx48.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx48.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx48.Controls.Add(Me.lblPname04)
        Me.PanelEx48.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx48.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx48.Location = New System.Drawing.Point(440, 289)
        Me.PanelEx48.Name = "PanelEx48"
        Me.PanelEx48.Size = New System.Drawing.Size(508, 68)
        Me.PanelEx48.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx48.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.PanelEx48.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.PanelEx48.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx48.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx48.Style.GradientAngle = 90
        Me.PanelEx48.TabIndex = 654
        'lblPname04
        Me.lblPname04.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblPname04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPname04.Font = New System.Drawing.Font("맑은 고딕", 39.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPname04.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblPname04.Location = New System.Drawing.Point(0, 0)
        Me.lblPname04.Name = "lblPname04"
        Me.lblPname04.Size = New System.Drawing.Size(508, 68)
        Me.lblPname04.TabIndex = 4
        Me.lblPname04.Text = "홍길동"
        Me.lblPname04.TextAlignment = System.Drawing.StringAlignment.Center
        'PanelEx1
        Me.PanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx1.Controls.Add(Me.lblSexAge04)
        Me.PanelEx1.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx1.Location = New System.Drawing.Point(954, 289)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Size = New System.Drawing.Size(279, 68)
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.PanelEx1.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.TabIndex = 682
        'lblSexAge04
        Me.lblSexAge04.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblSexAge04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSexAge04.Font = New System.Drawing.Font("맑은 고딕", 39.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSexAge04.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblSexAge04.Location = New System.Drawing.Point(0, 0)
        Me.lblSexAge04.Name = "lblSexAge04"
        Me.lblSexAge04.Size = New System.Drawing.Size(279, 68)
        Me.lblSexAge04.TabIndex = 4
        Me.lblSexAge04.Text = "남/47"
        Me.lblSexAge04.TextAlignment = System.Drawing.StringAlignment.Center
        'PanelEx2
        Me.PanelEx2.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx2.Controls.Add(Me.lblProgress04)
        Me.PanelEx2.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx2.Location = New System.Drawing.Point(1239, 289)
        Me.PanelEx2.Name = "PanelEx2"
        Me.PanelEx2.Size = New System.Drawing.Size(662, 68)
        Me.PanelEx2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx2.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.PanelEx2.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.PanelEx2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx2.Style.GradientAngle = 90
        Me.PanelEx2.TabIndex = 686
        'lblProgress04
        Me.lblProgress04.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblProgress04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProgress04.Font = New System.Drawing.Font("맑은 고딕", 39.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProgress04.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblProgress04.Location = New System.Drawing.Point(0, 0)
        Me.lblProgress04.Name = "lblProgress04"
        Me.lblProgress04.Size = New System.Drawing.Size(662, 68)
        Me.lblProgress04.TabIndex = 4
        Me.lblProgress04.Text = "수술대기중"
        Me.lblProgress04.TextAlignment = System.Drawing.StringAlignment.Center
        'PanelEx4
        Me.PanelEx4.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx4.Controls.Add(Me.lblProgress05)
        Me.PanelEx4.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx4.Location = New System.Drawing.Point(1239, 363)
        Me.PanelEx4.Name = "PanelEx4"
        Me.PanelEx4.Size = New System.Drawing.Size(662, 68)
        Me.PanelEx4.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx4.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.PanelEx4.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.PanelEx4.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx4.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx4.Style.GradientAngle = 90
        Me.PanelEx4.TabIndex = 690
        'lblProgress05
        Me.lblProgress05.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblProgress05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProgress05.Font = New System.Drawing.Font("맑은 고딕", 39.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProgress05.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblProgress05.Location = New System.Drawing.Point(0, 0)
        Me.lblProgress05.Name = "lblProgress05"
        Me.lblProgress05.Size = New System.Drawing.Size(662, 68)
        Me.lblProgress05.TabIndex = 4
        Me.lblProgress05.Text = "수술대기중"
        Me.lblProgress05.TextAlignment = System.Drawing.StringAlignment.Center
        'PanelEx6
        Me.PanelEx6.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx6.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx6.Controls.Add(Me.lblSexAge05)
        Me.PanelEx6.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx6.Location = New System.Drawing.Point(954, 363)
        Me.PanelEx6.Name = "PanelEx6"
        Me.PanelEx6.Size = New System.Drawing.Size(279, 68)
        Me.PanelEx6.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx6.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx6.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx6.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx6.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx6.Style.GradientAngle = 90
        Me.PanelEx6.TabIndex = 694
        'lblSexAge05
        Me.lblSexAge05.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblSexAge05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSexAge05.Font = New System.Drawing.Font("맑은 고딕", 39.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSexAge05.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblSexAge05.Location = New System.Drawing.Point(0, 0)
        Me.lblSexAge05.Name = "lblSexAge05"
        Me.lblSexAge05.Size = New System.Drawing.Size(279, 68)
        Me.lblSexAge05.TabIndex = 4
        Me.lblSexAge05.Text = "남/47"
        Me.lblSexAge05.TextAlignment = System.Drawing.StringAlignment.Center
        'PanelEx12
        Me.PanelEx12.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx12.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx12.Controls.Add(Me.lblPname05)
        Me.PanelEx12.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx12.Location = New System.Drawing.Point(440, 363)
        Me.PanelEx12.Name = "PanelEx12"
        Me.PanelEx12.Size = New System.Drawing.Size(508, 68)
        Me.PanelEx12.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx12.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.PanelEx12.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.PanelEx12.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx12.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx12.Style.GradientAngle = 90
        Me.PanelEx12.TabIndex = 698
        'lblPname05
        Me.lblPname05.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblPname05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPname05.Font = New System.Drawing.Font("맑은 고딕", 39.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPname05.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblPname05.Location = New System.Drawing.Point(0, 0)
        Me.lblPname05.Name = "lblPname05"
        Me.lblPname05.Size = New System.Drawing.Size(508, 68)
        Me.lblPname05.TabIndex = 4
        Me.lblPname05.Text = "홍길동"
        Me.lblPname05.TextAlignment = System.Drawing.StringAlignment.Center
        'PanelEx15
        Me.PanelEx15.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx15.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx15.Controls.Add(Me.lblJinName05)
        Me.PanelEx15.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx15.Location = New System.Drawing.Point(3, 363)
        Me.PanelEx15.Name = "PanelEx15"
        Me.PanelEx15.Size = New System.Drawing.Size(431, 68)
        Me.PanelEx15.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx15.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx15.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx15.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx15.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx15.Style.GradientAngle = 90
        Me.PanelEx15.TabIndex = 702
        'lblJinName05
        Me.lblJinName05.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblJinName05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblJinName05.Font = New System.Drawing.Font("맑은 고딕", 40.0!, System.Drawing.FontStyle.Bold)
        Me.lblJinName05.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblJinName05.Location = New System.Drawing.Point(0, 0)
        Me.lblJinName05.Name = "lblJinName05"
        Me.lblJinName05.Size = New System.Drawing.Size(431, 68)
        Me.lblJinName05.TabIndex = 3
        Me.lblJinName05.Text = "신경외과"
        Me.lblJinName05.TextAlignment = System.Drawing.StringAlignment.Center
        'PanelEx16
        Me.PanelEx16.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx16.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx16.Controls.Add(Me.lblProgress06)
        Me.PanelEx16.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx16.Location = New System.Drawing.Point(1239, 437)
        Me.PanelEx16.Name = "PanelEx16"
        Me.PanelEx16.Size = New System.Drawing.Size(662, 68)
        Me.PanelEx16.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx16.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.PanelEx16.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.PanelEx16.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx16.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx16.Style.GradientAngle = 90
        Me.PanelEx16.TabIndex = 706
        'lblProgress06
        Me.lblProgress06.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblProgress06.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProgress06.Font = New System.Drawing.Font("맑은 고딕", 39.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProgress06.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblProgress06.Location = New System.Drawing.Point(0, 0)
        Me.lblProgress06.Name = "lblProgress06"
        Me.lblProgress06.Size = New System.Drawing.Size(662, 68)
        Me.lblProgress06.TabIndex = 4
        Me.lblProgress06.Text = "수술대기중"
        Me.lblProgress06.TextAlignment = System.Drawing.StringAlignment.Center
        'PanelEx18
        Me.PanelEx18.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx18.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx18.Controls.Add(Me.lblSexAge06)
        Me.PanelEx18.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx18.Location = New System.Drawing.Point(954, 437)
        Me.PanelEx18.Name = "PanelEx18"
        Me.PanelEx18.Size = New System.Drawing.Size(279, 68)
        Me.PanelEx18.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx18.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.PanelEx18.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.PanelEx18.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx18.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx18.Style.GradientAngle = 90
        Me.PanelEx18.TabIndex = 710
        'lblSexAge06
        Me.lblSexAge06.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblSexAge06.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSexAge06.Font = New System.Drawing.Font("맑은 고딕", 39.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSexAge06.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblSexAge06.Location = New System.Drawing.Point(0, 0)
        Me.lblSexAge06.Name = "lblSexAge06"
        Me.lblSexAge06.Size = New System.Drawing.Size(279, 68)
        Me.lblSexAge06.TabIndex = 4
        Me.lblSexAge06.Text = "남/47"
        Me.lblSexAge06.TextAlignment = System.Drawing.StringAlignment.Center
        'PanelEx20
        Me.PanelEx20.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx20.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx20.Controls.Add(Me.lblPname06)
        Me.PanelEx20.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx20.Location = New System.Drawing.Point(440, 437)
        Me.PanelEx20.Name = "PanelEx20"
        Me.PanelEx20.Size = New System.Drawing.Size(508, 68)
        Me.PanelEx20.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx20.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.PanelEx20.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.PanelEx20.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx20.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx20.Style.GradientAngle = 90
        Me.PanelEx20.TabIndex = 714
        'lblPname06
        Me.lblPname06.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblPname06.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPname06.Font = New System.Drawing.Font("맑은 고딕", 39.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPname06.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblPname06.Location = New System.Drawing.Point(0, 0)
        Me.lblPname06.Name = "lblPname06"
        Me.lblPname06.Size = New System.Drawing.Size(508, 68)
        Me.lblPname06.TabIndex = 4
        Me.lblPname06.Text = "홍길동"
        Me.lblPname06.TextAlignment = System.Drawing.StringAlignment.Center
        'PanelEx9
        Me.PanelEx9.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx9.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx9.Controls.Add(Me.lblJinName06)
        Me.PanelEx9.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx9.Location = New System.Drawing.Point(3, 437)
        Me.PanelEx9.Name = "PanelEx9"
        Me.PanelEx9.Size = New System.Drawing.Size(431, 68)
        Me.PanelEx9.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx9.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.PanelEx9.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.PanelEx9.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx9.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx9.Style.GradientAngle = 90
        Me.PanelEx9.TabIndex = 718
        'lblJinName06
        Me.lblJinName06.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblJinName06.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblJinName06.Font = New System.Drawing.Font("맑은 고딕", 40.0!, System.Drawing.FontStyle.Bold)
        Me.lblJinName06.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblJinName06.Location = New System.Drawing.Point(0, 0)
        Me.lblJinName06.Name = "lblJinName06"
        Me.lblJinName06.Size = New System.Drawing.Size(431, 68)
        Me.lblJinName06.TabIndex = 3
        Me.lblJinName06.Text = "신경외과"
        Me.lblJinName06.TextAlignment = System.Drawing.StringAlignment.Center
        'PanelEx22
        Me.PanelEx22.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx22.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx22.Controls.Add(Me.lblJinName07)
        Me.PanelEx22.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx22.Location = New System.Drawing.Point(3, 511)
        Me.PanelEx22.Name = "PanelEx22"
        Me.PanelEx22.Size = New System.Drawing.Size(431, 68)
        Me.PanelEx22.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx22.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx22.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx22.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx22.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx22.Style.GradientAngle = 90
        Me.PanelEx22.TabIndex = 722
        'lblJinName07
        Me.lblJinName07.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblJinName07.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblJinName07.Font = New System.Drawing.Font("맑은 고딕", 40.0!, System.Drawing.FontStyle.Bold)
        Me.lblJinName07.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblJinName07.Location = New System.Drawing.Point(0, 0)
        Me.lblJinName07.Name = "lblJinName07"
        Me.lblJinName07.Size = New System.Drawing.Size(431, 68)
        Me.lblJinName07.TabIndex = 3
        Me.lblJinName07.Text = "신경외과"
        Me.lblJinName07.TextAlignment = System.Drawing.StringAlignment.Center
        'PanelEx24
        Me.PanelEx24.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx24.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx24.Controls.Add(Me.lblPname07)
        Me.PanelEx24.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx24.Location = New System.Drawing.Point(440, 511)
        Me.PanelEx24.Name = "PanelEx24"
        Me.PanelEx24.Size = New System.Drawing.Size(508, 68)
        Me.PanelEx24.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx24.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.PanelEx24.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.PanelEx24.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx24.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx24.Style.GradientAngle = 90
        Me.PanelEx24.TabIndex = 726
        'lblPname07
        Me.lblPname07.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblPname07.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPname07.Font = New System.Drawing.Font("맑은 고딕", 39.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPname07.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblPname07.Location = New System.Drawing.Point(0, 0)
        Me.lblPname07.Name = "lblPname07"
        Me.lblPname07.Size = New System.Drawing.Size(508, 68)
        Me.lblPname07.TabIndex = 4
        Me.lblPname07.Text = "홍길동"
        Me.lblPname07.TextAlignment = System.Drawing.StringAlignment.Center
        'PanelEx25
        Me.PanelEx25.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx25.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx25.Controls.Add(Me.lblSexAge07)
        Me.PanelEx25.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx25.Location = New System.Drawing.Point(954, 511)
        Me.PanelEx25.Name = "PanelEx25"
        Me.PanelEx25.Size = New System.Drawing.Size(279, 68)
        Me.PanelEx25.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx25.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx25.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx25.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx25.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx25.Style.GradientAngle = 90
        Me.PanelEx25.TabIndex = 730
        'lblSexAge07
        Me.lblSexAge07.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblSexAge07.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSexAge07.Font = New System.Drawing.Font("맑은 고딕", 39.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSexAge07.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblSexAge07.Location = New System.Drawing.Point(0, 0)
        Me.lblSexAge07.Name = "lblSexAge07"
        Me.lblSexAge07.Size = New System.Drawing.Size(279, 68)
        Me.lblSexAge07.TabIndex = 4
        Me.lblSexAge07.Text = "남/47"
        Me.lblSexAge07.TextAlignment = System.Drawing.StringAlignment.Center
        'PanelEx28
        Me.PanelEx28.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx28.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx28.Controls.Add(Me.lblProgress07)
        Me.PanelEx28.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx28.Location = New System.Drawing.Point(1239, 511)
        Me.PanelEx28.Name = "PanelEx28"
        Me.PanelEx28.Size = New System.Drawing.Size(662, 68)
        Me.PanelEx28.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx28.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.PanelEx28.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.PanelEx28.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx28.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx28.Style.GradientAngle = 90
        Me.PanelEx28.TabIndex = 734
        'lblProgress07
        Me.lblProgress07.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblProgress07.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProgress07.Font = New System.Drawing.Font("맑은 고딕", 39.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProgress07.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblProgress07.Location = New System.Drawing.Point(0, 0)
        Me.lblProgress07.Name = "lblProgress07"
        Me.lblProgress07.Size = New System.Drawing.Size(662, 68)
        Me.lblProgress07.TabIndex = 4
        Me.lblProgress07.Text = "수술대기중"
        Me.lblProgress07.TextAlignment = System.Drawing.StringAlignment.Center
        'PanelEx30
        Me.PanelEx30.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx30.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx30.Controls.Add(Me.lblJinName08)
        Me.PanelEx30.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx30.Location = New System.Drawing.Point(3, 585)
        Me.PanelEx30.Name = "PanelEx30"
        Me.PanelEx30.Size = New System.Drawing.Size(431, 68)
        Me.PanelEx30.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx30.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.PanelEx30.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.PanelEx30.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx30.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx30.Style.GradientAngle = 90
        Me.PanelEx30.TabIndex = 738
        'lblJinName08
        Me.lblJinName08.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblJinName08.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblJinName08.Font = New System.Drawing.Font("맑은 고딕", 40.0!, System.Drawing.FontStyle.Bold)
        Me.lblJinName08.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblJinName08.Location = New System.Drawing.Point(0, 0)
        Me.lblJinName08.Name = "lblJinName08"
        Me.lblJinName08.Size = New System.Drawing.Size(431, 68)
        Me.lblJinName08.TabIndex = 3
        Me.lblJinName08.Text = "신경외과"
        Me.lblJinName08.TextAlignment = System.Drawing.StringAlignment.Center
        'PanelEx32
        Me.PanelEx32.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx32.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx32.Controls.Add(Me.lblPname08)
        Me.PanelEx32.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx32.Location = New System.Drawing.Point(440, 585)
        Me.PanelEx32.Name = "PanelEx32"
        Me.PanelEx32.Size = New System.Drawing.Size(508, 68)
        Me.PanelEx32.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx32.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.PanelEx32.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.PanelEx32.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx32.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx32.Style.GradientAngle = 90
        Me.PanelEx32.TabIndex = 742
        'lblPname08
        Me.lblPname08.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblPname08.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPname08.Font = New System.Drawing.Font("맑은 고딕", 39.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPname08.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblPname08.Location = New System.Drawing.Point(0, 0)
        Me.lblPname08.Name = "lblPname08"
        Me.lblPname08.Size = New System.Drawing.Size(508, 68)
        Me.lblPname08.TabIndex = 4
        Me.lblPname08.Text = "홍길동"
        Me.lblPname08.TextAlignment = System.Drawing.StringAlignment.Center
        'PanelEx33
        Me.PanelEx33.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx33.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx33.Controls.Add(Me.lblSexAge08)
        Me.PanelEx33.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx33.Location = New System.Drawing.Point(954, 585)
        Me.PanelEx33.Name = "PanelEx33"
        Me.PanelEx33.Size = New System.Drawing.Size(279, 68)
        Me.PanelEx33.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx33.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.PanelEx33.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.PanelEx33.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx33.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx33.Style.GradientAngle = 90
        Me.PanelEx33.TabIndex = 746
        'lblSexAge08
        Me.lblSexAge08.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblSexAge08.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSexAge08.Font = New System.Drawing.Font("맑은 고딕", 39.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSexAge08.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblSexAge08.Location = New System.Drawing.Point(0, 0)
        Me.lblSexAge08.Name = "lblSexAge08"
        Me.lblSexAge08.Size = New System.Drawing.Size(279, 68)
        Me.lblSexAge08.TabIndex = 4
        Me.lblSexAge08.Text = "남/47"
        Me.lblSexAge08.TextAlignment = System.Drawing.StringAlignment.Center
        'PanelEx34
        Me.PanelEx34.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx34.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx34.Controls.Add(Me.lblProgress08)
        Me.PanelEx34.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx34.Location = New System.Drawing.Point(1239, 585)
        Me.PanelEx34.Name = "PanelEx34"
        Me.PanelEx34.Size = New System.Drawing.Size(662, 68)
        Me.PanelEx34.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx34.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.PanelEx34.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.PanelEx34.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx34.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx34.Style.GradientAngle = 90
        Me.PanelEx34.TabIndex = 750
        'lblProgress08
        Me.lblProgress08.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblProgress08.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProgress08.Font = New System.Drawing.Font("맑은 고딕", 39.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProgress08.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblProgress08.Location = New System.Drawing.Point(0, 0)
        Me.lblProgress08.Name = "lblProgress08"
        Me.lblProgress08.Size = New System.Drawing.Size(662, 68)
        Me.lblProgress08.TabIndex = 4
        Me.lblProgress08.Text = "수술대기중"
        Me.lblProgress08.TextAlignment = System.Drawing.StringAlignment.Center
        'PanelEx21
        Me.PanelEx21.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx21.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx21.Controls.Add(Me.lblJinName09)
        Me.PanelEx21.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx21.Location = New System.Drawing.Point(3, 659)
        Me.PanelEx21.Name = "PanelEx21"
        Me.PanelEx21.Size = New System.Drawing.Size(431, 68)
        Me.PanelEx21.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx21.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx21.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx21.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx21.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx21.Style.GradientAngle = 90
        Me.PanelEx21.TabIndex = 758
        'lblJinName09
        Me.lblJinName09.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblJinName09.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblJinName09.Font = New System.Drawing.Font("맑은 고딕", 40.0!, System.Drawing.FontStyle.Bold)
        Me.lblJinName09.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblJinName09.Location = New System.Drawing.Point(0, 0)
        Me.lblJinName09.Name = "lblJinName09"
        Me.lblJinName09.Size = New System.Drawing.Size(431, 68)
        Me.lblJinName09.TabIndex = 3
        Me.lblJinName09.Text = "신경외과"
        Me.lblJinName09.TextAlignment = System.Drawing.StringAlignment.Center
        'PanelEx27
        Me.PanelEx27.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx27.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx27.Controls.Add(Me.lblSexAge09)
        Me.PanelEx27.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx27.Location = New System.Drawing.Point(954, 659)
        Me.PanelEx27.Name = "PanelEx27"
        Me.PanelEx27.Size = New System.Drawing.Size(279, 68)
        Me.PanelEx27.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx27.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx27.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx27.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx27.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx27.Style.GradientAngle = 90
        Me.PanelEx27.TabIndex = 762
        'lblSexAge09
        Me.lblSexAge09.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblSexAge09.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSexAge09.Font = New System.Drawing.Font("맑은 고딕", 39.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSexAge09.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblSexAge09.Location = New System.Drawing.Point(0, 0)
        Me.lblSexAge09.Name = "lblSexAge09"
        Me.lblSexAge09.Size = New System.Drawing.Size(279, 68)
        Me.lblSexAge09.TabIndex = 4
        Me.lblSexAge09.Text = "남/47"
        Me.lblSexAge09.TextAlignment = System.Drawing.StringAlignment.Center
        'PanelEx8
        Me.PanelEx8.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx8.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx8.Controls.Add(Me.lblProgress09)
        Me.PanelEx8.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx8.Location = New System.Drawing.Point(1239, 659)
        Me.PanelEx8.Name = "PanelEx8"
        Me.PanelEx8.Size = New System.Drawing.Size(662, 68)
        Me.PanelEx8.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx8.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.PanelEx8.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.PanelEx8.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx8.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx8.Style.GradientAngle = 90
        Me.PanelEx8.TabIndex = 754
        'lblProgress09
        Me.lblProgress09.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblProgress09.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProgress09.Font = New System.Drawing.Font("맑은 고딕", 39.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProgress09.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblProgress09.Location = New System.Drawing.Point(0, 0)
        Me.lblProgress09.Name = "lblProgress09"
        Me.lblProgress09.Size = New System.Drawing.Size(662, 68)
        Me.lblProgress09.TabIndex = 4
        Me.lblProgress09.Text = "수술대기중"
        Me.lblProgress09.TextAlignment = System.Drawing.StringAlignment.Center
        'PanelEx35
        Me.PanelEx35.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx35.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx35.Controls.Add(Me.lblPname09)
        Me.PanelEx35.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx35.Location = New System.Drawing.Point(440, 659)
        Me.PanelEx35.Name = "PanelEx35"
        Me.PanelEx35.Size = New System.Drawing.Size(508, 68)
        Me.PanelEx35.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx35.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.PanelEx35.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.PanelEx35.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx35.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx35.Style.GradientAngle = 90
        Me.PanelEx35.TabIndex = 766
        'lblPname09
        Me.lblPname09.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblPname09.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPname09.Font = New System.Drawing.Font("맑은 고딕", 39.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPname09.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblPname09.Location = New System.Drawing.Point(0, 0)
        Me.lblPname09.Name = "lblPname09"
        Me.lblPname09.Size = New System.Drawing.Size(508, 68)
        Me.lblPname09.TabIndex = 4
        Me.lblPname09.Text = "홍길동"
        Me.lblPname09.TextAlignment = System.Drawing.StringAlignment.Center
        'PanelEx36
        Me.PanelEx36.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx36.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx36.Controls.Add(Me.lblJinName10)
        Me.PanelEx36.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx36.Location = New System.Drawing.Point(3, 733)
        Me.PanelEx36.Name = "PanelEx36"
        Me.PanelEx36.Size = New System.Drawing.Size(431, 70)
        Me.PanelEx36.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx36.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.PanelEx36.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.PanelEx36.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx36.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx36.Style.GradientAngle = 90
        Me.PanelEx36.TabIndex = 770
        'lblJinName10
        Me.lblJinName10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblJinName10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblJinName10.Font = New System.Drawing.Font("맑은 고딕", 40.0!, System.Drawing.FontStyle.Bold)
        Me.lblJinName10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblJinName10.Location = New System.Drawing.Point(0, 0)
        Me.lblJinName10.Name = "lblJinName10"
        Me.lblJinName10.Size = New System.Drawing.Size(431, 70)
        Me.lblJinName10.TabIndex = 3
        Me.lblJinName10.Text = "신경외과"
        Me.lblJinName10.TextAlignment = System.Drawing.StringAlignment.Center
        'PanelEx37
        Me.PanelEx37.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx37.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx37.Controls.Add(Me.lblSexAge10)
        Me.PanelEx37.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx37.Location = New System.Drawing.Point(954, 733)
        Me.PanelEx37.Name = "PanelEx37"
        Me.PanelEx37.Size = New System.Drawing.Size(279, 70)
        Me.PanelEx37.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx37.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.PanelEx37.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.PanelEx37.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx37.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx37.Style.GradientAngle = 90
        Me.PanelEx37.TabIndex = 774
        'lblSexAge10
        Me.lblSexAge10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblSexAge10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSexAge10.Font = New System.Drawing.Font("맑은 고딕", 39.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSexAge10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblSexAge10.Location = New System.Drawing.Point(0, 0)
        Me.lblSexAge10.Name = "lblSexAge10"
        Me.lblSexAge10.Size = New System.Drawing.Size(279, 70)
        Me.lblSexAge10.TabIndex = 4
        Me.lblSexAge10.Text = "남/47"
        Me.lblSexAge10.TextAlignment = System.Drawing.StringAlignment.Center
        'PanelEx55
        Me.PanelEx55.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx55.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx55.Controls.Add(Me.lblProgress10)
        Me.PanelEx55.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx55.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx55.Location = New System.Drawing.Point(1239, 733)
        Me.PanelEx55.Name = "PanelEx55"
        Me.PanelEx55.Size = New System.Drawing.Size(662, 70)
        Me.PanelEx55.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx55.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.PanelEx55.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.PanelEx55.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx55.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx55.Style.GradientAngle = 90
        Me.PanelEx55.TabIndex = 778
        'lblProgress10
        Me.lblProgress10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblProgress10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProgress10.Font = New System.Drawing.Font("맑은 고딕", 39.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProgress10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblProgress10.Location = New System.Drawing.Point(0, 0)
        Me.lblProgress10.Name = "lblProgress10"
        Me.lblProgress10.Size = New System.Drawing.Size(662, 70)
        Me.lblProgress10.TabIndex = 4
        Me.lblProgress10.Text = "수술대기중"
        Me.lblProgress10.TextAlignment = System.Drawing.StringAlignment.Center
        'PanelEx56
        Me.PanelEx56.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx56.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx56.Controls.Add(Me.lblPname10)
        Me.PanelEx56.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx56.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx56.Location = New System.Drawing.Point(440, 733)
        Me.PanelEx56.Name = "PanelEx56"
        Me.PanelEx56.Size = New System.Drawing.Size(508, 70)
        Me.PanelEx56.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx56.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.PanelEx56.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.PanelEx56.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx56.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx56.Style.GradientAngle = 90
        Me.PanelEx56.TabIndex = 782
        'lblPname10
        Me.lblPname10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblPname10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPname10.Font = New System.Drawing.Font("맑은 고딕", 39.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPname10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblPname10.Location = New System.Drawing.Point(0, 0)
        Me.lblPname10.Name = "lblPname10"
        Me.lblPname10.Size = New System.Drawing.Size(508, 70)
        Me.lblPname10.TabIndex = 4
        Me.lblPname10.Text = "홍길동"
        Me.lblPname10.TextAlignment = System.Drawing.StringAlignment.Center
        'pnlBack
        Me.pnlBack.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlBack.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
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
        Me.pnlBack.TabIndex = 47
        'Timer1
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1
        Me.Timer1.Tag = "시계"
        'Timer2
        Me.Timer2.Interval = 5000
        Me.Timer2.Tag = "로테이션"
        'SurgeryBoardForm
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1904, 1041)
        Me.Controls.Add(Me.pnlBack)
        Me.Controls.Add(Me.pnlBottom)
        Me.Controls.Add(Me.pnlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmJDPSuSul03"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "frmJDPSuSul03"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.pnlTop.ResumeLayout(False)
        Me.pnlBottom.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.PanelEx3.ResumeLayout(False)
        Me.PanelEx7.ResumeLayout(False)
        Me.PanelEx19.ResumeLayout(False)
        Me.PanelEx29.ResumeLayout(False)
        Me.PanelEx43.ResumeLayout(False)
        Me.PanelEx44.ResumeLayout(False)
        Me.PanelEx42.ResumeLayout(False)
        Me.PanelEx49.ResumeLayout(False)
        Me.PanelEx51.ResumeLayout(False)
        Me.PanelEx50.ResumeLayout(False)
        Me.PanelEx52.ResumeLayout(False)
        Me.PanelEx53.ResumeLayout(False)
        Me.PanelEx54.ResumeLayout(False)
        Me.PanelEx45.ResumeLayout(False)
        Me.PanelEx41.ResumeLayout(False)
        Me.PanelEx46.ResumeLayout(False)
        Me.PanelEx47.ResumeLayout(False)
        Me.PanelEx48.ResumeLayout(False)
        Me.PanelEx1.ResumeLayout(False)
        Me.PanelEx2.ResumeLayout(False)
        Me.PanelEx4.ResumeLayout(False)
        Me.PanelEx6.ResumeLayout(False)
        Me.PanelEx12.ResumeLayout(False)
        Me.PanelEx15.ResumeLayout(False)
        Me.PanelEx16.ResumeLayout(False)
        Me.PanelEx18.ResumeLayout(False)
        Me.PanelEx20.ResumeLayout(False)
        Me.PanelEx9.ResumeLayout(False)
        Me.PanelEx22.ResumeLayout(False)
        Me.PanelEx24.ResumeLayout(False)
        Me.PanelEx25.ResumeLayout(False)
        Me.PanelEx28.ResumeLayout(False)
        Me.PanelEx30.ResumeLayout(False)
        Me.PanelEx32.ResumeLayout(False)
        Me.PanelEx33.ResumeLayout(False)
        Me.PanelEx34.ResumeLayout(False)
        Me.PanelEx21.ResumeLayout(False)
        Me.PanelEx27.ResumeLayout(False)
        Me.PanelEx8.ResumeLayout(False)
        Me.PanelEx35.ResumeLayout(False)
        Me.PanelEx36.ResumeLayout(False)
        Me.PanelEx37.ResumeLayout(False)
        Me.PanelEx55.ResumeLayout(False)
        Me.PanelEx56.ResumeLayout(False)
        Me.pnlBack.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
