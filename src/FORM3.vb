''' <summary>
''' Form3 is a calculator with two independent handlers that write to text boxes on the form.
''' Button1 maps the element type chosen in ComboBox1 to a ratio, shown in R, and multiplies the
''' volume typed in V by it to give M. Button2 maps the diameter in D to a factor, shown in RR, and
''' multiplies the length typed in L by it to give MM. The handlers share no state beyond these
''' controls, and neither runs unless its button is clicked.
''' </summary>
Public Class Form3
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' Each label is compared to ComboBox1.Text as an exact, case-sensitive string, so spacing
        ' and accents must match the list items. The first match sets R to the ratio and M to V
        ' times that ratio. Numbers are assigned to Text by implicit conversion, which follows the
        ' current culture, so a fractional M may show "," as the decimal mark.
        If ComboBox1.Text = "Semelle isolée" Then
            R.Text = 50
            ' Val reads only the leading number with "." as the decimal mark, so "," is first turned
            ' into "."; "2,5" gives 2.5 and non-numeric text gives 0. Example: a Poteau of 2.5
            ' m3 gives 2.5 × 150 = 375 kg.
            M.Text = Val(V.Text.Replace(",", ".")) * 50


        ElseIf ComboBox1.Text = "Semelle filante" Then
            ' Example: V = "3" gives M = 3 × 40 = 120.
            R.Text = 40
            M.Text = Val(V.Text.Replace(",", ".")) * 40


        ElseIf ComboBox1.Text = "Longrine" Then
            ' Several labels share a ratio (80 here, for Radier and for Voile et souténement), so
            ' R alone does not tell which element was chosen.
            R.Text = 80
            M.Text = Val(V.Text.Replace(",", ".")) * 80
        Else
            ' From here on the tests are nested Else/If blocks instead of ElseIf. The labels are
            ' all distinct, so the order of the tests does not change the result; a test runs only
            ' after every earlier label has failed.
            If ComboBox1.Text = "Radier" Then
                R.Text = 80
                M.Text = Val(V.Text.Replace(",", ".")) * 80
            Else
                If ComboBox1.Text = "Tirant" Then
                    R.Text = 140
                    M.Text = Val(V.Text.Replace(",", ".")) * 140
                Else
                    If ComboBox1.Text = "Poteau" Then
                        R.Text = 150
                        M.Text = Val(V.Text.Replace(",", ".")) * 150
                    Else
                        If ComboBox1.Text = "Poutre isostatique" Then
                            R.Text = 180
                            M.Text = Val(V.Text.Replace(",", ".")) * 180
                        Else
                            If ComboBox1.Text = "Chainage(Vert.et Horiz.)" Then
                                R.Text = 60
                                M.Text = Val(V.Text.Replace(",", ".")) * 60
                            Else
                                ' This label has two spaces between "Chainage" and "horiz", and
                                ' the list item must match it exactly.
                                If ComboBox1.Text = "Chainage  horiz pour Plancher terrasse" Then
                                    R.Text = 70
                                    M.Text = Val(V.Text.Replace(",", ".")) * 70
                                Else
                                    If ComboBox1.Text = "Dallage courante" Then
                                        R.Text = 25
                                        M.Text = Val(V.Text.Replace(",", ".")) * 25
                                    Else
                                        If ComboBox1.Text = "Voile extérieur et intérieur" Then
                                            R.Text = 50
                                            M.Text = Val(V.Text.Replace(",", ".")) * 50
                                        Else
                                            If ComboBox1.Text = "Voile et souténement" Then
                                                R.Text = 80
                                                M.Text = Val(V.Text.Replace(",", ".")) * 80
                                            Else
                                                If ComboBox1.Text = "Plancher dalle pleine" Then
                                                    R.Text = 60
                                                    M.Text = Val(V.Text.Replace(",", ".")) * 60
                                                Else
                                                    If ComboBox1.Text = "Plancher prédalle" Then
                                                        R.Text = 70
                                                        M.Text = Val(V.Text.Replace(",", ".")) * 70
                                                    Else
                                                        If ComboBox1.Text = "Plancher poutrelle" Then
                                                            R.Text = 40
                                                            M.Text = Val(V.Text.Replace(",", ".")) * 40
                                                        Else
                                                            ' This is the last label tested. Any other text,
                                                            ' including an empty selection, leaves R and M with
                                                            ' their previous values rather than clearing them.
                                                            If ComboBox1.Text = "Chevetre" Then
                                                                R.Text = 100
                                                                M.Text = Val(V.Text.Replace(",", ".")) * 100
                                                            End If
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If

        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' D.Text is compared as a string, so only the eleven exact values from "5" to "40" match.
        ' Text such as " 5" or "5.0" falls through every test.
        If D.Text = "5" Then
            RR.Text = 0.154
            ' Example: 10 in L with 12 in D gives 10 × 0.888 = 8.88 kg. As with V, "," in L is read
            ' as the decimal mark.
            MM.Text = Val(L.Text.Replace(",", ".")) * 0.154


        Else
            ' The same pattern repeats for each diameter: RR shows the factor and MM shows L times
            ' that factor.
            If D.Text = "6" Then
                RR.Text = 0.222
                MM.Text = Val(L.Text.Replace(",", ".")) * 0.222
            Else
                If D.Text = "8" Then
                    RR.Text = 0.395
                    MM.Text = Val(L.Text.Replace(",", ".")) * 0.395

                Else
                    ' Example: L = "2,5" gives Val("2.5") = 2.5, so MM = 2.5 × 0.617 = 1.5425.
                    If D.Text = "10" Then
                        RR.Text = 0.617
                        MM.Text = Val(L.Text.Replace(",", ".")) * 0.617

                    Else
                        If D.Text = "12" Then
                            RR.Text = 0.888
                            MM.Text = Val(L.Text.Replace(",", ".")) * 0.888

                        Else
                            If D.Text = "14" Then
                                RR.Text = 1.206
                                MM.Text = Val(L.Text.Replace(",", ".")) * 1.206

                            Else
                                If D.Text = "16" Then
                                    RR.Text = 1.578
                                    MM.Text = Val(L.Text.Replace(",", ".")) * 1.578

                                Else
                                    If D.Text = "20" Then
                                        RR.Text = 2.466
                                        MM.Text = Val(L.Text.Replace(",", ".")) * 2.466

                                    Else
                                        ' Example: L = "4" gives MM = 4 × 3.854 = 15.416. A
                                        ' non-numeric L makes Val return 0, so MM becomes 0 while
                                        ' RR still shows the factor.
                                        If D.Text = "25" Then
                                            RR.Text = 3.854
                                            MM.Text = Val(L.Text.Replace(",", ".")) * 3.854

                                        Else
                                            If D.Text = "32" Then
                                                RR.Text = 6.313
                                                MM.Text = Val(L.Text.Replace(",", ".")) * 6.313

                                            Else
                                                ' This is the last diameter tested. An unlisted D
                                                ' leaves RR and MM unchanged from the previous
                                                ' click.
                                                If D.Text = "40" Then
                                                    RR.Text = 9.864
                                                    MM.Text = Val(L.Text.Replace(",", ".")) * 9.864

                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' This handler has no body, so choosing a new diameter does not recompute anything. RR and MM
    ''' update only when Button2 is clicked.
    ''' </summary>
    Private Sub D_SelectedIndexChanged(sender As Object, e As EventArgs) Handles D.SelectedIndexChanged

    End Sub
End Class
