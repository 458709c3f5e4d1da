Imports System.Windows.Forms
Imports SDmon

''' <summary>
''' The main window as the program builds it, on a database in a temporary DataDirectory.
''' </summary>
Public Class FormTests

    ''' <summary>
    ''' Searches the whole control tree, so controls nested in tab pages and panels are found too.
    ''' Single throws when the name matches no control or more than one, so a renamed or duplicated
    ''' control fails the test here instead of yielding the wrong one.
    ''' </summary>
    Private Shared Function Find(Of T As Control)(form As Form, name As String) As T
        Return CType(form.Controls.Find(name, True).Single(), T)
    End Function

    Private Shared Function TableOf(form As Form, grid As String) As DataTable
        ' Goes from the grid through its BindingSource to the DataSet table named by DataMember,
        ' so the checks read the rows the table adapter filled, apart from what the grid paints.
        Dim source = CType(Find(Of DataGridView)(form, grid).DataSource, BindingSource)
        Return CType(source.DataSource, DataSet).Tables(source.DataMember)
    End Function

    ''' <summary>Shows the window on one of its tabs, so that the buttons there can be clicked.</summary>
    Private Shared Function Open(Optional tab As String = "Tab_tables") As Form_sdmon
        ' Constructing and showing the form runs its Load handler, which fills every table from
        ' the DataDirectory database, so a TestDatabase must already exist when Open is called.
        Dim form As New Form_sdmon()
        form.Show()
        Dim tabs = Find(Of TabControl)(form, "Tab_categories")
        ' PerformClick raises Click only for a button that can be selected, that is, visible and
        ' enabled; selecting the button's tab and pumping DoEvents gets it there.
        tabs.SelectedTab = Find(Of TabPage)(form, tab)
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>The five committed grids, each with a row that its table holds and one to add.</summary>
    Private Shared ReadOnly Committed As (Grid As String, Commit As String, Refresh As String, Table As String, Held As Object(), Added As Object())() = {
        ("Func_mapsDataGridView", "Button_commitfunc_maps", "Button_refreshfunc_maps", "func_maps", {"0A", "RPM", 16}, {"0A", "MAP", 17}),
        ("Ecu_dtcsDataGridView", "Button_commitecu_dtcs", "Button_refreshecu_dtcs", "ecu_dtcs", {10, 1, 0, 1}, {10, 2, 1, 1}),
        ("Func_factorsDataGridView", "Button_commitfactors", "Button_refreshfactors", "func_factors", {"0A", "RPM", 25.0, 0.0}, {"0A", "MAP", 0.5, 1.0}),
        ("Func_runtimeDataGridView", "Button_commitruntime", "Button_refreshruntime", "func_runtime", {"RPM", True, False}, {"MAP", False, True}),
        ("Flag_mapsDataGridView", "Button_commitflag_maps", "Button_refreshflags_maps", "flag_maps", {"0A", "RPM", 3, "7"}, {"0A", "MAP", 2, "7"})}

    <Fact>
    Public Sub WindowLaysOutItsTabsAndLoadFillsTheGrids()
        Using db As New TestDatabase()
            ' Each table without a commit button gets one row here, and the loop gives each
            ' committed table its Held row, so every grid below should hold exactly one row.
            db.Insert("ecus", "0A", "Engine")
            db.Insert("funcs", "RPM", "Engine speed", 1)
            db.Insert("dtcs", 1, "P0100", "Air flow")
            db.Insert("flags", 7, "Idle switch", "open", "closed")
            For Each c In Committed
                db.Insert(c.Table, c.Held)
            Next

            Using form = Open()
                Assert.Equal({"Settings", "Gauges", "DTCs", "Live data", "Tables", "Charts", "Live chart", "Dyno", "Help"},
                             Find(Of TabControl)(form, "Tab_categories").TabPages.Cast(Of TabPage).Select(Function(p) p.Text))
                ' Controls lists only direct children, so only gauges placed right on the gauges
                ' tab or right in the small-gauge panel are counted.
                Assert.Equal(14, Find(Of Control)(form, "Tab_gauges").Controls.Cast(Of Control).Concat(
                             Find(Of Control)(form, "TableLayoutPanel_smallgauges").Controls.Cast(Of Control)).OfType(Of Prinelix.NeedleGauge.NeedleGauge).Count())

                For Each grid In {"EcusDataGridView", "FuncsDataGridView", "Func_mapsDataGridView", "DtcsDataGridView", "Ecu_dtcsDataGridView",
                                  "Func_factorsDataGridView", "Func_runtimeDataGridView", "FlagsDataGridView", "Flag_mapsDataGridView"}
                    ' The table and the grid are counted separately; the grid's empty new row is
                    ' left out, so matching counts show the grid was bound back after its fill.
                    Assert.Equal(1, TableOf(form, grid).Rows.Count)
                    Assert.Equal(1, Find(Of DataGridView)(form, grid).Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
                Next
                ' Column 2 of flag_maps is bit#, which is 3 in the Held row.
                Assert.Equal(3, Find(Of DataGridView)(form, "Flag_mapsDataGridView").Rows(0).Cells(2).Value)
                ' The ECU list shows the v_ecus1 text built from the single ecus row: id, dash,
                ' description.
                Assert.Equal("0A - Engine", Find(Of ComboBox)(form, "ComboBox_ecuids").Text)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub CommitWritesTheRowAddedInItsGrid()
        Using db As New TestDatabase()
            For Each c In Committed
                db.Insert(c.Table, c.Held)
            Next
            Using form = Open()
                For Each c In Committed
                    TableOf(form, c.Grid).Rows.Add(c.Added)
                    Find(Of Button)(form, c.Commit).PerformClick()

                    ' Each table starts with its Held row, so one commit brings the file to 2
                    ' rows; SQLite returns COUNT(*) as a Long, hence 2L.
                    Assert.Equal(2L, db.Query("SELECT COUNT(*) FROM " & c.Table).Single())
                Next
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub CommitOfATakenKeyFailsOutOfTheClick()
        Using db As New TestDatabase()
            db.Insert("func_maps", Committed(0).Held)
            Using form = Open()
                ' Adds a row equal to the Held row already in the file, so the commit's Update
                ' fails on the taken key and the exception leaves the click handler.
                TableOf(form, "Func_mapsDataGridView").Rows.Add(Committed(0).Held)

                ' The error goes on to the application's unhandled-error report.
                Assert.ThrowsAny(Of Exception)(Sub() Find(Of Button)(form, "Button_commitfunc_maps").PerformClick())
                ' The failed commit wrote nothing, so the file keeps its single row.
                Assert.Equal(1L, db.Query("SELECT COUNT(*) FROM func_maps").Single())
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub RefreshShowsRowsWrittenBehindTheWindowsBack()
        Using db As New TestDatabase()
            For Each c In Committed
                db.Insert(c.Table, c.Held)
            Next
            Using form = Open()
                For Each c In Committed
                    ' Writes straight to the file, not through the adapter, so only the Fill that
                    ' the Refresh click runs can bring this row into the table.
                    db.Insert(c.Table, c.Added)

                    Find(Of Button)(form, c.Refresh).PerformClick()

                    Assert.Equal(2, TableOf(form, c.Grid).Rows.Count)
                    ' Column 1 holds the second Added value, for example "MAP" for func_maps,
                    ' showing that the grid itself, not only its table, shows the new row.
                    Assert.Contains(Find(Of DataGridView)(form, c.Grid).Rows.Cast(Of DataGridViewRow), Function(r) c.Added(1).Equals(r.Cells(1).Value))
                Next
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub CloseProgramClosesTheWindow()
        Using db As New TestDatabase()
            Dim form = Open("Tab_settings")
            Dim closed = False
            ' Close raises FormClosed before PerformClick returns, so the flag can be checked
            ' right after the click.
            AddHandler form.FormClosed, Sub() closed = True

            Find(Of Button)(form, "Button_closeprogram").PerformClick()

            Assert.True(closed)
        End Using
    End Sub
End Class
