Imports TestVb.VsLoy

Public Class RecordTests

    <Fact>
    Public Sub SetterTellsBoundViewsOnceAndNotForTheSameValue()
        Dim xRecord As New SYDANIA_LoyaltyMemberRewardPoints()
        Dim xNames As New List(Of String)
        AddHandler xRecord.PropertyChanged, Sub(s, e) xNames.Add(e.PropertyName)

        xRecord.AvailablePoints = 120D
        ' A second assignment of the same value must raise no event, so exactly one name is
        ' expected.
        xRecord.AvailablePoints = 120D

        Assert.Equal(New String() {"AvailablePoints"}, xNames.ToArray())
    End Sub

End Class
