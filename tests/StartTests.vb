Imports System.Text

''' <summary>The start, the settings file, the CSV dialogs and the log (clsCommDB through the program).</summary>
Public Class StartTests

    ''' <summary>A CSV of the given rows, each padded with empty columns to 70 columns.</summary>
    Friend Shared Function CsvFile(ParamArray rows As String()) As String
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), "h1280qfa_" & Guid.NewGuid().ToString("N") & ".csv")
        IO.File.WriteAllLines(path, rows.Select(Function(r) r & New String(","c, 70 - r.Split(","c).Length)))
        Return path
    End Function

    <Fact>
    Public Sub Start_ShowsHeaderAndKeysFromSettingsAndDatabase()
        Dim frm As ProductEntryForm = StartProgram()
        Try
            Assert.Equal("1", frm.CntHP.mcntHP_NAME(PC_HP_HEAD_COMP_DATA_1))
            Assert.Equal("1", frm.CntHP.mcntHP_NAME(PC_HP_HEAD_COMP_DATA_2))
            Assert.Equal("管理者", frm.CntHP.mcntHP_NAME(PC_HP_HEAD_COMP_DATA_4))
            Assert.Equal("終了", frm.CntFP.mcntFPstrB_NAME(PC_FP_F1))
            Assert.True(frm.CntFP.mcntFPintF_FUNC(PC_FP_F11))
        Finally
            frm.Close()
        End Try
    End Sub

End Class
