''' <summary>
''' Computes material quantities for a chosen mix. On each click it reads a volume from VB and picks
''' factors by the item text in D. It writes volume times each factor into VG, VS, VE and MC. The MC
''' factor always equals the kg figure in the item name.
''' </summary>
Public Class Form2

    ''' <summary>
    ''' Only the first branch whose string matches runs. Each output is the Double product assigned
    ''' straight to a Text property.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        ' Each test must match an item string in D exactly. Text typed into D that matches no item
        ' leaves all four results unchanged.
        If D.Text = "Béton propreté 150KG/M3" Then
            ' Val reads only the leading number with a period as decimal point, so "," is first
            ' turned into "."; "2,5" gives 2.5 and empty text gives 0.
            VG.Text = Val(VB.Text.Replace(",", ".")) * 0.72
            ' VB is parsed again for each of the four results, so all four use the same volume.
            VS.Text = Val(VB.Text.Replace(",", ".")) * 0.54
            VE.Text = Val(VB.Text.Replace(",", ".")) * 0.09
            MC.Text = Val(VB.Text.Replace(",", ".")) * 150
        ElseIf D.Text = "Fondation 300KG/M3" Then
            VG.Text = Val(VB.Text.Replace(",", ".")) * 0.8
            VS.Text = Val(VB.Text.Replace(",", ".")) * 0.4
            VE.Text = Val(VB.Text.Replace(",", ".")) * 0.18
            MC.Text = Val(VB.Text.Replace(",", ".")) * 300
        ElseIf D.Text = "Dalle 300KG/M3" Then
            VG.Text = Val(VB.Text.Replace(",", ".")) * 0.8
            VS.Text = Val(VB.Text.Replace(",", ".")) * 0.4
            VE.Text = Val(VB.Text.Replace(",", ".")) * 0.18
            MC.Text = Val(VB.Text.Replace(",", ".")) * 300
        ElseIf D.Text = "Structure 350KG/M3" Then
            ' Example: 2 m3 gives 1.68 m3 gravel, 0.84 sand, 0.4 water, 700 kg cement.
            VG.Text = Val(VB.Text.Replace(",", ".")) * 0.84
            VS.Text = Val(VB.Text.Replace(",", ".")) * 0.42
            VE.Text = Val(VB.Text.Replace(",", ".")) * 0.2
            MC.Text = Val(VB.Text.Replace(",", ".")) * 350
        ElseIf D.Text = "Chape de sol 600KG/M3" Then
            ' The mortar and render mixes have no gravel, so VG is always 0 and VS equals the
            ' volume itself.
            VG.Text = Val(VB.Text.Replace(",", ".")) * 0
            VS.Text = Val(VB.Text.Replace(",", ".")) * 1
            VE.Text = Val(VB.Text.Replace(",", ".")) * 0.36
            ' Example: 0.5 m3 gives 0 gravel, 0.5 sand, 0.18 water and 300 kg cement.
            MC.Text = Val(VB.Text.Replace(",", ".")) * 600
        ElseIf D.Text = "Mortier de Pose 300KG/M3" Then
            VG.Text = Val(VB.Text.Replace(",", ".")) * 0
            VS.Text = Val(VB.Text.Replace(",", ".")) * 1
            VE.Text = Val(VB.Text.Replace(",", ".")) * 0.18
            MC.Text = Val(VB.Text.Replace(",", ".")) * 300
        ElseIf D.Text = "Enduit Gobetis 550KG/M3" Then
            VG.Text = Val(VB.Text.Replace(",", ".")) * 0
            VS.Text = Val(VB.Text.Replace(",", ".")) * 1
            VE.Text = Val(VB.Text.Replace(",", ".")) * 0.33
            MC.Text = Val(VB.Text.Replace(",", ".")) * 550
        ElseIf D.Text = "Enduit Corps 450 KG/M3" Then
            VG.Text = Val(VB.Text.Replace(",", ".")) * 0
            VS.Text = Val(VB.Text.Replace(",", ".")) * 1
            VE.Text = Val(VB.Text.Replace(",", ".")) * 0.27
            MC.Text = Val(VB.Text.Replace(",", ".")) * 450
        ElseIf D.Text = "Enduit 350KG/M3" Then
            VG.Text = Val(VB.Text.Replace(",", ".")) * 0
            VS.Text = Val(VB.Text.Replace(",", ".")) * 1
            ' In each sand-only mix the water factor is the cement factor times 0.0006, here 350 ×
            ' 0.0006 = 0.21.
            VE.Text = Val(VB.Text.Replace(",", ".")) * 0.21
            MC.Text = Val(VB.Text.Replace(",", ".")) * 350
        End If
    End Sub
End Class
