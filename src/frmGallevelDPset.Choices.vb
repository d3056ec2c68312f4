' Handles the option choices of the display-settings form. The department checkboxes decide which
' layout checkboxes, code combo boxes, completion inputs and the ad tab can be used. The ad tab's
' video and image panels and its five image slots are edited here. Choosing a computer loads its
' jiwondp rows into _jdpSettings, and deleting an image writes back to that computer's row through
' modCommon. init closes whichever open board form the checkboxes point to and returns the buttons
' to the editing state. The schema helpers gather INFORMATION_SCHEMA rows into _dataTable so
' FieldExist can test for a column, and SqlEscape and SqlStrMore prepare text for SQL.
Imports pelnodexModCommon

Partial Public Class frmGallevelDPset
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Container released by Dispose at the end of the class.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblGallevelCode As System.Windows.Forms.Label
    Friend WithEvents lblCompletion As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblComInput As DevComponents.DotNetBar.LabelX
    Friend WithEvents TabControlPanel2 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItemAd As DevComponents.DotNetBar.TabItem
    Friend WithEvents pnlAd As DevComponents.DotNetBar.PanelEx
    ''' <summary>
    ''' The five image slots are numbered 1 to 5 by the last digit of their control names. ImgPath,
    ''' VimgDel and the three lookup functions below all depend on that numbering.
    ''' </summary>
    Friend WithEvents btnVimgPath5 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents txtVimgpath5 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents btnVimgPath4 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents txtVimgpath4 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents btnVimgPath3 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents txtVimgpath3 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents btnVimgPath2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents txtVimgpath2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents btnVimgPath1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents txtVimgpath1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents pnlVideo As DevComponents.DotNetBar.PanelEx

    ''' <summary>
    ''' One board form per layout. With chkUseOper the four surgery forms serve layouts 5, 7, 10 and
    ''' 20. Any other department uses the two guidance forms for layouts 10 and 20. init chooses
    ''' among them using the same checkboxes.
    ''' </summary>
    Private _surgeryForm1 As SurgeryStatusForm
    Private _surgeryForm2 As frmJDPSuSul02
    Private _surgeryForm3 As SurgeryBoardForm
    Private _surgeryForm4 As frmJDPSuSul04
    Private _guidanceForm10 As frmJDPGallevel10
    Private _guidanceForm20 As DisplayForm


    ''' <summary>
    ''' Computer selection is unlocked again, then init runs with its default argument 0, so the
    ''' running board is closed before the controls are reset.
    ''' </summary>
    Private Sub btndpend_Click(sender As Object, e As EventArgs) Handles btndpend.Click
        cmbComputer.Enabled = True '컴퓨터 선택 
        init() '완전초기화 
    End Sub
    ''' <summary>
    ''' With ii = 0, closes the board form that matches the current department and layout
    ''' checkboxes (escExit ends its loop, and its Load disposes it), then resets the buttons and
    ''' tabs to the editing state. Any other ii only resets the controls. The checkboxes must still
    ''' describe the open board when this runs, because they alone decide which form is closed.
    ''' </summary>
    Private Sub init(Optional ii As Integer = 0)
        If ii = 0 Then
            If chkUseOper.Checked = True Then
                If chkDpway5.Checked = True Then
                    _surgeryForm1.escExit = True
                ElseIf chkDpway7.Checked = True Then
                    _surgeryForm2.escExit = True
                ElseIf chkDpway10.Checked = True Then
                    _surgeryForm3.escExit = True
                ElseIf chkDpway20.Checked = True Then
                    _surgeryForm4.escExit = True
                End If
            Else
                If chkDpway10.Checked = True Then
                    _guidanceForm10.escExit = True
                ElseIf chkDpway20.Checked = True Then
                    _guidanceForm20.escExit = True
                End If
            End If

        End If

        ' Editing state: Open is usable again, End has nothing left to end, and saving and both
        ' tab panels are enabled again.
        btnOpen.Visible = True
        btnOpen.Enabled = True
        btndpend.Enabled = False
        btnSave.Enabled = True

        TabControlPanel1.Enabled = True
        TabControlPanel2.Enabled = True
    End Sub
    ''' <summary>
    ''' One handler serves all nine department checkboxes and fires on unchecking as well as
    ''' checking. The ElseIf chain tests them in a fixed order: Oper, Gumsa, Endo01, Endo02, Endo03,
    ''' RadiAll, CT, MRI, Xray. The first checked box wins. If none is checked, every control keeps
    ''' its current state.
    ''' </summary>
    Private Sub chkUseOper_CheckedChanged(sender As Object, e As EventArgs) Handles chkUseRadiMRI.CheckedChanged, chkUseOper.CheckedChanged, chkUseEndo01.CheckedChanged, chkUseRadiCT.CheckedChanged, chkUseGumsa.CheckedChanged, chkUseRadiXray.CheckedChanged, chkUseEndo03.CheckedChanged, chkUseEndo02.CheckedChanged, chkUseRadiAll.CheckedChanged
        If chkUseOper.CheckState = CheckState.Checked Then
            lblGallevelCode.Visible = False
            cmbGallevelCode.Visible = False
            cmbWeibguChoice.Visible = False

            chkDpway5.TextColor = Color.OrangeRed
            chkDpway7.TextColor = Color.OrangeRed
            chkDpway10.TextColor = Color.OrangeRed
            chkDpway20.TextColor = Color.OrangeRed
            ' Under Oper the 20 layout checkbox is relabelled as the ad option, which matches the
            ' ad tab shown below. Every other branch restores the 20-seat label.
            chkDpway20.Text = "광고포함"

            chkDpway5.Enabled = True
            chkDpway7.Enabled = True
            chkDpway10.Enabled = True
            chkDpway20.Enabled = True


            ' Making cmbCompletion visible raises its VisibleChanged handler, which refills the
            ' list. txtComInput is shown here too, and cmbCompletion_SelectedIndexChanged hides it
            ' again once an item other than index 1 is picked.
            lblCompletion.Visible = True
            cmbCompletion.Visible = True
            txtComInput.Visible = True
            lblComInput.Visible = True


            ' This covers only a 20 layout that was already checked. Later toggles of that box are
            ' handled by chkDpway20_CheckedChanged.
            If chkDpway20.Checked = True Then
                TabItemAd.Visible = True
            End If
        ElseIf chkUseGumsa.CheckState = CheckState.Checked Then
            lblGallevelCode.Visible = False
            cmbGallevelCode.Visible = False
            cmbWeibguChoice.Visible = False


            ' Outside Oper the 5 and 7 layouts are greyed and disabled, so only 10 and 20 can be
            ' chosen.
            chkDpway5.TextColor = Color.Gray
            chkDpway7.TextColor = Color.Gray
            chkDpway10.TextColor = Color.OrangeRed
            chkDpway20.TextColor = Color.OrangeRed
            chkDpway20.Text = "20인"

            chkDpway5.Enabled = False
            chkDpway7.Enabled = False
            chkDpway10.Enabled = True
            chkDpway20.Enabled = True


            lblCompletion.Visible = False
            cmbCompletion.Visible = False
            lblComInput.Visible = False
            txtComInput.Visible = False

            ' Whichever of the now-disabled 5 or 7 layouts is checked gets unchecked, testing 5
            ' first, so a layout that can't be edited isn't left selected.
            If chkDpway5.Checked = True Then
                chkDpway5.Checked = False
            ElseIf chkDpway7.Checked = True Then
                chkDpway7.Checked = False
            End If


            ' The ad tab belongs to the Oper case, so every other department hides it.
            TabItemAd.Visible = False
        ElseIf chkUseEndo01.CheckState = CheckState.Checked Then
            lblGallevelCode.Visible = False
            cmbGallevelCode.Visible = False
            cmbWeibguChoice.Visible = False


            chkDpway5.TextColor = Color.Gray
            chkDpway7.TextColor = Color.Gray
            chkDpway10.TextColor = Color.OrangeRed
            chkDpway20.TextColor = Color.OrangeRed
            chkDpway20.Text = "20인"

            chkDpway5.Enabled = False
            chkDpway7.Enabled = False
            chkDpway10.Enabled = True
            chkDpway20.Enabled = True


            lblCompletion.Visible = False
            cmbCompletion.Visible = False
            lblComInput.Visible = False
            txtComInput.Visible = False


            If chkDpway5.Checked = True Then
                chkDpway5.Checked = False
            ElseIf chkDpway7.Checked = True Then
                chkDpway7.Checked = False
            End If

            TabItemAd.Visible = False
        ElseIf chkUseEndo02.CheckState = CheckState.Checked Then
            lblGallevelCode.Visible = False
            cmbGallevelCode.Visible = False
            cmbWeibguChoice.Visible = False

            chkDpway5.TextColor = Color.Gray
            chkDpway7.TextColor = Color.Gray
            chkDpway10.TextColor = Color.OrangeRed
            chkDpway20.TextColor = Color.OrangeRed
            chkDpway20.Text = "20인"

            chkDpway5.Enabled = False
            chkDpway7.Enabled = False
            chkDpway10.Enabled = True
            chkDpway20.Enabled = True


            lblCompletion.Visible = False
            cmbCompletion.Visible = False
            lblComInput.Visible = False
            txtComInput.Visible = False


            If chkDpway5.Checked = True Then
                chkDpway5.Checked = False
            ElseIf chkDpway7.Checked = True Then
                chkDpway7.Checked = False
            End If

            TabItemAd.Visible = False
        ElseIf chkUseEndo03.CheckState = CheckState.Checked Then
            lblGallevelCode.Visible = False
            cmbGallevelCode.Visible = False
            cmbWeibguChoice.Visible = False

            chkDpway5.TextColor = Color.Gray
            chkDpway7.TextColor = Color.Gray
            chkDpway10.TextColor = Color.OrangeRed
            chkDpway20.TextColor = Color.OrangeRed
            chkDpway20.Text = "20인"

            chkDpway5.Enabled = False
            chkDpway7.Enabled = False
            chkDpway10.Enabled = True
            chkDpway20.Enabled = True


            lblCompletion.Visible = False
            cmbCompletion.Visible = False

            txtComInput.Visible = False
            lblComInput.Visible = False

            If chkDpway5.Checked = True Then
                chkDpway5.Checked = False
            ElseIf chkDpway7.Checked = True Then
                chkDpway7.Checked = False
            End If


            TabItemAd.Visible = False
        ElseIf chkUseRadiAll.CheckState = CheckState.Checked Then
            ' RadiAll hides the code combo box but shows the weibgu combo box. Both are blanked so
            ' no earlier department's choice carries over.
            lblGallevelCode.Visible = False
            cmbGallevelCode.Visible = False
            cmbGallevelCode.Text = Nothing
            cmbWeibguChoice.Visible = True
            cmbWeibguChoice.Text = Nothing

            chkDpway5.TextColor = Color.Gray
            chkDpway7.TextColor = Color.Gray
            chkDpway10.TextColor = Color.OrangeRed
            chkDpway20.TextColor = Color.OrangeRed
            chkDpway20.Text = "20인"

            chkDpway5.Enabled = False
            chkDpway7.Enabled = False
            chkDpway10.Enabled = True
            chkDpway20.Enabled = True


            lblCompletion.Visible = False
            cmbCompletion.Visible = False
            txtComInput.Visible = False
            lblComInput.Visible = False


            If chkDpway5.Checked = True Then
                chkDpway5.Checked = False
            ElseIf chkDpway7.Checked = True Then
                chkDpway7.Checked = False
            End If

            TabItemAd.Visible = False
        ElseIf chkUseRadiCT.CheckState = CheckState.Checked Then
            ' CT, MRI and Xray show both combo boxes and blank them, for the same reason as
            ' RadiAll.
            lblGallevelCode.Visible = True
            cmbGallevelCode.Visible = True
            cmbGallevelCode.Text = Nothing
            cmbWeibguChoice.Visible = True
            cmbWeibguChoice.Text = Nothing

            chkDpway5.TextColor = Color.Gray
            chkDpway7.TextColor = Color.Gray
            chkDpway10.TextColor = Color.OrangeRed
            chkDpway20.TextColor = Color.OrangeRed
            chkDpway20.Text = "20인"

            chkDpway5.Enabled = False
            chkDpway7.Enabled = False
            chkDpway10.Enabled = True
            chkDpway20.Enabled = True


            lblCompletion.Visible = False
            cmbCompletion.Visible = False
            lblComInput.Visible = False
            txtComInput.Visible = False


            If chkDpway5.Checked = True Then
                chkDpway5.Checked = False
            ElseIf chkDpway7.Checked = True Then
                chkDpway7.Checked = False
            End If

            TabItemAd.Visible = False
        ElseIf chkUseRadiMRI.CheckState = CheckState.Checked Then
            lblGallevelCode.Visible = True
            cmbGallevelCode.Visible = True
            cmbGallevelCode.Text = Nothing
            cmbWeibguChoice.Visible = True
            cmbWeibguChoice.Text = Nothing

            chkDpway5.TextColor = Color.Gray
            chkDpway7.TextColor = Color.Gray
            chkDpway10.TextColor = Color.OrangeRed
            chkDpway20.TextColor = Color.OrangeRed
            chkDpway20.Text = "20인"

            chkDpway5.Enabled = False
            chkDpway7.Enabled = False
            chkDpway10.Enabled = True
            chkDpway20.Enabled = True


            lblCompletion.Visible = False
            cmbCompletion.Visible = False
            lblComInput.Visible = False
            txtComInput.Visible = False


            If chkDpway5.Checked = True Then
                chkDpway5.Checked = False
            ElseIf chkDpway7.Checked = True Then
                chkDpway7.Checked = False
            End If

            TabItemAd.Visible = False
        ElseIf chkUseRadiXray.CheckState = CheckState.Checked Then
            lblGallevelCode.Visible = True
            cmbGallevelCode.Visible = True

            cmbGallevelCode.Text = Nothing

            cmbWeibguChoice.Visible = True
            cmbWeibguChoice.Text = Nothing

            chkDpway5.TextColor = Color.Gray
            chkDpway7.TextColor = Color.Gray
            chkDpway10.TextColor = Color.OrangeRed
            chkDpway20.TextColor = Color.OrangeRed
            chkDpway20.Text = "20인"

            chkDpway5.Enabled = False
            chkDpway7.Enabled = False
            chkDpway10.Enabled = True
            chkDpway20.Enabled = True

            lblCompletion.Visible = False
            cmbCompletion.Visible = False
            txtComInput.Visible = False
            lblComInput.Visible = False


            If chkDpway5.Checked = True Then
                chkDpway5.Checked = False
            ElseIf chkDpway7.Checked = True Then
                chkDpway7.Checked = False
            End If

            TabItemAd.Visible = False

        End If
    End Sub
    ''' <summary>
    ''' Each time the box becomes visible its list is rebuilt with the same two items, and any
    ''' earlier selection is lost. Index 0 means no display and index 1 means direct input, which is
    ''' the index the SelectedIndexChanged handler tests.
    ''' </summary>
    Private Sub cmbCompletion_VisibleChanged(sender As Object, e As EventArgs) Handles cmbCompletion.VisibleChanged
        If cmbCompletion.Visible = True Then
            cmbCompletion.Items.Clear()
            cmbCompletion.Items.Add("0  표시안함")
            cmbCompletion.Items.Add("1  직접입력")
        End If
    End Sub

    Private Sub chkDpway5_Click(sender As Object, e As EventArgs) Handles chkDpway5.Click, chkDpway10.Click, chkDpway7.Click
        If chkUseOper.Checked = True Then
        End If

    End Sub

    ''' <summary>
    ''' Typed characters are swallowed, so the text can't be typed over. Arrow keys raise no
    ''' KeyPress, so the list can still be moved through.
    ''' </summary>
    Private Sub cmbCompletion_KeyPress(sender As Object, e As KeyPressEventArgs) Handles cmbCompletion.KeyPress
        e.Handled = True
    End Sub

    Private Sub cmbGallevelCode_KeyPress(sender As Object, e As KeyPressEventArgs) Handles cmbGallevelCode.KeyPress
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Index 1 is the direct-input item added in cmbCompletion_VisibleChanged. Any other index,
    ''' including -1 after the list is cleared, hides the input.
    ''' </summary>
    Private Sub cmbCompletion_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbCompletion.SelectedIndexChanged
        If cmbCompletion.SelectedIndex = 1 Then '직접입력
            lblComInput.Visible = True
            txtComInput.Visible = True
        Else
            lblComInput.Visible = False
            txtComInput.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Only Backspace and the digits 0 to 9 (character codes 48 to 57) get through. For example,
    ''' 'a' (97) is outside the range and is marked handled, so it never reaches the box.
    ''' </summary>
    Private Sub txtComInput_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtComInput.KeyPress
        If Not (e.KeyChar = Convert.ToChar(System.Windows.Forms.Keys.Back) _
            Or (e.KeyChar > Chr(47) And e.KeyChar < Chr(58))) Then

            e.Handled = True

        End If

    End Sub
    ''' <summary>
    ''' The ad tab appears only when the department is Oper and the 20 layout is checked. Either
    ''' condition failing hides it.
    ''' </summary>
    Private Sub chkDpway20_CheckedChanged(sender As Object, e As EventArgs) Handles chkDpway20.CheckedChanged
        If chkUseOper.Checked = True And chkDpway20.Checked = True Then
            TabItemAd.Visible = True
        Else
            TabItemAd.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Both checkboxes route here, but only chkAdVideo's state is read. Checked enables the video
    ''' panel and disables the image panel; unchecked does the reverse.
    ''' </summary>
    Private Sub chkAdVideo_CheckedChanged(sender As Object, e As EventArgs) Handles chkAdVideo.CheckedChanged, chkAdimg.CheckedChanged
        If chkAdVideo.Checked = True Then
            pnlVideo.Enabled = True
            pnlAd.Enabled = False
        Else
            pnlVideo.Enabled = False
            pnlAd.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Schema rows collected by TablesSchema_SetDataTable and searched by FieldExist. It stays
    ''' Nothing until the first collection.
    ''' </summary>
    Private _dataTable As DataTable

    ''' <summary>
    ''' Nothing becomes an empty string. Anything else is converted with CStr and escaped by
    ''' MySqlHelper.EscapeString, so it can be placed between single quotes in the SQL text.
    ''' </summary>
    Private Shared Function SqlEscape(ByVal value As Object) As String
        If value Is Nothing Then
            Return ""
        End If
        Return MySql.Data.MySqlClient.MySqlHelper.EscapeString(CStr(value))
    End Function

    Public Sub TablesSchema_SetDataTable(ByVal myCon As MySql.Data.MySqlClient.MySqlConnection, ByVal Database As String, ByVal Tables As String)
        '------------------------------------------------------------------------------------------
        ' MySql DB Schema 구조정보를 조회하여 DataTable 에 저장
        '------------------------------------------------------------------------------------------

        Dim SQL As String = " SELECT * FROM ( "
        ' The first half of the UNION gives one row per column, with its type and an empty index
        ' name. The UNION takes its result column names from this half.
        SQL += " SELECT TABLE_SCHEMA 데이터베이스, TABLE_NAME 테이블명, COLUMN_NAME 필드명, COLUMN_TYPE 타입, '' AS 인덱스명 "
        SQL += " FROM INFORMATION_SCHEMA.COLUMNS "
        SQL += " WHERE TABLE_SCHEMA = '" & SqlEscape(Database) & "' AND TABLE_NAME = '" & SqlEscape(Tables) & "' "
        SQL += " UNION ALL "
        ' The second half gives one row per index entry, with an empty type, and IFNULL turns a
        ' missing index name into ''. A column that belongs to an index therefore appears in both
        ' halves.
        SQL += " SELECT TABLE_SCHEMA 데이터베이스, TABLE_NAME 테이블명, COLUMN_NAME, '', IFNULL(INDEX_NAME, '') "
        SQL += " FROM INFORMATION_SCHEMA.STATISTICS "
        SQL += " WHERE TABLE_SCHEMA = '" & SqlEscape(Database) & "' AND TABLE_NAME = '" & SqlEscape(Tables) & "' ) SchemaInfo "

        Dim dt As DataTable = modCommon.My_SELECT(myCon, SQL, Database)

        ' The first call adopts the fetched table. Later calls merge their rows in, so several
        ' tables' schemas can build up in one DataTable.
        If _dataTable Is Nothing Then
            _dataTable = dt
        Else
            _dataTable.Merge(dt)
        End If
    End Sub

    ''' <summary>
    ''' TablesSchema_SetDataTable must already have loaded the database and table being asked about.
    ''' Index rows also carry 필드명, so a match in either half of the UNION counts. When _dataTable is
    ''' Nothing, drArr?.Count is Nothing, the comparison yields Nothing, and the If returns False.
    ''' </summary>
    Private Function FieldExist(ByVal database As String, ByVal tableName As String, ByVal ColumnName As String) As Boolean
        '------------------------------------------------------------------------------------------
        ' 입력받은 DB와 테이블과 테이블내에서의 필드의 필드정보가 존재하면 True 없으면 False
        '------------------------------------------------------------------------------------------
        Dim drArr As DataRow() = _dataTable?.Select($"데이터베이스 = '{database}' AND 테이블명 = '{tableName}' AND 필드명 = '{ColumnName}' ")
        ' Repeated rows for the same column only raise the count, so loading a table twice doesn't
        ' change the answer.
        Return If(drArr?.Count > 0, True, False)
    End Function

    ''' <summary>
    ''' Walks the first StrSize characters one at a time. StrSize 0 means the whole string, and a
    ''' smaller value cuts the result short, e.g. "abc" with 2 gives "ab". An empty string with
    ''' StrSize 0 skips the loop and returns "". Example: "C:\x" followed by Chr(0) becomes "C:\\x".
    ''' </summary>
    Public Function SqlStrMore(ByVal Myung As String, Optional ByVal StrSize As Integer = 0) As String
        '---------------------------------------------------------------------------------------------
        ' Query 속에서 영향을 미치는 null 문자는 제거하고, '\' 문자를 '\\' 로 변환
        '---------------------------------------------------------------------------------------------
        Dim Ch() As String
        Dim ReChar As String = ""
        Dim i As Integer
        If StrSize = 0 Then
            StrSize = Len(Myung)
        End If

        ' Ch is 1-based to match Mid, so element 0 is never used.
        ReDim Preserve Ch(StrSize)

        For i = 1 To StrSize
            Ch(i) = Mid(Myung, i, 1)
            If Asc(Ch(i)) = 0 Then
                ' null 문자
                Ch(i) = ""
            ElseIf Ch(i) = "\" Then
                ' -> \\
                Ch(i) = "\\"
            End If
            ReChar = ReChar & Ch(i)
        Next

        SqlStrMore = ReChar
    End Function

    Private Sub cmbComputer_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbComputer.SelectedIndexChanged

        ' Looks up the jiwondp rows stored for the chosen computer. If nothing is selected,
        ' SqlEscape turns Nothing into an empty name.
        Dim strSql As String = String.Format(" SELECT * FROM jiwondp 
                 WHERE jdp_computer = '{0}' ",
                                      SqlEscape(Me.cmbComputer.SelectedItem))

        Dim dt As DataTable = modCommon.My_SELECT(modCommon.myCon, strSql, modCommon.WSREC.DBDir)
        ' A known computer is stored in _jdpSettings, its rows are applied by computerSet, and
        ' Open becomes available. An unknown computer goes to comsetInit instead.
        If dt.Rows.Count <> 0 Then
            Me._jdpSettings.computer = cmbComputer.SelectedItem
            Me.computerSet(dt, Me._jdpSettings)
            Me.btnOpen.Enabled = True
        Else
            Me.comsetInit()
        End If

    End Sub

    ''' <summary>
    ''' After OK the full path goes to txtVideok and the bare file name to txtVideoFile. Cancelling
    ''' changes neither box.
    ''' </summary>
    Private Sub addPlaylist_Click(sender As System.Object, e As System.EventArgs) Handles addPlaylist.Click
        Dim ofd As New OpenFileDialog
        ofd.Multiselect = False
        If (ofd.ShowDialog = Windows.Forms.DialogResult.OK) Then
            txtVideok.Text = ofd.FileName
            If txtVideok.Text <> "" Then
                txtVideoFile.Text = ofd.SafeFileName
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same as addPlaylist_Click, but for the second video's pair of text boxes.
    ''' </summary>
    Private Sub addPlaylist2_Click(sender As System.Object, e As System.EventArgs) Handles addPlaylist2.Click
        Dim ofd As New OpenFileDialog
        ofd.Multiselect = False
        If (ofd.ShowDialog = Windows.Forms.DialogResult.OK) Then
            txtVideok2.Text = ofd.FileName
            If txtVideok2.Text <> "" Then
                txtVideoFile2.Text = ofd.SafeFileName
            End If
        End If
    End Sub

    ''' <summary>
    ''' Serves all five browse buttons. The result of ShowDialog isn't checked, so a cancel leaves
    ''' FileName empty: the text box is emptied and the picture box keeps its image.
    ''' </summary>
    Private Sub ImgPath(sender As System.Object, e As System.EventArgs) Handles btnVimgPath1.Click, btnVimgPath2.Click, btnVimgPath3.Click, btnVimgPath4.Click, btnVimgPath5.Click
        Dim ofd As New OpenFileDialog
        ofd.Filter = "PNG|*.png|JPG|*.jpg|BMP|*.bmp"
        ofd.ShowDialog()
        ' The slot number comes from the last character of the button name, read late-bound from
        ' sender. For example, btnVimgPath3 gives "3" and Val turns it into 3.
        Dim num As Integer = Microsoft.VisualBasic.Val(Microsoft.VisualBasic.Right(sender.name, 1))

        Me.txtVimgpath(num).Text = ofd.FileName

        If Me.txtVimgpath(num).Text <> "" Then
            ' Image.FromFile keeps the file open while the image is in use, so the slot's former
            ' image is disposed first.
            Me.pbAdImg(num).Image?.Dispose()
            Me.pbAdImg(num).Image = Image.FromFile(ofd.FileName)
        End If


    End Sub
    ''' <summary>
    ''' Maps slot numbers 1 to 5 to the path text boxes. Any other number gives Nothing.
    ''' </summary>
    Private Function txtVimgpath(num As Integer) As DevComponents.DotNetBar.Controls.TextBoxX
        Select Case num
            Case 1
                Return Me.txtVimgpath1
            Case 2
                Return Me.txtVimgpath2
            Case 3
                Return Me.txtVimgpath3
            Case 4
                Return Me.txtVimgpath4
            Case 5
                Return Me.txtVimgpath5
            Case Else
                Return Nothing
        End Select
    End Function
    ''' <summary>
    ''' Maps slot numbers 1 to 5 to the browse buttons. Any other number gives Nothing.
    ''' </summary>
    Private Function btnVimgPath(num As Integer) As DevComponents.DotNetBar.ButtonX
        Select Case num
            Case 1
                Return Me.btnVimgPath1
            Case 2
                Return Me.btnVimgPath2
            Case 3
                Return Me.btnVimgPath3
            Case 4
                Return Me.btnVimgPath4
            Case 5
                Return Me.btnVimgPath5
            Case Else
                Return Nothing
        End Select
    End Function
    ''' <summary>
    ''' Maps slot numbers 1 to 5 to the preview picture boxes. Any other number gives Nothing.
    ''' </summary>
    Private Function pbAdImg(num As Integer) As PictureBox
        Select Case num
            Case 1
                Return Me.pb_adimg1
            Case 2
                Return Me.pb_adimg2
            Case 3
                Return Me.pb_adimg3
            Case 4
                Return Me.pb_adimg4
            Case 5
                Return Me.pb_adimg5
            Case Else
                Return Nothing
        End Select
    End Function
    ''' <summary>
    ''' The slider value is copied into _jdpSettings only when this button is clicked. Moving the
    ''' slider alone changes nothing.
    ''' </summary>
    Private Sub btnVideoVol_Click(sender As Object, e As EventArgs) Handles btnVideoVol.Click
        Me._jdpSettings.VideoVolume = Me.sldVideoVol.Value
    End Sub

    ''' <summary>
    ''' Each delete button passes its own slot number to VimgDel.
    ''' </summary>
    Private Sub btnVimgDel1_Click(sender As Object, e As EventArgs) Handles btnVimgDel1.Click
        VimgDel(1)
    End Sub

    Private Sub btnVimgDel2_Click(sender As Object, e As EventArgs) Handles btnVimgDel2.Click
        VimgDel(2)
    End Sub

    Private Sub btnVimgDel3_Click(sender As Object, e As EventArgs) Handles btnVimgDel3.Click
        VimgDel(3)
    End Sub

    Private Sub btnVimgDel4_Click(sender As Object, e As EventArgs) Handles btnVimgDel4.Click
        VimgDel(4)
    End Sub

    Private Sub btnVimgDel5_Click(sender As Object, e As EventArgs) Handles btnVimgDel5.Click
        VimgDel(5)
    End Sub

    ''' <summary>
    ''' Disposing the image first releases the file that Image.FromFile kept open. The slot's
    ''' preview and path are then cleared, and the computer's row is updated.
    ''' </summary>
    Private Sub VimgDel(num As Integer)
        Me.pbAdImg(num).Image?.Dispose()
        Me.pbAdImg(num).Image = Nothing
        Me.txtVimgpath(num).Text = ""
        Dim computer As Object = Me.cmbComputer.SelectedItem

        Dim strSql As String

        ' The column name is built from the slot number, e.g. 3 gives jdp_adimg3. The blank value
        ' is written for the currently selected computer.
        strSql = String.Format(" UPDATE jiwondp SET jdp_adimg{0} = '' where jdp_computer = '{1}' ", num, SqlEscape(computer))
        modCommon.My_EXECUTE(modCommon.myCon, strSql, modCommon.WSREC.DBDir)
    End Sub

    ''' <summary>
    ''' Sets a floor of 50. Setting 30, for example, is pushed back to 50, which raises ValueChanged
    ''' once more and passes the test unchanged.
    ''' </summary>
    Private Sub sldDaegi_ValueChanged(sender As Object, e As EventArgs) Handles sldDaegi.ValueChanged
        If sldDaegi.Value < 50 Then
            sldDaegi.Value = 50
        End If
    End Sub

    ''' <summary>
    ''' components is disposed inside Try, so the base Dispose in Finally still runs if that call
    ''' throws.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
