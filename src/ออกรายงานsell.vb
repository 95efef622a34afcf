Imports ออกแบบหน
Namespace Global.ออกแบบหน้าจอV2
''' <summary>
''' All behaviour lives in the designer partial: a docked viewer showing sell_H.
''' </summary>
Public Class ออกรายงานsell

End Class
End Namespace
