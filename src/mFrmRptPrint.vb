' Shows, prints or exports the RptH1280QFA_Out report, chosen on Load by gintPrintType. Value 1
' starts an STA background thread whose only work is to Invoke report creation back onto the
' viewer's thread, so the form stays in preview. Value 2 prints at once, either to the configured
' printer when it is installed or through the print dialog, and then closes. Value 3 exports to
' PDF and closes. Every path first fetches a document sequence number and logs it with the title
' and operator. In preview, toolbar buttons and the F1/F9 keys close the form or open a page-range
' print dialog.
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports GrapeCity.ActiveReports
Imports GrapeCity.Viewer.Common
Imports GrapeCity.ActiveReports.Viewer.Win


Public Class mFrmRptPrint

    Inherits System.Windows.Forms.Form


    Private Const mstrPGMID As String = "mFrmRptPrint"
    Private WithEvents btn1 As New ToolStripButton("F1 終了")

    Private WithEvents btn2 As New ToolStripButton("F9 印刷")

    ''' <summary>
    ''' Runs on every invalidation, so size, start position and viewer zoom are reapplied from
    ''' gobj画面 each time the form is repainted, after sub画面Check has processed the resolution taken
    ''' from the XML settings.
    ''' </summary>
    Private Sub mFrmRptPrint_Invalidated(ByVal sender As Object, ByVal e As System.Windows.Forms.InvalidateEventArgs) Handles Me.Invalidated
        With gobj画面
            .Pint画面解像度 = gobjCommDB.Xml初期設定.Xml画面解像度
            .sub画面Check()
            '   スタートポジション
            Select Case .PintStartPosition
                Case 0 'モニターのセンター
                    StartPosition = FormStartPosition.CenterScreen
                Case 1 '画面の左上隅
                    StartPosition = FormStartPosition.Manual
                    Location = New Point(0, 0)
            End Select
            Size = New Size(.PintFrmWidth, .PintFrmHeight)


            Me.Viewer1.Height = .PintVewHeight
            Me.Viewer1.Width = .PintVewWidth
            Me.Viewer1.ReportViewer.Zoom = gobj画面.PdecZoom

        End With
    End Sub

    Private Sub mFrmRptPrint_get_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The date and sequence calls run before the branch, so all three log lines report the
        ' same document sequence number fetched here.
        gobjCommDB.pfcGetSysdate()                                               'システム日時取得 処理日、時取得
        gobjCommDB.pfcGetRrinrSEQ_999()
        Select Case gintPrintType
            Case 1
                ' Load returns as soon as the thread starts, so the preview log line is written
                ' before the report has finished running.
                Dim thdPreview As New Threading.Thread(AddressOf Thread1)

                thdPreview.IsBackground = True
                thdPreview.SetApartmentState(Threading.ApartmentState.STA)
                thdPreview.Start()
                gobjCommDB.psbログ出力("mFrmRptPrint," & Replace(Replace(gHeaderTitle, "　", ""), " ", "") & "プレビュー ,文書管理連番 :" & Format(gobjCommDB.mintPrintSEQ_999, "00000000") & ",担当者 : " & Format(glngIni担当者, "####0"))

            Case 2
                Dim rpt As New RptH1280QFA_Out
                Dim blnReport As Boolean = False
                Me.Viewer1.Document = rpt.Document

                ' An empty branch leaves the configured printer in place; a non-blank
                ' gstrPrinterNm replaces the global gstrIniプリンター.
                If Trim(gstrPrinterNm) = "" Then

                Else
                    gstrIniプリンター = gstrPrinterNm
                End If

                ' The first argument of Print asks for the print dialog, so with no fixed printer
                ' the user picks one.
                If gstrIniプリンター = "" Or gstrIniプリンター = "NON" Then
                    rpt.Run(False)
                    rpt.Document.Print(True, True, False)
                Else
                    Dim PrinterName As String
                    ' The name must match an installed printer exactly; when none matches,
                    ' blnReport stays False and the dialog path below runs instead.
                    For Each PrinterName In PrinterSettings.InstalledPrinters()
                        If PrinterName = gstrIniプリンター Then
                            rpt.Document.Printer.PrinterName = gstrIniプリンター
                            rpt.Run(False)
                            rpt.Document.Print(False, False, False)
                            blnReport = True
                            Exit For
                        End If
                    Next
                    If blnReport = False Then
                        rpt.Run(False)
                        rpt.Document.Print(True, True, False)
                    End If
                End If
                ' Close is requested from inside Load, and the log line after it still runs before
                ' the handler returns.
                Me.Close()

                gobjCommDB.psbログ出力("mFrmRptPrint," & Replace(Replace(gHeaderTitle, "　", ""), " ", "") & "即印字 ,文書管理連番 :" & Format(gobjCommDB.mintPrintSEQ_999, "00000000") & ",担当者 : " & Format(glngIni担当者, "####0"))

            Case 3
                    Dim rpt As New RptH1280QFA_Out

                    Me.Viewer1.Document = rpt.Document
                    rpt.Run()

                    ' The PDF goes to the path held in gobjCommDB.mstrCSV_Write_File_Name, so
                    ' callers must set it before choosing type 3.
                    Me.PdfExport1.Export(rpt.Document, gobjCommDB.mstrCSV_Write_File_Name)
                    Me.Close()
                    gobjCommDB.psbログ出力("mFrmRptPrint," & Replace(Replace(gHeaderTitle, "　", ""), " ", "") & "ＰＤＦ ,文書管理連番 :" & Format(gobjCommDB.mintPrintSEQ_999, "00000000") & ",担当者 : " & Format(glngIni担当者, "####0"))

        End Select
    End Sub

    ''' <summary>
    ''' Runs on the background thread but only marshals subCreateRun onto the viewer's thread, where
    ''' the report is built and bound.
    ''' </summary>
    Private Sub Thread1()
        Viewer1.Invoke(New CreatereportDelegate(AddressOf subCreateRun))
    End Sub

    Private Sub subCreateRun()
        Dim rpt As New RptH1280QFA_Out
        Me.Viewer1.Document = rpt.Document

        ' A gintIniTotalPage of 1 passes True to Run; any other value uses the default Run().
        If gintIniTotalPage = 1 Then
            rpt.Run(True)
        Else
            rpt.Run()
        End If

    End Sub

    Delegate Sub CreatereportDelegate()

    '------------------------------------------------------------------
    'メニューコントロールの作成
    '作成：2014.03.23
    '関数区分：サブルーチン
    '機能：メニューコントロール及びツールバーの画像項目の設定
    '------------------------------------------------------------------
    Private Sub rptmFrmRptPrint_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' The toolbar buttons are added once the form is shown, print first and then exit, after
        ' the viewer's own toolbar items.
        With Me
            Me.StartPosition = FormStartPosition.CenterScreen
            .MaximizeBox = False
            .MinimizeBox = False

            .FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D

            'フォームを前面に
            .BringToFront()

            Dim ts As ToolStrip = Me.Viewer1.Toolbar.ToolStrip

            ts.Items.Add(btn2)
            ts.Items.Add(btn1)

        End With
    End Sub

    '----------------------------------------------------------------------------------------------------------
    'Viewer1のKeyDownイベント
    'イベントが発生
    '終了ボタンを追加
    '----------------------------------------------------------------------------------------------------------
    Private Sub Viewer1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Viewer1.KeyDown
        ' These keys work only while the viewer has focus, and they do the same as the two toolbar
        ' buttons.
        If e.KeyCode = Keys.F1 Then
            Me.Close()
        ElseIf e.KeyCode = Keys.F9 Then
            subPRINT_Go()
        End If
    End Sub

    Private Sub btn2_Click(sender As Object, e As EventArgs) Handles btn2.Click
        subPRINT_Go()
    End Sub

    Private Sub btn1_Click(sender As Object, e As EventArgs) Handles btn1.Click
        Me.Close()
    End Sub

    '----------------------------------------------------------------------------------------------------------
    'イベント処理概要：ツールバー・印刷処理Click時のイベント処理
    '作成：2014.03.23
    '機能：印刷処理のサブルーチン
    '         印刷ダイアログ表示 印刷処理
    '----------------------------------------------------------------------------------------------------------
    Private Sub subPRINT_Go()
        ' Builds a print dialog over the viewer document's printer. For more than one page it
        ' presets the range to all pages, for example 1 to 3 for a three-page report. On OK it
        ' prints and closes the form; on Cancel the form stays open.
        Me.Refresh()

        'ダイアログ作成
        Dim PrintDialog As System.Windows.Forms.PrintDialog = New System.Windows.Forms.PrintDialog()
        'レポートオブジェクトにドキュメントを設定
        PrintDialog.Document = Me.Viewer1.Document.Printer
        PrintDialog.AllowPrintToFile = False

        'レポートが複数ページの場合
        If Me.Viewer1.Document.Pages.Count > 1 Then
            'ページ指定可能
            PrintDialog.AllowSomePages = True
            'ページ指定
            PrintDialog.PrinterSettings.PrintRange = PrintRange.SomePages
            PrintDialog.PrinterSettings.FromPage = 1
            PrintDialog.PrinterSettings.ToPage = Me.Viewer1.Document.Pages.Count
        End If

        ' プリントダイアログを表示
        If PrintDialog.ShowDialog() = DialogResult.OK Then
            Me.Cursor = Cursors.WaitCursor
            Me.Refresh()
            'OKなら印刷開始
            PrintExtension.Print(Me.Viewer1.Document, False, False, False)

            Me.Cursor = Cursors.Default
            PrintDialog = Nothing
            Me.Close()
        End If
        PrintDialog = Nothing

    End Sub

    ''' <summary>
    ''' Closes the form; its signature matches a PrintEventHandler so it can be attached to a
    ''' print-completed event.
    ''' </summary>
    Private Sub onEndPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs)
        Me.Close()
    End Sub
End Class
