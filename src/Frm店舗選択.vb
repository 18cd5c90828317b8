Imports Oracle.DataAccess.Client

Namespace Global.Frm店舗選択

    ''' <summary>
    ''' 店舗選択画面
    ''' Lists the stores of the company of the settings (table TENPO, codes up to mintTenpo_E)
    ''' with a check box each. OK copies the checks to mudtTENPO_SET(0 To mintTenpo_Max - 1) and
    ''' sets mblnOutFlag; cancel leaves the earlier selection. The one instance is shown again
    ''' and again, and a store keeps its check while it stays in the list.
    ''' </summary>
    Public Class mFrm店舗選択
        Inherits System.Windows.Forms.Form

        ''' <summary>
        ''' Used only to read the company code for the query; when it is Nothing the company is
        ''' taken as 0.
        ''' </summary>
        Public gobjcommDB As clsCommDB.mclsCommDB
        ''' <summary>
        ''' Must be set and open before the form is shown; when it is Nothing the list comes up
        ''' empty.
        ''' </summary>
        Public mcnnMate As OracleConnection
        Public mblnOutFlag As Boolean
        Public mint店舗選択 As Integer
        Public mintGroup_S As Integer
        ''' <summary>
        ''' A value of 0 or less adds no upper bound on store codes.
        ''' </summary>
        Public mintTenpo_E As Integer
        ''' <summary>
        ''' Count of filled entries in mudtTENPO_SET; the array keeps at least one slot, so with no
        ''' stores slot 0 exists but is not counted.
        ''' </summary>
        Public mintTenpo_Max As Integer
        Public mstr名称 As String = ""
        Public mudtTENPO_SET(0) As mFrm店舗選択Data

        Public Structure mFrm店舗選択Data
            Public intCd As Integer         '店舗コード
            Public strTNM As String         '店舗名
            Public blnTSEL As Boolean       '選択
        End Structure

        Private ReadOnly mlblName As New Label
        Private ReadOnly mclbTenpo As New CheckedListBox
        Private ReadOnly mbtnAll As New Button
        Private ReadOnly mbtnClear As New Button
        Private ReadOnly mbtnOK As New Button
        Private ReadOnly mbtnCancel As New Button

        ''' <summary>
        ''' The controls are built and placed here in code, so the layout and all button handlers
        ''' come from this constructor.
        ''' </summary>
        Public Sub New()
            Me.Text = "店舗選択"
            Me.FormBorderStyle = FormBorderStyle.FixedDialog
            Me.StartPosition = FormStartPosition.CenterScreen
            Me.MaximizeBox = False
            Me.MinimizeBox = False
            Me.ShowInTaskbar = False
            Me.Font = New Font("MS UI Gothic", 11.25!)
            Me.ClientSize = New Size(420, 440)

            mlblName.Font = New Font("MS UI Gothic", 14.25!, FontStyle.Bold)
            mlblName.TextAlign = ContentAlignment.MiddleCenter
            mlblName.SetBounds(8, 6, 404, 30)
            mclbTenpo.Name = "clbTenpo"
            mclbTenpo.CheckOnClick = True
            mclbTenpo.SetBounds(8, 42, 404, 340)
            mbtnAll.Name = "btnAll"
            mbtnAll.Text = "全選択"
            mbtnAll.SetBounds(8, 396, 90, 32)
            mbtnClear.Name = "btnClear"
            mbtnClear.Text = "全解除"
            mbtnClear.SetBounds(104, 396, 90, 32)
            mbtnOK.Name = "btnOK"
            mbtnOK.Text = "確定"
            mbtnOK.SetBounds(226, 396, 90, 32)
            mbtnCancel.Name = "btnCancel"
            mbtnCancel.Text = "戻る"
            mbtnCancel.SetBounds(322, 396, 90, 32)
            Me.Controls.AddRange(New Control() {mlblName, mclbTenpo, mbtnAll, mbtnClear, mbtnOK, mbtnCancel})
            ' Enter presses 確定 and Esc presses 戻る, so both keys go through the same handlers as
            ' the buttons.
            Me.AcceptButton = mbtnOK
            Me.CancelButton = mbtnCancel
            AddHandler mbtnAll.Click, AddressOf subAll_Click
            AddHandler mbtnClear.Click, AddressOf subClear_Click
            AddHandler mbtnOK.Click, AddressOf subOK_Click
            AddHandler mbtnCancel.Click, AddressOf subCancel_Click
        End Sub

        ''' <summary>Clears every store's selection.</summary>
        Public Sub subProc_Ｇ全解除()
            Dim ii As Integer
            ' Bounded by mintTenpo_Max rather than the array length, so the empty slot 0 left by
            ' an empty list is skipped.
            For ii = 0 To mintTenpo_Max - 1
                mudtTENPO_SET(ii).blnTSEL = False
            Next
            ' The list checks are cleared as well, so the stored selection and the visible boxes
            ' agree.
            For ii = 0 To mclbTenpo.Items.Count - 1
                mclbTenpo.SetItemChecked(ii, False)
            Next
        End Sub

        ''' <summary>
        ''' Runs on every display, so each showing rereads the stores and starts with mblnOutFlag
        ''' False.
        ''' </summary>
        Protected Overrides Sub OnVisibleChanged(ByVal e As EventArgs)
            MyBase.OnVisibleChanged(e)
            If Me.Visible Then
                ' Closing the form by any way other than 確定 therefore reads as a cancel.
                mblnOutFlag = False
                mlblName.Text = mstr名称
                subTenpo_Read()
                Me.ActiveControl = mclbTenpo
            End If
        End Sub

        '店舗読込：前回の選択は店舗コードで引き継ぐ
        Private Sub subTenpo_Read()
            ' ReDim below makes a new array, so this reference keeps the previous entries intact
            ' for the lookup by code.
            Dim udtOld() As mFrm店舗選択Data = mudtTENPO_SET
            Dim intOld As Integer = mintTenpo_Max
            Dim intKaisya As Integer = 0
            Dim ii As Integer

            ' Val gives 0 for text that is not numeric, so such a company setting queries company
            ' 0.
            If gobjcommDB IsNot Nothing Then intKaisya = CInt(Val(gobjcommDB.Xml初期設定.Xml会社))
            mintTenpo_Max = 0
            ReDim mudtTENPO_SET(0)
            mclbTenpo.Items.Clear()
            ' Leaving here after the reset drops all earlier selections, not just the list
            ' contents.
            If mcnnMate Is Nothing Then Exit Sub

            Dim strSQL As String = "SELECT CD, NM FROM TENPO WHERE KAISYA = :KAISYA"
            If mintTenpo_E > 0 Then strSQL = strSQL & " AND CD <= :TENPO_E"
            strSQL = strSQL & " ORDER BY CD"
            Using cmd As New OracleCommand(strSQL, mcnnMate)
                cmd.Parameters.Add(New OracleParameter("KAISYA", intKaisya))
                If mintTenpo_E > 0 Then cmd.Parameters.Add(New OracleParameter("TENPO_E", mintTenpo_E))
                Using rdr As OracleDataReader = cmd.ExecuteReader()
                    While rdr.Read()
                        ' Grows by one slot per row. Example: on the third row mintTenpo_Max is 2,
                        ' so the array becomes (0 To 2).
                        ReDim Preserve mudtTENPO_SET(mintTenpo_Max)
                        With mudtTENPO_SET(mintTenpo_Max)
                            .intCd = CInt(rdr("CD"))
                            .strTNM = If(IsDBNull(rdr("NM")), "", CStr(rdr("NM")))
                            .blnTSEL = False
                            ' Linear search of the previous list by store code; a store no longer
                            ' returned loses its check, and a new one starts unchecked.
                            For ii = 0 To intOld - 1
                                If udtOld(ii).intCd = .intCd Then .blnTSEL = udtOld(ii).blnTSEL
                            Next
                            ' Example: code 12 is shown as "0012", two spaces, then the name.
                            mclbTenpo.Items.Add(Format(.intCd, "0000") & "  " & .strTNM, .blnTSEL)
                        End With
                        ' Incremented after the slot is filled, so it always equals the index of
                        ' the next free slot.
                        mintTenpo_Max = mintTenpo_Max + 1
                    End While
                End Using
            End Using
        End Sub

        ''' <summary>
        ''' Only the list changes here; mudtTENPO_SET is updated solely by 確定.
        ''' </summary>
        Private Sub subAll_Click(ByVal sender As Object, ByVal e As EventArgs)
            Dim ii As Integer
            For ii = 0 To mclbTenpo.Items.Count - 1
                mclbTenpo.SetItemChecked(ii, True)
            Next
        End Sub

        Private Sub subClear_Click(ByVal sender As Object, ByVal e As EventArgs)
            Dim ii As Integer
            For ii = 0 To mclbTenpo.Items.Count - 1
                mclbTenpo.SetItemChecked(ii, False)
            Next
        End Sub

        Private Sub subOK_Click(ByVal sender As Object, ByVal e As EventArgs)
            Dim ii As Integer
            ' List index ii matches array index ii because both were filled in the same order by
            ' subTenpo_Read.
            For ii = 0 To mintTenpo_Max - 1
                mudtTENPO_SET(ii).blnTSEL = mclbTenpo.GetItemChecked(ii)
            Next
            mblnOutFlag = True
            ' Setting DialogResult closes a form shown with ShowDialog.
            Me.DialogResult = DialogResult.OK
        End Sub

        Private Sub subCancel_Click(ByVal sender As Object, ByVal e As EventArgs)
            ' mudtTENPO_SET is left as it was, so the next display restores the checks from the
            ' last 確定.
            mblnOutFlag = False
            Me.DialogResult = DialogResult.Cancel
        End Sub

    End Class

End Namespace
