' Typed data set windreader, written by hand with only the tables, columns and members the program
' uses: wR (the wind readings shown in the Windreader grid, Main.wr) and wRs (its one settings row,
' Main.wrs). Columns are looked up by name, so Copy, Clone and Merge of a table need no more code; a text
' column reads back an empty value as "".

Public Class windreader
    Inherits DataSet

    Private ReadOnly tablewR As New wRDataTable
    Private ReadOnly tablewRs As New wRsDataTable

    Public Sub New()
        DataSetName = "windreader"
        Tables.Add(tablewR)
        Tables.Add(tablewRs)
    End Sub

    Public ReadOnly Property wR As wRDataTable
        Get
            Return tablewR
        End Get
    End Property

    Public ReadOnly Property wRs As wRsDataTable
        Get
            Return tablewRs
        End Get
    End Property

    ''' <summary>
    ''' Wind readings: Colour is an ARGB value, Selected marks a reading for drawing wind lines.
    ''' </summary>
    Public Class wRDataTable
        Inherits DataTable

        Public Sub New()
            TableName = "wR"
            Columns.Add("Colour", GetType(Integer))
            Columns.Add("Selected", GetType(Boolean)).DefaultValue = False
            Columns.Add("Alt", GetType(Double))
            Columns.Add("Spd", GetType(Double))
            Columns.Add("Dir", GetType(Double))
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As wRRow
            Get
                Return CType(Rows(index), wRRow)
            End Get
        End Property

        Protected Overrides Function CreateInstance() As DataTable
            Return New wRDataTable
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(wRRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New wRRow(builder)
        End Function
    End Class

    Public Class wRRow
        Inherits DataRow

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property Colour As Integer
            Get
                Return CInt(Me("Colour"))
            End Get
            Set(value As Integer)
                Me("Colour") = value
            End Set
        End Property

        Public Property Selected As Boolean
            Get
                Return CBool(Me("Selected"))
            End Get
            Set(value As Boolean)
                Me("Selected") = value
            End Set
        End Property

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
    ''' The reading's settings, one row: every value is text, as shown in the header grid.
    ''' </summary>
    Public Class wRsDataTable
        Inherits DataTable

        Public Sub New()
            TableName = "wRs"
            Columns.Add("Id", GetType(String))
            Columns.Add("AltUnits", GetType(String))
            Columns.Add("SpdUnits", GetType(String))
            Columns.Add("DirToFrom", GetType(String))
            Columns.Add("DirMagTrue", GetType(String))
            Columns.Add("AglAmsl", GetType(String))
            Columns.Add("Elevation", GetType(String))
            Columns.Add("MagVariation", GetType(String))
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As wRsRow
            Get
                Return CType(Rows(index), wRsRow)
            End Get
        End Property

        Protected Overrides Function CreateInstance() As DataTable
            Return New wRsDataTable
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(wRsRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New wRsRow(builder)
        End Function
    End Class

    Public Class wRsRow
        Inherits DataRow

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property Id As String
            Get
                Return Me("Id").ToString
            End Get
            Set(value As String)
                Me("Id") = value
            End Set
        End Property

        Public Property AltUnits As String
            Get
                Return Me("AltUnits").ToString
            End Get
            Set(value As String)
                Me("AltUnits") = value
            End Set
        End Property

        Public Property SpdUnits As String
            Get
                Return Me("SpdUnits").ToString
            End Get
            Set(value As String)
                Me("SpdUnits") = value
            End Set
        End Property

        Public Property DirToFrom As String
            Get
                Return Me("DirToFrom").ToString
            End Get
            Set(value As String)
                Me("DirToFrom") = value
            End Set
        End Property

        Public Property DirMagTrue As String
            Get
                Return Me("DirMagTrue").ToString
            End Get
            Set(value As String)
                Me("DirMagTrue") = value
            End Set
        End Property

        Public Property AglAmsl As String
            Get
                Return Me("AglAmsl").ToString
            End Get
            Set(value As String)
                Me("AglAmsl") = value
            End Set
        End Property

        Public Property Elevation As String
            Get
                Return Me("Elevation").ToString
            End Get
            Set(value As String)
                Me("Elevation") = value
            End Set
        End Property

        Public Property MagVariation As String
            Get
                Return Me("MagVariation").ToString
            End Get
            Set(value As String)
                Me("MagVariation") = value
            End Set
        End Property
    End Class

End Class
