' Stand-in for Microsoft Office's Excel interop (Microsoft.Office.Interop.Excel), which is a COM
' library for Windows. Module1 only declares a variable of this type; nothing creates one.
Namespace Global.Microsoft.Office.Interop.Excel
    Public Class Application
    End Class
End Namespace
