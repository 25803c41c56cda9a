Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Public Sub supprimer_reg(ByVal valeur As String, ByVal application As String, ByVal section As String, ByVal prefixe As String)
    End Sub
End Class
