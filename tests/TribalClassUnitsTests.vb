''' <summary>
''' Unit lookups give zero for a name the tables do not hold, even an empty one.
''' </summary>
Public Class TribalClassUnitsTests

    <Fact>
    Public Sub UnknownUnitGivesZero()
        Dim units As New TribalClassUnits
        Assert.Equal(0, units.wood("paladin"))
        Assert.Equal(0, units.build_time(""))
    End Sub

End Class
