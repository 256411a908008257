Imports System.Threading
Imports Xunit

''' <summary>
''' Each test runs the program as its Sub Main does, on a thread of its own, and acts on its window
''' there: the module delestage reads and writes the default instance Form1 of that thread. The
''' pointer and the keyboard are the real ones of the X display, moved with xdotool.
''' </summary>
Public MustInherit Class RunningProgram
    Implements IDisposable

    Private ReadOnly Ui As New Thread(Sub() TM1638DigitPlayer.My.MyApplication.Main(New String() {}))
    Protected ReadOnly Window As Form1

    Protected Sub New()
        Ui.SetApartmentState(ApartmentState.STA)
        Ui.Start()
        Dim shown As Form1 = Nothing
        Wait(Function()
                 shown = Application.OpenForms.OfType(Of Form1)().FirstOrDefault(Function(f) f.IsHandleCreated)
                 Return shown IsNot Nothing
             End Function)
        Window = shown
        Xdo("search --sync --onlyvisible --name ""TM1638 Pattern Creator""")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Ui.IsAlive Then Window.BeginInvoke(New Action(AddressOf Window.Close))
        Ui.Join(10000)
    End Sub

    Protected ReadOnly Property Ended As Boolean
        Get
            Return Ui.Join(10000)
        End Get
    End Property

    Protected Sub OnUi(action As Action(Of Form1))
        Window.Invoke(action, Window)
    End Sub

    Protected Function OnUi(Of T)(read As Func(Of Form1, T)) As T
        Return CType(Window.Invoke(read, Window), T)
    End Function

    Protected Shared Sub Wait(condition As Func(Of Boolean))
        Dim limit = Date.Now.AddSeconds(10)
        Do Until condition() OrElse Date.Now > limit
            Thread.Sleep(50)
        Loop
        Assert.True(condition(), "the window never reached the expected state")
    End Sub

    Protected Shared Function Digits(f As Form1) As Digital.digit()
        Return {f.D1, f.D2, f.D3, f.D4, f.D5, f.D6, f.D7, f.D8}
    End Function

    Protected Shared Sub Press(digit As Digital.digit, button As String)
        CType(digit.Controls(button), Button).PerformClick()
    End Sub

    Protected Shared Function Middle(control As Control) As Point
        Return control.PointToScreen(New Point(control.Width \ 2, control.Height \ 2))
    End Function

    ''' <summary>Moves the pointer to a point of the window, then does there what xdotool is told.</summary>
    Protected Sub Pointer(where As Func(Of Form1, Point), Optional actions As String = "")
        Dim p = OnUi(where)
        Xdo($"mousemove {p.X} {p.Y} {actions}")
    End Sub

    ''' <summary>A click kept apart from the one before by the double-click time, as a user's clicks are.</summary>
    Protected Sub Click(where As Func(Of Form1, Point), Optional clicks As String = "click 1")
        Thread.Sleep(SystemInformation.DoubleClickTime)
        Pointer(where, clicks)
    End Sub

    Protected Shared Sub Xdo(arguments As String)
        Using p = Process.Start(New ProcessStartInfo("xdotool", arguments) With {.UseShellExecute = False})
            p.WaitForExit()
        End Using
    End Sub
End Class
