Imports Oracle.DataAccess.Client

Namespace Global.frmMASTER_GET

    ''' <summary>
    ''' マスター選択画面
    ''' Lists the records of master mintInMaster (14 = staff, table TANTO; 25 = maker, table
    ''' MAKER) of company mintInKaisya, within the code ranges of the conditions whose flag is set.
    ''' OK (or Enter, or a double click) sets mblnOutFlag and mlngOutCD to the chosen code.
    ''' </summary>
    Public Class mfrmMASTER_GET
        Inherits System.Windows.Forms.Form

        Public mobjCmn As clsCommDB.mclsCommDB
        ''' <summary>
        ''' The connection must already be open, because subList_Read never opens it. When it is
        ''' Nothing, the list stays empty.
        ''' </summary>
        Public mcnnMate As OracleConnection
        ''' <summary>
        ''' When the flag is set, the query keeps only codes between From and To inclusive. With
        ''' both flags set a code must lie in both ranges, and a From above its To yields no rows.
        ''' </summary>
        Public mblnInCond1_Flag As Boolean
        Public mstrInCond1_Name As String = ""
        Public mlngInCond1_From As Long
        Public mlngInCond1_To As Long
        Public mblnInCond2_Flag As Boolean
        Public mstrInCond2_Name As String = ""
        Public mlngInCond2_From As Long
        Public mlngInCond2_To As Long
        ''' <summary>
        ''' Only 14 and 25 select a table. Any other value gives the title マスター選択 and an empty list.
        ''' </summary>
        Public mintInMaster As Integer
        Public mintInKaisya As Integer
        ''' <summary>
        ''' OnLoad resets these on every load, so they read False and 0 unless OK was taken with a
        ''' row selected.
        ''' </summary>
        Public mblnOutFlag As Boolean
        Public mlngOutCD As Long

        Private ReadOnly mlblTitle As New Label
        Private ReadOnly mlblCond As New Label
        Private ReadOnly mlvwList As New ListView
        Private ReadOnly mbtnOK As New Button
        Private ReadOnly mbtnCancel As New Button

        Public Sub New()
            Me.FormBorderStyle = FormBorderStyle.FixedDialog
            Me.StartPosition = FormStartPosition.CenterScreen
            Me.MaximizeBox = False
            Me.MinimizeBox = False
            Me.ShowInTaskbar = False
            Me.Font = New Font("MS UI Gothic", 11.25!)
            Me.Size = New Size(420, 460)

            mlblTitle.Font = New Font("MS UI Gothic", 14.25!, FontStyle.Bold)
            mlblTitle.Dock = DockStyle.Top
            mlblTitle.Height = 32
            mlblTitle.TextAlign = ContentAlignment.MiddleCenter
            mlblCond.Dock = DockStyle.Top
            ' Zero height keeps the condition line out of view until OnLoad finds a condition to
            ' show.
            mlblCond.Height = 0
            mlvwList.Name = "lvwList"
            mlvwList.View = View.Details
            mlvwList.FullRowSelect = True
            mlvwList.MultiSelect = False
            mlvwList.HideSelection = False
            mlvwList.Columns.Add("コード", 90, HorizontalAlignment.Right)
            mlvwList.Columns.Add("名称", 260)
            mlvwList.Dock = DockStyle.Fill
            Dim pnlButton As New Panel
            pnlButton.Dock = DockStyle.Bottom
            pnlButton.Size = New Size(Me.ClientSize.Width, 44)
            mbtnOK.Name = "btnOK"
            mbtnOK.Text = "決定"
            mbtnOK.SetBounds(200, 7, 90, 30)
            mbtnOK.Anchor = AnchorStyles.Top Or AnchorStyles.Right
            mbtnCancel.Name = "btnCancel"
            mbtnCancel.Text = "戻る"
            mbtnCancel.SetBounds(300, 7, 90, 30)
            mbtnCancel.Anchor = AnchorStyles.Top Or AnchorStyles.Right
            pnlButton.Controls.AddRange(New Control() {mbtnOK, mbtnCancel})
            ' Docking works from the last-added control back. The button panel and the two top
            ' labels take their space first, and the Fill list, added first, gets what remains.
            Me.Controls.Add(mlvwList)
            Me.Controls.Add(mlblCond)
            Me.Controls.Add(mlblTitle)
            Me.Controls.Add(pnlButton)
            ' Enter runs OK and Escape runs Cancel from anywhere in the form.
            Me.AcceptButton = mbtnOK
            Me.CancelButton = mbtnCancel
            AddHandler mbtnOK.Click, AddressOf subOK_Click
            AddHandler mbtnCancel.Click, AddressOf subCancel_Click
            ' A double click ends the dialog like OK, using the row it selected.
            AddHandler mlvwList.DoubleClick, AddressOf subOK_Click
        End Sub

        Protected Overrides Sub OnLoad(ByVal e As EventArgs)
            MyBase.OnLoad(e)
            mblnOutFlag = False
            mlngOutCD = 0
            Select Case mintInMaster
                Case 14 : mlblTitle.Text = "担当者選択"
                Case 25 : mlblTitle.Text = "メーカー選択"
                Case Else : mlblTitle.Text = "マスター選択"
            End Select
            Me.Text = mlblTitle.Text
            mlblCond.Text = ""
            If mblnInCond1_Flag Then mlblCond.Text = mstrInCond1_Name & " : " & mlngInCond1_From & " ～ " & mlngInCond1_To
            ' Condition 2 is appended after three spaces, so when only condition 2 is set the line
            ' starts with those spaces.
            If mblnInCond2_Flag Then mlblCond.Text = mlblCond.Text & "   " & mstrInCond2_Name & " : " & mlngInCond2_From & " ～ " & mlngInCond2_To
            If mlblCond.Text <> "" Then mlblCond.Height = 24
            subList_Read()
            ' Selecting the first row in advance lets Enter choose it at once.
            If mlvwList.Items.Count > 0 Then
                mlvwList.Items(0).Selected = True
                mlvwList.Items(0).Focused = True
            End If
            Me.ActiveControl = mlvwList
        End Sub

        '一覧読込
        Private Sub subList_Read()
            Dim strTable As String
            Select Case mintInMaster
                Case 14 : strTable = "TANTO"
                Case 25 : strTable = "MAKER"
                ' Only these two fixed names go into the SQL text; every value supplied by the
                ' caller goes in as a bind parameter.
                Case Else : Exit Sub
            End Select
            If mcnnMate Is Nothing Then Exit Sub

            Dim strSQL As String = "SELECT CD, NM FROM " & strTable & " WHERE KAISYA = :KAISYA"
            If mblnInCond1_Flag Then strSQL = strSQL & " AND CD BETWEEN :FROM1 AND :TO1"
            If mblnInCond2_Flag Then strSQL = strSQL & " AND CD BETWEEN :FROM2 AND :TO2"
            strSQL = strSQL & " ORDER BY CD"

            ' ODP.NET binds parameters by position unless BindByName is set, so they must be added
            ' in the order their placeholders appear in the SQL.
            Using cmd As New OracleCommand(strSQL, mcnnMate)
                cmd.Parameters.Add(New OracleParameter("KAISYA", mintInKaisya))
                If mblnInCond1_Flag Then
                    cmd.Parameters.Add(New OracleParameter("FROM1", mlngInCond1_From))
                    cmd.Parameters.Add(New OracleParameter("TO1", mlngInCond1_To))
                End If
                If mblnInCond2_Flag Then
                    cmd.Parameters.Add(New OracleParameter("FROM2", mlngInCond2_From))
                    cmd.Parameters.Add(New OracleParameter("TO2", mlngInCond2_To))
                End If
                Using rdr As OracleDataReader = cmd.ExecuteReader()
                    While rdr.Read()
                        ' A NULL NM is shown empty. subOK_Click later parses the code column's
                        ' text back with CLng.
                        Dim itm As New ListViewItem(CStr(rdr("CD")))
                        itm.SubItems.Add(If(IsDBNull(rdr("NM")), "", CStr(rdr("NM"))))
                        mlvwList.Items.Add(itm)
                    End While
                End Using
            End Using
        End Sub

        Private Sub subOK_Click(ByVal sender As Object, ByVal e As EventArgs)
            ' With no row selected, OK does nothing and the dialog stays open.
            If mlvwList.SelectedItems.Count = 0 Then Exit Sub
            mlngOutCD = CLng(mlvwList.SelectedItems(0).Text)
            mblnOutFlag = True
            ' Setting DialogResult closes a dialog shown with ShowDialog. mblnOutFlag gives
            ' callers the same answer through a field.
            Me.DialogResult = DialogResult.OK
        End Sub

        Private Sub subCancel_Click(ByVal sender As Object, ByVal e As EventArgs)
            mblnOutFlag = False
            Me.DialogResult = DialogResult.Cancel
        End Sub

    End Class

End Namespace
