''' <summary>The setup window worked as a user works it: pick, reshape, save, the ad tab and Exit.</summary>
Public Class SetupWindowTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit makes a new instance for each test and disposes it afterwards, so CloseAll runs after
    ''' every test here: it closes each window left open and fails the test if the program threw
    ''' anything on the UI thread.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

    ''' <summary>
    ''' Counts the rows in jiwondp, the settings table; a refused save must leave this at 0 after
    ''' Reset.
    ''' </summary>
    Private Function SavedRows() As Integer
        Return CInt(Query("SELECT COUNT(*) FROM jiwondp").Rows(0)(0))
    End Function

    ''' <summary>
    ''' Sets one control of each kind, saves, and then picks the other computer and this one again,
    ''' so every value checked below must come back from the saved row and not from the controls.
    ''' </summary>
    <Fact>
    Public Sub SaveThenPickingAComputerShowsEverySettingBack()
        Reset()
        Dim setup = OpenSetup()
        Click(setup, "chkUseOper")
        Click(setup, "chkDpway20")
        Click(setup, "chkRotation")
        Run(Sub() Find(Of TrackBar)(setup, "sldDaegi").Value = 70)
        ' The test later expects this entry at SelectedIndex 1; choosing it lets txtComInput take
        ' the typed minutes.
        Pick(setup, "cmbCompletion", "1  직접입력")
        TypeInto(setup, "txtComInput", "30")
        Pick(setup, "cmbFontSize", 40)
        ' The first font the list offers is used, so the test does not depend on which fonts are
        ' installed.
        Dim font = Run(Function() Find(Of ComboBox)(setup, "cmbFontFam").Items(0))
        Pick(setup, "cmbFontFam", font)
        TypeInto(setup, "txtAneMent", "오늘도 좋은 하루")
        Click(setup, "tabTabItemAd")
        Click(setup, "chkAdVideo")
        Run(Sub() Find(Of TextBox)(setup, "txtVideok").Text = "C:\video\a.mp4")
        ' Returns to the first tab before saving, so the save starts from the main tab.
        Click(setup, "tabTabItem1")

        ' Save first asks a Yes/No question that names this machine, then reports success; each
        ' Answer waits for its own box, so they must be called in this order.
        Click(setup, "btnSave")
        Assert.Contains(ThisPc & " 컴퓨터 설정으로 저장이 됩니다", Answer("Yes"))
        Assert.Contains("저장되었습니다", Answer())

        ' Images go straight into the row between the two saves; the second save must leave slots
        ' 1 and 3 filled and slot 2 empty.
        Dim png1 = Png(Color.Red), png3 = Png(Color.Blue)
        Exec("UPDATE jiwondp SET jdp_adimg1 = @p0, jdp_adimg3 = @p1", png1, png3)
        Click(setup, "btnSave")
        Answer("Yes")
        Assert.Contains("저장되었습니다", Answer())
        ' The other computer has no saved row; the test expects chkUseGumsa ticked there, which
        ' shows the form really changed before this machine is picked again.
        Pick(setup, "cmbComputer", OtherPc)
        Assert.True(Checked(setup, "chkUseGumsa"))
        Pick(setup, "cmbComputer", ThisPc)

        Assert.True(Checked(setup, "chkUseOper"))
        Assert.True(Checked(setup, "chkDpway20"))
        Assert.True(Checked(setup, "chkRotation"))
        Assert.True(Checked(setup, "chkAdVideo"))
        Assert.Equal(70, Run(Function() Find(Of TrackBar)(setup, "sldDaegi").Value))
        Assert.Equal(1, Run(Function() Find(Of ComboBox)(setup, "cmbCompletion").SelectedIndex))
        Assert.Equal("30", Text(setup, "txtComInput"))
        Assert.Equal("40", Text(setup, "cmbFontSize"))
        Assert.Equal(font, Run(Function() Find(Of ComboBox)(setup, "cmbFontFam").SelectedItem))
        Assert.Equal("오늘도 좋은 하루", Text(setup, "txtAneMent"))
        Assert.Equal("C:\video\a.mp4", Text(setup, "txtVideok"))
        Assert.NotNull(Run(Function() Find(Of PictureBox)(setup, "pb_adimg1").Image))
        Assert.Null(Run(Function() Find(Of PictureBox)(setup, "pb_adimg2").Image))
        Assert.NotNull(Run(Function() Find(Of PictureBox)(setup, "pb_adimg3").Image))
    End Sub

    ''' <summary>
    ''' Each Save with one thing missing must show its own message; some checks come only after the
    ''' Yes/No question, and answering No at the end must write no row.
    ''' </summary>
    <Fact>
    Public Sub SaveRefusesWhatIsMissingAndWritesNothing()
        Reset()
        Dim setup = OpenSetup()

        ' Both operation and exam are ticked but no row count is chosen.
        Click(setup, "chkUseOper")
        Click(setup, "chkUseGumsa")
        Click(setup, "btnSave")
        Assert.Contains("사용할 화면 인원수를 선택해주세요", Answer())

        ' CT with the 10-row layout but no code gives the code message before any question is
        ' asked.
        Click(setup, "chkUseRadiCT")
        Click(setup, "chkDpway10")
        Click(setup, "btnSave")
        Assert.Contains("코드구분을 선택해 주세요", Answer())

        ' Whole radiology passes the code check, so the question comes first and the in/outpatient
        ' check fails after it.
        Click(setup, "chkUseRadiAll")
        Click(setup, "btnSave")
        Answer("Yes")
        Assert.Contains("입원/외래 환자 구분을 선택해주세요", Answer())

        ' Operations with the 20-row layout passes the earlier checks and then requires the
        ' ad-screen setting.
        Click(setup, "chkUseOper")
        Click(setup, "chkDpway20")
        Click(setup, "btnSave")
        Answer("Yes")
        Assert.Contains("광고화면 사용을 설정해 주세요", Answer())

        ' With the 10-row layout nothing is missing; No must end the save without a further box
        ' and with nothing written.
        Click(setup, "chkDpway10")
        Click(setup, "btnSave")
        Answer("No")
        Assert.True(NoMessageBox())
        Assert.Equal(0, SavedRows())
    End Sub

    ''' <summary>
    ''' Each choice shows, hides, enables or removes other controls without saving anything.
    ''' </summary>
    <Fact>
    Public Sub TheChoicesReshapeTheWindow()
        Reset()
        Dim setup = OpenSetup()
        Click(setup, "chkUseOper")
        Click(setup, "chkDpway20")
        ' Operations with the 20-row layout adds the ad tab to the window.
        Assert.True(Run(Function() setup.Controls.Find("tabTabItemAd", True).Any()))
        Click(setup, "tabTabItemAd")
        ' Picking another computer must bring back the first tab's panel even though the ad tab
        ' was open.
        Pick(setup, "cmbComputer", OtherPc)
        Assert.True(Run(Function() Find(Of Control)(setup, "TabControlPanel1").Visible AndAlso Not Find(Of Control)(setup, "TabControlPanel2").Visible))

        ' CT shows the code list, disables the 5 and 7 row layouts and removes the ad tab again.
        Click(setup, "chkUseRadiCT")
        Assert.True(Run(Function() Find(Of Control)(setup, "cmbGallevelCode").Visible))
        Assert.False(Run(Function() Find(Of Control)(setup, "chkDpway5").Enabled OrElse Find(Of Control)(setup, "chkDpway7").Enabled))
        Assert.False(Run(Function() setup.Controls.Find("tabTabItemAd", True).Any()))

        Click(setup, "chkUseOper")
        Click(setup, "chkRotation")
        ' The window turns the 30 written here into 50.
        Run(Sub() Find(Of TrackBar)(setup, "sldDaegi").Value = 30)
        Assert.Equal(50, Run(Function() Find(Of TrackBar)(setup, "sldDaegi").Value))

        Pick(setup, "cmbCompletion", "1  직접입력")
        ' Only the digits survive: the KeyPress handler marks a and - as handled, and TypeInto
        ' skips handled keys, so 1a5- leaves 15.
        TypeInto(setup, "txtComInput", "1a5-")
        Assert.Equal("15", Text(setup, "txtComInput"))
    End Sub

    <Fact>
    Public Sub TheAdTabDeletesAnImageAtOnceAndSwitchesPanels()
        Reset()
        Dim setup = OpenSetup()
        ' ShowSaved saves the 20-row layout with image ads (jdp_etc4 2) and images in slots 2 and
        ' 4, then reloads them by picking away and back.
        ShowSaved(setup, "jdp_dpway", "3", "jdp_etc4", "2", "jdp_adimg2", Png(Color.Green), "jdp_adimg4", Png(Color.Red))
        Click(setup, "tabTabItemAd")
        Assert.NotNull(Run(Function() Find(Of PictureBox)(setup, "pb_adimg2").Image))

        ' The delete button acts at once, without Save: it clears the picture and stores a
        ' zero-length value in slot 2, and slot 4 stays as it was.
        Click(setup, "btnVimgDel2")
        Assert.Null(Run(Function() Find(Of PictureBox)(setup, "pb_adimg2").Image))
        ' The column must read back as an empty byte array; a NULL would fail this cast.
        Assert.Equal(0, CType(Query("SELECT jdp_adimg2 FROM jiwondp").Rows(0)(0), Byte()).Length)
        Assert.NotEqual(0, CType(Query("SELECT jdp_adimg4 FROM jiwondp").Rows(0)(0), Byte()).Length)

        ' With image ads saved, the image panel is enabled and the video panel is not; ticking
        ' chkAdVideo swaps them.
        Assert.True(Run(Function() Find(Of Control)(setup, "pnlAd").Enabled AndAlso Not Find(Of Control)(setup, "pnlVideo").Enabled))
        Click(setup, "chkAdVideo")
        Assert.True(Run(Function() Find(Of Control)(setup, "pnlVideo").Enabled AndAlso Not Find(Of Control)(setup, "pnlAd").Enabled))
    End Sub

    <Fact>
    Public Sub ExitEndsTheProgram()
        Reset()
        ' A first start creates jiwondp, so SaveSettings below has a table to write into.
        OpenSetup()
        CloseAll()
        SaveSettings(ThisPc)
        ' Runs the built program under mono as a real process from the test folder, so it reads
        ' the GallevelDp.ini that Reset wrote.
        Dim program = Diagnostics.Process.Start(New Diagnostics.ProcessStartInfo("mono", "GallevelDp.exe") With {
            .WorkingDirectory = AppDomain.CurrentDomain.BaseDirectory, .UseShellExecute = False})
        Try
            Dim exitButton As String = Nothing
            ' Lists each visible X window id with its name through xdotool, and keeps trying until
            ' a window whose name ends in the exit caption appears or the program has exited.
            Do While exitButton Is Nothing AndAlso Not program.HasExited
                Dim windows = Diagnostics.Process.Start(New Diagnostics.ProcessStartInfo("bash", "-c 'for w in $(xdotool search --onlyvisible --name .); do echo $w $(xdotool getwindowname $w); done'") With {
                    .UseShellExecute = False, .RedirectStandardOutput = True}).StandardOutput.ReadToEnd()
                exitButton = windows.Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).Where(Function(w) w.EndsWith(" 종료")).Select(Function(w) w.Split(" "c)(0)).FirstOrDefault()
            Loop
            ' Moves the pointer 10 pixels into that window and left-clicks it, a real click from
            ' outside the program.
            Diagnostics.Process.Start("xdotool", $"mousemove --window {exitButton} 10 10 click 1").WaitForExit()
            Assert.True(program.WaitForExit(20000))
        Finally
            ' Kill runs even when an assert fails, so no program process outlives the test.
            If Not program.HasExited Then program.Kill()
        End Try
    End Sub
End Class
