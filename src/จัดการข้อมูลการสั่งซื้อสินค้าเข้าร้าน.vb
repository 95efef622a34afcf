' A Windows Forms screen that records purchase orders for stock coming into the shop, using OleDb
' queries against Product_H, Product_Order_H, Store_type, ODT, ODV and qtyOrders. On load it fills
' the store combo box and two product grids, and proposes the next order number. The user picks a
' product by clicking the order grid or by pressing Enter in txtProductNo, sets a quantity, and
' adds the line to ListView1, which Mycalc totals. Saving writes one ODT header row and one ODV
' row per list line, then resets the form. Looking up an order number reloads its header and
' lines, and btnS also opens a Crystal Reports receipt.
Imports ออกแบบหน
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Namespace Global.ออกแบบหน้าจอV2
Public Class จัดการข้อมูลการสั่งซื้อสินค้าเข้าร้าน

    ''' <summary>
    ''' Shared reader field. The methods that build their own local command still assign their
    ''' reader here, and every method closes it before it returns.
    ''' </summary>
    Dim dr As OleDbDataReader
    ''' <summary>
    ''' Shared by the key press, AutoRunNo, save and lookup handlers. Each of them clears Parameters
    ''' before adding its own, because OleDb binds ? placeholders by position and leftover values
    ''' would shift into the wrong slots.
    ''' </summary>
    Dim cmd As New OleDbCommand
    ''' <summary>
    ''' Holds the SQL text most recently built. Each method overwrites it before use, so nothing
    ''' carries over between calls.
    ''' </summary>
    Dim gSQL As String

    ''' <summary>
    ''' ConnectDatabase runs before every query that uses cnn. Each SetGrid call comes after its
    ''' Show call because it only renames columns once the grid has rows. txtrad runs after
    ''' ShowListProduct because it reads the product grid's cells.
    ''' </summary>
    Private Sub จัดการข้อมูลการสั่งซื้อสินค้าเข้าร้าน_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dtpdate.Value = Today
        Call ConnectDatabase()
        Call FillcboStore()
        ' Starts the quantity at 1, so Add with no change orders one unit.
        numQTY.Value = 1
        Call ShowListProduct_Order()
        Call SetGridProduct_Order()
        Call ShowListProduct()
        Call SetGridProducts()
        Call AutoRunNo()
        Call txtrad()

    End Sub
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        หน้าหลัก.Show()
        ' Hiding rather than closing keeps this instance, including any lines already entered, for
        ' the next time it is shown.
        Me.Hide()
    End Sub
    ''' <summary>
    ''' Reads cells 4 and 5 as QTY and Order_point, so it depends on the SELECT column order in
    ''' ShowListProduct. An empty cell counts as 0. A stock equal to its order point is not marked red.
    ''' </summary>
    Private Sub txtrad()
        For Each row As DataGridViewRow In dgvProduct.Rows
            'เปลี่ยนสีถ้าสต๊อกน้อยกว่าจุดสั่งซื้อ
            Dim quantity As Integer = If(IsDBNull(row.Cells(4).Value), 0, Convert.ToInt32(row.Cells(4).Value))
            Dim limit As Integer = If(IsDBNull(row.Cells(5).Value), 0, Convert.ToInt32(row.Cells(5).Value))

            If (quantity < limit) Then
                row.Cells(4).Style.BackColor = Color.Red
            Else
                ' Resets the colour explicitly, because cell styles persist on rows that are still
                ' in the grid when txtrad runs again.
                row.Cells(4).Style.BackColor = dgvProduct.DefaultCellStyle.BackColor
            End If
        Next
    End Sub

    Private Sub SetGridProducts()
        ' With no rows, ShowListProduct never set a DataSource and the columns do not exist. The
        ' indexes follow the SELECT column order in ShowListProduct.
        If dgvProduct.RowCount > 0 Then
            dgvProduct.Columns(0).HeaderText = "รหัสสินค้า"
            dgvProduct.Columns(1).HeaderText = "ชื่อสินค้า"
            dgvProduct.Columns(1).Width = 100
            dgvProduct.Columns(2).HeaderText = "ประเภทสินค้า"
            dgvProduct.Columns(3).HeaderText = "หน่วยนับ"
            dgvProduct.Columns(4).HeaderText = "จำนวนคงคลัง"
            dgvProduct.Columns(5).HeaderText = "จุดสั่งซื้อ"
        End If
    End Sub
    Private Sub ShowListProduct()
        Dim dt As New DataTable
        Dim cmd As New OleDbCommand

        ' This column order fixes the cell indexes used by txtrad and SetGridProducts.
        gSQL = "SELECT ProductNo, productName, Product_tName, countingName, QTY, Order_point FROM Product_H"

        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = cnn

            dr = .ExecuteReader

            ' When Product_H is empty, the grid keeps whatever DataSource it had before.
            If dr.HasRows Then
                dt.Load(dr)
                dgvProduct.DataSource = dt
            End If

            dr.Close()
        End With

    End Sub
    Private Sub SetGridProduct_Order()
        If dgvProduct_Order.RowCount > 0 Then
            dgvProduct_Order.Columns(0).HeaderText = "รหัสสินค้า"
            dgvProduct_Order.Columns(1).HeaderText = "ชื่อสินค้า"
            dgvProduct_Order.Columns(1).Width = 100
            dgvProduct_Order.Columns(2).HeaderText = "ประเภทสินค้า"
            dgvProduct_Order.Columns(3).HeaderText = "หน่วยนับ"
            dgvProduct_Order.Columns(4).HeaderText = "ราคาทุน"
        End If
    End Sub
    Private Sub ShowListProduct_Order()
        Dim dt As New DataTable
        Dim cmd As New OleDbCommand

        ' Select * returns columns in table order. SetGridProduct_Order and the cell click assume
        ' the counting unit is at index 3 and the cost price at index 4.
        gSQL = "Select * From Product_Order_H"

        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = cnn

            dr = .ExecuteReader

            If dr.HasRows Then
                dt.Load(dr)
                dgvProduct_Order.DataSource = dt
            End If

            dr.Close()
        End With

    End Sub

    ''' <summary>
    ''' Uses CurrentRow rather than e.RowIndex. It copies index 0 to the product number, 1 to the
    ''' name, 3 to Label10 and 4 to the price, ready for btnAdd.
    ''' </summary>
    Private Sub dgvProduct_Order_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvProduct_Order.CellContentClick
        Dim i As Integer
        i = dgvProduct_Order.CurrentRow.Index
        txtProductNo.Text = dgvProduct_Order.Item(0, i).Value
        lblproductName.Text = dgvProduct_Order.Item(1, i).Value
        Label10.Text = dgvProduct_Order.Item(3, i).Value
        lblPrice.Text = dgvProduct_Order.Item(4, i).Value

    End Sub
    Private Sub FillcboStore()
        Dim cbo As OleDbDataAdapter

        gSQL = "Select * From Store_type"

        cbo = New OleDbDataAdapter(gSQL, cnn)

        Dim dt As New DataTable

        cbo.Fill(dt)

        With cboStore
            .DataSource = dt
            ' The combo box shows StoreName while SelectedValue yields Store_ID, which btnSave
            ' writes into ODT.
            .DisplayMember = dt.Columns("StoreName").ColumnName
            .ValueMember = dt.Columns("Store_ID").ColumnName
        End With
    End Sub
    Private Sub txtProductNo_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtProductNo.KeyPress

        ' Chr(13) is the Enter key, so the search runs only when Enter is pressed, not on every
        ' keystroke.
        If e.KeyChar = Chr(13) Then
            ' The parameters are bound by position, so the order of the two AddWithValue calls
            ' must match the ? order; the names given are not used for binding.
            gSQL = "Select * From Product_Order_H Where productName LIKE ? OR ProductNo LIKE ?"

            With cmd
                .CommandType = CommandType.Text
                .CommandText = gSQL
                .Connection = cnn
                .Parameters.Clear()
                .Parameters.AddWithValue("@productName", "%" & txtProductNo.Text & "%")
                .Parameters.AddWithValue("@ProductNo", "%" & txtProductNo.Text & "%")
                dr = .ExecuteReader
            End With

            ' Only the first matching row is used. For example, typing "A" fills the fields from
            ' whichever product the query returns first.
            dr.Read()

            If dr.HasRows Then
                txtProductNo.Text = dr.Item("ProductNo").ToString
                lblproductName.Text = dr.Item("ProductName").ToString
                lblPrice.Text = dr.Item("Cost_price").ToString
            Else
                MessageBox.Show("ไม่พบข้อมูล")
            End If

            dr.Close()
        End If
    End Sub
    ''' <summary>
    ''' Takes the highest number after "OD" among all Orders_No and adds one. For example "OD041"
    ''' gives 41, then 42, then "OD042", and "OD1000" above "OD999" gives "OD1001". An empty ODT gives
    ''' "OD001". Text order alone puts "OD999" above "OD1000", so every row is read.
    ''' </summary>
    Private Sub AutoRunNo()
        Try
            gSQL = "Select Orders_No FROM ODT ORDER BY Orders_No DESC"
            With cmd
                .CommandType = CommandType.Text
                .CommandText = gSQL
                .Connection = cnn
                .Parameters.Clear()
                .ExecuteNonQuery()
            End With
            ' The adapter reuses cmd with the SELECT set above to fill the DataSet.
            Dim da As New OleDbDataAdapter(cmd)
            Dim ds As New DataSet()
            da.Fill(ds)
            Dim max As String
            Dim num As Integer


            If ds.Tables(0).Rows.Count > 0 Then
                Dim str As String
                ' Needs Orders_No values of at least two characters. A shorter one throws, and the
                ' Catch reports it.
                For Each orderRow As DataRow In ds.Tables(0).Rows
                    str = orderRow.Item("Orders_No").ToString.Substring(2)
                    ' Val returns 0 for text with no leading digits, so an Orders_No such as "ODX"
                    ' counts as 0 and yields 1.
                    If Val(str) + 1 > num Then num = Val(str) + 1
                Next
                max = "OD" & num.ToString("000")
            Else
                max = "OD001"
            End If
            txtOrderNo.Text = max
        Catch ex As Exception
            ' On failure, txtOrderNo keeps its previous text.
            MessageBox.Show(ex.Message, "เลขที่ผิดพลาด", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
    Private Sub txtOrderNo_TextChanged(sender As Object, e As EventArgs) Handles txtOrderNo.TextChanged


    End Sub

    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        ' Requires a product number and a price. An empty product name is still accepted.
        If txtProductNo.Text = "" Or lblPrice.Text = "" Then
            Exit Sub
        End If

        ' Sub-items go in this order: product number, name, price, quantity, line sum. Mycalc
        ' reads index 4 and btnSave reads indices 2 to 4.
        ListView1.Items.Add(txtProductNo.Text)
        ListView1.Items(ListView1.Items.Count - 1).SubItems.Add(lblproductName.Text)
        ListView1.Items(ListView1.Items.Count - 1).SubItems.Add(lblPrice.Text)
        ListView1.Items(ListView1.Items.Count - 1).SubItems.Add(numQTY.Value)
        ' The price text is converted to a number implicitly. For example, price "12.50" with
        ' quantity 3 gives a line sum of 37.5.
        ListView1.Items(ListView1.Items.Count - 1).SubItems.Add(lblPrice.Text * Convert.ToDouble(numQTY.Value))

        txtProductNo.Text = ""
        lblproductName.Text = ""
        lblPrice.Text = ""
        numQTY.Value = 1
        txtProductNo.Focus()
        Call Mycalc()


    End Sub
    ''' <summary>
    ''' Adds the line sum in sub-item 4 of every list line, converting each one from text to Double.
    ''' </summary>
    Private Sub Mycalc()
        Dim sum As Double = 0
        Dim i As Integer
        ' With an empty list lblTotal is left unchanged, which is why NewDoc sets "0.00" itself.
        If ListView1.Items.Count > 0 Then
            For i = 0 To ListView1.Items.Count - 1
                sum = sum + ListView1.Items(i).SubItems(4).Text
            Next
            ' For example, 1234.5 shows as "1,234.50", and 0.5 shows as ".50" because the leading
            ' digits in this pattern are optional.
            lblTotal.Text = Format(sum, "#,##.00")
        End If
    End Sub


    Private Sub btnNew_Click(sender As Object, e As EventArgs) Handles btnNew.Click
        Call NewDoc()
        Call txtrad()
    End Sub
    ''' <summary>
    ''' Clears the entry fields and the lines, then fetches a new order number. The date and the
    ''' store selection are kept.
    ''' </summary>
    Private Sub NewDoc()
        txtProductNo.Text = ""
        lblproductName.Text = ""
        lblPrice.Text = ""
        numQTY.Value = 1
        txtProductNo.Focus()
        ListView1.Items.Clear()
        lblTotal.Text = "0.00"
        AutoRunNo()
    End Sub
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click

        Dim i As Integer


        ' Values go in by position into the ODT columns: order number, date, store, total.
        gSQL = "Insert into ODT values(?,?,?,?)"

        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = cnn
            .Parameters.Clear()
            .Parameters.AddWithValue("@Orders_No", txtOrderNo.Text)
            ' The date is passed as text, not as a date value.
            .Parameters.AddWithValue("@date", CStr(dtpdate.Value.Date))
            ' Concatenating with "" turns a Nothing SelectedValue into an empty string.
            .Parameters.AddWithValue("@Store_ID", "" & cboStore.SelectedValue)
            ' Stores the formatted label text, for example "1,234.50", not a recomputed number.
            .Parameters.AddWithValue("@TotalSUM", lblTotal.Text)
            .ExecuteNonQuery()
        End With


        ' With an empty list this loop does nothing, and only the header row is saved.
        For i = 0 To ListView1.Items.Count - 1
            gSQL = "Insert into ODV values(?,?,?,?,?,?)"


            With cmd
                .CommandType = CommandType.Text
                .CommandText = gSQL
                .Connection = cnn
                .Parameters.Clear()
                .Parameters.AddWithValue("@Orders_No", txtOrderNo.Text)
                ' Line numbers start at 1, and each ODV row is keyed by the same Orders_No as the
                ' header.
                .Parameters.AddWithValue("@Line", CStr(i + 1))
                .Parameters.AddWithValue("@ProductNo", ListView1.Items(i).Text)
                .Parameters.AddWithValue("@Price", ListView1.Items(i).SubItems(2).Text)
                .Parameters.AddWithValue("@QTY", ListView1.Items(i).SubItems(3).Text)
                .Parameters.AddWithValue("@SUM", ListView1.Items(i).SubItems(4).Text)
                .ExecuteNonQuery()
            End With
        Next

        MessageBox.Show("บันทึกการสั่งสินค้าแล้ว")
        Call txtrad()
        Call NewDoc()
        ' NewDoc already called AutoRunNo, so the next number is read twice. Both reads see the
        ' same ODT rows and give the same result.
        Call AutoRunNo()
    End Sub

    Private Sub txtProductNo_TextChanged(sender As Object, e As EventArgs) Handles txtProductNo.TextChanged

    End Sub

    ''' <summary>
    ''' Reloads a saved order using the number in txtOrderNo: the header comes from ODT and the
    ''' lines from qtyOrders.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ListView1.Items.Clear()
        gSQL = "Select * From ODT Where Orders_No = ?"

        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = cnn
            .Parameters.Clear()
            .Parameters.AddWithValue("@Orders_No", txtOrderNo.Text)
            dr = .ExecuteReader
        End With

        dr.Read()


        If dr.HasRows Then


            txtOrderNo.Text = dr.Item("Orders_No").ToString
            ' The date text is converted back to a Date when assigned to Value.
            dtpdate.Value = dr.Item("date").ToString
            cboStore.SelectedValue = dr.Item("Store_ID").ToString
            ' The total shown is the stored TotalSUM; Mycalc is not rerun over the reloaded lines.
            lblTotal.Text = dr.Item("TotalSUM").ToString

        Else
            MessageBox.Show("ไม่พบข้อมูล")
        End If

        dr.Close()


        'ดึงรายละเอียด

        gSQL = "Select * From qtyOrders Where Orders_No = ?"

        ' This query runs even when no header was found, using whatever text is in txtOrderNo.
        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = cnn
            .Parameters.Clear()
            .Parameters.AddWithValue("@Orders_No", txtOrderNo.Text)
            dr = .ExecuteReader
        End With

        ' Fills the sub-items in the same order as btnAdd, so Mycalc and btnSave read the same
        ' indices.
        While dr.Read
            ListView1.Items.Add(dr("ProductNo").ToString)
            ListView1.Items(ListView1.Items.Count - 1).SubItems.Add(dr("ProductName").ToString)
            ListView1.Items(ListView1.Items.Count - 1).SubItems.Add(dr("Price").ToString)
            ListView1.Items(ListView1.Items.Count - 1).SubItems.Add(dr("QTY").ToString)
            ListView1.Items(ListView1.Items.Count - 1).SubItems.Add(dr("SUM").ToString)

        End While
        dr.Close()
    End Sub
    ''' <summary>
    ''' Behaves like Button1. When the header is found, it also loads Orders.rpt from the
    ''' application folder, passes the order number as "rptOrders" and the total as "sum", and shows
    ''' the receipt form.
    ''' </summary>
    Private Sub btnS_Click(sender As Object, e As EventArgs) Handles btnS.Click
        ListView1.Items.Clear()
        gSQL = "Select * From ODT Where Orders_No = ?"

        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = cnn
            .Parameters.Clear()
            .Parameters.AddWithValue("@Orders_No", txtOrderNo.Text)
            dr = .ExecuteReader
        End With

        dr.Read()


        If dr.HasRows Then


            txtOrderNo.Text = dr.Item("Orders_No").ToString
            dtpdate.Value = dr.Item("date").ToString
            cboStore.SelectedValue = dr.Item("Store_ID").ToString
            lblTotal.Text = dr.Item("TotalSUM").ToString

            Dim reportDoc As New CrystalDecisions.CrystalReports.Engine.ReportDocument

            Dim orderNo As String = txtOrderNo.Text
            Dim sum As String = lblTotal.Text

            ' Orders.rpt must sit beside the executable, since the path is built from
            ' Application.StartupPath.
            reportDoc.Load(IO.Path.Combine(Application.StartupPath, "Orders.rpt"))
            reportDoc.SetParameterValue("rptOrders", orderNo)
            reportDoc.SetParameterValue("sum", sum)
            ใบเสร็จสั่งซื้อ.CrystalReportViewer1.ReportSource = reportDoc
            ใบเสร็จสั่งซื้อ.CrystalReportViewer1.Refresh()
            ใบเสร็จสั่งซื้อ.Show()
        Else
            MessageBox.Show("ไม่พบข้อมูล")
        End If

        dr.Close()


        'ดึงรายละเอียด

        gSQL = "Select * From qtyOrders Where Orders_No = ?"

        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = cnn
            .Parameters.Clear()
            .Parameters.AddWithValue("@Orders_No", txtOrderNo.Text)
            dr = .ExecuteReader
        End With

        While dr.Read
            ListView1.Items.Add(dr("ProductNo").ToString)
            ListView1.Items(ListView1.Items.Count - 1).SubItems.Add(dr("ProductName").ToString)
            ListView1.Items(ListView1.Items.Count - 1).SubItems.Add(dr("Price").ToString)
            ListView1.Items(ListView1.Items.Count - 1).SubItems.Add(dr("QTY").ToString)
            ListView1.Items(ListView1.Items.Count - 1).SubItems.Add(dr("SUM").ToString)

        End While
        dr.Close()

    End Sub

    Private Sub numQTY_ValueChanged(sender As Object, e As EventArgs) Handles numQTY.ValueChanged

    End Sub

    Private Sub dgvProduct_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvProduct.CellContentClick
        ' Clearing first makes TextChanged fire again even when the same product is clicked twice,
        ' so the order grid is always refiltered.
        TextBox2.Text = ""
        Dim i As Integer
        i = dgvProduct.CurrentRow.Index
        ' Setting this text runs TextBox2_TextChanged, which narrows dgvProduct_Order to matching
        ' products.
        TextBox2.Text = dgvProduct.Item(0, i).Value
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ค้นหาการสั่งซื้อสินค้าเข้าร้าน.Show()

    End Sub

    Private Sub GroupBox1_Enter(sender As Object, e As EventArgs) Handles GroupBox1.Enter

    End Sub

    ''' <summary>
    ''' Runs on every change to TextBox2. It uses its own command, so no Parameters.Clear is needed.
    ''' When nothing matches, the grid is emptied.
    ''' </summary>
    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs) Handles TextBox2.TextChanged
        Dim dt As New DataTable
        Dim cmd As New OleDbCommand

        ' Lists five columns explicitly so that SetGridProduct_Order's headers line up and
        ' Cost_price sits at index 4 for the order grid's cell click.
        gSQL = "SELECT ProductNo,productName,Product_tName,countingName,Cost_price FROM Product_H WHERE ProductNo LIKE ? OR productName LIKE ?"

        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = cnn
            .Parameters.AddWithValue("@ProductNo", "%" & TextBox2.Text & "%")
            .Parameters.AddWithValue("@productName", "%" & TextBox2.Text & "%")

            dr = .ExecuteReader

            If dr.HasRows Then
                dt.Load(dr)
            End If
            dgvProduct_Order.DataSource = dt

            dr.Close()
        End With
        ' Headers are set again because assigning a new DataSource rebuilds the grid's columns.
        SetGridProduct_Order()

    End Sub
End Class
End Namespace
