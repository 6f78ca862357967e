''' <summary>
''' Checks that RES.GetResourceString reads the five resource tables correctly: it returns Chinese
''' when no language ID is given, English for ID 8345988, and an error marker for unknown keys. Each
''' test creates its own RES, so no state carries between tests.
''' </summary>
Public Class RESTests

    <Theory>
    <InlineData(KAResourceType.RES_Filter, "AC", "AC值", "AC Value")>
    <InlineData(KAResourceType.RES_Formula, "value", "值", "Value")>
    <InlineData(KAResourceType.RES_Interface, "balance", "余额", "Balance")>
    <InlineData(KAResourceType.RES_List, "matrix5", "旋转矩阵：保5", "Wheel: guarantee 5")>
    <InlineData(KAResourceType.RES_Msg, "confirmdelete", "确定删除所选项目吗？", "Delete the selected item?")>
    Public Sub KnownKeyReturnsChineseByDefaultAndEnglishFor8345988(resType As KAResourceType, key As String, chinese As String, english As String)
        Dim r As New RES()
        Assert.Equal(chinese, r.GetResourceString(resType, key))
        Assert.Equal(english, r.GetResourceString(resType, key, 8345988))
    End Sub

    <Fact>
    Public Sub UnknownKeyReturnsError()
        ' A missing key returns the literal "##ERROR##" instead of throwing.
        Assert.Equal("##ERROR##", New RES().GetResourceString(KAResourceType.RES_Filter, "no_such_key"))
    End Sub

    <Fact>
    Public Sub CaretBecomesLineBreak()
        Assert.Equal("文件已存在。" & vbCrLf & "要覆盖吗？", New RES().GetResourceString(KAResourceType.RES_Msg, "overwritefile"))
    End Sub

    ' Every key that the strongly typed class names resolves through RES, in both languages.
    <Theory>
    <InlineData(KAResourceType.RES_Filter, "s_factor_cn")>
    <InlineData(KAResourceType.RES_Formula, "s_Formula_cn")>
    <InlineData(KAResourceType.RES_Interface, "s_Interface_cn")>
    <InlineData(KAResourceType.RES_List, "s_list_cn")>
    <InlineData(KAResourceType.RES_Msg, "s_Msg_cn")>
    Public Sub EveryKeyOfTheTableResolves(resType As KAResourceType, className As String)
        Dim r As New RES()
        ' Passing True makes a missing class fail the test right away instead of returning
        ' Nothing.
        Dim cls As Type = GetType(RES).Assembly.GetType("KaRes.My.Resources." & className, True)
        ' The table's keys are its non-public shared String properties, which skips non-string
        ' members such as the resource manager.
        Dim keys = cls.GetProperties(BindingFlags.Static Or BindingFlags.NonPublic).Where(Function(p) p.PropertyType Is GetType(String)).ToList()
        ' Stops the loop from passing with no keys at all.
        Assert.NotEmpty(keys)
        For Each p In keys
            Dim cn As String = r.GetResourceString(resType, p.Name)
            ' Passing p.Name as the message shows which key failed.
            Assert.False(cn = "##ERROR##" OrElse cn.StartsWith("**error**") OrElse cn = "", p.Name)
            ' The English lookup only has to be non-empty.
            Assert.NotEqual("", r.GetResourceString(resType, p.Name, 8345988))
        Next
    End Sub

End Class
