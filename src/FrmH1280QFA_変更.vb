' Edits a CSV import definition: for each item, whether it is used, which CSV column feeds it and
' a second per-item check, plus a title, a type name and two line flags. The Shown handler sets up
' the header and function-key panels, then sub処理開始 enables keys according to gblnRead_only and
' sub定義_Disp copies the global definition (gudt項目Data and related globals) into the control arrays
' gChkT, gtxtC and gchkM. Function keys reach CntFP_cntFkey_Down, which reloads, resets, exports
' or confirms. Edits stay in the controls until F12 passes Fnc設定_Check; Sub確定処理 then writes them
' back to the globals before the definition file is written and the form closes.
Imports System.IO
Imports System.Xml.Serialization
Imports NnsTextBox

Partial Public Class FrmH1280QFA_変更
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Labels and colours six function keys, then copies the panel's enable flags for keys 1 to 24
    ''' into Fkey. sub処理開始 later overrides the six keys in Fkey according to read-only mode and
    ''' pushes them back to the panel.
    ''' </summary>
    Private Sub FrmH1280QFA_変更_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        CntHP.mcntHP_Init()
        CntFP.mcntFP_Init()

        'CntHP
        CntHP.mcntHP_NAME(0) = "ＣＳＶ取込定義　設定"
        CntHP.mcntHP_Disp()

        'CntFP
        CntFP.mcntFPintF_FUNC(0) = True         '１
        CntFP.mcntFPintF_FUNC(C_F戻る) = True
        CntFP.mcntFPstrL_NAME(C_F戻る) = "F1"          '戻る
        CntFP.mcntFPstrB_NAME(C_F戻る) = "戻る"
        CntFP.mcntFPcolBColor(C_F戻る) = Color.LightCoral
        CntFP.mcntFPcolFColor(C_F戻る) = Color.Black

        CntFP.mcntFPintF_FUNC(C_F中止) = True         '３
        CntFP.mcntFPstrL_NAME(C_F中止) = "F3"          '中止
        CntFP.mcntFPstrB_NAME(C_F中止) = "中止"
        CntFP.mcntFPcolBColor(C_F中止) = Color.LightPink
        CntFP.mcntFPcolFColor(C_F中止) = Color.Red

        CntFP.mcntFPintF_FUNC(C_F読込) = True         '８
        CntFP.mcntFPstrL_NAME(C_F読込) = "F8"          '検索処理
        CntFP.mcntFPstrB_NAME(C_F読込) = "読込"
        CntFP.mcntFPcolBColor(C_F読込) = gcolB新規
        CntFP.mcntFPcolFColor(C_F読込) = gcolF新規

        CntFP.mcntFPintF_FUNC(C_F書出) = True         '９
        CntFP.mcntFPstrL_NAME(C_F書出) = "F9"          '定義書出
        CntFP.mcntFPstrB_NAME(C_F書出) = "書出"
        CntFP.mcntFPcolBColor(C_F書出) = gcolB削除
        CntFP.mcntFPcolFColor(C_F書出) = gcolF削除

        CntFP.mcntFPintF_FUNC(C_F初期化) = True         '５
        CntFP.mcntFPstrL_NAME(C_F初期化) = "F5"          '初期化
        CntFP.mcntFPstrB_NAME(C_F初期化) = "初期化"
        CntFP.mcntFPcolBColor(C_F初期化) = Color.LightGray
        CntFP.mcntFPcolFColor(C_F初期化) = Color.Black

        CntFP.mcntFPintF_FUNC(C_F確定) = True         '１２
        CntFP.mcntFPstrL_NAME(C_F確定) = "F12"         '確定
        CntFP.mcntFPstrB_NAME(C_F確定) = "確定"
        CntFP.mcntFPcolBColor(C_F確定) = Color.WhiteSmoke
        CntFP.mcntFPcolFColor(C_F確定) = Color.DarkGreen
        Dim intLNo As Integer
        For intLNo = 1 To 24
            Fkey(intLNo) = CntFP.mcntFPintF_FUNC(intLNo)
        Next
        CntFP.cntsubFP_Disp(1)

        Call sub処理開始()
    End Sub
    ''' <summary>
    ''' Navigation relies on each gtxtC Tag holding its item index, which sub定義_Disp assigns. Up and
    ''' Down cycle through tags 2 to 74 and wrap at both ends: Up from 2 goes to 74, and Down from
    ''' 74 goes to 2. A control's Tag must convert to Integer for these branches to work.
    ''' </summary>
    Private Sub FrmH1280QFA_変更_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        If e.KeyCode >= Keys.F1 And e.KeyCode <= Keys.F12 Then
            ' Maps the key to a 1-based index; for example, F5 gives Keys.F5 - Keys.F1 + 1 = 5.
            CntFP.cntFkey_Down_Chk(e.KeyCode - Keys.F1 + 1)

        ElseIf e.KeyCode = Keys.Up Then
            If CInt(Me.ActiveControl.Tag) > 2 Then
                gtxtC(CInt(Me.ActiveControl.Tag) - 1).Focus()

            Else
                gtxtC(74).Focus()
            End If
        ElseIf e.KeyCode = Keys.Down Then
            If CInt(Me.ActiveControl.Tag) < 74 Then
                gtxtC(CInt(Me.ActiveControl.Tag) + 1).Focus()

            Else
                gtxtC(2).Focus()
            End If
        ElseIf e.KeyCode = Keys.Enter Then
            ' Enter moves focus forward once, or twice when the gchkM for the same item index is
            ' visible.
            If CInt(Me.ActiveControl.Tag) > 0 Then
                If gchkM(CInt(Me.ActiveControl.Tag)).Visible = True Then
                    Me.SelectNextControl(Me.ActiveControl, True, True, True, True)

                End If
                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)

            End If
        End If

    End Sub
    Private Sub FrmH1280QFA_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp

    End Sub

    ''' <summary>
    ''' Receives the 1-based key index. gblnSetFlag records the outcome: False when leaving with F1
    ''' and True only after a confirmed save.
    ''' </summary>
    Private Sub CntFP_cntFkey_Down(e As Integer) Handles CntFP.cntFkey_Down
        Dim L_blnRtn As Boolean
        Select Case e
            Case C_F戻る
                gblnSetFlag = False
                Me.Close()
            Case C_F中止
                ' Redisplays from the globals, discarding unconfirmed edits, because only Sub確定処理
                ' changes the globals.
                Call sub定義_Disp()

            Case C_F読込
                L_blnRtn = Fnc定義検索処理_Main()

                Me.Refresh()
            Case C_F書出
                L_blnRtn = Fnc定義書出処理_Main()

                Me.Refresh()
            Case C_F初期化
                Call sub初期化_Disp()

                Me.Refresh()
            Case C_F確定
                ' Values reach the globals only after validation passes, and they are stored
                ' before the definition file is written and the form is closed.
                If Fnc設定_Check() = True Then
                    Call Sub確定処理()
                    Call Fnc定義_File_write(gstrAPL_PATH & mstr画面定義_File)

                    gblnSetFlag = True
                    Me.Close()

                Else
                    MsgBox("定義エラーの為、確定できません。")

                End If
        End Select

    End Sub

    ''' <summary>
    ''' Clears every item from 1 to gintSyohn_Max to unchecked and column "0", then re-checks item
    ''' 3. Only the controls change here, so the globals stay as they were until confirmation.
    ''' </summary>
    Private Sub sub初期化_Disp()
        Dim intLNo As Integer
        For intLNo = 1 To gintSyohn_Max
            gChkT(intLNo).Checked = False
            gtxtC(intLNo).Text = "0"
            gchkM(intLNo).Checked = False

        Next
        gChkT(3).Checked = True
        gtxtC(3).Text = "0"
        gchkM(3).Checked = True
        chkSyohnAuto.Checked = False
        lblSyohnAuto.ForeColor = Color.Gray

        Me.Refresh()

    End Sub
    ''' <summary>
    ''' Scans checked items from 2 upward. A column of 0 only produces a warning. Any other column
    ''' is compared with every later checked item, so items 4 and 7 both set to column 5 raise one
    ''' OK/Cancel prompt. OK keeps the result True. Cancel returns False and sets both counters to
    ''' 9999 so that both loops end, as long as gintSyohn_Max is below that value. Column text must
    ''' convert with CInt.
    ''' </summary>
    Private Function Fnc設定_Check() As Boolean
        Dim L_blnRtn As Boolean = True
        Dim intLNo As Integer
        Dim intLNo2 As Integer
        Dim YesNo As MsgBoxResult
        For intLNo = 2 To gintSyohn_Max
            If gChkT(intLNo).Checked = True Then
                If CInt(gtxtC(intLNo).Text) = 0 Then
                    MsgBox(glblM(intLNo).Text & " 列 ０ は、無視されます。")
                Else
                    For intLNo2 = intLNo + 1 To gintSyohn_Max

                        If intLNo <> intLNo2 Then
                            If gChkT(intLNo2).Checked = True Then
                                If CInt(gtxtC(intLNo).Text) = CInt(gtxtC(intLNo2).Text) Then
                                    YesNo = MsgBox(glblM(intLNo).Text & " と " & glblM(intLNo2).Text & "が、同一列を参照しています。", MsgBoxStyle.OkCancel)
                                    If YesNo = MsgBoxResult.Cancel Then
                                        L_blnRtn = False
                                        intLNo = 9999
                                        intLNo2 = 9999
                                    End If

                                End If
                            End If
                        End If
                    Next


                End If
            End If


        Next

        Return L_blnRtn

    End Function

    ''' <summary>
    ''' In read-only mode only F1 stays enabled. subFkey_Function must run before the display so the
    ''' panel shows the right keys.
    ''' </summary>
    Private Sub sub処理開始()
        If gblnRead_only = True Then
            Fkey(C_F戻る) = True         '１
            Fkey(C_F中止) = False   '3
            Fkey(C_F初期化) = False         '5
            Fkey(C_F読込) = False
            Fkey(C_F書出) = False
            Fkey(C_F確定) = False   '12

        Else
            Fkey(C_F戻る) = True         '１
            Fkey(C_F中止) = True   '3
            Fkey(C_F初期化) = True         '5
            Fkey(C_F読込) = True
            Fkey(C_F書出) = True
            Fkey(C_F確定) = True   '12

        End If
        subFkey_Function()

        Call sub定義_Disp()

    End Sub
    ''' <summary>
    ''' Boolean properties receive the stored integer flags, so any nonzero value shows as checked.
    ''' The "#0" format turns a column of 0 into "0".
    ''' </summary>
    Private Sub sub定義_Disp()
        Dim intLNo As Integer
        txtName.Text = Trim(gstrH1280QFATitle)

        ChkSyobetu.Checked = gint1LineFlag

        txtSyubetu_Nm.Text = gstr種別

        ChkHeder.Checked = gint2LineFlag
        If gblnRead_only = True Then
            txtName.Enabled = False
            ChkSyobetu.Enabled = False
            txtSyubetu_Nm.Enabled = False
            ChkHeder.Enabled = False

        Else
            txtName.Enabled = True
            ChkSyobetu.Enabled = True
            txtSyubetu_Nm.Enabled = True
            ChkHeder.Enabled = True

        End If

        For intLNo = 2 To gintSyohn_Max
            ' The label text built here is reused by Fnc設定_Check in its messages.
            glblM(intLNo).Text = Trim(gudt項目Data(intLNo).strName) & " :"

            gChkT(intLNo).Checked = gudt項目Data(intLNo).intFlag

            gtxtC(intLNo).Text = Format(gudt項目Data(intLNo).intColam, "#0")
            ' The Tag value set here is the item index that the KeyDown arrow navigation depends
            ' on.
            gtxtC(intLNo).Tag = intLNo

            gchkM(intLNo).Checked = gudt項目Data(intLNo).intCheck
            If gblnRead_only = True Then
                gChkT(intLNo).Enabled = False
                gtxtC(intLNo).Enabled = False
                gchkM(intLNo).Enabled = False
                gchkSyohnAuto.Enabled = False

            Else
                ' Item 3 stays checked and its use flag cannot be changed, even in edit mode; only
                ' its column and check remain editable.
                If intLNo = 3 Then
                    gChkT(intLNo).Enabled = False         'JANは常にチェック・変更不可

                Else
                    gChkT(intLNo).Enabled = True

                End If
                gtxtC(intLNo).Enabled = True
                gchkM(intLNo).Enabled = True
                gchkSyohnAuto.Enabled = True

            End If
            If intLNo = 3 Then
                ' The handler's writes to TxtC03 and ChkM03 take place after this iteration has
                ' already filled in item 3's own values above.
                If gudt項目Data(intLNo).intSyohnAuto Then
                    ' Changing Checked here raises ChkSyohnAuto_CheckedChanged, which also sets
                    ' TxtC03 to "0" and unchecks ChkM03.
                    chkSyohnAuto.Checked = True
                    lblSyohnAuto.ForeColor = Color.Red

                Else
                    chkSyohnAuto.Checked = False
                    lblSyohnAuto.ForeColor = Color.Gray
                End If
            End If

        Next
        Me.Refresh()

    End Sub

    ''' <summary>
    ''' Copies the screen back into the globals. Checked is converted with * -1, because True is -1
    ''' in VB, so a checked box stores 1 and an unchecked one stores 0.
    ''' </summary>
    Private Sub Sub確定処理()
        Dim intLNo As Integer

        ' gintMax_colam is reset here, then becomes the largest column among used items; for
        ' example, used columns 3, 9 and 5 give 9.
        gintMax_colam = 0

        gstrH1280QFATitle = Trim(txtName.Text)
        gint1LineFlag = ChkSyobetu.Checked * -1

        gstr種別 = Trim(txtSyubetu_Nm.Text)
        gint2LineFlag = ChkHeder.Checked * -1

        For intLNo = 2 To gintSyohn_Max
            With gudt項目Data(intLNo)
                .intFlag = gChkT(intLNo).Checked * -1
                ' The column text is converted implicitly to the integer field, so it must be
                ' numeric.
                .intColam = gtxtC(intLNo).Text
                .intCheck = gchkM(intLNo).Checked * -1

                ' Item use flags are mirrored into gobjSyohn.mbln有効 by index. Item 103 maps to
                ' 108, item 104 maps to 121, items 106 to 110 are not mirrored, and every other
                ' item keeps its own index.
                Select Case intLNo
                    Case = 103         '103:部門コード　又は　レジコードとは設定になっている
                        gobjSyohn.mbln有効(108) = .intFlag       '部門コード
                    Case = 104         '104:商品名
                        gobjSyohn.mbln有効(121) = .intFlag       '商品名１
                    Case 106 To 110

                    Case Else
                        gobjSyohn.mbln有効(intLNo) = .intFlag

                End Select

                If .intFlag > 0 Then
                    If .intColam > gintMax_colam Then gintMax_colam = .intColam

                End If
                If intLNo = 3 Then         'Janの項目時に処理
                    .intSyohnAuto = gchkSyohnAuto.Checked * -1

                End If
            End With
        Next

    End Sub
    ''' <summary>
    ''' Pushes Fkey entries 1 to 24 into the panel and redraws it.
    ''' </summary>
    Private Sub subFkey_Function()
        Dim intLNo As Integer
        For intLNo = 1 To 24
            CntFP.mcntFPintF_FUNC(intLNo) = Fkey(intLNo)

        Next

        CntFP.cntsubFP_Disp(1)

    End Sub

    Private Sub ChkSyohnAuto_CheckedChanged(sender As Object, e As EventArgs) Handles chkSyohnAuto.CheckedChanged
        If chkSyohnAuto.Checked = True Then
            lblSyohnAuto.ForeColor = Color.Red
            TxtC03.Text = "0"
            ChkM03.Checked = False

        Else
            lblSyohnAuto.ForeColor = Color.Gray

        End If

    End Sub
    '定義ボタン処理　書出処理

    Private Function Fnc定義書出処理_Main() As Boolean
        ' Builds the dialog title from gHeaderTitle with full-width and half-width spaces removed.
        ' When gintSYS_TYPE is 1, the target path and name are fixed. Otherwise a save dialog
        ' limited to the "H1280QFA_*.XML" pattern chooses the file. The resulting status selects
        ' the action: 0 writes, 1 is cancelled, 2 is a file error and 3 is a wrong file choice.
        Dim L_blnRtn As Boolean

        CntFP.mcntFPstrMsg = ""
        CntFP.cntsubFP_Disp(5)

        With gobjCommDB
            .mstrCSV_Write_Title = Replace(Replace(gHeaderTitle, "　", ""), " ", "") & "_" & gstrPGMID & "_定義書込み"
            If .gintSYS_TYPE = 1 Then
                .mstrCSV_Write_Path = gstrIniCSV_READ_PATH
                .mstrCSV_Write_Name = "H1280QFA_商品CSV取込.Xml"
                .pfcCSV_Write_Main()

            Else
                .mstrCSV_Write_Path = gstrAPL_PATH & "\INI"
                .mstrCSV_Write_File_Name = "H1280QFA_*.XML"
                .mstrCSV_Write_Name = "H1280QFA_*.XML"
                ' The file name holds only the prefix until a successful dialog choice replaces it
                ' with the full path.
                .mstrCSV_Write_File_Name = "H1280QFA_"

                ' Fnc定義_write_File_Get works on gobjWriteFD, so the dialog is created just before
                ' the call and released right after.
                gobjWriteFD = New SaveFileDialog
                .mintCSV_Write_Status = Fnc定義_write_File_Get
                gobjWriteFD = Nothing

            End If

            ' Fnc定義_write_File_Get itself returns only 0, 1 or 3.
            Select Case .mintCSV_Write_Status
                Case 0      '書出し　※商品ＣＳＶ取込定義ファイル
                    L_blnRtn = Fnc定義_File_write(.mstrCSV_Write_File_Name)

                Case 1      '取消し
                    With gobjCommDB
                        If .FncGET_MSG(21, 21) = True Then          '21:の保存を中止しました。
                            CntFP.mcntFPstrMsg = .mstrMsg_1

                        End If
                    End With
                    CntFP.cntsubFP_Disp(5)
                    L_blnRtn = False

                Case 2      'ファイルエラー
                    With gobjCommDB
                        If .FncGET_MSG(22, 22) = True Then          '22:ファイルエラーのため保存できません。
                            CntFP.mcntFPstrMsg = .mstrMsg_1

                        End If
                    End With
                    CntFP.cntsubFP_Disp(5)
                    L_blnRtn = False

                Case 3      '選択エラー
                    CntFP.mcntFPstrMsg = "商品ＣＳＶ取込定義ファイル以外を指定しました。"
                    CntFP.cntsubFP_Disp(5)
                    L_blnRtn = False

            End Select

        End With

        Return L_blnRtn

    End Function

    ''' <summary>
    ''' Returns 0 when an acceptable name was chosen, 1 on cancel and 3 when the name cannot match
    ''' the pattern. A chosen name that does not match has "H1280QFA_" prepended; for example,
    ''' "abc.xml" becomes "H1280QFA_abc.xml", which matches "H1280QFA_*.XML" case-insensitively and
    ''' is stored with its folder. By contrast, "abc.txt" still fails and returns 3.
    ''' </summary>
    Private Function Fnc定義_write_File_Get() As Integer
        Dim L_intRtn As Integer = 0         'FALSE
        Dim intLNo As Integer
        Dim strStr1 As String
        Dim strStr2 As String
        Dim strStr3 As String

        With gobjWriteFD
            .Title = gobjCommDB.mstrCSV_Write_Title
            .InitialDirectory = gobjCommDB.mstrCSV_Write_Path

            .FilterIndex = 2            'XMLファイル
            .RestoreDirectory = True    '前回の選択状態を保持する
            .OverwritePrompt = True     '存在するファイルを指定した時に警告メッセージを表示する
            .CreatePrompt = True        '存在しないファイルを指定した時に警告メッセージを表示する
            If gobjCommDB.mstrCSV_Write_Name = Nothing Then
                .Filter = "定義ファイル(*.xml)|*.Xml"
            Else
                .Filter = "ファイル(" & gobjCommDB.mstrCSV_Write_Name & ")|" & gobjCommDB.mstrCSV_Write_Name
            End If

            If .ShowDialog = Windows.Forms.DialogResult.OK Then
                strStr1 = System.IO.Path.GetFileNameWithoutExtension(.FileName)
                If gobjCommDB.mstrCSV_Write_Name <> Nothing Then
                    ' When the path contains no separator, this is -1, so the whole string becomes
                    ' the name and the folder part is empty.
                    intLNo = .FileName.LastIndexOfAny({"\"c, "/"c})
                    strStr2 = .FileName.Substring(intLNo + 1)
                    If strStr2.ToUpper Like gobjCommDB.mstrCSV_Write_Name.ToUpper Then

                    Else
                        strStr2 = "H1280QFA_" & .FileName.Substring(intLNo + 1)

                    End If
                    strStr3 = .FileName.Substring(0, intLNo + 1)

                    If strStr2.ToUpper Like gobjCommDB.mstrCSV_Write_Name.ToUpper Then
                        gobjCommDB.mstrCSV_Write_File_Name = strStr3 & strStr2

                    Else
                        MsgBox("商品ＣＳＶ取込定義ファイル以外 : " & strStr2 & " が選択されました。")
                        L_intRtn = 3        '選択エラー
                    End If

                End If

            Else
                L_intRtn = 1        'Cancel
            End If

        End With

        Return L_intRtn

    End Function

    ''' <summary>
    ''' Prepares the XML object with SubXml書出し_Set, then serializes hXml画面定義 to strFile in the
    ''' Shift_JIS encoding. Because the append flag is False, any existing file is overwritten. The
    ''' function always returns True.
    ''' </summary>
    Private Function Fnc定義_File_write(ByVal strFile As String) As Boolean
        Dim L_blnRtn As Boolean = True

        Call SubXml書出し_Set()

        '書込処理
        Dim sw As New StreamWriter(strFile, False, Shift_JIS)
        serializer.Serialize(sw, hXml画面定義)
        sw.Close() 'ファイルを閉じ、リソースを解放する

        ' The "\\tsclient\" prefix is removed from the displayed path only; the file itself is
        ' written to the full path.
        MsgBox("商品ＣＳＶ取込定義ファイル" & vbCrLf & vbCrLf & Replace(strFile, "\\tsclient\", "") & " を登録しました。　")

        Return L_blnRtn

    End Function

End Class
