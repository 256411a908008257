Imports Xunit

Public Class Form1Tests
    Inherits RunningProgram

    <Fact>
    Sub StartShowsTheReleaseStampAndEightDigitsAtZero()
        Dim stamp = IO.File.ReadAllLines(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "release.txt"))(0)
        OnUi(Sub(f)
                 Assert.Same(TM1638DigitPlayer.My.MyProject.Forms.Form1, f)
                 Assert.True(f.Visible)
                 Assert.Equal("TM1638 Led&&Key Pattern Creator    " & stamp, f.BarreHaut.Text)
                 Assert.All(Digits(f), Sub(d) Assert.Equal(0, d.DigitResult))
             End Sub)
    End Sub
End Class
