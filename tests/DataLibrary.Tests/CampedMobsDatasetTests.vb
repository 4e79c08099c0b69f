''' <summary>
''' Checks the CampedMobs typed table in memory. A row given all six values reads back typed, with
''' ID as Short and Zone as Byte, while a row given only ServerID and Name keeps the rest null. Both
''' rows then survive a WriteXml and ReadXml round trip into a new dataset.
''' </summary>
Public Class CampedMobsDatasetTests

    <Fact>
    Public Sub CampedMobsRowsReadBackTypedAndSurviveXml()
        Dim data As New CampedMobsDataset()
        data.CampedMobs.AddCampedMobsRow(1, 17, "Lizard King", True, 102, "06:30")
        Dim open As CampedMobsDataset.CampedMobsRow = data.CampedMobs.NewCampedMobsRow()
        open.ServerID = 2
        open.Name = "Old Boar"
        data.CampedMobs.AddCampedMobsRow(open)

        Dim dead As CampedMobsDataset.CampedMobsRow = data.CampedMobs(0)
        Assert.Equal(CShort(17), dead.ID)
        Assert.True(dead.IsDead)
        Assert.Equal(CByte(102), dead.Zone)
        Assert.Equal("06:30", dead.DeathTime)
        ' The DeathTime string column reads as Nothing when null, unlike Zone, whose property
        ' throws.
        Assert.Null(open.DeathTime)
        Assert.True(open.IsZoneNull())
        Assert.Throws(Of Global.System.Data.StrongTypingException)(Function() open.Zone)

        Dim xml As New MemoryStream()
        data.WriteXml(xml)
        xml.Position = 0
        Dim copy As New CampedMobsDataset()
        copy.ReadXml(xml)
        Assert.Equal(2, copy.CampedMobs.Count)
        Assert.Equal("Lizard King", copy.CampedMobs(0).Name)
        Assert.Equal("06:30", copy.CampedMobs(0).DeathTime)
        ' A null DeathTime is left out of the XML and reads back as null.
        Assert.True(copy.CampedMobs(1).IsDeathTimeNull())
    End Sub

End Class
