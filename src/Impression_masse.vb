Public Class Impression_masse
    Inherits System.Windows.Forms.Form
End Class
