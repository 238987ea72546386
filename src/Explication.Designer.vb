<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Explication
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
        Me.Texte = New System.Windows.Forms.TextBox()
        Me.Fermer = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Texte
        '
        Me.Texte.BackColor = System.Drawing.SystemColors.Info
        Me.Texte.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Texte.Location = New System.Drawing.Point(12, 12)
        Me.Texte.Multiline = True
        Me.Texte.Name = "Texte"
        Me.Texte.ReadOnly = True
        Me.Texte.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Texte.Size = New System.Drawing.Size(520, 300)
        Me.Texte.TabIndex = 1
        '
        'Fermer
        '
        Me.Fermer.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fermer.Location = New System.Drawing.Point(183, 320)
        Me.Fermer.Name = "Fermer"
        Me.Fermer.Size = New System.Drawing.Size(178, 32)
        Me.Fermer.TabIndex = 0
        Me.Fermer.Text = "Fermer"
        Me.Fermer.UseVisualStyleBackColor = True
        '
        'Explication
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(544, 361)
        Me.Controls.Add(Me.Fermer)
        Me.Controls.Add(Me.Texte)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "Explication"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Explication"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Texte As System.Windows.Forms.TextBox
    Friend WithEvents Fermer As System.Windows.Forms.Button
End Class
