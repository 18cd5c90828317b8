' Declares the state of a Windows Forms form: integer command codes, two public flags, a string
' array, an XmlData screen definition with its file name, and a grid of check boxes declared
' WithEvents. Every field here starts at its default (False or Nothing), so code that reads the
' XML data, the file name or the array must run after code that assigns them. The check boxes come
' in M and T pairs keyed by a two-digit number.
Imports System.Xml.Serialization
Imports System.Text

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmH1280QFA_変更
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The five codes are distinct integers, and 2, 4, 6 and 7 are not assigned among them, so
    ''' comparing a value against these constants picks at most one command.
    ''' </summary>
    Private Const C_F戻る = 1            '戻る
    Private Const C_F中止 = 3            '中止

    ''' <summary>
    ''' Reading and writing the XML definition use codes 8 and 9, and initial display uses 5, kept
    ''' apart from the back and cancel codes above.
    ''' </summary>
    Private Const C_F初期化 = 5         '初期表示
    Private Const C_F読込 = 8          'xml読込
    Private Const C_F書出 = 9          'XMl書込

    ''' <summary>
    ''' Both flags start False until some code sets them; being Public, code outside this class can
    ''' read or change them.
    ''' </summary>
    Public gblnRead_only As Boolean
    Public gblnSetFlag As Boolean
    ''' <summary>
    ''' A class-level Dim is Private, and the array stays Nothing until it is sized or assigned, so
    ''' taking its bounds or an element before that throws.
    ''' </summary>
    Dim mstrdata() As String

    ''' <summary>
    ''' Starts as Nothing; it and the file name below are separate fields, so setting one does not
    ''' fill in the other.
    ''' </summary>
    Public hXml画面定義 As XmlData          'Xml画面定義データ
    Public mstrXml画面定義_File As String 'Xml画面定義ファイル名

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each number has one M box and one T box; the numbers run 05–06, 09–20, 22–40, 42–60 and
    ''' 79–80, so a loop from 1 to 80 would meet names with no field.
    ''' </summary>
    Friend WithEvents ChkM06 As CheckBox
    Friend WithEvents ChkT06 As CheckBox
    Friend WithEvents ChkM05 As CheckBox
    Friend WithEvents ChkT05 As CheckBox
    Friend WithEvents ChkM16 As CheckBox
    Friend WithEvents ChkT16 As CheckBox
    Friend WithEvents ChkM15 As CheckBox
    Friend WithEvents ChkT15 As CheckBox
    Friend WithEvents ChkM14 As CheckBox
    Friend WithEvents ChkT14 As CheckBox
    Friend WithEvents ChkM13 As CheckBox
    Friend WithEvents ChkT13 As CheckBox
    Friend WithEvents ChkM12 As CheckBox
    Friend WithEvents ChkT12 As CheckBox
    Friend WithEvents ChkM11 As CheckBox
    Friend WithEvents ChkT11 As CheckBox
    Friend WithEvents ChkM10 As CheckBox
    Friend WithEvents ChkT10 As CheckBox
    Friend WithEvents ChkM09 As CheckBox
    Friend WithEvents ChkT09 As CheckBox
    Friend WithEvents ChkM20 As CheckBox
    Friend WithEvents ChkT20 As CheckBox
    Friend WithEvents ChkM19 As CheckBox
    Friend WithEvents ChkT19 As CheckBox
    Friend WithEvents ChkM18 As CheckBox
    Friend WithEvents ChkT18 As CheckBox
    Friend WithEvents ChkM17 As CheckBox
    Friend WithEvents ChkT17 As CheckBox
    ''' <summary>
    ''' Within this block the pairs are declared from 40 down to 29, so declaration order is not
    ''' number order.
    ''' </summary>
    Friend WithEvents ChkM40 As CheckBox
    Friend WithEvents ChkT40 As CheckBox
    Friend WithEvents ChkM39 As CheckBox
    Friend WithEvents ChkT39 As CheckBox
    Friend WithEvents ChkM38 As CheckBox
    Friend WithEvents ChkT38 As CheckBox
    Friend WithEvents ChkM37 As CheckBox
    Friend WithEvents ChkT37 As CheckBox
    Friend WithEvents ChkM36 As CheckBox
    Friend WithEvents ChkT36 As CheckBox
    Friend WithEvents ChkM35 As CheckBox
    Friend WithEvents ChkT35 As CheckBox
    Friend WithEvents ChkM34 As CheckBox
    Friend WithEvents ChkT34 As CheckBox
    Friend WithEvents ChkM33 As CheckBox
    Friend WithEvents ChkT33 As CheckBox
    Friend WithEvents ChkM32 As CheckBox
    Friend WithEvents ChkT32 As CheckBox
    Friend WithEvents ChkM31 As CheckBox
    Friend WithEvents ChkT31 As CheckBox
    Friend WithEvents ChkM30 As CheckBox
    Friend WithEvents ChkT30 As CheckBox
    Friend WithEvents ChkM29 As CheckBox
    Friend WithEvents ChkT29 As CheckBox
    ''' <summary>
    ''' The first box of row 28 is named CheckBox28, not ChkM28, so code that finds a row's
    ''' boxes by a name prefix has to treat this row on its own.
    ''' </summary>
    Friend WithEvents CheckBox28 As CheckBox
    Friend WithEvents ChkT28 As CheckBox
    Friend WithEvents ChkM27 As CheckBox
    Friend WithEvents ChkT27 As CheckBox
    Friend WithEvents ChkM26 As CheckBox
    Friend WithEvents ChkT26 As CheckBox
    Friend WithEvents ChkM25 As CheckBox
    Friend WithEvents ChkT25 As CheckBox
    Friend WithEvents ChkM24 As CheckBox
    Friend WithEvents ChkT24 As CheckBox
    Friend WithEvents ChkM23 As CheckBox
    Friend WithEvents ChkT23 As CheckBox
    Friend WithEvents ChkM22 As CheckBox
    Friend WithEvents ChkT22 As CheckBox
    ''' <summary>
    ''' This block likewise runs downward, from 60 to 42.
    ''' </summary>
    Friend WithEvents ChkM60 As CheckBox
    Friend WithEvents ChkT60 As CheckBox
    Friend WithEvents ChkM59 As CheckBox
    Friend WithEvents ChkT59 As CheckBox
    Friend WithEvents ChkM58 As CheckBox
    Friend WithEvents ChkT58 As CheckBox
    Friend WithEvents ChkM57 As CheckBox
    Friend WithEvents ChkT57 As CheckBox
    Friend WithEvents ChkM56 As CheckBox
    Friend WithEvents ChkT56 As CheckBox
    Friend WithEvents ChkM55 As CheckBox
    Friend WithEvents ChkT55 As CheckBox
    Friend WithEvents ChkM54 As CheckBox
    Friend WithEvents ChkT54 As CheckBox
    Friend WithEvents ChkM53 As CheckBox
    Friend WithEvents ChkT53 As CheckBox
    Friend WithEvents ChkM52 As CheckBox
    Friend WithEvents ChkT52 As CheckBox
    Friend WithEvents ChkM51 As CheckBox
    Friend WithEvents ChkT51 As CheckBox
    Friend WithEvents ChkM50 As CheckBox
    Friend WithEvents ChkT50 As CheckBox
    Friend WithEvents ChkM49 As CheckBox
    Friend WithEvents ChkT49 As CheckBox
    Friend WithEvents ChkM48 As CheckBox
    Friend WithEvents ChkT48 As CheckBox
    Friend WithEvents ChkM47 As CheckBox
    Friend WithEvents ChkT47 As CheckBox
    Friend WithEvents ChkM46 As CheckBox
    Friend WithEvents ChkT46 As CheckBox
    Friend WithEvents ChkM45 As CheckBox
    Friend WithEvents ChkT45 As CheckBox
    Friend WithEvents ChkM44 As CheckBox
    Friend WithEvents ChkT44 As CheckBox
    Friend WithEvents ChkM43 As CheckBox
    Friend WithEvents ChkT43 As CheckBox
    Friend WithEvents ChkM42 As CheckBox
    Friend WithEvents ChkT42 As CheckBox
    ''' <summary>
    ''' Only 79 and 80 are declared above 60; numbers 61 to 78 have no boxes here.
    ''' </summary>
    Friend WithEvents ChkM80 As CheckBox
    Friend WithEvents ChkT80 As CheckBox
    Friend WithEvents ChkM79 As CheckBox
    Friend WithEvents ChkT79 As CheckBox

End Class
