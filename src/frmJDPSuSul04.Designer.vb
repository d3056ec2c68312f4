<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmJDPSuSul04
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmJDPSuSul04))
        Me.pnlTop = New DevComponents.DotNetBar.PanelEx()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.btnclose = New System.Windows.Forms.Button()
        Me.lblTime = New DevComponents.DotNetBar.LabelX()
        Me.lblDate = New DevComponents.DotNetBar.LabelX()
        Me.lblHpName = New DevComponents.DotNetBar.LabelX()
        Me.pnlBottom = New DevComponents.DotNetBar.PanelEx()
        Me.txtInfo = New DevComponents.DotNetBar.LabelX()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.pnlAdv = New DevExpress.XtraEditors.PanelControl()
        Me.pnlAdimg = New DevExpress.XtraEditors.PanelControl()
        Me.pb_Adimg05 = New System.Windows.Forms.PictureBox()
        Me.pb_Adimg04 = New System.Windows.Forms.PictureBox()
        Me.pb_Adimg03 = New System.Windows.Forms.PictureBox()
        Me.pb_Adimg02 = New System.Windows.Forms.PictureBox()
        Me.pb_Adimg01 = New System.Windows.Forms.PictureBox()
        Me.pnlVideo = New DevExpress.XtraEditors.PanelControl()
        Me.pnlinfo = New DevExpress.XtraEditors.PanelControl()
        Me.pnlInfo_Middle = New DevExpress.XtraEditors.PanelControl()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.pnlProgress10 = New DevComponents.DotNetBar.PanelEx()
        Me.lblprogress10 = New DevComponents.DotNetBar.LabelX()
        Me.pnlAge10 = New DevComponents.DotNetBar.PanelEx()
        Me.lblAge10 = New DevComponents.DotNetBar.LabelX()
        Me.pnlN10 = New DevComponents.DotNetBar.PanelEx()
        Me.lblName10 = New DevComponents.DotNetBar.LabelX()
        Me.pnlProgress09 = New DevComponents.DotNetBar.PanelEx()
        Me.lblprogress09 = New DevComponents.DotNetBar.LabelX()
        Me.pnlAge09 = New DevComponents.DotNetBar.PanelEx()
        Me.lblAge09 = New DevComponents.DotNetBar.LabelX()
        Me.pnlN09 = New DevComponents.DotNetBar.PanelEx()
        Me.lblName09 = New DevComponents.DotNetBar.LabelX()
        Me.pnlProgress08 = New DevComponents.DotNetBar.PanelEx()
        Me.lblprogress08 = New DevComponents.DotNetBar.LabelX()
        Me.pnlAge08 = New DevComponents.DotNetBar.PanelEx()
        Me.lblAge08 = New DevComponents.DotNetBar.LabelX()
        Me.pnlN08 = New DevComponents.DotNetBar.PanelEx()
        Me.lblName08 = New DevComponents.DotNetBar.LabelX()
        Me.pnlProgress07 = New DevComponents.DotNetBar.PanelEx()
        Me.lblprogress07 = New DevComponents.DotNetBar.LabelX()
        Me.pnlAge07 = New DevComponents.DotNetBar.PanelEx()
        Me.lblAge07 = New DevComponents.DotNetBar.LabelX()
        Me.pnlN07 = New DevComponents.DotNetBar.PanelEx()
        Me.lblName07 = New DevComponents.DotNetBar.LabelX()
        Me.pnlProgress06 = New DevComponents.DotNetBar.PanelEx()
        Me.lblprogress06 = New DevComponents.DotNetBar.LabelX()
        Me.pnlAge06 = New DevComponents.DotNetBar.PanelEx()
        Me.lblAge06 = New DevComponents.DotNetBar.LabelX()
        Me.pnlN06 = New DevComponents.DotNetBar.PanelEx()
        Me.lblName06 = New DevComponents.DotNetBar.LabelX()
        Me.pnlProgress05 = New DevComponents.DotNetBar.PanelEx()
        Me.lblprogress05 = New DevComponents.DotNetBar.LabelX()
        Me.pnlAge05 = New DevComponents.DotNetBar.PanelEx()
        Me.lblAge05 = New DevComponents.DotNetBar.LabelX()
        Me.pnlN05 = New DevComponents.DotNetBar.PanelEx()
        Me.lblName05 = New DevComponents.DotNetBar.LabelX()
        Me.pnlProgress04 = New DevComponents.DotNetBar.PanelEx()
        Me.lblprogress04 = New DevComponents.DotNetBar.LabelX()
        Me.pnlAge04 = New DevComponents.DotNetBar.PanelEx()
        Me.lblAge04 = New DevComponents.DotNetBar.LabelX()
        Me.pnlN04 = New DevComponents.DotNetBar.PanelEx()
        Me.lblName04 = New DevComponents.DotNetBar.LabelX()
        Me.pnlProgress03 = New DevComponents.DotNetBar.PanelEx()
        Me.lblprogress03 = New DevComponents.DotNetBar.LabelX()
        Me.pnlAge03 = New DevComponents.DotNetBar.PanelEx()
        Me.lblAge03 = New DevComponents.DotNetBar.LabelX()
        Me.pnlN03 = New DevComponents.DotNetBar.PanelEx()
        Me.lblName03 = New DevComponents.DotNetBar.LabelX()
        Me.pnlProgress02 = New DevComponents.DotNetBar.PanelEx()
        Me.lblprogress02 = New DevComponents.DotNetBar.LabelX()
        Me.pnlAge02 = New DevComponents.DotNetBar.PanelEx()
        Me.lblAge02 = New DevComponents.DotNetBar.LabelX()
        Me.pnlN02 = New DevComponents.DotNetBar.PanelEx()
        Me.lblName02 = New DevComponents.DotNetBar.LabelX()
        Me.pnlProgress01 = New DevComponents.DotNetBar.PanelEx()
        Me.lblprogress01 = New DevComponents.DotNetBar.LabelX()
        Me.pnlAge01 = New DevComponents.DotNetBar.PanelEx()
        Me.lblAge01 = New DevComponents.DotNetBar.LabelX()
        Me.pnlN01 = New DevComponents.DotNetBar.PanelEx()
        Me.lblName01 = New DevComponents.DotNetBar.LabelX()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.lblProgressTitle = New DevComponents.DotNetBar.LabelX()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lblsexageTitle = New DevComponents.DotNetBar.LabelX()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblpNameTitle = New DevComponents.DotNetBar.LabelX()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.AxWindowsMediaPlayer1 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.ElementHosts = New System.Windows.Forms.Integration.ElementHost()
        Me.pnlTop.SuspendLayout()
        Me.pnlBottom.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.pnlAdv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlAdv.SuspendLayout()
        CType(Me.pnlAdimg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlAdimg.SuspendLayout()
        CType(Me.pb_Adimg05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Adimg04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Adimg03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Adimg02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Adimg01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlVideo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlVideo.SuspendLayout()
        CType(Me.pnlinfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlinfo.SuspendLayout()
        CType(Me.pnlInfo_Middle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlInfo_Middle.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.pnlProgress10.SuspendLayout()
        Me.pnlAge10.SuspendLayout()
        Me.pnlN10.SuspendLayout()
        Me.pnlProgress09.SuspendLayout()
        Me.pnlAge09.SuspendLayout()
        Me.pnlN09.SuspendLayout()
        Me.pnlProgress08.SuspendLayout()
        Me.pnlAge08.SuspendLayout()
        Me.pnlN08.SuspendLayout()
        Me.pnlProgress07.SuspendLayout()
        Me.pnlAge07.SuspendLayout()
        Me.pnlN07.SuspendLayout()
        Me.pnlProgress06.SuspendLayout()
        Me.pnlAge06.SuspendLayout()
        Me.pnlN06.SuspendLayout()
        Me.pnlProgress05.SuspendLayout()
        Me.pnlAge05.SuspendLayout()
        Me.pnlN05.SuspendLayout()
        Me.pnlProgress04.SuspendLayout()
        Me.pnlAge04.SuspendLayout()
        Me.pnlN04.SuspendLayout()
        Me.pnlProgress03.SuspendLayout()
        Me.pnlAge03.SuspendLayout()
        Me.pnlN03.SuspendLayout()
        Me.pnlProgress02.SuspendLayout()
        Me.pnlAge02.SuspendLayout()
        Me.pnlN02.SuspendLayout()
        Me.pnlProgress01.SuspendLayout()
        Me.pnlAge01.SuspendLayout()
        Me.pnlN01.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlTop
        '
        Me.pnlTop.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlTop.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.pnlTop.Controls.Add(Me.LabelX3)
        Me.pnlTop.Controls.Add(Me.btnclose)
        Me.pnlTop.Controls.Add(Me.lblTime)
        Me.pnlTop.Controls.Add(Me.lblDate)
        Me.pnlTop.Controls.Add(Me.lblHpName)
        Me.pnlTop.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Location = New System.Drawing.Point(0, 0)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(1920, 118)
        Me.pnlTop.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlTop.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.pnlTop.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.pnlTop.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemBorder
        Me.pnlTop.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.pnlTop.Style.GradientAngle = 90
        Me.pnlTop.TabIndex = 12
        '
        'LabelX3
        '
        Me.LabelX3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Font = New System.Drawing.Font("Microsoft NeoGothic", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX3.FontBold = True
        Me.LabelX3.ForeColor = System.Drawing.Color.White
        Me.LabelX3.Location = New System.Drawing.Point(412, 33)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(914, 81)
        Me.LabelX3.TabIndex = 13
        Me.LabelX3.Text = "(Current Status of Surgery)"
        '
        'btnclose
        '
        Me.btnclose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnclose.BackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.btnclose.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.btnclose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnclose.ForeColor = System.Drawing.Color.White
        Me.btnclose.Location = New System.Drawing.Point(1885, 12)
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
        Me.lblTime.Location = New System.Drawing.Point(1758, 78)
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
        Me.lblDate.Location = New System.Drawing.Point(1756, 50)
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
        Me.lblHpName.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblHpName.Font = New System.Drawing.Font("맑은 고딕", 50.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHpName.FontBold = True
        Me.lblHpName.ForeColor = System.Drawing.Color.White
        Me.lblHpName.Location = New System.Drawing.Point(3, 0)
        Me.lblHpName.Name = "lblHpName"
        Me.lblHpName.Size = New System.Drawing.Size(403, 115)
        Me.lblHpName.TabIndex = 2
        Me.lblHpName.Text = "수술실 현황 "
        '
        'pnlBottom
        '
        Me.pnlBottom.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlBottom.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.pnlBottom.Controls.Add(Me.txtInfo)
        Me.pnlBottom.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlBottom.Location = New System.Drawing.Point(0, 963)
        Me.pnlBottom.Name = "pnlBottom"
        Me.pnlBottom.Size = New System.Drawing.Size(1920, 117)
        Me.pnlBottom.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlBottom.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.pnlBottom.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.pnlBottom.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemBorder
        Me.pnlBottom.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.pnlBottom.Style.GradientAngle = 90
        Me.pnlBottom.TabIndex = 19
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
        'PanelControl1
        '
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.pnlAdv)
        Me.PanelControl1.Controls.Add(Me.pnlinfo)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 118)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1920, 845)
        Me.PanelControl1.TabIndex = 20
        '
        'pnlAdv
        '
        Me.pnlAdv.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlAdv.Controls.Add(Me.pnlAdimg)
        Me.pnlAdv.Controls.Add(Me.pnlVideo)
        Me.pnlAdv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlAdv.Location = New System.Drawing.Point(0, 0)
        Me.pnlAdv.Name = "pnlAdv"
        Me.pnlAdv.Size = New System.Drawing.Size(1326, 845)
        Me.pnlAdv.TabIndex = 1
        '
        'pnlAdimg
        '
        Me.pnlAdimg.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlAdimg.Controls.Add(Me.pb_Adimg05)
        Me.pnlAdimg.Controls.Add(Me.pb_Adimg04)
        Me.pnlAdimg.Controls.Add(Me.pb_Adimg03)
        Me.pnlAdimg.Controls.Add(Me.pb_Adimg02)
        Me.pnlAdimg.Controls.Add(Me.pb_Adimg01)
        Me.pnlAdimg.Location = New System.Drawing.Point(281, 75)
        Me.pnlAdimg.Name = "pnlAdimg"
        Me.pnlAdimg.Size = New System.Drawing.Size(143, 318)
        Me.pnlAdimg.TabIndex = 1
        Me.pnlAdimg.Visible = False
        '
        'pb_Adimg05
        '
        Me.pb_Adimg05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pb_Adimg05.Location = New System.Drawing.Point(0, 0)
        Me.pb_Adimg05.Name = "pb_Adimg05"
        Me.pb_Adimg05.Size = New System.Drawing.Size(143, 318)
        Me.pb_Adimg05.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pb_Adimg05.TabIndex = 1
        Me.pb_Adimg05.TabStop = False
        '
        'pb_Adimg04
        '
        Me.pb_Adimg04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pb_Adimg04.Location = New System.Drawing.Point(0, 0)
        Me.pb_Adimg04.Name = "pb_Adimg04"
        Me.pb_Adimg04.Size = New System.Drawing.Size(143, 318)
        Me.pb_Adimg04.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pb_Adimg04.TabIndex = 1
        Me.pb_Adimg04.TabStop = False
        '
        'pb_Adimg03
        '
        Me.pb_Adimg03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pb_Adimg03.Location = New System.Drawing.Point(0, 0)
        Me.pb_Adimg03.Name = "pb_Adimg03"
        Me.pb_Adimg03.Size = New System.Drawing.Size(143, 318)
        Me.pb_Adimg03.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pb_Adimg03.TabIndex = 1
        Me.pb_Adimg03.TabStop = False
        '
        'pb_Adimg02
        '
        Me.pb_Adimg02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pb_Adimg02.Location = New System.Drawing.Point(0, 0)
        Me.pb_Adimg02.Name = "pb_Adimg02"
        Me.pb_Adimg02.Size = New System.Drawing.Size(143, 318)
        Me.pb_Adimg02.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pb_Adimg02.TabIndex = 1
        Me.pb_Adimg02.TabStop = False
        '
        'pb_Adimg01
        '
        Me.pb_Adimg01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pb_Adimg01.Location = New System.Drawing.Point(0, 0)
        Me.pb_Adimg01.Name = "pb_Adimg01"
        Me.pb_Adimg01.Size = New System.Drawing.Size(143, 318)
        Me.pb_Adimg01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pb_Adimg01.TabIndex = 0
        Me.pb_Adimg01.TabStop = False
        '
        'pnlVideo
        '
        Me.pnlVideo.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlVideo.Controls.Add(Me.ElementHosts)
        Me.pnlVideo.Controls.Add(Me.AxWindowsMediaPlayer1)
        Me.pnlVideo.Location = New System.Drawing.Point(44, 75)
        Me.pnlVideo.Name = "pnlVideo"
        Me.pnlVideo.Size = New System.Drawing.Size(200, 318)
        Me.pnlVideo.TabIndex = 0
        Me.pnlVideo.Visible = False
        '
        'pnlinfo
        '
        Me.pnlinfo.Controls.Add(Me.pnlInfo_Middle)
        Me.pnlinfo.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlinfo.Location = New System.Drawing.Point(1326, 0)
        Me.pnlinfo.Name = "pnlinfo"
        Me.pnlinfo.Size = New System.Drawing.Size(594, 845)
        Me.pnlinfo.TabIndex = 0
        '
        'pnlInfo_Middle
        '
        Me.pnlInfo_Middle.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlInfo_Middle.Controls.Add(Me.TableLayoutPanel1)
        Me.pnlInfo_Middle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlInfo_Middle.Location = New System.Drawing.Point(2, 2)
        Me.pnlInfo_Middle.Name = "pnlInfo_Middle"
        Me.pnlInfo_Middle.Size = New System.Drawing.Size(590, 841)
        Me.pnlInfo_Middle.TabIndex = 2
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 28.57143!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 38.09524!))
        Me.TableLayoutPanel1.Controls.Add(Me.pnlProgress10, 2, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.pnlAge10, 1, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.pnlN10, 0, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.pnlProgress09, 2, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.pnlAge09, 1, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.pnlN09, 0, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.pnlProgress08, 2, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.pnlAge08, 1, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.pnlN08, 0, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.pnlProgress07, 2, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.pnlAge07, 1, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.pnlN07, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.pnlProgress06, 2, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.pnlAge06, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.pnlN06, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.pnlProgress05, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.pnlAge05, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.pnlN05, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.pnlProgress04, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.pnlAge04, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.pnlN04, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.pnlProgress03, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.pnlAge03, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.pnlN03, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.pnlProgress02, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.pnlAge02, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.pnlN02, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.pnlProgress01, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.pnlAge01, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.pnlN01, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel3, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel2, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 11
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(590, 841)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'pnlProgress10
        '
        Me.pnlProgress10.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlProgress10.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.pnlProgress10.Controls.Add(Me.lblprogress10)
        Me.pnlProgress10.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlProgress10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlProgress10.Location = New System.Drawing.Point(367, 762)
        Me.pnlProgress10.Name = "pnlProgress10"
        Me.pnlProgress10.Size = New System.Drawing.Size(220, 76)
        Me.pnlProgress10.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlProgress10.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.pnlProgress10.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.pnlProgress10.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemBorder
        Me.pnlProgress10.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.pnlProgress10.Style.GradientAngle = 90
        Me.pnlProgress10.TabIndex = 228
        '
        'lblprogress10
        '
        Me.lblprogress10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblprogress10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblprogress10.Font = New System.Drawing.Font("맑은 고딕", 24.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblprogress10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblprogress10.Location = New System.Drawing.Point(0, 0)
        Me.lblprogress10.Name = "lblprogress10"
        Me.lblprogress10.Size = New System.Drawing.Size(220, 76)
        Me.lblprogress10.TabIndex = 0
        Me.lblprogress10.Text = "신경외과"
        Me.lblprogress10.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlAge10
        '
        Me.pnlAge10.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlAge10.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.pnlAge10.Controls.Add(Me.lblAge10)
        Me.pnlAge10.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlAge10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlAge10.Location = New System.Drawing.Point(199, 762)
        Me.pnlAge10.Name = "pnlAge10"
        Me.pnlAge10.Size = New System.Drawing.Size(162, 76)
        Me.pnlAge10.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlAge10.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.pnlAge10.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.pnlAge10.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemBorder
        Me.pnlAge10.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.pnlAge10.Style.GradientAngle = 90
        Me.pnlAge10.TabIndex = 224
        '
        'lblAge10
        '
        Me.lblAge10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblAge10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAge10.Font = New System.Drawing.Font("맑은 고딕", 24.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAge10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblAge10.Location = New System.Drawing.Point(0, 0)
        Me.lblAge10.Name = "lblAge10"
        Me.lblAge10.Size = New System.Drawing.Size(162, 76)
        Me.lblAge10.TabIndex = 0
        Me.lblAge10.Text = "신경외과"
        Me.lblAge10.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlN10
        '
        Me.pnlN10.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlN10.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.pnlN10.Controls.Add(Me.lblName10)
        Me.pnlN10.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlN10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlN10.Location = New System.Drawing.Point(3, 762)
        Me.pnlN10.Name = "pnlN10"
        Me.pnlN10.Size = New System.Drawing.Size(190, 76)
        Me.pnlN10.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlN10.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.pnlN10.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.pnlN10.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemBorder
        Me.pnlN10.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.pnlN10.Style.GradientAngle = 90
        Me.pnlN10.TabIndex = 220
        '
        'lblName10
        '
        Me.lblName10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblName10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblName10.Font = New System.Drawing.Font("맑은 고딕", 24.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblName10.Location = New System.Drawing.Point(0, 0)
        Me.lblName10.Name = "lblName10"
        Me.lblName10.Size = New System.Drawing.Size(190, 76)
        Me.lblName10.TabIndex = 0
        Me.lblName10.Text = "신경외과"
        Me.lblName10.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlProgress09
        '
        Me.pnlProgress09.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlProgress09.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.pnlProgress09.Controls.Add(Me.lblprogress09)
        Me.pnlProgress09.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlProgress09.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlProgress09.Location = New System.Drawing.Point(367, 687)
        Me.pnlProgress09.Name = "pnlProgress09"
        Me.pnlProgress09.Size = New System.Drawing.Size(220, 69)
        Me.pnlProgress09.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlProgress09.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pnlProgress09.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pnlProgress09.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemBorder
        Me.pnlProgress09.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.pnlProgress09.Style.GradientAngle = 90
        Me.pnlProgress09.TabIndex = 216
        '
        'lblprogress09
        '
        Me.lblprogress09.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblprogress09.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblprogress09.Font = New System.Drawing.Font("맑은 고딕", 24.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblprogress09.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblprogress09.Location = New System.Drawing.Point(0, 0)
        Me.lblprogress09.Name = "lblprogress09"
        Me.lblprogress09.Size = New System.Drawing.Size(220, 69)
        Me.lblprogress09.TabIndex = 0
        Me.lblprogress09.Text = "신경외과"
        Me.lblprogress09.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlAge09
        '
        Me.pnlAge09.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlAge09.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.pnlAge09.Controls.Add(Me.lblAge09)
        Me.pnlAge09.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlAge09.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlAge09.Location = New System.Drawing.Point(199, 687)
        Me.pnlAge09.Name = "pnlAge09"
        Me.pnlAge09.Size = New System.Drawing.Size(162, 69)
        Me.pnlAge09.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlAge09.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.pnlAge09.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.pnlAge09.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemBorder
        Me.pnlAge09.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.pnlAge09.Style.GradientAngle = 90
        Me.pnlAge09.TabIndex = 212
        '
        'lblAge09
        '
        Me.lblAge09.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblAge09.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAge09.Font = New System.Drawing.Font("맑은 고딕", 24.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAge09.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblAge09.Location = New System.Drawing.Point(0, 0)
        Me.lblAge09.Name = "lblAge09"
        Me.lblAge09.Size = New System.Drawing.Size(162, 69)
        Me.lblAge09.TabIndex = 0
        Me.lblAge09.Text = "신경외과"
        Me.lblAge09.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlN09
        '
        Me.pnlN09.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlN09.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.pnlN09.Controls.Add(Me.lblName09)
        Me.pnlN09.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlN09.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlN09.Location = New System.Drawing.Point(3, 687)
        Me.pnlN09.Name = "pnlN09"
        Me.pnlN09.Size = New System.Drawing.Size(190, 69)
        Me.pnlN09.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlN09.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pnlN09.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pnlN09.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemBorder
        Me.pnlN09.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.pnlN09.Style.GradientAngle = 90
        Me.pnlN09.TabIndex = 208
        '
        'lblName09
        '
        Me.lblName09.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblName09.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblName09.Font = New System.Drawing.Font("맑은 고딕", 24.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName09.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblName09.Location = New System.Drawing.Point(0, 0)
        Me.lblName09.Name = "lblName09"
        Me.lblName09.Size = New System.Drawing.Size(190, 69)
        Me.lblName09.TabIndex = 0
        Me.lblName09.Text = "신경외과"
        Me.lblName09.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlProgress08
        '
        Me.pnlProgress08.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlProgress08.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.pnlProgress08.Controls.Add(Me.lblprogress08)
        Me.pnlProgress08.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlProgress08.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlProgress08.Location = New System.Drawing.Point(367, 612)
        Me.pnlProgress08.Name = "pnlProgress08"
        Me.pnlProgress08.Size = New System.Drawing.Size(220, 69)
        Me.pnlProgress08.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlProgress08.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.pnlProgress08.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.pnlProgress08.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemBorder
        Me.pnlProgress08.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.pnlProgress08.Style.GradientAngle = 90
        Me.pnlProgress08.TabIndex = 204
        '
        'lblprogress08
        '
        Me.lblprogress08.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblprogress08.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblprogress08.Font = New System.Drawing.Font("맑은 고딕", 24.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblprogress08.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblprogress08.Location = New System.Drawing.Point(0, 0)
        Me.lblprogress08.Name = "lblprogress08"
        Me.lblprogress08.Size = New System.Drawing.Size(220, 69)
        Me.lblprogress08.TabIndex = 0
        Me.lblprogress08.Text = "신경외과"
        Me.lblprogress08.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlAge08
        '
        Me.pnlAge08.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlAge08.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.pnlAge08.Controls.Add(Me.lblAge08)
        Me.pnlAge08.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlAge08.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlAge08.Location = New System.Drawing.Point(199, 612)
        Me.pnlAge08.Name = "pnlAge08"
        Me.pnlAge08.Size = New System.Drawing.Size(162, 69)
        Me.pnlAge08.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlAge08.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.pnlAge08.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.pnlAge08.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemBorder
        Me.pnlAge08.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.pnlAge08.Style.GradientAngle = 90
        Me.pnlAge08.TabIndex = 200
        '
        'lblAge08
        '
        Me.lblAge08.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblAge08.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAge08.Font = New System.Drawing.Font("맑은 고딕", 24.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAge08.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblAge08.Location = New System.Drawing.Point(0, 0)
        Me.lblAge08.Name = "lblAge08"
        Me.lblAge08.Size = New System.Drawing.Size(162, 69)
        Me.lblAge08.TabIndex = 0
        Me.lblAge08.Text = "신경외과"
        Me.lblAge08.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlN08
        '
        Me.pnlN08.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlN08.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.pnlN08.Controls.Add(Me.lblName08)
        Me.pnlN08.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlN08.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlN08.Location = New System.Drawing.Point(3, 612)
        Me.pnlN08.Name = "pnlN08"
        Me.pnlN08.Size = New System.Drawing.Size(190, 69)
        Me.pnlN08.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlN08.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.pnlN08.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.pnlN08.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemBorder
        Me.pnlN08.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.pnlN08.Style.GradientAngle = 90
        Me.pnlN08.TabIndex = 196
        '
        'lblName08
        '
        Me.lblName08.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblName08.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblName08.Font = New System.Drawing.Font("맑은 고딕", 24.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName08.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblName08.Location = New System.Drawing.Point(0, 0)
        Me.lblName08.Name = "lblName08"
        Me.lblName08.Size = New System.Drawing.Size(190, 69)
        Me.lblName08.TabIndex = 0
        Me.lblName08.Text = "신경외과"
        Me.lblName08.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlProgress07
        '
        Me.pnlProgress07.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlProgress07.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.pnlProgress07.Controls.Add(Me.lblprogress07)
        Me.pnlProgress07.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlProgress07.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlProgress07.Location = New System.Drawing.Point(367, 537)
        Me.pnlProgress07.Name = "pnlProgress07"
        Me.pnlProgress07.Size = New System.Drawing.Size(220, 69)
        Me.pnlProgress07.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlProgress07.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pnlProgress07.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pnlProgress07.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemBorder
        Me.pnlProgress07.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.pnlProgress07.Style.GradientAngle = 90
        Me.pnlProgress07.TabIndex = 192
        '
        'lblprogress07
        '
        Me.lblprogress07.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblprogress07.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblprogress07.Font = New System.Drawing.Font("맑은 고딕", 24.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblprogress07.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblprogress07.Location = New System.Drawing.Point(0, 0)
        Me.lblprogress07.Name = "lblprogress07"
        Me.lblprogress07.Size = New System.Drawing.Size(220, 69)
        Me.lblprogress07.TabIndex = 0
        Me.lblprogress07.Text = "신경외과"
        Me.lblprogress07.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlAge07
        '
        Me.pnlAge07.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlAge07.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.pnlAge07.Controls.Add(Me.lblAge07)
        Me.pnlAge07.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlAge07.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlAge07.Location = New System.Drawing.Point(199, 537)
        Me.pnlAge07.Name = "pnlAge07"
        Me.pnlAge07.Size = New System.Drawing.Size(162, 69)
        Me.pnlAge07.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlAge07.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.pnlAge07.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.pnlAge07.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemBorder
        Me.pnlAge07.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.pnlAge07.Style.GradientAngle = 90
        Me.pnlAge07.TabIndex = 188
        '
        'lblAge07
        '
        Me.lblAge07.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblAge07.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAge07.Font = New System.Drawing.Font("맑은 고딕", 24.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAge07.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblAge07.Location = New System.Drawing.Point(0, 0)
        Me.lblAge07.Name = "lblAge07"
        Me.lblAge07.Size = New System.Drawing.Size(162, 69)
        Me.lblAge07.TabIndex = 0
        Me.lblAge07.Text = "신경외과"
        Me.lblAge07.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlN07
        '
        Me.pnlN07.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlN07.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.pnlN07.Controls.Add(Me.lblName07)
        Me.pnlN07.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlN07.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlN07.Location = New System.Drawing.Point(3, 537)
        Me.pnlN07.Name = "pnlN07"
        Me.pnlN07.Size = New System.Drawing.Size(190, 69)
        Me.pnlN07.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlN07.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pnlN07.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pnlN07.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemBorder
        Me.pnlN07.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.pnlN07.Style.GradientAngle = 90
        Me.pnlN07.TabIndex = 184
        '
        'lblName07
        '
        Me.lblName07.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblName07.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblName07.Font = New System.Drawing.Font("맑은 고딕", 24.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName07.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblName07.Location = New System.Drawing.Point(0, 0)
        Me.lblName07.Name = "lblName07"
        Me.lblName07.Size = New System.Drawing.Size(190, 69)
        Me.lblName07.TabIndex = 0
        Me.lblName07.Text = "신경외과"
        Me.lblName07.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlProgress06
        '
        Me.pnlProgress06.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlProgress06.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.pnlProgress06.Controls.Add(Me.lblprogress06)
        Me.pnlProgress06.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlProgress06.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlProgress06.Location = New System.Drawing.Point(367, 462)
        Me.pnlProgress06.Name = "pnlProgress06"
        Me.pnlProgress06.Size = New System.Drawing.Size(220, 69)
        Me.pnlProgress06.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlProgress06.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.pnlProgress06.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.pnlProgress06.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemBorder
        Me.pnlProgress06.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.pnlProgress06.Style.GradientAngle = 90
        Me.pnlProgress06.TabIndex = 180
        '
        'lblprogress06
        '
        Me.lblprogress06.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblprogress06.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblprogress06.Font = New System.Drawing.Font("맑은 고딕", 24.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblprogress06.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblprogress06.Location = New System.Drawing.Point(0, 0)
        Me.lblprogress06.Name = "lblprogress06"
        Me.lblprogress06.Size = New System.Drawing.Size(220, 69)
        Me.lblprogress06.TabIndex = 0
        Me.lblprogress06.Text = "신경외과"
        Me.lblprogress06.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlAge06
        '
        Me.pnlAge06.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlAge06.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.pnlAge06.Controls.Add(Me.lblAge06)
        Me.pnlAge06.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlAge06.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlAge06.Location = New System.Drawing.Point(199, 462)
        Me.pnlAge06.Name = "pnlAge06"
        Me.pnlAge06.Size = New System.Drawing.Size(162, 69)
        Me.pnlAge06.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlAge06.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.pnlAge06.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.pnlAge06.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemBorder
        Me.pnlAge06.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.pnlAge06.Style.GradientAngle = 90
        Me.pnlAge06.TabIndex = 176
        '
        'lblAge06
        '
        Me.lblAge06.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblAge06.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAge06.Font = New System.Drawing.Font("맑은 고딕", 24.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAge06.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblAge06.Location = New System.Drawing.Point(0, 0)
        Me.lblAge06.Name = "lblAge06"
        Me.lblAge06.Size = New System.Drawing.Size(162, 69)
        Me.lblAge06.TabIndex = 0
        Me.lblAge06.Text = "신경외과"
        Me.lblAge06.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlN06
        '
        Me.pnlN06.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlN06.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.pnlN06.Controls.Add(Me.lblName06)
        Me.pnlN06.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlN06.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlN06.Location = New System.Drawing.Point(3, 462)
        Me.pnlN06.Name = "pnlN06"
        Me.pnlN06.Size = New System.Drawing.Size(190, 69)
        Me.pnlN06.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlN06.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.pnlN06.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.pnlN06.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemBorder
        Me.pnlN06.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.pnlN06.Style.GradientAngle = 90
        Me.pnlN06.TabIndex = 172
        '
        'lblName06
        '
        Me.lblName06.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblName06.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblName06.Font = New System.Drawing.Font("맑은 고딕", 24.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName06.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblName06.Location = New System.Drawing.Point(0, 0)
        Me.lblName06.Name = "lblName06"
        Me.lblName06.Size = New System.Drawing.Size(190, 69)
        Me.lblName06.TabIndex = 0
        Me.lblName06.Text = "신경외과"
        Me.lblName06.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlProgress05
        '
        Me.pnlProgress05.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlProgress05.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.pnlProgress05.Controls.Add(Me.lblprogress05)
        Me.pnlProgress05.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlProgress05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlProgress05.Location = New System.Drawing.Point(367, 387)
        Me.pnlProgress05.Name = "pnlProgress05"
        Me.pnlProgress05.Size = New System.Drawing.Size(220, 69)
        Me.pnlProgress05.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlProgress05.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pnlProgress05.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pnlProgress05.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemBorder
        Me.pnlProgress05.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.pnlProgress05.Style.GradientAngle = 90
        Me.pnlProgress05.TabIndex = 168
        '
        'lblprogress05
        '
        Me.lblprogress05.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblprogress05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblprogress05.Font = New System.Drawing.Font("맑은 고딕", 24.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblprogress05.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblprogress05.Location = New System.Drawing.Point(0, 0)
        Me.lblprogress05.Name = "lblprogress05"
        Me.lblprogress05.Size = New System.Drawing.Size(220, 69)
        Me.lblprogress05.TabIndex = 0
        Me.lblprogress05.Text = "신경외과"
        Me.lblprogress05.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlAge05
        '
        Me.pnlAge05.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlAge05.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.pnlAge05.Controls.Add(Me.lblAge05)
        Me.pnlAge05.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlAge05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlAge05.Location = New System.Drawing.Point(199, 387)
        Me.pnlAge05.Name = "pnlAge05"
        Me.pnlAge05.Size = New System.Drawing.Size(162, 69)
        Me.pnlAge05.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlAge05.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.pnlAge05.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.pnlAge05.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemBorder
        Me.pnlAge05.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.pnlAge05.Style.GradientAngle = 90
        Me.pnlAge05.TabIndex = 164
        '
        'lblAge05
        '
        Me.lblAge05.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblAge05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAge05.Font = New System.Drawing.Font("맑은 고딕", 24.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAge05.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblAge05.Location = New System.Drawing.Point(0, 0)
        Me.lblAge05.Name = "lblAge05"
        Me.lblAge05.Size = New System.Drawing.Size(162, 69)
        Me.lblAge05.TabIndex = 0
        Me.lblAge05.Text = "신경외과"
        Me.lblAge05.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlN05
        '
        Me.pnlN05.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlN05.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.pnlN05.Controls.Add(Me.lblName05)
        Me.pnlN05.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlN05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlN05.Location = New System.Drawing.Point(3, 387)
        Me.pnlN05.Name = "pnlN05"
        Me.pnlN05.Size = New System.Drawing.Size(190, 69)
        Me.pnlN05.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlN05.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pnlN05.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pnlN05.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemBorder
        Me.pnlN05.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.pnlN05.Style.GradientAngle = 90
        Me.pnlN05.TabIndex = 160
        '
        'lblName05
        '
        Me.lblName05.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblName05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblName05.Font = New System.Drawing.Font("맑은 고딕", 24.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName05.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblName05.Location = New System.Drawing.Point(0, 0)
        Me.lblName05.Name = "lblName05"
        Me.lblName05.Size = New System.Drawing.Size(190, 69)
        Me.lblName05.TabIndex = 0
        Me.lblName05.Text = "신경외과"
        Me.lblName05.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlProgress04
        '
        Me.pnlProgress04.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlProgress04.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.pnlProgress04.Controls.Add(Me.lblprogress04)
        Me.pnlProgress04.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlProgress04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlProgress04.Location = New System.Drawing.Point(367, 312)
        Me.pnlProgress04.Name = "pnlProgress04"
        Me.pnlProgress04.Size = New System.Drawing.Size(220, 69)
        Me.pnlProgress04.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlProgress04.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.pnlProgress04.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.pnlProgress04.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemBorder
        Me.pnlProgress04.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.pnlProgress04.Style.GradientAngle = 90
        Me.pnlProgress04.TabIndex = 156
        '
        'lblprogress04
        '
        Me.lblprogress04.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblprogress04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblprogress04.Font = New System.Drawing.Font("맑은 고딕", 24.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblprogress04.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblprogress04.Location = New System.Drawing.Point(0, 0)
        Me.lblprogress04.Name = "lblprogress04"
        Me.lblprogress04.Size = New System.Drawing.Size(220, 69)
        Me.lblprogress04.TabIndex = 0
        Me.lblprogress04.Text = "신경외과"
        Me.lblprogress04.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlAge04
        '
        Me.pnlAge04.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlAge04.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.pnlAge04.Controls.Add(Me.lblAge04)
        Me.pnlAge04.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlAge04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlAge04.Location = New System.Drawing.Point(199, 312)
        Me.pnlAge04.Name = "pnlAge04"
        Me.pnlAge04.Size = New System.Drawing.Size(162, 69)
        Me.pnlAge04.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlAge04.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.pnlAge04.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.pnlAge04.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemBorder
        Me.pnlAge04.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.pnlAge04.Style.GradientAngle = 90
        Me.pnlAge04.TabIndex = 152
        '
        'lblAge04
        '
        Me.lblAge04.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblAge04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAge04.Font = New System.Drawing.Font("맑은 고딕", 24.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAge04.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblAge04.Location = New System.Drawing.Point(0, 0)
        Me.lblAge04.Name = "lblAge04"
        Me.lblAge04.Size = New System.Drawing.Size(162, 69)
        Me.lblAge04.TabIndex = 0
        Me.lblAge04.Text = "신경외과"
        Me.lblAge04.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlN04
        '
        Me.pnlN04.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlN04.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.pnlN04.Controls.Add(Me.lblName04)
        Me.pnlN04.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlN04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlN04.Location = New System.Drawing.Point(3, 312)
        Me.pnlN04.Name = "pnlN04"
        Me.pnlN04.Size = New System.Drawing.Size(190, 69)
        Me.pnlN04.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlN04.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.pnlN04.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.pnlN04.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemBorder
        Me.pnlN04.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.pnlN04.Style.GradientAngle = 90
        Me.pnlN04.TabIndex = 148
        '
        'lblName04
        '
        Me.lblName04.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblName04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblName04.Font = New System.Drawing.Font("맑은 고딕", 24.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName04.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblName04.Location = New System.Drawing.Point(0, 0)
        Me.lblName04.Name = "lblName04"
        Me.lblName04.Size = New System.Drawing.Size(190, 69)
        Me.lblName04.TabIndex = 0
        Me.lblName04.Text = "신경외과"
        Me.lblName04.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlProgress03
        '
        Me.pnlProgress03.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlProgress03.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.pnlProgress03.Controls.Add(Me.lblprogress03)
        Me.pnlProgress03.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlProgress03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlProgress03.Location = New System.Drawing.Point(367, 237)
        Me.pnlProgress03.Name = "pnlProgress03"
        Me.pnlProgress03.Size = New System.Drawing.Size(220, 69)
        Me.pnlProgress03.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlProgress03.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pnlProgress03.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pnlProgress03.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemBorder
        Me.pnlProgress03.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.pnlProgress03.Style.GradientAngle = 90
        Me.pnlProgress03.TabIndex = 144
        '
        'lblprogress03
        '
        Me.lblprogress03.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblprogress03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblprogress03.Font = New System.Drawing.Font("맑은 고딕", 24.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblprogress03.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblprogress03.Location = New System.Drawing.Point(0, 0)
        Me.lblprogress03.Name = "lblprogress03"
        Me.lblprogress03.Size = New System.Drawing.Size(220, 69)
        Me.lblprogress03.TabIndex = 0
        Me.lblprogress03.Text = "신경외과"
        Me.lblprogress03.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlAge03
        '
        Me.pnlAge03.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlAge03.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.pnlAge03.Controls.Add(Me.lblAge03)
        Me.pnlAge03.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlAge03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlAge03.Location = New System.Drawing.Point(199, 237)
        Me.pnlAge03.Name = "pnlAge03"
        Me.pnlAge03.Size = New System.Drawing.Size(162, 69)
        Me.pnlAge03.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlAge03.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.pnlAge03.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.pnlAge03.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemBorder
        Me.pnlAge03.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.pnlAge03.Style.GradientAngle = 90
        Me.pnlAge03.TabIndex = 140
        '
        'lblAge03
        '
        Me.lblAge03.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblAge03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAge03.Font = New System.Drawing.Font("맑은 고딕", 24.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAge03.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblAge03.Location = New System.Drawing.Point(0, 0)
        Me.lblAge03.Name = "lblAge03"
        Me.lblAge03.Size = New System.Drawing.Size(162, 69)
        Me.lblAge03.TabIndex = 0
        Me.lblAge03.Text = "신경외과"
        Me.lblAge03.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlN03
        '
        Me.pnlN03.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlN03.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.pnlN03.Controls.Add(Me.lblName03)
        Me.pnlN03.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlN03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlN03.Location = New System.Drawing.Point(3, 237)
        Me.pnlN03.Name = "pnlN03"
        Me.pnlN03.Size = New System.Drawing.Size(190, 69)
        Me.pnlN03.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlN03.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pnlN03.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pnlN03.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemBorder
        Me.pnlN03.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.pnlN03.Style.GradientAngle = 90
        Me.pnlN03.TabIndex = 136
        '
        'lblName03
        '
        Me.lblName03.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblName03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblName03.Font = New System.Drawing.Font("맑은 고딕", 24.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName03.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblName03.Location = New System.Drawing.Point(0, 0)
        Me.lblName03.Name = "lblName03"
        Me.lblName03.Size = New System.Drawing.Size(190, 69)
        Me.lblName03.TabIndex = 0
        Me.lblName03.Text = "신경외과"
        Me.lblName03.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlProgress02
        '
        Me.pnlProgress02.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlProgress02.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.pnlProgress02.Controls.Add(Me.lblprogress02)
        Me.pnlProgress02.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlProgress02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlProgress02.Location = New System.Drawing.Point(367, 162)
        Me.pnlProgress02.Name = "pnlProgress02"
        Me.pnlProgress02.Size = New System.Drawing.Size(220, 69)
        Me.pnlProgress02.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlProgress02.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.pnlProgress02.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.pnlProgress02.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemBorder
        Me.pnlProgress02.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.pnlProgress02.Style.GradientAngle = 90
        Me.pnlProgress02.TabIndex = 132
        '
        'lblprogress02
        '
        Me.lblprogress02.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblprogress02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblprogress02.Font = New System.Drawing.Font("맑은 고딕", 24.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblprogress02.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblprogress02.Location = New System.Drawing.Point(0, 0)
        Me.lblprogress02.Name = "lblprogress02"
        Me.lblprogress02.Size = New System.Drawing.Size(220, 69)
        Me.lblprogress02.TabIndex = 0
        Me.lblprogress02.Text = "신경외과"
        Me.lblprogress02.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlAge02
        '
        Me.pnlAge02.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlAge02.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.pnlAge02.Controls.Add(Me.lblAge02)
        Me.pnlAge02.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlAge02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlAge02.Location = New System.Drawing.Point(199, 162)
        Me.pnlAge02.Name = "pnlAge02"
        Me.pnlAge02.Size = New System.Drawing.Size(162, 69)
        Me.pnlAge02.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlAge02.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.pnlAge02.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.pnlAge02.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemBorder
        Me.pnlAge02.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.pnlAge02.Style.GradientAngle = 90
        Me.pnlAge02.TabIndex = 128
        '
        'lblAge02
        '
        Me.lblAge02.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblAge02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAge02.Font = New System.Drawing.Font("맑은 고딕", 24.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAge02.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblAge02.Location = New System.Drawing.Point(0, 0)
        Me.lblAge02.Name = "lblAge02"
        Me.lblAge02.Size = New System.Drawing.Size(162, 69)
        Me.lblAge02.TabIndex = 0
        Me.lblAge02.Text = "신경외과"
        Me.lblAge02.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlN02
        '
        Me.pnlN02.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlN02.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.pnlN02.Controls.Add(Me.lblName02)
        Me.pnlN02.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlN02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlN02.Location = New System.Drawing.Point(3, 162)
        Me.pnlN02.Name = "pnlN02"
        Me.pnlN02.Size = New System.Drawing.Size(190, 69)
        Me.pnlN02.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlN02.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.pnlN02.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.pnlN02.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemBorder
        Me.pnlN02.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.pnlN02.Style.GradientAngle = 90
        Me.pnlN02.TabIndex = 124
        '
        'lblName02
        '
        Me.lblName02.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblName02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblName02.Font = New System.Drawing.Font("맑은 고딕", 24.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName02.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblName02.Location = New System.Drawing.Point(0, 0)
        Me.lblName02.Name = "lblName02"
        Me.lblName02.Size = New System.Drawing.Size(190, 69)
        Me.lblName02.TabIndex = 0
        Me.lblName02.Text = "신경외과"
        Me.lblName02.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlProgress01
        '
        Me.pnlProgress01.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlProgress01.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.pnlProgress01.Controls.Add(Me.lblprogress01)
        Me.pnlProgress01.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlProgress01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlProgress01.Location = New System.Drawing.Point(367, 87)
        Me.pnlProgress01.Name = "pnlProgress01"
        Me.pnlProgress01.Size = New System.Drawing.Size(220, 69)
        Me.pnlProgress01.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlProgress01.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pnlProgress01.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pnlProgress01.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemBorder
        Me.pnlProgress01.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.pnlProgress01.Style.GradientAngle = 90
        Me.pnlProgress01.TabIndex = 120
        '
        'lblprogress01
        '
        Me.lblprogress01.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblprogress01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblprogress01.Font = New System.Drawing.Font("맑은 고딕", 24.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblprogress01.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblprogress01.Location = New System.Drawing.Point(0, 0)
        Me.lblprogress01.Name = "lblprogress01"
        Me.lblprogress01.Size = New System.Drawing.Size(220, 69)
        Me.lblprogress01.TabIndex = 0
        Me.lblprogress01.Text = "신경외과"
        Me.lblprogress01.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlAge01
        '
        Me.pnlAge01.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlAge01.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.pnlAge01.Controls.Add(Me.lblAge01)
        Me.pnlAge01.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlAge01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlAge01.Location = New System.Drawing.Point(199, 87)
        Me.pnlAge01.Name = "pnlAge01"
        Me.pnlAge01.Size = New System.Drawing.Size(162, 69)
        Me.pnlAge01.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlAge01.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.pnlAge01.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.pnlAge01.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemBorder
        Me.pnlAge01.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.pnlAge01.Style.GradientAngle = 90
        Me.pnlAge01.TabIndex = 116
        '
        'lblAge01
        '
        Me.lblAge01.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblAge01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAge01.Font = New System.Drawing.Font("맑은 고딕", 24.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAge01.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblAge01.Location = New System.Drawing.Point(0, 0)
        Me.lblAge01.Name = "lblAge01"
        Me.lblAge01.Size = New System.Drawing.Size(162, 69)
        Me.lblAge01.TabIndex = 0
        Me.lblAge01.Text = "신경외과"
        Me.lblAge01.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlN01
        '
        Me.pnlN01.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlN01.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.pnlN01.Controls.Add(Me.lblName01)
        Me.pnlN01.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlN01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlN01.Location = New System.Drawing.Point(3, 87)
        Me.pnlN01.Name = "pnlN01"
        Me.pnlN01.Size = New System.Drawing.Size(190, 69)
        Me.pnlN01.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlN01.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pnlN01.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pnlN01.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemBorder
        Me.pnlN01.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.pnlN01.Style.GradientAngle = 90
        Me.pnlN01.TabIndex = 112
        '
        'lblName01
        '
        Me.lblName01.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblName01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblName01.Font = New System.Drawing.Font("맑은 고딕", 24.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName01.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblName01.Location = New System.Drawing.Point(0, 0)
        Me.lblName01.Name = "lblName01"
        Me.lblName01.Size = New System.Drawing.Size(190, 69)
        Me.lblName01.TabIndex = 0
        Me.lblName01.Text = "신경외과"
        Me.lblName01.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.Panel3.Controls.Add(Me.lblProgressTitle)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(367, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(220, 78)
        Me.Panel3.TabIndex = 2
        '
        'lblProgressTitle
        '
        Me.lblProgressTitle.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblProgressTitle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProgressTitle.Font = New System.Drawing.Font("맑은 고딕", 35.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblProgressTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblProgressTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblProgressTitle.Name = "lblProgressTitle"
        Me.lblProgressTitle.Size = New System.Drawing.Size(220, 78)
        Me.lblProgressTitle.TabIndex = 2
        Me.lblProgressTitle.Text = "진행상황"
        Me.lblProgressTitle.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.Panel2.Controls.Add(Me.lblsexageTitle)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(199, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(162, 78)
        Me.Panel2.TabIndex = 1
        '
        'lblsexageTitle
        '
        Me.lblsexageTitle.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblsexageTitle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblsexageTitle.Font = New System.Drawing.Font("맑은 고딕", 30.25!, System.Drawing.FontStyle.Bold)
        Me.lblsexageTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblsexageTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblsexageTitle.Name = "lblsexageTitle"
        Me.lblsexageTitle.Size = New System.Drawing.Size(162, 78)
        Me.lblsexageTitle.TabIndex = 2
        Me.lblsexageTitle.Text = "성/나이"
        Me.lblsexageTitle.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.Panel1.Controls.Add(Me.lblpNameTitle)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(190, 78)
        Me.Panel1.TabIndex = 0
        '
        'lblpNameTitle
        '
        Me.lblpNameTitle.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblpNameTitle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblpNameTitle.Font = New System.Drawing.Font("맑은 고딕", 35.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblpNameTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.lblpNameTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblpNameTitle.Name = "lblpNameTitle"
        Me.lblpNameTitle.Size = New System.Drawing.Size(190, 78)
        Me.lblpNameTitle.TabIndex = 1
        Me.lblpNameTitle.Text = "환자명"
        Me.lblpNameTitle.TextAlignment = System.Drawing.StringAlignment.Center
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
        'Timer4
        '
        Me.Timer4.Interval = 5000
        Me.Timer4.Tag = "이미지광고"
        '
        'AxWindowsMediaPlayer1
        '
        Me.AxWindowsMediaPlayer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AxWindowsMediaPlayer1.Enabled = True
        Me.AxWindowsMediaPlayer1.Location = New System.Drawing.Point(0, 0)
        Me.AxWindowsMediaPlayer1.Name = "AxWindowsMediaPlayer1"
        Me.AxWindowsMediaPlayer1.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWindowsMediaPlayer1.Size = New System.Drawing.Size(200, 318)
        Me.AxWindowsMediaPlayer1.TabIndex = 1
        '
        'ElementHosts
        '
        Me.ElementHosts.BackColor = System.Drawing.Color.Black
        Me.ElementHosts.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ElementHosts.Location = New System.Drawing.Point(0, 0)
        Me.ElementHosts.Name = "ElementHosts"
        Me.ElementHosts.Size = New System.Drawing.Size(200, 318)
        Me.ElementHosts.TabIndex = 2
        Me.ElementHosts.Text = "ElementHost2"
        Me.ElementHosts.Child = Nothing
        '
        'frmJDPSuSul04
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1920, 1080)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.pnlBottom)
        Me.Controls.Add(Me.pnlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmJDPSuSul04"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "frmJDPSuSul04"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.pnlTop.ResumeLayout(False)
        Me.pnlBottom.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.pnlAdv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlAdv.ResumeLayout(False)
        CType(Me.pnlAdimg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlAdimg.ResumeLayout(False)
        CType(Me.pb_Adimg05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Adimg04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Adimg03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Adimg02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Adimg01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlVideo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlVideo.ResumeLayout(False)
        CType(Me.pnlinfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlinfo.ResumeLayout(False)
        CType(Me.pnlInfo_Middle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlInfo_Middle.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.pnlProgress10.ResumeLayout(False)
        Me.pnlAge10.ResumeLayout(False)
        Me.pnlN10.ResumeLayout(False)
        Me.pnlProgress09.ResumeLayout(False)
        Me.pnlAge09.ResumeLayout(False)
        Me.pnlN09.ResumeLayout(False)
        Me.pnlProgress08.ResumeLayout(False)
        Me.pnlAge08.ResumeLayout(False)
        Me.pnlN08.ResumeLayout(False)
        Me.pnlProgress07.ResumeLayout(False)
        Me.pnlAge07.ResumeLayout(False)
        Me.pnlN07.ResumeLayout(False)
        Me.pnlProgress06.ResumeLayout(False)
        Me.pnlAge06.ResumeLayout(False)
        Me.pnlN06.ResumeLayout(False)
        Me.pnlProgress05.ResumeLayout(False)
        Me.pnlAge05.ResumeLayout(False)
        Me.pnlN05.ResumeLayout(False)
        Me.pnlProgress04.ResumeLayout(False)
        Me.pnlAge04.ResumeLayout(False)
        Me.pnlN04.ResumeLayout(False)
        Me.pnlProgress03.ResumeLayout(False)
        Me.pnlAge03.ResumeLayout(False)
        Me.pnlN03.ResumeLayout(False)
        Me.pnlProgress02.ResumeLayout(False)
        Me.pnlAge02.ResumeLayout(False)
        Me.pnlN02.ResumeLayout(False)
        Me.pnlProgress01.ResumeLayout(False)
        Me.pnlAge01.ResumeLayout(False)
        Me.pnlN01.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pnlTop As DevComponents.DotNetBar.PanelEx
    Friend WithEvents btnclose As System.Windows.Forms.Button
    Friend WithEvents lblTime As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblDate As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblHpName As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlBottom As DevComponents.DotNetBar.PanelEx
    Friend WithEvents txtInfo As DevComponents.DotNetBar.LabelX
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlAdv As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlinfo As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlInfo_Middle As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents lblProgressTitle As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblsexageTitle As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblpNameTitle As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlN01 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lblName01 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlProgress10 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lblprogress10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlAge10 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lblAge10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlN10 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lblName10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlProgress09 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lblprogress09 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlAge09 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lblAge09 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlN09 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lblName09 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlProgress08 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lblprogress08 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlAge08 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lblAge08 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlN08 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lblName08 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlProgress07 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lblprogress07 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlAge07 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lblAge07 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlN07 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lblName07 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlProgress06 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lblprogress06 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlAge06 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lblAge06 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlN06 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lblName06 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlProgress05 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lblprogress05 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlAge05 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lblAge05 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlN05 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lblName05 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlProgress04 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lblprogress04 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlAge04 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lblAge04 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlN04 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lblName04 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlProgress03 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lblprogress03 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlAge03 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lblAge03 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlN03 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lblName03 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlProgress02 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lblprogress02 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlAge02 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lblAge02 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlN02 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lblName02 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlProgress01 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lblprogress01 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlAge01 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lblAge01 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlVideo As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlAdimg As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pb_Adimg05 As PictureBox
    Friend WithEvents pb_Adimg04 As PictureBox
    Friend WithEvents pb_Adimg03 As PictureBox
    Friend WithEvents pb_Adimg02 As PictureBox
    Friend WithEvents pb_Adimg01 As PictureBox
    Friend WithEvents Timer1 As Timer
    Friend WithEvents Timer2 As Timer
    Friend WithEvents Timer4 As Timer
    Friend WithEvents AxWindowsMediaPlayer1 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents ElementHosts As Integration.ElementHost
End Class
