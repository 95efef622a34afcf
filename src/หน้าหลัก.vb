Imports ออกแบบหน
Namespace Global.ออกแบบหน้าจอV2
''' <summary>
''' The main menu and the start form: each button shows its work screen, and the menu stays shown.
''' </summary>
Public Class หน้าหลัก
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        จัดการข้อมูลการสั่งซื้อสินค้าเข้าร้าน.Show()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ออกรายงาน.Show()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        จัดการข้อมูลการขาย.Show()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        รับคำสังผลิตจากลูกค้า.Show()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        รับเข้าสินค้าที่ผลิต.Show()
    End Sub
End Class
End Namespace
