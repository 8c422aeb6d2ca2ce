''' <summary>
''' Runs the whole program on its own thread and checks that it opens Form4 and Form2 together and
''' ends only after both windows are closed.
''' </summary>
Public Class StartTests

    <Test>
    Public Sub StartShowsBothWindowsAndEndsWhenBothAreClosed()
        Dim program As New Thread(Sub() Call New Global.Bellarix.My.MyApplication().Run({}))
        program.SetApartmentState(ApartmentState.STA)
        program.Start()
        Dim windows As Form() = {}
        ' Polls up to 100 times at 100 ms, about ten seconds, for both windows to become visible.
        For i = 1 To 100
            windows = Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Visible).ToArray()
            If windows.Length = 2 Then Exit For
            Thread.Sleep(100)
        Next
        Assert.That(windows.Select(Function(f) f.Name), [Is].EquivalentTo({"Form4", "Form2"}))
        Dim game = windows.Single(Function(f) f.Name = "Form4")
        Dim board = windows.Single(Function(f) f.Name = "Form2")
        ' Invoke closes each form on the program thread that owns it.
        game.Invoke(Sub() game.Close())
        Assert.That(program.Join(1000), [Is].False, "the program ended with the board still open")
        board.Invoke(Sub() board.Close())
        Assert.That(program.Join(10000), [Is].True, "the program did not end when both windows were closed")
    End Sub
End Class
