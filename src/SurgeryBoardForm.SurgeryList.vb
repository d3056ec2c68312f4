' Fills a full-screen board with today's surgeries, read from the operation table through
' My_SELECT. On load the form sets label colours and fonts. showDaegiDisplay then builds the
' query, clears the rows with displayInit and writes one page of results into label rows. It
' reaches those rows by slot number through JinName, PName, SexAgeLabel and Progress. The field
' currentIndex carries the paging position between calls, so each call shows the next page and
' wraps to the first page after the last. Timer2 is started at the end of every call, including
' when the query returns no rows.
Imports MySql.Data.MySqlClient
Imports pelnodexModCommon.modCommon
Imports cspVarSetup.modVariable

Partial Public Class SurgeryBoardForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Colours and fonts are set before the first query so the first page is drawn with its final
    ''' look. Timer2 keeps the interval it already has unless rotation is "1".
    ''' </summary>
    Private Sub SurgeryBoardForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblTime.ForeColor = Color.White
        lblDate.ForeColor = Color.White
        lblTime.BackColor = Color.Transparent
        lblDate.BackColor = Color.Transparent

        ' Owner is converted to frmGallevelDPset. The form must be shown with an owner of that type
        ' or with no owner, or this conversion throws.
        frmjiwonDPset = Owner

        '교대방식  1 일때 돌림
        If Config.rotation = "1" Then
            '페이징딜레이타임
            Timer2.Interval = Config.rspeed
        End If

        fontset()
        showDaegiDisplay()
        AnneSet()
        ' Disposed once Show has returned: Mono cannot finish showing a form disposed in its Load.
        Me.BeginInvoke(New MethodInvoker(AddressOf Me.Dispose))

    End Sub


    Private Sub showDaegiDisplay()

        '대기환자 Display
        Dim selQuery As String
        Dim dt As DataTable
        Dim selDate As String
        Dim toMINUTE As Integer
        ' Today's date as yyyyMMdd, compared as a string with each of the three start-date
        ' columns.
        selDate = System.DateTime.Now.ToString("yyyyMMdd")
        toMINUTE = 0

        ' The first character of complationMinute picks the mode and the rest is a minute count.
        ' "130" gives toMINUTE = -30. "060", or any first digit other than 1, leaves it 0.
        Select Case Microsoft.VisualBasic.Left(Config.complationMinute, 1)
            Case 0 '+60
                toMINUTE = 0
            Case 1 '-60
                toMINUTE = -Val(Mid(Config.complationMinute, 2))
        End Select

        ' A row is taken when op_dc is not '1', any one of its three start dates is today, and
        ' op_gubun is 1 to 4. The parenthesis opened after AND is left open here and closed by
        ' whichever branch below runs, so both branches must keep that closing bracket.
        selQuery = String.Format(" SELECT * FROM operation WHERE 
                op_dc <> '1' 
                And (op_y_symd = '{0}' 
                OR op_symd = '{1}' 
                OR op_h_symd = '{2}'  ) 
                AND (
                op_gubun = '1' or 
                op_gubun = '2' or 
                op_gubun = '3' or
                op_gubun = '4' ", selDate, selDate, selDate)

        ' With no minute window, completed rows (op_gubun '5') are left out entirely.
        If toMINUTE = 0 Then
            selQuery = selQuery & ") AND op_gubun <> '5' ORDER BY op_y_stime, op_stime, op_h_stime, op_gubun "
        Else
            ' Also takes completed rows whose op_etime, as an HHmm string, is later than now
            ' shifted by toMINUTE. At 14:10 with toMINUTE -30 the cutoff is "1340". If the shift
            ' reaches back before midnight, for example 00:10 minus 30 minutes, the cutoff is an
            ' empty string, so any non-empty op_etime compares greater and passes.
            selQuery = selQuery & String.Format(" or                 
                (op_gubun = '5' AND op_etime > '{0}')) 
                ORDER BY op_y_stime, op_stime, op_h_stime, op_gubun",
               If(System.DateTime.Now.AddMinutes(toMINUTE) < Date.Today, "", System.DateTime.Now.AddMinutes(toMINUTE).ToString("HHmm")))
        End If

        dt = My_SELECT(myCon, selQuery, WSREC.DBDir)
        ' On an empty result the rows are blanked and the timer restarted, and currentIndex is
        ' left unchanged.
        If dt.Rows.Count = 0 Then
            displayInit()
            Timer2.Start()
            Exit Sub
        End If

        displayInit()

        Dim myIndex As Integer
        myIndex = 0
        ' Shows at most DISPLAY_ROW_COUNT rows starting at currentIndex. If the row count has
        ' dropped to currentIndex or below since the last page, the first page is shown again.
        If currentIndex >= dt.Rows.Count Then currentIndex = 0
        ' Example: with DISPLAY_ROW_COUNT 10 and 23 rows, successive calls show rows 0–9, 10–19
        ' and 20–22, and the third call wraps currentIndex back to 0. myIndex counts display slots
        ' from 0 and is shifted by one because the label lookups are numbered from 1. A page size
        ' above 10 makes the lookups return Nothing, and the text assignment then throws.
        For i = currentIndex To Math.Min(currentIndex + DISPLAY_ROW_COUNT - 1, dt.Rows.Count - 1)
            JinName(myIndex + 1).Text = dt.Rows(i).Item("op_doctorname")
            ' nameprotect "0" shows the full name. Any other value replaces the second character
            ' with an asterisk, so "ABC" becomes "A*C", and a two-character name becomes its first
            ' character followed by "*".
            If Config.nameprotect = "0" Then
                PName(myIndex + 1).Text = dt.Rows(i).Item("op_suname")
            Else
                PName(myIndex + 1).Text = Microsoft.VisualBasic.Left(dt.Rows(i).Item("op_suname"), 1) & "*" & Mid(dt.Rows(i).Item("op_suname"), 3)
            End If
            ' Shown as sex and age joined by a slash, e.g. "M/45".
            SexAgeLabel(myIndex + 1).Text = dt.Rows(i).Item("op_sex") & "/" & dt.Rows(i).Item("op_age")

            ' The status codes are 1 reserved, 2 waiting for surgery, 3 in surgery, 4 recovering
            ' and 5 completed (ward). Each code sets both text and colour. A code outside 1 to 5
            ' leaves the text blank from displayInit but keeps the colour from that slot's
            ' previous row.
            Select Case dt.Rows(i).Item("op_gubun")
                Case "1"
                    Progress(myIndex + 1).Text = "수술예약" '수술예정
                    Progress(myIndex + 1).ForeColor = System.Drawing.Color.FromArgb(154, 154, 154)
                Case "2"
                    Progress(myIndex + 1).Text = "수술대기중"
                    Progress(myIndex + 1).ForeColor = System.Drawing.Color.FromArgb(60, 60, 244)
                Case "3"
                    Progress(myIndex + 1).Text = "수술중"
                    Progress(myIndex + 1).ForeColor = System.Drawing.Color.FromArgb(233, 106, 21)
                Case "4"
                    Progress(myIndex + 1).Text = "회복중"
                    Progress(myIndex + 1).ForeColor = System.Drawing.Color.FromArgb(59, 142, 65)
                Case "5"
                    Progress(myIndex + 1).Text = "완료(병실)"
                    Progress(myIndex + 1).ForeColor = System.Drawing.Color.FromArgb(80, 163, 158)
            End Select

            myIndex += 1
        Next

        ' Advances by a full page even after a short page, then wraps to 0 so the next call starts
        ' again from the first row.
        currentIndex += DISPLAY_ROW_COUNT
        If currentIndex >= dt.Rows.Count Then currentIndex = 0

        Timer2.Start()

    End Sub

    ''' <summary>
    ''' Called before every page so slots past the last row of a short page show nothing. Only the
    ''' text is cleared; colours set by the status switch stay until they are overwritten.
    ''' </summary>
    Private Sub displayInit()
        Dim i As Integer

        For i = 1 To DISPLAY_ROW_COUNT
            JinName(i).Text = ""
            PName(i).Text = ""
            SexAgeLabel(i).Text = ""
            Progress(i).Text = ""
        Next
    End Sub

    '진료과
    Private Function JinName(ByVal Gubun As Integer) As DevComponents.DotNetBar.LabelX
        '담당의사
        Select Case Gubun
            Case 1
                Return lblJinName01
            Case 2
                Return lblJinName02
            Case 3
                Return lblJinName03
            Case 4
                Return lblJinName04
            Case 5
                Return lblJinName05
            Case 6
                Return lblJinName06
            Case 7
                Return lblJinName07
            Case 8
                Return lblJinName08
            Case 9
                Return lblJinName09
            Case 10
                Return lblJinName10
            ' Maps slot numbers 1 to 10 to the labels of one column and returns Nothing for any
            ' other number. PName, SexAgeLabel and Progress use the same numbering, so one slot
            ' number addresses the four labels of one row.
            Case Else
                Return Nothing
        End Select
    End Function
    '환자명
    Private Function PName(ByVal gubun As Integer) As DevComponents.DotNetBar.LabelX

        '환자명
        Select Case gubun
            Case 1
                Return lblPname01
            Case 2
                Return lblPname02
            Case 3
                Return lblPname03
            Case 4
                Return lblPname04
            Case 5
                Return lblPname05
            Case 6
                Return lblPname06
            Case 7
                Return lblPname07
            Case 8
                Return lblPname08
            Case 9
                Return lblPname09
            Case 10
                Return lblPname10
            Case Else
                Return Nothing
        End Select
    End Function

    ''' <summary>
    ''' Follows the same 1-to-10 numbering as JinName, so slot n here lines up with slot n in the
    ''' other three columns.
    ''' </summary>
    Private Function SexAgeLabel(ByVal gubun As Integer) As DevComponents.DotNetBar.LabelX
        '성별/나이
        Select Case gubun
            Case 1
                Return lblSexAge01
            Case 2
                Return lblSexAge02
            Case 3
                Return lblSexAge03
            Case 4
                Return lblSexAge04
            Case 5
                Return lblSexAge05
            Case 6
                Return lblSexAge06
            Case 7
                Return lblSexAge07
            Case 8
                Return lblSexAge08
            Case 9
                Return lblSexAge09
            Case 10
                Return lblSexAge10
            Case Else
                Return Nothing
        End Select
    End Function

    Private Function Progress(ByVal gubun As Integer) As DevComponents.DotNetBar.LabelX
        '진행상태
        Select Case gubun
            Case 1
                Return lblProgress01
            Case 2
                Return lblProgress02
            Case 3
                Return lblProgress03
            Case 4
                Return lblProgress04
            Case 5
                Return lblProgress05
            Case 6
                Return lblProgress06
            Case 7
                Return lblProgress07
            Case 8
                Return lblProgress08
            Case 9
                Return lblProgress09
            Case 10
                Return lblProgress10
            Case Else
                ' Numbers outside 1 to 10 give Nothing, so the status switch in showDaegiDisplay
                ' relies on the page never holding more than ten rows.
                Return Nothing
        End Select
    End Function

    ''' <summary>
    ''' Assigns each label a new bold font of the same family. The header labels get 40 points and
    ''' every row label in the four columns, slots 1 to 10, gets 50 points.
    ''' </summary>
    Private Sub fontset()

        lblHpName.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 40.0!, System.Drawing.FontStyle.Bold)
        lblJintitle.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 40.0!, System.Drawing.FontStyle.Bold)
        lblpNameTitle.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 40.0!, System.Drawing.FontStyle.Bold)
        ' The sex/age header is the only header set smaller, at 35 points.
        lblsexageTitle.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 35.0!, System.Drawing.FontStyle.Bold)
        lblProgressTitle.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 40.0!, System.Drawing.FontStyle.Bold)

        lblJinName01.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.0!, System.Drawing.FontStyle.Bold)
        lblJinName02.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.0!, System.Drawing.FontStyle.Bold)
        lblJinName03.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.0!, System.Drawing.FontStyle.Bold)
        lblJinName04.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.0!, System.Drawing.FontStyle.Bold)
        lblJinName05.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.0!, System.Drawing.FontStyle.Bold)
        lblJinName06.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.0!, System.Drawing.FontStyle.Bold)
        lblJinName07.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.0!, System.Drawing.FontStyle.Bold)
        lblJinName08.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.0!, System.Drawing.FontStyle.Bold)
        lblJinName09.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.0!, System.Drawing.FontStyle.Bold)
        lblJinName10.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.0!, System.Drawing.FontStyle.Bold)

        lblPname01.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.0!, System.Drawing.FontStyle.Bold)
        lblPname02.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.0!, System.Drawing.FontStyle.Bold)
        lblPname03.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.0!, System.Drawing.FontStyle.Bold)
        lblPname04.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.0!, System.Drawing.FontStyle.Bold)
        lblPname05.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.0!, System.Drawing.FontStyle.Bold)
        lblPname06.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.0!, System.Drawing.FontStyle.Bold)
        lblPname07.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.0!, System.Drawing.FontStyle.Bold)
        lblPname08.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.0!, System.Drawing.FontStyle.Bold)
        lblPname09.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.0!, System.Drawing.FontStyle.Bold)
        lblPname10.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.0!, System.Drawing.FontStyle.Bold)

        lblSexAge01.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.0!, System.Drawing.FontStyle.Bold)
        lblSexAge02.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.0!, System.Drawing.FontStyle.Bold)
        lblSexAge03.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.0!, System.Drawing.FontStyle.Bold)
        lblSexAge04.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.0!, System.Drawing.FontStyle.Bold)
        lblSexAge05.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.0!, System.Drawing.FontStyle.Bold)
        lblSexAge06.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.0!, System.Drawing.FontStyle.Bold)
        lblSexAge07.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.0!, System.Drawing.FontStyle.Bold)
        lblSexAge08.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.0!, System.Drawing.FontStyle.Bold)
        lblSexAge09.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.0!, System.Drawing.FontStyle.Bold)
        lblSexAge10.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.0!, System.Drawing.FontStyle.Bold)

        lblProgress01.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.0!, System.Drawing.FontStyle.Bold)
        lblProgress02.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.0!, System.Drawing.FontStyle.Bold)
        lblProgress03.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.0!, System.Drawing.FontStyle.Bold)
        lblProgress04.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.0!, System.Drawing.FontStyle.Bold)
        lblProgress05.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.0!, System.Drawing.FontStyle.Bold)
        lblProgress06.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.0!, System.Drawing.FontStyle.Bold)
        lblProgress07.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.0!, System.Drawing.FontStyle.Bold)
        lblProgress08.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.0!, System.Drawing.FontStyle.Bold)
        lblProgress09.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.0!, System.Drawing.FontStyle.Bold)
        lblProgress10.Font = New System.Drawing.Font("나눔고딕 ExtraBold", 50.0!, System.Drawing.FontStyle.Bold)
    End Sub


End Class
