' Builds the form through InitializeComponent and frees its components on disposal, while holding
' an XML file path, a Shift_JIS encoding and an XmlData serializer for the rest of the class.
Option Explicit On

Imports System.Xml
Imports System.Xml.Serialization
Imports System.Text
Imports GrapeCity.ActiveReports.Viewer
Imports GrapeCity.ActiveReports.Export

Partial Public Class FrmH1280QFA_変更
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。

    Public mstr画面定義_File As String = "\INI\H1280QFA_商品CSV取込.xml"
    Public Shift_JIS As Encoding = Encoding.GetEncoding("Shift_JIS")
    ''' <summary>
    ''' The serializer's root type is fixed as XmlData.
    ''' </summary>
    Public serializer As XmlSerializer = New XmlSerializer(GetType(XmlData))

    ''' <summary>
    ''' In VB the declared bound is the upper index, so this array holds 25 flags, indexed 0 to 24.
    ''' </summary>
    Private Fkey(24) As Boolean

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Because this is in Finally, base disposal still runs even if components.Dispose
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
