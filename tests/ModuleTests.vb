''' <summary>
''' Fills the inputs of the calculation windows, clicks their compute buttons and checks the numbers
''' written back to six decimal places. Several tests switch an input to a value the window has no
''' entry for and expect the previous results to stay. They then reuse the same window for a
''' proportional case.
''' </summary>
Public Class ModuleTests
    Inherits FormTest

    <Fact>
    Public Sub BetonGivesTheMixAndKeepsItForAnUnknownDesignation()
        Dim f = Open(Of Form2)(Menu.Button1)
        f.D.Text = "Structure 350KG/M3"
        f.VB.Text = "2"
        f.Button1.PerformClick()
        Assert.Equal(1.68, Num(f.VG), 6)
        Assert.Equal(0.84, Num(f.VS), 6)
        Assert.Equal(0.4, Num(f.VE), 6)
        ' The mass follows the volume: 2 × 350 = 700, and later 2.5 × 350 = 875.
        Assert.Equal(700, Num(f.MC), 6)

        ' A designation with no entry leaves all four boxes as they were, even though the volume
        ' changed to 5.
        f.D.Text = "Structure"
        f.VB.Text = "5"
        f.Button1.PerformClick()
        Assert.Equal(1.68, Num(f.VG), 6)
        Assert.Equal(0.84, Num(f.VS), 6)
        Assert.Equal(0.4, Num(f.VE), 6)
        Assert.Equal(700, Num(f.MC), 6)

        f.D.Text = "Structure 350KG/M3"
        f.VB.Text = "2,5"
        f.Button1.PerformClick()
        Assert.Equal(875, Num(f.MC), 6)
    End Sub

    <Fact>
    Public Sub CimentGivesTheMixForTheBags()
        Dim f = Open(Of Form4)(Menu.Button2)
        f.D.Text = "Béton propreté 150KG/M3"
        f.VB.Text = "10"
        f.Button1.PerformClick()
        Assert.Equal(2.4, Num(f.VG), 6)
        Assert.Equal(1.8, Num(f.VS), 6)
        Assert.Equal(0.3, Num(f.VE), 6)

        ' Quantities scale with the volume: 2.4 for 10 becomes 0.6 for 2.5.
        f.VB.Text = "2,5"
        f.Button1.PerformClick()
        Assert.Equal(0.6, Num(f.VG), 6)
    End Sub

    ''' <summary>
    ''' Both decimal separators give the same result, 2.5 × 150 = 375. The element text must match
    ''' exactly, double space included.
    ''' </summary>
    <Theory>
    <InlineData("Poteau", "2.5", 150, 375)>
    <InlineData("Poteau", "2,5", 150, 375)>
    <InlineData("Chainage  horiz pour Plancher terrasse", "1", 70, 70)>
    Public Sub AcierGivesTheRatioAndTheSteelMass(element As String, volume As String, ratio As Double, mass As Double)
        Dim f = Open(Of Form3)(Menu.Button3)
        f.ComboBox1.Text = element
        f.V.Text = volume
        f.Button1.PerformClick()
        Assert.Equal(ratio, Num(f.R), 6)
        Assert.Equal(mass, Num(f.M), 6)

        ' An element not in the list keeps the ratio and mass from the previous click.
        f.ComboBox1.Text = "Poteau béton"
        f.Button1.PerformClick()
        Assert.Equal(ratio, Num(f.R), 6)
        Assert.Equal(mass, Num(f.M), 6)
    End Sub

    <Fact>
    Public Sub AcierGivesTheBarMassAndKeepsItForAnUnlistedDiameter()
        Dim f = Open(Of Form3)(Menu.Button3)
        f.D.Text = "12"
        f.L.Text = "10"
        f.Button2.PerformClick()
        Assert.Equal(0.888, Num(f.RR), 6)
        ' Mass per metre times length gives 0.888 × 10 = 8.88. An unlisted diameter then keeps
        ' both values, and a length of 2.5 gives 0.888 × 2.5 = 2.22.
        Assert.Equal(8.88, Num(f.MM), 6)

        f.D.Text = "13"
        f.Button2.PerformClick()
        Assert.Equal(0.888, Num(f.RR), 6)
        Assert.Equal(8.88, Num(f.MM), 6)

        f.D.Text = "12"
        f.L.Text = "2,5"
        f.Button2.PerformClick()
        Assert.Equal(2.22, Num(f.MM), 6)
    End Sub

    <Fact>
    Public Sub PriceStudyGivesKAndPvhtInEachGroup()
        Dim f = Open(Of Form33)(Menu.Button6)
        f.A.Text = "10"
        f.B.Text = "10"
        f.C.Text = "2,5"
        f.D.Text = "7,5"
        f.DS.Text = "100"
        f.Button1.PerformClick()
        Assert.Equal(1.375, Num(f.K), 6)
        ' PVHT is K times the amount: 1.375 × 100 = 137.5. The second group does the same with 1.5
        ' × 200 = 300.
        Assert.Equal(137.5, Num(f.PVHT), 6)

        f.K1.Text = "20"
        f.K2.Text = "12,5"
        f.K3.Text = "7,5"
        f.DS1.Text = "200"
        f.Button2.PerformClick()
        Assert.Equal(1.5, Num(f.KK), 6)
        Assert.Equal(300, Num(f.TextBox8), 6)

        f.TextBox17.Text = "100"
        f.TextBox18.Text = "20"
        f.TextBox19.Text = "5.5"
        f.TextBox20.Text = "0,5"
        f.TextBox21.Text = "4"
        f.Button3.PerformClick()
        Assert.Equal(130, Num(f.TextBox16), 6)
    End Sub
End Class
