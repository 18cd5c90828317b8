Public Class MasterCheckTests
    <Fact>
    Public Sub Dump()
        Dim frm As ProductEntryForm = StartProgram()
        Try
            Dim sb As New Text.StringBuilder
            sb.AppendLine("max=" & gintMax_colam)
            For i As Integer = 0 To 111
                With gudt項目Data(i)
                    sb.AppendLine(i & vbTab & .strName & vbTab & .intFlag & vbTab & .intColam & vbTab & .intCheck & vbTab & .intNumeric & vbTab & .intZero & vbTab & .intByte & vbTab & .intSyohnAuto)
                End With
            Next
            IO.File.WriteAllText("/tmp/m4/items.txt", sb.ToString)
            IO.File.Copy(IniDir & "/H1280QFA_商品CSV取込.xml", "/tmp/m4/def.xml", True)
        Finally
            frm.Close()
        End Try
    End Sub
End Class
