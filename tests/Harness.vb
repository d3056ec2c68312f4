Imports System.Threading
Imports MySql.Data.MySqlClient

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The tests' user: one UI thread that runs the forms, and the hands and eyes that work them from
''' the test thread (find a control by name, click it, read it, answer a message box).
''' </summary>
Public Module Ui

    Private _thread As Thread
    Private _anchor As Control

    Private Sub Start()
        If _thread IsNot Nothing AndAlso _thread.IsAlive Then Return
        Dim ready As New ManualResetEvent(False)
        _thread = New Thread(Sub()
                                 _anchor = New Control()
                                 _anchor.CreateControl()
                                 ready.Set()
                                 Application.Run()
                             End Sub)
        _thread.SetApartmentState(ApartmentState.STA)
        _thread.IsBackground = True
        _thread.Start()
        ready.WaitOne()
    End Sub

    ''' <summary>Runs f on the UI thread and returns its value.</summary>
    Public Function Run(Of T)(f As Func(Of T)) As T
        Start()
        Return CType(_anchor.Invoke(f), T)
    End Function

    Public Sub Run(a As Action)
        Start()
        _anchor.Invoke(a)
    End Sub

    ''' <summary>Starts a on the UI thread without waiting: for what opens a modal box or a board.</summary>
    Public Function Post(a As Action) As WaitHandle
        Start()
        Dim done As New ManualResetEvent(False)
        _anchor.BeginInvoke(Sub()
                                Try
                                    a()
                                Catch ex As Exception
                                    Failures.Add(ex)
                                Finally
                                    done.Set()
                                End Try
                            End Sub)
        Return done
    End Function

    ''' <summary>Waits until what was posted is done, or has opened a window (a message box, a board).</summary>
    Private Sub Settle(a As Action)
        Dim windows = Run(Function() Application.OpenForms.Count)
        Dim done = Post(a)
        Dim deadline = Date.Now.AddSeconds(10)
        Do Until done.WaitOne(50) OrElse Run(Function() Application.OpenForms.Count) > windows OrElse Date.Now > deadline
        Loop
        Thread.Sleep(100)
    End Sub

    ''' <summary>What the program threw on the UI thread from what was posted; CloseAll fails on it.</summary>
    Public ReadOnly Failures As New List(Of Exception)

    Public Function WaitFor(Of T As Class)(f As Func(Of T), Optional seconds As Integer = 30) As T
        Dim deadline = Date.Now.AddSeconds(seconds)
        Do
            Dim value = Run(f)
            If value IsNot Nothing Then Return value
            If Date.Now > deadline Then Throw New TimeoutException("waited in vain")
            Thread.Sleep(100)
        Loop
    End Function

    Public Sub WaitUntil(f As Func(Of Boolean), Optional seconds As Integer = 30)
        WaitFor(Function() If(f(), "", Nothing), seconds)
    End Sub

    Public Function OpenForm(typeName As String) As Form
        Return Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.GetType().Name = typeName AndAlso Not f.IsDisposed)
    End Function

    Public Function Find(Of T As Control)(root As Control, name As String) As T
        Return Run(Function() CType(root.Controls.Find(name, True).Single(), T))
    End Function

    Public Function Text(root As Control, name As String) As String
        Return Run(Function() root.Controls.Find(name, True).Single().Text)
    End Function

    ''' <summary>Clicks a control as a user does; what the click opens may keep it running.</summary>
    Public Sub Click(root As Control, name As String)
        Dim c = Find(Of Control)(root, name)
        Settle(Sub()
                   If TypeOf c Is Button Then CType(c, Button).PerformClick() Else c.GetType().GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
               End Sub)
    End Sub

    ''' <summary>Waits for a message box, answers it with the button that reads answer, returns its text.</summary>
    Public Function Answer(Optional button As String = "OK") As String
        Dim box = WaitFor(Function() OpenForm("MessageBoxForm"))
        Dim said = Run(Function() String.Join(" ", box.GetType().GetFields(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
                       Where(Function(f) f.FieldType Is GetType(String)).Select(Function(f) CStr(f.GetValue(box)))))
        Run(Sub() box.Controls.OfType(Of Button).First(Function(b) b.Text.Replace("&", "") = button).PerformClick())
        WaitUntil(Function() Not Application.OpenForms.Cast(Of Form).Contains(box))
        Return said
    End Function

    ''' <summary>Types text into a control key by key; a key that the control handles is not typed.</summary>
    Public Sub TypeInto(root As Control, name As String, keys As String)
        Dim c = Find(Of Control)(root, name)
        Run(Sub()
                c.Focus()
                For Each key As Char In keys
                    Dim e As New KeyPressEventArgs(key)
                    c.GetType().GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {e})
                    If Not e.Handled Then c.Text &= key
                Next
            End Sub)
    End Sub

    ''' <summary>Picks an item of a combo box as a user does.</summary>
    Public Sub Pick(root As Control, name As String, item As Object)
        Dim combo = Find(Of ComboBox)(root, name)
        Settle(Sub() combo.SelectedItem = item)
    End Sub

    Public Function Checked(root As Control, name As String) As Boolean
        Return Run(Function() Find(Of CheckBox)(root, name).Checked)
    End Function

    ''' <summary>Opens the setup window as the program does; answers the start's message when one is due.</summary>
    Public Function OpenSetup(Optional noSettingsMessage As Boolean = True) As Form
        Dim shown = Post(Sub() Call New GallevelDp.frmGallevelDPset().Show())
        If noSettingsMessage Then Assert.Contains("저장된 설정값이 없습니다", Answer())
        shown.WaitOne()
        Return WaitFor(Function() OpenForm("frmGallevelDPset"))
    End Function

    ''' <summary>Closes every open window, each board by its close button as a user does.</summary>
    Public Sub CloseAll()
        If _thread Is Nothing OrElse Not _thread.IsAlive Then Return
        For Each f In Run(Function() Application.OpenForms.Cast(Of Form).Reverse().ToList())
            Dim close = Run(Function() f.Controls.Find("btnclose", True).OfType(Of Button).FirstOrDefault())
            If close IsNot Nothing Then
                Post(Sub() close.PerformClick())
                WaitUntil(Function() f.IsDisposed)
            Else
                Run(Sub() f.Dispose())
            End If
        Next
        Dim thrown = String.Join(vbLf, Failures)
        Failures.Clear()
        Assert.Equal("", thrown)
    End Sub

    ''' <summary>
    ''' Opens the board that the settings saved for this machine select: starts the setup window,
    ''' picks this machine, clicks Open.
    ''' </summary>
    Public Function OpenBoard(boardName As String, ParamArray settings As Object()) As Form
        Dim setup = OpenSetup()
        ShowSaved(setup, settings)
        Click(setup, "btnOpen")
        Return WaitFor(Function() OpenForm(boardName))
    End Function

    ''' <summary>Saves settings for this machine, then picks the other computer and this one again.</summary>
    Public Sub ShowSaved(setup As Form, ParamArray settings As Object())
        SaveSettings(ThisPc, settings)
        Pick(setup, "cmbComputer", OtherPc)
        Pick(setup, "cmbComputer", ThisPc)
    End Sub

    ''' <summary>Closes a board by its close button and waits for the setup window to be usable again.</summary>
    Public Sub CloseBoard(board As Form)
        Dim setup = Run(Function() OpenForm("frmGallevelDPset"))
        Click(board, "btnclose")
        WaitUntil(Function() board.IsDisposed AndAlso Find(Of Control)(setup, "btnOpen").Visible AndAlso Find(Of Control)(setup, "cmbComputer").Enabled)
    End Sub

    Public Function NoMessageBox() As Boolean
        Thread.Sleep(500)
        Return Run(Function() OpenForm("MessageBoxForm") Is Nothing)
    End Function

End Module

''' <summary>A fresh test database made from src/schema.sql, and the settings file that points at it.</summary>
Public Module Db

    Public Const Name As String = "gallevel_test"
    Public ReadOnly ThisPc As String = Environment.MachineName
    Public Const OtherPc As String = "OTHER-PC"
    Public ReadOnly Today As String = Date.Now.ToString("yyyyMMdd")

    Private Function Connect(Optional database As String = Name) As MySqlConnection
        Dim con As New MySqlConnection($"Server=localhost;User ID=gallevel;Password=gallevel;Database={database};CharSet=utf8mb4;SslMode=Disabled")
        con.Open()
        Return con
    End Function

    Public Sub Reset(Optional dbetc As String = "4")
        Using con = Connect("")
            Using cmd As New MySqlCommand($"DROP DATABASE IF EXISTS {Name}; CREATE DATABASE {Name}; USE {Name}; " &
                                          IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "schema.sql")), con)
                cmd.ExecuteNonQuery()
            End Using
        End Using
        Exec("INSERT INTO computer VALUES (@p0), (@p1)", ThisPc, OtherPc)
        Exec("INSERT INTO kt VALUES ('190501', 'CT실', ''), ('190601', 'MRI실', ''), ('190700', '제외', ''), ('200101', '제외', '')")
        IO.File.WriteAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "GallevelDp.ini"),
                             $"server=localhost{vbLf}port=3306{vbLf}user=gallevel{vbLf}password=gallevel{vbLf}database={Name}{vbLf}dbetc={dbetc}{vbLf}")
    End Sub

    ''' <summary>Saves a settings row for a computer: plain defaults, then the columns and values given.</summary>
    Public Sub SaveSettings(computer As String, ParamArray columnsAndValues As Object())
        Dim row As New Dictionary(Of String, Object) From {
            {"jdp_computer", computer}, {"jdp_monitor", "0"}, {"jdp_usedp", "1"}, {"jdp_dpway", "0"}, {"jdp_bigo", "0"},
            {"jdp_rotation", "0"}, {"jdp_rspeed", "0"}, {"jdp_nameprotect", "0"}, {"jdp_annespeed", "100"}, {"jdp_annefbold", "1"},
            {"jdp_annefsize", "30"}, {"jdp_annefont", "NanumGothic"}, {"jdp_annement", "안내"}, {"jdp_etc1", ""}, {"jdp_etc2", "0"},
            {"jdp_etc3", ""}, {"jdp_etc4", ""}, {"jdp_etc5", ""}, {"jdp_advideopath1", ""}, {"jdp_advideofile1", ""},
            {"jdp_advideopath2", ""}, {"jdp_advideofile2", ""}, {"jdp_videovolume", "50"}, {"jdp_adimgchgspeed", "1"}}
        For i As Integer = 0 To columnsAndValues.Length - 1 Step 2
            row(CStr(columnsAndValues(i))) = columnsAndValues(i + 1)
        Next
        Exec($"REPLACE INTO jiwondp ({String.Join(", ", row.Keys)}) VALUES ({String.Join(", ", row.Keys.Select(Function(k, i) "@p" & i))})", row.Values.ToArray())
    End Sub

    Public Function Png(color As Color) As Byte()
        Using bmp As New Bitmap(4, 4), ms As New IO.MemoryStream()
            Using g = Graphics.FromImage(bmp)
                g.Clear(color)
            End Using
            bmp.Save(ms, Imaging.ImageFormat.Png)
            Return ms.ToArray()
        End Using
    End Function

    Public Sub Exec(sql As String, ParamArray values As Object())
        Using con = Connect(), cmd As New MySqlCommand(sql, con)
            For i As Integer = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Public Function Query(sql As String, ParamArray values As Object()) As DataTable
        Using con = Connect(), cmd As New MySqlCommand(sql, con)
            For i As Integer = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            Dim dt As New DataTable
            Using adapter As New MySqlDataAdapter(cmd)
                adapter.Fill(dt)
            End Using
            Return dt
        End Using
    End Function

End Module
