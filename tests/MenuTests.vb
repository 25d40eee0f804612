''' <summary>
''' Clicks the buttons of the main menu Form1 and checks which window each opens. It also checks
''' when an open window is reused rather than created again.
''' </summary>
Public Class MenuTests
    Inherits FormTest

    <Fact>
    Public Sub EachButtonOpensItsOwnWindow()
        Dim buttons = Menu.Controls.OfType(Of Button)().ToList()
        Assert.Equal(21, buttons.Count)
        For Each button In buttons
            Dim before = Application.OpenForms.Cast(Of Form)().ToList()
            button.PerformClick()
            ' Comparing with the snapshot isolates the one new form. Each form is closed at the
            ' end of the loop so the next click cannot reuse it.
            Dim opened = Application.OpenForms.Cast(Of Form)().Except(before).Single()
            Select Case button.Text
                Case "Etude des prix", "EP"
                    Assert.IsType(Of Form33)(opened)
                ' The Acier title has no space after the colon, unlike the rest.
                Case "Acier"
                    Assert.Equal("Génie Civil :Acier", opened.Text)
                Case Else
                    Assert.Equal("Génie Civil : " & button.Text, opened.Text)
            End Select
            Assert.True(opened.Visible)
            Assert.Null(opened.MdiParent)
            opened.Close()
        Next
    End Sub

    <Fact>
    Public Sub SecondClickReusesTheWindowUntilItIsClosed()
        Dim first = Open(Of Form2)(Menu.Button1)
        Assert.Same(first, Open(Of Form2)(Menu.Button1))

        first.Close()
        Dim second = Open(Of Form2)(Menu.Button1)
        Assert.NotSame(first, second)
        Assert.True(second.Visible)
    End Sub
End Class
