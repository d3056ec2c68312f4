' Scrolls a configured notice across the form, keeps the clock labels current, refreshes a display
' on a timer and stops scrolling on Escape, the close button or form closing. AnneSet runs a
' blocking loop that moves txtInfo left and calls Application.DoEvents on each pass, so the Tick,
' KeyDown, Click and FormClosing handlers still run while it loops. escExit is the shared flag:
' each stop handler sets it, and the loop checks it after every pass.
Partial Public Class SurgeryBoardForm
    Inherits System.Windows.Forms.Form

    Private Sub AnneSet()
        Dim font2 As FontStyle
        ' Any value other than "1" gives regular style.
        If Config.annefbold = "1" Then
            font2 = FontStyle.Bold
        Else
            font2 = FontStyle.Regular
        End If

        Dim anneStr As String
        anneStr = Config.annement
        ' An empty setting shows a placeholder prompt, so the scroller never runs blank.
        If anneStr = "" Then anneStr = "안내멘트를 설정해주세요!!"
        Me.txtInfo.Text = anneStr
        Me.txtInfo.Font = New Font(Config.annefont, CInt(Config.annefsize), font2)
        ' The width is a rough estimate: 10 characters at size 20 give 10 × 50 = 500 pixels.
        Me.txtInfo.Width = Len(Me.txtInfo.Text) * (CInt(Config.annefsize) + 30)

        CheckForIllegalCrossThreadCalls = False
        Dim Message As New Point
        Message.Y = Me.txtInfo.Location.Y
        Message.X = Me.txtInfo.Location.X
        Dim screens() As Screen = Screen.AllScreens
        ' With exactly two screens, "1" picks the second screen and "0" the first. Any other value
        ' leaves the label where it was. Any other screen count uses the first screen.
        If screens.Length = 2 Then
            If Config.monitor = "1" Then
                screenWidth = screens(1).Bounds.Width
                screenheight = screens(1).Bounds.Height
                ' The single-integer Point puts the width in X and, for widths below 65536, zero
                ' in Y. The loop's first pass restores Y from Message.
                Me.txtInfo.Location = New Point(screenWidth)
            Else
                If Config.monitor = "0" Then
                    screenWidth = screens(0).Bounds.Width
                    screenheight = screens(0).Bounds.Height
                    Me.txtInfo.Location = New Point(screenWidth)
                End If
            End If
        Else
            screenWidth = screens(0).Bounds.Width
            screenheight = screens(0).Bounds.Height
            Me.txtInfo.Location = New Point(screenWidth)
        End If
        Do
            Message.X = Me.txtInfo.Location.X - 3
            Application.DoEvents()
            Me.txtInfo.Location = Message
            ' Only these six values pause the loop, and any other value means no sleep. At 80, 3
            ' pixels per 10 ms is about 300 pixels per second, plus drawing time.
            Select Case Config.annespeed
                Case 0
                    System.Threading.Thread.Sleep(100)
                Case 20
                    System.Threading.Thread.Sleep(50)
                Case 40
                    System.Threading.Thread.Sleep(30)
                Case 60
                    System.Threading.Thread.Sleep(15)
                Case 80
                    System.Threading.Thread.Sleep(10)
                Case 100
                    System.Threading.Thread.Sleep(5)
            End Select
            ' The reset comes once the label is about one text width past the left edge. With size
            ' 20 and 10 characters, that is below -250.
            If Message.X < -(CInt(Config.annefsize) + 5) * Len(Me.txtInfo.Text) Then
                If screens.Length = 2 Then
                    If Config.monitor = "1" Then
                        screenWidth = screens(1).Bounds.Width
                        screenheight = screens(1).Bounds.Height
                        Me.txtInfo.Location = New Point(screenWidth)
                    Else
                        screenWidth = screens(0).Bounds.Width
                        screenheight = screens(0).Bounds.Height
                        Me.txtInfo.Location = New Point(screenWidth)
                    End If
                Else
                    screenWidth = screens(0).Bounds.Width
                    screenheight = screens(0).Bounds.Height
                    Me.txtInfo.Location = New Point(screenWidth)
                End If
            End If
        Loop Until escExit = True
    End Sub
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' LongTime follows the current culture, while the date uses a fixed pattern.
        lblTime.Text = FormatDateTime(Date.Now, DateFormat.LongTime)
        lblDate.Text = Format(Date.Now, "yyyy-MM-dd")
    End Sub
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        Call showDaegiDisplay()
    End Sub
    Private Sub SurgeryBoardForm_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Windows.Forms.Keys.Escape
                escExit = True
                ' Escape also makes the mouse cursor visible again.
                Cursor.Show()
        End Select
    End Sub
    Private Sub btnclose_Click(sender As Object, e As EventArgs) Handles btnclose.Click
        Me.escExit = True
    End Sub
    Private Sub SurgeryBoardForm_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' A system close ends the loop as the close button does, and Load then disposes the form.
        e.Cancel = e.CloseReason = CloseReason.UserClosing
        escExit = True
    End Sub
End Class
