' Lists the ODT table in a grid, filters it by order number as text is typed, and passes a clicked
' row's values to the order-management form before closing. Load calls ConnectDatabase before
' ShowList, because ShowList and the search handler both run their queries through cnn. Both
' methods reuse the class-level reader dr and then reload the grid. SetGridProducts relabels the
' first four columns after each load.
Imports ออกแบบหน
Imports System.Data.OleDb
Namespace Global.ออกแบบหน้าจอV2
Public Class ค้นหาการสั่งซื้อสินค้าเข้าร้าน
    Dim dr As OleDb.OleDbDataReader
    Dim cmd As New OleDb.OleDbCommand
    Dim gSQL As String

    Private Sub ค้นหาการสั่งซื้อสินค้าเข้าร้าน_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ConnectDatabase()
        ShowList()
        SetGridProducts()
    End Sub
    Private Sub ShowList()
        Dim cmd As OleDbCommand
        Dim dt As New DataTable
        cmd = New OleDbCommand
        gSQL = "Select * From ODT"
        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = cnn
            dr = .ExecuteReader
            ' If ODT is empty, DataSource is never set, so the grid has no columns for
            ' SetGridProducts to label.
            If dr.HasRows Then
                dt.Load(dr)
                DataGridView1.DataSource = dt
            End If
            dr.Close()
        End With
    End Sub

    Private Sub SetGridProducts()
        ' Headers are set only when rows exist, and by position, so they follow the column order
        ' that SELECT * returns.
        If DataGridView1.RowCount > 0 Then
            DataGridView1.Columns(0).HeaderText = "รหัสลสั่งซื้อ"
            DataGridView1.Columns(1).HeaderText = "วันที่"
            DataGridView1.Columns(1).Width = 100
            DataGridView1.Columns(2).HeaderText = "ร้านจัดจำหน่าย"
            DataGridView1.Columns(3).HeaderText = "ราคารวม"
        End If
    End Sub
    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs) Handles TextBox2.TextChanged
        Dim cmd As OleDbCommand
        Dim dt As New DataTable
        cmd = New OleDbCommand
        gSQL = "SELECT * FROM ODT WHERE Orders_No LIKE ?"
        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            ' The OLE DB ? placeholder is positional, so the parameter name is ignored. Wrapping
            ' the text in % matches it anywhere, e.g. typing 12 finds 012 and 120.
            .Parameters.AddWithValue("@OrdersNo", "%" & TextBox2.Text & "%")
            .Connection = cnn
            dr = .ExecuteReader
            ' When nothing matches, the grid goes empty.
            If dr.HasRows Then
                dt.Load(dr)
            End If
            DataGridView1.DataSource = dt
            dr.Close()
        End With
        SetGridProducts()
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        With DataGridView1
            Dim i As Integer
            If e.RowIndex >= 0 Then
                ' Reads the current row rather than e.RowIndex. Cells 0 to 3 go to the fields in
                ' the order SetGridProducts labels them.
                i = .CurrentRow.Index
                จัดการข้อมูลการสั่งซื้อสินค้าเข้าร้าน.txtOrderNo.Text = .Rows(i).Cells(0).Value.ToString
                จัดการข้อมูลการสั่งซื้อสินค้าเข้าร้าน.dtpdate.Value = .Rows(i).Cells(1).Value.ToString
                จัดการข้อมูลการสั่งซื้อสินค้าเข้าร้าน.cboStore.SelectedValue = .Rows(i).Cells(2).Value.ToString
                จัดการข้อมูลการสั่งซื้อสินค้าเข้าร้าน.lblTotal.Text = .Rows(i).Cells(3).Value.ToString

                ' Clicking a header (row -1) copies nothing and leaves the form open.
                Me.Close()
            End If
        End With
    End Sub

End Class
End Namespace
