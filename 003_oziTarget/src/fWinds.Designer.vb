' Typed data set fWinds, written by hand with only the tables, columns and members the program uses:
' fWindsT (recorded flight winds, merged into Main.wr by the Windreader), Rings (task rings, Tasks2),
' wpt (the host's waypoint list, Tasks2) and Flightreport (the points logged by Log Point).
' Columns are looked up by name, so Copy, Clone and Merge of a table need no more code; a text
' column reads back an empty value as "".

Public Class fWinds
    Inherits DataSet

    Private ReadOnly tablefWindsT As New fWindsTDataTable
    Private ReadOnly tableRings As New RingsDataTable
    Private ReadOnly tablewpt As New wptDataTable
    Private ReadOnly tableFlightreport As New FlightreportDataTable

    Public Sub New()
        DataSetName = "fWinds"
        Tables.Add(tablefWindsT)
        Tables.Add(tableRings)
        Tables.Add(tablewpt)
        Tables.Add(tableFlightreport)
    End Sub

    Public ReadOnly Property fWindsT As fWindsTDataTable
        Get
            Return tablefWindsT
        End Get
    End Property

    Public ReadOnly Property Rings As RingsDataTable
        Get
            Return tableRings
        End Get
    End Property

    Public ReadOnly Property wpt As wptDataTable
        Get
            Return tablewpt
        End Get
    End Property

    Public ReadOnly Property Flightreport As FlightreportDataTable
        Get
            Return tableFlightreport
        End Get
    End Property

    ''' <summary>
    ''' Flight winds, one row per recorded layer. The columns and their types are those of
    ''' windreader.wR, so Main.wr.Merge(fWindsT) lines them up.
    ''' </summary>
    Public Class fWindsTDataTable
        Inherits DataTable

        Public Sub New()
            TableName = "fWindsT"
            Columns.Add("Colour", GetType(Integer))
            Columns.Add("Selected", GetType(Boolean)).DefaultValue = False
            Columns.Add("Alt", GetType(Double))
            Columns.Add("Spd", GetType(Double))
            Columns.Add("Dir", GetType(Double))
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As fWindsTRow
            Get
                Return CType(Rows(index), fWindsTRow)
            End Get
        End Property

        Protected Overrides Function CreateInstance() As DataTable
            Return New fWindsTDataTable
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(fWindsTRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New fWindsTRow(builder)
        End Function
    End Class

    Public Class fWindsTRow
        Inherits DataRow

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property Alt As Double
            Get
                Return CDbl(Me("Alt"))
            End Get
            Set(value As Double)
                Me("Alt") = value
            End Set
        End Property

        Public Property Spd As Double
            Get
                Return CDbl(Me("Spd"))
            End Get
            Set(value As Double)
                Me("Spd") = value
            End Set
        End Property

        Public Property Dir As Double
            Get
                Return CDbl(Me("Dir"))
            End Get
            Set(value As Double)
                Me("Dir") = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Task ring waypoints: TaskNo is text, because Tasks2 filters it as TaskNo = '3'.
    ''' </summary>
    Public Class RingsDataTable
        Inherits DataTable

        Public Sub New()
            TableName = "Rings"
            Columns.Add("TaskNo", GetType(String))
            Columns.Add("Wpt", GetType(String))
            Columns.Add("Lat", GetType(Double))
            Columns.Add("Lon", GetType(Double))
            Columns.Add("utm", GetType(String))
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As RingsRow
            Get
                Return CType(Rows(index), RingsRow)
            End Get
        End Property

        Protected Overrides Function CreateInstance() As DataTable
            Return New RingsDataTable
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(RingsRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New RingsRow(builder)
        End Function
    End Class

    Public Class RingsRow
        Inherits DataRow

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property TaskNo As String
            Get
                Return Me("TaskNo").ToString
            End Get
            Set(value As String)
                Me("TaskNo") = value
            End Set
        End Property

        Public Property Wpt As String
            Get
                Return Me("Wpt").ToString
            End Get
            Set(value As String)
                Me("Wpt") = value
            End Set
        End Property

        Public Property Lat As Double
            Get
                Return CDbl(Me("Lat"))
            End Get
            Set(value As Double)
                Me("Lat") = value
            End Set
        End Property

        Public Property Lon As Double
            Get
                Return CDbl(Me("Lon"))
            End Get
            Set(value As Double)
                Me("Lon") = value
            End Set
        End Property

        Public Property utm As String
            Get
                Return Me("utm").ToString
            End Get
            Set(value As String)
                Me("utm") = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Waypoints as read from a saved .wpt file: every field is kept as the file's text.
    ''' </summary>
    Public Class wptDataTable
        Inherits DataTable

        Public Sub New()
            TableName = "wpt"
            Columns.Add("Number", GetType(String))
            Columns.Add("Name", GetType(String))
            Columns.Add("Lat", GetType(String))
            Columns.Add("Lon", GetType(String))
        End Sub
    End Class

    ''' <summary>
    ''' The flight log: one row per Log Point, with its time, position (WGS 84 lat/lon and the grid
    ''' text shown), altitude and a note.
    ''' </summary>
    Public Class FlightreportDataTable
        Inherits DataTable

        Public Sub New()
            TableName = "Flightreport"
            Columns.Add("Time", GetType(Date))
            Columns.Add("Lat", GetType(Double))
            Columns.Add("Lon", GetType(Double))
            Columns.Add("Grid", GetType(String))
            Columns.Add("Altitude", GetType(Double))
            Columns.Add("Note", GetType(String))
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        Public Sub AddFlightreportRow(ByVal Time As Date, ByVal Lat As Double, ByVal Lon As Double, ByVal Grid As String, ByVal Altitude As Double, ByVal Note As String)
            Rows.Add(Time, Lat, Lon, Grid, Altitude, Note)
        End Sub
    End Class

End Class
