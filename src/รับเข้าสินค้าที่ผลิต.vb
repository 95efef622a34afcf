Imports ออกแบบหน
Namespace Global.ออกแบบหน้าจอV2
''' <summary>
''' ประวัติการรับเข้าที่ผลิต fills this screen with the received goods picked there. The rest of this
''' screen's work belongs to parts of the program that are not here.
''' </summary>
Public Class รับเข้าสินค้าที่ผลิต
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ประวัติการรับเข้าที่ผลิต.Show()
    End Sub
End Class
End Namespace
