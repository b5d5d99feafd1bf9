Imports Mono.Data.Sqlite
Imports vbSoil02.dbSoilsDataSetTableAdapters

' The forms share one X display: one test at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class SoilTests

    ' A database of the test's own. Mono reads no config file for a test's settings, so the test sets the one the adapter reads.
    Private Shared Function NewDatabase(ParamArray soilTypes() As String) As SqliteConnection
        ' Each call points the shared setting at a fresh temporary file, so each test works on its
        ' own database; the setting has to change before a form or adapter reads it.
        vbSoil02.My.MySettings.Default("dbSoilsConnectionString") = "Data Source=" & IO.Path.GetTempFileName()
        Dim connection As New SqliteConnection(vbSoil02.My.MySettings.Default.dbSoilsConnectionString)
        connection.Open()
        ' Column names that contain spaces and units are bracketed in SQL.
        Execute(connection, "CREATE TABLE data (ID INTEGER PRIMARY KEY, [Soil Type] TEXT, [Friction angle (deg)] REAL, [Limit stress (N/mm2)] REAL, [Density (kN/m3)] REAL, [Winkler (kN/m3)] REAL, Note TEXT)")
        For i = 0 To soilTypes.Length - 1
            ' Row i gets ID i + 1 and friction angle 30 + i, so "Soft clay" as the second row has
            ' ID 2 and angle 31; the other values are the same in every row.
            Execute(connection, "INSERT INTO data VALUES (@id, @type, @angle, 0.25, 18.5, 50000, NULL)", i + 1, soilTypes(i), 30 + i)
        Next
        ' The connection is returned open; callers that only need the file close it at once.
        Return connection
    End Function

    Private Shared Sub Execute(connection As SqliteConnection, sql As String, ParamArray values() As Object)
        Using command As New SqliteCommand(sql, connection)
            ' Values bind to these names by position, so calls pass at most three values, in the
            ' order id, type, angle.
            Dim names = New String() {"@id", "@type", "@angle"}
            For i = 0 To values.Length - 1
                command.Parameters.AddWithValue(names(i), values(i))
            Next
            command.ExecuteNonQuery()
        End Using
    End Sub

    Private Shared Sub ClickMenu(form As frmSoil, menu As Integer)
        ' Clicks the first drop-down item under the top-level menu at the given index.
        CType(form.MainMenuStrip.Items(menu), ToolStripMenuItem).DropDownItems(0).PerformClick()
    End Sub

    <Fact>
    Public Sub MainWindowShowsTheDatabaseRows()
        NewDatabase("Gravel", "Soft clay").Close()
        Using form As New frmSoil()
            form.Show()
            Dim grid = form.Controls.OfType(Of DataGridView)().Single()
            ' Two inserted rows give a count of 3 because the grid's row for new entries counts
            ' too.
            Assert.Equal(3, grid.Rows.Count)
            Dim cells = grid.Rows(1).Cells
            ' The REAL columns come back as Single values, so the expected numbers carry the F
            ' suffix.
            Assert.Equal(New Object() {"Soft clay", 31.0F, 0.25F, 18.5F, 50000.0F},
                         Enumerable.Range(0, 5).Select(Function(c) cells(c).Value).ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub FileCloseClosesTheMainWindow()
        NewDatabase().Close()
        ' No Using block, because closing the form disposes it and the test checks exactly that.
        Dim form As New frmSoil()
        form.Show()
        ClickMenu(form, 0)
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub EachAboutClickOpensAnotherWindow()
        NewDatabase().Close()
        Using form As New frmSoil()
            form.Show()
            ClickMenu(form, 1)
            ClickMenu(form, 1)
            Dim abouts = Application.OpenForms.OfType(Of About)().ToList()
            Assert.Equal(2, abouts.Count)
            ' Closes both windows so they stay out of later tests.
            abouts.ForEach(Sub(about) about.Close())
        End Using
    End Sub

    <Fact>
    Public Sub SecondFillReplacesTheRows()
        Dim table As New dbSoilsDataSet.dataDataTable()
        Dim adapter As New dataTableAdapter()
        Using connection = NewDatabase("Gravel", "Silt")
            adapter.Fill(table)
            ' The delete runs after the first Fill, so the database then holds only the "Silt"
            ' row.
            Execute(connection, "DELETE FROM data WHERE ID = @id", 1)
        End Using
        ' Filling the same table again must leave only the current rows rather than add to those
        ' from the first Fill.
        adapter.Fill(table)
        Assert.Equal(1, table.Count)
        Assert.Equal("Silt", table(0).Soil_Type)
    End Sub
End Class
