' Lets the user edit the per-computer display settings held in the jiwondp table and shows any
' saved settings on the form. On load, the form creates the table if it is missing. It then fills
' the gallevel code list from kt and the computer list from computer, and picks the local
' machine's name. It reads that computer's jiwondp row and either spreads it over the controls
' through computerSet or falls back to the defaults in comsetInit. Advertisement images are not
' decoded from the first query; Adimg loads each one with its own query.
Imports MySql.Data.MySqlClient
Imports pelnodexModComSpread.modComSpread
Imports pelnodexModCommon.modCommon


Partial Public Class frmGallevelDPset
    Inherits System.Windows.Forms.Form

    Dim _jdpSettings As modJDPstructure.DisplaySettings

    ''' <summary>
    ''' These controls are declared WithEvents here, next to the designer-declared ones, so this
    ''' class can handle their events; computerSet reads the saved row into them.
    ''' </summary>
    Friend WithEvents cmbCompletion As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents chkUseRadiAll As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents txtComInput As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents cmbWeibguChoice As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents chkAdimg As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkAdVideo As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents cmbadimg As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents txtVideoFile2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtVideok2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents sldVideoVol As DevComponents.DotNetBar.Controls.Slider
    Friend WithEvents txtVideoFile As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtVideok As DevComponents.DotNetBar.Controls.TextBoxX

    ''' <summary>
    ''' Fills cmbGallevelCode with kt rows whose code starts with '19', does not end in '00' and has
    ''' non-blank characters 3–4. Each item is those two characters, a space, and kt_myung. For
    ''' example, kt_code "191201" gives an item starting with "12 ". computerSet relies on this
    ''' two-character prefix when it matches jdp_etc1.
    ''' </summary>
    Private Sub ktCodeSelect()
        Dim mySql As String

        mySql = "SELECT kt_code, kt_myung , kt_kita FROM kt"
        mySql += " WHERE LEFT(kt_code, 2) = '19'  AND "
        mySql += " RIGHT(kt_code,2) <>'00' AND "
        mySql += " TRIM(MID(kt_code,3 , 2)) <> '' "
        mySql += " ORDER BY kt_code ASC "

        Dim DT As DataTable = My_SELECT(myCon, mySql, WSREC.DBDir)

        ' The list is cleared before the empty check, so an empty result leaves the combo empty
        ' rather than stale.
        cmbGallevelCode.Items.Clear()
        Dim myKt() As String

        If DT.Rows.Count = 0 Then
            Exit Sub
        Else

            Dim idx As Integer
            ReDim myKt(DT.Rows.Count - 1)

            For Each DR As DataRow In DT.Rows
                ' The array index follows the row order, so the combo items keep the ascending
                ' kt_code order from the query.
                myKt(idx) = Mid(DR("kt_code"), 3, 2) & " " & DR("kt_myung")
                cmbGallevelCode.Items.Add(myKt(idx))
                idx += 1
            Next
        End If

    End Sub

    '지원입력
    '지원프로그램에서 사용하는 테이블을 만들 때 쓰이는 구문

    Public Sub JiwondpCreate(ByVal myCon) 'as mysqlconnection
        ' The table holds one row per computer, keyed by jdp_computer. Most options are kept as
        ' short digit strings that computerSet compares as text. The five MEDIUMBLOB columns line
        ' up with the image slots pbAdImg(1) to pbAdImg(5).
        Dim mySql As String

        mySql = " CREATE TABLE jiwondp ( 
                jdp_computer VARCHAR(40) NOT NULL, 
                jdp_monitor VARCHAR(2) NOT NULL, 
                jdp_usedp  VARCHAR(2) NOT NULL, 
                jdp_dpway VARCHAR(2) NOT NULL, 
                jdp_bigo VARCHAR(2) NOT NULL, 
                jdp_rotation VARCHAR(2) NOT NULL, 
                jdp_rspeed VARCHAR(10) NOT NULL, 
                jdp_nameprotect VARCHAR(2) NOT NULL, 
                jdp_annespeed VARCHAR(10) NOT NULL, 
                jdp_annefbold VARCHAR(2) NOT NULL, 
                jdp_annefsize VARCHAR(10) NOT NULL, 
                jdp_annefont VARCHAR(40) NOT NULL, 
                jdp_annement TEXT, 
                jdp_etc1 VARCHAR(255), 
                jdp_etc2 VARCHAR(255), 
                jdp_etc3 VARCHAR(255), 
                jdp_etc4 VARCHAR(255), 
                jdp_etc5 VARCHAR(255), 
                jdp_advideopath1 TEXT,
                jdp_advideofile1 VARCHAR(255),
                jdp_advideopath2 TEXT,
                jdp_advideofile2 VARCHAR(255),
                jdp_videovolume VARCHAR(10),
                jdp_adimgchgspeed VARCHAR(10),
                jdp_adimg1 MEDIUMBLOB,
                jdp_adimg2 MEDIUMBLOB,
                jdp_adimg3 MEDIUMBLOB,
                jdp_adimg4 MEDIUMBLOB,
                jdp_adimg5 MEDIUMBLOB,
                PRIMARY KEY(jdp_computer)) "

        ' The Aria engine clause is appended only when WSREC.DBEtc is "4". Otherwise the server's
        ' default engine is used.
        If WSREC.DBEtc = "4" Then
            mySql += " ENGINE=Aria, Row_Format=Page, Transactional=0 "
        End If
        My_EXECUTE(myCon, mySql, WSREC.DBDir)

    End Sub

    ''' <summary>
    ''' Returns False when the computer table has no rows, and leaves the combo with no selection.
    ''' Otherwise it lists every computer name, trimmed. When a name is passed, that name is
    ''' selected only if a second query finds an exact row for it. If no row is found, the combo
    ''' stays unselected even though the function returns True.
    ''' </summary>
    Private Function ComputerLoad(Optional ByVal myComName As String = "") As Boolean
        cmbComputer.Items.Clear()

        Dim retValue As Boolean
        Dim mySql As String

        mySql = " SELECT computer_name FROM computer "
        mySql += " ORDER BY computer_name ASC "
        Dim DT As DataTable = My_SELECT(myCon, mySql, WSREC.DBDir)

        If DT.Rows.Count = 0 Then
            retValue = False
            cmbComputer.SelectedIndex = -1
            Return retValue
        End If

        retValue = True
        For Each DR As DataRow In DT.Rows
            cmbComputer.Items.Add(Trim(DR("computer_name") & ""))
        Next

        If myComName <> "" Then
            mySql = " SELECT computer_name FROM computer "
            ' The name is escaped with MySqlHelper before being put into the literal, because it
            ' is concatenated into the SQL text.
            mySql += " WHERE computer_name = '" & MySqlHelper.EscapeString(myComName) & "' "
            DT = My_SELECT(myCon, mySql, WSREC.DBDir)
            If DT.Rows.Count <> 0 Then
                cmbComputer.SelectedItem = myComName
            End If
        End If

        Return retValue
    End Function

    ''' <summary>
    ''' Order matters here. The table must exist before it is queried. ktCodeSelect must run before
    ''' computerSet, so the jdp_etc1 lookup has items to match. ComputerLoad must run before the
    ''' jiwondp query, because that query uses the combo's selection.
    ''' </summary>
    Private Sub frmGallevelDPset_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim jdpSettings As modJDPstructure.DisplaySettings = New modJDPstructure.DisplaySettings

        EnvironmentSetting() '뷰어 체크에서 설정값 불러오게함.
        TablesSchema_SetDataTable(myCon, WSREC.DBDir, "jiwondp")
        If Not FieldExist(WSREC.DBDir, "jiwondp", "jdp_computer") Then JiwondpCreate(myCon)
        ktCodeSelect()

        Dim myComName As String = System.Environment.MachineName

        If ComputerLoad(myComName) = False Then
            Msg("등록된 컴퓨터가 없습니다.!! 컴퓨터를 등록하세요!", MessageBoxButtons.OK, 1, "")
        End If

        ' When nothing is selected, SelectedItem & "" yields an empty name. The lookup then
        ' returns no row and the defaults path is taken.
        Dim sql As String = String.Format(" SELECT * FROM jiwondp 
                 WHERE jdp_computer = '{0}' ", MySqlHelper.EscapeString(cmbComputer.SelectedItem & ""))

        Dim DT As DataTable = My_SELECT(myCon, sql, WSREC.DBDir)

        ' btnOpen is enabled only when a saved row exists. With no row, the user is told to save
        ' first and the controls get comsetInit defaults.
        If DT.Rows.Count <> 0 Then
            jdpSettings.computer = cmbComputer.SelectedItem
            computerSet(DT, jdpSettings) '최신 컴퓨터 이름으로 셋팅
            btnOpen.Enabled = True
        Else
            Msg("저장된 설정값이 없습니다. 설정을 눌러 저장을 한 후 화면의 띄워주세요!!", MessageBoxButtons.OK, 1, "")
            comsetInit()
        End If
        SpreadSetCursor(Me)

        TabSet.SelectedTabIndex = 0
    End Sub

    ''' <summary>
    ''' Copies one jiwondp row into the form's controls. Since jdp_computer is the primary key, the
    ''' loop sees at most one row for the queried computer. Values outside the listed cases leave
    ''' the matching control as it was.
    ''' </summary>
    Private Sub computerSet(ByVal DT As DataTable, ByRef JDPst As modJDPstructure.DisplaySettings)

        For Each DR As DataRow In DT.Rows
            If DR("jdp_monitor") = "0" Then
                chkSingle.Checked = True
            Else
                chkDual.Checked = True
            End If

            ' jdp_usedp picks one of nine checkboxes, 0 to 8. Only cases 5 to 8 also reselect a
            ' gallevel code: the first cmbGallevelCode item whose two-character prefix equals
            ' jdp_etc1.
            Select Case DR("jdp_usedp")
                Case 0
                    chkUseGumsa.Checked = True
                Case 1
                    chkUseOper.Checked = True
                Case 2
                    chkUseEndo01.Checked = True
                Case 3
                    chkUseEndo02.Checked = True
                Case 4
                    chkUseEndo03.Checked = True
                Case 5
                    chkUseRadiCT.Checked = True
                    For ct As Integer = 0 To cmbGallevelCode.Items.Count - 1
                        If Strings.Left(cmbGallevelCode.Items(ct), 2) = DR("jdp_etc1") Then
                            cmbGallevelCode.SelectedItem = cmbGallevelCode.Items(ct)
                            Exit For
                        End If
                    Next
                Case 6
                    chkUseRadiMRI.Checked = True
                    For ct As Integer = 0 To cmbGallevelCode.Items.Count - 1
                        If Strings.Left(cmbGallevelCode.Items(ct), 2) = DR("jdp_etc1") Then
                            cmbGallevelCode.SelectedItem = cmbGallevelCode.Items(ct)
                            Exit For
                        End If
                    Next
                Case 7
                    chkUseRadiXray.Checked = True
                    For ct As Integer = 0 To cmbGallevelCode.Items.Count - 1
                        If Strings.Left(cmbGallevelCode.Items(ct), 2) = DR("jdp_etc1") Then
                            cmbGallevelCode.SelectedItem = cmbGallevelCode.Items(ct)
                            Exit For
                        End If
                    Next
                Case 8
                    chkUseRadiAll.Checked = True
                    For ct As Integer = 0 To cmbGallevelCode.Items.Count - 1
                        If Strings.Left(cmbGallevelCode.Items(ct), 2) = DR("jdp_etc1") Then
                            cmbGallevelCode.SelectedItem = cmbGallevelCode.Items(ct)
                            Exit For
                        End If
                    Next
            End Select


            ' The digits "0" to "3" map in order to chkDpway5, chkDpway7, chkDpway10 and
            ' chkDpway20.
            Select Case DR("jdp_dpway")
                Case "0"
                    chkDpway5.Checked = True
                Case "1"
                    chkDpway7.Checked = True
                Case "2"
                    chkDpway10.Checked = True
                Case "3"
                    chkDpway20.Checked = True
            End Select


            If DR("jdp_nameprotect") = "1" Then
                chkNameProtect.Checked = True
            Else
                chkNameProtect.Checked = False
            End If

            If DR("jdp_bigo") = "1" Then
                chkbigo.Checked = True
            Else
                chkbigo.Checked = False
            End If

            ' The slider is restored only when rotation is on. jdp_rspeed holds whole thousands
            ' from 0 to 10000, and the slider shows the value divided by 100. For example, "3000"
            ' gives 30.
            If DR("jdp_rotation") = "1" Then
                chkRotation.Checked = True
                Select Case DR("jdp_rspeed")
                    Case "0"
                        sldDaegi.Value = 0
                    Case "1000"
                        sldDaegi.Value = 10
                    Case "2000"
                        sldDaegi.Value = 20
                    Case "3000"
                        sldDaegi.Value = 30
                    Case "4000"
                        sldDaegi.Value = 40
                    Case "5000"
                        sldDaegi.Value = 50
                    Case "6000"
                        sldDaegi.Value = 60
                    Case "7000"
                        sldDaegi.Value = 70
                    Case "8000"
                        sldDaegi.Value = 80
                    Case "9000"
                        sldDaegi.Value = 90
                    Case "10000"
                        sldDaegi.Value = 100
                End Select

            End If

            ' The first character of jdp_etc2 is the mode. In mode "1", the rest of the string
            ' goes to txtComInput, so "1abc" selects index 1 and shows "abc". Nothing is applied
            ' while cmbCompletion is hidden.
            If Strings.Left(DR("jdp_etc2"), 1) <> "" Then
                If cmbCompletion.Visible = True Then
                Dim myetc2 As String = Strings.Left(DR("jdp_etc2"), 1)
                If myetc2 = "0" Then
                    cmbCompletion.SelectedIndex = 0
                ElseIf myetc2 = "1" Then
                    cmbCompletion.SelectedIndex = 1
                    txtComInput.Text = Mid(DR("jdp_etc2"), 2)
                End If
                End If
            End If

            ' Only the first character of jdp_etc3 is read. "0" to "2" become the same combo
            ' index, and the combo must be visible.
            If Strings.Left(DR("jdp_etc3"), 1) <> "" Then
                If cmbWeibguChoice.Visible = True Then
                Dim myetc3 As String = Strings.Left(DR("jdp_etc3"), 1)
                If myetc3 = "0" Then
                    cmbWeibguChoice.SelectedIndex = 0
                ElseIf myetc3 = "1" Then
                    cmbWeibguChoice.SelectedIndex = 1
                ElseIf myetc3 = "2" Then
                    cmbWeibguChoice.SelectedIndex = 2
                End If
                End If
            End If

            ' jdp_annespeed is stored in steps of 20 from 0 to 100 and copied straight to sldAne.
            Select Case DR("jdp_annespeed")
                Case "0"
                    sldAne.Value = 0
                Case "20"
                    sldAne.Value = 20
                Case "40"
                    sldAne.Value = 40
                Case "60"
                    sldAne.Value = 60
                Case "80"
                    sldAne.Value = 80
                Case "100"
                    sldAne.Value = 100
            End Select

            If DR("jdp_annefbold") = "1" Then
                chkFontBold.Checked = True
            Else
                chkFontBold.Checked = False
            End If

            ' Both font lists are cleared and rebuilt for each row. The size is then set through
            ' Text rather than SelectedItem, so the saved string is shown even though the items
            ' are integers.
            cmbFontSize.Items.Clear()
            cmbFontFam.Items.Clear()
            For subx As Integer = 20 To 60
                cmbFontSize.Items.Add(subx)
            Next

            cmbFontSize.Text = DR("jdp_annefsize")

            ' The family list comes from the fonts installed on the machine running the form.
            Dim fontFamilies() As FontFamily = FontFamily.Families
            Dim font As FontFamily
            For Each font In fontFamilies
                cmbFontFam.Items.Add(font.Name)
            Next

            cmbFontFam.SelectedItem = DR("jdp_annefont")
            txtAneMent.Text = DR("jdp_annement")

            ' jdp_etc4 "1" turns on video advertising and "2" turns on image advertising. Any
            ' other value leaves both checkboxes untouched.
            If DR("jdp_etc4") = "1" Then
                chkAdVideo.Checked = True
            ElseIf DR("jdp_etc4") = "2" Then
                chkAdimg.Checked = True
            End If

            txtVideok.Text = DR("jdp_advideopath1")
            txtVideoFile.Text = DR("jdp_advideofile1")
            txtVideok2.Text = DR("jdp_advideopath2")
            txtVideoFile2.Text = DR("jdp_advideofile2")
            sldVideoVol.Value = CInt(DR("jdp_videovolume"))

            ' The combo lists 1 to 10, so a stored value n maps to index n - 1. For example, "3"
            ' selects index 2, which shows 3.
            cmbadimg.Items.Clear() '광고이미지 변경 초
            For subnum1 As Integer = 1 To 10
                cmbadimg.Items.Add(subnum1)
            Next
            If DR("jdp_adimgchgspeed") <> "" Then
                cmbadimg.SelectedIndex = CInt(DR("jdp_adimgchgspeed") - 1)
            Else
                cmbadimg.Text = ""
            End If

            ' Empty blob columns are skipped. A blob that Blob_To_Str turns into " NULL " clears
            ' the picture. Any other blob is fetched again through Adimg and shown in the matching
            ' pbAdImg slot.
            For subnum As Integer = 1 To 5
                If DR(String.Format("jdp_adimg{0}", subnum))?.ToString <> "" Then
                    If Blob_To_Str(DR(String.Format("jdp_adimg{0}", subnum))) = " NULL " Then
                        pbAdImg(subnum).Image = Nothing
                    Else
                        pbAdImg(subnum).Image = Adimg(subnum, DR("jdp_computer"))
                    End If
                End If
            Next
        Next

    End Sub

    ''' <summary>
    ''' Reads one advertisement column, jdp_adimg1 to jdp_adimg5 by num, for the given computer. The
    ''' bytes go through Bytes_To_Hex and Hex_To_Bytes before ImgLoad builds the Image.
    ''' </summary>
    Private Function Adimg(num As String, computer As String) As Image '이미지 불러오기
        Dim mySql As String = String.Format(" SELECT jdp_adimg{0} FROM jiwondp
                 WHERE jdp_computer = '{1}' ", num, MySqlHelper.EscapeString(computer & ""))
        Dim DT As DataTable = My_SELECT(myCon, mySql, WSREC.DBDir)

        Dim hex As String = Bytes_To_Hex(DT.Rows(0)(String.Format("jdp_adimg{0}", num)))
        If DT.Rows.Count <> 0 Then
            Return ImgLoad(Hex_To_Bytes(hex))
        Else
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' Default settings used when the computer has no saved row: single monitor, chkUseGumsa,
    ''' chkDpway5, name protection and rotation off, sldAne at 60, bold font at size 50, and an
    ''' empty message. None of these are written to the database here.
    ''' </summary>
    Private Sub comsetInit()
        chkSingle.Checked = True
        chkUseGumsa.Checked = True
        chkDpway5.Checked = True
        chkNameProtect.Checked = False
        chkRotation.Checked = False

        sldAne.Value = 60

        chkFontBold.Checked = True

        For subx As Integer = 20 To 60
            cmbFontSize.Items.Add(subx)
        Next

        ' The items are integers, so the integer 50 is selected, not a string.
        cmbFontSize.SelectedItem = 50

        Dim fontFamilies() As FontFamily = FontFamily.Families
        Dim font As FontFamily
        For Each font In fontFamilies
            cmbFontFam.Items.Add(font.Name)
        Next

        cmbFontFam.SelectedItem = "맑은 고딕"
        txtAneMent.Text = ""

    End Sub


    ''' <summary>
    ''' Ties pnlRotation's enabled state to chkRotation. The handler also runs when computerSet or
    ''' comsetInit change Checked, so the panel follows the loaded value.
    ''' </summary>
    Private Sub chkRotation_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkRotation.CheckedChanged
        If chkRotation.Checked = True Then
            pnlRotation.Enabled = True
        Else
            pnlRotation.Enabled = False
        End If

    End Sub

End Class
