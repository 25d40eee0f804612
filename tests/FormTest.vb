<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Makes the main window as the program's start does (My.MyApplication.OnCreateMainForm), shows
''' it so that its Load puts the main menu Form1 inside it, and closes every window left open.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Protected ReadOnly Main As MDIParent1
    Protected ReadOnly Menu As Form1

    Protected Sub New()
        Dim app As New My.MyApplication()
        Dim flags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        GetType(My.MyApplication).GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Main = app.ApplicationContext.MainForm
        Main.Show()
        Menu = Main.MdiChildren.OfType(Of Form1)().Single()
    End Sub

    ''' <summary>Clicks a button of the main menu and gives the one open window of type T.</summary>
    Protected Function Open(Of T As Form)(button As Button) As T
        button.PerformClick()
        Return Application.OpenForms.OfType(Of T)().Single()
    End Function

    ''' <summary>Reads a result box as a number, in the culture that wrote it.</summary>
    Protected Shared Function Num(box As TextBox) As Double
        Return Double.Parse(box.Text)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            If Not f.IsDisposed Then f.Close()
        Next
    End Sub
End Class
