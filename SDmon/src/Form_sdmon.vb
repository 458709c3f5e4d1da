' Loads every table of a shared typed dataset from the database when the form opens, shows each in
' its grid, and lets the user write edits back or reload one table at a time. Grid loads go
' through FillGrid, which detaches a grid from its data source while its table fills and then
' reattaches it. Each commit button first ends the pending edit on the table's BindingSource and
' then passes the table to its adapter's Update. Each reload button calls FillGrid again for its
' one table.
Imports System.Threading
Imports System.IO
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form_sdmon
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Container for components added in the designer, as the Windows Forms designer pattern uses
    ''' it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    Const DataHeader As Integer = 19
    Const EcuIdHeader As Integer = 16
    Const EcuRstHeader As Integer = 20
    Const CommandHeader As Integer = 15
    Const LiveChartWidth As Integer = 60
    Dim KnownECU As Boolean
    Dim HW_OK As Boolean
    Dim CheckEngine As Boolean
    Dim CurDTC1Array() As Byte
    Dim CurDTC2Array() As Byte
    Dim StorDTC1Array() As Byte
    Dim StorDTC2Array() As Byte
    Dim ATDTCArray() As Byte
    Dim LogMaxSize As Integer
    Dim CSVFileName As String
    Dim CSVWriter As StreamWriter
    Dim RawValue As Byte
    Dim MsgErrorCount As Integer
    Dim RefreshEnabled As Boolean
    Dim LogEnabled As Boolean
    Dim DrawLiveChart As Boolean
    Dim LogRaw As Boolean
    Dim ClearArray As Boolean
    Dim AutoRef As Boolean
    Dim AutoLog As Boolean
    Dim EcuId As String
    Dim CheckSum As Byte
    Dim RXArray() As Byte
    Dim RXPointer As Byte
    Dim RXLength As Byte
    Dim TXArray() As Byte
    Dim FuncIDRefArray() As String
    Dim RefreshArray(,) As Byte
    Dim FuncIDLogArray() As String
    Dim LogArray(,) As Byte
    Dim AnswerArray(,) As Single
    Dim RAPointer As Byte
    Dim LAPointer As Byte
    Dim CurrentPacketREF As Integer
    Dim EcuPacketsREF As Byte
    Dim EcuRemainREF As Byte
    Dim CurrentPacketLOG As Integer
    Dim EcuPacketsLOG As Byte
    Dim EcuRemainLOG As Byte
    Dim RXCnt As Integer
    Dim TXCnt As Integer
    Dim ChkSum As Integer
    Dim SqlStr As String
    Dim SortStr As String
    Dim SqlRecord() As DataRow
    Dim LogCount As Byte
    Dim RefreshCount As Byte
    Dim REFPacketCount As Byte
    Dim LOGPacketCount As Byte
    Dim WheelCal As Single
    Dim lb As Byte
    Dim ub As Byte

    Private Sub Form_sdmon_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The tables that the Tables tab shows, and the ECU list.
        FillGrid(Me.EcusDataGridView, Sub() Me.EcusTableAdapter.Fill(Me.Sdmon_databaseDataSet.ecus))
        ' Every grid goes through FillGrid, so the Mono issue in the FillGrid summary is avoided
        ' during the first load as well.
        FillGrid(Me.FuncsDataGridView, Sub() Me.FuncsTableAdapter.Fill(Me.Sdmon_databaseDataSet.funcs))
        FillGrid(Me.Func_mapsDataGridView, Sub() Me.Func_mapsTableAdapter.Fill(Me.Sdmon_databaseDataSet.func_maps))
        FillGrid(Me.DtcsDataGridView, Sub() Me.DtcsTableAdapter.Fill(Me.Sdmon_databaseDataSet.dtcs))
        FillGrid(Me.Ecu_dtcsDataGridView, Sub() Me.Ecu_dtcsTableAdapter.Fill(Me.Sdmon_databaseDataSet.ecu_dtcs))
        FillGrid(Me.Func_factorsDataGridView, Sub() Me.Func_factorsTableAdapter.Fill(Me.Sdmon_databaseDataSet.func_factors))
        FillGrid(Me.Func_runtimeDataGridView, Sub() Me.Func_runtimeTableAdapter.Fill(Me.Sdmon_databaseDataSet.func_runtime))
        FillGrid(Me.FlagsDataGridView, Sub() Me.FlagsTableAdapter.Fill(Me.Sdmon_databaseDataSet.flags))
        FillGrid(Me.Flag_mapsDataGridView, Sub() Me.Flag_mapsTableAdapter.Fill(Me.Sdmon_databaseDataSet.flag_maps))
        ' v_ecus1 is filled directly rather than through FillGrid, because no grid in this code is
        ' bound to it.
        Me.V_ecus1TableAdapter.Fill(Me.Sdmon_databaseDataSet.v_ecus1)
    End Sub

    ''' <summary>
    ''' Fills the table that a grid shows. The grid is unbound meanwhile: under Mono a grid bound
    ''' while its table fills starts new rows of its own and keeps showing stale ones.
    ''' </summary>
    Private Sub FillGrid(ByVal grid As DataGridView, ByVal fill As Action)
        ' The source is kept as an object so the same binding, often a BindingSource, can be
        ' restored unchanged, whatever type it is.
        Dim source As Object = grid.DataSource
        grid.DataSource = Nothing
        ' If fill throws, the exception leaves this method before the next line runs, so the grid
        ' stays without a data source.
        fill()
        ' Reassigning the saved source makes the grid rebuild its columns and rows from the table
        ' as it now stands.
        grid.DataSource = source
    End Sub

    Private Sub Button_commitfunc_maps_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_commitfunc_maps.Click
        ' EndEdit pushes a cell edit that is still open into the DataTable. Without it, the row
        ' being edited would keep its old RowState, and Update would not write it.
        Me.Func_mapsBindingSource.EndEdit()
        ' Update sends an insert, update or delete command for each row according to its RowState,
        ' then accepts the changes in the table.
        Me.Func_mapsTableAdapter.Update(Me.Sdmon_databaseDataSet.func_maps)
    End Sub

    Private Sub Button_refreshfunc_maps_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_refreshfunc_maps.Click
        ' This reload passes through FillGrid for the same reason as the initial load. Edits not
        ' yet sent by the matching commit button are not written by this call.
        FillGrid(Me.Func_mapsDataGridView, Sub() Me.Func_mapsTableAdapter.Fill(Me.Sdmon_databaseDataSet.func_maps))
    End Sub

    Private Sub Button_commitecu_dtcs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_commitecu_dtcs.Click
        ' The same EndEdit-then-Update order applies here and in the other commit handlers, each
        ' on its own table.
        Me.Ecu_dtcsBindingSource.EndEdit()
        Me.Ecu_dtcsTableAdapter.Update(Me.Sdmon_databaseDataSet.ecu_dtcs)
    End Sub

    Private Sub Button_refreshecu_dtcs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_refreshecu_dtcs.Click
        FillGrid(Me.Ecu_dtcsDataGridView, Sub() Me.Ecu_dtcsTableAdapter.Fill(Me.Sdmon_databaseDataSet.ecu_dtcs))
    End Sub

    Private Sub Button_commitfactors_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_commitfactors.Click
        Me.Func_factorsBindingSource.EndEdit()
        Me.Func_factorsTableAdapter.Update(Me.Sdmon_databaseDataSet.func_factors)
    End Sub

    Private Sub Button_refreshfactors_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_refreshfactors.Click
        FillGrid(Me.Func_factorsDataGridView, Sub() Me.Func_factorsTableAdapter.Fill(Me.Sdmon_databaseDataSet.func_factors))
    End Sub

    Private Sub Button_commitruntime_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_commitruntime.Click
        Me.Func_runtimeBindingSource.EndEdit()
        Me.Func_runtimeTableAdapter.Update(Me.Sdmon_databaseDataSet.func_runtime)
    End Sub

    Private Sub Button_refreshruntime_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_refreshruntime.Click
        FillGrid(Me.Func_runtimeDataGridView, Sub() Me.Func_runtimeTableAdapter.Fill(Me.Sdmon_databaseDataSet.func_runtime))
    End Sub

    Private Sub Button_commitflag_maps_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_commitflag_maps.Click
        Me.Flag_mapsBindingSource.EndEdit()
        Me.Flag_mapsTableAdapter.Update(Me.Sdmon_databaseDataSet.flag_maps)
    End Sub

    ''' <summary>
    ''' This reloads flag_maps, the table that the commit handler above writes.
    ''' </summary>
    Private Sub Button_refreshflags_maps_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_refreshflags_maps.Click
        FillGrid(Me.Flag_mapsDataGridView, Sub() Me.Flag_mapsTableAdapter.Fill(Me.Sdmon_databaseDataSet.flag_maps))
    End Sub

    Private Sub Button_closeprogram_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_closeprogram.Click
        ' Close raises the form's FormClosing and FormClosed events rather than ending the process
        ' directly.
        Me.Close()
    End Sub
End Class
