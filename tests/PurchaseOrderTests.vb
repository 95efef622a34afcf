''' <summary>The purchase-order screen and its order history, opened from the main menu.</summary>
Public Class PurchaseOrderTests
    Inherits ShopTest

    ''' <summary>
    ''' The base class's StartFresh runs before OpenFromMenu, so each test gets this screen opened
    ''' from a fresh main menu on a fresh database.
    ''' </summary>
    Private screen As จัดการข้อมูลการสั่งซื้อสินค้าเข้าร้าน

    <SetUp>
    Public Sub OpenFromMenu()
        MyProject.Forms.หน้าหลัก.Button1.PerformClick()
        screen = MyProject.Forms.จัดการข้อมูลการสั่งซื้อสินค้าเข้าร้าน
    End Sub

    ''' <summary>
    ''' Clicking a row of dgvProduct_Order picks its product; btnAdd then adds a line with the
    ''' quantity in numQTY.
    ''' </summary>
    Private Sub AddLine(row As Integer, quantity As Integer)
        ClickCell(screen.dgvProduct_Order, row)
        screen.numQTY.Value = quantity
        screen.btnAdd.PerformClick()
    End Sub

    <Test>
    Public Sub OpensWithTodayStoresProductsLowStockAndTheNextNumber()
        Assert.That(screen.dtpdate.Value.Date, Iz.EqualTo(Today))
        Assert.That(screen.cboStore.Text, Iz.EqualTo("ร้านสยามผ้าไทย"))
        Assert.That(screen.cboStore.Items.Count, Iz.EqualTo(3))
        ' Column 4 holds the unit prices of P001 to P004; only P002's stock cell in dgvProduct is
        ' marked red.
        Assert.That(Column(screen.dgvProduct_Order, 4), Iz.EqualTo({"120", "350", "90", "150"}))
        Assert.That(LowStock(screen.dgvProduct), Iz.EqualTo({"P002"}))
        ' The seeded orders are OD001 and OD002, so the next number offered is OD003.
        Assert.That(screen.txtOrderNo.Text, Iz.EqualTo("OD003"))
    End Sub

    <Test>
    Public Sub OrderNumbersStartAtOD001AndCountOnPastOD999()
        ' With ODT empty, numbering starts at OD001.
        Rows("DELETE FROM ODT")
        screen.btnNew.PerformClick()
        Assert.That(screen.txtOrderNo.Text, Iz.EqualTo("OD001"))
        ' As text, "OD999" sorts after "OD1000", so the next number must come from the numeric
        ' part: the highest is 1000, which gives OD1001.
        Rows("INSERT INTO ODT (Orders_No) VALUES ('OD999'), ('OD1000')")
        screen.btnNew.PerformClick()
        Assert.That(screen.txtOrderNo.Text, Iz.EqualTo("OD1001"))
    End Sub

    <Test>
    Public Sub AProductWithAnEmptyStockOpensMarkedLow()
        ' A NULL stock must count as low; the form is set to Nothing so that the menu builds a new
        ' one that reads the changed row.
        Rows("UPDATE Product_H SET QTY = NULL WHERE ProductNo = 'P003'")
        MyProject.Forms.จัดการข้อมูลการสั่งซื้อสินค้าเข้าร้าน = Nothing
        MyProject.Forms.หน้าหลัก.Button1.PerformClick()
        Assert.That(LowStock(MyProject.Forms.จัดการข้อมูลการสั่งซื้อสินค้าเข้าร้าน.dgvProduct), Iz.EqualTo({"P002", "P003"}))
    End Sub

    <Test>
    Public Sub PickingAProductByClickOrByCodeAndEnter()
        ClickCell(screen.dgvProduct_Order, 1)
        Assert.That({screen.txtProductNo.Text, screen.lblproductName.Text, screen.Label10.Text, screen.lblPrice.Text}, Iz.EqualTo({"P002", "กางเกงยีนส์", "ตัว", "350"}))
        ' Enter on txtProductNo looks the text up by part of the name: "กระเป๋า" gives P003.
        screen.txtProductNo.Text = "กระเป๋า"
        PressEnter(screen.txtProductNo)
        Assert.That({screen.txtProductNo.Text, screen.lblproductName.Text, screen.lblPrice.Text}, Iz.EqualTo({"P003", "กระเป๋าผ้า", "90"}))
        ' A code in lowercase, "p004", still finds P004.
        screen.txtProductNo.Text = "p004"
        PressEnter(screen.txtProductNo)
        Assert.That(screen.lblproductName.Text, Iz.EqualTo("หมวกแก๊ป"))
    End Sub

    <Test>
    Public Sub AProductThatMatchesNothingIsNotFound()
        screen.txtProductNo.Text = "ไม่มีสินค้านี้"
        Assert.That(MessageShownBy(Sub() PressEnter(screen.txtProductNo)), Iz.EqualTo("ไม่พบข้อมูล"))
    End Sub

    <Test>
    Public Sub TheProductsToOrderNarrowByTextOrByAStockRow()
        screen.TextBox2.Text = "ยีนส์"
        Assert.That(Column(screen.dgvProduct_Order, 0), Iz.EqualTo({"P002"}))
        screen.TextBox2.Text = "ไม่มีสินค้านี้"
        Assert.That(screen.dgvProduct_Order.RowCount, Iz.EqualTo(0))
        ' Clicking row 3 of the stock grid copies its code, P004, into TextBox2, which narrows the
        ' products to order to that one.
        ClickCell(screen.dgvProduct, 3)
        Assert.That(screen.TextBox2.Text, Iz.EqualTo("P004"))
        Assert.That(Column(screen.dgvProduct_Order, 0), Iz.EqualTo({"P004"}))
    End Sub

    <Test>
    Public Sub AddingLinesTotalsThemAndNeedsAProduct()
        AddLine(0, 3)
        AddLine(1, 2)
        ' Each line is price × quantity: 3 × 120 = 360 and 2 × 350 = 700, for a total of 1,060.00.
        Assert.That(Lines(screen.ListView1), Iz.EqualTo({"P001|เสื้อยืดคอกลม|120|3|360", "P002|กางเกงยีนส์|350|2|700"}))
        Assert.That(screen.lblTotal.Text, Iz.EqualTo("1,060.00"))
        ' A third click without picking a product again adds nothing, so the list stays at two
        ' lines.
        screen.btnAdd.PerformClick()
        Assert.That(screen.ListView1.Items.Count, Iz.EqualTo(2))
    End Sub

    <Test>
    Public Sub SavingStoresTheOrderAndStartsTheNext()
        AddLine(2, 10)
        AddLine(0, 1)
        ' The order is 10 × 90 = 900 plus 1 × 120 = 120, which gives a total of 1,020.00 stored
        ' under S01, the store that is preselected.
        Assert.That(MessageShownBy(Sub() screen.btnSave.PerformClick()), Iz.EqualTo("บันทึกการสั่งสินค้าแล้ว"))
        Assert.That(Rows("SELECT Orders_No, date(date), Store_ID, TotalSUM FROM ODT WHERE Orders_No = 'OD003'"),
                    Iz.EqualTo({$"OD003|{Today:yyyy-MM-dd}|S01|1,020.00"}))
        ' Lines are numbered in the order they were added, and typeof shows Price and SUM stored
        ' as real and QTY as integer.
        Assert.That(Rows("SELECT *, typeof(Price) || typeof(QTY) || typeof(SUM) FROM ODV WHERE Orders_No = 'OD003' ORDER BY Line"),
                    Iz.EqualTo({"OD003|1|P003|90|10|900|realintegerreal", "OD003|2|P001|120|1|120|realintegerreal"}))
        Assert.That(screen.ListView1.Items.Count, Iz.EqualTo(0))
        ' After saving, the list is cleared and OD004 is offered, since OD003 now exists.
        Assert.That(screen.txtOrderNo.Text, Iz.EqualTo("OD004"))
    End Sub

    <Test>
    Public Sub ANewOrderClearsTheLines()
        AddLine(0, 1)
        ' An order that was never saved does not use up its number, so OD003 is offered again.
        screen.btnNew.PerformClick()
        Assert.That(screen.ListView1.Items.Count, Iz.EqualTo(0))
        Assert.That(screen.lblTotal.Text, Iz.EqualTo("0.00"))
        Assert.That(screen.txtOrderNo.Text, Iz.EqualTo("OD003"))
    End Sub

    <Test>
    Public Sub FindingAnOrderBringsItBackOrSaysItIsNotFound()
        ' Seeded OD001 holds 5 × 120 = 600 and 5 × 90 = 450, for a total of 1,050.00.
        screen.txtOrderNo.Text = "OD001"
        screen.Button1.PerformClick()
        Assert.That(screen.dtpdate.Value.Date, Iz.EqualTo(New Date(2026, 11, 5)))
        Assert.That(screen.cboStore.SelectedValue, Iz.EqualTo("S01"))
        Assert.That(screen.lblTotal.Text, Iz.EqualTo("1,050.00"))
        Assert.That(Lines(screen.ListView1), Iz.EqualTo({"P001|เสื้อยืดคอกลม|120|5|600", "P003|กระเป๋าผ้า|90|5|450"}))
        ' A number that is not found shows the message and leaves the list empty.
        screen.txtOrderNo.Text = "OD999"
        Assert.That(MessageShownBy(Sub() screen.Button1.PerformClick()), Iz.EqualTo("ไม่พบข้อมูล"))
        Assert.That(screen.ListView1.Items.Count, Iz.EqualTo(0))
    End Sub

    <Test>
    Public Sub PrintingAnOrderShowsItsReceipt()
        screen.txtOrderNo.Text = "OD002"
        ' The Crystal Reports viewer stub shows the report name and then each parameter: the order
        ' number and its total.
        screen.btnS.PerformClick()
        Dim receipt = MyProject.Forms.ใบเสร็จสั่งซื้อ
        Assert.That(receipt.Visible, Iz.True)
        Assert.That(receipt.CrystalReportViewer1.Lines, Iz.EqualTo({"Orders.rpt", "rptOrders = OD002", "sum = 3,500.00"}))
        ' Printing also loads the order's single line into the list.
        Assert.That(Lines(screen.ListView1), Iz.EqualTo({"P002|กางเกงยีนส์|350|10|3500"}))
    End Sub

    <Test>
    Public Sub PrintingAnUnknownOrderSaysItIsNotFound()
        screen.txtOrderNo.Text = "OD999"
        ' The receipt stays hidden when the order does not exist.
        Assert.That(MessageShownBy(Sub() screen.btnS.PerformClick()), Iz.EqualTo("ไม่พบข้อมูล"))
        Assert.That(MyProject.Forms.ใบเสร็จสั่งซื้อ.Visible, Iz.False)
    End Sub

    <Test>
    Public Sub TheOrderHistoryNarrowsAndHandsTheOrderBack()
        ' Button2 opens the order history with the two seeded orders, narrowed by TextBox2 like
        ' the other searches.
        screen.Button2.PerformClick()
        Dim history = MyProject.Forms.ค้นหาการสั่งซื้อสินค้าเข้าร้าน
        Assert.That(Column(history.DataGridView1, 0), Iz.EqualTo({"OD001", "OD002"}))
        history.TextBox2.Text = "ไม่มี"
        Assert.That(history.DataGridView1.RowCount, Iz.EqualTo(0))
        history.TextBox2.Text = "002"
        Assert.That(Column(history.DataGridView1, 0), Iz.EqualTo({"OD002"}))
        ClickHeader(history.DataGridView1)
        Assert.That(history.IsDisposed, Iz.False)
        ' Clicking OD002 hands back its number, date, store S02 and total to the purchase-order
        ' screen, then closes the history.
        ClickCell(history.DataGridView1, 0)
        Assert.That(screen.txtOrderNo.Text, Iz.EqualTo("OD002"))
        Assert.That(screen.dtpdate.Value.Date, Iz.EqualTo(New Date(2026, 12, 1)))
        Assert.That(screen.cboStore.SelectedValue, Iz.EqualTo("S02"))
        Assert.That(screen.lblTotal.Text, Iz.EqualTo("3,500.00"))
        Assert.That(history.IsDisposed, Iz.True)
    End Sub

    <Test>
    Public Sub MenuShowsTheMainMenuAndHidesTheScreen()
        ' The menu is hidden first, so the assert shows that Button4 itself brings it back.
        MyProject.Forms.หน้าหลัก.Hide()
        screen.Button4.PerformClick()
        Assert.That(MyProject.Forms.หน้าหลัก.Visible, Iz.True)
        Assert.That(screen.Visible, Iz.False)
    End Sub
End Class
