' What a program that calls DataLibrary does: dotnet run --project example -- <folder>
Module Program

    Sub Main(ByVal args As String())
        ' The folder argument is required: with none, args(0) throws IndexOutOfRangeException
        ' before anything is created. A relative folder is made absolute against the current
        ' directory.
        Dim folder As String = Path.GetFullPath(args(0))
        ' CreateDirectory does nothing when the folder already exists, so a rerun on the same
        ' folder goes on to reuse it.
        Directory.CreateDirectory(folder)
        ' SqlCeConnection replaces the |DataDirectory| part of a connection string with this
        ' value. It must therefore be set before the first connection or table adapter below
        ' opens.
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)

        ' The schema script runs only when the database file is absent. A later run on the same
        ' folder keeps the earlier rows and adds one more to each table.
        If Not File.Exists(Path.Combine(folder, "ApRadarDB.sdf")) Then
            Using connection As New SqlCeConnection()
                connection.ConnectionString = "Data Source=|DataDirectory|\ApRadarDB.sdf"
                connection.Open()
                Using command As New SqlCeCommand()
                    command.Connection = connection
                    ' The script is read from the folder of the built program, not from the data
                    ' folder, and all of it is sent as one command.
                    command.CommandText = File.ReadAllText(Path.Combine(AppContext.BaseDirectory, "ApRadarDB.sql"))
                    command.ExecuteNonQuery()
                End Using
            End Using
            Console.WriteLine("Created ApRadarDB.sdf in " & folder)
        End If

        Dim items As New ItemsTableAdapter()
        ' n is one more than the rows already there. On a third run with two items stored, n is 3,
        ' giving "Item3" and ItemID 3.
        Dim n As Integer = items.GetData().Count + 1
        ' ItemPK is not passed, so the database assigns it. The first two values are Rare and Ex,
        ' and the last one is ItemID.
        items.Insert(False, False, "Item" & n, "item " & n, "an item", n, "Main", "All", "All", Nothing, Nothing, Nothing, Nothing, Nothing, n)
        For Each item As ApRadarDataSet.ItemsRow In items.GetData()
            Console.WriteLine("Items:  {0} {1} level {2}", item.ItemPK, item.ItemName, item.ItemLevel)
        Next

        Dim mobs As New MobsTableAdapter()
        n = mobs.GetData().Count + 1
        ' The caller chooses MobPK here as n. The two values after it, n and n + 2, are the
        ' minimum and maximum levels, so n = 3 prints levels 3-5.
        mobs.Insert(n, "Mob" & n, "Goblin", "WAR", 100, True, False, False, False, n, n + 2, True, False, False, False, False, False, False, False, Nothing, Nothing, Nothing, Nothing, False, Nothing)
        For Each mob As ApRadarDataSet.MobsRow In mobs.GetData()
            Console.WriteLine("Mobs:   {0} {1} levels {2}-{3}", mob.MobPK, mob.MobName, mob.MinLevel, mob.MaxLevel)
        Next

        Dim pcs As New PCTableAdapter()
        n = pcs.GetData().Count + 1
        ' ServerID is n, and the Nothing for Notes is stored as null.
        pcs.Insert(n, "PC" & n, Nothing)
        For Each pc As ApRadarDataSet.PCRow In pcs.GetData()
            Console.WriteLine("PC:     {0} {1}", pc.ServerID, pc.PCName)
        Next

        Dim synths As New SynthsTableAdapter()
        n = synths.GetData().Count + 1
        ' SynthID and the eighth value, Cooking, are both n. The Nothing values are stored as
        ' null.
        synths.Insert(n, 1, Nothing, False, Nothing, Nothing, Nothing, n, Nothing, Nothing, Nothing, Nothing, 4096, Nothing, 4509, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, 4490, Nothing, Nothing, Nothing, 1, Nothing, Nothing, Nothing)
        For Each synth As ApRadarDataSet.SynthsRow In synths.GetData()
            Console.WriteLine("Synths: {0} cooking {1}", synth.SynthID, synth.Cooking)
        Next

        Dim tods As New ToDTableAdapter()
        n = tods.GetData().Count + 1
        ' Zone is 100 + n, for example 103 on a third run.
        tods.Insert(n, True, Date.Now, 100 + n)
        For Each tod As ApRadarDataSet.ToDRow In tods.GetData()
            Console.WriteLine("ToD:    {0} zone {1} died {2}", tod.ServerID, tod.Zone, tod.ToD)
        Next

        Dim camped As New CampedMobsDataset()
        camped.CampedMobs.AddCampedMobsRow(1, 17, "Lizard King", True, 102, "06:30")
        ' CampedMobs and NMList go to XML files, not to the database. WriteXml overwrites the
        ' file, so it holds only this run's single row.
        camped.WriteXml(Path.Combine(folder, "CampedMobs.xml"))
        ' Reading into a new, empty dataset shows that the printed row came from the file rather
        ' than from memory.
        camped = New CampedMobsDataset()
        camped.ReadXml(Path.Combine(folder, "CampedMobs.xml"))
        For Each mob As CampedMobsDataset.CampedMobsRow In camped.CampedMobs
            Console.WriteLine("CampedMobs: {0} in zone {1}, dead {2} at {3}", mob.Name, mob.Zone, mob.IsDead, mob.DeathTime)
        Next

        Dim nms As New NMList()
        nms.NotoriousMonsters.AddNotoriousMonstersRow("Lizard King", "10-12", "Grasslands", "Lizard")
        nms.WriteXml(Path.Combine(folder, "NMList.xml"))
        ' The same round trip as CampedMobs: write, start over from an empty NMList, then read the
        ' file back.
        nms = New NMList()
        nms.ReadXml(Path.Combine(folder, "NMList.xml"))
        For Each nm As NMList.NotoriousMonstersRow In nms.NotoriousMonsters
            Console.WriteLine("NMList: {0} ({1}) in {2}, {3}", nm.Name, nm.LevelRange, nm.Zone, nm.Family)
        Next
    End Sub

End Module
