' Designer-side part of a Windows Forms data-entry form: it frees the designer's component
' container on disposal, declares the labels and group box the form shows, and holds form-wide
' state for other code to use. That state is an Oracle connection and command, an XmlData object
' with an XmlSerializer for that type, a relative path to an XML screen-definition file, Shift_JIS
' encoding, function-key and status flags and counters. The constructor only calls
' InitializeComponent.
Option Strict Off
Option Explicit On
Imports System.Text

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ProductEntryForm
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Release the container only on an explicit Dispose (disposing True), and only when the
        ' designer created one.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base class always runs its own cleanup, whatever branch was taken above.
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets any Handles clauses on these controls attach automatically when a control is
    ''' assigned to its field.
    ''' </summary>
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblTenpo As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl種別 As System.Windows.Forms.Label
    Friend WithEvents lblヘッド As System.Windows.Forms.Label
    Friend WithEvents lblRead_Co As System.Windows.Forms.Label
    Friend WithEvents lblOK_Co As System.Windows.Forms.Label
    Friend WithEvents lblNG_Co As System.Windows.Forms.Label
    Friend WithEvents lblSyori_Co As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblHinbanCo As System.Windows.Forms.Label
    Friend WithEvents lblHinban As System.Windows.Forms.Label
    Friend WithEvents lblLastSiireCo As System.Windows.Forms.Label
    Friend WithEvents lblLastSiire As System.Windows.Forms.Label

    '-----------------------------------------
    '　宣言部
    '-----------------------------------------
    '-----------------------------------------
    '　共通宣言
    '-----------------------------------------
    '処理制御ﾌﾗｸﾞ＆変数

    Dim mblnDBOpen As Boolean

    '共通ルーチンｸﾗｽの宣言
    Public mcnnMate As New Oracle.DataAccess.Client.OracleConnection
    ''' <summary>
    ''' Both are created with the form and are Public, so other code can share this one connection
    ''' and command.
    ''' </summary>
    Public mcmdMate As New Oracle.DataAccess.Client.OracleCommand

    'XML
    Public mXml画面定義 As New XmlData
    '画面定義xmlデータｽﾄｱ

    'ﾌｧﾝｸｼｮﾝｷｰ
    Dim Fkey(24) As Boolean

    ''' <summary>
    ''' Status flags start False, the Boolean default, until other code sets them.
    ''' </summary>
    Dim mblnChk_Cancel As Boolean

    Dim mblnERR_On As Boolean
    Dim mblnFButton_On As Boolean

    ''' <summary>
    ''' Both start as new, empty instances rather than Nothing, so they can be read before a real
    ''' control or label is assigned.
    ''' </summary>
    Dim mconCONTROL As Control = New Control
    Dim mlbl処理区分 As Label = New Label

    '置き換え文字
    Dim mintBumon As Integer

    'ファイル名
    '/*   コントロール定義xmlファイル                                            */
    Public mstr画面定義_File As String = "\INI\H1280QFA_商品CSV取込.xml"
    '/*   コントロール定義xmlファイル                                            */
    Public mstrXml画面定義_File As String
    '　漢字コード
    Public Shift_JIS As Encoding = Encoding.GetEncoding("Shift_JIS")
    'XMLシリアライザンドデシリアライザーの定義(定義の変更をした場合に書き直す)
    Public serializer As System.Xml.Serialization.XmlSerializer = New System.Xml.Serialization.XmlSerializer(GetType(XmlData))

    Dim mintHasu As Integer

    ''' <summary>
    ''' InitializeComponent must run before the declared controls are used.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
