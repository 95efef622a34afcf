' Declares public class ออกรายงานProduct in namespace ออกแบบหน้าจอV2; its body here adds no fields
' or methods.
Imports ออกแบบหน
Namespace Global.ออกแบบหน้าจอV2
Public Class ออกรายงานProduct

End Class
End Namespace
