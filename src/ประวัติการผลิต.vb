' Lists production records from qtyProduce in a grid, filters them as the user types, and sends a
' clicked row to the รับคำสังผลิตจากลูกค้า form before closing. Load opens the shared connection
' cnn before the first query. Each query reuses the class-level reader dr and closes it before
' another can open. After each new data source, the column headers are set again by position.
Imports ออกแบบหน
Imports System.Data.OleDb
Namespace Global.ออกแบบหน้าจอV2
Public Class ประวัติการผลิต
    Dim dr As OleDbDataReader
    Dim cmd As New OleDbCommand
    Dim gSQL As String
    Private Sub ShowList()
        Dim dt As New DataTable
        Dim cmd As New OleDbCommand
        gSQL = "Select * From qtyProduce"

        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = cnn
            dr = .ExecuteReader
        End With
        ' If the table is empty, the grid keeps its previous data source.
        If dr.HasRows Then
            dt.Load(dr)
            qtypdt.DataSource = dt
        End If
        dr.Close()
        cmd = Nothing
    End Sub
    Private Sub SetGridProducts()
        ' Headers are assigned by position, so the query must return at least seven columns in
        ' this order. With no rows, nothing is renamed.
        If qtypdt.RowCount > 0 Then
            qtypdt.Columns(0).HeaderText = "รหัสผลิต"
            qtypdt.Columns(1).HeaderText = "จำนวน"
            qtypdt.Columns(1).Width = 20
            qtypdt.Columns(2).HeaderText = "รหัสสินค้า"
            qtypdt.Columns(3).HeaderText = "ชื่อสินค้า"
            qtypdt.Columns(4).HeaderText = "จำนวน"
            qtypdt.Columns(5).HeaderText = "ราคา"
            qtypdt.Columns(6).HeaderText = "รวมราคา"
        End If
    End Sub
    Private Sub qtypdt_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles qtypdt.CellContentClick
        Dim Row As Integer
        Dim lsproducts As ListViewItem
        With qtypdt
            If e.RowIndex >= 0 Then

                Row = .CurrentRow.Index
                รับคำสังผลิตจากลูกค้า.txtOrderNo.Text = .Rows(Row).Cells("Orders_No").Value.ToString
                รับคำสังผลิตจากลูกค้า.TextBox1.Text = .Rows(Row).Cells("Name_Customer").Value.ToString
                รับคำสังผลิตจากลูกค้า.cbostatus.Text = .Rows(Row).Cells("status").Value.ToString


                lsproducts = New ListViewItem

                lsproducts.Text = .Rows(Row).Cells("Produce_ID").Value.ToString
                lsproducts.SubItems.Add(.Rows(Row).Cells("productName").Value.ToString)
                lsproducts.SubItems.Add(.Rows(Row).Cells("QTY").Value.ToString)
                lsproducts.SubItems.Add(.Rows(Row).Cells("Price").Value.ToString)
                lsproducts.SubItems.Add(.Rows(Row).Cells("Sum").Value.ToString)
                รับคำสังผลิตจากลูกค้า.ListView1.Items.Add(lsproducts)
                รับคำสังผลิตจากลูกค้า.ListView1.Sorting = SortOrder.Ascending
                รับคำสังผลิตจากลูกค้า.ListView1.Sort()
                Me.Close()
            End If
        End With
    End Sub

    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs) Handles TextBox2.TextChanged
        Dim dt As New DataTable
        Dim cmd As New OleDbCommand

        gSQL = "SELECT * FROM qtyProduce WHERE Orders_No LIKE ? OR productName LIKE ?"

        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = cnn
            ' OleDb binds the ? placeholders by order, not by these names, so the order-number
            ' value must be added first. Typing A1 sends %A1% to both placeholders, matching any
            ' order number or product name containing A1.
            .Parameters.AddWithValue("@OrderNo", "%" & TextBox2.Text & "%")
            .Parameters.AddWithValue("@ProductName", "%" & TextBox2.Text & "%")
            dr = .ExecuteReader
        End With
        ' When nothing matches, the grid is emptied.
        If dr.HasRows Then
            dt.Load(dr)
        End If
        qtypdt.DataSource = dt
        dr.Close()
        cmd = Nothing
        ' A new DataSource regenerates the grid's columns, so the headers must be reapplied after
        ' every search.
        SetGridProducts()
    End Sub

    Private Sub ประวัติการผลิต_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection must exist before ShowList queries, and headers can only be set once the
        ' grid is filled.
        ConnectDatabase()
        ShowList()
        SetGridProducts()
    End Sub

    Private Sub Label5_Click(sender As Object, e As EventArgs) Handles Label5.Click

    End Sub
End Class
End Namespace
