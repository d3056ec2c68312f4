' Shows a full-screen waiting list of up to ten people at a time for one examination area, with a
' clock and a scrolling notice line. Load titles the area from JDPst.usedp, queries today's rows,
' fills the ten number and name label pairs, then enters the notice loop in AnneSet, which does
' not return until escExit turns True. That loop pumps messages with DoEvents, so the Timer1
' clock, the Timer2 refresh, the Esc key, the close button and FormClosing all run from inside it.
' Each Timer2 tick calls showDaegiDisplay again, which shows the next block of ten rows through
' the shared currentIndex.
Imports pelnodexModCommon

Public Class frmJDPGallevel10
    Public Public_Main As Object
    Friend JDPst As DisplaySettings
    Dim screenWidth As Integer = 0
    Dim screenheight As Integer = 0
    ''' <summary>
    ''' The only exit condition of the AnneSet loop; it is set by Esc, the close button and
    ''' FormClosing, and read once per scroll step.
    ''' </summary>
    Friend escExit As Boolean = False
    Dim ownerSetForm As frmGallevelDPset
    Dim rotationNum As Integer
    Dim rotRow As Integer

    Dim maxRotRow As Integer
    ''' <summary>
    ''' Zero-based row where the next page starts; it advances by ten per refresh and goes back to 0
    ''' after the last page or when the table has shrunk below it.
    ''' </summary>
    Dim currentIndex As Integer = 0 ' 현재 인덱스를 추적하는 변수

    Private Sub frmJDPGallevel10_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        lblTime.ForeColor = Color.White
        lblDate.ForeColor = Color.White
        lblTime.BackColor = Color.Transparent
        lblDate.BackColor = Color.Transparent
        ownerSetForm = CType(Me.Owner, frmGallevelDPset)
        '사용 display
        Select Case JDPst.usedp
            Case 0
                lblHpName.Text = "검사실 대기자"
            Case 2
                lblHpName.Text = "내시경 대기자"
            Case 3
                lblHpName.Text = "초음파 대기자"
            Case 4
                lblHpName.Text = "EKG 대기자"
            Case 5
                lblHpName.Text = "CT 대기자"
            Case 6
                lblHpName.Text = "MRI 대기자"
            Case 7
                lblHpName.Text = "X-RAY 대기자"
            Case 8
                lblHpName.Text = "방사선 전체 대기자"
        End Select
        ' Only when rotation is "1" is the refresh interval taken from rspeed, in milliseconds;
        ' otherwise Timer2 keeps the interval it already has.
        If JDPst.rotation = "1" Then
            Timer2.Interval = CInt(JDPst.rspeed)
        End If
        fontset()
        ' The list is drawn and Timer2 started before AnneSet, because AnneSet holds Load until
        ' escExit is set.
        showDaegiDisplay(CInt(JDPst.usedp))
        AnneSet()
        ' Disposed once Show has returned: Mono cannot finish showing a form disposed in its Load.
        Me.BeginInvoke(New MethodInvoker(AddressOf Me.Dispose))

    End Sub



    Private Sub showDaegiDisplay(ByVal usedp As Integer)
        ' Today as eight digits, year-month-day, compared as text with the stored date columns.
        Dim nowDate As String = Date.Now.ToString("yyyyMMdd")
        Dim sql As String
        Dim dt As DataTable

        Select Case usedp
            Case 0 '검사실
                sql = String.Format(" SELECT * FROM gd03 WHERE gd_ymd = '{0}' 
                AND gd_dc <> '1' and gd_chk = '0' 
                ORDER BY gd_time ", nowDate)
                dt = modCommon.My_SELECT(modCommon.myCon, sql, modCommon.WSREC.DBDir)
            Case 2 '내시경
                ' A row counts whether its category holds the code or the Korean label; rows with
                ' endo_check 1 are left out, and the rest are ordered by endo_auto.
                sql = String.Format(" SELECT * FROM endo WHERE endo_check <> '1' and (endo_gubun = '01' or endo_gubun = '내시경') and endo_ykymd = '{0}' ORDER BY endo_auto ASC ",
                                    nowDate)
                dt = modCommon.My_SELECT(modCommon.myCon, sql, modCommon.WSREC.DBDir)
            Case 3 '초음파
                sql = String.Format(" SELECT * FROM endo WHERE endo_check <> '1' and (endo_gubun = '02' or endo_gubun = '초음파') and endo_ykymd = '{0}' ORDER BY endo_auto ASC ",
                                    nowDate)
                dt = modCommon.My_SELECT(modCommon.myCon, sql, modCommon.WSREC.DBDir)
            Case 4 'EKG
                sql = String.Format(" SELECT * FROM endo WHERE endo_check <> '1' and (endo_gubun = '03' or endo_gubun = 'EKG') and endo_ykymd = '{0}' ORDER BY endo_auto ASC ",
                                    nowDate)
                dt = modCommon.My_SELECT(modCommon.myCon, sql, modCommon.WSREC.DBDir)
            Case 5, 6, 7 'CT MRI X-RAY
                ' CT, MRI and X-ray share one query, told apart only by gd_sebugubun; ktCode is
                ' turned from Nothing into an empty string and escaped before it is put into the
                ' text.
                sql = String.Format(" SELECT * FROM gd05 WHERE gd_ymd = '{0}' 
                         AND gd_sebugubun = '{1}'  AND gd_dc <> '1' and gd_chk = '0' ", nowDate, MySql.Data.MySqlClient.MySqlHelper.EscapeString(If(JDPst.ktCode, "")))

                ' weibguChoice "1" or "2" narrows to that gd_weibgu value; any other value adds no
                ' filter, so both kinds show.
                Select Case JDPst.weibguChoice
                    Case "1"
                        sql &= " AND gd_weibgu = '1' "
                    Case "2"
                        sql &= " AND gd_weibgu = '2' "
                End Select
                sql &= " ORDER BY gd_time "
                dt = modCommon.My_SELECT(modCommon.myCon, sql, modCommon.WSREC.DBDir)
            Case 8 '전체
                sql = String.Format(" SELECT * FROM gd05 WHERE gd_ymd = '{0}' 
                         AND gd_gubun = '05' AND gd_dc <> '1' and gd_chk = '0' ", nowDate)
                Select Case JDPst.weibguChoice
                    Case "1"
                        sql &= " AND gd_weibgu = '1' "
                    Case "2"
                        sql &= " AND gd_weibgu = '2' "
                End Select
                ' Grouping by gd_chart leaves one row per chart, so a person with several
                ' radiology orders appears once.
                sql &= " GROUP BY gd_chart ORDER BY gd_time "
                dt = modCommon.My_SELECT(modCommon.myCon, sql, modCommon.WSREC.DBDir)
            Case Else
                dt = Nothing
        End Select
        ' With nothing waiting, the slots still show 01 to 10 with blank names, and Timer2 is
        ' restarted so the list is polled again.
        If dt.Rows.Count = 0 Then
            displayInit()

            For i As Integer = 1 To 10
                If i > 9 Then
                    lblNum(i).Text = CStr(i)
                Else
                    lblNum(i).Text = "0" + CStr(i)
                End If

            Next
            Timer2.Start()
            Exit Sub
        End If
        displayInit()

        ' row is the label slot, 0 to 9, while i is the row in dt, and the loop covers at most ten
        ' rows from currentIndex. With 23 rows, the pages are rows 0-9 numbered 01-10, then rows
        ' 10-19 numbered 11-20, then rows 20-22 numbered 21-23, with the later slots left blank by
        ' displayInit.
        Dim row As Integer = 0
        ' This starts over at the first row when rows were removed since the last tick, for
        ' example when currentIndex is 20 but only 15 rows remain.
        If currentIndex >= dt.Rows.Count Then currentIndex = 0
        ' 현재 인덱스부터 최대 10개의 항목 처리
        For i As Integer = currentIndex To Math.Min(currentIndex + 9, dt.Rows.Count - 1)
            ' 주어진 대기 번호 출력
            If i >= 9 Then
                ' The shown number is i + 1, so the i >= 9 test pads only one-digit numbers: i = 8
                ' shows 09 and i = 9 shows 10.
                lblNum(row + 1).Text = (i + 1).ToString()
            Else
                lblNum(row + 1).Text = "0" + (i + 1).ToString()
            End If

            Select Case usedp
                Case 0 '검사실
                    If JDPst.nameprotect = "0" Then
                        lblName(row + 1).Text = CStr(dt.Rows(i)("gd_suname"))
                    Else
                        ' When nameprotect is not "0", the second character is replaced by an
                        ' asterisk: ABCD becomes A*CD, AB becomes A*, and a single character A
                        ' also becomes A*.
                        lblName(row + 1).Text = Microsoft.VisualBasic.Left(CStr(dt.Rows(i)("gd_suname")), 1) + "*" + Microsoft.VisualBasic.Mid(CStr(dt.Rows(i)("gd_suname")), 3)
                    End If

                Case 2 '내시경
                    If JDPst.nameprotect = "0" Then
                        lblName(row + 1).Text = CStr(dt.Rows(i)("endo_suname"))
                    Else
                        lblName(row + 1).Text = Microsoft.VisualBasic.Left(CStr(dt.Rows(i)("endo_suname")), 1) + "*" + Microsoft.VisualBasic.Mid(CStr(dt.Rows(i)("endo_suname")), 3)
                    End If
                Case 3 '초음파
                    If JDPst.nameprotect = "0" Then
                        lblName(row + 1).Text = CStr(dt.Rows(i)("endo_suname"))
                    Else
                        lblName(row + 1).Text = Microsoft.VisualBasic.Left(CStr(dt.Rows(i)("endo_suname")), 1) + "*" + Microsoft.VisualBasic.Mid(CStr(dt.Rows(i)("endo_suname")), 3)
                    End If
                Case 4 'EKG
                    If JDPst.nameprotect = "0" Then
                        lblName(row + 1).Text = CStr(dt.Rows(i)("endo_suname"))
                    Else
                        lblName(row + 1).Text = Microsoft.VisualBasic.Left(CStr(dt.Rows(i)("endo_suname")), 1) + "*" + Microsoft.VisualBasic.Mid(CStr(dt.Rows(i)("endo_suname")), 3)
                    End If
                Case 5 'CT
                    If JDPst.nameprotect = "0" Then
                        lblName(row + 1).Text = CStr(dt.Rows(i)("gd_suname"))
                    Else
                        lblName(row + 1).Text = Microsoft.VisualBasic.Left(CStr(dt.Rows(i)("gd_suname")), 1) + "*" + Microsoft.VisualBasic.Mid(CStr(dt.Rows(i)("gd_suname")), 3)
                    End If
                Case 6 'MRI
                    If JDPst.nameprotect = "0" Then
                        lblName(row + 1).Text = CStr(dt.Rows(i)("gd_suname"))
                    Else
                        lblName(row + 1).Text = Microsoft.VisualBasic.Left(CStr(dt.Rows(i)("gd_suname")), 1) + "*" + Microsoft.VisualBasic.Mid(CStr(dt.Rows(i)("gd_suname")), 3)
                    End If
                Case 7 'X-RAY
                    If JDPst.nameprotect = "0" Then
                        lblName(row + 1).Text = CStr(dt.Rows(i)("gd_suname"))
                    Else
                        lblName(row + 1).Text = Microsoft.VisualBasic.Left(CStr(dt.Rows(i)("gd_suname")), 1) + "*" + Microsoft.VisualBasic.Mid(CStr(dt.Rows(i)("gd_suname")), 3)
                    End If
                Case 8 '전체
                    If JDPst.nameprotect = "0" Then
                        lblName(row + 1).Text = CStr(dt.Rows(i)("gd_suname"))
                    Else
                        lblName(row + 1).Text = Microsoft.VisualBasic.Left(CStr(dt.Rows(i)("gd_suname")), 1) + "*" + Microsoft.VisualBasic.Mid(CStr(dt.Rows(i)("gd_suname")), 3)
                    End If
            End Select
            row += 1
        Next

        ' 다음에 표시할 항목을 위한 인덱스 갱신
        currentIndex += 10
        ' 마지막 항목에 도달했는지 확인
        If currentIndex >= dt.Rows.Count Then
            currentIndex = 0 ' 인덱스 초기화
        End If

        ' Restarting here keeps the rotation going after each refresh, including the first one
        ' called from Load.
        Timer2.Start()
    End Sub


    ''' <summary>
    ''' Clears all ten slots so a short last page does not keep names from the page before.
    ''' </summary>
    Private Sub displayInit()
        For fno = 1 To 10
            Me.lblNum(fno).Text = ""
            Me.lblName(fno).Text = ""
        Next
    End Sub
    ''' <summary>
    ''' The title, numbers and names use fixed sizes; only the notice line takes its font from the
    ''' settings.
    ''' </summary>
    Private Sub fontset()    'fontset
        'fontset
        lblHpName.Font = New Font("나눔고딕 ExtraBold", 50, FontStyle.Bold)
        For i = 1 To 10
            Me.lblNum(i).Font = New Font("나눔고딕 ExtraBold", 80, FontStyle.Bold)
            Me.lblName(i).Font = New Font("나눔고딕 ExtraBold", 100, FontStyle.Bold)
        Next
    End Sub

    ' ======================================= 안내멘트 셋팅
    Private Sub AnneSet()
        Dim fsty As FontStyle
        If JDPst.annefbold = "1" Then
            fsty = FontStyle.Bold
        Else
            fsty = FontStyle.Regular
        End If

        ' An empty annement falls back to a prompt asking for the notice to be set.
        Dim ts1 As String = JDPst.annement
        If ts1 = "" Then
            ts1 = "안내멘트를 설정해주세요!!"
        End If

        txtInfo.Text = ts1
        txtInfo.Font = New Font(JDPst.annefont, CInt(JDPst.annefsize), fsty)
        ' The width is an estimate from the character count: 10 characters at size 40 give 10 * 70
        ' = 700 pixels.
        txtInfo.Width = Len(txtInfo.Text) * (CInt(JDPst.annefsize) + 30)

        ' 스레드에 의한 크로스 스레드 오류 방지 옵션
        CheckForIllegalCrossThreadCalls = False

        ' 좌표
        Dim pt As New Point
        ' pt keeps the designer's Y, and writing pt back on each step restores that height after
        ' any reset.
        pt.Y = txtInfo.Location.Y
        pt.X = txtInfo.Location.X
        ' With exactly two screens, monitor "1" uses the second screen's width and "0" the first,
        ' while another monitor value leaves the start position as it is. Any other screen count
        ' uses the first screen.
        Dim screens() As Screen = Screen.AllScreens
        If screens.Length = 2 Then

            If JDPst.monitor = "1" Then
                screenWidth = screens(1).Bounds.Width
                screenheight = screens(1).Bounds.Height
                ' Point's single-integer constructor takes X from the low 16 bits and Y from the
                ' high 16, so the text starts just past the right edge at Y 0 until the next step
                ' restores pt.Y.
                txtInfo.Location = New Point(screenWidth)
            ElseIf JDPst.monitor = "0" Then
                screenWidth = screens(0).Bounds.Width
                screenheight = screens(0).Bounds.Height
                txtInfo.Location = New Point(screenWidth)
            End If
        Else

            screenWidth = screens(0).Bounds.Width
            screenheight = screens(0).Bounds.Height
            txtInfo.Location = New Point(screenWidth)

        End If

        ' Each pass moves the text 3 pixels left, and DoEvents is what lets timers, key presses
        ' and clicks be handled while Load is still running.
        Do
            pt.X = txtInfo.Location.X - 3
            System.Windows.Forms.Application.DoEvents()
            txtInfo.Location = pt

            ' annespeed 0, 20, 40, 60, 80 or 100 pauses 100, 50, 30, 15, 10 or 5 ms; any other
            ' value does not pause, so the text moves as fast as the loop runs.
            Select Case JDPst.annespeed
                Case 0
                    System.Threading.Thread.Sleep(100)
                Case 20
                    System.Threading.Thread.Sleep(50)
                Case 40
                    System.Threading.Thread.Sleep(30)
                Case 60
                    System.Threading.Thread.Sleep(15)
                Case 80
                    System.Threading.Thread.Sleep(10)
                Case 100
                    System.Threading.Thread.Sleep(5)
            End Select
            ' The text wraps once it is fully off the left edge by this estimate: at size 40 with
            ' 10 characters it wraps when X falls below -450. Here any monitor value other than
            ' "1" falls to the first screen.
            If pt.X < (-((CInt(JDPst.annefsize) + 5) * Len(txtInfo.Text))) Then
                If screens.Length = 2 Then
                    If JDPst.monitor = "1" Then
                        screenWidth = screens(1).Bounds.Width
                        screenheight = screens(1).Bounds.Height
                        txtInfo.Location = New Point(screenWidth)
                    Else

                        screenWidth = screens(0).Bounds.Width
                        screenheight = screens(0).Bounds.Height
                        txtInfo.Location = New Point(screenWidth)

                    End If

                Else

                    screenWidth = screens(0).Bounds.Width
                    screenheight = screens(0).Bounds.Height
                    txtInfo.Location = New Point(screenWidth)

                End If
            End If
        Loop Until escExit = True

    End Sub








    ''' <summary>
    ''' Maps slots 1 to 10 onto the designer labels so loops can address them by index; any other
    ''' value returns Nothing.
    ''' </summary>
    Private Function lblNum(ByVal Gubun As Integer) As DevComponents.DotNetBar.LabelX
        Select Case Gubun
            Case 1
                Return lblNum01
            Case 2
                Return lblNum02
            Case 3
                Return lblNum03
            Case 4
                Return lblNum04
            Case 5
                Return lblNum05
            Case 6
                Return lblNum06
            Case 7
                Return lblNum07
            Case 8
                Return lblNum08
            Case 9
                Return lblNum09
            Case 10
                Return lblNum10
            Case Else
                Return Nothing
        End Select
    End Function
    ''' <summary>
    ''' Uses the same slot numbering as lblNum, so a number and its name share an index.
    ''' </summary>
    Private Function lblName(ByVal Gubun As Integer) As DevComponents.DotNetBar.LabelX
        Select Case Gubun
            Case 1
                Return lblName01
            Case 2
                Return lblName02
            Case 3
                Return lblName03
            Case 4
                Return lblName04
            Case 5
                Return lblName05
            Case 6
                Return lblName06
            Case 7
                Return lblName07
            Case 8
                Return lblName08
            Case 9
                Return lblName09
            Case 10
                Return lblName10
            Case Else
                Return Nothing
        End Select
    End Function


    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Runs only while AnneSet pumps messages; the time uses the system's long time format.
        lblTime.Text = FormatDateTime(Date.Now, DateFormat.LongTime)
        lblDate.Text = Format(Date.Now, "yyyy-MM-dd")
    End Sub


    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick

        ' Each tick shows the next page, so with several pages the list rotates at Timer2's
        ' interval, and rows added or finished in the database appear on the next tick.
        showDaegiDisplay(CInt(JDPst.usedp))
    End Sub

    Private Sub frmJDPGallevel10_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                ' Stops the AnneSet loop on its next check; Load then disposes the form.
                escExit = True
                Cursor.Show()
        End Select
    End Sub

    Private Sub btnclose_Click(sender As Object, e As EventArgs) Handles btnclose.Click
        ' This only ends the scrolling loop; the form then goes away when Load disposes it.
        escExit = True
    End Sub
    Private Sub frmJDPGallevel10_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' A system close ends the loop as the close button does, and Load then disposes the form.
        e.Cancel = e.CloseReason = CloseReason.UserClosing
        escExit = True
    End Sub

End Class
