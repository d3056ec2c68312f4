' Runs a full-screen board that lists today's surgery patients ten at a time with their status,
' alongside a clock, an optional video or rotating advertisement images, and a scrolling notice
' line. Load fills the first page and starts Timer2. Each Timer2 tick calls showDaegiDisplay
' again, which queries the operation table, writes up to ten rows into the label sets returned by
' Names, SA and Progress, and moves currentIndex to the next page. After setup, Load stays inside
' AnneSet, whose loop slides the notice leftward and pumps messages with DoEvents so the timers
' and input keep working. The loop ends only when escExit is set by the close button, a closing
' request or the Escape key, and then the form is disposed.
Imports System.Threading
Imports System.Drawing.Drawing2D
Public Class frmJDPSuSul04
    Public Public_Main As Object
    ''' <summary>
    ''' Load and the timers read these settings throughout, so they must be filled before the form
    ''' is shown.
    ''' </summary>
    Friend JDPst As modJDPstructure.DisplaySettings
    '2020-03-13 추가
    Dim screenWidth As Integer = 0
    Dim screenheight As Integer = 0
    ''' <summary>
    ''' Shared stop flag: btnclose_Click, FormClosing and the Escape key set it, and the scroll loop
    ''' in AnneSet tests it once per step.
    ''' </summary>
    Friend escExit As Boolean = False
    Dim setForm As frmGallevelDPset
    Private Sub frmJDPSuSul04_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblTime.ForeColor = Color.White
        lblDate.ForeColor = Color.White
        lblTime.BackColor = Color.Transparent
        lblDate.BackColor = Color.Transparent

        ' The owner must be absent or a frmGallevelDPset, or CType throws; with no owner setForm
        ' is Nothing.
        setForm = CType(Me.Owner, frmGallevelDPset)

        ' Only in rotation mode is the refresh interval taken from the settings, in milliseconds;
        ' otherwise Timer2 keeps its existing interval.
        If JDPst.rotation = "1" Then
            Timer2.Interval = CInt(JDPst.rspeed)
        End If

        fontset()

        ' Order matters here: the first page is drawn and Timer2 is started before AnneSet,
        ' because AnneSet does not return until the board is to close.
        showDaegiDisplay()
        AdUse(JDPst.AdChoice)
        AnneSet()
        ' Disposed once Show has returned: Mono cannot finish showing a form disposed in its Load.
        Me.BeginInvoke(New MethodInvoker(AddressOf Me.Dispose))
    End Sub

    Dim rotationNum As Integer
    Dim rotRow As Integer
    Dim maxRotRow As Integer
    Dim imgTimechk As Integer
    Dim uc As pelnodexControls.MediaElementWPF
    Dim dRnum As Integer
    ''' <summary>
    ''' Index of the first row of the next page; it persists across Timer2 ticks, so each refresh
    ''' shows the following ten rows.
    ''' </summary>
    Private currentIndex As Integer = 0
    Private Const DISPLAY_ROW_COUNT As Integer = 10
    ''' <summary>
    ''' Queries today's operations, clears the ten display rows, fills them with the current page
    ''' and restarts Timer2; Load calls it once and every Timer2 tick calls it again.
    ''' </summary>
    Private Sub showDaegiDisplay()
        Dim m_sql As String
        Dim okdt As DataTable
        Dim today As String  '현재날짜
        Dim d_Row As Integer

        Dim ndate As Date
        ndate = Date.Now

        today = ndate.ToString("yyyyMMdd")

        ' The first character of complationMinute switches the completed-patient window. '0'
        ' leaves it off, and '1' takes the rest as minutes to look back, so "130" gives hmStep =
        ' -30. Any other first character also leaves hmStep at 0.
        Dim hmStep As Integer = 0
        Select Case Strings.Left(JDPst.complationMinute, 1)
            Case 0
                hmStep = 0
            Case 1
                hmStep = Val(Mid(JDPst.complationMinute, 2)) * -1
        End Select

        ' Selects rows that are dated today by scheduled, actual or recovery start, are not
        ' cancelled, and have status 1 to 4; the OR group is left open so the next step can close
        ' it.
        m_sql = String.Format(" SELECT * FROM operation WHERE 
                op_dc <> '1' 
                And (op_y_symd = '{0}' 
                OR op_symd = '{1}' 
                OR op_h_symd = '{2}'  ) 
                AND (
                op_gubun = '1' or 
                op_gubun = '2' or 
                op_gubun = '3' or
                op_gubun = '4' ", today, today, today)
        ' Without a window the group is closed here and completed rows (status 5) are excluded.
        If hmStep = 0 Then
            m_sql &= ") AND op_gubun <> '5' 
                    ORDER BY op_y_stime, op_stime, op_h_stime, op_gubun "
        Else
            ' With a window, completed rows are added when their recovery end time (or their end
            ' time, if that is empty) is later than now minus the window. The {0} and {1} here
            ' survive the first String.Format because they are appended after it, and they are
            ' filled below.
            m_sql &= " or                 
                (op_gubun = '5' AND
                (case 
                  when op_h_etime = '' then op_etime > '{0}' 
                  else op_h_etime > '{1}' 
                end ))) 
                  ORDER BY op_y_stime, op_stime, op_h_stime, op_gubun "
            ndate = Date.Now
            ndate = ndate.AddMinutes(hmStep)
            ' If the look-back crosses midnight, an empty string is used, so every non-empty end
            ' time compares greater and all of today's completed rows pass. Example: at 14:10 with
            ' hmStep -30 the bound is "1340", so a row ending at "1350" is shown.
            Dim tmpEtime = If(ndate < Date.Today, "", ndate.ToString("HHmm"))
            ndate = Date.Now
            ndate = ndate.AddMinutes(hmStep)
            Dim tmpHetime = If(ndate < Date.Today, "", ndate.ToString("HHmm"))

            m_sql = String.Format(m_sql, tmpEtime, tmpHetime)

        End If

        okdt = pelnodexModCommon.modCommon.My_SELECT(pelnodexModCommon.modCommon.myCon, m_sql, pelnodexModCommon.modCommon.WSREC.DBDir)
        ' With no rows the board is blanked and Timer2 is still restarted, so the next tick tries
        ' again; currentIndex is left as it is.
        If okdt.Rows.Count = 0 Then

            Call displayInit()
            Timer2.Start()
            Exit Sub
        End If

        Call displayInit()
        d_Row = 0

        ' 데이터 범위 계산 (현재 인덱스부터 10개 또는 남은 행만큼)
        If currentIndex >= okdt.Rows.Count Then currentIndex = 0
        Dim startIdx As Integer = currentIndex
        ' With 23 rows the pages are 0-9, 10-19 and 20-22, and then the index wraps. If the row
        ' count has dropped to currentIndex or below, the first page is shown again.
        Dim endIdx As Integer = Math.Min(currentIndex + DISPLAY_ROW_COUNT - 1, okdt.Rows.Count - 1)

        For rr As Integer = startIdx To endIdx
            ' When nameprotect is anything other than "0", the second character is masked: "Kim"
            ' shows as "K*m", and a two-character name such as "Lu" shows as "L*".
            If JDPst.nameprotect = "0" Then
                Names(d_Row + 1).Text = okdt.Rows(rr)("op_suname")
            Else
                Names(d_Row + 1).Text = Strings.Left(okdt.Rows(rr)("op_suname"), 1) & "*" & Mid(okdt.Rows(rr)("op_suname"), 3)
            End If

            SA(d_Row + 1).Text = okdt.Rows(rr)("op_sex") & "/" & okdt.Rows(rr)("op_age")

            ' Each status code from 1 to 5 maps to a Korean status text and its own colour; any
            ' other code leaves the label blank, as displayInit set it.
            Select Case okdt.Rows(rr)("op_gubun")
                Case "1"
                    Progress(d_Row + 1).Text = "수술예약"
                    Progress(d_Row + 1).ForeColor = Color.FromArgb(154, 154, 154)
                Case "2"
                    Progress(d_Row + 1).Text = "수술대기중"
                    Progress(d_Row + 1).ForeColor = Color.FromArgb(60, 60, 244)
                Case "3"
                    Progress(d_Row + 1).Text = "수술중"
                    Progress(d_Row + 1).ForeColor = Color.FromArgb(233, 106, 21)
                Case "4"
                    Progress(d_Row + 1).Text = "회복중"
                    Progress(d_Row + 1).ForeColor = Color.FromArgb(59, 142, 65)
                Case "5"
                    Progress(d_Row + 1).Text = "완료(병실)"
                    Progress(d_Row + 1).ForeColor = Color.FromArgb(80, 163, 158)

            End Select
            d_Row = d_Row + 1

        Next

        ' 다음 페이지로 이동 (10건씩)
        currentIndex += DISPLAY_ROW_COUNT
        ' The wrap means a page ending exactly at the last row starts over from row 0 on the next
        ' tick; with 20 rows the pages are 0-9 and 10-19.
        If currentIndex >= okdt.Rows.Count Then
            currentIndex = 0  ' 처음으로 돌아감
        End If

        ' Start on a running timer leaves it running, so the tick that called this method keeps
        ' the refresh cycle going.
        Timer2.Start()

    End Sub

    ''' <summary>
    ''' Chooses the advertisement area: "1" fills the form with the video panel and "2" with the
    ''' image panel; any other value leaves both panels unchanged.
    ''' </summary>
    Private Sub AdUse(AdChoice As String)
        Select Case AdChoice
            Case "1"
                pnlVideo.Visible = True
                pnlVideo.Dock = DockStyle.Fill
            Case "2"
                pnlAdimg.Visible = True
                pnlAdimg.Dock = DockStyle.Fill
        End Select
    End Sub


    ''' <summary>
    ''' The clock stays current while AnneSet holds the UI thread, because that loop calls DoEvents.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        lblTime.Text = FormatDateTime(DateTime.Now, DateFormat.LongTime)
        lblDate.Text = Format(DateTime.Now, "yyyy-MM-dd")
    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        showDaegiDisplay()
    End Sub
    Private Sub btnclose_Click(sender As Object, e As EventArgs) Handles btnclose.Click
        ' Ends the scroll loop in AnneSet on its next check; Load then disposes the form.
        escExit = True
    End Sub
    Private Sub frmJDPSuSul04_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' A system close ends the loop as the close button does, and Load then disposes the form.
        e.Cancel = e.CloseReason = CloseReason.UserClosing
        escExit = True
    End Sub
    Private Sub frmJDPSuSul04_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                escExit = True
                ' Besides stopping the scroll loop, Escape calls Cursor.Show so the pointer is
                ' visible when the board ends.
                Cursor.Show()
        End Select
    End Sub
    ''' <summary>
    ''' Sets up the notice text and then runs the scroll loop on the UI thread until escExit is set,
    ''' so Load waits here for as long as the board is displayed.
    ''' </summary>
    Private Sub AnneSet()
        Dim mfstyle As FontStyle
        If JDPst.annefbold = "1" Then
            mfstyle = FontStyle.Bold
        Else
            mfstyle = FontStyle.Regular
        End If

        Dim mAnnement = JDPst.annement
        ' An empty notice is replaced by a fixed placeholder text.
        If mAnnement = "" Then
            mAnnement = "안내멘트를 설정해주세요!!"
        End If
        txtInfo.Text = mAnnement
        txtInfo.Font = New Font(JDPst.annefont, CInt(JDPst.annefsize), mfstyle)
        ' The width is the text length times (size + 30) pixels; for example, 10 characters at
        ' size 20 gives 500.
        txtInfo.Width = Len(txtInfo.Text) * (CInt(JDPst.annefsize) + 30)

        CheckForIllegalCrossThreadCalls = False
        Dim AnnewPos As Point
        ' The starting Y is kept in AnnewPos and applied again on every step.
        AnnewPos.Y = txtInfo.Location.Y
        AnnewPos.X = txtInfo.Location.X


        Dim screens() As Screen = Screen.AllScreens


        '2020-03-13
        If screens.Length = 2 Then
            If JDPst.monitor = "1" Then
                screenWidth = screens(1).Bounds.Width
                screenheight = screens(1).Bounds.Height
                ' Point(Integer) takes X from the low 16 bits and Y from the high 16 bits, so this
                ' places the notice at X = screen width and Y = 0 until the loop restores the
                ' saved Y.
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

        '2020-03-13
        Do
            ' Each step moves the notice 3 pixels left. DoEvents between steps lets timer ticks,
            ' clicks and key presses run while this method holds the UI thread.
            AnnewPos.X = txtInfo.Location.X - 3
            Application.DoEvents()
            txtInfo.Location = AnnewPos
            ' Speed values 0, 20, 40, 60, 80 and 100 map to pauses from 100 ms down to 5 ms per
            ' step; any other value gives no pause.
            Select Case JDPst.annespeed
                Case 0
                    Thread.Sleep(100)
                Case 20
                    Thread.Sleep(50)
                Case 40
                    Thread.Sleep(30)
                Case 60
                    Thread.Sleep(15)
                Case 80
                    Thread.Sleep(10)
                Case 100
                    Thread.Sleep(5)
            End Select
            ' Once the notice is past the left edge by (size + 5) pixels per character, it
            ' restarts at the right edge; for example, size 20 with 10 characters restarts below X
            ' = -250. Here any monitor value other than "1" uses the first screen.
            If AnnewPos.X < (0 - (CInt(JDPst.annefsize) + 5) * Len(txtInfo.Text)) Then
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
        Loop While escExit = False

    End Sub

    ''' <summary>
    ''' Blanks all ten rows before a page is drawn, so a short last page shows nothing left over
    ''' from the previous one.
    ''' </summary>
    Private Sub displayInit()
        For rr As Integer = 1 To DISPLAY_ROW_COUNT
            Names(rr).Text = ""
            SA(rr).Text = ""
            Progress(rr).Text = ""
        Next

    End Sub

    ''' <summary>
    ''' Maps row numbers 1 to 10 to the name labels and returns Nothing for anything else, so
    ''' DISPLAY_ROW_COUNT must not exceed 10.
    ''' </summary>
    Private Function Names(Gubun As Integer) As DevComponents.DotNetBar.LabelX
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
    ''' <summary>
    ''' Same mapping for the sex/age labels.
    ''' </summary>
    Private Function SA(gubun As Integer) As DevComponents.DotNetBar.LabelX
        Select Case gubun
            Case = 1
                Return lblAge01
            Case = 2
                Return lblAge02
            Case = 3
                Return lblAge03
            Case = 4
                Return lblAge04
            Case = 5
                Return lblAge05
            Case = 6
                Return lblAge06
            Case = 7
                Return lblAge07
            Case = 8
                Return lblAge08
            Case = 9
                Return lblAge09
            Case = 10
                Return lblAge10
            Case Else
                Return Nothing
        End Select
    End Function
    ''' <summary>
    ''' Same mapping for the status labels.
    ''' </summary>
    Private Function Progress(gubun As Integer) As DevComponents.DotNetBar.LabelX
        Select Case gubun
            Case = 1
                Return lblprogress01
            Case = 2
                Return lblprogress02
            Case = 3
                Return lblprogress03
            Case = 4
                Return lblprogress04
            Case = 5
                Return lblprogress05
            Case = 6
                Return lblprogress06
            Case = 7
                Return lblprogress07
            Case = 8
                Return lblprogress08
            Case = 9
                Return lblprogress09
            Case = 10
                Return lblprogress10
            Case Else
                Return Nothing
        End Select
    End Function

    ''' <summary>
    ''' Sets fixed fonts for the ten rows: 30-point bold for names and sex/age, and 27-point bold
    ''' for status.
    ''' </summary>
    Private Sub fontset()

        lblName01.Font = New Font("맑은 고딕", 30.0!, FontStyle.Bold)
        lblName02.Font = New Font("맑은 고딕", 30.0!, FontStyle.Bold)
        lblName03.Font = New Font("맑은 고딕", 30.0!, FontStyle.Bold)
        lblName04.Font = New Font("맑은 고딕", 30.0!, FontStyle.Bold)
        lblName05.Font = New Font("맑은 고딕", 30.0!, FontStyle.Bold)
        lblName06.Font = New Font("맑은 고딕", 30.0!, FontStyle.Bold)
        lblName07.Font = New Font("맑은 고딕", 30.0!, FontStyle.Bold)
        lblName08.Font = New Font("맑은 고딕", 30.0!, FontStyle.Bold)
        lblName09.Font = New Font("맑은 고딕", 30.0!, FontStyle.Bold)
        lblName10.Font = New Font("맑은 고딕", 30.0!, FontStyle.Bold)

        lblAge01.Font = New Font("맑은 고딕", 30.0!, FontStyle.Bold)
        lblAge02.Font = New Font("맑은 고딕", 30.0!, FontStyle.Bold)
        lblAge03.Font = New Font("맑은 고딕", 30.0!, FontStyle.Bold)
        lblAge04.Font = New Font("맑은 고딕", 30.0!, FontStyle.Bold)
        lblAge05.Font = New Font("맑은 고딕", 30.0!, FontStyle.Bold)
        lblAge06.Font = New Font("맑은 고딕", 30.0!, FontStyle.Bold)
        lblAge07.Font = New Font("맑은 고딕", 30.0!, FontStyle.Bold)
        lblAge08.Font = New Font("맑은 고딕", 30.0!, FontStyle.Bold)
        lblAge09.Font = New Font("맑은 고딕", 30.0!, FontStyle.Bold)
        lblAge10.Font = New Font("맑은 고딕", 30.0!, FontStyle.Bold)


        lblprogress01.Font = New Font("맑은 고딕", 27.0!, FontStyle.Bold)
        lblprogress02.Font = New Font("맑은 고딕", 27.0!, FontStyle.Bold)
        lblprogress03.Font = New Font("맑은 고딕", 27.0!, FontStyle.Bold)
        lblprogress04.Font = New Font("맑은 고딕", 27.0!, FontStyle.Bold)
        lblprogress05.Font = New Font("맑은 고딕", 27.0!, FontStyle.Bold)
        lblprogress06.Font = New Font("맑은 고딕", 27.0!, FontStyle.Bold)
        lblprogress07.Font = New Font("맑은 고딕", 27.0!, FontStyle.Bold)
        lblprogress08.Font = New Font("맑은 고딕", 27.0!, FontStyle.Bold)
        lblprogress09.Font = New Font("맑은 고딕", 27.0!, FontStyle.Bold)
        lblprogress10.Font = New Font("맑은 고딕", 27.0!, FontStyle.Bold)

    End Sub


    ''' <summary>
    ''' Each tick moves to the next image slot and redraws.
    ''' </summary>
    Private Sub Timer4_Tick(sender As Object, e As EventArgs) Handles Timer4.Tick
        imgTimechk += 1
        pb_adimgtime()
    End Sub
    ''' <summary>
    ''' imgTimechk values 0 to 4 select advertisement images 1 to 5. The matching picture box is
    ''' shown, the others are hidden, and the next image is preloaded into the next box. If the next
    ''' image is missing, imgTimechk moves one further so the tick's increment skips it; if the
    ''' current one is missing, the method moves on and calls itself at once. Example: with images 1
    ''' and 3 set and 2 missing, slot 0 shows image 1 and sets imgTimechk to 1, the tick makes it 2,
    ''' and image 3 is shown.
    ''' </summary>
    Public Sub pb_adimgtime()
        Select Case imgTimechk
            Case 0
                If JDPst.adimg1 IsNot Nothing Then
                    For i As Integer = 1 To 5
                        If i = 1 Then
                            Me.pbAdimg(1).Image = JDPst.adimg1
                            Me.pbAdimg(i).Visible = True
                        Else
                            Me.pbAdimg(i).Visible = False
                        End If
                    Next
                    If JDPst.adimg2 IsNot Nothing Then
                        Me.pbAdimg(2).Image = JDPst.adimg2
                        Timer4.Start()
                    Else
                        imgTimechk = 1
                        Timer4.Start()
                    End If

                Else
                    imgTimechk = 1
                    pb_adimgtime()
                End If
            Case 1
                If JDPst.adimg2 IsNot Nothing Then
                    For i As Integer = 1 To 5
                        If i = 2 Then
                            Me.pbAdimg(i).Image = JDPst.adimg2
                            Me.pbAdimg(i).Visible = True
                        Else
                            Me.pbAdimg(i).Visible = False
                        End If

                    Next
                    If JDPst.adimg3 IsNot Nothing Then
                        Me.pbAdimg(3).Image = JDPst.adimg3
                        Timer4.Start()
                    Else
                        imgTimechk = 2
                        Timer4.Start()
                    End If

                Else
                    imgTimechk = 2
                    pb_adimgtime()
                End If
            Case 2
                If JDPst.adimg3 IsNot Nothing Then
                    For i As Integer = 1 To 5
                        If i = 3 Then
                            Me.pbAdimg(i).Image = JDPst.adimg3
                            Me.pbAdimg(i).Visible = True
                        Else
                            Me.pbAdimg(i).Visible = False
                        End If

                    Next

                    If JDPst.adimg4 IsNot Nothing Then
                        Me.pbAdimg(4).Image = JDPst.adimg4
                        Timer4.Start()
                    Else
                        imgTimechk = 3
                        Timer4.Start()
                    End If

                Else
                    imgTimechk = 3
                    pb_adimgtime()
                End If
            Case 3
                If JDPst.adimg4 IsNot Nothing Then
                    For i As Integer = 1 To 5
                        If i = 4 Then
                            Me.pbAdimg(i).Image = JDPst.adimg4
                            Me.pbAdimg(i).Visible = True
                        Else
                            Me.pbAdimg(i).Visible = False
                        End If

                    Next
                    If JDPst.adimg5 IsNot Nothing Then
                        Me.pbAdimg(5).Image = JDPst.adimg5
                        Timer4.Start()
                    Else
                        imgTimechk = 4
                        Timer4.Start()
                    End If

                Else
                    imgTimechk = 4
                    pb_adimgtime()
                End If
            Case 4
                If JDPst.adimg5 IsNot Nothing Then
                    For i As Integer = 1 To 5
                        If i = 5 Then
                            Me.pbAdimg(i).Image = JDPst.adimg5
                            Me.pbAdimg(i).Visible = True
                        Else
                            Me.pbAdimg(i).Visible = False
                        End If
                    Next
                    ' Set to -1 so the next tick's increment returns to image 1.
                    imgTimechk = -1
                    Timer4.Start()
                Else
                    imgTimechk = 0
                    pb_adimgtime()
                End If
            ' Out-of-range values restart at image 1.
            Case Else
                imgTimechk = 0
                pb_adimgtime()
        End Select

    End Sub

    ''' <summary>
    ''' Maps 1 to 5 to the advertisement picture boxes and returns Nothing for anything else.
    ''' </summary>
    Private Function pbAdimg(Num As Integer) As PictureBox
        Select Case Num
            Case = 1
                Return pb_Adimg01
            Case = 2
                Return pb_Adimg02
            Case = 3
                Return pb_Adimg03
            Case = 4
                Return pb_Adimg04
            Case = 5
                Return pb_Adimg05
            Case Else
                Return Nothing
        End Select
    End Function
    '2020-05-06
    Public Sub PlayVideo(FilePaths As String(), volumn As Double)
        ' Each call creates a new media control, makes it the host's child and keeps the latest
        ' one in uc; the files then play in a loop at the given volume.
        uc = New pelnodexControls.MediaElementWPF()
        ElementHosts.Child = uc
        uc.SetFIlePaths(FilePaths)
        uc.RepeatPlay = True
        uc.Volumn = volumn
        uc.Play()
    End Sub
End Class
