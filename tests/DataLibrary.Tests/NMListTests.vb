''' <summary>
''' Checks the NotoriousMonsters typed table with one fully filled row and one holding only Name. It
''' reads them back by position, both in memory and after a WriteXml and ReadXml round trip, where
''' unset columns stay null.
''' </summary>
Public Class NMListTests

    <Fact>
    Public Sub NotoriousMonstersRowsReadBackTypedAndSurviveXml()
        Dim list As New NMList()
        list.NotoriousMonsters.AddNotoriousMonstersRow("Lizard King", "10-12", "Grasslands", "Lizard")
        Dim unknown As NMList.NotoriousMonstersRow = list.NotoriousMonsters.NewNotoriousMonstersRow()
        unknown.Name = "Old Boar"
        list.NotoriousMonsters.AddNotoriousMonstersRow(unknown)

        Assert.Equal("Grasslands", list.NotoriousMonsters(0).Zone)
        Assert.Equal("Lizard", list.NotoriousMonsters(0).Family)
        Assert.True(unknown.IsLevelRangeNull())
        Assert.False(unknown.IsNameNull())

        Dim xml As New MemoryStream()
        list.WriteXml(xml)
        xml.Position = 0
        Dim copy As New NMList()
        copy.ReadXml(xml)
        Assert.Equal(2, copy.NotoriousMonsters.Count)
        Assert.Equal("10-12", copy.NotoriousMonsters(0).LevelRange)
        Assert.Equal("Old Boar", copy.NotoriousMonsters(1).Name)
        ' Family was never set on the second row, so it is absent from the XML and reads back
        ' null.
        Assert.True(copy.NotoriousMonsters(1).IsFamilyNull())
    End Sub

End Class
