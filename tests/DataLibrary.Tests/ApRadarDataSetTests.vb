Imports System.Data

''' <summary>
''' Works on in-memory datasets with no database. It covers typed rows, primary-key Find methods,
''' null handling, constraints and XML round trips.
''' </summary>
Public Class ApRadarDataSetTests

    <Fact>
    Public Sub SixTypedTablesHoldRowsFindKeysAndSurviveXml()
        Dim data As New ApRadarDataSet()
        ' AddItemsRow takes no ItemPK. The 15 values follow the adapter's Insert order and end
        ' with ItemID 100.
        Dim sword As ApRadarDataSet.ItemsRow = data.Items.AddItemsRow(True, False, "Sword", "a sword", "sharp", 10, "Main", "All", "WAR", 3, "2s", "5s", "10m", "sword.png", 100)
        data.ItemsToMobs.AddItemsToMobsRow(7, 100)
        ' A row from NewMobsRow starts empty. Only the four columns set here get values, and the
        ' rest stay null, as the checks further down show.
        Dim goblin As ApRadarDataSet.MobsRow = data.Mobs.NewMobsRow()
        goblin.MobPK = 7
        goblin.MobName = "Goblin"
        goblin.TrueSight = True
        goblin.Notes = "links"
        data.Mobs.AddMobsRow(goblin)
        data.PC.AddPCRow(1, "Alice", Nothing)
        Dim stew As ApRadarDataSet.SynthsRow = data.Synths.NewSynthsRow()
        stew.SynthID = 5
        stew.Inscribe = True
        stew.Cooking = 12
        stew.HQ3Quantity = 2
        data.Synths.AddSynthsRow(stew)
        data.ToD.AddToDRow(1, True, New Date(2026, 12, 15, 6, 30, 0), 104)

        ' The table numbers ItemPK itself, starting at -1 and counting down. Rows added in memory
        ' therefore stay apart from the positive keys the database hands out.
        Assert.Equal(-1, sword.ItemPK)
        Assert.Same(sword, data.Items.FindByItemPK(-1))
        Assert.Same(goblin, data.Mobs.FindByMobPK(7))
        Assert.Same(stew, data.Synths.FindBySynthID(5))
        Assert.Equal("Alice", data.PC.FindByServerID(1).PCName)
        Assert.Equal(104, data.ToD.FindByServerID(1).Zone)

        ' A null column is tested with its Is…Null method, because reading the property throws
        ' StrongTypingException.
        Assert.True(data.PC(0).IsNotesNull())
        Assert.Throws(Of StrongTypingException)(Function() data.PC(0).Notes)
        Assert.True(goblin.IsFamilyNull())
        Assert.Throws(Of StrongTypingException)(Function() goblin.NPC)
        Assert.True(stew.IsHQ0QuantityNull())
        Assert.Throws(Of StrongTypingException)(Function() stew.KeyItem)

        Dim xml As New MemoryStream()
        data.WriteXml(xml)
        ' WriteXml leaves the stream at its end, so it must be rewound before ReadXml can see the
        ' document.
        xml.Position = 0
        Dim copy As New ApRadarDataSet()
        ' The typed dataset already knows its schema, so the read-back values come back as
        ' Boolean, Integer and Date rather than text.
        copy.ReadXml(xml)
        Assert.Equal("sword.png", copy.Items.FindByItemPK(-1).Icon)
        Assert.Equal(100, copy.ItemsToMobs(0).ItemID)
        Assert.True(copy.Mobs.FindByMobPK(7).TrueSight)
        ' A null column is left out of the XML and is still null after reading it back.
        Assert.True(copy.PC.FindByServerID(1).IsNotesNull())
        Assert.Equal(2, copy.Synths.FindBySynthID(5).HQ3Quantity)
        Assert.Equal(New Date(2026, 12, 15, 6, 30, 0), copy.ToD.FindByServerID(1).ToD)
    End Sub

    <Fact>
    Public Sub KeysRequiredColumnsNumberingAndRowEventsAreEnforced()
        Dim data As New ApRadarDataSet()
        Dim actions As New List(Of DataRowAction)
        ' The handler records the Action of each change event: one Add for the new row, then one
        ' Change for the rename.
        AddHandler data.PC.PCRowChanged, Sub(sender, e) actions.Add(e.Action)
        data.PC.AddPCRow(1, "Alice", "notes")
        data.PC(0).PCName = "Alicia"
        Assert.Equal({DataRowAction.Add, DataRowAction.Change}, actions)

        ' ServerID is the PC key, so a second row with ServerID 1 breaks the unique constraint.
        Assert.Throws(Of ConstraintException)(Sub() data.PC.AddPCRow(1, "Bob", Nothing))
        ' An empty new row fails on add because at least one column of each of these two tables
        ' refuses null.
        Assert.Throws(Of NoNullAllowedException)(Sub() data.ToD.AddToDRow(data.ToD.NewToDRow()))
        Assert.Throws(Of NoNullAllowedException)(Sub() data.ItemsToMobs.AddItemsToMobsRow(data.ItemsToMobs.NewItemsToMobsRow()))

        data.Items.AddItemsRow(True, False, "Sword", "a sword", "sharp", 10, "Main", "All", "WAR", 0, Nothing, Nothing, Nothing, Nothing, 1)
        Dim shield As ApRadarDataSet.ItemsRow = data.Items.AddItemsRow(False, False, "Shield", "a shield", "round", 5, "Sub", "All", "PLD", 0, Nothing, Nothing, Nothing, Nothing, 2)
        Assert.Equal(-2, shield.ItemPK)
        Assert.True(shield.IsCastingTimeNull())
        ' ItemPK becomes read-only once the table assigns it, so assigning 9 throws.
        Assert.Throws(Of ReadOnlyException)(Sub() shield.ItemPK = 9)
    End Sub

    <Fact>
    Public Sub CloneAndXmlSerializerKeepTheTypedSchema()
        Dim data As New ApRadarDataSet()
        data.ToD.AddToDRow(3, False, New Date(2026, 1, 2), 7)

        ' Clone copies the typed schema without rows and returns an ApRadarDataSet. Find then
        ' works on the clone and reaches the same row as the untyped Tables("PC").
        Dim empty As ApRadarDataSet = CType(data.Clone(), ApRadarDataSet)
        Assert.Equal(0, empty.ToD.Count)
        empty.PC.AddPCRow(1, "Alice", Nothing)
        Assert.Same(empty.Tables("PC").Rows(0), empty.PC.FindByServerID(1))

        ' XmlSerializer goes through the dataset's own XML handling. The copy keeps all six typed
        ' tables along with the ToD row.
        Dim serializer As New Global.System.Xml.Serialization.XmlSerializer(GetType(ApRadarDataSet))
        Dim xml As New MemoryStream()
        serializer.Serialize(xml, data)
        xml.Position = 0
        Dim copy As ApRadarDataSet = CType(serializer.Deserialize(xml), ApRadarDataSet)
        Assert.Equal(7, copy.ToD.FindByServerID(3).Zone)
        Assert.Equal(6, copy.Tables.Count)
    End Sub

End Class
