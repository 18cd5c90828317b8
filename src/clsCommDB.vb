Imports Oracle.DataAccess.Client

Namespace Global.clsCommDB
    Public Class mclsCommDB
        Public Xml初期設定 As New XmlSetting
        Public gintSYS_TYPE As Integer
        Public mcnnMate As New OracleConnection
        Public mintCSV_Read_Status As Integer
        Public mintCSV_Write_Status As Integer
        Public mintPrintSEQ_999 As Integer
        Public mintSYSDATE As Integer
        Public mintSYSDATE_Time As Integer
        Public mstrCSV_Raed_File_DateTime As Date
        Public mstrCSV_Raed_Name As String
        Public mstrCSV_Read_File_Name As String
        Public mstrCSV_Read_Path As String
        Public mstrCSV_Read_Title As String
        Public mstrCSV_Write_File_Name As String
        Public mstrCSV_Write_Filter As String
        Public mstrCSV_Write_Filter_Chk As String
        Public mstrCSV_Write_Name As String
        Public mstrCSV_Write_Path As String
        Public mstrCSV_Write_Title As String
        Public mstrMsg_1 As String
        Public mstrPATH As String
        Public mbln起動終了No_Log As Boolean

        Public Class XmlSetting
            Public XmlCSV_READ_Last As String
            Public XmlCSV_READ_PATH As String
            Public XmlCSV_READ_PATHLast As String
            Public XmlCSV_WRITE_Last As String
            Public XmlCSV_WRITE_PATH As String
            Public XmlCSV_WRITE_PATHLast As String
            Public XmlEXCEL_PATH As String
            Public XmlLOG As String
            Public XmlLOG_PATH As String
            Public XmlPDF_PATH As String
            Public XmlPrintNo As String
            Public XmlSuperPassWord As String
            Public XmlTotalPage As String
            Public Xmlオラクル As String
            Public Xmlプリンター As String
            Public XmlメンテMode As String
            Public Xml下代表示 As String
            Public Xml会社 As String
            Public Xml処理店舗 As String
            Public Xml名称 As String
            Public Xml実行チェック As String
            Public Xml店舗 As String
            Public Xml担当Level As String
            Public Xml担当者 As String
            Public Xml最終仕入Set As String
            Public Xml検索 As String
            Public Xml画面解像度 As String
            Public Xml端末 As String
            Public Xml端末Level As String
            Public Xml端末名称 As String
            Public Xml複数起動 As String
            Public Xml週開始曜日 As String
        End Class

        Public Function FncGET_MSG(ByVal intFrom As Integer, ByVal intTo As Integer) As Boolean
        End Function
        Public Sub pfcCSV_READ_Main()
        End Sub
        Public Function pfcCSV_Write_Item(ByVal strPGMID As String, ByVal blnAppend As Boolean, ByVal strData As String) As Boolean
        End Function
        Public Sub pfcCSV_Write_Main()
        End Sub
        Public Function pfcDBOpen() As Boolean
        End Function
        Public Sub pfcGetRrinrSEQ_999()
        End Sub
        Public Sub pfcGetSysdate()
        End Sub
        Public Function pfc共通開始() As Boolean
        End Function
        Public Sub psbログ出力(ByVal strLog As String)
        End Sub
        Public Sub psbログ出力ERR(ByVal strPGMID As String, ByVal strSQL As String, ByVal objEx As Exception)
        End Sub
        Public Sub psb共通終了()
        End Sub
    End Class
End Namespace
