' Drives a full-screen waiting-list board. On load it titles the board by Config.usedp, queries
' today's waiting rows for that department, and shows them 20 at a time in numbered label slots,
' paging forward on each Timer2 tick through the shared currentIndex. The same Load handler then
' enters AnneSet's scrolling-banner loop, which moves txtInfo leftward and pumps messages with
' Application.DoEvents, so Load does not return and timer, key and click events are dispatched
' from inside that loop. The Escape key, the close button and FormClosing all set escExit, which
' ends the loop and lets Load return. lblNum and lblName map a slot number 1 to 20 to its label,
' and every slot access goes through them.
Imports pelnodexModCommon.modCommon

Partial Public Class DisplayForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fonts and the first page must be set before AnneSet, because AnneSet does not return until
    ''' escExit is set. For usedp 1, or a value outside 0 and 2 to 8, the header keeps its existing
    ''' text.
    ''' </summary>
    Private Sub DisplayForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblTime.ForeColor = Color.White
        lblDate.ForeColor = Color.White
        lblTime.BackColor = Color.Transparent
        lblDate.BackColor = Color.Transparent
        frmjiwonDPset = Me.Owner

        Select Case Config.usedp
            Case 0
                Me.lblHpName.Text = "검사실 대기자"
            Case 2
                Me.lblHpName.Text = "내시경 대기자"
            Case 3
                Me.lblHpName.Text = "초음파 대기자"
            Case 4
                Me.lblHpName.Text = "EKG 대기자"
            Case 5
                Me.lblHpName.Text = "CT 대기자"
            Case 6
                Me.lblHpName.Text = "MRI 대기자"
            Case 7
                Me.lblHpName.Text = "X-RAY 대기자"
            Case 8
                Me.lblHpName.Text = "방사선 전체 대기자"
        End Select

        ' Timer2 takes its interval from rspeed only when rotation is "1"; otherwise it keeps the
        ' interval it already has. showDaegiDisplay starts Timer2 in both cases, so paging runs
        ' either way.
        If Config.rotation = "1" Then
            Timer2.Interval = CInt(Config.rspeed)
        End If

        fontset()
        showDaegiDisplay(Config.usedp)
        AnneSet()
        ' Disposed once Show has returned: Mono cannot finish showing a form disposed in its Load.
        Me.BeginInvoke(New MethodInvoker(AddressOf Me.Dispose))

    End Sub


    ''' <summary>
    ''' Queries today's rows, with the date as yyyyMMdd. It then fills up to 20 slots from
    ''' currentIndex and advances currentIndex by 20, so the next Timer2 tick shows the following
    ''' page.
    ''' </summary>
    Private Sub showDaegiDisplay(usedp As Integer)

        Dim SQL As String
        Dim RecordSet As DataTable = Nothing
        Dim nowdate As String = Date.Now.ToString("yyyyMMdd")

        Select Case usedp
            Case 0
                SQL = $" SELECT * FROM gd03 WHERE gd_ymd = '{nowdate}' 
                AND gd_dc <> '1' and gd_chk = '0' 
                ORDER BY gd_time "
                RecordSet = My_SELECT(myCon, SQL, WSREC.DBDir)
            Case 2  '내시경
                ' The three endo cases differ only in the endo_gubun pair, each matching either a
                ' two-digit code or a text label, and all sort by endo_auto.
                SQL = $" SELECT * FROM endo WHERE endo_check <> '1' and (endo_gubun = '01' or endo_gubun = '내시경') and endo_ykymd = '{nowdate}' ORDER BY endo_auto ASC "
                RecordSet = My_SELECT(myCon, SQL, WSREC.DBDir)
            Case 3   '초음파
                SQL = $" SELECT * FROM endo WHERE endo_check <> '1' and (endo_gubun = '02' or endo_gubun = '초음파') and endo_ykymd = '{nowdate}' ORDER BY endo_auto ASC "
                RecordSet = My_SELECT(myCon, SQL, WSREC.DBDir)
            Case 4   'EKG
                SQL = $" SELECT * FROM endo WHERE endo_check <> '1' and (endo_gubun = '03' or endo_gubun = 'EKG') and endo_ykymd = '{nowdate}' ORDER BY endo_auto ASC "
                RecordSet = My_SELECT(myCon, SQL, WSREC.DBDir)
            ' CT, MRI and X-RAY share one gd05 query narrowed by Config.ktCode. weibguChoice "1"
            ' or "2" adds a gd_weibgu filter; any other value leaves it off.
            Case 5, 6, 7  'CT, MRI, X-RAY
                SQL = $" SELECT * FROM gd05 WHERE gd_ymd = '{nowdate}' 
                         AND gd_sebugubun = '{Config.ktCode}'  AND gd_dc <> '1' and gd_chk = '0' "
                Select Case Config.weibguChoice
                    Case "1"
                        SQL = SQL & " AND gd_weibgu = '1' "
                    Case "2"
                        SQL = SQL & " AND gd_weibgu = '2' "
                End Select
                SQL = SQL & " ORDER BY gd_time "
                RecordSet = My_SELECT(myCon, SQL, WSREC.DBDir)
            Case 8  '방사선 전체
                SQL = $" SELECT * FROM gd05 WHERE gd_ymd = '{nowdate}' 
                         AND gd_gubun = '05' AND gd_dc <> '1' and gd_chk = '0' "
                Select Case Config.weibguChoice
                    Case "1"
                        SQL = SQL & " AND gd_weibgu = '1' "
                    Case "2"
                        SQL = SQL & " AND gd_weibgu = '2' "
                End Select
                ' GROUP BY gd_chart returns one row per gd_chart value, so a chart with several
                ' gd05 rows today is listed once.
                SQL = SQL & " GROUP BY gd_chart ORDER BY gd_time "
                RecordSet = My_SELECT(myCon, SQL, WSREC.DBDir)
        End Select

        ' With no rows, the board shows the bare numbers 01 to 20 with empty names. Timer2 is
        ' still started, so it keeps polling.
        If RecordSet.Rows.Count = 0 Then
            displayInit()

            For i = 1 To 20
                If i > 9 Then
                    Me.lblNum(i).Text = CStr(i)
                Else
                    Me.lblNum(i).Text = "0" & CStr(i)
                End If
            Next
            Timer2.Start()
            Exit Sub
        End If

        displayInit()

        Dim gallevelCnt As Integer = 0
        ' Shows at most 20 rows starting at currentIndex. With 45 rows and currentIndex 40, rows
        ' 40 to 44 fill slots 1 to 5 and the rest stay blank from displayInit. If the list shrank
        ' to currentIndex or below, the first page is shown again.
        If currentIndex >= RecordSet.Rows.Count Then currentIndex = 0
        For i As Integer = currentIndex To Math.Min(currentIndex + 19, RecordSet.Rows.Count - 1)
            ' 번호 표시
            If i >= 9 Then
                ' Shown numbers are 1-based, and i >= 9 means i + 1 already has two digits. So i =
                ' 9 shows "10" and i = 4 shows "05".
                Me.lblNum(gallevelCnt + 1).Text = CStr(i + 1)
            Else
                Me.lblNum(gallevelCnt + 1).Text = "0" & CStr(i + 1)
            End If

            ' 이름 표시 (순환 표시)
            Select Case usedp
                Case 0   '접수
                    If Config.nameprotect = "0" Then
                        Me.lblName(gallevelCnt + 1).Text = RecordSet.Rows(i).Item("gd_suname")
                    Else
                        ' With nameprotect other than "0", the second character is replaced by
                        ' "*": "ABC" becomes "A*C". A two-character name "AB" gives "A*", since
                        ' Mid from position 3 returns an empty string.
                        Me.lblName(gallevelCnt + 1).Text = Strings.Left(RecordSet.Rows(i).Item("gd_suname"), 1) & "*" & Mid(RecordSet.Rows(i).Item("gd_suname"), 3)
                    End If
                Case 2   '내시경
                    If Config.nameprotect = "0" Then
                        Me.lblName(gallevelCnt + 1).Text = RecordSet.Rows(i).Item("endo_suname")
                    Else
                        Me.lblName(gallevelCnt + 1).Text = Strings.Left(RecordSet.Rows(i).Item("endo_suname"), 1) & "*" & Mid(RecordSet.Rows(i).Item("endo_suname"), 3)
                    End If
                Case 3   '초음파
                    If Config.nameprotect = "0" Then
                        Me.lblName(gallevelCnt + 1).Text = RecordSet.Rows(i).Item("endo_suname")
                    Else
                        Me.lblName(gallevelCnt + 1).Text = Strings.Left(RecordSet.Rows(i).Item("endo_suname"), 1) & "*" & Mid(RecordSet.Rows(i).Item("endo_suname"), 3)
                    End If
                Case 4   ' EKG
                    If Config.nameprotect = "0" Then
                        Me.lblName(gallevelCnt + 1).Text = RecordSet.Rows(i).Item("endo_suname")
                    Else
                        Me.lblName(gallevelCnt + 1).Text = Strings.Left(RecordSet.Rows(i).Item("endo_suname"), 1) & "*" & Mid(RecordSet.Rows(i).Item("endo_suname"), 3)
                    End If
                Case 5  ' CT
                    If Config.nameprotect = "0" Then
                        Me.lblName(gallevelCnt + 1).Text = RecordSet.Rows(i).Item("gd_suname")
                    Else
                        Me.lblName(gallevelCnt + 1).Text = Strings.Left(RecordSet.Rows(i).Item("gd_suname"), 1) & "*" & Mid(RecordSet.Rows(i).Item("gd_suname"), 3)
                    End If
                Case 6  ' MRI
                    If Config.nameprotect = "0" Then
                        Me.lblName(gallevelCnt + 1).Text = RecordSet.Rows(i).Item("gd_suname")
                    Else
                        Me.lblName(gallevelCnt + 1).Text = Strings.Left(RecordSet.Rows(i).Item("gd_suname"), 1) & "*" & Mid(RecordSet.Rows(i).Item("gd_suname"), 3)
                    End If
                Case 7  ' X-RAY
                    If Config.nameprotect = "0" Then
                        Me.lblName(gallevelCnt + 1).Text = RecordSet.Rows(i).Item("gd_suname")
                    Else
                        Me.lblName(gallevelCnt + 1).Text = Strings.Left(RecordSet.Rows(i).Item("gd_suname"), 1) & "*" & Mid(RecordSet.Rows(i).Item("gd_suname"), 3)
                    End If
                Case 8  ' 방사선 전체
                    If Config.nameprotect = "0" Then
                        Me.lblName(gallevelCnt + 1).Text = RecordSet.Rows(i).Item("gd_suname")
                    Else
                        Me.lblName(gallevelCnt + 1).Text = Strings.Left(RecordSet.Rows(i).Item("gd_suname"), 1) & "*" & Mid(RecordSet.Rows(i).Item("gd_suname"), 3)
                    End If
            End Select

            gallevelCnt += 1 ' 다음 표시 칸
        Next

        ' currentIndex 값을 업데이트해야 순환됨
        currentIndex += 20

        ' 데이터 끝에 도달하면 처음으로 돌아가도록 설정
        If currentIndex >= RecordSet.Rows.Count Then
            ' With 45 rows, the start index goes 0, 20, 40 and then back to 0 here, because 60 >=
            ' 45.
            currentIndex = 0
        End If
        Timer2.Start()
    End Sub

    ''' <summary>
    ''' Blanks all 20 slots so a shorter page leaves no names from the previous one.
    ''' </summary>
    Private Sub displayInit()
        For i = 1 To 20
            Me.lblNum(i).Text = ""
            Me.lblName(i).Text = ""
        Next

    End Sub
    ''' <summary>
    ''' The header and every slot get the same 50-point bold face, with a new Font object created
    ''' for each label.
    ''' </summary>
    Private Sub fontset()
        Me.lblHpName.Font = New Font("나눔고딕 ExtraBold", 50, FontStyle.Bold)
        For i = 1 To 20
            Me.lblNum(i).Font = New Font("나눔고딕 ExtraBold", 50, FontStyle.Bold)
            Me.lblName(i).Font = New Font("나눔고딕 ExtraBold", 50, FontStyle.Bold)
        Next
    End Sub

    ''' <summary>
    ''' Sets up the banner text, then loops until escExit is True, moving txtInfo 3 pixels left per
    ''' pass and pumping messages with Application.DoEvents. That pumping is what lets Timer1,
    ''' Timer2, key presses and clicks be handled while Load is still running.
    ''' </summary>
    Private Sub AnneSet()
        Dim fstyle As FontStyle
        If Config.annefbold = "1" Then
            fstyle = FontStyle.Bold
        Else
            fstyle = FontStyle.Regular
        End If

        Dim annements As String = Config.annement

        ' An empty configured message is replaced by a fixed prompt text, so the banner is never
        ' blank.
        If annements = "" Then
            annements = "안내멘트를 설정해주세요!!"
        End If
        txtInfo.Text = annements
        ' The width set below allows fontsize + 30 pixels per character: 10 characters at size 40
        ' give 700 pixels.
        txtInfo.Font = New Font(Config.annefont, CInt(Config.annefsize), fstyle)

        '문자열길이 계산해서 넓이 조정
        txtInfo.Width = Len(txtInfo.Text) * (CInt(Config.annefsize) + 30)

        '루핑문 UI갱신관련 진행
        Control.CheckForIllegalCrossThreadCalls = False

        ' stPos keeps the designed Y. New Point(screenWidth) below sets Y to 0, and the first loop
        ' pass moves the text back to its designed row.
        Dim stPos As Point
        stPos.Y = txtInfo.Location.Y
        stPos.X = txtInfo.Location.X
        Dim screens As Screen() = Screen.AllScreens

        ' With exactly two screens, monitor "1" picks the second screen's width and "0" the first.
        ' Any other monitor value leaves screenWidth and the start position unchanged. One screen,
        ' or three or more, uses the first.
        If screens.Length = 2 Then
            If Config.monitor = "1" Then
                screenWidth = screens(1).Bounds.Width
                screenheight = screens(1).Bounds.Height
                ' The single-Integer Point constructor takes X from the low 16 bits and Y from the
                ' high 16 bits. So New Point(1920) is (1920, 0), placing the text just past the
                ' right edge of that screen width.
                txtInfo.Location = New Point(screenWidth)
            Else
                If Config.monitor = "0" Then
                    screenWidth = screens(0).Bounds.Width
                    screenheight = screens(0).Bounds.Height
                    txtInfo.Location = New Point(screenWidth)
                End If
            End If

        Else
            screenWidth = screens(0).Bounds.Width
            screenheight = screens(0).Bounds.Height
            txtInfo.Location = New Point(screenWidth)
        End If


        ' The loop body runs at least once and tests escExit only after each pass.
        Do
            stPos.X = txtInfo.Location.X - 3

            ' 사용자 인터페이스 관련 작업을 수행하고 대기열에 있는 응답을 처리
            Application.DoEvents()
            ' Each pass moves 3 pixels, and the sleep below sets the pace: at most about 30 pixels
            ' per second at speed 0 and about 600 at speed 100. An annespeed other than the six
            ' listed values skips the sleep entirely.
            txtInfo.Location = stPos

            ' 0 = 가장 느리게 ~ 100 = 가장 빠르게
            Select Case Config.annespeed
                Case 0
                    Threading.Thread.Sleep(100)
                Case 20
                    Threading.Thread.Sleep(50)
                Case 40
                    Threading.Thread.Sleep(30)
                Case 60
                    Threading.Thread.Sleep(15)
                Case 80
                    Threading.Thread.Sleep(10)
                Case 100
                    Threading.Thread.Sleep(5)
            End Select

            ' Restarts once X falls below -(fontsize + 5) × characters, so size 40 with 10
            ' characters restarts at X < -450. On restart with two screens, any monitor value
            ' other than "1" uses the first screen.
            If stPos.X < -(CInt(Config.annefsize) + 5) * Len(txtInfo.Text) Then

                If screens.Length = 2 Then

                    If Config.monitor = "1" Then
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
    ''' Returns the number label for slot 1 to 20, or Nothing for any other value.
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
            Case 11
                Return lblNum11
            Case 12
                Return lblNum12
            Case 13
                Return lblNum13
            Case 14
                Return lblNum14
            Case 15
                Return lblNum15
            Case 16
                Return lblNum16
            Case 17
                Return lblNum17
            Case 18
                Return lblNum18
            Case 19
                Return lblNum19
            Case 20
                Return lblNum20
        End Select
        Return Nothing
    End Function


    ''' <summary>
    ''' Returns the name label for slot 1 to 20, or Nothing for any other value.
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
            Case 11
                Return lblName11
            Case 12
                Return lblName12
            Case 13
                Return lblName13
            Case 14
                Return lblName14
            Case 15
                Return lblName15
            Case 16
                Return lblName16
            Case 17
                Return lblName17
            Case 18
                Return lblName18
            Case 19
                Return lblName19
            Case 20
                Return lblName20
        End Select
        Return Nothing
    End Function

    ''' <summary>
    ''' Refreshes the clock labels; its ticks are handled from the DoEvents calls in AnneSet's loop.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        lblTime.Text = FormatDateTime(Date.Now, DateFormat.LongTime)
        lblDate.Text = Format(Date.Now, "yyyy-MM-dd")
    End Sub

    ''' <summary>
    ''' Each tick runs a fresh query and shows the next page, so rows added or removed since the
    ''' last tick appear now.
    ''' </summary>
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        showDaegiDisplay(Config.usedp)
    End Sub

    Private Sub DisplayForm_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                ' Ends the banner loop so AnneSet returns and Load disposes the form.
                escExit = True
                System.Windows.Forms.Cursor.Show()
        End Select
    End Sub

    Private Sub btnclose_Click(sender As Object, e As EventArgs) Handles btnclose.Click
        ' Stops the banner loop; Load then disposes the form.
        escExit = True
    End Sub
    ''' <summary>
    ''' A close started by the user, such as the title-bar button or Alt+F4, is cancelled here. The
    ''' form stays up until the loop ends and Load's deferred Dispose removes it; closes for other
    ''' reasons are not cancelled.
    ''' </summary>
    Private Sub DisplayForm_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' A system close ends the loop as the close button does, and Load then disposes the form.
        e.Cancel = e.CloseReason = CloseReason.UserClosing
        escExit = True
    End Sub
End Class
