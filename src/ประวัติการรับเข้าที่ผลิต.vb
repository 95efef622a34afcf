' Shows History_products in a grid, filters it as the user types an order number or product name,
' and copies a clicked row into the รับเข้าสินค้าที่ผลิต form before closing. Load connects, fills
' the grid, then renames the headers. The search handler repeats the fill-and-rename with a
' filtered query. Both queries share the class-level reader dr and the connection cnn.
Imports ออกแบบหน
Imports System.Data.OleDb
Namespace Global.ออกแบบหน้าจอV2
Public Class ประวัติการรับเข้าที่ผลิต
    Dim dr As OleDbDataReader
    Dim cmd As New OleDbCommand
    Dim gSQL As String
    Private Sub ประวัติการรับเข้าที่ผลิต_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ConnectDatabase()
        ShowList()
        SetGridProducts()
    End Sub
    Private Sub ShowList()
        Dim dt As New DataTable
        Dim cmd As New OleDbCommand
        gSQL = "Select * From History_products"

        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = cnn
            dr = .ExecuteReader
        End With
        ' An empty result leaves the grid's previous data source in place.
        If dr.HasRows Then
            dt.Load(dr)
            qtypdt.DataSource = dt
        End If
        dr.Close()
        cmd = Nothing
    End Sub
    Private Sub SetGridProducts()
        ' Headers are set by position for the first seven columns only, and only when the grid has
        ' rows.
        If qtypdt.RowCount > 0 Then
            qtypdt.Columns(0).HeaderText = "รหัสผลิต"
            qtypdt.Columns(1).HeaderText = "รหัสสินค้า"
            qtypdt.Columns(2).HeaderText = "ชื่อสินค้า"
            qtypdt.Columns(3).HeaderText = "จำนวน"
            qtypdt.Columns(4).HeaderText = "รวม"
            qtypdt.Columns(5).HeaderText = "วันที่"
            qtypdt.Columns(6).HeaderText = "หมายเหตุ"
            qtypdt.Columns(6).Width = 300
        End If
    End Sub

    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs) Handles TextBox2.TextChanged
        Dim dt As New DataTable
        Dim cmd As New OleDbCommand

        ' Both ? placeholders are bound in the order the parameters are added. Each gets the
        ' search text wrapped in % for a contains-match.
        gSQL = "SELECT * FROM History_products WHERE Orders_No LIKE ? OR productName LIKE ?"

        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = cnn
            .Parameters.AddWithValue("@OrderNo", "%" & TextBox2.Text & "%")
            .Parameters.AddWithValue("@ProductName", "%" & TextBox2.Text & "%")
            dr = .ExecuteReader
        End With
        If dr.HasRows Then
            dt.Load(dr)
        End If
        qtypdt.DataSource = dt
        dr.Close()
        cmd = Nothing
        SetGridProducts()
    End Sub

    Private Sub qtypdt_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles qtypdt.CellContentClick
        Dim irow As Integer
        With qtypdt
            If e.RowIndex >= 0 Then

                irow = .CurrentRow.Index
                รับเข้าสินค้าที่ผลิต.txtOrderNo.Text = .Rows(irow).Cells(0).Value.ToString
                รับเข้าสินค้าที่ผลิต.txtProductNo.Text = .Rows(irow).Cells(1).Value.ToString
                รับเข้าสินค้าที่ผลิต.lblproductName.Text = .Rows(irow).Cells(2).Value.ToString
                รับเข้าสินค้าที่ผลิต.Label6.Text = .Rows(irow).Cells(3).Value.ToString
                รับเข้าสินค้าที่ผลิต.pi.Text = .Rows(irow).Cells(4).Value.ToString
                รับเข้าสินค้าที่ผลิต.sum.Text = .Rows(irow).Cells(5).Value.ToString
                รับเข้าสินค้าที่ผลิต.dtpdate.Value = CDate(.Rows(irow).Cells(6).Value.ToString)
                รับเข้าสินค้าที่ผลิต.Label17.Text = .Rows(irow).Cells(7).Value.ToString
                รับเข้าสินค้าที่ผลิต.note.Text = .Rows(irow).Cells(8).Value.ToString
                รับเข้าสินค้าที่ผลิต.numQTY.Value = 0
                รับเข้าสินค้าที่ผลิต.Label18.Text = ""
                Me.Close()
            End If
        End With
    End Sub
End Class
End Namespace
