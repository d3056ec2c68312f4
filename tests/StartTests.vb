''' <summary>Job 1: the setup window starts on a fresh database.</summary>
Public Class StartTests
    Implements IDisposable

    Private _setup As Form

    Public Sub Dispose() Implements IDisposable.Dispose
        If _setup IsNot Nothing Then Run(Sub() _setup.Dispose())
    End Sub

    Private Sub OpenSetupWindow()
        Post(Sub()
                 _setup = New GallevelDp.frmGallevelDPset()
                 _setup.Show()
             End Sub)
        Assert.Contains("저장된 설정값이 없습니다", Answer())
    End Sub

    <Fact>
    Public Sub StartCreatesJiwondpListsComputersAndCodesAndSelectsThisMachine()
        Reset()
        OpenSetupWindow()

        Assert.Equal(1, Query("SELECT COUNT(*) FROM information_schema.TABLES WHERE TABLE_SCHEMA = @p0 AND TABLE_NAME = 'jiwondp'", Name).Rows(0)(0))
        Dim computers = Find(Of ComboBox)(_setup, "cmbComputer")
        Assert.Equal({OtherPc, ThisPc}.OrderBy(Function(c) c).ToArray(), Run(Function() computers.Items.Cast(Of String).ToArray()))
        Assert.Equal(ThisPc, Run(Function() computers.SelectedItem))
        Assert.Equal({"05 CT실", "06 MRI실"}, Run(Function() Find(Of ComboBox)(_setup, "cmbGallevelCode").Items.Cast(Of String).ToArray()))
    End Sub

    <Theory>
    <InlineData("4", "Aria")>
    <InlineData("0", "InnoDB")>
    Public Sub JiwondpCreateTakesTheAriaEngineOnlyForMariaDb(dbetc As String, engine As String)
        Reset(dbetc)
        OpenSetupWindow()
        Assert.Equal(engine, Query("SELECT ENGINE FROM information_schema.TABLES WHERE TABLE_SCHEMA = @p0 AND TABLE_NAME = 'jiwondp'", Name).Rows(0)(0))
    End Sub
End Class
