' Uses the library as a calling service would: with the arguments "competency <StaffTypeCd>
' <Title>" it adds that competency type and saves it, then it loads the staff setup and prints
' each competency type and each time-study activity type, one row a line.
Module Program

    Function Main(args As String()) As Integer
        If args.Length > 0 Then
            If args.Length <> 3 OrElse args(0) <> "competency" Then
                Console.Error.WriteLine("usage: Example [competency <StaffTypeCd> <Title>]")
                Return 2
            End If
            Dim changes As New StaffSetupDataset()
            changes.CompetencyType.AddCompetencyTypeRow(Guid.NewGuid(), args(1), args(2), Nothing, "A", Guid.Empty, Date.Now)
            changes.SaveStaffSetupDataset()
        End If

        Dim staffSetup As New StaffSetupDataset()
        staffSetup.GetStaffSetupDataset()
        For Each competency In staffSetup.CompetencyType
            Console.WriteLine("competency type" & vbTab & competency.StaffTypeCd & vbTab & competency.Title & vbTab & competency.Status)
        Next
        For Each activity In staffSetup.TimeStudyActivityType
            Console.WriteLine("time-study activity type" & vbTab & activity.StaffTypeCd & vbTab & activity.ShortDescription & vbTab & activity.CostCategoryCd & vbTab & activity.Status)
        Next
        Return 0
    End Function

End Module
