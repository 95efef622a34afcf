' Shows one of eight database reports in the grid dgv, chosen from cbolist, and opens a matching
' print form through Button1. Each ShowList method runs a fixed query on the connection cnn, reads
' it through the shared reader dr into a new DataTable for dgv, and the paired setGrid method then
' renames the columns by position. For sales, purchase orders, shipping and production, the
' pickers dtp1 and dtp2 limit the query to an inclusive date range, and changing either picker
' reloads that report. After binding, Produce_status and txtrad colour cells by production status
' and stock level.
Imports ออกแบบหน
Namespace Global.ออกแบบหน้าจอV2
Public Class ออกรายงาน
    ''' <summary>
    ''' Every ShowList method assigns a new reader here and closes it before returning, so the next
    ''' query does not start while this form still has a reader open on cnn.
    ''' </summary>
    Dim dr As OleDb.OleDbDataReader
    ''' <summary>
    ''' Each ShowList method declares its own local cmd, which hides this field inside that method.
    ''' </summary>
    Dim cmd As New OleDb.OleDbCommand

    ''' <summary>
    ''' Holds the text of the most recent query; every ShowList method overwrites it before
    ''' executing.
    ''' </summary>
    Dim gSQL As String

    ''' <summary>
    ''' The eight texts added here are the exact strings compared against cbolist.Text in the
    ''' selection, button and picker handlers. Renaming an entry means changing it in every one of
    ''' those places.
    ''' </summary>
    Private Sub ออกรายงาน_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ConnectDatabase()

        cbolist.Items.Add("ข้อมูลการขาย")
        cbolist.Items.Add("ข้อมูลสั่งชื้อเข้าร้าน")
        cbolist.Items.Add("ข้อมูลการจัดส่ง")
        cbolist.Items.Add("ข้อมูลการสั่งผลิต")
        cbolist.Items.Add("ข้อมูลลูกค้า")
        cbolist.Items.Add("ข้อมูลพนักงาน")
        cbolist.Items.Add("ข้อมูลสินค้า")
        cbolist.Items.Add("ข้อมูลรับเข้าสินค้า")
        ' Colours the status cells of whatever rows dgv already holds when the form loads. The
        ' production queries call this again after they bind new data.
        Produce_status()
    End Sub

    ''' <summary>
    ''' Column 7 is status in the column list of both qtyProduce queries, where Orders_No is at 0
    ''' and Date is at 8. Matching is ordinal and ignores case, and a status that matches none of
    ''' the three texts keeps whatever style the cell already had.
    ''' </summary>
    Private Sub Produce_status()
        For Each row As DataGridViewRow In dgv.Rows
            Dim status As String
            ' A DBNull value passes this check and becomes an empty string, which matches no
            ' branch.
            If row.Cells(7) IsNot Nothing AndAlso row.Cells(7).Value IsNot Nothing Then
                status = row.Cells(7).Value.ToString()

                If String.Equals(status, "กำลังผลิต", StringComparison.OrdinalIgnoreCase) Then
                    row.Cells(7).Style.BackColor = Color.Yellow
                    row.Cells(7).Style.ForeColor = Color.Black
                ElseIf String.Equals(status, "ผลิตเสร็จแล้ว", StringComparison.OrdinalIgnoreCase) Then
                    row.Cells(7).Style.BackColor = Color.Green
                    row.Cells(7).Style.ForeColor = Color.White
                ElseIf String.Equals(status, "ยังไม่ผลิต", StringComparison.OrdinalIgnoreCase) Then
                    ' Only the back colour is set here, so the text keeps the cell's current fore
                    ' colour.
                    row.Cells(7).Style.BackColor = Color.Red
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' Uses select *, so SetGridAdmission_order's headers land on the table's first six columns in
    ''' their stored order.
    ''' </summary>
    Private Sub ShowListAdmission_order()

        Dim dt As New DataTable
        Dim cmd As New OleDb.OleDbCommand

        gSQL = "select * from Admission_order"

        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = cnn

            dr = .ExecuteReader

            ' When the query returns no rows, the grid gets the empty table, so no earlier report
            ' stays shown.
            If dr.HasRows Then
                dt.Load(dr)
            End If
            dgv.DataSource = dt

            dr.Close()
        End With
        cmd = Nothing
    End Sub
    ''' <summary>
    ''' Headers are renamed only when at least one row came back; with an empty result the grid
    ''' keeps the database column names.
    ''' </summary>
    Private Sub SetGridAdmission_order()
        If dgv.RowCount > 0 Then

            dgv.Columns(0).HeaderText = "รหัสใบเสร็จ"
            dgv.Columns(1).HeaderText = "รหัสสินค้า"
            dgv.Columns(2).HeaderText = "ชื่อสินค้า"
            dgv.Columns(3).HeaderText = "หน่วยนับ"
            dgv.Columns(4).HeaderText = "ราคารวม"
            dgv.Columns(5).HeaderText = "หมายเหตุ"

        End If
    End Sub
    Private Sub ShowListProduct()

        Dim dt As New DataTable
        Dim cmd As New OleDb.OleDbCommand

        ' Names the six columns explicitly, so SetGridProducts and txtrad can rely on QTY at index
        ' 4 and Order_point at index 5.
        gSQL = "SELECT ProductNo, productName, Product_tName, countingName, QTY, Order_point FROM Product_H"

        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = cnn

            dr = .ExecuteReader

            If dr.HasRows Then
                dt.Load(dr)
            End If
            dgv.DataSource = dt
            dr.Close()
        End With
        cmd = Nothing
    End Sub
    Private Sub SetGridProducts()
        If dgv.RowCount > 0 Then

            dgv.Columns(0).HeaderText = "รหัสสินค้า"
            dgv.Columns(1).HeaderText = "ชื่อสินค้า"
            dgv.Columns(2).HeaderText = "ประเภทสินค้า"
            dgv.Columns(3).HeaderText = "หน่วยนับ"
            dgv.Columns(4).HeaderText = "จำนวนคงคลัง"
            dgv.Columns(5).HeaderText = "จุดสั่งซื้อ"

        End If
    End Sub
    ''' <summary>
    ''' Loads every row of Employee_ALL. No date filter applies, even though the pickers are enabled
    ''' for this report.
    ''' </summary>
    Private Sub ShowListEmployee_ALL()

        Dim dt As New DataTable

        Dim cmd As New OleDb.OleDbCommand

        gSQL = "select * from Employee_ALL"

        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = cnn

            dr = .ExecuteReader

            If dr.HasRows Then
                dt.Load(dr)
            End If
            dgv.DataSource = dt
            dr.Close()
        End With
        cmd = Nothing
    End Sub
    ''' <summary>
    ''' Renames only the first four columns; any further columns keep their database names.
    ''' </summary>
    Private Sub setGridEmployee_ALL()
        If dgv.RowCount > 0 Then

            dgv.Columns(0).HeaderText = "รหัสพนักงาน"
            dgv.Columns(1).HeaderText = "ชื่อพนักงาน"
            dgv.Columns(2).HeaderText = "แผนก"
            dgv.Columns(3).HeaderText = "เบอร์โทร"

        End If
    End Sub

    Private Sub ShowListCustomer()

        Dim dt As New DataTable
        Dim cmd As New OleDb.OleDbCommand

        gSQL = "select * from Customer"

        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = cnn

            dr = .ExecuteReader

            If dr.HasRows Then
                dt.Load(dr)
            End If
            dgv.DataSource = dt

            dr.Close()
        End With
        cmd = Nothing
    End Sub
    Private Sub setGridCustomer()

        If dgv.RowCount > 0 Then

            dgv.Columns(0).HeaderText = "รหัสลูกค้า"
            dgv.Columns(1).HeaderText = "ชื่อลูกค้า"
            dgv.Columns(2).HeaderText = "เบอร์โทร"
            dgv.Columns(3).HeaderText = "ที่อยู่"

        End If
    End Sub

    ''' <summary>
    ''' Indexes up to column 10, so qtysell must return at least eleven columns. The widths of 25
    ''' and 40 keep the sequence and number columns narrow.
    ''' </summary>
    Private Sub setGridsell()

        If dgv.RowCount > 0 Then

            dgv.Columns(0).HeaderText = "รหัสการขาย"
            dgv.Columns(1).HeaderText = "ลำดับ"
            dgv.Columns(1).Width = 25
            dgv.Columns(2).HeaderText = "รหัสสินค้า"
            dgv.Columns(3).HeaderText = "รายการ"
            dgv.Columns(4).HeaderText = "ชื่อลูกค้าที่สั่ง"
            dgv.Columns(5).HeaderText = "จำนวน"
            dgv.Columns(5).Width = 40
            dgv.Columns(6).HeaderText = "ราคา"
            dgv.Columns(6).Width = 40
            dgv.Columns(7).HeaderText = "ราคารวม"
            dgv.Columns(7).Width = 40
            dgv.Columns(8).HeaderText = "วันที่"
            dgv.Columns(9).HeaderText = "ชื่อพนักงาน"
            dgv.Columns(10).HeaderText = "สถานะ"

        End If
    End Sub

    ''' <summary>
    ''' Always rebinds, so a range with no sales clears the grid instead of leaving the earlier
    ''' report.
    ''' </summary>
    Private Sub ShowListsell_H()
        Dim dt As New DataTable

        Dim cmd As New OleDb.OleDbCommand

        ' Each picker value is written as M/dd/yyyy under en-US and wrapped in # as a date
        ' literal. The fixed culture keeps a Gregorian year and a slash separator whatever the
        ' machine culture is. For example, day 5 of month 3 becomes 3/05 followed by the
        ' four-digit year. Only the date part is written, and BETWEEN includes both end days.
        gSQL = "select * from qtysell where Date BETWEEN #" & dtp1.Value.ToString("M/dd/yyyy", New Globalization.CultureInfo("en-US")) & "#AND #" & dtp2.Value.ToString("M/dd/yyyy", New Globalization.CultureInfo("en-US")) & "#"

        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = cnn

            dr = .ExecuteReader

            If dr.HasRows Then
                dt.Load(dr)
            End If
            dgv.DataSource = dt

            dr.Close()
        End With
        cmd = Nothing
    End Sub
    ''' <summary>
    ''' Binds only when rows come back, so an empty qtysell leaves the previous data on screen.
    ''' cbolist_SelectedIndexChanged calls ShowListsell_H right after this, so the dated result is
    ''' what stays shown.
    ''' </summary>
    Private Sub ShowListsell()

        Dim dt As New DataTable
        Dim cmd As New OleDb.OleDbCommand

        gSQL = "select * from qtysell"

        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = cnn

            dr = .ExecuteReader

            If dr.HasRows Then
                dt.Load(dr)
                dgv.DataSource = dt
            End If

            dr.Close()
        End With
        cmd = Nothing
    End Sub


    ''' <summary>
    ''' Same range filter as ShowListsell_H, applied to qtyOrders.
    ''' </summary>
    Private Sub ShowListOrders_H()
        Dim dt As New DataTable
        Dim cmd As New OleDb.OleDbCommand

        gSQL = "select * from qtyOrders where Date BETWEEN #" & dtp1.Value.ToString("M/dd/yyyy", New Globalization.CultureInfo("en-US")) & "#AND #" & dtp2.Value.ToString("M/dd/yyyy", New Globalization.CultureInfo("en-US")) & "#"

        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = cnn

            dr = .ExecuteReader

            If dr.HasRows Then
                dt.Load(dr)
            End If
            dgv.DataSource = dt

            dr.Close()
        End With
        cmd = Nothing
    End Sub
    Private Sub ShowListOrders()
        Dim dt As New DataTable
        Dim cmd As New OleDb.OleDbCommand

        gSQL = "select * from qtyOrders"

        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = cnn

            dr = .ExecuteReader

            If dr.HasRows Then
                dt.Load(dr)
                dgv.DataSource = dt
            End If

            dr.Close()
        End With
        cmd = Nothing
    End Sub
    ''' <summary>
    ''' Labels eight columns by position, so qtyOrders must return at least that many.
    ''' </summary>
    Private Sub setGridOrders_H()
        If dgv.RowCount > 0 Then

            dgv.Columns(0).HeaderText = "รหัสการสั่งซื้อ"
            dgv.Columns(1).HeaderText = "ลำดับ"
            dgv.Columns(2).HeaderText = "รหัสสินค้า"
            dgv.Columns(3).HeaderText = "รายการ"
            dgv.Columns(4).HeaderText = "จำนวน"
            dgv.Columns(5).HeaderText = "ราคา"
            dgv.Columns(6).HeaderText = "ราคารวม"
            dgv.Columns(7).HeaderText = "วันที่"

        End If
    End Sub

    ''' <summary>
    ''' Filters on Date_Shipping rather than a Date column, with the same literal format as the
    ''' other dated queries.
    ''' </summary>
    Private Sub ShowListShipping_H()
        Dim dt As New DataTable
        Dim cmd As New OleDb.OleDbCommand

        gSQL = "select * from Shipping_H where Date_Shipping BETWEEN #" & dtp1.Value.ToString("M/dd/yyyy", New Globalization.CultureInfo("en-US")) & "#AND #" & dtp2.Value.ToString("M/dd/yyyy", New Globalization.CultureInfo("en-US")) & "#"

        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = cnn

            dr = .ExecuteReader

            If dr.HasRows Then
                dt.Load(dr)
            End If
            dgv.DataSource = dt

            dr.Close()
        End With
        cmd = Nothing
    End Sub
    Private Sub ShowListShipping()
        Dim dt As New DataTable
        Dim cmd As New OleDb.OleDbCommand

        gSQL = "select * from Shipping_H"

        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = cnn

            dr = .ExecuteReader

            If dr.HasRows Then
                dt.Load(dr)
                dgv.DataSource = dt
            End If

            dr.Close()
        End With
        cmd = Nothing
    End Sub

    Private Sub setGridShipping_H()
        If dgv.RowCount > 0 Then

            dgv.Columns(0).HeaderText = "รหัสการจัดส่ง"
            dgv.Columns(1).HeaderText = "พนักนักงานส่ง"
            dgv.Columns(2).HeaderText = "รหัสการขาย"
            dgv.Columns(3).HeaderText = "ที่อยูจัดส่ง"
            dgv.Columns(4).HeaderText = "วันที่"
            dgv.Columns(5).HeaderText = "สถานะ"

        End If
    End Sub

    ''' <summary>
    ''' Lists the nine columns by name so that status stays at index 7. Produce_status then runs
    ''' after binding, so its colours apply to the new rows.
    ''' </summary>
    Private Sub ShowListProduce_H()

        Dim dt As New DataTable
        Dim cmd As New OleDb.OleDbCommand

        gSQL = "select Orders_No,Produce_ID,productName,QTY,Price,Sum,Name_Customer,status,Date from qtyProduce where Date BETWEEN #" & dtp1.Value.ToString("M/dd/yyyy", New Globalization.CultureInfo("en-US")) & "#AND #" & dtp2.Value.ToString("M/dd/yyyy", New Globalization.CultureInfo("en-US")) & "#"

        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = cnn

            dr = .ExecuteReader

            If dr.HasRows Then
                dt.Load(dr)
            End If
            dgv.DataSource = dt

            dr.Close()
        End With
        cmd = Nothing
        Produce_status()
    End Sub
    ''' <summary>
    ''' Binds only when rows exist, then colours the status cells. After an empty result,
    ''' Produce_status works on whatever rows were already shown.
    ''' </summary>
    Private Sub ShowListProduce()
        Dim dt As New DataTable
        Dim cmd As New OleDb.OleDbCommand

        gSQL = "select Orders_No,Produce_ID,productName,QTY,Price,Sum,Name_Customer,status,Date from qtyProduce"

        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = cnn

            dr = .ExecuteReader

            If dr.HasRows Then
                dt.Load(dr)
                dgv.DataSource = dt
            End If

            dr.Close()
        End With
        cmd = Nothing
        Produce_status()
    End Sub

    ''' <summary>
    ''' Headers follow the nine-column list of the qtyProduce queries, and three numeric columns are
    ''' narrowed to 40.
    ''' </summary>
    Private Sub setGridProduce()
        If dgv.RowCount > 0 Then

            dgv.Columns(0).HeaderText = "รหัสการผลิต"
            dgv.Columns(1).HeaderText = "รหัสสินค้า"
            dgv.Columns(2).HeaderText = "รายการ"
            dgv.Columns(3).HeaderText = "จำนวน"
            dgv.Columns(3).Width = 40
            dgv.Columns(4).HeaderText = "ราคา"
            dgv.Columns(4).Width = 40
            dgv.Columns(5).HeaderText = "ราคารวม"
            dgv.Columns(5).Width = 40
            dgv.Columns(6).HeaderText = "ชื่อพนักงาน"
            dgv.Columns(7).HeaderText = "สถานะ"
            dgv.Columns(8).HeaderText = "วันที่"

        End If
    End Sub
    ''' <summary>
    ''' For each of the four dated reports, this loads the full list, enables the pickers, and then
    ''' runs the dated query. The dated query rebinds the grid, so the dtp1 to dtp2 range decides
    ''' what stays shown. Headers are set last because they need the bound columns. The other four
    ''' reports also enable the pickers, but their queries ignore them.
    ''' </summary>
    Private Sub cbolist_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbolist.SelectedIndexChanged
        If cbolist.Text = "ข้อมูลการขาย" Then

            ShowListsell()
            dtp1.Enabled = True
            dtp2.Enabled = True
            ShowListsell_H()
            setGridsell()

        ElseIf cbolist.Text = "ข้อมูลสั่งชื้อเข้าร้าน" Then

            ShowListOrders()
            dtp1.Enabled = True
            dtp2.Enabled = True
            ShowListOrders_H()
            setGridOrders_H()

        ElseIf cbolist.Text = "ข้อมูลการจัดส่ง" Then

            ShowListShipping()
            dtp1.Enabled = True
            dtp2.Enabled = True
            ShowListShipping_H()
            setGridShipping_H()

        ElseIf cbolist.Text = "ข้อมูลการสั่งผลิต" Then

            ShowListProduce()
            dtp1.Enabled = True
            dtp2.Enabled = True
            ShowListProduce_H()
            setGridProduce()

        ElseIf cbolist.Text = "ข้อมูลลูกค้า" Then

            dtp1.Enabled = True
            dtp2.Enabled = True
            ShowListCustomer()
            setGridCustomer()

        ElseIf cbolist.Text = "ข้อมูลพนักงาน" Then

            dtp1.Enabled = True
            dtp2.Enabled = True
            ShowListEmployee_ALL()
            setGridEmployee_ALL()

        ElseIf cbolist.Text = "ข้อมูลสินค้า" Then

            dtp1.Enabled = True
            dtp2.Enabled = True
            ShowListProduct()
            SetGridProducts()

            ' Runs after the product rows are bound, to mark stock that is below its order point.
            txtrad()

        ElseIf cbolist.Text = "ข้อมูลรับเข้าสินค้า" Then

            dtp1.Enabled = True
            dtp2.Enabled = True
            ShowListAdmission_order()
            SetGridAdmission_order()

        End If
    End Sub

    ''' <summary>
    ''' Reads indexes 4 and 5 by position, so it fits only while the grid holds ShowListProduct's
    ''' columns.
    ''' </summary>
    Private Sub txtrad()
        For Each row As DataGridViewRow In dgv.Rows
            ' Columns 4 and 5 are QTY and Order_point in the fixed column list of ShowListProduct.
            ' Nothing and an empty (DBNull) cell both count as 0. For example, QTY 3 with
            ' Order_point 5 is marked red, while 5 and 5 gets the default colour.
            Dim qtyValue As Integer = If(IsDBNull(row.Cells(4).Value), 0, Convert.ToInt32(row.Cells(4).Value))
            Dim orderPointValue As Integer = If(IsDBNull(row.Cells(5).Value), 0, Convert.ToInt32(row.Cells(5).Value))

            If qtyValue < orderPointValue Then
                row.Cells(4).Style.BackColor = Color.Red
            Else
                ' Resetting to the default stops a cell that was red on an earlier pass from
                ' staying red once stock reaches the order point.
                row.Cells(4).Style.BackColor = dgv.DefaultCellStyle.BackColor
            End If
        Next
    End Sub

    ''' <summary>
    ''' Opens the print form for the selected report through its default form instance. With no
    ''' entry selected, no branch matches and nothing opens.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        If cbolist.Text = "ข้อมูลการขาย" Then
            ออกรายงานsell.Show()
        ElseIf cbolist.Text = "ข้อมูลสั่งชื้อเข้าร้าน" Then
            ออกกรายงานOrders.Show()
        ElseIf cbolist.Text = "ข้อมูลการจัดส่ง" Then
            ออกรายงานShipping_H.Show()
        ElseIf cbolist.Text = "ข้อมูลการสั่งผลิต" Then
            ออกรายงานProduce_H.Show()
        ElseIf cbolist.Text = "ข้อมูลลูกค้า" Then
            ออกรายงานCustomer_H.Show()
        ElseIf cbolist.Text = "ข้อมูลพนักงาน" Then
            ออกรายงานEmployee_ALL_H.Show()
        ElseIf cbolist.Text = "ข้อมูลสินค้า" Then
            ออกรายงานProduct.Show()
        ElseIf cbolist.Text = "ข้อมูลรับเข้าสินค้า" Then
            ออกรายงานAdmission_order.Show()
        End If

    End Sub


    ''' <summary>
    ''' When the start is later than the end, the start is moved back to the end date. That change
    ''' to dtp1.Value raises this handler again before the first call continues, so the chosen
    ''' report reloads twice. Only the four dated reports reload; for the other selections, the
    ''' handler does nothing after the check.
    ''' </summary>
    Private Sub dtp1_ValueChanged(sender As Object, e As EventArgs) Handles dtp1.ValueChanged
        If dtp1.Value > dtp2.Value Then
            MessageBox.Show("คุณไม่สามารถเลือกวันที่ของอนาคตได้", "ข้อมูลเวลาผิดพลาด", MessageBoxButtons.OK, MessageBoxIcon.Error)
            dtp1.Value = dtp2.Value
        End If

        If cbolist.Text = "ข้อมูลการขาย" Then

            dtp1.Enabled = True
            dtp2.Enabled = True
            ShowListsell_H()
            setGridsell()

        ElseIf cbolist.Text = "ข้อมูลสั่งชื้อเข้าร้าน" Then

            dtp1.Enabled = True
            dtp2.Enabled = True
            ShowListOrders_H()
            setGridOrders_H()

        ElseIf cbolist.Text = "ข้อมูลการจัดส่ง" Then

            dtp1.Enabled = True
            dtp2.Enabled = True
            ShowListShipping_H()
            setGridShipping_H()

        ElseIf cbolist.Text = "ข้อมูลการสั่งผลิต" Then

            dtp1.Enabled = True
            dtp2.Enabled = True
            ShowListProduce_H()
            setGridProduce()
            ' ShowListProduce_H has already coloured the statuses; this colours them again after
            ' the headers are set.
            Produce_status()
        End If
    End Sub

    Private Sub dtp2_ValueChanged(sender As Object, e As EventArgs) Handles dtp2.ValueChanged
        ' Unlike dtp1, this only warns and keeps a reversed range, without reloading. A valid range
        ' reloads the report through dtp1's handler.
        If dtp2.Value < dtp1.Value Then
            MessageBox.Show("คุณไม่สามารถเลือกวันที่ของอนาคตได้", "ข้อมูลเวลาผิดพลาด", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            ' Passes dtp2 as sender, which dtp1's handler does not use. Its reversal check passes
            ' because the range is already in order.
            dtp1_ValueChanged(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Hide, unlike Close, keeps this form and its loaded grid in memory while the main form is
    ''' shown.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        หน้าหลัก.Show()
        Me.Hide()
    End Sub
End Class
End Namespace
