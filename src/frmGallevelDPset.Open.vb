' Loads the saved display settings for the chosen computer from the jiwondp table, checks the
' setup choices, and opens one status board window on the selected monitor. btnOpen_Click fills a
' new DisplaySettings object from the query result and locks the setup controls. It then picks a
' board form by two checks in order: the first checked category (operation, chkUseGumsa, the three
' endoscopy boxes, general radiology, CT, MRI, X-ray) and the first checked headcount box (5, 7,
' 10, 20). The same settings object goes to the board through its JDPst, Settings or Config
' property, and the form itself goes in as Public_Main. The form fields _surgeryForm1 to
' _surgeryForm4, _guidanceForm10 and _guidanceForm20 keep a reference to the opened board, and the
' setup controls stay locked unless a failure branch or an escExit check unlocks parts of them.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports pelnodexModCommon.modCommon
Imports cspVarSetup.VarSetup
Imports cspModCommon.ModComFunction
Imports DevExpress.XtraEditors
Imports Microsoft.Win32
Imports System.Runtime.InteropServices
Imports System.Threading


Partial Public Class frmGallevelDPset
    Inherits Form

    ''' <summary>
    ''' Runs the whole open sequence in one pass: read the settings, lock the setup UI, validate,
    ''' then create, place and show at most one board form. It shows none when the checked
    ''' combination has no matching branch.
    ''' </summary>
    Private Sub btnOpen_Click(sender As Object, e As EventArgs) Handles btnOpen.Click
        ' A new settings object is built on every click, so a board opened by an earlier click
        ' keeps the object it was given and does not see this load.
        Dim JDPst = New DisplaySettings
        ' The name is read before validation, so the database query below runs even when the later
        ' check rejects an empty computer name.
        JDPst.computer = cmbComputer.SelectedItem
        ' Single quotes in the name are doubled so the value stays inside the SQL string literal,
        ' for example PC'1 becomes PC''1. Rows are matched on jdp_computer only.
        Dim szSql As String = String.Format(" SELECT * FROM jiwondp 
                 WHERE jdp_computer = '{0}' ", Replace(JDPst.computer, "'", "''"))
        ' My_SELECT runs the query over the shared connection myCon with WSREC.DBDir and hands
        ' back the rows as a DataTable.
        Dim Dt1 As DataTable = My_SELECT(myCon, szSql, WSREC.DBDir)
        ' With no saved row, JDPst keeps only the computer name plus whatever DisplaySettings
        ' starts with, and the flow still goes on to validation and may still open a board.
        If Dt1.Rows.Count = 0 Then
        Else
            ' Each row writes the same fields, so if several rows share the computer name, the
            ' values of the last row returned are the ones kept.
            For Each DRow As DataRow In Dt1.Rows
                JDPst.monitor = DRow("jdp_monitor")
                JDPst.usedp = DRow("jdp_usedp")
                JDPst.dpway = DRow("jdp_dpway")
                JDPst.nameprotect = DRow("jdp_nameprotect")
                JDPst.bigo = DRow("jdp_bigo")
                JDPst.rotation = DRow("jdp_rotation")
                JDPst.rspeed = DRow("jdp_rspeed")
                JDPst.annespeed = DRow("jdp_annespeed")
                JDPst.annefbold = DRow("jdp_annefbold")
                JDPst.annefsize = DRow("jdp_annefsize")
                JDPst.annefont = DRow("jdp_annefont")
                JDPst.annement = DRow("jdp_annement")
                ' The generic columns jdp_etc1 to jdp_etc4 carry four named settings. jdp_etc4
                ' becomes AdChoice, which later selects video ("1") or image ("2") mode for the
                ' 20-person operation board.
                JDPst.ktCode = DRow("jdp_etc1")
                JDPst.complationMinute = DRow("jdp_etc2")
                JDPst.weibguChoice = DRow("jdp_etc3")
                JDPst.AdChoice = DRow("jdp_etc4")
                JDPst.VideoPath1 = DRow("jdp_advideopath1")
                JDPst.VideoFile1 = DRow("jdp_advideofile1")
                JDPst.VideoPath2 = DRow("jdp_advideopath2")
                JDPst.VideoFile2 = DRow("jdp_advideofile2")
                ' VideoVolume is kept as read and is scaled by 0.02 only when the 20-person
                ' operation board starts playback further down.
                JDPst.VideoVolume = DRow("jdp_videovolume")

                ' The image change interval applied further down is taken from the cmbadimg combo
                ' on this form, not from this field.
                JDPst.adchgSpeed = DRow("jdp_adimgchgspeed")
                ' Each image column goes through ImgLoad. The image-mode check below treats a
                ' Nothing result as no image and refuses to open only when all five are Nothing.
                JDPst.adimg1 = ImgLoad(DRow("jdp_adimg1"))
                JDPst.adimg2 = ImgLoad(DRow("jdp_adimg2"))
                JDPst.adimg3 = ImgLoad(DRow("jdp_adimg3"))
                JDPst.adimg4 = ImgLoad(DRow("jdp_adimg4"))
                JDPst.adimg5 = ImgLoad(DRow("jdp_adimg5"))
            Next
        End If

        ' All setup controls are locked before validation, so each failure branch below must
        ' re-enable what the user needs. The failure branches re-enable cmbComputer, and two of
        ' them also call init. In this method, btnOpen becomes visible again only through the
        ' escExit blocks.
        cmbComputer.Enabled = False
        btnOpen.Visible = False
        btnOpen.Enabled = False
        btndpend.Enabled = True
        btnSave.Enabled = False
        TabControlPanel1.Enabled = False
        TabControlPanel2.Enabled = False

        ' Validation runs in a fixed order: computer name, then a headcount choice, then the
        ' radiology code. Only the first failing check shows its message.
        If JDPst.computer = "" Then
            ' The message asks the user to pick the computer whose settings are being set up
            ' first, and focus goes back to the computer combo.
            Msg("선택된 컴퓨터가 없습니다. 세팅을 등록할 컴퓨터를 먼저 선택하세요.", MessageBoxButtons.OK, 1, "")
            cmbComputer.Focus()
            cmbComputer.Enabled = True
        ElseIf chkDpway5.CheckState = CheckState.Unchecked And chkDpway10.CheckState = CheckState.Unchecked And
            chkDpway7.CheckState = CheckState.Unchecked And chkDpway20.CheckState = CheckState.Unchecked Then
            ' When none of the four headcount boxes is checked, no board layout can be picked, so
            ' the user is asked to choose the screen headcount.
            Msg("사용할 화면 인원수를 선택해주세요!!", MessageBoxButtons.OK, 1, "")
            cmbComputer.Enabled = True
            ' init gets 0 here and 1 after the code-selection failure, so the argument differs by
            ' failure branch.
            init(0)
        ElseIf (chkUseRadiCT.CheckState = CheckState.Checked Or chkUseRadiMRI.CheckState = CheckState.Checked Or
             chkUseRadiXray.CheckState = CheckState.Checked) AndAlso cmbGallevelCode.SelectedIndex = -1 Then
            ' Or evaluates all three radiology boxes. AndAlso then requires cmbGallevelCode to
            ' have a selection (SelectedIndex -1 means none) whenever CT, MRI or X-ray is checked.
            ' chkUseRadiAll is not part of this check.
            Msg("CT, MRI, X-Ray는 코드구분을 선택해 주세요!!", MessageBoxButtons.OK, 1, "")
            cmbComputer.Enabled = True
            init(1)
        Else
            ' Categories are tested in a fixed order, so if several are checked only the first one
            ' opens a board. Only the operation category has forms for 5 and 7. Every other
            ' category opens a board only for 10 or 20, so choosing 5 or 7 with them leaves the
            ' setup locked and shows nothing.
            If chkUseOper.Checked Then
                ' Headcount boxes are also tested in order (5, 7, 10, 20), and the first checked
                ' one picks the form.
                If chkDpway5.Checked Then
                    ' The new instance replaces whatever _surgeryForm1 held before, and the
                    ' earlier window is not closed here.
                    _surgeryForm1 = New SurgeryStatusForm
                    With _surgeryForm1
                        .Public_Main = Me
                        ' SurgeryStatusForm takes the settings through Settings, unlike the JDPst
                        ' or Config properties used by the other boards.
                        .Settings = JDPst

                        ' With two or more screens, chkSingle places the board on AllScreens(1)
                        ' and chkDual on AllScreens(0). With one screen, or with neither box
                        ' checked, Location is left as the form set it.
                        Dim org1 As System.Windows.Forms.Screen() = System.Windows.Forms.Screen.AllScreens
                        If org1.Count > 1 Then
                            If chkSingle.Checked Then
                                ' New Point(Integer) takes X from the low 16 bits and Y from the
                                ' high 16 bits. A screen at Bounds.X = 1920 therefore gives
                                ' Location (1920, 0), the left edge of that screen at Y 0 rather
                                ' than at its Bounds.Y.
                                .Location = New Point(org1(1).Bounds.X)
                            ElseIf chkDual.Checked Then
                                .Location = New Point(org1(0).Bounds.X)
                            End If
                        End If

                        ' Show is modeless and returns at once, so the escExit test right after it
                        ' sees only the value the form has set by then. Later changes to escExit
                        ' are not picked up by this method.
                        .Show()
                        ' When escExit is already True, the setup screen is restored for another
                        ' open: Open and Save come back, the end button is disabled, and
                        ' TabControlPanel1 and the computer combo are enabled again.
                        ' TabControlPanel2 stays disabled.
                        If _surgeryForm1.escExit = True Then
                            btnOpen.Visible = True
                            btnOpen.Enabled = True
                            btnSave.Enabled = True
                            btndpend.Enabled = False
                            TabControlPanel1.Enabled = True
                            cmbComputer.Enabled = True
                        End If
                    End With
                ElseIf chkDpway7.Checked Then
                    ' frmJDPSuSul02 handles the 7-person operation layout and receives the same
                    ' JDPst object that the other boards get.
                    _surgeryForm2 = New frmJDPSuSul02
                    With _surgeryForm2
                        .Public_Main = Me
                        .JDPst = JDPst

                        Dim org1 As System.Windows.Forms.Screen() = System.Windows.Forms.Screen.AllScreens
                        If org1.Count > 1 Then
                            If chkSingle.Checked Then
                                .Location = New Point(org1(1).Bounds.X)
                            ElseIf chkDual.Checked Then
                                .Location = New Point(org1(0).Bounds.X)
                            End If
                        End If

                        ' Settings and location are assigned before Show, so they are already in
                        ' place when the form's Load event runs on its first showing.
                        .Show()
                        If _surgeryForm2.escExit = True Then
                            btnOpen.Visible = True
                            btnOpen.Enabled = True
                            btnSave.Enabled = True
                            btndpend.Enabled = False
                            TabControlPanel1.Enabled = True
                            cmbComputer.Enabled = True
                        End If
                    End With
                ElseIf chkDpway10.Checked Then
                    ' SurgeryBoardForm covers the 10-person operation layout and receives the
                    ' settings through Config.
                    _surgeryForm3 = New SurgeryBoardForm
                    With _surgeryForm3
                        .Public_Main = Me
                        .Config = JDPst

                        Dim org1 As System.Windows.Forms.Screen() = System.Windows.Forms.Screen.AllScreens
                        If org1.Count > 1 Then
                            If chkSingle.Checked Then
                                .Location = New Point(org1(1).Bounds.X)
                            ElseIf chkDual.Checked Then
                                .Location = New Point(org1(0).Bounds.X)
                            End If
                        End If

                        .Show()
                        If _surgeryForm3.escExit = True Then
                            btnOpen.Visible = True
                            btnOpen.Enabled = True
                            btnSave.Enabled = True
                            btndpend.Enabled = False
                            TabControlPanel1.Enabled = True
                            cmbComputer.Enabled = True
                        End If
                    End With
                ElseIf chkDpway20.Checked Then
                    ' The 20-person operation board is the only one for which this method starts
                    ' video or image advertising, and it does so before the board is shown.
                    _surgeryForm4 = New frmJDPSuSul04
                    With _surgeryForm4
                        .Public_Main = Me
                        .JDPst = JDPst

                        Dim org2 As System.Windows.Forms.Screen() = System.Windows.Forms.Screen.AllScreens
                        If org2.Count > 1 Then
                            If chkSingle.Checked Then
                                .Location = New Point(org2(1).Bounds.X)
                            ElseIf chkDual.Checked Then
                                .Location = New Point(org2(0).Bounds.X)
                            End If
                        End If

                        ' AdChoice comes from jdp_etc4 and is compared as a string. Values other
                        ' than "1" and "2" skip both setups, and the board is then shown without
                        ' advertising started here.
                        Select Case .JDPst.AdChoice
                            Case "1"
                                ' Video mode needs at least the first path. With none saved, the
                                ' user is sent to tab 1 and the playlist control, init(0) runs,
                                ' and Return leaves the new _surgeryForm4 created but never shown.
                                If JDPst.VideoPath1 = "" Then
                                    Msg("저장된 영상경로가 존재하지 않습니다. 출력할 영상을 선택 후 화면을 열어주세요!!", MessageBoxButtons.OK, 1, "")
                                    TabSet.SelectedTabIndex = 1
                                    addPlaylist.Select()
                                    init(0)
                                    Return
                                End If
                                ' Volume is scaled by 0.02 and rounded by CInt, which rounds
                                ' halves to even. For example, 50 gives 1, 75 gives 1.5 and rounds
                                ' to 2, 25 gives 0.5 and rounds to 0, and 100 gives 2.
                                Dim vol As Integer = CInt(JDPst.VideoVolume * 0.02)
                                ' Both paths are passed in order, with VideoPath2 included even
                                ' when it is empty, together with the scaled volume.
                                .PlayVideo(New String() {JDPst.VideoPath1, JDPst.VideoPath2}, vol)
                            Case "2"
                                ' Image mode opens only if at least one of the five images loaded.
                                ' Unlike the video case, this failure only shows a message and
                                ' returns, with no tab switch and no init call.
                                If JDPst.adimg1 Is Nothing AndAlso JDPst.adimg2 Is Nothing AndAlso JDPst.adimg3 Is Nothing AndAlso
                                    JDPst.adimg4 Is Nothing AndAlso JDPst.adimg5 Is Nothing Then
                                    Msg("저장된 이미지가 존재하지 않습니다. 게시할 이미지를 선택한 후 화면을 열어주세요!!",
                                    MessageBoxButtons.OK, 1, "")
                                    Return
                                End If
                                ' cmbadimg holds seconds and Interval takes milliseconds, so a
                                ' selection of 5 gives 5000. The timer is configured and
                                ' pb_adimgtime is called before Show.
                                .Timer4.Interval = cmbadimg.SelectedItem * 1000
                                .pb_adimgtime()
                        End Select

                        ' Show comes after the advertising setup, so a Return in either failure
                        ' case above keeps the board from appearing.
                        .Show()
                        If _surgeryForm4.escExit = True Then
                            btnOpen.Visible = True
                            btnOpen.Enabled = True
                            btnSave.Enabled = True
                            btndpend.Enabled = False
                            TabControlPanel1.Enabled = True
                            cmbComputer.Enabled = True
                        End If
                    End With
                End If
            ElseIf chkUseGumsa.Checked Then
                If chkDpway10.Checked Then
                    ' _guidanceForm10 is shared by all non-operation categories, so opening a
                    ' 10-person board for any of them replaces the reference to the previous one.
                    _guidanceForm10 = New frmJDPGallevel10
                    With _guidanceForm10
                        .Public_Main = Me
                        .JDPst = JDPst

                        Dim org1 As System.Windows.Forms.Screen() = System.Windows.Forms.Screen.AllScreens
                        If org1.Count > 1 Then
                            If chkSingle.Checked Then
                                .Location = New Point(org1(1).Bounds.X)
                            ElseIf chkDual.Checked Then
                                .Location = New Point(org1(0).Bounds.X)
                            End If
                        End If

                        .Show()
                        If _guidanceForm10.escExit = True Then
                            btnOpen.Visible = True
                            btnOpen.Enabled = True
                            btnSave.Enabled = True
                            btndpend.Enabled = False
                            TabControlPanel1.Enabled = True
                            cmbComputer.Enabled = True
                        End If
                    End With
                ElseIf chkDpway20.Checked Then
                    ' DisplayForm takes its settings through Config, while frmJDPGallevel10 uses
                    ' JDPst.
                    _guidanceForm20 = New DisplayForm
                    With _guidanceForm20
                        .Public_Main = Me
                        .Config = JDPst

                        Dim org1 As System.Windows.Forms.Screen() = System.Windows.Forms.Screen.AllScreens
                        If org1.Count > 1 Then
                            If chkSingle.Checked Then
                                .Location = New Point(org1(1).Bounds.X)
                            ElseIf chkDual.Checked Then
                                .Location = New Point(org1(0).Bounds.X)
                            End If
                        End If

                        .Show()
                        If _guidanceForm20.escExit = True Then
                            btnOpen.Visible = True
                            btnOpen.Enabled = True
                            btnSave.Enabled = True
                            btndpend.Enabled = False
                            TabControlPanel1.Enabled = True
                            cmbComputer.Enabled = True
                        End If
                    End With
                End If
            ElseIf chkUseEndo01.Checked Then
                If chkDpway10.Checked Then
                    _guidanceForm10 = New frmJDPGallevel10
                    With _guidanceForm10
                        .Public_Main = Me
                        .JDPst = JDPst

                        Dim org1 As System.Windows.Forms.Screen() = System.Windows.Forms.Screen.AllScreens
                        If org1.Count > 1 Then
                            If chkSingle.Checked Then
                                .Location = New Point(org1(1).Bounds.X)
                            ElseIf chkDual.Checked Then
                                .Location = New Point(org1(0).Bounds.X)
                            End If
                        End If

                        .Show()
                        If _guidanceForm10.escExit = True Then
                            btnOpen.Visible = True
                            btnOpen.Enabled = True
                            btnSave.Enabled = True
                            btndpend.Enabled = False
                            TabControlPanel1.Enabled = True
                            cmbComputer.Enabled = True
                        End If
                    End With
                ElseIf chkDpway20.Checked Then
                    ' _guidanceForm20 is likewise shared by every non-operation category for the
                    ' 20-person layout, so each open replaces the earlier reference.
                    _guidanceForm20 = New DisplayForm
                    With _guidanceForm20
                        .Public_Main = Me
                        .Config = JDPst

                        Dim org1 As System.Windows.Forms.Screen() = System.Windows.Forms.Screen.AllScreens
                        If org1.Count > 1 Then
                            If chkSingle.Checked Then
                                .Location = New Point(org1(1).Bounds.X)
                            ElseIf chkDual.Checked Then
                                .Location = New Point(org1(0).Bounds.X)
                            End If
                        End If

                        .Show()
                        If _guidanceForm20.escExit = True Then
                            btnOpen.Visible = True
                            btnOpen.Enabled = True
                            btnSave.Enabled = True
                            btndpend.Enabled = False
                            TabControlPanel1.Enabled = True
                            cmbComputer.Enabled = True
                        End If
                    End With
                End If
            ElseIf chkUseEndo02.Checked Then
                If chkDpway10.Checked Then
                    _guidanceForm10 = New frmJDPGallevel10
                    With _guidanceForm10
                        .Public_Main = Me
                        .JDPst = JDPst

                        Dim org1 As System.Windows.Forms.Screen() = System.Windows.Forms.Screen.AllScreens
                        If org1.Count > 1 Then
                            If chkSingle.Checked Then
                                .Location = New Point(org1(1).Bounds.X)
                            ElseIf chkDual.Checked Then
                                .Location = New Point(org1(0).Bounds.X)
                            End If
                        End If

                        .Show()
                        If _guidanceForm10.escExit = True Then
                            btnOpen.Visible = True
                            btnOpen.Enabled = True
                            btnSave.Enabled = True
                            btndpend.Enabled = False
                            TabControlPanel1.Enabled = True
                            cmbComputer.Enabled = True
                        End If
                    End With
                ElseIf chkDpway20.Checked Then
                    _guidanceForm20 = New DisplayForm
                    With _guidanceForm20
                        .Public_Main = Me
                        .Config = JDPst

                        Dim org1 As System.Windows.Forms.Screen() = System.Windows.Forms.Screen.AllScreens
                        If org1.Count > 1 Then
                            If chkSingle.Checked Then
                                .Location = New Point(org1(1).Bounds.X)
                            ElseIf chkDual.Checked Then
                                .Location = New Point(org1(0).Bounds.X)
                            End If
                        End If

                        .Show()
                        If _guidanceForm20.escExit = True Then
                            btnOpen.Visible = True
                            btnOpen.Enabled = True
                            btnSave.Enabled = True
                            btndpend.Enabled = False
                            TabControlPanel1.Enabled = True
                            cmbComputer.Enabled = True
                        End If
                    End With
                End If
            ElseIf chkUseEndo03.Checked Then
                If chkDpway10.Checked Then
                    _guidanceForm10 = New frmJDPGallevel10
                    With _guidanceForm10
                        .Public_Main = Me
                        .JDPst = JDPst

                        Dim org1 As System.Windows.Forms.Screen() = System.Windows.Forms.Screen.AllScreens
                        If org1.Count > 1 Then
                            If chkSingle.Checked Then
                                .Location = New Point(org1(1).Bounds.X)
                            ElseIf chkDual.Checked Then
                                .Location = New Point(org1(0).Bounds.X)
                            End If
                        End If

                        .Show()
                        If _guidanceForm10.escExit = True Then
                            btnOpen.Visible = True
                            btnOpen.Enabled = True
                            btnSave.Enabled = True
                            btndpend.Enabled = False
                            TabControlPanel1.Enabled = True
                            cmbComputer.Enabled = True
                        End If
                    End With
                ElseIf chkDpway20.Checked Then
                    _guidanceForm20 = New DisplayForm
                    With _guidanceForm20
                        .Public_Main = Me
                        .Config = JDPst

                        Dim org1 As System.Windows.Forms.Screen() = System.Windows.Forms.Screen.AllScreens
                        If org1.Count > 1 Then
                            If chkSingle.Checked Then
                                .Location = New Point(org1(1).Bounds.X)
                            ElseIf chkDual.Checked Then
                                .Location = New Point(org1(0).Bounds.X)
                            End If
                        End If

                        .Show()
                        If _guidanceForm20.escExit = True Then
                            btnOpen.Visible = True
                            btnOpen.Enabled = True
                            btnSave.Enabled = True
                            btndpend.Enabled = False
                            TabControlPanel1.Enabled = True
                            cmbComputer.Enabled = True
                        End If
                    End With
                End If
            ElseIf chkUseRadiAll.Checked Then
                ' chkUseRadiAll is not covered by the code-selection check, so this branch can
                ' open a board with cmbGallevelCode unselected.
                If chkDpway10.Checked Then
                    _guidanceForm10 = New frmJDPGallevel10
                    With _guidanceForm10
                        .Public_Main = Me
                        .JDPst = JDPst

                        Dim org1 As System.Windows.Forms.Screen() = System.Windows.Forms.Screen.AllScreens
                        If org1.Count > 1 Then
                            If chkSingle.Checked Then
                                .Location = New Point(org1(1).Bounds.X)
                            ElseIf chkDual.Checked Then
                                .Location = New Point(org1(0).Bounds.X)
                            End If
                        End If

                        .Show()
                        If _guidanceForm10.escExit = True Then
                            btnOpen.Visible = True
                            btnOpen.Enabled = True
                            btnSave.Enabled = True
                            btndpend.Enabled = False
                            TabControlPanel1.Enabled = True
                            cmbComputer.Enabled = True
                        End If
                    End With
                ElseIf chkDpway20.Checked Then
                    _guidanceForm20 = New DisplayForm
                    With _guidanceForm20
                        .Public_Main = Me
                        .Config = JDPst

                        Dim org1 As System.Windows.Forms.Screen() = System.Windows.Forms.Screen.AllScreens
                        If org1.Count > 1 Then
                            If chkSingle.Checked Then
                                .Location = New Point(org1(1).Bounds.X)
                            ElseIf chkDual.Checked Then
                                .Location = New Point(org1(0).Bounds.X)
                            End If
                        End If

                        .Show()
                        If _guidanceForm20.escExit = True Then
                            btnOpen.Visible = True
                            btnOpen.Enabled = True
                            btnSave.Enabled = True
                            btndpend.Enabled = False
                            TabControlPanel1.Enabled = True
                            cmbComputer.Enabled = True
                        End If
                    End With
                End If
            ElseIf chkUseRadiCT.Checked Then
                ' CT is reached only when cmbGallevelCode has a selection, because of the earlier
                ' check. The board itself receives no code from here.
                If chkDpway10.Checked Then
                    _guidanceForm10 = New frmJDPGallevel10
                    With _guidanceForm10
                        .Public_Main = Me
                        .JDPst = JDPst

                        Dim org1 As System.Windows.Forms.Screen() = System.Windows.Forms.Screen.AllScreens
                        If org1.Count > 1 Then
                            If chkSingle.Checked Then
                                .Location = New Point(org1(1).Bounds.X)
                            ElseIf chkDual.Checked Then
                                .Location = New Point(org1(0).Bounds.X)
                            End If
                        End If

                        .Show()
                        If _guidanceForm10.escExit = True Then
                            btnOpen.Visible = True
                            btnOpen.Enabled = True
                            btnSave.Enabled = True
                            btndpend.Enabled = False
                            TabControlPanel1.Enabled = True
                            cmbComputer.Enabled = True
                        End If
                    End With
                ElseIf chkDpway20.Checked Then
                    _guidanceForm20 = New DisplayForm
                    With _guidanceForm20
                        .Public_Main = Me
                        .Config = JDPst

                        Dim org1 As System.Windows.Forms.Screen() = System.Windows.Forms.Screen.AllScreens
                        If org1.Count > 1 Then
                            If chkSingle.Checked Then
                                .Location = New Point(org1(1).Bounds.X)
                            ElseIf chkDual.Checked Then
                                .Location = New Point(org1(0).Bounds.X)
                            End If
                        End If

                        .Show()
                        If _guidanceForm20.escExit = True Then
                            btnOpen.Visible = True
                            btnOpen.Enabled = True
                            btnSave.Enabled = True
                            btndpend.Enabled = False
                            TabControlPanel1.Enabled = True
                            cmbComputer.Enabled = True
                        End If
                    End With
                End If
            ElseIf chkUseRadiMRI.Checked Then
                ' MRI is reached only when every earlier category box is unchecked, and only after
                ' the code-selection check has passed.
                If chkDpway10.Checked Then
                    _guidanceForm10 = New frmJDPGallevel10
                    With _guidanceForm10
                        .Public_Main = Me
                        .JDPst = JDPst

                        Dim org1 As System.Windows.Forms.Screen() = System.Windows.Forms.Screen.AllScreens
                        If org1.Count > 1 Then
                            If chkSingle.Checked Then
                                .Location = New Point(org1(1).Bounds.X)
                            ElseIf chkDual.Checked Then
                                .Location = New Point(org1(0).Bounds.X)
                            End If
                        End If

                        .Show()
                        If _guidanceForm10.escExit = True Then
                            btnOpen.Visible = True
                            btnOpen.Enabled = True
                            btnSave.Enabled = True
                            btndpend.Enabled = False
                            TabControlPanel1.Enabled = True
                            cmbComputer.Enabled = True
                        End If
                    End With
                ElseIf chkDpway20.Checked Then
                    _guidanceForm20 = New DisplayForm
                    With _guidanceForm20
                        .Public_Main = Me
                        .Config = JDPst

                        Dim org1 As System.Windows.Forms.Screen() = System.Windows.Forms.Screen.AllScreens
                        If org1.Count > 1 Then
                            If chkSingle.Checked Then
                                .Location = New Point(org1(1).Bounds.X)
                            ElseIf chkDual.Checked Then
                                .Location = New Point(org1(0).Bounds.X)
                            End If
                        End If

                        .Show()
                        If _guidanceForm20.escExit = True Then
                            btnOpen.Visible = True
                            btnOpen.Enabled = True
                            btnSave.Enabled = True
                            btndpend.Enabled = False
                            TabControlPanel1.Enabled = True
                            cmbComputer.Enabled = True
                        End If
                    End With
                End If
            ElseIf chkUseRadiXray.Checked Then
                ' X-ray is the last category tested. With no category checked at all, none of
                ' these branches runs and no board opens, while the setup controls stay locked
                ' from above.
                If chkDpway10.Checked Then
                    _guidanceForm10 = New frmJDPGallevel10
                    With _guidanceForm10
                        .Public_Main = Me
                        .JDPst = JDPst

                        Dim org1 As System.Windows.Forms.Screen() = System.Windows.Forms.Screen.AllScreens
                        If org1.Count > 1 Then
                            If chkSingle.Checked Then
                                .Location = New Point(org1(1).Bounds.X)
                            ElseIf chkDual.Checked Then
                                .Location = New Point(org1(0).Bounds.X)
                            End If
                        End If

                        .Show()
                        If _guidanceForm10.escExit = True Then
                            btnOpen.Visible = True
                            btnOpen.Enabled = True
                            btnSave.Enabled = True
                            btndpend.Enabled = False
                            TabControlPanel1.Enabled = True
                            cmbComputer.Enabled = True
                        End If
                    End With
                ElseIf chkDpway20.Checked Then
                    _guidanceForm20 = New DisplayForm
                    With _guidanceForm20
                        .Public_Main = Me
                        .Config = JDPst

                        Dim org1 As System.Windows.Forms.Screen() = System.Windows.Forms.Screen.AllScreens
                        If org1.Count > 1 Then
                            If chkSingle.Checked Then
                                .Location = New Point(org1(1).Bounds.X)
                            ElseIf chkDual.Checked Then
                                .Location = New Point(org1(0).Bounds.X)
                            End If
                        End If

                        .Show()
                        If _guidanceForm20.escExit = True Then
                            btnOpen.Visible = True
                            btnOpen.Enabled = True
                            btnSave.Enabled = True
                            btndpend.Enabled = False
                            TabControlPanel1.Enabled = True
                            cmbComputer.Enabled = True
                        End If
                    End With
                End If
            End If
        End If
    End Sub
End Class
