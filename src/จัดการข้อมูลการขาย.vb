Imports ออกแบบหน
Namespace Global.ออกแบบหน้าจอV2
''' <summary>
''' ค้นหาการขาย fills this screen with the sale picked there. The rest of this
''' screen's work belongs to parts of the program that are not here.
''' </summary>
Public Class จัดการข้อมูลการขาย
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ค้นหาการขาย.Show()
    End Sub
End Class
End Namespace
