Imports ออกแบบหน
Namespace Global.ออกแบบหน้าจอV2
''' <summary>
''' All behaviour lives in the designer partial: a docked viewer showing Shipping_H.
''' </summary>
Public Class ออกรายงานShipping_H

End Class
End Namespace
