<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form2
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.D = New System.Windows.Forms.ComboBox()
        Me.VB = New System.Windows.Forms.TextBox()
        Me.MC = New System.Windows.Forms.TextBox()
        Me.VG = New System.Windows.Forms.TextBox()
        Me.VS = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.VE = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'D
        '
        Me.D.AutoCompleteCustomSource.AddRange(New String() {"s", "s"})
        Me.D.FormattingEnabled = True
        Me.D.Items.AddRange(New Object() {"Béton propreté 150KG/M3", "Fondation 300KG/M3", "Dalle 300KG/M3", "Structure 350KG/M3", "Chape de sol 600KG/M3", "Mortier de Pose 300KG/M3", "Enduit Gobetis 550KG/M3", "Enduit Corps 450 KG/M3", "Enduit 350KG/M3"})
        Me.D.Location = New System.Drawing.Point(311, 24)
        Me.D.Name = "D"
        Me.D.Size = New System.Drawing.Size(239, 21)
        Me.D.TabIndex = 0
        '
        'VB
        '
        Me.VB.Location = New System.Drawing.Point(311, 61)
        Me.VB.Name = "VB"
        Me.VB.Size = New System.Drawing.Size(238, 20)
        Me.VB.TabIndex = 1
        '
        'MC
        '
        Me.MC.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.MC.Location = New System.Drawing.Point(311, 99)
        Me.MC.Name = "MC"
        Me.MC.Size = New System.Drawing.Size(238, 20)
        Me.MC.TabIndex = 1
        '
        'VG
        '
        Me.VG.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.VG.Location = New System.Drawing.Point(311, 140)
        Me.VG.Name = "VG"
        Me.VG.Size = New System.Drawing.Size(238, 20)
        Me.VG.TabIndex = 1
        '
        'VS
        '
        Me.VS.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.VS.Location = New System.Drawing.Point(311, 179)
        Me.VS.Name = "VS"
        Me.VS.Size = New System.Drawing.Size(238, 20)
        Me.VS.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(63, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Désignation"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 65)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(119, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Volume du béton en m3"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 103)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Masse de ciment en KG"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 144)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(124, 13)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Volume du gravier en m3"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 183)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(117, 13)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Volume de sable en m3"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(179, 252)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(156, 24)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Calculer"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'VE
        '
        Me.VE.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.VE.Location = New System.Drawing.Point(311, 217)
        Me.VE.Name = "VE"
        Me.VE.Size = New System.Drawing.Size(238, 20)
        Me.VE.TabIndex = 1
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 221)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(119, 13)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "Volume de d'Eau en m3"
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(572, 288)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.VE)
        Me.Controls.Add(Me.VS)
        Me.Controls.Add(Me.VG)
        Me.Controls.Add(Me.MC)
        Me.Controls.Add(Me.VB)
        Me.Controls.Add(Me.D)
        Me.MaximizeBox = False
        Me.Name = "Form2"
        Me.Text = "Génie Civil : Béton"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents D As ComboBox
    Friend WithEvents VB As TextBox
    Friend WithEvents MC As TextBox
    Friend WithEvents VG As TextBox
    Friend WithEvents VS As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents VE As TextBox
    Friend WithEvents Label6 As Label
End Class
