<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(45, 24)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(287, 31)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Béton"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(45, 61)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(287, 31)
        Me.Button2.TabIndex = 0
        Me.Button2.Text = "Ciment"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(45, 98)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(287, 31)
        Me.Button3.TabIndex = 0
        Me.Button3.Text = "Acier"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(45, 135)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(287, 31)
        Me.Button4.TabIndex = 0
        Me.Button4.Text = "Etude Sismique"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(45, 172)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(287, 29)
        Me.Button5.TabIndex = 1
        Me.Button5.Text = "Gestion des projets"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(45, 209)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(287, 33)
        Me.Button6.TabIndex = 2
        Me.Button6.Text = "Etude des prix"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(338, 24)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(283, 31)
        Me.Button7.TabIndex = 3
        Me.Button7.Text = "Assainissement"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(338, 61)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(283, 31)
        Me.Button8.TabIndex = 4
        Me.Button8.Text = "Alimentation en Eau Potable"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(338, 103)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(283, 26)
        Me.Button9.TabIndex = 5
        Me.Button9.Text = "Station d'Epuration"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(338, 138)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(283, 28)
        Me.Button10.TabIndex = 6
        Me.Button10.Text = "Pompage"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(338, 172)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(283, 29)
        Me.Button11.TabIndex = 7
        Me.Button11.Text = "Element de Structure en Béton Armé"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(338, 209)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(283, 33)
        Me.Button12.TabIndex = 8
        Me.Button12.Text = "Systéme d'Arrosage"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(45, 248)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(287, 32)
        Me.Button13.TabIndex = 9
        Me.Button13.Text = "Résistance des Matériaux"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(338, 248)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(283, 32)
        Me.Button14.TabIndex = 10
        Me.Button14.Text = "Calcul de Ferraillage"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(45, 286)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(287, 23)
        Me.Button15.TabIndex = 11
        Me.Button15.Text = "Mécanique de Sol"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(338, 286)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(283, 23)
        Me.Button16.TabIndex = 12
        Me.Button16.Text = "Charpentes Métalliques"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(45, 315)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(287, 31)
        Me.Button17.TabIndex = 13
        Me.Button17.Text = "Fondation"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(338, 315)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(283, 31)
        Me.Button18.TabIndex = 14
        Me.Button18.Text = "Stabilité des Pentes"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.Location = New System.Drawing.Point(134, 353)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(79, 31)
        Me.Button19.TabIndex = 15
        Me.Button19.Text = "Topographie"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(295, 352)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(75, 28)
        Me.Button20.TabIndex = 16
        Me.Button20.Text = "EP"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(424, 352)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(75, 23)
        Me.Button21.TabIndex = 17
        Me.Button21.Text = "DEBOURSE SEC"
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(661, 392)
        Me.Controls.Add(Me.Button21)
        Me.Controls.Add(Me.Button20)
        Me.Controls.Add(Me.Button19)
        Me.Controls.Add(Me.Button18)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.Text = "Génie Civil"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents Button7 As Button
    Friend WithEvents Button8 As Button
    Friend WithEvents Button9 As Button
    Friend WithEvents Button10 As Button
    Friend WithEvents Button11 As Button
    Friend WithEvents Button12 As Button
    Friend WithEvents Button13 As Button
    Friend WithEvents Button14 As Button
    Friend WithEvents Button15 As Button
    Friend WithEvents Button16 As Button
    Friend WithEvents Button17 As Button
    Friend WithEvents Button18 As Button
    Friend WithEvents Button19 As Button
    Friend WithEvents Button20 As Button
    Friend WithEvents Button21 As Button
End Class
