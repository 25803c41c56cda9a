Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Public Function Imprimer_Cheque() As Boolean
        Return False
    End Function
    Public Sub Lancer_Apercu_mini()
    End Sub
    Public Sub Lancer_Apercu_enveloppe_mini()
    End Sub
End Class
