' Declares public class ออกรายงานEmployee_ALL_H in ออกแบบหน้าจอV2, with an empty body contributing
' no members.
Imports ออกแบบหน
Namespace Global.ออกแบบหน้าจอV2
Public Class ออกรายงานEmployee_ALL_H

End Class
End Namespace
