Imports SDmon.sdmon_databaseDataSetTableAdapters

''' <summary>
''' The TableAdapters as the program uses them, on a database made from the shipped schema.
''' </summary>
Public Class TableAdapterTests

    ''' <summary>
    ''' Adds a row, changes another and deletes a third in the table, writes it with the adapter's
    ''' Update, and returns the table filled again from the database.
    ''' </summary>
    Private Shared Function RoundTrip(Of T As DataTable)(table As T, fill As Action(Of T), update As Func(Of T, Integer), added As Object(), changedColumn As String, changedValue As Object) As T
        ' Filling first makes rows 0 and 1 unchanged rows read from the database, so the next
        ' edits give exactly one Added, one Modified and one Deleted row.
        fill(table)
        ' Rows.Add places the array's values in column order, so added must list every column in
        ' that order.
        table.Rows.Add(added)
        table.Rows(0)(changedColumn) = changedValue
        table.Rows(1).Delete()
        ' Update returns the rows affected: one insert, one update and one delete give 3.
        Assert.Equal(3, update(table))
        ' Filling again reads back what Update wrote, so the callers' assertions check the file,
        ' not the edited rows in memory.
        fill(table)
        Return table
    End Function

    <Fact>
    Public Sub TablesAdapterUpdateWritesAddedChangedAndDeletedRows()
        Using db As New TestDatabase()
            ' Each table gets two rows, F1 and F2, so RoundTrip changes the first and deletes the
            ' second.
            For Each id In {"F1", "F2"}
                db.Insert("func_maps", "E1", id, 10)
                db.Insert("func_factors", "E1", id, 1.0, 0.0)
                db.Insert("func_runtime", id, 0, 0)
                db.Insert("flag_maps", "E1", id, 3, "7")
            Next
            db.Insert("ecu_dtcs", 1, 10, 0, 1)
            db.Insert("ecu_dtcs", 1, 11, 1, 1)

            ' func_maps: text ids, as in its Delete and Update commands.
            Dim maps = New func_mapsTableAdapter()
            Dim funcMaps = RoundTrip(New sdmon_databaseDataSet.func_mapsDataTable(), AddressOf maps.Fill, AddressOf maps.Update, {"E1", "F3", 30}, "func_addr", 99)
            ' F1 was row 0 and now has func_addr 99, F2 was deleted, and F3 arrives with 30;
            ' sorting the strings keeps the check free of the order the rows come back in.
            Assert.Equal({"F1:99", "F3:30"}, funcMaps.Rows.Cast(Of DataRow).Select(Function(r) r("func_id") & ":" & r("func_addr")).OrderBy(Function(s) s))

            Dim factorsAdapter = New func_factorsTableAdapter()
            Dim factors = RoundTrip(New sdmon_databaseDataSet.func_factorsDataTable(), AddressOf factorsAdapter.Fill, AddressOf factorsAdapter.Update, {"E1", "F3", 0.5, 2.0}, "scale", 4.25)
            ' Formatting with the invariant culture writes 4.25 with a dot whatever the machine's
            ' culture is.
            Assert.Equal({"F1:4.25", "F3:0.5"}, factors.Rows.Cast(Of DataRow).Select(Function(r) r("func_id") & ":" & CDbl(r("scale")).ToString(Globalization.CultureInfo.InvariantCulture)).OrderBy(Function(s) s))

            Dim runtimeAdapter = New func_runtimeTableAdapter()
            Dim runtime = RoundTrip(New sdmon_databaseDataSet.func_runtimeDataTable(), AddressOf runtimeAdapter.Fill, AddressOf runtimeAdapter.Update, {"F3", False, True}, "refresh", True)
            ' Concatenating a Boolean gives "True" or "False", so each string reads id, refresh,
            ' log.
            Assert.Equal({"F1:True:False", "F3:False:True"}, runtime.Rows.Cast(Of DataRow).Select(Function(r) r("func_id") & ":" & r("refresh") & ":" & r("log")).OrderBy(Function(s) s))

            ' flag_maps: the column bit# is read by the unbracketed SELECT and written by the
            ' bracketed INSERT, UPDATE and DELETE.
            Dim flagMapsAdapter = New flag_mapsTableAdapter()
            Dim flagMaps = RoundTrip(New sdmon_databaseDataSet.flag_mapsDataTable(), AddressOf flagMapsAdapter.Fill, AddressOf flagMapsAdapter.Update, {"E1", "F3", 5, "8"}, "bit#", 6)
            ' F1 now has bit# 6 and still flag 7; F3 was added with bit# 5 and flag "8".
            Assert.Equal({"F1:6:7", "F3:5:8"}, flagMaps.Rows.Cast(Of DataRow).Select(Function(r) r("func_id") & ":" & r("bit#") & ":" & r("flag_id")).OrderBy(Function(s) s))

            Dim dtcsAdapter = New ecu_dtcsTableAdapter()
            Dim ecuDtcs = RoundTrip(New sdmon_databaseDataSet.ecu_dtcsDataTable(), AddressOf dtcsAdapter.Fill, AddressOf dtcsAdapter.Update, {1, 12, 2, 1}, "pattern_pos", 4)
            ' The dtc with id 10 now has pattern_pos 4, the one with 11 was deleted, and 12 was
            ' added with 2.
            Assert.Equal({"10:4", "12:2"}, ecuDtcs.Rows.Cast(Of DataRow).Select(Function(r) r("dtc_id") & ":" & r("pattern_pos")).OrderBy(Function(s) s))
        End Using
    End Sub

    <Fact>
    Public Sub FuncMapsInsertTakesTextIds()
        Using db As New TestDatabase()
            Dim adapter = New func_mapsTableAdapter()

            ' Insert returns the rows affected, 1 for each call.
            Assert.Equal(1, adapter.Insert("E1", "RPM", 42))
            Assert.Equal(1, adapter.Insert("E1", "MAP", Nothing))

            Dim table = adapter.GetData()
            ' The Nothing passed as func_addr is stored as NULL, which ToString turns into an
            ' empty string, giving "MAP:".
            Assert.Equal({"MAP:", "RPM:42"}, table.Rows.Cast(Of DataRow).Select(Function(r) r("func_id") & ":" & r("func_addr").ToString()).OrderBy(Function(s) s))
            ' A null ECU id is refused by the adapter with ArgumentNullException.
            Assert.Throws(Of ArgumentNullException)(Function() adapter.Insert(Nothing, "RPM", 1))
        End Using
    End Sub

    <Fact>
    Public Sub EcuListShowsIdDashDescription()
        Using db As New TestDatabase()
            db.Insert("ecus", "0A", "Engine")
            db.Insert("ecus", "12", "Gearbox")

            Dim table = New v_ecus1TableAdapter().GetData()

            ' Expr1 is the view's text column, built as the id, " - " and the description.
            Assert.Equal({"0A|0A - Engine", "12|12 - Gearbox"}, table.Rows.Cast(Of DataRow).Select(Function(r) r("ecu_id") & "|" & r("Expr1")).OrderBy(Function(s) s))
        End Using
    End Sub

    <Fact>
    Public Sub FuncRuntimeCountsAndUpdateRefreshByLog()
        Using db As New TestDatabase()
            db.Insert("func_runtime", "F1", 1, 0)
            db.Insert("func_runtime", "F2", 0, 1)
            db.Insert("func_runtime", "F3", 0, 1)
            db.Insert("func_runtime", "F4", 0, 0)
            Dim adapter = New func_runtimeTableAdapter()

            ' Two rows, F2 and F3, have log set, and only F1 has refresh set.
            Assert.Equal(2, adapter.log_records_count())
            Assert.Equal(1, adapter.refresh_records_count())
            ' UpdateRefreshByLog affects the 2 rows with log set, F2 and F3.
            Assert.Equal(2, adapter.UpdateRefreshByLog())
            Assert.Equal(3, adapter.refresh_records_count())
            ' F1 keeps refresh although its log is 0, so the update sets refresh and does not
            ' clear it; CObj makes the expected array Object() to match Query's List(Of Object).
            Assert.Equal({CObj("F1"), "F2", "F3"}, db.Query("SELECT func_id FROM func_runtime WHERE refresh = 1 ORDER BY func_id"))
        End Using
    End Sub

    <Fact>
    Public Sub DtcsOfAnEcuByteAreListed()
        Using db As New TestDatabase()
            db.Insert("dtcs", 10, "P0100", "Air flow")
            db.Insert("dtcs", 11, "P0200", "Injector")
            db.Insert("dtcs", 12, "P0300", "Misfire")
            db.Insert("ecu_dtcs", 5, 10, 0, 1)
            db.Insert("ecu_dtcs", 5, 11, 1, 2)
            db.Insert("ecu_dtcs", 6, 12, 0, 1)

            ' Of the rows for ECU 5, passed as the text "5", only dtc 10 has 1 as its fourth
            ' value; dtc 11 has 2, and dtc 12 belongs to ECU 6.
            Dim table = New v_dtcsTableAdapter().GetData("5", 1)

            Assert.Equal({"P0100 Air flow"}, table.Rows.Cast(Of DataRow).Select(Function(r) r("dtc_code") & " " & r("dtc_desc")))
        End Using
    End Sub

    <Fact>
    Public Sub FlagsOfAnEcuFunctionAreListed()
        Using db As New TestDatabase()
            db.Insert("funcs", "F1", "Idle", 1)
            db.Insert("funcs", "F2", "Fan", 2)
            db.Insert("flags", 7, "Idle switch", "open", "closed")
            db.Insert("flags", 8, "Fan relay", "off", "on")
            db.Insert("flag_maps", "E1", "F1", 0, "7")
            db.Insert("flag_maps", "E1", "F2", 0, "8")
            db.Insert("flag_maps", "E2", "F1", 1, "8")

            ' The second argument matches func_number, which is 1 only for F1, so E1's F1 row with
            ' flag 7 is listed, while E1's F2 and E2's F1 are not.
            Dim table = New v_flagsTableAdapter().GetData("E1", 1)

            Assert.Equal({"Idle switch:open:closed:1"}, table.Rows.Cast(Of DataRow).Select(Function(r) r("flag_desc") & ":" & r("val_0") & ":" & r("val_1") & ":" & r("func_number")))
        End Using
    End Sub

    <Fact>
    Public Sub FunctionListsFollowMapsRefreshAndLog()
        Using db As New TestDatabase()
            db.Insert("funcs", "F1", "Speed", 1)
            db.Insert("funcs", "F2", "Rpm", 2)
            db.Insert("funcs", "F3", "Air", 3)
            db.Insert("func_maps", "E1", "F1", 10)
            db.Insert("func_maps", "E1", "F2", 11)
            db.Insert("func_maps", "E2", "F3", 12)
            db.Insert("func_runtime", "F1", 1, 0)
            db.Insert("func_runtime", "F2", 0, 1)
            db.Insert("func_runtime", "F3", 0, 0)

            ' Turns a table into sorted "func_id=func_number" strings, so the three views below
            ' can be compared the same way.
            Dim numbers = Function(t As DataTable) t.Rows.Cast(Of DataRow).Select(Function(r) r("func_id") & "=" & r("func_number")).OrderBy(Function(s) s).ToArray()
            ' E1 maps F1 and F2; F3 is mapped only to E2.
            Assert.Equal({"F1=1", "F2=2"}, numbers(New v_funcs_allTableAdapter().GetData("E1")))
            ' The refresh and log lists follow func_runtime alone: F1 has refresh set and F2 has
            ' log set.
            Assert.Equal({"F1=1"}, numbers(New v_funcs_refTableAdapter().GetData()))
            Assert.Equal({"F2=2"}, numbers(New v_funcs_logTableAdapter().GetData()))
        End Using
    End Sub
End Class
