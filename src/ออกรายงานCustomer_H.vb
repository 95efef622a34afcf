' Declares public class ออกรายงานCustomer_H in namespace ออกแบบหน้าจอV2; Global keeps the
' namespace outside the project root namespace.
Imports ออกแบบหน
Namespace Global.ออกแบบหน้าจอV2
Public Class ออกรายงานCustomer_H

End Class
End Namespace
