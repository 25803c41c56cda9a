<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UnlockForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents Command5 As System.Windows.Forms.Button
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents ActivationCodeBox As System.Windows.Forms.TextBox
	Public WithEvents SerialNumberBox As System.Windows.Forms.TextBox
	Public WithEvents Frame3 As System.Windows.Forms.GroupBox
	Public WithEvents Command4 As System.Windows.Forms.GroupBox
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UnlockForm))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Command5 = New System.Windows.Forms.Button()
        Me.Command1 = New System.Windows.Forms.Button()
        Me.ActivationCodeBox = New System.Windows.Forms.TextBox()
        Me.SerialNumberBox = New System.Windows.Forms.TextBox()
        Me.Frame3 = New System.Windows.Forms.GroupBox()
        Me.Command4 = New System.Windows.Forms.GroupBox()
        Me.SuspendLayout()
        '
        'Command5
        '
        Me.Command5.AccessibleName = "Annuler"
        Me.Command5.BackColor = System.Drawing.Color.White
        Me.Command5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command5.Font = New System.Drawing.Font("Verdana", 9.0!)
        Me.Command5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command5.Location = New System.Drawing.Point(202, 90)
        Me.Command5.Name = "Command5"
        Me.Command5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command5.Size = New System.Drawing.Size(65, 23)
        Me.Command5.TabIndex = 5
        Me.Command5.Text = "Annuler"
        Me.Command5.UseVisualStyleBackColor = False
        '
        'Command1
        '
        Me.Command1.AccessibleName = "Valider"
        Me.Command1.BackColor = System.Drawing.Color.White
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.Font = New System.Drawing.Font("Verdana", 9.0!)
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Location = New System.Drawing.Point(128, 90)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(68, 23)
        Me.Command1.TabIndex = 4
        Me.Command1.Text = "Valider"
        Me.Command1.UseVisualStyleBackColor = False
        '
        'ActivationCodeBox
        '
        Me.ActivationCodeBox.AcceptsReturn = True
        Me.ActivationCodeBox.AccessibleName = "Code d'activation"
        Me.ActivationCodeBox.BackColor = System.Drawing.SystemColors.Window
        Me.ActivationCodeBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ActivationCodeBox.Font = New System.Drawing.Font("Verdana", 9.0!)
        Me.ActivationCodeBox.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ActivationCodeBox.Location = New System.Drawing.Point(128, 56)
        Me.ActivationCodeBox.MaxLength = 25
        Me.ActivationCodeBox.Name = "ActivationCodeBox"
        Me.ActivationCodeBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ActivationCodeBox.Size = New System.Drawing.Size(137, 22)
        Me.ActivationCodeBox.TabIndex = 3
        '
        'SerialNumberBox
        '
        Me.SerialNumberBox.AcceptsReturn = True
        Me.SerialNumberBox.AccessibleName = "Numéro de série"
        Me.SerialNumberBox.BackColor = System.Drawing.SystemColors.Window
        Me.SerialNumberBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.SerialNumberBox.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SerialNumberBox.ForeColor = System.Drawing.Color.MidnightBlue
        Me.SerialNumberBox.Location = New System.Drawing.Point(128, 16)
        Me.SerialNumberBox.MaxLength = 25
        Me.SerialNumberBox.Name = "SerialNumberBox"
        Me.SerialNumberBox.ReadOnly = True
        Me.SerialNumberBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SerialNumberBox.Size = New System.Drawing.Size(137, 22)
        Me.SerialNumberBox.TabIndex = 2
        '
        'Frame3
        '
        Me.Frame3.BackColor = System.Drawing.Color.Transparent
        Me.Frame3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame3.ForeColor = System.Drawing.Color.White
        Me.Frame3.Location = New System.Drawing.Point(17, 47)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame3.Size = New System.Drawing.Size(105, 39)
        Me.Frame3.TabIndex = 1
        Me.Frame3.TabStop = False
        Me.Frame3.Text = "Code d'activation"
        '
        'Command4
        '
        Me.Command4.BackColor = System.Drawing.Color.Transparent
        Me.Command4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command4.ForeColor = System.Drawing.Color.White
        Me.Command4.Location = New System.Drawing.Point(17, 12)
        Me.Command4.Name = "Command4"
        Me.Command4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command4.Size = New System.Drawing.Size(108, 25)
        Me.Command4.TabIndex = 0
        Me.Command4.TabStop = False
        Me.Command4.Text = "N° de serie"
        '
        'UnlockForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkGray
        Me.ClientSize = New System.Drawing.Size(283, 127)
        Me.Controls.Add(Me.Command5)
        Me.Controls.Add(Me.Command1)
        Me.Controls.Add(Me.ActivationCodeBox)
        Me.Controls.Add(Me.SerialNumberBox)
        Me.Controls.Add(Me.Frame3)
        Me.Controls.Add(Me.Command4)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(34, 137)
        Me.MaximizeBox = False
        Me.Name = "UnlockForm"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Déverrouillage"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region 
End Class
