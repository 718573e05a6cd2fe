Imports Xunit

Public Class StartTests
    <Fact>
    Public Sub ProgramStartsAndShowsMainWin()
        ' The assembly's entry point must be declared on MainWin, so startup begins from that
        ' form.
        Assert.Equal(GetType(MainWin), GetType(MainWin).Assembly.EntryPoint.DeclaringType)
        Using win As New MainWin()
            win.Show()
            ' Show must make the form visible without throwing.
            Assert.True(win.Visible)
        End Using
    End Sub
End Class
