<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ConditionnelReguliers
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ConditionnelReguliers))
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PreteritContinu = New System.Windows.Forms.Button()
        Me.PresentContinu = New System.Windows.Forms.Button()
        Me.preterit = New System.Windows.Forms.Button()
        Me.present = New System.Windows.Forms.Button()
        Me.traduction = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.participe2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.participe1 = New System.Windows.Forms.Label()
        Me.infinitif = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Conjugaison = New System.Windows.Forms.RichTextBox()
        Me.monPlus1 = New System.Windows.Forms.Label()
        Me.monPlus2 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Blue
        Me.Label4.Location = New System.Drawing.Point(460, 94)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(300, 30)
        Me.Label4.TabIndex = 204
        Me.Label4.Text = "Conditionnel"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PreteritContinu
        '
        Me.PreteritContinu.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PreteritContinu.Location = New System.Drawing.Point(585, 163)
        Me.PreteritContinu.Name = "PreteritContinu"
        Me.PreteritContinu.Size = New System.Drawing.Size(175, 30)
        Me.PreteritContinu.TabIndex = 203
        Me.PreteritContinu.Text = "Prétérit continu"
        Me.PreteritContinu.UseVisualStyleBackColor = True
        '
        'PresentContinu
        '
        Me.PresentContinu.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PresentContinu.Location = New System.Drawing.Point(585, 127)
        Me.PresentContinu.Name = "PresentContinu"
        Me.PresentContinu.Size = New System.Drawing.Size(175, 30)
        Me.PresentContinu.TabIndex = 202
        Me.PresentContinu.Text = "Présent continu"
        Me.PresentContinu.UseVisualStyleBackColor = True
        '
        'preterit
        '
        Me.preterit.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.preterit.Location = New System.Drawing.Point(459, 163)
        Me.preterit.Name = "preterit"
        Me.preterit.Size = New System.Drawing.Size(120, 30)
        Me.preterit.TabIndex = 201
        Me.preterit.Text = "Prétérit"
        Me.preterit.UseVisualStyleBackColor = True
        '
        'present
        '
        Me.present.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.present.Location = New System.Drawing.Point(460, 127)
        Me.present.Name = "present"
        Me.present.Size = New System.Drawing.Size(120, 30)
        Me.present.TabIndex = 200
        Me.present.Text = "Présent"
        Me.present.UseVisualStyleBackColor = True
        '
        'traduction
        '
        Me.traduction.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.traduction.Location = New System.Drawing.Point(488, 37)
        Me.traduction.Multiline = True
        Me.traduction.Name = "traduction"
        Me.traduction.Size = New System.Drawing.Size(272, 50)
        Me.traduction.TabIndex = 199
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial Narrow", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label6.Location = New System.Drawing.Point(512, 9)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(97, 25)
        Me.Label6.TabIndex = 198
        Me.Label6.Text = "Traduction"
        '
        'participe2
        '
        Me.participe2.AutoSize = True
        Me.participe2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.participe2.Location = New System.Drawing.Point(332, 41)
        Me.participe2.Name = "participe2"
        Me.participe2.Size = New System.Drawing.Size(53, 22)
        Me.participe2.TabIndex = 197
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial Narrow", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label3.Location = New System.Drawing.Point(332, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(134, 25)
        Me.Label3.TabIndex = 196
        Me.Label3.Text = "Participe passé"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial Narrow", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label2.Location = New System.Drawing.Point(170, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(146, 25)
        Me.Label2.TabIndex = 195
        Me.Label2.Text = "Participe présent"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label1.Location = New System.Drawing.Point(16, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 24)
        Me.Label1.TabIndex = 194
        Me.Label1.Text = "Verbe"
        '
        'participe1
        '
        Me.participe1.AutoSize = True
        Me.participe1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.participe1.Location = New System.Drawing.Point(170, 41)
        Me.participe1.Name = "participe1"
        Me.participe1.Size = New System.Drawing.Size(57, 22)
        Me.participe1.TabIndex = 193
        '
        'infinitif
        '
        Me.infinitif.AutoSize = True
        Me.infinitif.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.infinitif.Location = New System.Drawing.Point(16, 41)
        Me.infinitif.Name = "infinitif"
        Me.infinitif.Size = New System.Drawing.Size(32, 22)
        Me.infinitif.TabIndex = 192
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FloralWhite
        Me.Button1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(517, 269)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(157, 37)
        Me.Button1.TabIndex = 191
        Me.Button1.Text = "Fermer le verbe"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Conjugaison
        '
        Me.Conjugaison.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Conjugaison.Location = New System.Drawing.Point(4, 93)
        Me.Conjugaison.Name = "Conjugaison"
        Me.Conjugaison.Size = New System.Drawing.Size(450, 220)
        Me.Conjugaison.TabIndex = 190
        Me.Conjugaison.Text = ""
        '
        'monPlus1
        '
        Me.monPlus1.Name = "monPlus1"
        Me.monPlus1.Visible = False
        '
        'monPlus2
        '
        Me.monPlus2.Name = "monPlus2"
        Me.monPlus2.Visible = False
        '
        'ConditionnelReguliers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(765, 318)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.PreteritContinu)
        Me.Controls.Add(Me.PresentContinu)
        Me.Controls.Add(Me.preterit)
        Me.Controls.Add(Me.present)
        Me.Controls.Add(Me.traduction)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.participe2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.participe1)
        Me.Controls.Add(Me.infinitif)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Conjugaison)
        Me.Controls.Add(Me.monPlus1)
        Me.Controls.Add(Me.monPlus2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ConditionnelReguliers"
        Me.Text = "Conditionnel : verbes réguliers"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PreteritContinu As System.Windows.Forms.Button
    Friend WithEvents PresentContinu As System.Windows.Forms.Button
    Friend WithEvents preterit As System.Windows.Forms.Button
    Friend WithEvents present As System.Windows.Forms.Button
    Friend WithEvents traduction As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents participe2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents participe1 As System.Windows.Forms.Label
    Friend WithEvents infinitif As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Conjugaison As System.Windows.Forms.RichTextBox
    Friend WithEvents monPlus1 As System.Windows.Forms.Label
    Friend WithEvents monPlus2 As System.Windows.Forms.Label
End Class
