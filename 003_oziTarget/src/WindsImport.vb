''' <summary>
''' Imports a wind profile (rows of altitude, direction and speed) from the file at Winds.loadPath
''' into Main.wr, with one descriptive row in Main.wrs. identifyFile reads the whole file and picks
''' one handler by the first marker string it finds, in a fixed order. The delimited and fixed-width
''' handlers call findUnits first to set units on Winds.windSet, then take the first three numeric
''' fields of each line. The XML handlers load through DataTable.ReadXml instead. The three text
''' handlers and the TeamWinds handler finish by filling wrs(0), adding that row if the table is
''' empty.
''' </summary>
Module WindsImport
    ''' <summary>
    ''' These values persist across rows and imports. A line with no numeric field adds no row; one
    ''' with fewer than three keeps the missing values from the row before.
    ''' </summary>
    Private Alt As Double
    Private Spd As Double
    Private Dir As Double
    Private Pressure As Double
    Private Temp As Double
    Private Humidity As Double
    Private initAlt As Double

    ''' <summary>
    ''' Date taken from the first non-numeric field that parses as a date; identifyFile resets it
    ''' before each import so a date from the previous file is not reused.
    ''' </summary>
    Private fDate As Date

    ''' <summary>
    ''' ID read from the first column of the ProcessFile_B header row; it is copied to windSet.Id
    ''' only when the elevation column in the same row also parses.
    ''' </summary>
    Private newID As String

    ''' <summary>
    ''' Searches the whole file text, not just its first line, so a marker anywhere selects the
    ''' format. The If chain is ordered, so the first match wins: a file containing both "Altitude"
    ''' and "&lt;Units&gt;" goes to ProcessFile_D.
    ''' </summary>
    Public Sub identifyFile()
        Dim header As String
        header = IO.File.ReadAllText(Winds.loadPath)
        ' Must run before the handlers, because ProcessFile_A and ProcessFile_C2 only parse a date
        ' while fDate still equals the default Date value.
        fDate = Nothing
        Dim windWatchAt As Integer = header.IndexOf("WindWatch Measurement")
        Dim version1At As Integer = header.IndexOf("Version 1.0")
        Dim windsondAt As Integer = header.IndexOf("Windsond measurement")
        Dim altitudeAt As Integer = header.IndexOf("Altitude")
        Dim unitsAt As Integer = header.IndexOf("<Units>")
        Dim windreadingAt As Integer = header.IndexOf("<Windreading>")
        Dim teamWindsAt As Integer = header.IndexOf("<TeamWinds>")

        If windWatchAt >= 0 Then
            ProcessFile_A()
        ElseIf version1At >= 0 Then
            ProcessFile_B()
        ElseIf windsondAt >= 0 Then
            ProcessFile_C()
        ElseIf altitudeAt >= 0 Then
            ProcessFile_D()
        ElseIf unitsAt >= 0 Then
            ProcessFile_E()
        ElseIf windreadingAt >= 0 Then
            ProcessFile_F()
        ElseIf teamWindsAt >= 0 Then
            ProcessFile_G()
        Else
            MsgBox("Sorry, file not recognised")
        End If
    End Sub


    Private Sub ProcessFile_A() 'windwatch winds

        ' Sets windSet.AltUnits and SpdUnits before the rows are read, because wrs(0) copies them
        ' at the end.
        Dim o As New windreader
        findUnits()
        Main.wrs.Clear()
        Main.wr.Clear()

        Dim m As String = ""

        Using MyReader As New Microsoft.VisualBasic.FileIO.TextFieldParser(Winds.loadPath)
            With MyReader
                .TextFieldType = FileIO.FieldType.Delimited
                ' Fields are separated by semicolons, so a comma inside a field can only be a
                ' decimal comma.
                .SetDelimiters(";")
                While Not .EndOfData
                    Try
                        Dim currentRow As String() = .ReadFields()
                        Dim Counter As Integer = 1
                        'Loop through all the fields.

                        Dim r As windreader.wRRow
                        Dim fieldData As String
                        ' Counter counts only numeric fields, so text columns are skipped without
                        ' shifting the mapping. For a line "12:00;300;270;8", "12:00" fails
                        ' TryParse, then 300 becomes Alt, 270 Dir and 8 Spd. A fourth number would
                        ' advance Counter but be stored nowhere.
                        For Each fieldData In currentRow
                            m = fieldData
                            'check to see if this "a real latitude" and handle it
                            m = m.Replace(",", ".")
                            Dim ae As Double = 0.0
                            If Double.TryParse(m, ae) = True Then
                                If Counter = 1 Then Alt = CDbl(m.Trim)
                                If Counter = 2 Then Dir = CDbl(m.Trim)
                                If Counter = 3 Then Spd = CDbl(m.Trim)

                                Counter += 1
                            ElseIf fDate = Nothing Then
                                Date.TryParse(fieldData, fDate)
                            End If
                        Next
                        'add results to datatable; a line without a number (a header) adds none
                        r = Main.wr.NewRow
                        r.Alt = Alt
                        r.Dir = Dir
                        r.Spd = Spd
                        If Counter > 1 Then Main.wr.Rows.Add(r)

                    Catch ex As FileIO.MalformedLineException

                    End Try
                End While
            End With
        End Using

        ' wrs is cleared above, so this always adds the single settings row that the lines below
        ' fill.
        If Main.wrs.Rows.Count() = 0 Then Main.wrs.Rows.Add()
        ' The Id is built from the parsed date, for example "2021-06-05_0930", and is used as the
        ' name of the wind set.
        Main.wrs(0).Id = fDate.ToString("yyyy-MM-dd_HHmm")
        Main.wrs(0).DirMagTrue = ""
        Main.wrs(0).DirToFrom = ""
        Main.wrs(0).AltUnits = Winds.windSet.AltUnits
        Main.wrs(0).SpdUnits = Winds.windSet.SpdUnits
        Main.wrs(0).AglAmsl = ""
        Main.wrs(0).Elevation = ""
        Main.wrs(0).MagVariation = ""

        Winds.windsDGV.DataSource = Main.wr
        Winds.dgv2.DataSource = Main.wrs
    End Sub


    ''' <summary>
    ''' Reads the header first so that windSet.Id and Elevation are set before wrs(0) copies them at
    ''' the end.
    ''' </summary>
    Private Sub ProcessFile_B()
        Dim windReader As New windreader
        'get unit details from header
        findUnits()

        'read in header rows
        ProcessFile_B_Header()

        Dim m As String = ""

        Using MyReader As New Microsoft.VisualBasic.FileIO.TextFieldParser(Winds.loadPath)

            MyReader.TextFieldType = FileIO.FieldType.FixedWidth
            ' Columns are 12 and 10 characters wide, and -1 makes the third field take the rest of
            ' the line.
            MyReader.SetFieldWidths(12, 10, -1)

            Try
                ' The title line and the header row read by ProcessFile_B_Header are skipped.
                MyReader.ReadLine()
                MyReader.ReadLine()
            Catch ex As Exception
            End Try

            ' The tables are cleared only after the header has been read, so a header failure
            ' still leaves the tables empty before the new rows are added.
            Main.wr.Clear()
            Main.wrs.Clear()

            While Not MyReader.EndOfData
                Try
                    Dim currentRow As String() = MyReader.ReadFields()
                    Dim Counter As Integer = 1
                    'Loop through all the fields.

                    Dim r As windreader.wRRow
                    Dim fieldData As String
                    For Each fieldData In currentRow
                        m = fieldData
                        'check to see if this "a real latitude" and handle it
                        m = m.Replace(",", ".")
                        Dim ae As Double = 0.0
                        If Double.TryParse(m, ae) = True Then
                            ' Same mapping as ProcessFile_A: the first numeric field is Alt, the
                            ' second Dir and the third Spd, with non-numeric fields skipped.
                            If Counter = 1 Then Alt = CDbl(m.Trim)
                            If Counter = 2 Then Dir = CDbl(m.Trim)
                            If Counter = 3 Then Spd = CDbl(m.Trim)

                            Counter += 1
                        End If
                    Next

                    'add results to datatable; a line without a number (a header) adds none
                    r = Main.wr.NewRow
                    r.Alt = Alt
                    r.Dir = Dir
                    r.Spd = Spd
                    If Counter > 1 Then Main.wr.Rows.Add(r)


                Catch ex As FileIO.MalformedLineException

                End Try

            End While

        End Using

        If Main.wrs.Rows.Count() = 0 Then Main.wrs.Rows.Add()
        Main.wrs(0).Id = Winds.windSet.Id
        Main.wrs(0).DirMagTrue = "True"
        Main.wrs(0).DirToFrom = "From"
        Main.wrs(0).AltUnits = Winds.windSet.AltUnits
        Main.wrs(0).SpdUnits = Winds.windSet.SpdUnits
        Main.wrs(0).AglAmsl = "Agl"
        Main.wrs(0).Elevation = Winds.windSet.Elevation
        ' The magnetic variation comes from the user's settings rather than from the file, as the
        ' header reader notes.
        Main.wrs(0).MagVariation = My.Settings.magVar
    End Sub


    ''' <summary>
    ''' Clears both tables here because ProcessFile_C2 only adds rows and never clears them.
    ''' </summary>
    Private Sub ProcessFile_C() 'windsond winds
        findUnits()
        Main.wrs.Clear()
        Main.wr.Clear()
        ProcessFile_C2()
    End Sub

    Private Sub ProcessFile_C2()
        'Get data information
        Dim m As String = ""

        Using MyReader As New Microsoft.VisualBasic.FileIO.TextFieldParser(Winds.loadPath)
            With MyReader
                .TextFieldType = FileIO.FieldType.Delimited
                ' Fields are split on commas, so the comma-to-point replacement below only matters
                ' for quoted fields that contain commas.
                .SetDelimiters(",")
                While Not .EndOfData
                    Try
                        Dim currentRow As String() = .ReadFields()
                        Dim Counter As Integer = 1
                        'Loop through all the fields.

                        Dim r As windreader.wRRow
                        Dim fieldData As String
                        For Each fieldData In currentRow
                            m = fieldData
                            'check to see if this "a real latitude" and handle it
                            m = m.Replace(",", ".")
                            Dim ae As Double = 0.0
                            If Double.TryParse(m, ae) = True Then
                                If Counter = 1 Then Alt = CDbl(m.Trim)
                                If Counter = 2 Then Dir = CDbl(m.Trim)
                                If Counter = 3 Then Spd = CDbl(m.Trim)

                                Counter += 1
                            ElseIf fDate = Nothing Then
                                Date.TryParse(fieldData, fDate)
                            End If
                        Next
                        'add results to datatable; a line without a number (a header) adds none
                        r = Main.wr.NewRow
                        r.Alt = Alt
                        r.Dir = Dir
                        r.Spd = Spd
                        If Counter > 1 Then Main.wr.Rows.Add(r)

                    Catch ex As FileIO.MalformedLineException

                    End Try
                End While
            End With
        End Using

        If Main.wrs.Rows.Count() = 0 Then Main.wrs.Rows.Add()
        ' Unlike ProcessFile_A, the date is written with the current culture's default format.
        Main.wrs(0).Id = fDate.ToString
        Main.wrs(0).DirMagTrue = "True"
        Main.wrs(0).DirToFrom = "From"
        Main.wrs(0).AltUnits = Winds.windSet.AltUnits
        Main.wrs(0).SpdUnits = Winds.windSet.SpdUnits
        Main.wrs(0).AglAmsl = "Agl"
        Main.wrs(0).Elevation = Winds.windSet.Elevation
        Main.wrs(0).MagVariation = My.Settings.magVar

    End Sub


    Private Sub ProcessFile_D()

    End Sub

    Private Sub ProcessFile_E()

    End Sub

    ''' <summary>
    ''' Both tables are read from the same XML document; each ReadXml loads only the elements that
    ''' match its own table.
    ''' </summary>
    Private Sub ProcessFile_F() 'WindReader XML file load

        Main.wr.Clear()
        Main.wrs.Clear()

        Try
            Main.wr.ReadXml(Winds.loadPath)
            Main.wrs.ReadXml(Winds.loadPath)
            Winds.windsDGV.DataSource = Main.wr
            Winds.dgv2.DataSource = Main.wrs
            ' Gives each row a False Selected value where the file left it empty. A file without a
            ' Selected column throws here and shows the message below.
            For Each row As DataRow In Main.wr.Rows
                If IsDBNull(row.Item("Selected")) Then
                    row.Item("Selected") = False
                End If
            Next
        Catch ex As Exception
            ' Displays the MessageBox.
            MessageBox.Show("There were problems in the XML file so your windreader data may have errors.", "Import Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    ''' <summary>
    ''' Only the wind rows come from the XML; the settings row is built with fixed values after the
    ''' Try block, even when loading failed.
    ''' </summary>
    Private Sub ProcessFile_G() 'TeamWinds XML file load

        Main.wr.Clear()
        Main.wrs.Clear()

        Try
            Main.wr.ReadXml(Winds.loadPath)

            Winds.windsDGV.DataSource = Main.wr
            Winds.dgv2.DataSource = Main.wrs
            For Each row As DataRow In Main.wr.Rows
                If IsDBNull(row.Item("Selected")) Then
                    row.Item("Selected") = False
                End If
            Next
        Catch ex As Exception
            ' Displays the MessageBox.
            MessageBox.Show("There were problems in the XML file so your windreader data may have errors.", "Import Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

        If Main.wrs.Rows.Count() = 0 Then Main.wrs.Rows.Add()
        ' TeamWinds directions are stored as magnetic and "To", unlike ProcessFile_B and
        ' ProcessFile_C, which use "True" and "From".
        Main.wrs(0).Id = "Team winds"
        Main.wrs(0).DirMagTrue = "Mag"
        Main.wrs(0).DirToFrom = "To"
        Main.wrs(0).AltUnits = Winds.windSet.AltUnits
        Main.wrs(0).SpdUnits = Winds.windSet.SpdUnits
        Main.wrs(0).AglAmsl = Winds.windSet.AglAmsl
        Main.wrs(0).Elevation = Winds.windSet.Elevation
        Main.wrs(0).MagVariation = ""

    End Sub

    ''' <summary>
    ''' Scans every line of the file, so a later match overwrites an earlier one. Nothing here
    ''' resets windSet, so a file with no unit markers keeps the units already held.
    ''' </summary>
    Private Sub findUnits()
        Using MyReader As New Microsoft.VisualBasic.FileIO.TextFieldParser(Winds.loadPath)

            While Not MyReader.EndOfData
                Dim currentRow As String = MyReader.ReadLine()

                ' CompareMethod.Text makes the match case-insensitive. If one line holds both
                ' "[ft]" and "[m]", the later "[m]" test wins and sets Meters.
                If InStr(currentRow, "[ft]", CompareMethod.Text) > 0 Then Winds.windSet.AltUnits = "Feet"
                If InStr(currentRow, "[m]", CompareMethod.Text) > 0 Then Winds.windSet.AltUnits = "Meters"
                If InStr(currentRow, "[kn]", CompareMethod.Text) > 0 Then Winds.windSet.SpdUnits = "Kts"
                If InStr(currentRow, "[m/s]", CompareMethod.Text) > 0 Then Winds.windSet.SpdUnits = "M/S"
                If InStr(currentRow, "[km/h]", CompareMethod.Text) > 0 Then Winds.windSet.SpdUnits = "Km/H"

                'get units for tawhiri file
                If InStr(currentRow, "(ft msl)", CompareMethod.Text) > 0 Then Winds.windSet.AltUnits = "Feet"
                If InStr(currentRow, "(m msl)", CompareMethod.Text) > 0 Then Winds.windSet.AltUnits = "Meters"
                If InStr(currentRow, "(ft amsl)", CompareMethod.Text) > 0 Then Winds.windSet.AltUnits = "Feet"
                If InStr(currentRow, "(m amsl)", CompareMethod.Text) > 0 Then Winds.windSet.AltUnits = "Meters"

                If InStr(currentRow, "(kn)", CompareMethod.Text) > 0 Then Winds.windSet.SpdUnits = "Kts"
                If InStr(currentRow, "(m/s)", CompareMethod.Text) > 0 Then Winds.windSet.SpdUnits = "M/S"
                If InStr(currentRow, "(km/h)", CompareMethod.Text) > 0 Then Winds.windSet.SpdUnits = "Km/H"

                If InStr(currentRow, "(true deg)", CompareMethod.Text) > 0 Then Winds.windSet.DirMagTrue = "True"
                If InStr(currentRow, "(Magnetic deg)", CompareMethod.Text) > 0 Then Winds.windSet.DirMagTrue = "Magnetic"

            End While

        End Using
    End Sub


    ''' <summary>
    ''' Reads only the second line of the file, as comma-separated ID and elevation fields.
    ''' </summary>
    Private Sub ProcessFile_B_Header()
        If System.IO.File.Exists(Winds.loadPath) = False Then
            MsgBox("File location not set", MsgBoxStyle.Exclamation, "Warning")
            Exit Sub
        End If

        Dim currentField As String

        Using MyReader As New Microsoft.VisualBasic.FileIO.TextFieldParser(Winds.loadPath)
            MyReader.TextFieldType = FileIO.FieldType.Delimited
            MyReader.SetDelimiters(",")
            Dim currentRow As String()
            Dim currentRecord As Integer = 0

            'Skip over top row in file
            MyReader.ReadLine()

            'Read the header row - do not need RH column for magnet error, use settings value
            Try
                currentRow = MyReader.ReadFields()
                currentRecord += 1
                Dim currentColumn As Integer = 1
                'Loop through all the fields.
                For Each currentField In currentRow
                    If currentColumn = 1 Then 'First column
                        ' Trimmed so that padding around the ID does not end up in windSet.Id.
                        newID = Trim(currentField)

                    ElseIf currentColumn = 2 Then
                        ' The elevation field must be at least 13 characters long and end in a
                        ' two-character unit; any other ends the header read with a message.
                        Dim TempStringHolder As String = currentField.Substring(13)
                        ' Drops the first 13 characters as a label and the last 2 as the unit. For
                        ' example, "Elevation:   245.6ft" gives "245.6".
                        Main.Elevation = CDbl(Trim(TempStringHolder.Remove(TempStringHolder.Length - 2)))  'remove last 2 charataces (ft or m)
                        ' Math.Round with no mode rounds halves to even: 245.6 becomes 246, and
                        ' 244.5 becomes 244.
                        Main.Elevation = Math.Round(Main.Elevation, 0) ' remove extra decimal data
                        Winds.windSet.Elevation = Main.Elevation
                        Winds.windSet.Id = newID
                    End If
                    currentColumn += 1
                Next
                ' Leaves after the first data row, so only one header line is ever read.
                Exit Sub


            Catch ex As Microsoft.VisualBasic.FileIO.MalformedLineException
                ' A malformed line or a bad elevation field only shows a message. windSet.Id and
                ' Elevation then keep their earlier values, and ProcessFile_B goes on to read the
                ' rows.
                MsgBox("Line " & ex.Message & "is not valid and will be skipped.")
            Catch ex As Exception
                MsgBox("The header line is not valid and will be skipped.")
            End Try
        End Using
    End Sub

End Module
