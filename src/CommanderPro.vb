Public Class CommanderPro
    Inherits System.Windows.Forms.Form
End Class
