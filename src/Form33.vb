''' <summary>
''' Computes a markup coefficient and a price from percentage boxes when Button1 or Button2 is
''' clicked, and totals five boxes on Button3. Each handler replaces commas with dots so Val can
''' read decimal commas, then writes the result back as text, so nothing carries over between
''' clicks.
''' </summary>
Public Class Form33
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' K = (1 + a/100) / (1 − (b+c+d)/100); a=10, b+c+d=20 gives 1.1/0.8 = 1.375. Val reads
        ' empty boxes as 0.
        K.Text = (0.01 * Val(A.Text.Replace(",", ".")) + 1) / (1 - 0.01 * (Val(B.Text.Replace(",", ".")) + Val(C.Text.Replace(",", ".")) + Val(D.Text.Replace(",", "."))))
        ' Recomputes the coefficient instead of reading K.Text, then multiplies it by DS; DS=100
        ' with the example above gives 137.5.
        PVHT.Text = Val(DS.Text.Replace(",", ".")) * (0.01 * Val(A.Text.Replace(",", ".")) + 1) / (1 - 0.01 * (Val(B.Text.Replace(",", ".")) + Val(C.Text.Replace(",", ".")) + Val(D.Text.Replace(",", "."))))
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Adds one percentage and subtracts two, so K1=10 and K2+K3=20 gives 1.375; subtracted
        ' percentages summing to 100 make the divisor zero, and Double division then yields
        ' infinity.
        KK.Text = (0.01 * Val(K1.Text.Replace(",", ".")) + 1) / (1 - 0.01 * (Val(K2.Text.Replace(",", ".")) + Val(K3.Text.Replace(",", "."))))
        TextBox8.Text = Val(DS1.Text.Replace(",", ".")) * (0.01 * Val(K1.Text.Replace(",", ".")) + 1) / (1 - 0.01 * (Val(K2.Text.Replace(",", ".")) + Val(K3.Text.Replace(",", "."))))
    End Sub

    Private Sub TextBox16_TextChanged(sender As Object, e As EventArgs) Handles TextBox16.TextChanged

    End Sub

    ''' <summary>
    ''' Totals the five boxes, so 1,5 and 2 with three blanks gives 3.5.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Blank or non-numeric boxes count as 0 through Val.
        TextBox16.Text = Val(TextBox17.Text.Replace(",", ".")) + Val(TextBox18.Text.Replace(",", ".")) + Val(TextBox19.Text.Replace(",", ".")) + Val(TextBox20.Text.Replace(",", ".")) + Val(TextBox21.Text.Replace(",", "."))

    End Sub
End Class
