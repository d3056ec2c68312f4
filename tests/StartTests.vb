''' <summary>The setup window starts on a fresh database.</summary>
Public Class StartTests
    Implements IDisposable

    ''' <summary>
    ''' Runs after each test and closes every window still open.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

    ''' <summary>
    ''' On a fresh database, starting must create jiwondp, list both computers sorted, select this
    ''' machine and list only the kt codes not marked as excluded: '190501' shows as "05 CT실", and
    ''' '190700' and '200101' are absent.
    ''' </summary>
    <Fact>
    Public Sub StartCreatesJiwondpListsComputersAndCodesAndSelectsThisMachine()
        Reset()
        Dim setup = OpenSetup()

        Assert.Equal(1, Query("SELECT COUNT(*) FROM information_schema.TABLES WHERE TABLE_SCHEMA = @p0 AND TABLE_NAME = 'jiwondp'", Name).Rows(0)(0))
        Dim computers = Find(Of ComboBox)(setup, "cmbComputer")
        Assert.Equal({OtherPc, ThisPc}.OrderBy(Function(c) c).ToArray(), Run(Function() computers.Items.Cast(Of String).ToArray()))
        Assert.Equal(ThisPc, Run(Function() computers.SelectedItem))
        Assert.Equal({"05 CT실", "06 MRI실"}, Run(Function() Find(Of ComboBox)(setup, "cmbGallevelCode").Items.Cast(Of String).ToArray()))
    End Sub

    <Fact>
    Public Sub StartShowsTheSavedSettingsOfThisMachineWhenJiwondpExists()
        Reset()
        ' A first start creates the table, so the settings row can be saved before the second
        ' start.
        OpenSetup()
        CloseAll()
        SaveSettings(ThisPc, "jdp_usedp", "5", "jdp_dpway", "3", "jdp_etc1", "05", "jdp_etc3", "2")
        Dim setup = OpenSetup(noSettingsMessage:=False)
        Assert.True(NoMessageBox())
        Assert.True(Checked(setup, "chkUseRadiCT") AndAlso Checked(setup, "chkDpway20"))
        Assert.Equal("05 CT실", Text(setup, "cmbGallevelCode"))
        ' jdp_etc3 "2" selects the outpatient entry of cmbWeibguChoice.
        Assert.Equal("2  외래", Text(setup, "cmbWeibguChoice"))
        Assert.True(Run(Function() Find(Of Control)(setup, "btnOpen").Enabled))
    End Sub

    ''' <summary>
    ''' SqlStrMore doubles each backslash and drops Chr(0); with a size of 2, "a\bc" keeps only a
    ''' and the backslash, which becomes "a\\".
    ''' </summary>
    <Fact>
    Public Sub SqlStrMoreDoublesBackslashesDropsNullsAndStopsAtStrSize()
        Dim setup = Run(Function() New GallevelDp.frmGallevelDPset())
        Assert.Equal("C:\\ad\\a.mp4", setup.SqlStrMore("C:\ad" & Chr(0) & "\a.mp4"))
        Assert.Equal("a\\", setup.SqlStrMore("a\bc", 2))
        Run(Sub() setup.Dispose())
    End Sub

    ''' <summary>
    ''' dbetc in the settings file decides the engine: 4 gives Aria, 0 gives InnoDB.
    ''' </summary>
    <Theory>
    <InlineData("4", "Aria")>
    <InlineData("0", "InnoDB")>
    Public Sub JiwondpCreateTakesTheAriaEngineOnlyForMariaDb(dbetc As String, engine As String)
        Reset(dbetc)
        OpenSetup()
        Assert.Equal(engine, Query("SELECT ENGINE FROM information_schema.TABLES WHERE TABLE_SCHEMA = @p0 AND TABLE_NAME = 'jiwondp'", Name).Rows(0)(0))
    End Sub
End Class
