''' <summary>
''' Tests that constructing Vehicle and VehicleRecord stores each of eight arguments unchanged in
''' its matching non-public field, which AssertFields reads back by reflection.
''' </summary>
Public Class VehicleTests
    Private Shared Sub AssertFields(record As Object, ParamArray values As Object())
        Dim names = {"strColor", "strMake", "strModel", "strNumber", "intYear", "dblMileage", "checked", "decStandardPrice"}
        ' Expected values pair with field names by position, so they must follow the order of
        ' names.
        For i = 0 To names.Length - 1
            Dim field = record.GetType().GetField(names(i), BindingFlags.NonPublic Or BindingFlags.Instance)
            Assert.Equal(values(i), field.GetValue(record))
        Next
    End Sub

    <Fact>
    Public Sub VehicleKeepsEachValue()
        AssertFields(New Vehicle("Red", "Ford", "Focus", "AB12 CDE", 2019, 42000.5, "yes", 15999.99D),
                     "Red", "Ford", "Focus", "AB12 CDE", 2019, 42000.5, "yes", 15999.99D)
    End Sub

    <Fact>
    Public Sub VehicleRecordKeepsEachValue()
        ' Passing Nothing for checked confirms a null value is stored as Nothing.
        AssertFields(New VehicleRecord("Blue", "Audi", "A4", "XY34 FGH", 2021, 12500.25, Nothing, 28450.5D),
                     "Blue", "Audi", "A4", "XY34 FGH", 2021, 12500.25, Nothing, 28450.5D)
    End Sub
End Class
