Option Strict On
Option Explicit On

Namespace My
    Partial Friend Class MyApplication
        ''' <summary>The program starts with the main menu.</summary>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.ออกแบบหน้าจอV2.หน้าหลัก
        End Sub
    End Class
End Namespace
