''' <summary>The waiting boards, Open's checks and End.</summary>
Public Class WaitingBoardTests
    Implements IDisposable

    ''' <summary>
    ''' Closes every window after each test and fails on anything the program threw.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

    Private Sub Exam(name As String, time As Integer, Optional dc As String = "0", Optional chk As String = "0", Optional day As String = Nothing)
        ' Adds a gd03 exam for today by default, not cancelled (dc 0) and not finished (chk 0),
        ' with its time padded to four digits.
        Exec("INSERT INTO gd03 (gd_ymd, gd_dc, gd_chk, gd_time, gd_suname) VALUES (@p0, @p1, @p2, @p3, @p4)", If(day, Today), dc, chk, time.ToString("0000"), name)
    End Sub

    Private Function Names(board As Form, rows As Integer) As String()
        ' Reads the names in rows 1 to rows; rows must not exceed what the board shows.
        Return Enumerable.Range(1, rows).Select(Function(i) Text(board, $"lblName{i:00}")).ToArray()
    End Function

    Private Function Numbers(board As Form, rows As Integer) As String()
        Return Enumerable.Range(1, rows).Select(Function(i) Text(board, $"lblNum{i:00}")).ToArray()
    End Function

    ''' <summary>
    ''' The waiting layouts show 10 and 20 rows per page.
    ''' </summary>
    <Theory>
    <InlineData("frmJDPGallevel10", "2", 10)>
    <InlineData("DisplayForm", "3", 20)>
    Public Sub ExamsListTodaysWaitingInTimeOrderMaskedAndPaged(boardName As String, dpway As String, pageRows As Integer)
        Reset()
        ' Inserted from the latest time down, so the board has to sort by time; the names differ
        ' only in their middle syllable, which masking hides.
        For n As Integer = pageRows + 1 To 0 Step -1
            Exam($"김{ChrW(&HAC00 + n)}수", 900 + n)
        Next
        ' A cancelled exam, a finished exam and one from another day must never be listed.
        Exam("취소됨", 800, dc:="1")
        Exam("검사끝", 801, chk:="1")
        Exam("어제분", 802, day:="20000101")

        ' jdp_usedp 0 selects the exam-room list whose heading is checked below.
        Dim board = OpenBoard(boardName, "jdp_usedp", "0", "jdp_dpway", dpway, "jdp_rotation", "1", "jdp_rspeed", "2000", "jdp_nameprotect", "1")
        WaitUntil(Function() Text(board, "lblNum01") = "01")
        Assert.Equal("검사실 대기자", Text(board, "lblHpName"))
        Assert.Equal(Enumerable.Range(1, pageRows).Select(Function(i) i.ToString("00")), Numbers(board, pageRows))
        Assert.Equal(Enumerable.Range(0, pageRows).Select(Function(n) "김*수"), Names(board, pageRows))

        ' Page two numbers on without padding (11 or 21), holds two rows and leaves row 3 empty.
        WaitUntil(Function() Text(board, "lblNum01") = (pageRows + 1).ToString(), 10)
        Assert.Equal({(pageRows + 2).ToString(), ""}, {Text(board, "lblNum02"), Text(board, "lblNum03")})
        CloseBoard(board)
    End Sub

    <Theory>
    <InlineData("frmJDPGallevel10", "2")>
    <InlineData("DisplayForm", "3")>
    Public Sub EachDepartmentListsOnlyItsOwnRows(boardName As String, dpway As String)
        ' Each department must list only its own rows, and a finished endo row must not appear.
        Reset()
        For Each gubun In {"01", "02", "03"}
            Exec("INSERT INTO endo (endo_gubun, endo_ykymd, endo_suname) VALUES (@p0, @p1, @p2)", gubun, Today, "내" & gubun)
        Next
        Exec("INSERT INTO endo (endo_check, endo_gubun, endo_ykymd, endo_suname) VALUES ('1', '01', @p0, '끝남')", Today)
        ' Two CT rows (inpatient class 1 and 2) are under code 05 and one is under code 06.
        For Each row In {({"05", "1", "C1", "0902", "갑환자"}), ({"05", "2", "C2", "0903", "을환자"}), ({"06", "1", "C1", "0900", "갑환자"})}
            Exec("INSERT INTO gd05 (gd_ymd, gd_sebugubun, gd_weibgu, gd_gubun, gd_chart, gd_time, gd_suname) VALUES (@p0, @p1, @p2, '05', @p3, @p4, @p5)",
                 Today, row(0), row(1), row(2), row(3), row(4))
        Next

        Dim setup = OpenSetup()
        ' Each entry holds jdp_usedp, code, patient class, the expected heading and the names
        ' expected in order; the board must list exactly these names and leave the next row empty.
        For Each department In {({"2", "", "", "내시경 대기자", "내01"}), ({"3", "", "", "초음파 대기자", "내02"}), ({"4", "", "", "EKG 대기자", "내03"}),
                                ({"5", "05", "1", "CT 대기자", "갑환자"}), ({"5", "05", "", "CT 대기자", "갑환자,을환자"}), ({"8", "", "", "방사선 전체 대기자", "갑환자,을환자"})}
            ShowSaved(setup, "jdp_usedp", department(0), "jdp_dpway", dpway, "jdp_etc1", department(1), "jdp_etc3", department(2))
            Click(setup, "btnOpen")
            Dim board = WaitFor(Function() OpenForm(boardName))
            WaitUntil(Function() Text(board, "lblNum01") = "01")
            Assert.Equal(department(3), Text(board, "lblHpName"))
            Dim listed = department(4).Split(","c)
            Assert.Equal(listed, Names(board, listed.Length))
            Assert.Equal("", Text(board, $"lblName{listed.Length + 1:00}"))
            CloseBoard(board)
        Next
    End Sub

    <Theory>
    <InlineData("frmJDPGallevel10", "2", 10)>
    <InlineData("DisplayForm", "3", 20)>
    Public Sub AnEmptyListShowsTheNumbersOnly(boardName As String, dpway As String, pageRows As Integer)
        ' With no rows at all, every row still shows its two-digit number and an empty name.
        Reset()
        Dim board = OpenBoard(boardName, "jdp_usedp", "0", "jdp_dpway", dpway)
        WaitUntil(Function() Text(board, "lblNum01") = "01")
        Assert.Equal(Enumerable.Range(1, pageRows).Select(Function(i) i.ToString("00")), Numbers(board, pageRows))
        Assert.All(Names(board, pageRows), Sub(name) Assert.Equal("", name))
        CloseBoard(board)
    End Sub

    <Fact>
    Public Sub OpenRefusesAMissingRowCountOrCodeAndLeavesTheWindowUsable()
        ' A refused Open must show its message and leave Open, the computer list and Save usable
        ' again.
        Reset()
        Dim setup = OpenSetup()
        ShowSaved(setup, "jdp_usedp", "5", "jdp_dpway", "2", "jdp_etc1", "")
        Click(setup, "btnOpen")
        Assert.Contains("코드구분을 선택해 주세요", Answer())
        WaitUntil(Function() Find(Of Control)(setup, "btnOpen").Visible AndAlso Find(Of Control)(setup, "cmbComputer").Enabled AndAlso Find(Of Control)(setup, "btnSave").Enabled)

        ShowSaved(setup, "jdp_usedp", "1", "jdp_dpway", "0")
        ' Toggling chkUseGumsa after loading the saved settings makes Open report a missing row
        ' count.
        Click(setup, "chkUseGumsa")
        Click(setup, "btnOpen")
        Assert.Contains("사용할 화면 인원수를 선택해주세요", Answer())
        WaitUntil(Function() Find(Of Control)(setup, "btnOpen").Visible AndAlso Find(Of Control)(setup, "cmbComputer").Enabled AndAlso Find(Of Control)(setup, "btnSave").Enabled)
    End Sub

    <Fact>
    Public Sub EndOrASystemCloseEndsTheBoardAndUnlocksTheSetupWindow()
        ' Open is posted because its click does not return while the board runs; the returned
        ' handle shows when it has.
        Reset()
        Dim setup = OpenSetup()
        ShowSaved(setup, "jdp_usedp", "0", "jdp_dpway", "2")
        Dim open = Find(Of Button)(setup, "btnOpen")
        Dim opened = Post(Sub() open.PerformClick())
        Dim board = WaitFor(Function() OpenForm("frmJDPGallevel10"))
        ' Save stays disabled while a board is open.
        Assert.False(Run(Function() Find(Of Control)(setup, "btnSave").Enabled))
        ' End must close the board, let the Open click return within 10 seconds and unlock the
        ' setup window, with End disabled again.
        Click(setup, "btndpend")
        Assert.True(opened.WaitOne(10000))
        WaitUntil(Function() board.IsDisposed AndAlso Find(Of Control)(setup, "btnOpen").Visible AndAlso Find(Of Control)(setup, "btnSave").Enabled AndAlso
                      Find(Of Control)(setup, "cmbComputer").Enabled AndAlso Not Find(Of Control)(setup, "btndpend").Enabled)

        ' A system close ends the board as its close button does.
        opened = Post(Sub() open.PerformClick())
        board = WaitFor(Function() OpenForm("frmJDPGallevel10"))
        ' The board is closed by Form.Close and not by its close button.
        Run(Sub() board.Close())
        Assert.True(opened.WaitOne(10000))
        WaitUntil(Function() board.IsDisposed AndAlso Find(Of Control)(setup, "btnOpen").Visible AndAlso Find(Of Control)(setup, "cmbComputer").Enabled)
    End Sub
End Class
