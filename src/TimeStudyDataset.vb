Partial Class TimeStudyDataset
    Partial Public Class TimeStudyDataTable
    End Class

    Partial Public Class TimeStudyActivitiesDataTable
    End Class

    Partial Public Class TimeStudyRow
    End Class

    Partial Public Class TimeStudyActivitiesRow
    End Class

End Class
