Imports System.Threading

Public Class StartTests

    <Fact>
    Public Sub EntryPointOpensTheMainWindowAndExitEndsTheRun()
        Dim EntryPoint = GetType(frmMain).Assembly.EntryPoint
        ' The entry point runs on its own STA thread, as WinForms needs, and the thread is a
        ' background thread so a run that hangs cannot keep the test process alive.
        Dim Run As New Thread(Sub() EntryPoint.Invoke(Nothing, {New String() {}}))
        Run.IsBackground = True
        Run.SetApartmentState(ApartmentState.STA)
        Run.Start()

        Dim MainForm As Form = Nothing
        ' The loop polls 100 times at 100 ms, about ten seconds, for the main window to appear.
        For Tries = 1 To 100
            MainForm = Application.OpenForms.OfType(Of frmMain)().FirstOrDefault()
            If MainForm IsNot Nothing Then Exit For
            Thread.Sleep(100)
        Next
        Assert.NotNull(MainForm)
        Assert.Equal("String Handler", MainForm.Text)

        ' Invoke runs the click on the thread that owns the form, and Join then waits up to ten
        ' seconds for the entry point to return.
        MainForm.Invoke(New Action(AddressOf DirectCast(MainForm.Controls("btnExit"), Button).PerformClick))
        Assert.True(Run.Join(10000))
    End Sub

End Class
