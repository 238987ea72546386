<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Conditionnelirreguliers
    Inherits ConditionnelReguliers

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.monPlus = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'monPlus
        '
        Me.monPlus.Name = "monPlus"
        Me.monPlus.Visible = False
        '
        'Conditionnelirreguliers
        '
        Me.Controls.Add(Me.monPlus)
        Me.Name = "Conditionnelirreguliers"
        Me.Text = "Conditionnel : verbes irréguliers"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents monPlus As System.Windows.Forms.Label
End Class
