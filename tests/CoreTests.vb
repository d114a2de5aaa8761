Imports DominoConverter

Public Class CoreTests

    ''' <summary>
    ''' Writes the text to a new temp file and returns its path. The file is not deleted afterwards,
    ''' and the second converter test uses an existing path so that appending ".nema" gives one that
    ''' does not exist.
    ''' </summary>
    Private Shared Function TempFile(text As String) As String
        Dim path = IO.Path.GetTempFileName()
        File.WriteAllText(path, text)
        Return path
    End Function

    ''' <summary>
    ''' Destination table with one column of each type the converter must parse: String, Decimal,
    ''' Integer, DateTime and Boolean. Columns are filled by the names in the file's header row, so
    ''' a header the table lacks, such as Ostalo, is ignored.
    ''' </summary>
    Private Shared Function TypedTable() As DataTable
        Dim table As New DataTable("T")
        table.Columns.Add("Naziv", GetType(String))
        table.Columns.Add("Iznos", GetType(Decimal))
        table.Columns.Add("Kolicina", GetType(Integer))
        table.Columns.Add("Datum", GetType(DateTime))
        table.Columns.Add("Aktivan", GetType(Boolean))
        Return table
    End Function

    <Fact>
    Public Sub TextConverter_fills_typed_columns_from_a_delimited_file()
        Gui.Run(Sub()
                    Dim table = TypedTable()
                    ' " Stol " is trimmed to Stol. "12.50" becomes 12.5 and ",5" becomes 0.5, so
                    ' both separators are read as decimal points. Dates are read day first, and
                    ' "1"/"0" become True/False. The blank line adds no row, and empty Kolicina
                    ' and Iznos cells become 0, not DBNull.
                    Dim path = TempFile("Naziv;Iznos;Kolicina;Datum;Aktivan;Ostalo" & vbCrLf &
                                        " Stol ;12.50;3;15.01.2024;1;x" & vbCrLf & vbCrLf &
                                        "Stolac;,5;;02.03.2024;0;y" & vbCrLf &
                                        "Ormar;;7;10.10.2023;;z" & vbCrLf)
                    Gui.Answer()
                    ' Convert takes the table, the field delimiter, the file path and the line
                    ' terminator, and fills the passed table in place. The empty Gui.Messages
                    ' shows that no line raised an error.
                    Call New TextConverter().Convert(table, ";", path, vbCrLf)
                    Assert.Empty(Gui.Messages)
                    ' Three data lines remain: the header row is not added and the empty line is
                    ' skipped.
                    Assert.Equal(3, table.Rows.Count)
                    Assert.Equal("Stol", table.Rows(0)("Naziv"))
                    Assert.Equal(12.5D, CDec(table.Rows(0)("Iznos")))
                    Assert.Equal(3, table.Rows(0)("Kolicina"))
                    Assert.Equal(New Date(2024, 1, 15), table.Rows(0)("Datum"))
                    Assert.Equal(True, table.Rows(0)("Aktivan"))
                    Assert.Equal(0.5D, CDec(table.Rows(1)("Iznos")))
                    Assert.Equal(0, table.Rows(1)("Kolicina"))
                    Assert.Equal(False, table.Rows(1)("Aktivan"))
                    Assert.Equal(0D, CDec(table.Rows(2)("Iznos")))
                End Sub)
    End Sub

    <Fact>
    Public Sub TextConverter_stops_at_a_bad_value_and_keeps_the_rows_before_it()
        Gui.Run(Sub()
                    Dim table = TypedTable()
                    ' "3.5" cannot go into the Integer column Kolicina, so conversion stops at the
                    ' second data line.
                    Dim path = TempFile("Naziv;Kolicina" & vbCrLf & "Stol;3" & vbCrLf & "Stolac;3.5" & vbCrLf & "Ormar;1" & vbCrLf)
                    Gui.Answer()
                    Call New TextConverter().Convert(table, ";", path, vbCrLf)
                    ' The row added before the failure stays in the table, and the line after it
                    ' (Ormar) is not added. The single message quotes the whole offending raw
                    ' line.
                    Assert.Equal(1, table.Rows.Count)
                    Assert.Contains("Stolac;3.5", Gui.Messages.Single())

                    Gui.Answer()
                    ' A missing file is reported through a message, not an exception.
                    Call New TextConverter().Convert(TypedTable(), ";", path & ".nema", vbCrLf)
                    Assert.Contains("ne postoji", Gui.Messages.Single())
                End Sub)
    End Sub

    <Fact>
    Public Sub Row_copies_match_columns_by_name_and_respect_read_only_columns()
        Gui.Run(Sub()
                    Dim source As New DataTable()
                    source.Columns.Add("CID", GetType(Integer))
                    source.Columns.Add("SIFRA", GetType(String))
                    source.Columns.Add("SAMO_IZVOR", GetType(String))
                    source.Rows.Add(7, "A1", "x")
                    Dim target As New DataTable()
                    target.Columns.Add("CID", GetType(Integer)).ReadOnly = True
                    target.Columns.Add("SIFRA", GetType(String)).ReadOnly = True
                    target.Columns.Add("NAZIV", GetType(String))

                    ' CopyRows fills a clone of the target and writes the source values even into
                    ' read-only columns. Afterwards CID in the clone is no longer read-only.
                    ' SAMO_IZVOR exists only in the source, so it has nowhere to go.
                    Dim form As New BaseImporterForm()
                    Dim copied = target.Clone()
                    form.CopyRows(source, copied)
                    Assert.Equal(7, copied.Rows(0)("CID"))
                    Assert.Equal("A1", copied.Rows(0)("SIFRA"))
                    Assert.False(copied.Columns("CID").ReadOnly)

                    Dim row = target.NewRow()
                    row("NAZIV") = "n"
                    ' CopyRow, unlike CopyRows, honours ReadOnly: SIFRA stays DBNull even though
                    ' the source has a value.
                    form.CopyRow(source.Rows(0), row)
                    Assert.True(IsDBNull(row("SIFRA")))

                    row = target.NewRow()
                    ' CopySingleRowData treats the two read-only columns differently. CID stays
                    ' DBNull and keeps its ReadOnly flag. SIFRA receives its value and its column
                    ' is left writable. The row comes from target.NewRow(), so this flag change is
                    ' visible on target itself.
                    CopySingleRowData(source.Rows(0), row)
                    Assert.True(IsDBNull(row("CID")))
                    Assert.Equal("A1", row("SIFRA"))
                    Assert.True(target.Columns("CID").ReadOnly)
                    Assert.False(target.Columns("SIFRA").ReadOnly)
                End Sub)
    End Sub

    <Fact>
    Public Sub NullFunc_maps_database_nulls_to_defaults()
        ' DBNull maps to the type's default (0, 0D, False) or to an explicit fallback. ToString
        ' uses its fallback only for an empty string, so DBNull gives "" while "" gives "x".
        ' ToStringRemoveDelimiter turns ";" into "," and Nothing into "".
        ' ToDateTimeAllowingNothing returns a fixed early date instead of Nothing.
        Assert.Equal(0, NullFunc.ToInteger(DBNull.Value))
        Assert.Equal(5, NullFunc.ToInteger(DBNull.Value, 5))
        Assert.Equal(12, NullFunc.ToInteger("12"))
        Assert.Null(NullFunc.ToIntegerIfNullable(DBNull.Value))
        Assert.Equal(4, NullFunc.ToIntegerIfNullable(4).Value)
        Assert.Equal("", NullFunc.ToString(DBNull.Value, "x"))
        Assert.Equal("x", NullFunc.ToString("", "x"))
        Assert.Equal("a,b", NullFunc.ToStringRemoveDelimiter("a;b"))
        Assert.Equal("", NullFunc.ToStringRemoveDelimiter(Nothing))
        Assert.Equal(0D, NullFunc.ToDecimal(DBNull.Value))
        Assert.False(NullFunc.ToBoolean(Nothing))
        Assert.True(NullFunc.ToBoolean(1))
        Assert.Equal(New Date(1900, 1, 1), NullFunc.ToDateTimeAllowingNothing(DBNull.Value))
        Assert.Equal(New Date(2000, 2, 3), NullFunc.ToDateTime(DBNull.Value, New Date(2000, 2, 3)))
    End Sub

    <Fact>
    Public Sub BugResolver_reads_hours_and_amounts_as_decimals()
        Gui.Run(Sub()
                    ' Answer is primed once before the calls, because the last case below shows a
                    ' message.
                    Gui.Answer()
                    Assert.Equal(0D, BugResolver.GetDecimalValue(DBNull.Value))
                    ' Times are read as hours with the minutes as the two decimal digits, not as a
                    ' fraction of an hour. 08:30 on the OLE automation base day gives 8.3, not
                    ' 8.5, and the text form with 08:05 gives 8.05. "12,75" gives 12.75, a string
                    ' of only a comma and spaces gives 0, and a Double passes through.
                    Assert.Equal(8.3D, BugResolver.GetDecimalValue(New Date(1899, 12, 30, 8, 30, 0)))
                    Assert.Equal(8.05D, BugResolver.GetDecimalValue("30.12.1899 08:05:00"))
                    Assert.Equal(0D, BugResolver.GetDecimalValue(" , "))
                    Assert.Equal(12.75D, BugResolver.GetDecimalValue("12,75"))
                    Assert.Equal(3D, BugResolver.GetDecimalValue(3.0))
                    Assert.Empty(Gui.Messages)
                    ' Text that is neither a time nor a number returns -1 and shows exactly one
                    ' message.
                    Assert.Equal(-1D, BugResolver.GetDecimalValue("abc"))
                    Assert.Single(Gui.Messages)
                End Sub)
    End Sub

    <Fact>
    Public Sub Status_bar_shows_text_and_every_tenth_progress_step()
        Gui.Run(Sub()
                    ' ShowStatus writes the text into panel 0 and makes the progress panel 1
                    ' visible; HideStatus undoes both.
                    Dim form As New BaseImporterForm()
                    Gui.Open(form)
                    form.ShowStatus("Uvoz")
                    Assert.Equal("Uvoz", form.StatusBar.Panels(0).Text)
                    Assert.True(form.StatusBar.Panels(1).Visible)
                    ' Progress reaches the bar only on values divisible by ten: 37 leaves the bar
                    ' at its initial 0, and 40 sets it to 40.
                    form.ShowProgress(37)
                    Assert.Equal(0, form.StatusBar.Panels(1).ProgressBarInfo.Value)
                    form.ShowProgress(40)
                    Assert.Equal(40, form.StatusBar.Panels(1).ProgressBarInfo.Value)
                    form.HideStatus()
                    Assert.Equal("", form.StatusBar.Panels(0).Text)
                    Assert.False(form.StatusBar.Panels(1).Visible)
                End Sub)
    End Sub
End Class

Public Class GridTests

    <Fact>
    Public Sub GenericGrid_shows_the_first_table_and_follows_the_current_row()
        Gui.Run(Sub()
                    ' ZAG is added first and is the table the grid must show. STA exists to show
                    ' that a later table is not picked.
                    Dim ds As New DataSet()
                    Dim zag = ds.Tables.Add("ZAG")
                    zag.Columns.Add("BROJ", GetType(Integer))
                    zag.Columns.Add("PARTNER", GetType(String))
                    zag.Rows.Add(1, "A")
                    zag.Rows.Add(2, "B")
                    ds.Tables.Add("STA").Columns.Add("X")

                    Dim form As New Form()
                    Dim grid As New GenericGrid With {.Dock = DockStyle.Fill}
                    form.Controls.Add(grid)
                    Dim bs As New BindingSource(ds, "ZAG")
                    Dim layouts = 0
                    Dim activated As New List(Of Object)
                    ' layouts counts PrivateInitializeLayout events. activated records the BROJ of
                    ' the BindingSource's current row on each AfterRowActivate, which shows
                    ' whether the grid moves the binding position.
                    AddHandler grid.PrivateInitializeLayout, Sub() layouts += 1
                    AddHandler grid.AfterRowActivate, Sub() activated.Add(CType(bs.Current, DataRowView)("BROJ"))
                    Gui.Open(form)

                    ' Binding the whole DataSet shows its first table with both rows and raises
                    ' the layout event once.
                    grid.DataSource = ds
                    Assert.Equal(1, layouts)
                    Assert.Equal(2, grid.Rows.Count)
                    Assert.True(grid.DisplayLayout.Bands(0).Columns.Contains("PARTNER"))

                    ' Rebinding to a BindingSource raises the layout event a second time. Hiding a
                    ' band column and setting a header caption show up in the grid columns'
                    ' Visible and HeaderText once DoEvents lets the pending messages run.
                    grid.DataSource = bs
                    grid.DisplayLayout.Bands(0).Columns("PARTNER").Hidden = True
                    grid.DisplayLayout.Bands(0).Columns("BROJ").Header.Caption = "Broj"
                    Application.DoEvents()
                    Assert.Equal(2, layouts)
                    Assert.False(grid.Columns("PARTNER").Visible)
                    Assert.Equal("Broj", grid.Columns("BROJ").HeaderText)

                    ' Making a cell in the second row current activates that row and moves the
                    ' BindingSource, so the last recorded BROJ is 2.
                    grid.CurrentCell = grid.Rows(1).Cells("BROJ")
                    Application.DoEvents()
                    Assert.Equal(2, activated.Last())
                End Sub)
    End Sub
End Class
