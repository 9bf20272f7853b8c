''' <summary>
''' Mirrors Vehicle's eight private fields and constructor, though neither type derives from or
''' converts to the other.
''' </summary>
Class VehicleRecord
    Private strColor As String
    Private strMake As String
    Private strModel As String
    Private strNumber As String
    Private intYear As Integer
    Private dblMileage As Double
    Private checked As Object
    Private decStandardPrice As Decimal

    Sub New(strColor As String, strMake As String, strModel As String, strNumber As String, intYear As Integer, dblMileage As Double, checked As Object, decStandardPrice As Decimal)
        Me.strColor = strColor
        Me.strMake = strMake
        Me.strModel = strModel
        Me.strNumber = strNumber
        Me.intYear = intYear
        Me.dblMileage = dblMileage
        ' Because checked is typed Object, any value, Nothing included, is stored without
        ' conversion or check.
        Me.checked = checked
        Me.decStandardPrice = decStandardPrice
    End Sub
End Class
