Imports System.Data
Imports System.IO
Imports Xunit

Public Class DataSetTests

    <Fact>
    Public Sub RowsSurviveAnXmlWriteAndRead()
        Dim data As New Global.UpdateSysInfo.Telberio_ActDataSet()
        ' Setfield3Null clears the last value passed to the new row, so the round trip also checks
        ' that a null column comes back null.
        data.系統資料表.Add系統資料表Row(2, "Renewal", "z:\Renewal.mdb", "a", "b").Setfield3Null()
        Dim xml As New StringWriter()
        data.WriteXml(xml, XmlWriteMode.WriteSchema)

        Dim copy As New Global.UpdateSysInfo.Telberio_ActDataSet()
        copy.ReadXml(New StringReader(xml.ToString()))
        Dim row = copy.系統資料表(0)
        Assert.Equal(1, copy.系統資料表.Count)
        Assert.Equal(CShort(2), row.order)
        Assert.Equal("Renewal", row.title)
        Assert.Equal("z:\Renewal.mdb", row.field1)
        Assert.Equal("a", row.field2)
        Assert.True(row.Isfield3Null())
    End Sub

    <Fact>
    Public Sub RowsRefuseNullReadsAndOverlongTitles()
        Dim table = New Global.UpdateSysInfo.Telberio_ActDataSet().系統資料表
        Dim row = table.Add系統資料表Row(1, "Renewal", Nothing, Nothing, Nothing)
        ' Reading a null column through its typed property throws rather than returning Nothing,
        ' so callers must test Isfield1Null first.
        Assert.Throws(Of StrongTypingException)(Function() row.field1)
        ' Assigning a 13-character title is rejected, and the check below shows that the rejected
        ' assignment leaves the earlier title in place.
        Assert.Throws(Of ArgumentException)(Sub() row.title = New String("x"c, 13))
        Assert.Equal("Renewal", row.title)
    End Sub
End Class
