' Partial Windows Forms class whose fields hold the form's controls (two NumericUpDown inputs,
' five labels and three buttons) plus a public Boolean flag.
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class reglages
    Inherits System.Windows.Forms.Form

    Public FORMREGLAGELOAD As Boolean
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents lets Handles clauses attach to these controls' events, and moves those handlers
    ''' to any new control assigned to the field.
    ''' </summary>
    Friend WithEvents NumericUpDecalH As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDecalV As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
End Class
