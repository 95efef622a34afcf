''' <summary>The reports screen, opened from the main menu.</summary>
Public Class ReportTests
    Inherits ShopTest

    ''' <summary>
    ''' The reports screen under test; the setup below replaces it before every test, so no test
    ''' sees another test's selection or date range.
    ''' </summary>
    Private reports As ออกรายงาน

    <SetUp>
    Public Sub OpenFromMenu()
        ' This runs before each test, so every test starts from the screen opened through the
        ' menu, with its range set to 1 November to 31 December 2026.
        reports = OpenReports()
        SetRange(reports, New Date(2026, 11, 1), New Date(2026, 12, 31))
    End Sub

    ''' <summary>
    ''' Builds "value=colour" strings from column 7's text and cell back colour, skipping the grid's
    ''' new-row placeholder; a row with status X painted yellow gives "X=Yellow", so text and
    ''' colouring are checked together in row order.
    ''' </summary>
    Private Function StatusColours() As List(Of String)
        Return reports.dgv.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) $"{r.Cells(7).Value}={r.Cells(7).Style.BackColor.Name}").ToList()
    End Function

    <Test>
    Public Sub EachReportFillsTheGridWithItsRowsAndHeaders()
        ' Each value packs the first header, the number of values Column returns for column 0, and
        ' the last header into one string, so one comparison checks a report's layout and row
        ' count.
        Dim expected As New Dictionary(Of String, String) From {
            {"ข้อมูลการขาย", "รหัสการขาย 4 สถานะ"}, {"ข้อมูลสั่งชื้อเข้าร้าน", "รหัสการสั่งซื้อ 3 วันที่"},
            {"ข้อมูลการจัดส่ง", "รหัสการจัดส่ง 2 สถานะ"}, {"ข้อมูลการสั่งผลิต", "รหัสการผลิต 4 วันที่"},
            {"ข้อมูลลูกค้า", "รหัสลูกค้า 3 ที่อยู่"}, {"ข้อมูลพนักงาน", "รหัสพนักงาน 3 เบอร์โทร"},
            {"ข้อมูลสินค้า", "รหัสสินค้า 4 จุดสั่งซื้อ"}, {"ข้อมูลรับเข้าสินค้า", "รหัสใบเสร็จ 2 หมายเหตุ"}}
        For Each report In expected
            ' Assigning the selection is the only step, so the grid must refill from the selection
            ' change alone.
            reports.cbolist.SelectedItem = report.Key
            Dim shown = $"{reports.dgv.Columns(0).HeaderText} {Column(reports.dgv, 0).Count} {reports.dgv.Columns(reports.dgv.ColumnCount - 1).HeaderText}"
            ' The report name is the failure message, so a mismatch names its report.
            Assert.That(shown, Iz.EqualTo(report.Value), report.Key)
        Next
    End Sub

    <Test>
    Public Sub AReversedRangeIsRefused()
        ' The end date is set first, so the start date moved past it to 10 December must be
        ' refused and end equal to the end date, 30 November.
        reports.dtp2.Value = New Date(2026, 11, 30)
        Assert.That(MessageShownBy(Sub() reports.dtp1.Value = New Date(2026, 12, 10)), Iz.EqualTo("คุณไม่สามารถเลือกวันที่ของอนาคตได้"))
        Assert.That(reports.dtp1.Value, Iz.EqualTo(reports.dtp2.Value))
        ' The reverse move, with the end date put before the start, must give the same message.
        Assert.That(MessageShownBy(Sub() reports.dtp2.Value = New Date(2026, 10, 1)), Iz.EqualTo("คุณไม่สามารถเลือกวันที่ของอนาคตได้"))
    End Sub

    <Test>
    Public Sub TheProductReportMarksLowStockRedAndAnEmptyStockToo()
        ' Clearing P003's quantity requires a missing stock value to be marked like low stock,
        ' beside P002.
        Rows("UPDATE Product_H SET QTY = NULL WHERE ProductNo = 'P003'")
        reports.cbolist.SelectedItem = "ข้อมูลสินค้า"
        Assert.That(LowStock(reports.dgv), Iz.EqualTo({"P002", "P003"}))
    End Sub

    <Test>
    Public Sub TheProductionReportReloadsAndColoursEachStatusAfterADateChange()
        reports.cbolist.SelectedItem = "ข้อมูลการสั่งผลิต"
        Assert.That(StatusColours(), Iz.EqualTo({"กำลังผลิต=Yellow", "กำลังผลิต=Yellow", "ผลิตเสร็จแล้ว=Green", "ยังไม่ผลิต=Red"}))
        ' Moving the start to 20 November narrows four rows to PD002 and PD003, and moving the end
        ' to 30 November leaves one, so either picker reloads and recolours.
        reports.dtp1.Value = New Date(2026, 11, 20)
        Assert.That(Column(reports.dgv, 0), Iz.EqualTo({"PD002", "PD003"}))
        Assert.That(StatusColours(), Iz.EqualTo({"ผลิตเสร็จแล้ว=Green", "ยังไม่ผลิต=Red"}))
        reports.dtp2.Value = New Date(2026, 11, 30)
        Assert.That(StatusColours(), Iz.EqualTo({"ผลิตเสร็จแล้ว=Green"}))
    End Sub

    <Test>
    Public Sub AReportWithNoRowsEmptiesTheGrid()
        ' With these tables emptied and a range in 2000, every listed report should have no rows.
        Rows("DELETE FROM Customer; DELETE FROM Employee_ALL; DELETE FROM Admission_order")
        SetRange(reports, New Date(2000, 1, 1), New Date(2000, 1, 2))
        For Each report In {"ข้อมูลการขาย", "ข้อมูลสั่งชื้อเข้าร้าน", "ข้อมูลการจัดส่ง", "ข้อมูลการสั่งผลิต", "ข้อมูลลูกค้า", "ข้อมูลพนักงาน", "ข้อมูลรับเข้าสินค้า"}
            ' The product report, left out of the list, is selected first so each target is a real
            ' selection change and replaces a filled grid.
            reports.cbolist.SelectedItem = "ข้อมูลสินค้า"
            reports.cbolist.SelectedItem = report
            Assert.That(reports.dgv.RowCount, Iz.EqualTo(0), report)
        Next
    End Sub

    <Test>
    Public Sub PrintShowsTheViewerOfTheChosenReport()
        Dim viewers As New Dictionary(Of String, Func(Of Form)) From {
            {"ข้อมูลการขาย", Function() MyProject.Forms.ออกรายงานsell},
            {"ข้อมูลสั่งชื้อเข้าร้าน", Function() MyProject.Forms.ออกกรายงานOrders},
            {"ข้อมูลการจัดส่ง", Function() MyProject.Forms.ออกรายงานShipping_H},
            {"ข้อมูลการสั่งผลิต", Function() MyProject.Forms.ออกรายงานProduce_H},
            {"ข้อมูลลูกค้า", Function() MyProject.Forms.ออกรายงานCustomer_H},
            {"ข้อมูลพนักงาน", Function() MyProject.Forms.ออกรายงานEmployee_ALL_H},
            {"ข้อมูลสินค้า", Function() MyProject.Forms.ออกรายงานProduct},
            {"ข้อมูลรับเข้าสินค้า", Function() MyProject.Forms.ออกรายงานAdmission_order}}
        ' These names pair by position with the dictionary's keys.
        Dim reportNames = {"sell_H.rpt", "Orders_H.rpt", "Shipping_H.rpt", "Produce_H.rpt", "Customer_H.rpt", "Employee_ALL_H.rpt", "Product_H.rpt", "Admission_order_H.rpt"}
        For i = 0 To reportNames.Length - 1
            reports.cbolist.SelectedItem = viewers.Keys(i)
            reports.Button1.PerformClick()
            ' The lambda reads the default instance only after the click.
            Dim viewer = viewers.Values(i).Invoke()
            Assert.That(viewer.Visible, Iz.True, viewers.Keys(i))
            Assert.That(viewer.Controls("CrystalReportViewer1").Text, Iz.EqualTo(reportNames(i)))
        Next
    End Sub

    <Test>
    Public Sub MenuShowsTheMainMenuAndHidesTheScreen()
        ' The menu is hidden first, so seeing it visible proves Button4 showed it.
        MyProject.Forms.หน้าหลัก.Hide()
        reports.Button4.PerformClick()
        Assert.That(MyProject.Forms.หน้าหลัก.Visible, Iz.True)
        Assert.That(reports.Visible, Iz.False)
    End Sub
End Class
