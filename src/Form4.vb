''' <summary>
''' When Button1 is clicked, the bag count typed in VB becomes gravel, sand and water amounts in VG,
''' VS and VE for the mix named in D. Each mix label has three fixed per-bag factors. D must match a
''' label exactly, including spaces and case, or no output is written and the previous values stay.
''' </summary>
Public Class Form4
    Private Sub MS_TextChanged(sender As Object, e As EventArgs) Handles MS.TextChanged

    End Sub

    ''' <summary>
    ''' Each branch reads VB again. The Double product is put into the Text property through an
    ''' implicit conversion, so the displayed decimal separator follows the current culture.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        If (D.Text = "Béton propreté 150KG/M3") Then
            ' Val reads only the leading number, with a dot (a comma is first turned into one) as
            ' decimal separator, and gives 0 otherwise; 10 bags give 10 × 0.24 = 2.4 m3 of gravel.
            VG.Text = Val(VB.Text.Replace(",", ".")) * 0.24
            VS.Text = Val(VB.Text.Replace(",", ".")) * 0.18
            VE.Text = Val(VB.Text.Replace(",", ".")) * 0.03
        ElseIf (D.Text = "Fondation 300KG/M3") Then
            ' Fondation and Dalle share the same factors, so 10 bags give 1.5 gravel, 0.6 sand and
            ' 0.3 water in either case.
            VG.Text = Val(VB.Text.Replace(",", ".")) * 0.15
            VS.Text = Val(VB.Text.Replace(",", ".")) * 0.06
            VE.Text = Val(VB.Text.Replace(",", ".")) * 0.03
        ElseIf (D.Text = "Dalle 300KG/M3") Then
            VG.Text = Val(VB.Text.Replace(",", ".")) * 0.15
            VS.Text = Val(VB.Text.Replace(",", ".")) * 0.06
            VE.Text = Val(VB.Text.Replace(",", ".")) * 0.03

        ElseIf (D.Text = "Structure 350KG/M3") Then
            VG.Text = Val(VB.Text.Replace(",", ".")) * 0.12
            VS.Text = Val(VB.Text.Replace(",", ".")) * 0.06
            VE.Text = Val(VB.Text.Replace(",", ".")) * 0.03
        ElseIf (D.Text = "Chape de sol 600KG/M3") Then
            ' Chape and the mixes after it have a gravel factor of 0.0, so VG always shows 0.
            VG.Text = Val(VB.Text.Replace(",", ".")) * 0.0
            VS.Text = Val(VB.Text.Replace(",", ".")) * 0.09
            VE.Text = Val(VB.Text.Replace(",", ".")) * 0.03
        ElseIf (D.Text = "Mortier de Pose 300KG/M3") Then
            VG.Text = Val(VB.Text.Replace(",", ".")) * 0.0
            VS.Text = Val(VB.Text.Replace(",", ".")) * 0.18
            VE.Text = Val(VB.Text.Replace(",", ".")) * 0.03
        ElseIf (D.Text = "Enduit Gobetis 550KG/M3") Then
            VG.Text = Val(VB.Text.Replace(",", ".")) * 0.0
            VS.Text = Val(VB.Text.Replace(",", ".")) * 0.09
            VE.Text = Val(VB.Text.Replace(",", ".")) * 0.03
        ElseIf (D.Text = "Enduit Corps 450 KG/M3") Then
            VG.Text = Val(VB.Text.Replace(",", ".")) * 0.0
            VS.Text = Val(VB.Text.Replace(",", ".")) * 0.12
            VE.Text = Val(VB.Text.Replace(",", ".")) * 0.03
        ElseIf (D.Text = "Enduit 350KG/M3") Then
            ' For example, 4 bags give 0.6 sand and 0.12 water.
            VG.Text = Val(VB.Text.Replace(",", ".")) * 0.0
            VS.Text = Val(VB.Text.Replace(",", ".")) * 0.15
            VE.Text = Val(VB.Text.Replace(",", ".")) * 0.03

        End If
    End Sub
End Class
