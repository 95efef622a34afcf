''' <summary>
''' Checks how the program starts and how the main menu leads to each screen. One test calls the
''' hidden OnCreateMainForm through reflection and checks that MainForm is the menu's default
''' instance. The other clicks five menu buttons and checks that each one shows its own screen while
''' the menu stays visible.
''' </summary>
Public Class StartTests
    Inherits ShopTest

    <Test>
    Public Sub TheProgramStartsWithTheMainMenu()
        Dim application As New MyApplication()
        ' Calling this directly sets MainForm without starting the application's message loop.
        GetType(MyApplication).GetMethod("OnCreateMainForm", Hidden).Invoke(application, Nothing)
        Assert.That(GetType(MyApplication).GetProperty("MainForm", Hidden).GetValue(application), Iz.SameAs(MyProject.Forms.หน้าหลัก))
    End Sub

    <Test>
    Public Sub EachMenuButtonShowsItsScreenAndTheMenuStays()
        Dim menu = MyProject.Forms.หน้าหลัก
        ' Each lambda reads its screen's default instance only after the click.
        Dim screens As New Dictionary(Of Button, Func(Of Form)) From {
            {menu.Button1, Function() MyProject.Forms.จัดการข้อมูลการสั่งซื้อสินค้าเข้าร้าน},
            {menu.Button2, Function() MyProject.Forms.ออกรายงาน},
            {menu.Button3, Function() MyProject.Forms.จัดการข้อมูลการขาย},
            {menu.Button4, Function() MyProject.Forms.รับคำสังผลิตจากลูกค้า},
            {menu.Button5, Function() MyProject.Forms.รับเข้าสินค้าที่ผลิต}}
        For Each pair In screens
            pair.Key.PerformClick()
            Assert.That(pair.Value.Invoke().Visible, Iz.True, pair.Key.Text)
            ' The menu is checked after every click, so any button that hides it fails.
            Assert.That(menu.Visible, Iz.True)
        Next
    End Sub
End Class
