<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VerbeModalCan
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VerbeModalCan))
        Me.Information = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.preterit = New System.Windows.Forms.Button()
        Me.Conjugaison = New System.Windows.Forms.RichTextBox()
        Me.present = New System.Windows.Forms.Button()
        Me.infinitif = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Information
        '
        Me.Information.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Information.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Information.Location = New System.Drawing.Point(302, 18)
        Me.Information.Name = "Information"
        Me.Information.Size = New System.Drawing.Size(140, 44)
        Me.Information.TabIndex = 193
        Me.Information.Text = "Informations"
        Me.Information.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FloralWhite
        Me.Button1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(408, 277)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(157, 37)
        Me.Button1.TabIndex = 192
        Me.Button1.Text = "Fermer le verbe"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Blue
        Me.Label4.Location = New System.Drawing.Point(408, 86)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(120, 30)
        Me.Label4.TabIndex = 191
        Me.Label4.Text = "Indicatif"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label1.Location = New System.Drawing.Point(19, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 24)
        Me.Label1.TabIndex = 190
        Me.Label1.Text = "Verbe"
        '
        'preterit
        '
        Me.preterit.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.preterit.Location = New System.Drawing.Point(407, 158)
        Me.preterit.Name = "preterit"
        Me.preterit.Size = New System.Drawing.Size(120, 30)
        Me.preterit.TabIndex = 189
        Me.preterit.Text = "Prétérit"
        Me.preterit.UseVisualStyleBackColor = True
        '
        'Conjugaison
        '
        Me.Conjugaison.AcceptsTab = True
        Me.Conjugaison.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Conjugaison.Location = New System.Drawing.Point(12, 84)
        Me.Conjugaison.Name = "Conjugaison"
        Me.Conjugaison.Size = New System.Drawing.Size(390, 230)
        Me.Conjugaison.TabIndex = 188
        Me.Conjugaison.Text = ""
        '
        'present
        '
        Me.present.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.present.Location = New System.Drawing.Point(408, 122)
        Me.present.Name = "present"
        Me.present.Size = New System.Drawing.Size(120, 30)
        Me.present.TabIndex = 187
        Me.present.Text = "Présent"
        Me.present.UseVisualStyleBackColor = True
        '
        'infinitif
        '
        Me.infinitif.AutoSize = True
        Me.infinitif.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.infinitif.Location = New System.Drawing.Point(19, 40)
        Me.infinitif.Name = "infinitif"
        Me.infinitif.Size = New System.Drawing.Size(40, 22)
        Me.infinitif.TabIndex = 186
        Me.infinitif.Text = "can"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label2.Location = New System.Drawing.Point(133, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(107, 24)
        Me.Label2.TabIndex = 194
        Me.Label2.Text = "Traduction"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(133, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 22)
        Me.Label3.TabIndex = 195
        Me.Label3.Text = "pouvoir"
        '
        'VerbeModalCan
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(572, 326)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Information)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.preterit)
        Me.Controls.Add(Me.Conjugaison)
        Me.Controls.Add(Me.present)
        Me.Controls.Add(Me.infinitif)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "VerbeModalCan"
        Me.Text = "Verbe Modal Can"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Information As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents Label4 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents preterit As Button
    Friend WithEvents Conjugaison As RichTextBox
    Friend WithEvents present As Button
    Friend WithEvents infinitif As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
End Class
