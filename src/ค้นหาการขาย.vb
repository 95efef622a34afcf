' Sale search form. On load it opens the database connection, lists every row of sell_T in the
' grid and relabels the columns. Typing in TextBox2 reruns the query, filtered by order number or
' customer name. Clicking a data cell copies that row's first five columns into the controls of
' จัดการข้อมูลการขาย and closes this form. Every query uses cnn from ConnectDatabase, so that call
' must come first.
Imports ออกแบบหน
Imports System.Data.OleDb
Namespace Global.ออกแบบหน้าจอV2
Public Class ค้นหาการขาย
    ''' <summary>
    ''' This reader is shared by ShowList and the search handler, and each closes it after loading
    ''' its table.
    ''' </summary>
    Dim dr As OleDbDataReader
    Dim cmd As New OleDbCommand
    Dim gSQL As String


    Private Sub ค้นหาการขาย_Load(sender As Object, e As EventArgs) Handles Me.Load
        ConnectDatabase()

        ' ShowList must run before SetGridProducts, because headers are only set once the grid
        ' holds rows.
        ShowList()
        SetGridProducts()

    End Sub

    Private Sub ShowList()
        Dim cmd As New OleDbCommand
        Dim dt As New DataTable
        gSQL = "Select * From sell_T"

        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = cnn

            dr = .ExecuteReader

            ' With no rows the grid stays unbound, so SetGridProducts then skips its relabelling.
            If dr.HasRows Then
                dt.Load(dr)
                DataGridView1.DataSource = dt
            End If

            dr.Close()

        End With
    End Sub

    Private Sub SetGridProducts()
        If DataGridView1.RowCount > 0 Then
            ' Headers are assigned by position, so they assume the first five columns of sell_T
            ' come in this order. The search query relies on the same order.
            DataGridView1.Columns(0).HeaderText = "รหัสลการขาย"
            DataGridView1.Columns(1).HeaderText = "วันที่"
            DataGridView1.Columns(1).Width = 100
            DataGridView1.Columns(2).HeaderText = "รายชื่อลูกค้า"
            DataGridView1.Columns(3).HeaderText = "พนักงานขาย"
            DataGridView1.Columns(4).HeaderText = "ราคารวม"
        End If
    End Sub


    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs) Handles TextBox2.TextChanged
        Dim cmd As New OleDbCommand
        Dim dt As New DataTable
        ' OLE DB binds ? placeholders by position, not by name, so the two AddWithValue calls must
        ' stay in this order.
        gSQL = "SELECT * FROM sell_T WHERE Orders_No LIKE ? OR Name_Customer LIKE ?"

        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = cnn
            ' Wrapping the text in % makes a contains match: typing 12 sends %12%, which matches
            ' an order number such as A120. An empty box sends %%, which matches every row whose
            ' order number or customer name is not null.
            .Parameters.AddWithValue("@Orders_No", "%" & TextBox2.Text & "%")
            .Parameters.AddWithValue("@Name_Customer", "%" & TextBox2.Text & "%")

            dr = .ExecuteReader

            ' A search with no matches empties the grid.
            If dr.HasRows Then
                dt.Load(dr)
            End If
            DataGridView1.DataSource = dt
            dr.Close()
        End With
        ' This runs again because binding a new table regenerates the columns with their default
        ' headers.
        SetGridProducts()
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

        With DataGridView1
            ' Header clicks give -1 and leave the form open. Cells 0 to 4 map in column order, and
            ' the date goes through its string form, so CDate parses it using the current culture.
            If e.RowIndex >= 0 Then
                Dim row As Integer
                row = .CurrentRow.Index

                จัดการข้อมูลการขาย.txtOrderNo.Text = .Rows(row).Cells(0).Value.ToString
                จัดการข้อมูลการขาย.dtpdate.Value = CDate(.Rows(row).Cells(1).Value.ToString)
                จัดการข้อมูลการขาย.TextBox1.Text = .Rows(row).Cells(2).Value.ToString
                จัดการข้อมูลการขาย.TextBox2.Text = .Rows(row).Cells(3).Value.ToString
                จัดการข้อมูลการขาย.lblTotal.Text = .Rows(row).Cells(4).Value.ToString

                Me.Close()
            End If
        End With

    End Sub


End Class
End Namespace
