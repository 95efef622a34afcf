Imports ออกแบบหน
Namespace Global.ออกแบบหน้าจอV2
''' <summary>
''' The purchase-order receipt: btnS of the purchase-order screen hands the viewer its report.
''' </summary>
Public Class ใบเสร็จสั่งซื้อ

End Class
End Namespace
