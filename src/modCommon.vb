Imports MySql.Data.MySqlClient

Namespace Global.pelnodexModCommon

    ''' <summary>
    ''' The common module: the database connection, its settings and the helpers that the forms call.
    ''' </summary>
    Public Module modCommon

        ''' <summary>
        ''' DBDir is the database's name; DBEtc the kind of server ("4" is MariaDB).
        ''' </summary>
        Public Structure WorkStationRecord
            Dim DBDir As String
            Dim DBEtc As String
        End Structure

        Public myCon As MySqlConnection
        Public WSREC As WorkStationRecord

        ''' <summary>
        ''' Reads GallevelDp.ini beside the program (key=value lines: server, port, user, password,
        ''' database, dbetc) and opens myCon on that database.
        ''' </summary>
        Public Sub EnvironmentSetting()
            Dim settings As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            For Each line As String In IO.File.ReadAllLines(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "GallevelDp.ini"))
                If InStr(line, "=") > 0 Then settings(Trim(Strings.Left(line, InStr(line, "=") - 1))) = Trim(Mid(line, InStr(line, "=") + 1))
            Next

            WSREC.DBDir = settings("database")
            WSREC.DBEtc = settings("dbetc")

            Dim builder As New MySqlConnectionStringBuilder With {
                .Server = settings("server"), .Port = CUInt(settings("port")), .UserID = settings("user"),
                .Password = settings("password"), .Database = WSREC.DBDir, .CharacterSet = "utf8mb4", .SslMode = MySqlSslMode.Disabled}
            myCon = New MySqlConnection(builder.ConnectionString)
            myCon.Open()
        End Sub

        Private Sub OpenOn(ByVal con As MySqlConnection, ByVal dbdir As String)
            If con.State <> ConnectionState.Open Then con.Open()
            If dbdir <> "" AndAlso con.Database <> dbdir Then con.ChangeDatabase(dbdir)
        End Sub

        Public Function My_SELECT(ByVal con As MySqlConnection, ByVal sql As String, ByVal dbdir As String) As DataTable
            OpenOn(con, dbdir)
            Dim dt As New DataTable
            Using adapter As New MySqlDataAdapter(sql, con)
                adapter.Fill(dt)
            End Using
            Return dt
        End Function

        Public Sub My_EXECUTE(ByVal con As MySqlConnection, ByVal sql As String, ByVal dbdir As String)
            OpenOn(con, dbdir)
            Using cmd As New MySqlCommand(sql, con)
                cmd.ExecuteNonQuery()
            End Using
        End Sub

        ''' <summary>
        ''' kind 1 is a notice with the information icon.
        ''' </summary>
        Public Function Msg(ByVal text As String, ByVal buttons As MessageBoxButtons, ByVal kind As Integer, ByVal caption As String) As DialogResult
            Return MessageBox.Show(text, caption, buttons, If(kind = 1, MessageBoxIcon.Information, MessageBoxIcon.None))
        End Function

        ''' <summary>
        ''' The SQL literal of a blob (0x plus its hex), or " NULL " for an empty or missing one.
        ''' </summary>
        Public Function Blob_To_Str(ByVal blob As Object) As String
            If TypeOf blob IsNot Byte() OrElse CType(blob, Byte()).Length = 0 Then Return " NULL "
            Return "0x" & Bytes_To_Hex(blob)
        End Function

        Public Function Bytes_To_Hex(ByVal blob As Object) As String
            If TypeOf blob IsNot Byte() Then Return ""
            Return BitConverter.ToString(CType(blob, Byte())).Replace("-", "")
        End Function

        Public Function Hex_To_Bytes(ByVal hex As String) As Byte()
            Dim bytes(Len(hex) \ 2 - 1) As Byte
            For i As Integer = 0 To bytes.Length - 1
                bytes(i) = Convert.ToByte(hex.Substring(i * 2, 2), 16)
            Next
            Return bytes
        End Function

        ''' <summary>
        ''' The image that a blob holds, or Nothing for DBNull or an empty blob.
        ''' </summary>
        Public Function ImgLoad(ByVal blob As Object) As Image
            If TypeOf blob IsNot Byte() OrElse CType(blob, Byte()).Length = 0 Then Return Nothing
            Return Image.FromStream(New IO.MemoryStream(CType(blob, Byte())))
        End Function

    End Module

End Namespace
