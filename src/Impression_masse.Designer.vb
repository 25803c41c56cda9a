<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Impression_masse
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.ColMontant = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColOrdre = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColLieu = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ouvrir = New System.Windows.Forms.Button()
        Me.Enregistrer = New System.Windows.Forms.Button()
        Me.Imprimer = New System.Windows.Forms.Button()
        Me.Fermer = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(660, 36)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Saisissez un chèque par ligne (montant, ordre, lieu, date), puis imprimez le lot" &
    " : chaque ligne est imprimée comme un chèque de la banque choisie."
        '
        'DataGridView1
        '
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColMontant, Me.ColOrdre, Me.ColLieu, Me.ColDate})
        Me.DataGridView1.Location = New System.Drawing.Point(12, 48)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(660, 300)
        Me.DataGridView1.TabIndex = 0
        '
        'ColMontant
        '
        Me.ColMontant.HeaderText = "Montant"
        Me.ColMontant.Name = "ColMontant"
        Me.ColMontant.Width = 100
        '
        'ColOrdre
        '
        Me.ColOrdre.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ColOrdre.HeaderText = "Ordre (bénéficiaire)"
        Me.ColOrdre.Name = "ColOrdre"
        Me.ColOrdre.Width = 230
        '
        'ColLieu
        '
        Me.ColLieu.HeaderText = "Lieu"
        Me.ColLieu.Name = "ColLieu"
        Me.ColLieu.Width = 140
        '
        'ColDate
        '
        Me.ColDate.HeaderText = "Date"
        Me.ColDate.Name = "ColDate"
        Me.ColDate.Width = 140
        '
        'Ouvrir
        '
        Me.Ouvrir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Ouvrir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Ouvrir.Location = New System.Drawing.Point(12, 360)
        Me.Ouvrir.Name = "Ouvrir"
        Me.Ouvrir.Size = New System.Drawing.Size(120, 30)
        Me.Ouvrir.TabIndex = 1
        Me.Ouvrir.Text = "Ouvrir..."
        Me.Ouvrir.UseVisualStyleBackColor = True
        '
        'Enregistrer
        '
        Me.Enregistrer.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Enregistrer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Enregistrer.Location = New System.Drawing.Point(142, 360)
        Me.Enregistrer.Name = "Enregistrer"
        Me.Enregistrer.Size = New System.Drawing.Size(120, 30)
        Me.Enregistrer.TabIndex = 2
        Me.Enregistrer.Text = "Enregistrer..."
        Me.Enregistrer.UseVisualStyleBackColor = True
        '
        'Imprimer
        '
        Me.Imprimer.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Imprimer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Imprimer.Location = New System.Drawing.Point(422, 360)
        Me.Imprimer.Name = "Imprimer"
        Me.Imprimer.Size = New System.Drawing.Size(120, 30)
        Me.Imprimer.TabIndex = 3
        Me.Imprimer.Text = "Imprimer"
        Me.Imprimer.UseVisualStyleBackColor = True
        '
        'Fermer
        '
        Me.Fermer.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Fermer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Fermer.Location = New System.Drawing.Point(552, 360)
        Me.Fermer.Name = "Fermer"
        Me.Fermer.Size = New System.Drawing.Size(120, 30)
        Me.Fermer.TabIndex = 4
        Me.Fermer.Text = "Fermer"
        Me.Fermer.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Lot de chèques (*.txt)|*.txt"
        Me.OpenFileDialog1.Title = "Ouvrir un lot de chèques"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.DefaultExt = "txt"
        Me.SaveFileDialog1.Filter = "Lot de chèques (*.txt)|*.txt"
        Me.SaveFileDialog1.Title = "Enregistrer le lot de chèques sous"
        '
        'Impression_masse
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(684, 402)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Ouvrir)
        Me.Controls.Add(Me.Enregistrer)
        Me.Controls.Add(Me.Imprimer)
        Me.Controls.Add(Me.Fermer)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Impression_masse"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Impression en masse"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents Label1 As Label
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents ColMontant As DataGridViewTextBoxColumn
    Friend WithEvents ColOrdre As DataGridViewTextBoxColumn
    Friend WithEvents ColLieu As DataGridViewTextBoxColumn
    Friend WithEvents ColDate As DataGridViewTextBoxColumn
    Friend WithEvents Ouvrir As Button
    Friend WithEvents Enregistrer As Button
    Friend WithEvents Imprimer As Button
    Friend WithEvents Fermer As Button
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents SaveFileDialog1 As SaveFileDialog
End Class
