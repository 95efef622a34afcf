Imports ออกแบบหน
Namespace Global.ออกแบบหน้าจอV2
''' <summary>
''' ประวัติการผลิต fills this screen with the production order picked there. The rest of this
''' screen's work belongs to parts of the program that are not here.
''' </summary>
Public Class รับคำสังผลิตจากลูกค้า
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ประวัติการผลิต.Show()
    End Sub
End Class
End Namespace
