Imports Oracle.DataAccess.Client

Namespace Global.clsCommDB
    ''' <summary>
    ''' Common helper of every program: the settings file INI\初期設定.xml beside the .exe, the
    ''' database connection, system date, print sequence, messages, the log and the CSV file dialogs.
    ''' </summary>
    Public Class mclsCommDB

        ''' <summary>
        ''' Replaced as a whole by pfc共通開始; until that succeeds every setting is Nothing, which
        ''' psbログ出力 treats as logging switched off.
        ''' </summary>
        Public Xml初期設定 As New 初期設定
        Public gintSYS_TYPE As Integer
        Public mcnnMate As New OracleConnection
        ''' <summary>
        ''' Folder the settings file and a relative XmlLOG_PATH are resolved against; it must be set
        ''' before pfc共通開始 or psbログ出力 runs.
        ''' </summary>
        Public mstrPATH As String
        ''' <summary>
        ''' When True, pfc共通開始 and psb共通終了 write no 開始/終了 log line.
        ''' </summary>
        Public mbln起動終了No_Log As Boolean

        ''' <summary>
        ''' Set only by pfcGetSysdate; a time before 10:00 loses its leading zero, so 09:30:05 is
        ''' stored as 93005.
        ''' </summary>
        Public mintSYSDATE As Integer
        Public mintSYSDATE_Time As Integer
        Public mintPrintSEQ_999 As Integer
        Public mstrMsg_1 As String

        ''' <summary>
        ''' Result of pfcCSV_READ_Main: 0 chosen, 1 not found, 2 cancelled.
        ''' </summary>
        Public mintCSV_Read_Status As Integer
        Public mstrCSV_Read_Title As String
        Public mstrCSV_Read_Path As String
        Public mstrCSV_Read_File_Name As String
        ''' <summary>
        ''' Used twice in the dialog filter, as its label and as its pattern.
        ''' </summary>
        Public mstrCSV_Raed_Name As String
        ''' <summary>
        ''' Creation time of the chosen file, not its last write time.
        ''' </summary>
        Public mstrCSV_Raed_File_DateTime As Date

        ''' <summary>
        ''' Result of pfcCSV_Write_Main: 0 chosen, 1 wrong extension, 2 cancelled.
        ''' </summary>
        Public mintCSV_Write_Status As Integer
        Public mstrCSV_Write_Title As String
        Public mstrCSV_Write_Path As String
        Public mstrCSV_Write_Name As String
        Public mstrCSV_Write_File_Name As String
        Public mstrCSV_Write_Filter As String
        ''' <summary>
        ''' Compared with Path.GetExtension, so it must include the dot, as in ".csv"; empty or
        ''' Nothing skips the check.
        ''' </summary>
        Public mstrCSV_Write_Filter_Chk As String

        ''' <summary>
        ''' Both the log and the CSV output are written in this encoding.
        ''' </summary>
        Private ReadOnly mencSJIS As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")

        ''' <summary>The settings of INI\初期設定.xml; every value is kept as text.</summary>
        Public Class 初期設定
            ''' <summary>
            ''' XmlSerializer maps each public field to the XML element of the same name; an element
            ''' missing from the file leaves that field Nothing.
            ''' </summary>
            Public Xml会社 As String
            Public Xml店舗 As String
            Public Xml名称 As String
            Public Xml端末 As String
            Public Xml端末名称 As String
            Public Xml担当者 As String
            Public Xml複数起動 As String
            Public Xmlオラクル As String
            Public XmlCSV_READ_PATH As String
            Public XmlCSV_READ_PATHLast As String
            Public XmlCSV_READ_Last As String
            Public XmlCSV_WRITE_PATH As String
            Public XmlCSV_WRITE_PATHLast As String
            Public XmlCSV_WRITE_Last As String
            Public XmlEXCEL_PATH As String
            Public XmlPDF_PATH As String
            Public XmlLOG_PATH As String
            Public XmlLOG As String
            Public Xml端末Level As String
            Public Xml担当Level As String
            Public XmlメンテMode As String
            Public Xml実行チェック As String
            Public XmlSuperPassWord As String
            Public XmlPrintNo As String
            Public Xml検索 As String
            Public Xml処理店舗 As String
            Public Xmlプリンター As String
            Public Xml週開始曜日 As String
            Public Xml下代表示 As String
            Public XmlTotalPage As String
            Public Xml最終仕入Set As String
            Public Xml画面解像度 As String
        End Class

        Private ReadOnly Property 設定File As String
            Get
                Return mstrPATH & "\INI\初期設定.xml"
            End Get
        End Property

        ''' <summary>Reads the settings file. False when it is missing or unreadable.</summary>
        Public Function pfc共通開始() As Boolean
            Try
                ' If reading fails, Xml初期設定 keeps its earlier value and the caller gets False.
                Dim xs As New System.Xml.Serialization.XmlSerializer(GetType(初期設定))
                Using sr As New System.IO.StreamReader(設定File, System.Text.Encoding.UTF8)
                    Xml初期設定 = CType(xs.Deserialize(sr), 初期設定)
                End Using
                ' Logged after the read so that XmlLOG and XmlLOG_PATH from the file decide
                ' whether and where it is written.
                If Not mbln起動終了No_Log Then psbログ出力("開始")
                Return True
            Catch ex As Exception
                Return False
            End Try
        End Function

        ''' <summary>Writes the settings back to the settings file.</summary>
        Public Sub psb共通終了()
            Dim xs As New System.Xml.Serialization.XmlSerializer(GetType(初期設定))
            ' False overwrites the file; no exception is caught here, so a write error reaches the
            ' caller.
            Using sw As New System.IO.StreamWriter(設定File, False, System.Text.Encoding.UTF8)
                xs.Serialize(sw, Xml初期設定)
            End Using
            If Not mbln起動終了No_Log Then psbログ出力("終了")
        End Sub

        ''' <summary>Opens mcnnMate on the database the setting Xmlオラクル names.</summary>
        Public Function pfcDBOpen() As Boolean
            Try
                ' The whole connection string comes from the Xmlオラクル setting.
                mcnnMate.ConnectionString = "Data Source=" & Xml初期設定.Xmlオラクル
                mcnnMate.Open()
                Return True
            Catch ex As Exception
                ' The exception message takes the place of the statement in the log line.
                psbログ出力ERR("pfcDBOpen", ex.Message, ex)
                Return False
            End Try
        End Function

        ''' <summary>Database date and time as yyyymmdd and hhmmss.</summary>
        Public Sub pfcGetSysdate()
            Dim strSQL As String = "SELECT TO_CHAR(SYSDATE,'YYYYMMDD'), TO_CHAR(SYSDATE,'HH24MISS') FROM DUAL"
            Try
                Using cmd As New OracleCommand(strSQL, mcnnMate), drd As OracleDataReader = cmd.ExecuteReader()
                    ' The result of Read is not checked because DUAL always yields one row.
                    drd.Read()
                    ' Both parts are converted with CInt, so they come back as integers, not text.
                    mintSYSDATE = CInt(drd(0))
                    mintSYSDATE_Time = CInt(drd(1))
                End Using
            Catch ex As Exception
                ' On failure the values are logged and the fields keep what they held before,
                ' unless the date was already assigned.
                psbログ出力ERR("pfcGetSysdate", strSQL, ex)
            End Try
        End Sub

        ''' <summary>Next number of the document (print) sequence.</summary>
        Public Sub pfcGetRrinrSEQ_999()
            Dim strSQL As String = "SELECT PRINT_SEQ.NEXTVAL FROM DUAL"
            Try
                Using cmd As New OracleCommand(strSQL, mcnnMate)
                    ' Every call consumes a sequence value, used or not.
                    mintPrintSEQ_999 = CInt(cmd.ExecuteScalar())
                End Using
            Catch ex As Exception
                psbログ出力ERR("pfcGetRrinrSEQ_999", strSQL, ex)
            End Try
        End Sub

        ''' <summary>
        ''' Fills dtbTable with the rows of a master query of company intKaisya (bind :KAISYA): each
        ''' column of the table from the selected column of the same name. True when the query ran.
        ''' </summary>
        Public Function pfcSQL_DataTable_Fill(ByVal cnn As OracleConnection, ByVal strSQL As String, ByVal intKaisya As Integer,
                                              ByVal dtbTable As DataTable, ByVal strPGMID As String) As Boolean
            Try
                Using cmd As New OracleCommand(strSQL, cnn)
                    ' ODP.NET binds by position by default, so parameters must be added in the
                    ' order their placeholders appear; here there is one.
                    cmd.Parameters.Add("KAISYA", intKaisya)
                    Using drd As OracleDataReader = cmd.ExecuteReader()
                        ' Cleared only after the query has run, so a failing statement leaves the
                        ' old rows in place.
                        dtbTable.Clear()
                        Do While drd.Read()
                            Dim drw As DataRow = dtbTable.NewRow()
                            For Each col As DataColumn In dtbTable.Columns
                                ' A table column missing from the SELECT raises an error here: the
                                ' catch logs it and returns False with the table holding only the
                                ' rows added so far. Selected columns the table lacks are ignored;
                                ' for clsCLASS a table with CD and NM takes both.
                                drw(col) = drd(col.ColumnName)
                            Next
                            dtbTable.Rows.Add(drw)
                        Loop
                    End Using
                End Using
                Return True
            Catch ex As Exception
                psbログ出力ERR(strPGMID, strSQL, ex)
                Return False
            End Try
        End Function

        ''' <summary>Loads message intFrom into mstrMsg_1 (the messages intFrom to intTo, joined).</summary>
        Public Function FncGET_MSG(ByVal intFrom As Integer, ByVal intTo As Integer) As Boolean
            Dim strSQL As String = "SELECT MSG FROM MSG WHERE NO BETWEEN :NO_FROM AND :NO_TO ORDER BY NO"
            ' Reset first so that a failed or empty lookup never leaves an earlier message behind.
            mstrMsg_1 = ""
            Try
                Using cmd As New OracleCommand(strSQL, mcnnMate)
                    ' Added in placeholder order, which positional binding needs.
                    cmd.Parameters.Add("NO_FROM", intFrom)
                    cmd.Parameters.Add("NO_TO", intTo)
                    Using drd As OracleDataReader = cmd.ExecuteReader()
                        Do While drd.Read()
                            ' Joined with no separator; with intFrom = intTo only that one message
                            ' is loaded.
                            mstrMsg_1 &= CStr(drd(0))
                        Loop
                    End Using
                End Using
                ' False also when the numbers match no message text.
                Return mstrMsg_1 <> ""
            Catch ex As Exception
                psbログ出力ERR("FncGET_MSG", strSQL, ex)
                Return False
            End Try
        End Function

        ''' <summary>Appends a line to the day's log in the log folder, when the setting XmlLOG is 1.</summary>
        Public Sub psbログ出力(ByVal strLog As String)
            ' Any value but "1", Nothing included, switches logging off.
            If Xml初期設定.XmlLOG <> "1" Then Exit Sub
            Dim strDir As String = Xml初期設定.XmlLOG_PATH
            ' A relative folder such as "LOG" becomes mstrPATH\LOG.
            If Not System.IO.Path.IsPathRooted(strDir) Then strDir = mstrPATH & "\" & strDir
            ' Does nothing when the folder already exists.
            System.IO.Directory.CreateDirectory(strDir)
            ' One file per day, named yyyyMMdd.log; each line holds time, terminal, staff and
            ' text, separated by commas.
            System.IO.File.AppendAllText(strDir & "\" & Format(Now, "yyyyMMdd") & ".log",
                Format(Now, "yyyy/MM/dd HH:mm:ss") & "," & Xml初期設定.Xml端末 & "," & Xml初期設定.Xml担当者 & "," & strLog & vbCrLf, mencSJIS)
        End Sub

        ''' <summary>Logs a failed statement of a program.</summary>
        Public Sub psbログ出力ERR(ByVal strPGMID As String, ByVal strSQL As String, ByVal objEx As Exception)
            ' The line becomes "ERR,program,statement,message"; commas inside the SQL or the
            ' message change the field count of the line.
            psbログ出力("ERR," & strPGMID & "," & strSQL & If(objEx Is Nothing, "", "," & objEx.Message))
        End Sub

        ''' <summary>
        ''' Open-file dialog from the mstrCSV_Read_* settings. Status 0: a file was chosen
        ''' (mstrCSV_Read_File_Name, mstrCSV_Read_Path), 1: the file can't be read, 2: cancelled.
        ''' </summary>
        Public Sub pfcCSV_READ_Main()
            Using dlg As New OpenFileDialog
                dlg.Title = mstrCSV_Read_Title
                dlg.InitialDirectory = mstrCSV_Read_Path
                dlg.Filter = "ファイル(" & mstrCSV_Raed_Name & ")|" & mstrCSV_Raed_Name & "|すべてのファイル(*.*)|*.*"
                ' Typed names are accepted by the dialog so that a missing file is reported by
                ' status 1 rather than by the dialog itself.
                dlg.CheckFileExists = False
                If dlg.ShowDialog() <> DialogResult.OK Then
                    mintCSV_Read_Status = 2
                ElseIf Not System.IO.File.Exists(dlg.FileName) Then
                    mintCSV_Read_Status = 1
                Else
                    mstrCSV_Read_File_Name = dlg.FileName
                    ' Kept so that the next dialog opens in the same folder.
                    mstrCSV_Read_Path = System.IO.Path.GetDirectoryName(dlg.FileName)
                    mstrCSV_Raed_File_DateTime = System.IO.File.GetCreationTime(dlg.FileName)
                    mintCSV_Read_Status = 0
                End If
            End Using
        End Sub

        ''' <summary>
        ''' Save-file dialog from the mstrCSV_Write_* settings. Status 0: a file was chosen
        ''' (mstrCSV_Write_File_Name, mstrCSV_Write_Path), 1: its extension is not
        ''' mstrCSV_Write_Filter_Chk, 2: cancelled.
        ''' </summary>
        Public Sub pfcCSV_Write_Main()
            Using dlg As New SaveFileDialog
                dlg.Title = mstrCSV_Write_Title
                dlg.InitialDirectory = mstrCSV_Write_Path
                dlg.FileName = mstrCSV_Write_Name
                ' If only replaces Nothing; an empty filter string is passed to the dialog as it
                ' is.
                dlg.Filter = If(mstrCSV_Write_Filter, "ファイル(*.*)|*.*")
                ' The dialog does not ask about overwriting: whether a file is replaced or
                ' extended depends on the blnAppend argument of pfcCSV_Write_Item.
                dlg.OverwritePrompt = False
                If dlg.ShowDialog() <> DialogResult.OK Then
                    mintCSV_Write_Status = 2
                ElseIf mstrCSV_Write_Filter_Chk <> "" AndAlso
                        System.IO.Path.GetExtension(dlg.FileName).ToUpper() <> mstrCSV_Write_Filter_Chk.ToUpper() Then
                    mintCSV_Write_Status = 1
                Else
                    mstrCSV_Write_File_Name = dlg.FileName
                    mstrCSV_Write_Path = System.IO.Path.GetDirectoryName(dlg.FileName)
                    mintCSV_Write_Status = 0
                End If
            End Using
        End Sub

        ''' <summary>Writes a line of Shift_JIS text to mstrCSV_Write_File_Name, appended or anew.</summary>
        Public Function pfcCSV_Write_Item(ByVal strPGMID As String, ByVal blnAppend As Boolean, ByVal strData As String) As Boolean
            Try
                ' The file is opened and closed for each line; the first call passes False to
                ' truncate it and the later calls pass True to append.
                Using sw As New System.IO.StreamWriter(mstrCSV_Write_File_Name, blnAppend, mencSJIS)
                    sw.WriteLine(strData)
                End Using
                Return True
            Catch ex As Exception
                ' The file name takes the place of the statement in the log line.
                psbログ出力ERR(strPGMID, mstrCSV_Write_File_Name, ex)
                Return False
            End Try
        End Function

    End Class
End Namespace
