' Declares public class ออกรายงานProduce_H under the global-rooted ออกแบบหน้าจอV2 namespace,
' defining no members here.
Imports ออกแบบหน
Namespace Global.ออกแบบหน้าจอV2
Public Class ออกรายงานProduce_H

End Class
End Namespace
