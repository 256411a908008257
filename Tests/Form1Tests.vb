Imports System.Threading
Imports Xunit

Public Class Form1Tests
    Inherits RunningProgram

    ''' <summary>Lights a preset on the first digit alone, waits for Label1 to show it and inserts the frame.</summary>
    Private Sub InsertFrame(preset As String)
        OnUi(Sub(f)
                 Press(f.D1, "BtnToutVider")
                 Press(f.D1, preset)
             End Sub)
        ' The expected label is built from D1's own sum with seven zeros, because every other
        ' digit is still at 0.
        Dim label = OnUi(Function(f) f.D1.DigitResult & ",0,0,0,0,0,0,0")
        Wait(Function() OnUi(Function(f) f.Label1.Text) = label)
        OnUi(Sub(f) f.Button1.PerformClick())
    End Sub

    Private Sub ScrollRight()
        ' The click lands 5 pixels inside the scroll bar's right end, which raises the interval
        ' from its default 100 to the 101 that Label10 is polled for.
        Click(Function(f) f.HScrollBar1.PointToScreen(New Point(f.HScrollBar1.Width - 5, f.HScrollBar1.Height \ 2)))
        Wait(Function() OnUi(Function(f) f.Label10.Text) = "101")
    End Sub

    ''' <summary>Clicks a button that opens a file dialog, types the path in the dialog and confirms it.</summary>
    Private Sub ThroughFileDialog(button As Func(Of Form1, Button), path As String)
        ' BeginInvoke is used because the clicked button keeps the UI thread busy until its dialog
        ' closes, and an Invoke would block this thread just as long.
        Dim clicked = Window.BeginInvoke(New Action(Sub() button(Window).PerformClick()))
        ' The wait is for the dialog to appear as a second visible form beside the window.
        Wait(Function() Application.OpenForms.Cast(Of Form)().Any(Function(d) d IsNot Window AndAlso d.Visible))
        ' The pause gives the new dialog time to take keyboard focus before xdotool types the path
        ' into it.
        Thread.Sleep(500)
        Xdo($"type --delay 20 {path}")
        Xdo("key Return")
        ' EndInvoke waits for the button's handler to return, so a saved file is written and an
        ' opened file is loaded before the test reads them.
        Window.EndInvoke(clicked)
    End Sub

    ''' <summary>
    ''' The two presses of button 1 come 80 ms apart, well inside a double-click.
    ''' </summary>
    Private Const DoubleClick = "click --repeat 2 --delay 80 1"

    Private Shared Function FirstFrame(f As Form1) As Point
        ' The point is 30 pixels right of and 5 below the first item's top-left corner, in screen
        ' coordinates, because xdotool works in those.
        Return f.ListBox2.PointToScreen(f.ListBox2.GetItemRectangle(0).Location + New Size(30, 5))
    End Function

    Private Function Lists() As String()()
        ' Frames come first and labels second, and both lists are read in a single UI call.
        Return OnUi(Function(f) {f.ListBox2.Items.Cast(Of String)().ToArray(), f.ListBox1.Items.Cast(Of String)().ToArray()})
    End Function

    Private Shared Function TempFile() As String
        ' The "N" format gives 32 hex digits without hyphens, so each test gets a fresh .tpc file
        ' in the temp folder.
        Return IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".tpc")
    End Function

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

    <Fact>
    Sub InsertAddsTheFrameAndItsLabelAtTheSameIndex()
        OnUi(Sub(f)
                 Press(f.D1, "BtnToutRemplir")
                 Press(f.D3, "BtnPattern1")
             End Sub)
        Wait(Function() OnUi(Function(f) f.Label1.Text) = "255,0,6,0,0,0,0,0")
        OnUi(Sub(f) f.Button1.PerformClick())
        Dim zero = "|0,0,0,0,0,0,0,0"
        ' A frame holds the eight digits joined by "|", and each digit holds its eight segment
        ' values. D1 fully lit gives 1+2+…+128 = 255, and D3 with BtnPattern1 gives 0,2,4, summing
        ' to 6.
        Assert.Equal({"1,2,4,8,16,32,64,128" & zero & "|0,2,4,0,0,0,0,0" & zero & zero & zero & zero & zero}, Lists()(0))
        Assert.Equal({"255,0,6,0,0,0,0,0"}, Lists()(1))
    End Sub

    <Fact>
    Sub RandomSequenceClearsThenAddsAsManyFramesAsAskedLabelledWithTheirSums()
        InsertFrame("BtnPattern1")
        OnUi(Sub(f)
                 f.NumericUpDown1.Value = 3
                 f.BtnRndSeq.PerformClick()
             End Sub)
        Dim frames = Lists()
        Assert.Equal(3, frames(0).Length)
        ' Each label is rebuilt by summing the eight values of each of a frame's eight digits and
        ' joining the eight sums with commas.
        Dim sums = frames(0).Select(Function(frame) String.Join(",", frame.Split("|"c).Take(8).Select(Function(digit) digit.Split(","c).Take(8).Sum(Function(v) CInt(v)))))
        Assert.Equal(sums, frames(1))
        ' After the sequence is built, the last of the three frames is selected and drawn on the
        ' digits.
        Assert.Equal(2, OnUi(Function(f) f.ListBox2.SelectedIndex))
        Assert.Equal(frames(1)(2), OnUi(Function(f) String.Join(",", Digits(f).Select(Function(d) d.DigitResult))))
    End Sub

    <Fact>
    Sub SelectingAFrameRedrawsTheDigitsAndShowsItsLabel()
        InsertFrame("BtnPattern3")
        InsertFrame("BtnPattern4")
        OnUi(Sub(f)
                 f.ListBox2.SelectedIndex = 0
                 Assert.Equal(73, f.D1.DigitResult)
                 Assert.Equal("73,0,0,0,0,0,0,0", f.Label1.Text)
             End Sub)
    End Sub

    <Fact>
    Sub DoubleClickDeletesAFrameFromBothListsButNeverTheLastOne()
        InsertFrame("BtnPattern1")
        InsertFrame("BtnPattern2")
        OnUi(Sub(f) f.ListBox2.SelectedIndex = 1)
        ' With the second frame selected, a double-click on the list's bottom edge, away from the
        ' first item, must delete nothing.
        Click(Function(f) f.ListBox2.PointToScreen(New Point(30, f.ListBox2.ClientSize.Height - 5)), DoubleClick)
        Thread.Sleep(500)
        Assert.Equal(2, OnUi(Function(f) f.ListBox2.Items.Count))
        Click(AddressOf FirstFrame, DoubleClick)
        Wait(Function() OnUi(Function(f) f.ListBox2.Items.Count) = 1)
        ' Deleting the first frame removes its label too, leaving only BtnPattern2's 48.
        Assert.Equal({"48,0,0,0,0,0,0,0"}, Lists()(1))
        Click(AddressOf FirstFrame, DoubleClick)
        Thread.Sleep(500)
        ' The one frame left survives the double-click.
        Assert.Equal(1, OnUi(Function(f) f.ListBox2.Items.Count))
    End Sub

    <Fact>
    Sub PlayStepsThroughTheFramesAndStopGivesTheButtonsBack()
        InsertFrame("BtnPattern1")
        InsertFrame("BtnPattern2")
        ' These are the controls that must be disabled while play runs and enabled again after it
        ' stops.
        Dim others As Func(Of Form1, Control()) = Function(f) {f.Button1, f.Button3, f.Button4, f.Button5, f.BtnRndSeq, f.BtnOpen, f.BtnSave, f.BtnMasterReset, f.RadioButton1, f.RadioButton2}
        OnUi(Sub(f)
                 f.Button2.PerformClick()
                 Assert.Equal("Stop", f.Button2.Text)
                 Assert.True(f.Timer2.Enabled)
                 Assert.All(others(f), Sub(c) Assert.False(c.Enabled))
             End Sub)
        ' Play steps from the first frame to the second and then wraps back to the first, as the
        ' next wait shows.
        Wait(Function() OnUi(Function(f) f.ListBox2.SelectedIndex = 1 AndAlso f.D1.DigitResult = 48))
        Wait(Function() OnUi(Function(f) f.ListBox2.SelectedIndex = 0 AndAlso f.D1.DigitResult = 6))
        OnUi(Sub(f)
                 f.Button2.PerformClick()
                 Assert.Equal("&Play (P)", f.Button2.Text)
                 Assert.False(f.Timer2.Enabled)
                 Assert.All(others(f), Sub(c) Assert.True(c.Enabled))
                 ' Play is restarted so that a frame can be deleted while the timer runs, after
                 ' which Stop must still halt it.
                 f.Button2.PerformClick()
             End Sub)
        Click(AddressOf FirstFrame, DoubleClick)
        Wait(Function() OnUi(Function(f) f.ListBox2.Items.Count) = 1)
        OnUi(Sub(f) f.Button2.PerformClick())
        Assert.False(OnUi(Function(f) f.Timer2.Enabled), "Stop after a frame was deleted during play")
    End Sub

    <Fact>
    Sub ScrollingTheIntervalBarSetsLabel10AndTheTimer()
        ScrollRight()
        Assert.Equal(101, OnUi(Function(f) f.Timer2.Interval))
    End Sub

    <Fact>
    Sub ClearEmptiesBothListsAndTheSketchAndResetsTheIntervalAndTheDigits()
        InsertFrame("BtnPattern1")
        InsertFrame("BtnPattern2")
        ScrollRight()
        OnUi(Sub(f)
                 f.Button4.PerformClick()
                 f.Button3.PerformClick()
                 Assert.Empty(f.ListBox1.Items)
                 Assert.Empty(f.ListBox2.Items)
                 Assert.Equal("", f.TextBox1.Text)
                 ' Clear puts the interval back to 100 in both the scroll bar and Label10, undoing
                 ' ScrollRight's 101.
                 Assert.Equal(100, f.HScrollBar1.Value)
                 Assert.Equal("100", f.Label10.Text)
                 Assert.All(Digits(f), Sub(d) Assert.Equal(0, d.DigitResult))
             End Sub)
    End Sub

    <Fact>
    Sub MasterResetPutsTheEightDigitsBackToZero()
        OnUi(Sub(f)
                 For Each d In Digits(f)
                     Press(d, "BtnToutRemplir")
                 Next
                 ' Every digit is fully lit first, so a zero sum afterwards shows that the reset
                 ' reached all eight digits.
                 f.BtnMasterReset.PerformClick()
                 Assert.All(Digits(f), Sub(d) Assert.Equal(0, d.DigitResult))
             End Sub)
    End Sub

    <Fact>
    Sub GenerateWritesTheFramesLabelsTheirCountAndTheInterval()
        InsertFrame("BtnPattern1")
        InsertFrame("BtnPattern2")
        ScrollRight()
        Dim sketch = OnUi(Function(f)
                              f.Button4.PerformClick()
                              Return f.TextBox1.Text
                          End Function)
        ' The sketch array lists each frame's label in order, here 6 and then 48, and the loop
        ' bound is the frame count.
        Assert.Contains("byte S[] = {6,0,0,0,0,0,0,0, 48,0,0,0,0,0,0,0};", sketch)
        Assert.Contains("for (int n = 0; n < 2; n++)", sketch)
        Assert.Contains("delay(101);", sketch)
    End Sub

    <Fact>
    Sub WithFewerThanTwoFramesPlayAndGenerateDoNothing()
        InsertFrame("BtnPattern1")
        OnUi(Sub(f)
                 ' With a single frame, Generate leaves the text box as it was and Play neither
                 ' relabels its button nor starts the timer.
                 f.TextBox1.Text = "kept"
                 f.Button4.PerformClick()
                 Assert.Equal("kept", f.TextBox1.Text)
                 f.Button2.PerformClick()
                 Assert.Equal("&Play (P)", f.Button2.Text)
                 Assert.False(f.Timer2.Enabled)
             End Sub)
    End Sub

    <Fact>
    Sub CopyPutsTheSketchOnTheClipboardAndAnEmptyBoxCopiesNothing()
        InsertFrame("BtnPattern1")
        InsertFrame("BtnPattern2")
        OnUi(Sub(f)
                 f.Button4.PerformClick()
                 f.Button5.PerformClick()
                 Dim sketch = f.TextBox1.Text
                 Assert.Equal(sketch, Clipboard.GetText())
                 ' Copying from an emptied box leaves the sketch copied before still on the
                 ' clipboard.
                 f.TextBox1.Clear()
                 f.Button5.PerformClick()
                 Assert.Equal(sketch, Clipboard.GetText())
             End Sub)
    End Sub

    <Fact>
    Sub SaveWritesTheIntervalThenAFrameAndLabelLinePerFrame()
        InsertFrame("BtnPattern1")
        InsertFrame("BtnPattern2")
        Dim path = TempFile()
        ThroughFileDialog(Function(f) f.BtnSave, path)
        Dim frames = Lists()(0)
        ' The first line is the interval, still at its default 100, and each later line is a frame
        ' and its label separated by ";".
        Assert.Equal({"100", frames(0) & ";6,0,0,0,0,0,0,0", frames(1) & ";48,0,0,0,0,0,0,0"}, IO.File.ReadAllLines(path))
    End Sub

    <Fact>
    Sub OpenClearsThenRestoresWhatSaveWrote()
        InsertFrame("BtnPattern1")
        InsertFrame("BtnPattern2")
        ScrollRight()
        Dim path = TempFile()
        ThroughFileDialog(Function(f) f.BtnSave, path)
        Dim saved = Lists()
        ' A third frame is added after saving, so equality after Open shows that Open clears the
        ' lists before loading the file.
        InsertFrame("BtnPattern3")
        ThroughFileDialog(Function(f) f.BtnOpen, path)
        Assert.Equal(saved, Lists())
        Assert.Equal({"101", "101"}, OnUi(Function(f) {f.HScrollBar1.Value.ToString(), f.Label10.Text}))
    End Sub

    <Fact>
    Sub TheWindowMovesByItsTitleBarMinimizesAndCloses()
        Dim before = OnUi(Function(f) f.Location)
        ' The pointer presses on the title bar, moves 40 right and 30 down, and releases, with
        ' pauses so that each step is handled.
        Click(Function(f) Middle(f.BarreHaut), "mousedown 1 sleep 0.3 mousemove_relative 40 30 sleep 0.3 mouseup 1")
        Wait(Function() OnUi(Function(f) f.Location) = before + New Size(40, 30))
        OnUi(Sub(f) f.BtnMinimize.PerformClick())
        Wait(Function() OnUi(Function(f) f.WindowState) = FormWindowState.Minimized)
        OnUi(Sub(f) f.BtnEnd.PerformClick())
        ' Ended joins the UI thread for up to ten seconds, so it is true only if BtnEnd ended the
        ' program.
        Assert.True(Ended)
    End Sub
End Class
