Imports System.Data

' Each test lays the shipped schema into a fresh ApRadarDB in its own folder. DataDirectory is
' process-wide, so these tests stay in one class and so in one xunit collection.
Public Class TableAdapterTests
    Implements IDisposable

    ''' <summary>
    ''' xunit builds a new instance for each test, so every test gets its own random folder and its
    ''' own database file.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    ''' <summary>
    ''' Each test runs these steps in order: make the folder, point DataDirectory at it, then run
    ''' ApRadarDB.sql from the program folder. Every adapter the test creates afterwards opens the
    ''' new file.
    ''' </summary>
    Public Sub New()
        Directory.CreateDirectory(folder)
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
        Using connection As New SqlCeConnection()
            connection.ConnectionString = "Data Source=|DataDirectory|\ApRadarDB.sdf"
            connection.Open()
            Using command As New SqlCeCommand()
                command.Connection = connection
                command.CommandText = File.ReadAllText(Path.Combine(AppContext.BaseDirectory, "ApRadarDB.sql"))
                command.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Deleting the folder recursively removes the database file along with it.
        Directory.Delete(folder, True)
    End Sub

    <Fact>
    Public Sub ItemsAdapterReadsAndWritesTheItemsTable()
        Dim adapter As New ItemsTableAdapter()
        ' The database assigns ItemPK, so the sword gets 1 and the ring 2, in insert order.
        ' Nothing values, such as the sword's MaxCharges, are stored as null.
        adapter.Insert(True, False, "Sword", "a sword", "sharp", 10, "Main", "All", "WAR", Nothing, Nothing, Nothing, Nothing, Nothing, 100)
        adapter.Insert(False, True, "Ring", "a ring", "shiny", 20, "Ring", "Hume", "All", 3, "2s", "5s", "10m", "ring.png", Nothing)
        Dim data As New ApRadarDataSet()
        ' Fill returns the number of rows it loaded, here the two inserted rows.
        Assert.Equal(2, adapter.Fill(data.Items))
        Dim sword As ApRadarDataSet.ItemsRow = data.Items.FindByItemPK(1)
        Dim ring As ApRadarDataSet.ItemsRow = data.Items.FindByItemPK(2)
        Assert.True(sword.Rare)
        Assert.False(sword.Ex)
        Assert.True(sword.IsMaxChargesNull())
        Assert.Equal(100, sword.ItemID)
        Assert.Equal(3, ring.MaxCharges)
        Assert.Equal("ring.png", ring.Icon)
        Assert.True(ring.IsItemIDNull())

        ' The 15 new values are followed by the key of the row to change, 1. The result is the
        ' number of rows affected.
        Assert.Equal(1, adapter.Update(True, True, "Sword", "a sword", "blunt", 11, "Main", "All", "WAR", Nothing, Nothing, Nothing, Nothing, Nothing, 100, 1))
        Dim items As ApRadarDataSet.ItemsDataTable = adapter.GetData()
        Assert.Equal("blunt", items.FindByItemPK(1).Description)
        items.FindByItemPK(1).SetItemIDNull()
        items.FindByItemPK(2).Delete()
        items.AddItemsRow(False, False, "Shield", "a shield", "round", 5, "Sub", "All", "PLD", 1, Nothing, Nothing, Nothing, Nothing, 7)
        ' Update(table) sends every pending change: one modified, one deleted and one added row, 3
        ' in all. The database numbers the added shield 3.
        Assert.Equal(3, adapter.Update(items))

        items = adapter.GetData()
        Assert.Equal(2, items.Count)
        Assert.True(items.FindByItemPK(1).IsItemIDNull())
        Assert.Equal("Shield", items.FindByItemPK(3).ItemName)
        ' Delete takes the key and returns the rows removed, so only the sword is left.
        Assert.Equal(1, adapter.Delete(3))
        Assert.Equal(1, adapter.GetData().Count)
    End Sub

    <Fact>
    Public Sub MobsAdapterReadsAndWritesTheMobsTable()
        Dim adapter As New MobsTableAdapter()
        ' Unlike Items, the caller gives MobPK. A Nothing argument is stored as null, as
        ' IsFishedUpNull shows for the goblin.
        adapter.Insert(1, "Goblin", "Goblin", "WAR", 100, True, False, False, Nothing, 1, 5, True, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "Fire", Nothing, Nothing, Nothing, False, Nothing)
        adapter.Insert(2, "Lizard King", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "Leather Belt", Nothing, "NM")
        Dim mobs As ApRadarDataSet.MobsDataTable = adapter.GetData()
        Dim goblin As ApRadarDataSet.MobsRow = mobs.FindByMobPK(1)
        Assert.Equal(100, goblin.Zone)
        Assert.True(goblin.Aggressive)
        Assert.False(goblin.Links)
        Assert.True(goblin.IsFishedUpNull())
        Assert.True(goblin.DetectsSight)
        Assert.Equal("Fire", goblin.Weaknesses)
        Assert.False(goblin.NPC)
        Assert.Equal("Leather Belt", mobs.FindByMobPK(2).Stolen)
        Assert.True(mobs.FindByMobPK(2).IsFamilyNull())

        ' The final 2 is the MobPK of the row to change. The Lizard King gets its Family, zone and
        ' levels.
        Assert.Equal(1, adapter.Update(2, "Lizard King", "Lizard", Nothing, 102, Nothing, Nothing, True, Nothing, 10, 12, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "Leather Belt", Nothing, "NM", 2))
        mobs = adapter.GetData()
        Assert.Equal("Lizard", mobs.FindByMobPK(2).Family)
        mobs.FindByMobPK(1).TracksScent = True
        mobs.FindByMobPK(2).Delete()
        Dim crab As ApRadarDataSet.MobsRow = mobs.NewMobsRow()
        crab.MobPK = 3
        crab.MobName = "Crab"
        mobs.AddMobsRow(crab)
        ' Again one change, one delete and one add, with the crab's unset columns stored as null.
        Assert.Equal(3, adapter.Update(mobs))

        mobs = adapter.GetData()
        Assert.True(mobs.FindByMobPK(1).TracksScent)
        ' Find returns Nothing for a key that is no longer in the table.
        Assert.Null(mobs.FindByMobPK(2))
        Assert.Equal(1, adapter.Delete(3))
        Assert.Equal(1, adapter.GetData().Count)
    End Sub

    <Fact>
    Public Sub PCAdapterReadsAndWritesThePCTable()
        Dim adapter As New PCTableAdapter()
        adapter.Insert(1, "Alice", Nothing)
        adapter.Insert(2, "Bob", "friend")
        Dim pcs As ApRadarDataSet.PCDataTable = adapter.GetData()
        Assert.True(pcs.FindByServerID(1).IsNotesNull())
        Assert.Equal("friend", pcs.FindByServerID(2).Notes)

        ' The values are the new ServerID, name and notes, then 1, the ServerID of the row to
        ' change.
        Assert.Equal(1, adapter.Update(1, "Alicia", "linkshell", 1))
        pcs = adapter.GetData()
        Assert.Equal("Alicia", pcs.FindByServerID(1).PCName)
        pcs.FindByServerID(1).SetNotesNull()
        pcs.FindByServerID(2).Delete()
        pcs.AddPCRow(3, "Carol", Nothing)
        Assert.Equal(3, adapter.Update(pcs))

        Dim data As New ApRadarDataSet()
        adapter.Fill(data.PC)
        Assert.True(data.PC.FindByServerID(1).IsNotesNull())
        data.PC.FindByServerID(1).PCName = "Al"
        ' Fill leaves loaded rows unchanged, so Update(dataset) sends only the rename: 1 row.
        Assert.Equal(1, adapter.Update(data))
        data.PC.FindByServerID(3).Notes = "crafter"
        ' Update(row) sends just that one row's pending change.
        Assert.Equal(1, adapter.Update(data.PC.FindByServerID(3)))
        pcs = adapter.GetData()
        Assert.Equal("Al", pcs.FindByServerID(1).PCName)
        Assert.Equal("crafter", pcs.FindByServerID(3).Notes)
        Assert.Equal(1, adapter.Delete(3))
        Assert.Equal(1, adapter.GetData().Count)
    End Sub

    <Fact>
    Public Sub SynthsAdapterReadsAndWritesTheSynthsTable()
        Dim adapter As New SynthsTableAdapter()
        ' Synths takes 30 values with SynthID first, and each Nothing is stored as null. The
        ' eighth value, 12, is Cooking.
        adapter.Insert(1, 2, Nothing, True, Nothing, Nothing, Nothing, 12, Nothing, Nothing, Nothing, Nothing, 4096, 4238, 4509, 4362, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, 4490, 4491, Nothing, Nothing, 1, 2, Nothing, Nothing)
        adapter.Insert(2, Nothing, "Sheepskin", False, Nothing, Nothing, 20, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, 9)
        Dim synths As ApRadarDataSet.SynthsDataTable = adapter.GetData()
        Dim stew As ApRadarDataSet.SynthsRow = synths.FindBySynthID(1)
        Assert.True(stew.Inscribe)
        Assert.Equal(12, stew.Cooking)
        Assert.True(stew.IsKeyItemNull())
        Assert.Equal(4362, stew.Ingredient2)
        Assert.Equal(4491, stew.HQ1)
        Assert.Equal(2, stew.HQ1Quantity)
        Assert.True(stew.IsHQ3QuantityNull())
        Assert.False(synths.FindBySynthID(2).Inscribe)
        Assert.Equal("Sheepskin", synths.FindBySynthID(2).KeyItem)
        Assert.Equal(9, synths.FindBySynthID(2).HQ3Quantity)

        ' The last value, 2, is the SynthID of the row to change. Clothcraft becomes 21.
        Assert.Equal(1, adapter.Update(2, 3, "Sheepskin", True, Nothing, Nothing, 21, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, 9, 2))
        synths = adapter.GetData()
        Assert.Equal(21, synths.FindBySynthID(2).Clothcraft)
        synths.FindBySynthID(1).SetCookingNull()
        synths.FindBySynthID(2).Delete()
        Dim bread As ApRadarDataSet.SynthsRow = synths.NewSynthsRow()
        bread.SynthID = 3
        bread.Inscribe = False
        synths.AddSynthsRow(bread)
        ' The bread row sets only SynthID and Inscribe, so SynthType and the other columns go in
        ' null.
        Assert.Equal(3, adapter.Update(synths))

        synths = adapter.GetData()
        Assert.True(synths.FindBySynthID(1).IsCookingNull())
        Assert.True(synths.FindBySynthID(3).IsSynthTypeNull())
        Assert.Equal(1, adapter.Delete(3))
        Assert.Equal(1, adapter.GetData().Count)
    End Sub

    <Fact>
    Public Sub ToDAdapterReadsAndWritesTheToDTable()
        ' The seconds are set so that the round trip checks time of day to the second, not just
        ' the date.
        Dim death As New Date(2026, 12, 15, 6, 30, 15)
        Dim adapter As New ToDTableAdapter()
        adapter.Insert(1, True, death, 104)
        ' Nothing for the date is stored as null, as IsToDNull shows below.
        adapter.Insert(2, False, Nothing, 105)
        Dim tods As ApRadarDataSet.ToDDataTable = adapter.GetData()
        Assert.True(tods.FindByServerID(1).IsDead)
        Assert.Equal(death, tods.FindByServerID(1).ToD)
        Assert.Equal(104, tods.FindByServerID(1).Zone)
        Assert.False(tods.FindByServerID(2).IsDead)
        Assert.True(tods.FindByServerID(2).IsToDNull())

        ' The last value, 2, is the ServerID of the row whose ToD moves one hour later.
        Assert.Equal(1, adapter.Update(2, True, death.AddHours(1), 105, 2))
        tods = adapter.GetData()
        Assert.Equal(death.AddHours(1), tods.FindByServerID(2).ToD)
        tods.FindByServerID(1).SetToDNull()
        tods.FindByServerID(2).Delete()
        tods.AddToDRow(3, False, death, 106)
        Assert.Equal(3, adapter.Update(tods))

        tods = adapter.GetData()
        Assert.True(tods.FindByServerID(1).IsToDNull())
        Assert.Equal(death, tods.FindByServerID(3).ToD)
        ' A caller whose culture keeps another calendar reads the same date.
        Dim culture As Globalization.CultureInfo = Globalization.CultureInfo.CurrentCulture
        ' th-TH uses the Thai Buddhist calendar, whose years run 543 ahead. The read-back Date
        ' must still equal the Gregorian one, and Finally restores the caller's culture even if
        ' the assert fails.
        Globalization.CultureInfo.CurrentCulture = New Globalization.CultureInfo("th-TH")
        Try
            Assert.Equal(death, adapter.GetData().FindByServerID(3).ToD)
        Finally
            Globalization.CultureInfo.CurrentCulture = culture
        End Try
        Assert.Equal(1, adapter.Delete(3))
        Assert.Equal(1, adapter.GetData().Count)
    End Sub

    <Fact>
    Public Sub InsertRefusesNothingForARequiredString()
        Dim adapter As New PCTableAdapter()
        ' Insert rejects Nothing for the PC name before touching the database. The exception names
        ' the second parameter, "p2", and no row is written.
        Dim refused As ArgumentNullException = Assert.Throws(Of ArgumentNullException)(Function() adapter.Insert(1, Nothing, "notes"))
        Assert.Equal("p2", refused.ParamName)
        Assert.Equal(0, adapter.GetData().Count)
    End Sub

End Class
