Imports oziTarget

''' <summary>
''' Grid references as the program makes them: Maths.LL2Grid through the host stand-in, then trimGrid.
''' </summary>
Public Class MathsTests
    <Fact>
    Public Sub AUtmPositionBecomesItsFourFigureGridReference()
        ' The grid system is restored right after the call; the results stay in Main's fields.
        Dim grid As Integer = Main._gridSystem
        Main.mapdatum = "WGS 84"
        Main._gridSystem = 1
        LL2Grid(1, 51.5, 0.0)
        Main._gridSystem = grid
        ' Longitude 0° is the western edge of UTM zone 31 (0–6°E), and 51.5N is in latitude band
        ' U.
        Assert.Equal("31U", Main._Zone)
        Assert.Equal("9178", trimGrid(Main._Easting, 0))
        Assert.Equal("0970", trimGrid(Main._Northing, 1))
    End Sub

    <Fact>
    Public Sub APointPlacedByVincDirLiesAtTheGivenDistance()
        vincDir(51D, 0D, 45, 4000)
        Assert.Equal(4000, distVincenty(51, 0, vinDirect.lat, vinDirect.lon), 2)
    End Sub

    <Fact>
    Public Sub NearlyAntipodalPointsEndTheIterationAsNotConverging()
        ' Runs on a task with a 10 s wait so an iteration that never ends fails the test instead
        ' of hanging it; the expected result is 1.
        Dim dist = Threading.Tasks.Task.Run(Function() distVincenty(0, 0, 0.5, 179.7))
        Assert.True(dist.Wait(10000))
        Assert.Equal(1, dist.Result)
    End Sub

    <Fact>
    Public Sub ASpeedBetweenWholeNumbersTakesItsBandsColour()
        Dim c As Color
        ' 5 and 7.3 must fall in the same colour band.
        Assert.Equal(colourSpeed(5, c), colourSpeed(7.3, c))
    End Sub

    <Fact>
    Public Sub AnotherDatumIsRefusedAndShowsNoGridReference()
        Main.mapdatum = "European 1950"
        LL2Grid(1, 51.5, 0.0)
        ' A datum other than WGS 84, here European 1950, gives "xxxx" instead of figures.
        Assert.Equal("xxxx", trimGrid(Main._Easting, 0))
        Main.mapdatum = "WGS 84"
    End Sub
End Class
