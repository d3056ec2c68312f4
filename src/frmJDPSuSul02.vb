' Shows today's operations on a seven-row status board and scrolls an announcement line beneath
' it. showDaegiDisplay queries the operation table and fills the rows through the JinName, PName,
' SA and Progress lookups. It also advances currentIndex, so each Timer2 tick shows the next page
' of seven. Load sets the fonts, draws the first page and then enters AnneSet, whose loop moves
' the announcement left and pumps messages with DoEvents, so the timers, clicks and keys keep
' working while Load has not returned. escExit, set by the close button, Escape or FormClosing, is
' the only way out of that loop, after which Load queues Dispose.
Imports pelnodexModCommon.modCommon
Imports System.Threading.Thread
Imports cspControls

Public Class frmJDPSuSul02
    Public Public_Main As Object
    ''' <summary>
    ''' Display options read by Load, the query and the ticker; its values must be set before the
    ''' form is shown, since Load reads them at once.
    ''' </summary>
    Friend JDPst As DisplaySettings
    Dim screenWidth As Integer = 0
    Dim screenheight As Integer = 0
    ''' <summary>
    ''' Polled by the ticker loop in AnneSet after each step; setting it True lets Load run on to
    ''' the queued Dispose.
    ''' </summary>
    Friend escExit As Boolean = False
    Dim setupForm As frmGallevelDPset
    Dim rotationNum As Integer
    Dim rotRow As Integer
    Dim maxRotRow As Integer
    ''' <summary>
    ''' Index into the query result of the first row on the next page; kept across ticks so each
    ''' refresh moves on by seven.
    ''' </summary>
    Dim currentIndex As Integer = 0
    ''' <summary>
    ''' Number of label rows on the board; the lookup functions cover exactly 1 to 7, so changing it
    ''' needs matching labels and cases.
    ''' </summary>
    Const DISPLAY_ROW_COUNT = 7
    Private Sub frmJDPSuSul02_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblTime.ForeColor = Color.White
        lblDate.ForeColor = Color.White
        lblTime.BackColor = Color.Transparent
        lblDate.BackColor = Color.Transparent

        setupForm = Me.Owner

        ' Timer2's interval comes from the settings only when rotation is "1"; otherwise the
        ' designer's interval stays, and showDaegiDisplay still starts Timer2.
        If JDPst.rotation = "1" Then Timer2.Interval = JDPst.rspeed  ''넘어가는 속도 설정

        fontset()
        showDaegiDisplay()
        ' AnneSet does not return until escExit is set, so the rest of Load runs only when the
        ' board is being closed.
        AnneSet()
        ' Disposed once Show has returned: Mono cannot finish showing a form disposed in its Load.
        Me.BeginInvoke(New MethodInvoker(AddressOf Me.Dispose))
    End Sub
    Private Sub showDaegiDisplay()
        Dim strSql As String
        Dim dt As DataTable
        Dim strDate As String

        Dim row As Integer
        Dim timeGap As Integer
        Dim firstletterofcompletiontime As String

        strDate = Date.Now.ToString("yyyyMMdd")
        timeGap = 0
        ' The first character picks the mode: "0" hides finished operations, while "1" keeps those
        ' finished within the minutes given by the rest of the string, so "130" gives timeGap -30.
        ' Any other leading digit leaves timeGap at 0.
        firstletterofcompletiontime = Strings.Left(JDPst.complationMinute, 1)
        Select Case firstletterofcompletiontime
            Case 0
                timeGap = 0
            Case 1
                timeGap = -Val(Mid(JDPst.complationMinute, 2))
        End Select

        ' Cancelled rows (op_dc '1') are dropped, and a row counts as today's if any of its three
        ' date columns equals today's yyyyMMdd. The parenthesis opened after AND is closed by one
        ' of the two endings below.
        strSql = String.Format(" SELECT * FROM operation WHERE 
                op_dc <> '1' 
                And (op_y_symd = '{0}' 
                OR op_symd = '{1}' 
                OR op_h_symd = '{2}'  ) 
                AND (
                op_gubun = '1' or 
                op_gubun = '2' or 
                op_gubun = '3' or
                op_gubun = '4' ", strDate, strDate, strDate)

        ' With no gap, only statuses 1 to 4 appear.
        If timeGap = 0 Then
            strSql = strSql & ") AND op_gubun <> '5' ORDER BY op_y_stime, op_stime, op_h_stime, op_gubun "
        Else

            ' op_etime is compared as a 4-digit HHmm string. At 14:10 with a 30-minute gap, rows
            ' with op_etime > '1340' are kept. A cutoff that falls before midnight gives '', so at
            ' 00:10 every row finished today is kept.
            strSql = strSql & String.Format(" or                 
                (op_gubun = '5' AND op_etime > '{0}')) 
                ORDER BY op_y_stime, op_stime, op_h_stime, op_gubun", If(Date.Now.AddMinutes(timeGap) < Date.Today, "", Date.Now.AddMinutes(timeGap).ToString("HHmm")))

        End If

        dt = My_SELECT(myCon, strSql, WSREC.DBDir)

        ' With no rows, the labels are blanked and the timer keeps polling; currentIndex is left
        ' as is and is reset by the check below once rows return.
        If dt.Rows.Count = 0 Then
            displayInit()
            Timer2.Start()
            Exit Sub
        End If
        displayInit()

        row = 0

        ' Pages of seven are shown. With 17 rows the pages are 0-6, 7-13 and 14-16, then
        ' currentIndex becomes 21, which is at least 17, so it resets to 0. If the row count
        ' shrank to currentIndex or below, the first page is shown again.
        If currentIndex >= dt.Rows.Count Then currentIndex = 0
        ' The upper bound clips the last page, so with 17 rows starting at 14 the loop runs 14 to
        ' 16 and fills three rows; the labels below them stay blank from displayInit.
        For i = currentIndex To Math.Min(currentIndex + DISPLAY_ROW_COUNT - 1, dt.Rows.Count - 1)
            JinName(row + 1).Text = dt.Rows(i).Item("op_doctorname")
            If JDPst.nameprotect = "0" Then '환자이름전환설정(전폭)
                PName(row + 1).Text = dt.Rows(i).Item("op_suname")
            Else
                ' The masked form keeps the first character, puts * in place of the second and
                ' keeps the rest from the third: a three-character name ABC becomes A*C, and a
                ' two-character name AB becomes A*.
                PName(row + 1).Text = Strings.Left(dt.Rows(i).Item("op_suname"), 1) & "*" & Mid(dt.Rows(i).Item("op_suname"), 3)
            End If
            SA(row + 1).Text = dt.Rows(i).Item("op_sex") & "/" & dt.Rows(i).Item("op_age")

            ' Status codes 1 to 5 set both the label text and its colour; any other code leaves
            ' the text blank from displayInit and the colour from whatever the label last showed.
            Select Case dt.Rows(i).Item("op_gubun")
                Case "1"
                    Progress(row + 1).Text = "수술예약"
                    Progress(row + 1).ForeColor = Color.FromArgb(154, 154, 154)
                Case "2"
                    Progress(row + 1).Text = "수술대기중"
                    Progress(row + 1).ForeColor = Color.FromArgb(60, 60, 244)
                Case "3"
                    Progress(row + 1).Text = "수술중"
                    Progress(row + 1).ForeColor = Color.FromArgb(233, 106, 21)
                Case "4"
                    Progress(row + 1).Text = "회복중"
                    Progress(row + 1).ForeColor = Color.FromArgb(59, 142, 65)
                Case "5"
                    Progress(row + 1).Text = "완료(병실)"
                    Progress(row + 1).ForeColor = Color.FromArgb(80, 163, 158)
            End Select
            row = row + 1
        Next

        ' Advance to the next page and wrap to the first once past the end, so the next Timer2
        ' tick continues the rotation.
        currentIndex += DISPLAY_ROW_COUNT
        If currentIndex >= dt.Rows.Count Then
            currentIndex = 0
        End If

        Timer2.Start()
    End Sub
    ''' <summary>
    ''' Blanks the text of all seven rows; colours are left as they are, since each shown row sets
    ''' its own.
    ''' </summary>
    Private Sub displayInit()
        For i = 1 To DISPLAY_ROW_COUNT
            JinName(i).Text = ""
            PName(i).Text = ""
            SA(i).Text = ""
            Progress(i).Text = ""
        Next
    End Sub
    ''' <summary>
    ''' Gives every heading and row label one fixed font family: headings use 45 points (the sex/age
    ''' heading 40), and row labels 60 points (sex/age 55).
    ''' </summary>
    Private Sub fontset()
        lblHpName.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 45, FontStyle.Bold)
        lblJintitle.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 45, FontStyle.Bold)
        lblpNameTitle.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 45, FontStyle.Bold)
        lblsexageTitle.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 40, FontStyle.Bold)
        lblProgressTitle.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 45, FontStyle.Bold)

        lblJinName01.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 60, FontStyle.Bold)
        lblJinName02.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 60, FontStyle.Bold)
        lblJinName03.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 60, FontStyle.Bold)
        lblJinName04.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 60, FontStyle.Bold)
        lblJinName05.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 60, FontStyle.Bold)
        lblJinName06.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 60, FontStyle.Bold)
        lblJinName07.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 60, FontStyle.Bold)

        lblPname01.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 60, FontStyle.Bold)
        lblPname02.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 60, FontStyle.Bold)
        lblPname03.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 60, FontStyle.Bold)
        lblPname04.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 60, FontStyle.Bold)
        lblPname05.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 60, FontStyle.Bold)
        lblPname06.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 60, FontStyle.Bold)
        lblPname07.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 60, FontStyle.Bold)

        lblSexAge01.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 55, FontStyle.Bold)
        lblSexAge02.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 55, FontStyle.Bold)
        lblSexAge03.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 55, FontStyle.Bold)
        lblSexAge04.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 55, FontStyle.Bold)
        lblSexAge05.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 55, FontStyle.Bold)
        lblSexAge06.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 55, FontStyle.Bold)
        lblSexAge07.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 55, FontStyle.Bold)

        lblProgress01.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 60, FontStyle.Bold)
        lblProgress02.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 60, FontStyle.Bold)
        lblProgress03.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 60, FontStyle.Bold)
        lblProgress04.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 60, FontStyle.Bold)
        lblProgress05.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 60, FontStyle.Bold)
        lblProgress06.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 60, FontStyle.Bold)
        lblProgress07.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 60, FontStyle.Bold)

    End Sub
    ''' <summary>
    ''' Runs the announcement ticker. It sets the text, font and width from the settings, puts the
    ''' text at the right edge of the chosen screen and then moves it 3 pixels left per pass until
    ''' escExit is True. Being called from Load, it keeps Load from returning while the board is up.
    ''' </summary>
    Private Sub AnneSet()
        Dim annefbold1 As FontStyle
        If JDPst.annefbold = "1" Then
            annefbold1 = FontStyle.Bold
        Else
            annefbold1 = FontStyle.Regular
        End If
        Dim instonateStr As String
        instonateStr = JDPst.annement
        If instonateStr = "" Then
            instonateStr = "안내멘트를 설정해주세요!!"
        End If
        txtInfo.Text = instonateStr
        txtInfo.Font = New System.Drawing.Font(JDPst.annefont, CInt(JDPst.annefsize), annefbold1)
        ' Width is a rough per-character estimate: 20 characters at size 30 give 20 * 60 = 1200
        ' pixels.
        txtInfo.Width = Len(txtInfo.Text) * (CInt(JDPst.annefsize) + 30)
        CheckForIllegalCrossThreadCalls = False

        ' The original Y is kept here; the loop writes location_x back on each pass, so the Y is
        ' restored after each restart.
        Dim location_x As New Point
        location_x.Y = txtInfo.Location.Y
        location_x.X = txtInfo.Location.X

        Dim aScreen As Screen() = Screen.AllScreens
        ' Only with exactly two screens does the monitor setting choose one; otherwise the first
        ' screen's width is used.
        If aScreen.Length = 2 Then
            If JDPst.monitor = "1" Then
                screenWidth = aScreen(1).Bounds.Width
                screenheight = aScreen(1).Bounds.Height
                ' Point(Integer) takes X from the low 16 bits and Y from the high ones, so a width
                ' of 1920 gives (1920, 0) and the text starts just past the right edge.
                txtInfo.Location = New Point(screenWidth)
            ElseIf JDPst.monitor = "0" Then
                screenWidth = aScreen(0).Bounds.Width
                screenheight = aScreen(0).Bounds.Height
                txtInfo.Location = New Point(screenWidth)
            End If
        Else
            screenWidth = aScreen(0).Bounds.Width
            screenheight = aScreen(0).Bounds.Height
            txtInfo.Location = New Point(screenWidth)
        End If


        Do
            location_x.X = txtInfo.Location.X - 3
            ' DoEvents lets the timers, the close button, Escape and FormClosing run while this
            ' loop holds the UI thread.
            Application.DoEvents()
            txtInfo.Location = location_x


            ' annespeed picks the pause per 3-pixel step, from 100 ms at 0 down to 5 ms at 100; a
            ' value not listed means no pause.
            Select Case JDPst.annespeed
                Case 0
                    Sleep(100)
                Case 20
                    Sleep(50)
                Case 40
                    Sleep(30)
                Case 60
                    Sleep(15)
                Case 80
                    Sleep(10)
                Case 100
                    Sleep(5)
            End Select
            ' Restart once the text has moved left by about its own length: with size 30 and 20
            ' characters, the threshold is -(35 * 20) = -700 pixels.
            If location_x.X < -(CInt(JDPst.annefsize) + 5) * Len(txtInfo.Text) Then
                If aScreen.Length = 2 Then
                    If JDPst.monitor = "1" Then
                        screenWidth = aScreen(1).Bounds.Width
                        screenheight = aScreen(1).Bounds.Height
                        txtInfo.Location = New Point(screenWidth)
                    Else
                        screenWidth = aScreen(0).Bounds.Width
                        screenheight = aScreen(0).Bounds.Height
                        txtInfo.Location = New Point(screenWidth)
                    End If

                Else
                    screenWidth = aScreen(0).Bounds.Width
                    screenheight = aScreen(0).Bounds.Height
                    txtInfo.Location = New Point(screenWidth)
                End If

            End If
        Loop Until escExit = True
    End Sub
    Private Sub btnclose_Click(sender As Object, e As EventArgs) Handles btnclose.Click
        ' Ends the ticker loop in AnneSet; Load then disposes the form.
        escExit = True
    End Sub
    Private Sub frmJDPSuSul02_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' A system close ends the loop as the close button does, and Load then disposes the form.
        e.Cancel = e.CloseReason = CloseReason.UserClosing
        escExit = True
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Clock labels, refreshed on Timer1's ticks, which run through the DoEvents calls in the
        ' ticker loop.
        Me.lblTime.Text = FormatDateTime(Date.Now, DateFormat.LongTime)
        Me.lblDate.Text = Format(Date.Now, "yyyy-MM-dd")
    End Sub

    Private Sub frmJDPSuSul02_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                escExit = True
                ' Escape stops the ticker as the close button does and shows the cursor again.
                Cursor.Show()
        End Select
    End Sub
    ''' <summary>
    ''' Maps row number 1 to 7 to its doctor-name label; any other number gives Nothing. PName, SA
    ''' and Progress follow the same pattern for the other three columns.
    ''' </summary>
    Private Function JinName(ByVal Gubun As Integer) As DevComponents.DotNetBar.LabelX
        Select Case Gubun
            Case 1
                JinName = lblJinName01
            Case 2
                JinName = lblJinName02
            Case 3
                JinName = lblJinName03
            Case 4
                JinName = lblJinName04
            Case 5
                JinName = lblJinName05
            Case 6
                JinName = lblJinName06
            Case 7
                JinName = lblJinName07
            Case Else
                JinName = Nothing
        End Select
    End Function
    ''' <summary>
    ''' Row 1 to 7 to its patient-name label; Nothing otherwise.
    ''' </summary>
    Private Function PName(ByVal gubun As Integer) As DevComponents.DotNetBar.LabelX
        Select Case gubun
            Case 1
                PName = lblPname01
            Case 2
                PName = lblPname02
            Case 3
                PName = lblPname03
            Case 4
                PName = lblPname04
            Case 5
                PName = lblPname05
            Case 6
                PName = lblPname06
            Case 7
                PName = lblPname07
            Case Else
                PName = Nothing
        End Select
    End Function
    ''' <summary>
    ''' Row 1 to 7 to its sex/age label; Nothing otherwise.
    ''' </summary>
    Private Function SA(ByVal gubun As Integer) As DevComponents.DotNetBar.LabelX
        Select Case gubun
            Case 1
                SA = lblSexAge01
            Case 2
                SA = lblSexAge02
            Case 3
                SA = lblSexAge03
            Case 4
                SA = lblSexAge04
            Case 5
                SA = lblSexAge05
            Case 6
                SA = lblSexAge06
            Case 7
                SA = lblSexAge07
            Case Else
                SA = Nothing
        End Select
    End Function
    ''' <summary>
    ''' Row 1 to 7 to its status label; Nothing otherwise.
    ''' </summary>
    Private Function Progress(ByVal gubun As Integer) As DevComponents.DotNetBar.LabelX
        Select Case gubun
            Case 1
                Progress = lblProgress01
            Case 2
                Progress = lblProgress02
            Case 3
                Progress = lblProgress03
            Case 4
                Progress = lblProgress04
            Case 5
                Progress = lblProgress05
            Case 6
                Progress = lblProgress06
            Case 7
                Progress = lblProgress07
            Case Else
                Progress = Nothing
        End Select
    End Function

    ''' <summary>
    ''' Each tick re-runs the query, so status changes appear at the next page turn, and the page
    ''' chosen by currentIndex is shown.
    ''' </summary>
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        showDaegiDisplay()
    End Sub

End Class
