''' <summary>The search and history screens, each opened from the screen it fills.</summary>
Public Class HistoryTests
    Inherits ShopTest

    <Test>
    Public Sub TheSalesSearchNarrowsAndFillsTheSalesScreen()
        MyProject.Forms.หน้าหลัก.Button3.PerformClick()
        Dim sale = MyProject.Forms.จัดการข้อมูลการขาย
        ' Button1 of the sales screen opens the sales search, which lists the four seeded sales
        ' before any text is typed.
        sale.Button1.PerformClick()
        Dim search = MyProject.Forms.ค้นหาการขาย
        Assert.That(search.DataGridView1.Columns(0).HeaderText, Iz.EqualTo("รหัสลการขาย"))
        Assert.That(Column(search.DataGridView1, 0), Iz.EqualTo({"SE001", "SE002", "SE003", "SE004"}))
        ' Each change of TextBox2 filters the grid again; a name narrows the four sales to the two
        ' that carry it.
        search.TextBox2.Text = "สมชาย"
        Assert.That(Column(search.DataGridView1, 0), Iz.EqualTo({"SE001", "SE003"}))
        search.TextBox2.Text = "ไม่มี"
        Assert.That(search.DataGridView1.RowCount, Iz.EqualTo(0))
        ' Part of a sale number is enough: "002" matches only SE002.
        search.TextBox2.Text = "002"
        Assert.That(Column(search.DataGridView1, 0), Iz.EqualTo({"SE002"}))
        ' A header click reaches the handler with row -1, and the search must ignore it and stay
        ' open.
        ClickHeader(search.DataGridView1)
        Assert.That(search.IsDisposed, Iz.False)
        ' Clicking the only row left copies SE002's names, total and date into the sales screen
        ' and then closes the search.
        ClickCell(search.DataGridView1, 0)
        Assert.That({sale.txtOrderNo.Text, sale.TextBox1.Text, sale.TextBox2.Text, sale.lblTotal.Text},
                    Iz.EqualTo({"SE002", "วิภา แสงทอง", "สมหญิง รักงาน", "700.00"}))
        Assert.That(sale.dtpdate.Value.Date, Iz.EqualTo(New Date(2026, 11, 20)))
        Assert.That(search.IsDisposed, Iz.True)
    End Sub

    <Test>
    Public Sub TheProductionHistoryNarrowsAndFillsTheProductionOrder()
        MyProject.Forms.หน้าหลัก.Button4.PerformClick()
        Dim order = MyProject.Forms.รับคำสังผลิตจากลูกค้า
        order.Button1.PerformClick()
        Dim history = MyProject.Forms.ประวัติการผลิต
        ' The history has one row per product line of an order, so filtering on PD001 gives two
        ' rows, one for P003 and one for P001.
        Assert.That(Column(history.qtypdt, 0).Count, Iz.EqualTo(4))
        history.TextBox2.Text = "หมวก"
        Assert.That(Column(history.qtypdt, 0), Iz.EqualTo({"PD003"}))
        history.TextBox2.Text = "ไม่มี"
        Assert.That(history.qtypdt.RowCount, Iz.EqualTo(0))
        history.TextBox2.Text = "PD001"
        Assert.That(Column(history.qtypdt, 2), Iz.EqualTo({"P003", "P001"}))
        ClickHeader(history.qtypdt)
        Assert.That(history.IsDisposed, Iz.False)
        ClickCell(history.qtypdt, 0)
        Assert.That({order.txtOrderNo.Text, order.TextBox1.Text, order.cbostatus.Text}, Iz.EqualTo({"PD001", "วิภา แสงทอง", "กำลังผลิต"}))
        Assert.That(history.IsDisposed, Iz.True)

        ' The history is opened again and its second PD001 row clicked: whichever line is picked,
        ' the whole order, with both lines, fills the list.
        order.Button1.PerformClick()
        history = MyProject.Forms.ประวัติการผลิต
        history.TextBox2.Text = "PD001"
        ClickCell(history.qtypdt, 1)
        Assert.That(Lines(order.ListView1), Iz.EqualTo({"P001|เสื้อยืดคอกลม|50|120|6000", "P003|กระเป๋าผ้า|100|90|9000"}))
    End Sub

    <Test>
    Public Sub TheReceivedGoodsHistoryNarrowsAndFillsTheReceivingScreen()
        MyProject.Forms.หน้าหลัก.Button5.PerformClick()
        Dim receiving = MyProject.Forms.รับเข้าสินค้าที่ผลิต
        ' Quantity 5 and Label18 "5" are set beforehand, so the asserts below can show that
        ' loading an order resets them to 0 and empty.
        receiving.numQTY.Value = 5
        receiving.Label18.Text = "5"
        receiving.Button1.PerformClick()
        Dim history = MyProject.Forms.ประวัติการรับเข้าที่ผลิต
        Assert.That(Column(history.qtypdt, 0), Iz.EqualTo({"PD002", "PD001"}))
        history.TextBox2.Text = "ไม่มี"
        Assert.That(history.qtypdt.RowCount, Iz.EqualTo(0))
        history.TextBox2.Text = "PD002"
        Assert.That(Column(history.qtypdt, 0), Iz.EqualTo({"PD002"}))
        ClickHeader(history.qtypdt)
        Assert.That(history.IsDisposed, Iz.False)
        ' Text also matches the product name: "กระเป๋า" finds PD001, whose product P003 is
        ' กระเป๋าผ้า.
        history.TextBox2.Text = "กระเป๋า"
        Assert.That(Column(history.qtypdt, 0), Iz.EqualTo({"PD001"}))
        ClickCell(history.qtypdt, 0)
        ' The sum shown is quantity times price: 100 × 90 = 9000.
        Assert.That({receiving.txtOrderNo.Text, receiving.txtProductNo.Text, receiving.lblproductName.Text, receiving.Label6.Text,
                     receiving.pi.Text, receiving.sum.Text, receiving.Label17.Text, receiving.note.Text, receiving.Label18.Text},
                    Iz.EqualTo({"PD001", "P003", "กระเป๋าผ้า", "100", "90", "9000", "60", "รับบางส่วน", ""}))
        Assert.That(receiving.dtpdate.Value.Date, Iz.EqualTo(New Date(2026, 12, 2)))
        Assert.That(receiving.numQTY.Value, Iz.EqualTo(0))
        Assert.That(history.IsDisposed, Iz.True)
    End Sub
End Class
