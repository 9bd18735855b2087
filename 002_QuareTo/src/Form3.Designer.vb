<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
    Inherits System.Windows.Forms.Form

    'Form3 remplace la méthode Dispose pour nettoyer la liste des composants.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form3))
        Me.imagetoutsurlemodelisme = New System.Windows.Forms.PictureBox
        Me.Lien = New System.Windows.Forms.LinkLabel
        Me.Label6 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        CType(Me.imagetoutsurlemodelisme, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'imagetoutsurlemodelisme
        '
        Me.imagetoutsurlemodelisme.Image = CType(resources.GetObject("imagetoutsurlemodelisme.Image"), System.Drawing.Image)
        Me.imagetoutsurlemodelisme.InitialImage = CType(resources.GetObject("imagetoutsurlemodelisme.InitialImage"), System.Drawing.Image)
        Me.imagetoutsurlemodelisme.Location = New System.Drawing.Point(0, 12)
        Me.imagetoutsurlemodelisme.Name = "imagetoutsurlemodelisme"
        Me.imagetoutsurlemodelisme.Size = New System.Drawing.Size(814, 131)
        Me.imagetoutsurlemodelisme.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imagetoutsurlemodelisme.TabIndex = 0
        Me.imagetoutsurlemodelisme.TabStop = False
        '
        'Lien
        '
        Me.Lien.AccessibleDescription = "http://www.aero-calculs.example"
        Me.Lien.AutoSize = True
        Me.Lien.Location = New System.Drawing.Point(12, 382)
        Me.Lien.Name = "Lien"
        Me.Lien.Size = New System.Drawing.Size(156, 13)
        Me.Lien.TabIndex = 4
        Me.Lien.TabStop = True
        Me.Lien.Text = "http://www.aero-calculs.example"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(785, 382)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(29, 13)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "V1.3"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 166)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(222, 179)
        Me.Button1.TabIndex = 17
        Me.Button1.Text = "Aile, Fuselage, Paramètre, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Bougie, Vitesse, Moteurs" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(298, 166)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(222, 179)
        Me.Button2.TabIndex = 18
        Me.Button2.Text = "Moteur Thermique"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(581, 166)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(222, 179)
        Me.Button3.TabIndex = 19
        Me.Button3.Text = "Moteur Electrique"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Pristina", 19.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(684, 93)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(119, 35)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "ZALMELIX"
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(815, 404)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Lien)
        Me.Controls.Add(Me.imagetoutsurlemodelisme)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form3"
        Me.Text = "ZALMELIX Démarrage"
        CType(Me.imagetoutsurlemodelisme, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents imagetoutsurlemodelisme As System.Windows.Forms.PictureBox
    Friend WithEvents Lien As System.Windows.Forms.LinkLabel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
