Partial Class CampedMobsDataset

    Partial Public Class CampedMobsDataTable

    End Class

End Class
