' Validates the display-settings form and writes it as one row of the jiwondp table for the
' computer chosen in cmbComputer. btnSave_Click checks the required choices and asks for
' confirmation. It then turns each checkbox group into a one-character code on a DisplaySettings
' object, builds one REPLACE INTO statement and runs it through My_EXECUTE on myCon. For each of
' the five ad images it calls ImgToBlob, which encodes the picture box image as PNG or, when the
' box is empty, reads back the value already stored for that computer.
Imports pelnodexModCommon
Imports MySql.Data.MySqlClient

Partial Public Class frmGallevelDPset
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These are the five ad image boxes. ImgToBlob picks one by column name, so box N feeds column
    ''' jdp_adimgN.
    ''' </summary>
    Friend WithEvents pb_adimg5 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_adimg4 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_adimg3 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_adimg2 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_adimg1 As System.Windows.Forms.PictureBox


#Region "DB 입력"

    ''' <summary>
    ''' Every failed check shows a message and returns before anything is written. The checks after
    ''' the Yes answer also return without saving, so the user must press Save again.
    ''' </summary>
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Dim jdp As New modJDPstructure.DisplaySettings

        jdp.computer = CStr(cmbComputer.SelectedItem)

        ' In VB a missing selection compares equal to an empty string, so an empty computer list
        ' and no selection both stop here.
        If jdp.computer = "" Then
            Msg("등록된 컴퓨터가 없습니다.!! 컴퓨터를 등록하세요.!!", MessageBoxButtons.OK, 1, "")
            cmbComputer.Focus()
            Exit Sub
        End If

        If chkDpway5.CheckState = CheckState.Unchecked And chkDpway10.CheckState = CheckState.Unchecked And chkDpway7.CheckState = CheckState.Unchecked And chkDpway20.CheckState = CheckState.Unchecked Then
            Msg("사용할 화면 인원수를 선택해주세요!!", MessageBoxButtons.OK, 1, "")
            Exit Sub
        End If

        ' The radiology displays CT, MRI and X-Ray cannot be saved without a code from
        ' cmbGallevelCode.
        If chkUseRadiCT.CheckState = CheckState.Checked Or chkUseRadiMRI.CheckState = CheckState.Checked Or chkUseRadiXray.CheckState = CheckState.Checked Then
            If cmbGallevelCode.SelectedIndex = -1 Then
                Msg("CT, MRI, X-Ray는 코드구분을 선택해 주세요!!", MessageBoxButtons.OK, 1, "")
                Exit Sub
            End If
        End If

        If Msg(jdp.computer & " 컴퓨터 설정으로 저장이 됩니다. 저장하시겠습니까?", MessageBoxButtons.YesNo, 1, "") = DialogResult.Yes Then

            ' monitor is 0 when chkSingle is checked and 1 otherwise.
            If chkSingle.Checked = True Then
                jdp.monitor = "0"
            Else
                jdp.monitor = "1"
            End If

            ' Only the first checked option in this order sets usedp, from 0 to 8. If none is
            ' checked, usedp is left unassigned.
            If chkUseGumsa.Checked = True Then
                jdp.usedp = "0"
            ElseIf chkUseOper.Checked = True Then
                jdp.usedp = "1"
            ElseIf chkUseEndo01.Checked = True Then
                jdp.usedp = "2"
            ElseIf chkUseEndo02.Checked = True Then
                jdp.usedp = "3"
            ElseIf chkUseEndo03.Checked = True Then
                jdp.usedp = "4"
            ElseIf chkUseRadiCT.Checked = True Then
                jdp.usedp = "5"
            ElseIf chkUseRadiMRI.Checked = True Then
                jdp.usedp = "6"
            ElseIf chkUseRadiXray.Checked = True Then
                jdp.usedp = "7"
            ElseIf chkUseRadiAll.Checked = True Then
                jdp.usedp = "8"
            End If

            If cmbGallevelCode.Visible = True Then
                ' The code is the first two characters of the combo text and is saved into
                ' jdp_etc1. For example, text starting with "A1" stores "A1".
                jdp.ktCode = Microsoft.VisualBasic.Left(cmbGallevelCode.Text, 2)
            Else
                jdp.ktCode = ""
            End If

            If chkDpway5.Checked = True Then
                jdp.dpway = "0"
            ElseIf chkDpway7.Checked = True Then
                jdp.dpway = "1"
            ElseIf chkDpway10.Checked = True Then
                jdp.dpway = "2"
            ElseIf chkDpway20.Checked = True Then
                jdp.dpway = "3"
            End If

            ' When chkUseOper and chkDpway20 are both checked, at least one of chkAdVideo or
            ' chkAdimg must be checked.
            If chkUseOper.Checked = True And chkDpway20.Checked = True Then
                If chkAdVideo.Checked = False And chkAdimg.Checked = False Then
                    Msg("광고화면 사용을 설정해 주세요!!!", MessageBoxButtons.OK, 1, "")
                    Exit Sub
                End If
            End If

            If chkNameProtect.Checked = True Then
                jdp.nameprotect = "1"
            Else
                jdp.nameprotect = "0"
            End If

            If chkbigo.Checked = True Then
                jdp.bigo = "1"
            Else
                jdp.bigo = "0"
            End If

            If chkRotation.Checked = True Then
                jdp.rotation = "1"
                ' The slider value is scaled by 100, so a value of 30 stores "3000".
                jdp.rspeed = CStr(sldDaegi.Value * 100)
            Else
                jdp.rotation = "0"
                jdp.rspeed = "0"
            End If

            If chkRotation.Checked = True Then

                If chkUseOper.Checked = True Then

                    If cmbCompletion.Text = "" Then
                        Msg("※ 완료자표시 여부를 선택해 주세요!!", MessageBoxButtons.OK, 1, "")
                        Exit Sub
                    End If

                End If

                ' Index 0 stores "0". Index 1 stores "1" followed by the escaped typed value, so a
                ' typed 15 gives "115".
                Select Case cmbCompletion.SelectedIndex
                    Case 0
                        jdp.complationMinute = "0"
                    Case 1
                        jdp.complationMinute = "1"
                        If txtComInput.Text = "" Then
                            Msg("직접입력 시간을 넣어주세요!!", MessageBoxButtons.OK, 1, "")
                            txtComInput.Focus()
                            Exit Sub
                        End If
                        jdp.complationMinute = "1" & MySqlHelper.EscapeString(txtComInput.Text)
                End Select

                ' When the input box is shown, this replaces the Select Case result with the first
                ' character of the combo text plus the typed value, escaped as a whole. The result
                ' goes to jdp_etc2.
                If txtComInput.Visible = True Then
                    If txtComInput.Text = "" Then
                        Msg("직접입력 시간을 넣어주세요!!", MessageBoxButtons.OK, 1, "")
                        txtComInput.Focus()
                        Exit Sub
                    End If
                    jdp.complationMinute = MySqlHelper.EscapeString(Microsoft.VisualBasic.Left(cmbCompletion.Text, 1) & txtComInput.Text)
                End If

            Else
                jdp.complationMinute = ""
            End If

            ' weibguChoice is the selected index 0 to 2 as text and goes to jdp_etc3. When the
            ' combo is hidden it is empty.
            If cmbWeibguChoice.Visible = True Then
                If cmbWeibguChoice.Text = "" Then
                    Msg("입원/외래 환자 구분을 선택해주세요!!", MessageBoxButtons.OK, 1, "")
                    Exit Sub
                Else
                    Select Case cmbWeibguChoice.SelectedIndex
                        Case 0
                            jdp.weibguChoice = "0"
                        Case 1
                            jdp.weibguChoice = "1"
                        Case 2
                            jdp.weibguChoice = "2"
                    End Select
                End If
            Else
                jdp.weibguChoice = ""
            End If

            jdp.annespeed = CStr(sldAne.Value)

            If chkFontBold.Checked = True Then
                jdp.annefbold = "1"
            Else
                jdp.annefbold = "0"
            End If

            jdp.annefsize = CStr(cmbFontSize.SelectedItem)
            jdp.annefont = CStr(cmbFontFam.SelectedItem)
            jdp.annement = MySqlHelper.EscapeString(txtAneMent.Text)

            ' AdChoice is 1 for chkAdVideo and 2 for chkAdimg, and video wins if both are checked.
            ' It goes to jdp_etc4 and stays unassigned if neither is checked.
            If chkAdVideo.Checked = True Then
                jdp.AdChoice = "1"
            ElseIf chkAdimg.Checked = True Then
                jdp.AdChoice = "2"
            End If

            ' Paths pass through SqlStrMore, while file names are escaped with
            ' MySqlHelper.EscapeString before being quoted in the statement.
            jdp.VideoPath1 = SqlStrMore(txtVideok.Text, 0)
            jdp.VideoFile1 = MySqlHelper.EscapeString(txtVideoFile.Text)
            jdp.VideoPath2 = SqlStrMore(txtVideok2.Text, 0)
            jdp.VideoFile2 = MySqlHelper.EscapeString(txtVideoFile2.Text)

            jdp.VideoVolume = CStr(Me.sldVideoVol.Value)

            jdp.adchgSpeed = CStr(cmbadimg.SelectedItem)

            Dim imgStr1, imgStr2, imgStr3, imgStr4, imgStr5 As String
            ' These calls run before the REPLACE because an empty picture box makes ImgToBlob read
            ' the row's current value, which the REPLACE then writes back instead of losing it.
            imgStr1 = ImgToBlob("jdp_adimg1", jdp.computer)
            imgStr2 = ImgToBlob("jdp_adimg2", jdp.computer)
            imgStr3 = ImgToBlob("jdp_adimg3", jdp.computer)
            imgStr4 = ImgToBlob("jdp_adimg4", jdp.computer)
            imgStr5 = ImgToBlob("jdp_adimg5", jdp.computer)

            ' REPLACE INTO removes any row that clashes on a primary or unique key and inserts
            ' this one, so every listed column is rewritten. The image values sit without quotes,
            ' so each is exactly the text ImgToBlob returns, and jdp_etc5 is always written empty.
            Dim SQL As String = String.Format(" REPLACE INTO jiwondp( 
                        jdp_computer, jdp_monitor, jdp_usedp, jdp_dpway, jdp_bigo, jdp_rotation, jdp_rspeed, jdp_nameprotect, 
                        jdp_annespeed, jdp_annefbold, jdp_annefsize, jdp_annefont, jdp_annement, jdp_etc1, jdp_etc2, jdp_etc3, jdp_etc4, jdp_etc5,
                        jdp_advideopath1, jdp_advideofile1, jdp_advideopath2, jdp_advideofile2, jdp_videovolume, jdp_adimgchgspeed,
                        jdp_adimg1, jdp_adimg2, jdp_adimg3, jdp_adimg4, jdp_adimg5 ) 
                        VALUES( 
                        '{0}', '{1}', '{2}', '{3}', '{4}', '{5}', '{6}', '{7}', 
                        '{8}','{9}',  '{10}', '{11}', '{12}', '{13}', '{14}', '{15}', '{16}', '',
                        '{17}', '{18}', '{19}', '{20}', '{21}', '{22}', 
                        {23}, {24}, {25}, {26}, {27} ) ",
                        MySqlHelper.EscapeString(jdp.computer), jdp.monitor, jdp.usedp, jdp.dpway, jdp.bigo, jdp.rotation, jdp.rspeed, jdp.nameprotect,
                        jdp.annespeed, jdp.annefbold, MySqlHelper.EscapeString(If(jdp.annefsize, "")), MySqlHelper.EscapeString(If(jdp.annefont, "")), jdp.annement, MySqlHelper.EscapeString(If(jdp.ktCode, "")), jdp.complationMinute, jdp.weibguChoice, jdp.AdChoice,
                        jdp.VideoPath1, jdp.VideoFile1, jdp.VideoPath2, jdp.VideoFile2, jdp.VideoVolume, jdp.adchgSpeed,
                        imgStr1, imgStr2, imgStr3, imgStr4, imgStr5)
            My_EXECUTE(myCon, SQL, WSREC.DBDir)

            Msg("디스플레이 설정이 저장되었습니다.", MessageBoxButtons.OK, 1, "")
            ' btnOpen is enabled once the statement has been run.
            btnOpen.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Returns text that is placed unquoted in the VALUES list. This is the encoded picture when
    ''' the box has one, otherwise the stored column value. It returns "'' " as an empty string
    ''' literal when there is no row, no value or the " NULL " text.
    ''' </summary>
    Private Function ImgToBlob(imgname As String, computer As String) As String


        Dim SQL As String
        Dim imgStr As String
        Dim img As Image = Nothing

        Select Case imgname
            Case "jdp_adimg1"
                img = pb_adimg1.Image
            Case "jdp_adimg2"
                img = pb_adimg2.Image
            Case "jdp_adimg3"
                img = pb_adimg3.Image
            Case "jdp_adimg4"
                img = pb_adimg4.Image
            Case "jdp_adimg5"
                img = pb_adimg5.Image
        End Select

        If Not img Is Nothing Then
            ' A new Bitmap copy of the image is encoded as PNG and disposed after use.
            Using bmp As New Bitmap(img)
                imgStr = Blob_To_Str(ImageToBytes(bmp, System.Drawing.Imaging.ImageFormat.Png))
            End Using
        Else
            ' The column name is inserted as is, and only the computer name is escaped.
            SQL = String.Format(" SELECT {0} FROM jiwondp WHERE jdp_computer = '{1}' ", imgname, MySqlHelper.EscapeString(If(computer, "")))
            Dim dt As DataTable = My_SELECT(myCon, SQL, WSREC.DBDir)

            If dt.Rows.Count <> 0 Then
                ' A null cell gives Nothing through the null-conditional and DBNull gives an empty
                ' string. Both compare equal to "" here, so they fall through to "''".
                If dt.Rows(0)(imgname)?.ToString() <> "" Then
                    imgStr = Blob_To_Str(dt.Rows(0)(imgname))

                    If imgStr = " NULL " Then
                        imgStr = "''"
                    End If
                Else
                    imgStr = "''"
                End If
            Else
                imgStr = "''"
            End If
        End If

        Return imgStr

    End Function

    ''' <summary>
    ''' Saves the bitmap into a memory stream in the given format and returns its bytes. The stream
    ''' is disposed on return.
    ''' </summary>
    Private Shared Function ImageToBytes(bmp As Bitmap, imgFormat As System.Drawing.Imaging.ImageFormat) As Byte()
        Using ms As New IO.MemoryStream()
            bmp.Save(ms, imgFormat)
            ImageToBytes = ms.ToArray()
        End Using
    End Function
#End Region


    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        ' Ends the whole application, not only this form.
        Application.Exit()
        Dispose()
    End Sub

End Class
