Namespace Global.cntHaedPanel

    ''' <summary>
    ''' ヘッダーパネル
    ''' The form fills mcntHP_NAME by the clsHeadPanel86.PC_HP_* indexes (title, sub-title,
    ''' version, and three title/data pairs with a fourth data field after the third) and calls
    ''' mcntHP_Disp to show them.
    ''' </summary>
    Public Class cntHeadPanel
        Inherits System.Windows.Forms.UserControl

        ''' <summary>
        ''' The highest index is 9, so there are ten fields and ten labels, one for each
        ''' clsHeadPanel86 index.
        ''' </summary>
        Private Const PC_NAME_MAX As Integer = Global.cntHaedPanel86.clsHeadPanel86.PC_HP_HEAD_COMP_DATA_4

        ''' <summary>
        ''' Entry i is shown in label i. The form writes the entries here and then calls
        ''' mcntHP_Disp.
        ''' </summary>
        Public mcntHP_NAME(PC_NAME_MAX) As String

        Private ReadOnly mlblName(PC_NAME_MAX) As Label

        Public Sub New()
            Dim ii As Integer
            Me.BackColor = Color.FromArgb(0, 64, 128)
            ' Every label first gets the plain white-on-panel style, and the statements after this
            ' loop override only the fields that differ.
            For ii = 0 To PC_NAME_MAX
                mlblName(ii) = New Label
                mlblName(ii).AutoSize = False
                mlblName(ii).ForeColor = Color.White
                mlblName(ii).TextAlign = ContentAlignment.MiddleLeft
                mlblName(ii).Font = New Font("MS UI Gothic", 11.25!, FontStyle.Bold)
                Me.Controls.Add(mlblName(ii))
            Next
            With mlblName(PC_HP_TITLE_MAIN)
                .TextAlign = ContentAlignment.MiddleCenter
                .Font = New Font("MS UI Gothic", 20.25!, FontStyle.Bold)
            End With
            mlblName(PC_HP_TITLE_SUB).Font = New Font("MS UI Gothic", 9.0!)
            With mlblName(PC_HP_VERSION)
                .TextAlign = ContentAlignment.MiddleRight
                .Font = New Font("MS UI Gothic", 9.0!)
            End With
            ' mcntHP_Disp uses the Fixed3D border set here to tell data fields from the rest. A
            ' data label needs this border to hide while empty, and no other label should be given
            ' it.
            For Each ii In New Integer() {PC_HP_HEAD_COMP_DATA_1, PC_HP_HEAD_COMP_DATA_2, PC_HP_HEAD_COMP_DATA_3, PC_HP_HEAD_COMP_DATA_4}
                mlblName(ii).BackColor = Color.White
                mlblName(ii).ForeColor = Color.Black
                mlblName(ii).BorderStyle = BorderStyle.Fixed3D
            Next
            For Each ii In New Integer() {PC_HP_HEAD_COMP_TITLE_1, PC_HP_HEAD_COMP_TITLE_2, PC_HP_HEAD_COMP_TITLE_3}
                mlblName(ii).TextAlign = ContentAlignment.MiddleRight
            Next
            Me.Size = New Size(1012, 96)
            ' Starts blank, with all four data fields hidden.
            mcntHP_Init()
        End Sub

        ''' <summary>Clears every field.</summary>
        Public Sub mcntHP_Init()
            Dim ii As Integer
            For ii = 0 To PC_NAME_MAX
                mcntHP_NAME(ii) = ""
            Next
            mcntHP_Disp()
        End Sub

        ''' <summary>Shows mcntHP_NAME. A data field stays hidden while its text is empty.</summary>
        Public Sub mcntHP_Disp()
            Dim ii As Integer
            For ii = 0 To PC_NAME_MAX
                mlblName(ii).Text = mcntHP_NAME(ii)
                If mlblName(ii).BorderStyle = BorderStyle.Fixed3D Then
                    ' Concatenating "" turns a Nothing entry into an empty string, so an unset
                    ' slot hides its field instead of failing.
                    mlblName(ii).Visible = (mcntHP_NAME(ii) & "") <> ""
                End If
            Next
        End Sub

        Protected Overrides Sub OnLayout(ByVal e As LayoutEventArgs)
            MyBase.OnLayout(e)
            ' Layout can run while the constructor is still adding labels. The last label is
            ' created last, so this waits until every label exists.
            If mlblName(PC_NAME_MAX) Is Nothing Then Exit Sub
            Dim intW As Integer = Me.ClientSize.Width
            Dim intH As Integer = Me.ClientSize.Height
            ' This is the top of the bottom row: 66 at the default height of 96, and never under
            ' 40. The main title gets the space between y 20 and this row.
            Dim intRow As Integer = Math.Max(intH - 30, 40)
            mlblName(PC_HP_TITLE_SUB).SetBounds(8, 6, intW \ 3, 16)
            mlblName(PC_HP_VERSION).SetBounds(intW - intW \ 3 - 8, 6, intW \ 3, 16)
            mlblName(PC_HP_TITLE_MAIN).SetBounds(8, 20, intW - 16, Math.Max(intRow - 22, 20))
            '店舗 端末 担当者（コード・名前）の順に下段の右寄せで並べる
            Dim intX As Integer = Math.Max(intW - 716, 8)
            Dim ii As Integer
            ' Fields run left to right with 4-pixel gaps. Three titles of 90, three data fields of
            ' 70 and data 4 of 200 add up to 708 pixels, so starting at the width minus 716 the
            ' row ends 8 pixels from the right edge; at width 1012 it starts at 296. Below a width
            ' of 724 the row starts at 8 and runs past the edge.
            For Each ii In New Integer() {PC_HP_HEAD_COMP_TITLE_1, PC_HP_HEAD_COMP_DATA_1, PC_HP_HEAD_COMP_TITLE_2, PC_HP_HEAD_COMP_DATA_2, PC_HP_HEAD_COMP_TITLE_3, PC_HP_HEAD_COMP_DATA_3, PC_HP_HEAD_COMP_DATA_4}
                Dim intFW As Integer
                Select Case ii
                    Case PC_HP_HEAD_COMP_DATA_4 : intFW = 200
                    Case PC_HP_HEAD_COMP_DATA_1, PC_HP_HEAD_COMP_DATA_2, PC_HP_HEAD_COMP_DATA_3 : intFW = 70
                    Case Else : intFW = 90
                End Select
                ' At the default height the row sits at y 68 and, being 24 high, ends at 92.
                mlblName(ii).SetBounds(intX, intRow + 2, intFW, 24)
                intX = intX + intFW + 4
            Next
        End Sub

    End Class

End Namespace
