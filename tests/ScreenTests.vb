''' <summary>Starts the program once, as its Sub Main does, on a thread of its own that keeps running.</summary>
Public Class ProgramStarted
    Public Sub New()
        ' The event starts unsignaled, so the constructor blocks below until Fm99 first raises
        ' Shown.
        Dim shown As New Threading.ManualResetEvent(False)
        ' The handler is attached before the program thread starts, so a Shown raised right away
        ' is not missed.
        AddHandler Fm99.Shown, Sub() shown.Set()
        ' As a background thread it cannot keep the test process alive once the tests finish.
        Dim program As New Threading.Thread(AddressOf Module1.Main) With {.IsBackground = True}
        program.Start()
        ' Waits at most 60000 ms, one minute; the result is ignored, so the tests still run if the
        ' page never showed.
        shown.WaitOne(60000)
    End Sub
End Class

''' <summary>
''' xUnit builds one ProgramStarted for all tests here, so both tests share one running program and
''' its forms.
''' </summary>
Public Class ScreenTests
    Implements IClassFixture(Of ProgramStarted)

    <Fact>
    Public Sub StartOpensEquipmentPage()
        ' Invoke runs the checks on the thread that owns Fm99, as Windows Forms controls require.
        Fm99.Invoke(Sub()
                        Assert.True(Fm99.Visible)
                        Assert.Equal("實驗所需儀器與設備", Fm99.Label2.Text)
                        Assert.NotNull(Fm99.PictureBox1.Image)
                    End Sub)
    End Sub

    <Fact>
    Public Sub HomeButtonShowsHomePageAndHidesItself()
        Fm99.Invoke(Sub()
                        ' The click runs the button's handler on this same thread, so the asserts
                        ' below see its effect.
                        Fm99.Button1.PerformClick()
                        Assert.True(Fm26.Visible)
                        Assert.False(Fm99.Visible)
                        ' Showing Fm99 again restores the shared state, since the other test
                        ' expects it visible whatever the order.
                        Fm99.Show()
                        Assert.True(Fm99.Visible)
                    End Sub)
    End Sub
End Class
