Imports System.Threading
Imports Xunit

Public Class DigitTests
    Inherits RunningProgram

    <Fact>
    Sub ClickTogglesSegmentsAndLabel1ShowsTheDigitsSums()
        ' Clicking Label1 then Label3 of the second digit puts 5 in the second place of Label1, so
        ' Label1 is worth 1 and Label3 is worth 4. Clicking Label3 again takes its 4 back off,
        ' leaving 1.
        Click(Function(f) Middle(f.D2.Controls("Label1")))
        Click(Function(f) Middle(f.D2.Controls("Label3")))
        Wait(Function() OnUi(Function(f) f.Label1.Text) = "0,5,0,0,0,0,0,0")
        Assert.Equal(Color.FromArgb(255, 0, 0), OnUi(Function(f) f.D2.Controls("Label3").BackColor))
        Click(Function(f) Middle(f.D2.Controls("Label3")))
        Wait(Function() OnUi(Function(f) f.Label1.Text) = "0,1,0,0,0,0,0,0")
        Assert.Equal(Color.FromArgb(60, 60, 60), OnUi(Function(f) f.D2.Controls("Label3").BackColor))
    End Sub

    <Fact>
    Sub OverModeTogglesOnEnteringAndNotOnClick()
        ' The pointer is parked at the screen corner first, so the later move onto Label7 is a
        ' real entry into it.
        Xdo("mousemove 0 0")
        OnUi(Sub(f) f.RadioButton2.PerformClick())
        Dim seven As Func(Of Form1, Point) = Function(f) Middle(f.D1.Controls("Label7"))
        Pointer(seven)
        Wait(Function() OnUi(Function(f) f.D1.DigitResult) = 64)
        Click(seven)
        ' A lack of change can't be waited for, so the test pauses and then checks that the 64 lit
        ' by entering still holds after the click.
        Thread.Sleep(500)
        Assert.Equal(64, OnUi(Function(f) f.D1.DigitResult))
        OnUi(Sub(f) f.RadioButton1.PerformClick())
        Click(seven)
        Wait(Function() OnUi(Function(f) f.D1.DigitResult) = 0)
    End Sub

    <Fact>
    Sub PresetsGiveTheirSumsAndNeverClearASegment()
        Dim sums = {("BtnToutRemplir", 255), ("BtnToutVider", 0), ("BtnRemplirHaut", 99), ("BtnRemplirBas", 92),
                    ("BtnPattern1", 6), ("BtnPattern2", 48), ("BtnPattern3", 73), ("BtnPattern4", 45)}
        OnUi(Sub(f)
                 For Each preset In sums
                     ' Each preset starts from an empty digit, so the sum is that preset's alone.
                     ' For example, emptying and then pressing BtnPattern2 gives 48.
                     Press(f.D1, "BtnToutVider")
                     Press(f.D1, preset.Item1)
                     Assert.Equal(preset.Item2, f.D1.DigitResult)
                 Next
                 ' Starting from all lit, a preset that alone gives 6 still leaves 255, so a
                 ' preset only lights segments and never clears one.
                 Press(f.D1, "BtnToutRemplir")
                 Press(f.D1, "BtnPattern1")
                 Assert.Equal(255, f.D1.DigitResult)
             End Sub)
    End Sub
End Class
