''' <summary>What the screens' SQL must get from the database: Access's dates.</summary>
Public Class DatabaseTests
    Inherits ShopTest

    <Test>
    Public Sub ADateRangeHoldsItsFirstAndLastDay()
        Dim reports = OpenReports()
        ' The three sales expected here rely on the report counting the first and last day of the
        ' range as inside it.
        SetRange(reports, New Date(2026, 11, 5), New Date(2026, 12, 15))
        reports.cbolist.SelectedItem = "ข้อมูลการขาย"
        Assert.That(Column(reports.dgv, 0), Iz.EqualTo({"SE001", "SE002", "SE003"}))
    End Sub

    <Test>
    Public Sub ASavedOrderIsFoundByItsDateAndReadBackWithIt()
        MyProject.Forms.หน้าหลัก.Button1.PerformClick()
        Dim screen = MyProject.Forms.จัดการข้อมูลการสั่งซื้อสินค้าเข้าร้าน
        screen.dtpdate.Value = New Date(2026, 10, 1)
        ClickCell(screen.dgvProduct_Order, 0)
        screen.btnAdd.PerformClick()
        ' MessageShownBy closes the save confirmation, which would otherwise block the click until
        ' someone answered it.
        MessageShownBy(Sub() screen.btnSave.PerformClick())

        Dim reports = OpenReports()
        ' A one-day range, with first equal to last, must still find the order saved on that day,
        ' which takes the next free number, OD003.
        SetRange(reports, New Date(2026, 10, 1), New Date(2026, 10, 1))
        reports.cbolist.SelectedItem = "ข้อมูลสั่งชื้อเข้าร้าน"
        Assert.That(Column(reports.dgv, 0), Iz.EqualTo({"OD003"}))

        screen.txtOrderNo.Text = "OD003"
        ' Finding OD003 by its number checks that the stored date comes back as 1 Oct 2026, not
        ' shifted or lost.
        screen.Button1.PerformClick()
        Assert.That(screen.dtpdate.Value.Date, Iz.EqualTo(New Date(2026, 10, 1)))
    End Sub
End Class
