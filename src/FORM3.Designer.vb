<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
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
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.V = New System.Windows.Forms.TextBox()
        Me.M = New System.Windows.Forms.TextBox()
        Me.L = New System.Windows.Forms.TextBox()
        Me.RR = New System.Windows.Forms.TextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.MM = New System.Windows.Forms.TextBox()
        Me.R = New System.Windows.Forms.TextBox()
        Me.D = New System.Windows.Forms.ComboBox()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(72, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(106, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Ouvrage Elementaire"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(72, 108)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(83, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Ratio en Kg/M3"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(72, 76)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(148, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Volume du Béton Armé en M3"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(72, 142)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(106, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Masse d'Acier en KG"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(72, 289)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(70, 13)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Ratio KG/ML"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(72, 258)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(118, 13)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Diamétre de barre en M"
        '
        'V
        '
        Me.V.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.V.Location = New System.Drawing.Point(367, 69)
        Me.V.Name = "V"
        Me.V.Size = New System.Drawing.Size(242, 20)
        Me.V.TabIndex = 1
        '
        'M
        '
        Me.M.BackColor = System.Drawing.Color.DarkOrange
        Me.M.Location = New System.Drawing.Point(367, 135)
        Me.M.Name = "M"
        Me.M.Size = New System.Drawing.Size(242, 20)
        Me.M.TabIndex = 1
        '
        'L
        '
        Me.L.Location = New System.Drawing.Point(367, 218)
        Me.L.Name = "L"
        Me.L.Size = New System.Drawing.Size(242, 20)
        Me.L.TabIndex = 1
        '
        'RR
        '
        Me.RR.BackColor = System.Drawing.Color.Linen
        Me.RR.Location = New System.Drawing.Point(367, 282)
        Me.RR.Name = "RR"
        Me.RR.Size = New System.Drawing.Size(242, 20)
        Me.RR.TabIndex = 1
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Semelle isolée", "Semelle filante", "Longrine", "Radier", "Tirant", "Poteau", "Poutre isostatique", "Chainage(Vert.et Horiz.)", "Chainage  horiz pour Plancher terrasse", "Dallage courante", "Voile extérieur et intérieur", "Voile et souténement", "Plancher dalle pleine", "Plancher prédalle", "Plancher poutrelle", "Chevetre"})
        Me.ComboBox1.Location = New System.Drawing.Point(367, 28)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(239, 21)
        Me.ComboBox1.TabIndex = 2
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(218, 176)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(127, 26)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Calculer"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(218, 344)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(127, 26)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "Calculer"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(72, 225)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(170, 13)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Longueur (Quantité) de barre en M"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(72, 316)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(106, 13)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Masse d'Acier en KG"
        '
        'MM
        '
        Me.MM.BackColor = System.Drawing.Color.Linen
        Me.MM.Location = New System.Drawing.Point(367, 316)
        Me.MM.Name = "MM"
        Me.MM.Size = New System.Drawing.Size(242, 20)
        Me.MM.TabIndex = 1
        '
        'R
        '
        Me.R.BackColor = System.Drawing.Color.DarkOrange
        Me.R.Location = New System.Drawing.Point(367, 101)
        Me.R.Name = "R"
        Me.R.Size = New System.Drawing.Size(242, 20)
        Me.R.TabIndex = 1
        '
        'D
        '
        Me.D.FormattingEnabled = True
        Me.D.Items.AddRange(New Object() {"5", "6", "8", "10", "12", "14", "16", "20", "25", "32", "40"})
        Me.D.Location = New System.Drawing.Point(367, 250)
        Me.D.Name = "D"
        Me.D.Size = New System.Drawing.Size(239, 21)
        Me.D.TabIndex = 2
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(660, 397)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.D)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.MM)
        Me.Controls.Add(Me.RR)
        Me.Controls.Add(Me.L)
        Me.Controls.Add(Me.M)
        Me.Controls.Add(Me.R)
        Me.Controls.Add(Me.V)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.MaximizeBox = False
        Me.Name = "Form3"
        Me.Text = "Génie Civil :Acier"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents V As TextBox
    Friend WithEvents M As TextBox
    Friend WithEvents L As TextBox
    Friend WithEvents RR As TextBox
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents MM As TextBox
    Friend WithEvents R As TextBox
    Friend WithEvents D As ComboBox
End Class
