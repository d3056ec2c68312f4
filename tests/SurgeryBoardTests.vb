''' <summary>The surgery boards opened from the setup window.</summary>
Public Class SurgeryBoardTests
    Implements IDisposable

    ''' <summary>
    ''' Closes every window after each test and fails on anything the program threw.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

    ''' <summary>Today's operation: doctor "의사NN", stage, start time and end time.</summary>
    Private Sub Operation(n As Integer, stage As String, Optional endTime As String = "")
        ' Operation n starts at 0800+n, so 3 gives "0803"; the doctor is 의사03 and the age is 33.
        Exec("INSERT INTO operation (op_y_symd, op_gubun, op_y_stime, op_etime, op_doctorname, op_suname, op_sex, op_age) VALUES (@p0, @p1, @p2, @p3, @p4, '홍길동', 'M', @p5)",
             Today, stage, (800 + n).ToString("0000"), endTime, $"의사{n:00}", 30 + n)
    End Sub

    Private Function Cell(board As Form, label As String, row As Integer) As String
        ' Builds a control name from a label and a two-digit row, so lblJinName and 1 give
        ' lblJinName01.
        Return Text(board, $"{label}{row:00}")
    End Function

    ''' <summary>
    ''' The three operation layouts show 5, 7 and 10 rows per page.
    ''' </summary>
    <Theory>
    <InlineData("SurgeryStatusForm", "0", 5)>
    <InlineData("frmJDPSuSul02", "1", 7)>
    <InlineData("SurgeryBoardForm", "2", 10)>
    Public Sub BoardShowsTodaysStagesMasksNamesAndTurnsPages(boardName As String, dpway As String, pageRows As Integer)
        Reset()
        ' Operation 0 ended this minute and operation 1 at 0000; with jdp_etc2 130 the board must
        ' list 0 and leave out 1.
        Operation(0, "5", Date.Now.ToString("HHmm"))
        Operation(1, "5", "0000")
        Dim stages = {"수술예약", "수술대기중", "수술중", "회복중"}
        ' Adds pageRows+1 operations with stages cycling 1 to 4, so 5 rows per page gives page one
        ' 의사00 and 의사02 to 의사05, and page two 의사06 and 의사07.
        For n As Integer = 2 To pageRows + 2
            Operation(n, CStr((n - 2) Mod 4 + 1))
        Next
        ' A row from another day must never be listed.
        Exec("INSERT INTO operation (op_y_symd, op_gubun, op_doctorname, op_suname) VALUES ('20000101', '1', '어제', '홍길동')")

        ' Rotation with jdp_rspeed 2000 turns pages, and jdp_nameprotect 1 masks the middle of
        ' each name.
        Dim board = OpenBoard(boardName, "jdp_dpway", dpway, "jdp_rotation", "1", "jdp_rspeed", "2000", "jdp_nameprotect", "1", "jdp_etc2", "130")
        WaitUntil(Function() Cell(board, "lblJinName", 1) = "의사00")
        Assert.Equal({"의사00", "홍*동", "M/30", "완료(병실)"}, {"lblJinName", "lblPname", "lblSexAge", "lblProgress"}.Select(Function(l) Cell(board, l, 1)))
        For row As Integer = 2 To pageRows
            Assert.Equal($"의사{row:00}", Cell(board, "lblJinName", row))
            ' Row r holds operation r, whose stage is (r-2) Mod 4 + 1, so its text is stages((r-2)
            ' Mod 4).
            Assert.Equal(stages((row - 2) Mod 4), Cell(board, "lblProgress", row))
        Next

        ' The second page shows the two remaining operations and an empty third row, then the
        ' board wraps back to page one.
        WaitUntil(Function() Cell(board, "lblJinName", 1) = $"의사{pageRows + 1:00}", 10)
        Assert.Equal($"의사{pageRows + 2:00}", Cell(board, "lblJinName", 2))
        Assert.Equal("", Cell(board, "lblJinName", 3))
        WaitUntil(Function() Cell(board, "lblJinName", 1) = "의사00", 10)
        CloseBoard(board)
    End Sub

    <Fact>
    Public Sub TwentyRowBoardListsAndRotatesTheSetImageSlots()
        ' The 20-row board with image ads lists the operation and shows one image at a time,
        ' cycling through slots 2, 3 and 5 and skipping the empty slots 1 and 4.
        Reset()
        Operation(1, "2")
        Dim board = OpenBoard("frmJDPSuSul04", "jdp_dpway", "3", "jdp_etc4", "2", "jdp_adimgchgspeed", "1",
                              "jdp_adimg2", Png(Color.Red), "jdp_adimg3", Png(Color.Green), "jdp_adimg5", Png(Color.Blue))
        WaitUntil(Function() Text(board, "lblName01") = "홍길동")
        Assert.Equal({"M/31", "수술대기중"}, {Text(board, "lblAge01"), Text(board, "lblprogress01")})

        Dim shown = Function() Run(Function() String.Join(",", Enumerable.Range(1, 5).Select(Function(i) Find(Of PictureBox)(board, $"pb_Adimg{i:00}")).
                                                           Where(Function(pb) pb.Visible AndAlso pb.Image IsNot Nothing).Select(Function(pb) pb.Name)))
        For Each slot In {2, 3, 5, 2}
            WaitUntil(Function() shown() = $"pb_Adimg{slot:00}", 5)
        Next
        CloseBoard(board)
    End Sub

    <Fact>
    Public Sub TwentyRowBoardHandsBothVideosToTheVideoElement()
        Reset()
        ' The board must hand both paths to the video element, turn on repeat, set the volume to
        ' 2.0 and start with the first path.
        Dim board = OpenBoard("frmJDPSuSul04", "jdp_dpway", "3", "jdp_etc4", "1", "jdp_videovolume", "75",
                              "jdp_advideopath1", "C:\ad\first.mp4", "jdp_advideopath2", "C:\ad\second.mp4")
        Dim video = Run(Function() CType(Find(Of Integration.ElementHost)(board, "ElementHosts").Child, pelnodexControls.MediaElementWPF))
        Assert.Equal({"C:\ad\first.mp4", "C:\ad\second.mp4"}, video.FilePaths)
        Assert.True(video.RepeatPlay)
        Assert.Equal(2.0, video.Volumn)
        Assert.Equal("C:\ad\first.mp4", video.Playing)
        CloseBoard(board)
    End Sub

    <Fact>
    Public Sub OpenRefusesAdsWithNothingSaved()
        ' Video ads with no saved path refuse to open and leave the ad panel shown with Save
        ' enabled; image ads with no saved image refuse too, and no board opens.
        Reset()
        Dim setup = OpenSetup()
        ShowSaved(setup, "jdp_dpway", "3", "jdp_etc4", "1")
        Click(setup, "btnOpen")
        Assert.Contains("저장된 영상경로가 존재하지 않습니다", Answer())
        WaitUntil(Function() Find(Of Control)(setup, "TabControlPanel2").Visible AndAlso Find(Of Control)(setup, "btnSave").Enabled)

        ShowSaved(setup, "jdp_dpway", "3", "jdp_etc4", "2")
        Click(setup, "btnOpen")
        Assert.Contains("저장된 이미지가 존재하지 않습니다", Answer())
        Assert.Null(Run(Function() OpenForm("frmJDPSuSul04")))
    End Sub

    <Theory>
    <InlineData("SurgeryStatusForm", "0")>
    <InlineData("frmJDPSuSul02", "1")>
    <InlineData("SurgeryBoardForm", "2")>
    Public Sub NoFinishedRowWithoutCompletionMinutesInTimeOrder(boardName As String, dpway As String)
        ' With no completion minutes (jdp_etc2 0), even an operation that ended this minute is
        ' left out, and the rest appear in start-time order although operation 2 was inserted
        ' first.
        Reset()
        Operation(0, "5", Date.Now.ToString("HHmm"))
        Operation(2, "3")
        Operation(1, "3")

        Dim board = OpenBoard(boardName, "jdp_dpway", dpway, "jdp_etc2", "0")
        WaitUntil(Function() Cell(board, "lblJinName", 1) = "의사01")
        Assert.Equal("홍길동", Cell(board, "lblPname", 1))
        Assert.Equal("의사02", Cell(board, "lblJinName", 2))
        Assert.Equal("", Cell(board, "lblJinName", 3))
        CloseBoard(board)
    End Sub
End Class
