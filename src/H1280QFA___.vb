Imports System.Xml.Serialization
Imports System.Text

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmH1280QFA_変更
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each constant is a number for one screen action, and the note beside it names the action. No
    ''' constant here has the value 2, 4, 6, 7, 10 or 11, so those numbers have no named action in
    ''' this file.
    ''' </summary>
    Private Const C_F戻る = 1            '戻る
    Private Const C_F中止 = 3            '中止

    Private Const C_F初期化 = 5         '初期表示
    Private Const C_F読込 = 8          'xml読込
    Private Const C_F書出 = 9          'XMl書込

    ''' <summary>
    ''' Both flags are Public and start as False. Code outside the form can set them, and until it
    ''' does, every check on them sees False.
    ''' </summary>
    Public gblnRead_only As Boolean
    Public gblnSetFlag As Boolean
    ''' <summary>
    ''' Like Fkey, mstrdata has no bounds here and is Nothing until assigned. Reading its Length or
    ''' an element first throws NullReferenceException.
    ''' </summary>
    Dim mstrdata() As String

    Public hXml画面定義 As XmlData          'Xml画面定義データ
    ''' <summary>
    ''' Two file names are kept apart: one for the XML screen definition and one for the screen
    ''' definition. Both start as Nothing, not as an empty string.
    ''' </summary>
    Public mstrXml画面定義_File As String 'Xml画面定義ファイル名

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents MCheckBox06 As CheckBox
    Friend WithEvents TCheckBox06 As CheckBox
    Friend WithEvents MCheckBox05 As CheckBox
    Friend WithEvents TCheckBox05 As CheckBox
    Friend WithEvents MCheckBox16 As CheckBox
    Friend WithEvents TCheckBox16 As CheckBox
    Friend WithEvents MCheckBox15 As CheckBox
    Friend WithEvents TCheckBox15 As CheckBox
    Friend WithEvents MCheckBox14 As CheckBox
    Friend WithEvents TCheckBox14 As CheckBox
    Friend WithEvents MCheckBox13 As CheckBox
    Friend WithEvents TCheckBox13 As CheckBox
    Friend WithEvents MCheckBox12 As CheckBox
    Friend WithEvents TCheckBox12 As CheckBox
    Friend WithEvents MCheckBox11 As CheckBox
    Friend WithEvents TCheckBox11 As CheckBox
    Friend WithEvents MCheckBox10 As CheckBox
    Friend WithEvents TCheckBox10 As CheckBox
    Friend WithEvents MCheckBox09 As CheckBox
    Friend WithEvents TCheckBox09 As CheckBox
    Friend WithEvents MCheckBox20 As CheckBox
    Friend WithEvents TCheckBox20 As CheckBox
    Friend WithEvents MCheckBox19 As CheckBox
    Friend WithEvents TCheckBox19 As CheckBox
    Friend WithEvents MCheckBox18 As CheckBox
    Friend WithEvents TCheckBox18 As CheckBox
    Friend WithEvents MCheckBox17 As CheckBox
    Friend WithEvents TCheckBox17 As CheckBox
    Friend WithEvents MCheckBox40 As CheckBox
    Friend WithEvents TCheckBox40 As CheckBox
    Friend WithEvents MCheckBox39 As CheckBox
    Friend WithEvents TCheckBox39 As CheckBox
    Friend WithEvents MCheckBox38 As CheckBox
    Friend WithEvents TCheckBox38 As CheckBox
    Friend WithEvents MCheckBox37 As CheckBox
    Friend WithEvents TCheckBox37 As CheckBox
    Friend WithEvents MCheckBox36 As CheckBox
    Friend WithEvents TCheckBox36 As CheckBox
    Friend WithEvents MCheckBox35 As CheckBox
    Friend WithEvents TCheckBox35 As CheckBox
    Friend WithEvents MCheckBox34 As CheckBox
    Friend WithEvents TCheckBox34 As CheckBox
    Friend WithEvents MCheckBox33 As CheckBox
    Friend WithEvents TCheckBox33 As CheckBox
    Friend WithEvents MCheckBox32 As CheckBox
    Friend WithEvents TCheckBox32 As CheckBox
    Friend WithEvents MCheckBox31 As CheckBox
    Friend WithEvents TCheckBox31 As CheckBox
    Friend WithEvents MCheckBox30 As CheckBox
    Friend WithEvents TCheckBox30 As CheckBox
    Friend WithEvents MCheckBox29 As CheckBox
    Friend WithEvents TCheckBox29 As CheckBox
    ''' <summary>
    ''' The first box of row 28 is named CheckBox28, not MCheckBox28, so code that finds a row's
    ''' boxes by a name prefix has to treat this row on its own.
    ''' </summary>
    Friend WithEvents CheckBox28 As CheckBox
    Friend WithEvents TCheckBox28 As CheckBox
    Friend WithEvents MCheckBox27 As CheckBox
    Friend WithEvents TCheckBox27 As CheckBox
    Friend WithEvents MCheckBox26 As CheckBox
    Friend WithEvents TCheckBox26 As CheckBox
    Friend WithEvents MCheckBox25 As CheckBox
    Friend WithEvents TCheckBox25 As CheckBox
    Friend WithEvents MCheckBox24 As CheckBox
    Friend WithEvents TCheckBox24 As CheckBox
    Friend WithEvents MCheckBox23 As CheckBox
    Friend WithEvents TCheckBox23 As CheckBox
    Friend WithEvents MCheckBox22 As CheckBox
    Friend WithEvents TCheckBox22 As CheckBox
    Friend WithEvents MCheckBox60 As CheckBox
    Friend WithEvents TCheckBox60 As CheckBox
    Friend WithEvents MCheckBox59 As CheckBox
    Friend WithEvents TCheckBox59 As CheckBox
    Friend WithEvents MCheckBox58 As CheckBox
    Friend WithEvents TCheckBox58 As CheckBox
    Friend WithEvents MCheckBox57 As CheckBox
    Friend WithEvents TCheckBox57 As CheckBox
    Friend WithEvents MCheckBox56 As CheckBox
    Friend WithEvents TCheckBox56 As CheckBox
    Friend WithEvents MCheckBox55 As CheckBox
    Friend WithEvents TCheckBox55 As CheckBox
    Friend WithEvents MCheckBox54 As CheckBox
    Friend WithEvents TCheckBox54 As CheckBox
    Friend WithEvents MCheckBox53 As CheckBox
    Friend WithEvents TCheckBox53 As CheckBox
    Friend WithEvents MCheckBox52 As CheckBox
    Friend WithEvents TCheckBox52 As CheckBox
    Friend WithEvents MCheckBox51 As CheckBox
    Friend WithEvents TCheckBox51 As CheckBox
    Friend WithEvents MCheckBox50 As CheckBox
    Friend WithEvents TCheckBox50 As CheckBox
    Friend WithEvents MCheckBox49 As CheckBox
    Friend WithEvents TCheckBox49 As CheckBox
    Friend WithEvents MCheckBox48 As CheckBox
    Friend WithEvents TCheckBox48 As CheckBox
    Friend WithEvents MCheckBox47 As CheckBox
    Friend WithEvents TCheckBox47 As CheckBox
    Friend WithEvents MCheckBox46 As CheckBox
    Friend WithEvents TCheckBox46 As CheckBox
    Friend WithEvents MCheckBox45 As CheckBox
    Friend WithEvents TCheckBox45 As CheckBox
    Friend WithEvents MCheckBox44 As CheckBox
    Friend WithEvents TCheckBox44 As CheckBox
    Friend WithEvents MCheckBox43 As CheckBox
    Friend WithEvents TCheckBox43 As CheckBox
    Friend WithEvents MCheckBox42 As CheckBox
    Friend WithEvents TCheckBox42 As CheckBox
    Friend WithEvents MCheckBox80 As CheckBox
    Friend WithEvents TCheckBox80 As CheckBox
    Friend WithEvents MCheckBox79 As CheckBox
    Friend WithEvents TCheckBox79 As CheckBox

End Class
