' Drives a full-screen status board for the operation table. Load sets fonts, fills five rows from
' the operation table, then runs a scrolling notice ticker whose loop keeps Load busy until
' escExit is set. While that loop pumps messages with DoEvents, Timer1 updates the clock and
' Timer2 re-runs the query, paging through the results five rows at a time with currentIndex. The
' close button, Escape and form closing only set escExit; once the loop sees it, Load returns and
' the queued Dispose tears the form down. The four lookup functions map slot numbers 1 to 5 onto
' the designer labels of each column.
Imports pelnodexModCommon

Public Class SurgeryStatusForm
    Public Public_Main As Object
    Friend Settings As modJDPstructure.DisplaySettings
    Dim screenWidth As Integer = 0
    Dim screenheight As Integer = 0
    Friend escExit As Boolean = False
    ''' <summary>
    ''' Taken from Owner in Load, so the form must be shown with an owner of this type or the
    ''' implicit cast fails.
    ''' </summary>
    Dim setupForm As frmGallevelDPset
    Dim rotationNum As Integer
    Dim rotRow As Integer
    Dim maxRotRow As Integer
    ''' <summary>
    ''' Index of the first row of the next page, carried between Timer2 ticks; it wraps to 0 once
    ''' past the last row.
    ''' </summary>
    Dim currentIndex As Integer = 0

    Private Sub SurgeryStatusForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblTime.ForeColor = System.Drawing.Color.White
        lblDate.ForeColor = System.Drawing.Color.White
        lblTime.BackColor = Color.Transparent
        lblDate.BackColor = Color.Transparent
        setupForm = Me.Owner
        ' Interval is set only when rotation is "1"; otherwise Timer2 keeps whatever interval it
        ' already has.
        If Settings.rotation = "1" Then
            Timer2.Interval = Settings.rspeed
        End If
        fontset()
        Call showDaegiDisplay()
        ' AnneSet does not return until escExit is true, so every later refresh and clock tick
        ' runs from inside its DoEvents call.
        AnneSet()
        ' Disposed once Show has returned: Mono cannot finish showing a form disposed in its Load.
        Me.BeginInvoke(New MethodInvoker(AddressOf Me.Dispose))
    End Sub
    Private Sub showDaegiDisplay()   ' 화면
        Dim sql As String
        Dim Dt1 As DataTable
        Dim finishingDate As String
        Dim myDate As DateTime = Date.Now
        finishingDate = myDate.ToString("yyyyMMdd")

        Dim idx As Integer
        Dim finMinute As Integer = 0
        ' The first character of complationMinute picks the mode: "0" leaves finMinute at 0 and
        ' "1" makes the rest of the string a negative offset, so "130" gives -30. Any other first
        ' character also leaves it at 0.
        Dim time0 As String = Microsoft.VisualBasic.Left(Settings.complationMinute, 1)
        Select Case time0
            Case 0
                finMinute = 0
            Case 1
                finMinute = Val(Mid(Settings.complationMinute, 2)) * -1
        End Select

        ' Picks rows not marked op_dc '1' whose scheduled, start or recovery date is today and
        ' whose op_gubun is 1 to 4; the bracket stays open for the branch below.
        sql = String.Format(" SELECT * FROM operation WHERE 
                op_dc <> '1' 
                And (op_y_symd = '{0}' 
                OR op_symd = '{1}' 
                OR op_h_symd = '{2}'  ) 
                AND (
                op_gubun = '1' or 
                op_gubun = '2' or 
                op_gubun = '3' or
                op_gubun = '4' ", finishingDate, finishingDate, finishingDate)

        ' Both branches close the op_gubun group opened above and append the ORDER BY.
        If finMinute = 0 Then
            sql = sql & ") AND op_gubun <> '5' ORDER BY op_y_stime, op_stime, op_h_stime, op_gubun "
        Else
            ' Completed rows (op_gubun 5) are also shown while op_etime is after now plus
            ' finMinute as HHmm: at 14:05 with -30 the bound is '1335'. If that moment falls
            ' before midnight the bound is '', which every non-empty op_etime exceeds.
            sql = sql & String.Format(" or                 
                (op_gubun = '5' AND op_etime > '{0}')) 
                ORDER BY op_y_stime, op_stime, op_h_stime, op_gubun", If(Date.Now.AddMinutes(finMinute) < Date.Today, "", Date.Now.AddMinutes(finMinute).ToString("HHmm")))
        End If

        Dt1 = modCommon.My_SELECT(modCommon.myCon, sql, modCommon.WSREC.DBDir)
        ' On an empty result the slots are cleared and polling goes on, but currentIndex is left
        ' unchanged.
        If Dt1.Rows.Count = 0 Then
            Call displayInit()
            Timer2.Start()
            Exit Sub
        End If

        Call displayInit()
        idx = 0
        ' Restarts paging if the row count shrank since the last tick.
        If currentIndex >= Dt1.Rows.Count Then currentIndex = 0
        ' Shows at most five rows from currentIndex: with 12 rows the pages are 0-4, 5-9, 10-11,
        ' then back to 0.
        For I = currentIndex To Math.Min(currentIndex + 4, Dt1.Rows.Count - 1)
            JinName(idx + 1).Text = Dt1.Rows(I)("op_doctorname")
            If Settings.nameprotect = "0" Then
                PName(idx + 1).Text = Dt1.Rows(I)("op_suname")
            Else
                ' Keeps the first character, puts "*" in place of the second and keeps the rest,
                ' so "ABC" becomes "A*C" and a two-character name becomes "A*".
                PName(idx + 1).Text = Microsoft.VisualBasic.Left(Dt1.Rows(I)("op_suname"), 1) & "*" & Mid(Dt1.Rows(I)("op_suname"), 3)
            End If
            SA(idx + 1).Text = Dt1.Rows(I)("op_sex") & "/" & Dt1.Rows(I)("op_age")
            ' Each op_gubun code from 1 to 5 gets its own status text and colour; any other value
            ' leaves the cleared slot blank.
            Select Case Dt1.Rows(I)("op_gubun")
                Case "1"
                    Progress(idx + 1).Text = "수술예약"
                    Progress(idx + 1).ForeColor = Color.FromArgb(154, 154, 154)
                Case "2"
                    Progress(idx + 1).Text = "수술대기중"
                    Progress(idx + 1).ForeColor = Color.FromArgb(60, 60, 244)
                Case "3"
                    Progress(idx + 1).Text = "수술중"
                    Progress(idx + 1).ForeColor = Color.FromArgb(233, 106, 21)
                Case "4"
                    Progress(idx + 1).Text = "회복중"
                    Progress(idx + 1).ForeColor = Color.FromArgb(59, 142, 65)
                Case "5"
                    Progress(idx + 1).Text = "완료(병실)"
                    Progress(idx + 1).ForeColor = Color.FromArgb(80, 163, 158)

            End Select
            idx += 1
        Next
        currentIndex += 5
        If currentIndex >= Dt1.Rows.Count Then currentIndex = 0
        ' Re-arms the refresh so Timer2_Tick calls this method again.
        Timer2.Start()
    End Sub
    Private Sub displayInit()
        ' Clears all five slots so that a page with fewer rows leaves no text from the previous
        ' page.
        For I = 1 To 5
            JinName(I).Text = ""
            PName(I).Text = ""
            SA(I).Text = ""
            Progress(I).Text = ""
        Next
    End Sub
    Private Sub fontset()
        lblHpName.Font = New Font("나눔고딕 ExtraBold", 50, FontStyle.Bold)
        lblJintitle.Font = New Font("나눔고딕 ExtraBold", 50, FontStyle.Bold)
        lblpNameTitle.Font = New Font("나눔고딕 ExtraBold", 50, FontStyle.Bold)
        lblsexageTitle.Font = New Font("나눔고딕 ExtraBold", 45, FontStyle.Bold)
        lblProgressTitle.Font = New Font("나눔고딕 ExtraBold", 50, FontStyle.Bold)
        lblJinName01.Font = New Font("나눔고딕 ExtraBold", 70, FontStyle.Bold)
        lblJinName02.Font = New Font("나눔고딕 ExtraBold", 70, FontStyle.Bold)
        lblJinName03.Font = New Font("나눔고딕 ExtraBold", 70, FontStyle.Bold)
        lblJinName04.Font = New Font("나눔고딕 ExtraBold", 70, FontStyle.Bold)
        lblJinName05.Font = New Font("나눔고딕 ExtraBold", 70, FontStyle.Bold)
        lblPname01.Font = New Font("나눔고딕 ExtraBold", 70, FontStyle.Bold)
        lblPname02.Font = New Font("나눔고딕 ExtraBold", 70, FontStyle.Bold)
        lblPname03.Font = New Font("나눔고딕 ExtraBold", 70, FontStyle.Bold)
        lblPname04.Font = New Font("나눔고딕 ExtraBold", 70, FontStyle.Bold)
        lblPname05.Font = New Font("나눔고딕 ExtraBold", 70, FontStyle.Bold)
        lblSexAge01.Font = New Font("나눔고딕 ExtraBold", 65, FontStyle.Bold)
        lblSexAge02.Font = New Font("나눔고딕 ExtraBold", 65, FontStyle.Bold)
        lblSexAge03.Font = New Font("나눔고딕 ExtraBold", 65, FontStyle.Bold)
        lblSexAge04.Font = New Font("나눔고딕 ExtraBold", 65, FontStyle.Bold)
        lblSexAge05.Font = New Font("나눔고딕 ExtraBold", 65, FontStyle.Bold)
        lblProgress01.Font = New Font("나눔고딕 ExtraBold", 70, FontStyle.Bold)
        lblProgress02.Font = New Font("나눔고딕 ExtraBold", 70, FontStyle.Bold)
        lblProgress03.Font = New Font("나눔고딕 ExtraBold", 70, FontStyle.Bold)
        lblProgress04.Font = New Font("나눔고딕 ExtraBold", 70, FontStyle.Bold)
        lblProgress05.Font = New Font("나눔고딕 ExtraBold", 70, FontStyle.Bold)
    End Sub
    Private Sub AnneSet()
        Dim fbold As System.Drawing.FontStyle
        Dim ment As String
        ' Only "1" gives bold; any other value gives regular.
        If Settings.annefbold = "1" Then
            fbold = System.Drawing.FontStyle.Bold
        Else
            fbold = System.Drawing.FontStyle.Regular
        End If
        ment = Settings.annement
        If ment = "" Then ment = "안내멘트를 설정해주세요!!"
        Me.txtInfo.Text = ment
        Me.txtInfo.Font = New Font(Settings.annefont, CInt(Settings.annefsize), fbold)
        ' Width is estimated from character count rather than measured: 10 characters at size 40
        ' gives 700 pixels.
        Me.txtInfo.Width = Len(txtInfo.Text) * (CInt(Settings.annefsize) + 30)
        Control.CheckForIllegalCrossThreadCalls = False
        Dim pnt As Point
        ' pnt keeps the original Y, so each step of the loop puts the ticker back on its own row
        ' after the New Point calls below.
        pnt.Y = Me.txtInfo.Location.Y
        pnt.X = Me.txtInfo.Location.X
        Dim screens() As Screen = Screen.AllScreens
        ' With two screens, monitor "1" uses the second screen's width and "0" the first; any
        ' other value leaves the start position unchanged here.
        If screens.Length = 2 Then
            If Settings.monitor = "1" Then
                screenWidth = screens(1).Bounds.Width
                screenheight = screens(1).Bounds.Height
                ' The single-Integer Point constructor packs X in the low 16 bits and Y in the
                ' high 16 bits, so this yields X = screenWidth and Y = 0, at the right edge.
                Me.txtInfo.Location = New Point(screenWidth)
            ElseIf Settings.monitor = "0" Then
                screenWidth = screens(0).Bounds.Width
                screenheight = screens(0).Bounds.Height
                Me.txtInfo.Location = New Point(screenWidth)
            End If
        Else
            screenWidth = screens(0).Bounds.Width
            screenheight = screens(0).Bounds.Height
            Me.txtInfo.Location = New Point(screenWidth)
        End If
        Do
            ' Each step moves the ticker 3 pixels left.
            pnt.X = txtInfo.Location.X - 3
            ' Lets timers, clicks and key presses run while Load stays inside this loop.
            Application.DoEvents()
            Me.txtInfo.Location = pnt
            ' Only the six listed speeds pause; at 0 the ticker moves about 30 pixels a second,
            ' less the time taken by DoEvents, and any other value gives no pause.
            Select Case Settings.annespeed
                Case (0)
                    Threading.Thread.Sleep(100)
                Case (20)
                    Threading.Thread.Sleep(50)
                Case (40)
                    Threading.Thread.Sleep(30)
                Case (60)
                    Threading.Thread.Sleep(15)
                Case (80)
                    Threading.Thread.Sleep(10)
                Case (100)
                    Threading.Thread.Sleep(5)
            End Select
            ' Wraps once the text has passed the left edge by an estimate of its width: size 40
            ' with 10 characters wraps when X drops below -450.
            If pnt.X < 0 - ((CInt(Settings.annefsize) + 5) * Len(txtInfo.Text)) Then
                If screens.Length = 2 Then
                    If Settings.monitor = "1" Then
                        screenWidth = screens(1).Bounds.Width
                        screenheight = screens(1).Bounds.Height
                        Me.txtInfo.Location = New Point(screenWidth)
                    Else
                        screenWidth = screens(0).Bounds.Width
                        screenheight = screens(0).Bounds.Height
                        Me.txtInfo.Location = New Point(screenWidth)
                    End If
                Else
                    screenWidth = screens(0).Bounds.Width
                    screenheight = screens(0).Bounds.Height
                    Me.txtInfo.Location = New Point(screenWidth)
                End If
            End If

        Loop Until escExit
    End Sub

    Private Sub btnclose_Click(sender As Object, e As EventArgs) Handles btnclose.Click
        ' Ends the ticker loop in AnneSet; Load then disposes the form.
        escExit = True
    End Sub
    Private Sub SurgeryStatusForm_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' A system close ends the loop as the close button does, and Load then disposes the form.
        e.Cancel = e.CloseReason = CloseReason.UserClosing
        escExit = True
    End Sub
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Runs through the DoEvents pump in the AnneSet loop.
        lblTime.Text = FormatDateTime(Date.Now, DateFormat.LongTime)
        lblDate.Text = Format(Date.Now, "yyyy-MM-dd")
    End Sub
    Private Sub SurgeryStatusForm_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case (Keys.Escape)
                ' Only ends the ticker loop; the form is then disposed from Load, and the cursor
                ' is shown again on the way out.
                escExit = True
                Windows.Forms.Cursor.Show()
        End Select
    End Sub

    ''' <summary>
    ''' Maps slot 1 to 5 to that row's label in this column; other values return Nothing, so callers
    ''' must stay within 1 to 5.
    ''' </summary>
    Private Function JinName(ByVal Gubun As Integer) As DevComponents.DotNetBar.LabelX

        Select Case Gubun
            Case (1)
                JinName = lblJinName01
            Case (2)
                JinName = lblJinName02
            Case (3)
                JinName = lblJinName03
            Case (4)
                JinName = lblJinName04
            Case (5)
                JinName = lblJinName05
            Case Else
                JinName = Nothing
        End Select

    End Function
    ''' <summary>
    ''' Same mapping as JinName, for the patient-name column.
    ''' </summary>
    Private Function PName(ByVal gubun As Integer) As DevComponents.DotNetBar.LabelX
        Select Case gubun
            Case (1)
                PName = lblPname01
            Case (2)
                PName = lblPname02
            Case (3)
                PName = lblPname03
            Case (4)
                PName = lblPname04
            Case (5)
                PName = lblPname05
            Case Else
                PName = Nothing
        End Select

    End Function
    ''' <summary>
    ''' Same mapping as JinName, for the sex/age column.
    ''' </summary>
    Private Function SA(ByVal gubun As Integer) As DevComponents.DotNetBar.LabelX
        Select Case gubun
            Case (1)
                SA = lblSexAge01
            Case (2)
                SA = lblSexAge02
            Case (3)
                SA = lblSexAge03
            Case (4)
                SA = lblSexAge04
            Case (5)
                SA = lblSexAge05
            Case Else
                SA = Nothing
        End Select

    End Function
    ''' <summary>
    ''' Same mapping as JinName, for the status column.
    ''' </summary>
    Private Function Progress(ByVal gubun As Integer) As DevComponents.DotNetBar.LabelX
        Select Case gubun
            Case (1)
                Progress = lblProgress01
            Case (2)
                Progress = lblProgress02
            Case (3)
                Progress = lblProgress03
            Case (4)
                Progress = lblProgress04
            Case (5)
                Progress = lblProgress05
            Case Else
                Progress = Nothing
        End Select

    End Function

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        ' Re-runs the query and shows the next page each time the interval elapses.
        showDaegiDisplay()
    End Sub
End Class
