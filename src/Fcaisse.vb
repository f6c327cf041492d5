''' <summary>
''' The cash desk (الصندوق). Its menu item is hidden in Fmenu's designer and nothing says what it
''' holds, so it is a plain form.
''' </summary>
Public Class Fcaisse
    Inherits System.Windows.Forms.Form
End Class
