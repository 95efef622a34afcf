Imports ออกแบบหน
Namespace Global.ออกแบบหน้าจอV2
''' <summary>
''' All behaviour lives in the designer partial: a docked viewer showing Orders_H.
''' </summary>
Public Class ออกกรายงานOrders

End Class
End Namespace
