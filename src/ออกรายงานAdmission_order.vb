' Declares the public class ออกรายงานAdmission_order in the global-rooted ออกแบบหน้าจอV2
' namespace, adding no members here.
Imports ออกแบบหน
Namespace Global.ออกแบบหน้าจอV2
Public Class ออกรายงานAdmission_order

End Class
End Namespace
