Public Class historique
    Inherits System.Windows.Forms.Form
End Class
