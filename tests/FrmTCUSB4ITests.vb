' Each job of the form, driven through its controls, its timer, the Declare module TCUSB4I and the
' stand-in module of stubs/ (serial number TCUSB4I_SN=1234; each read moves the channels by 7, -3,
' 11 and -5 and the time base by 100).
Public Class FrmTCUSB4ITests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of this class for each Fact, so every test gets its own form,
    ''' and Dispose closes it afterwards.
    ''' </summary>
    Private ReadOnly form As New FrmTCUSB4I()

    Public Sub New()
        ' PerformClick raises Click only on a visible, enabled button, so the form must be shown
        ' before any test clicks it.
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Close is skipped when the form has already disposed itself, as after a wrong serial
        ' number. Otherwise closing before disposing runs the form's closing path, which
        ' ClosingTheFormClosesTheModule relies on.
        If Not form.IsDisposed Then form.Close()
        form.Dispose()
    End Sub

    Private Function Find(name As String) As Control
        ' Find also searches nested containers. If no control has the name, indexing the empty
        ' result throws, so a renamed control fails the test.
        Return form.Controls.Find(name, True)(0)
    End Function

    Private Function Value(name As String) As Integer
        ' Integer.Parse accepts the zero padding and a leading minus, so "-000000000006" gives -6.
        Return Integer.Parse(Find(name).Text)
    End Function

    Private Sub OpenModule(sn As String)
        Find("TextBoxSN").Text = sn
        Click("buttonOpen")
    End Sub

    Private Sub Click(name As String)
        CType(Find(name), Button).PerformClick()
    End Sub

    ' Runs the message loop until the timer has read the module count more times.
    Private Sub Ticks(count As Integer)
        ' The ten-second deadline covers all count waits together. Once it passes, the remaining
        ' waits return at once and the assertions fail instead of hanging.
        Dim timeout = DateTime.Now.AddSeconds(10)
        For i = 1 To count
            Dim before = Find("labelTime").Text
            ' A read is seen only as a change in labelTime's text.
            While Find("labelTime").Text = before AndAlso DateTime.Now < timeout
                ' DoEvents lets the form's timer messages run on this test thread. Sleep keeps the
                ' loop from spinning.
                Application.DoEvents()
                Threading.Thread.Sleep(5)
            End While
        Next
    End Sub

    <Fact>
    Public Sub OpenShowsSerialNumberAndVersions()
        OpenModule("1234")
        Assert.Equal("SN: 00001234", Find("labelSN").Text)
        Assert.Equal("Version DLL: 1 Version Firmware: 2", Find("labelVersion").Text)
        Assert.False(Find("buttonOpen").Enabled)
    End Sub

    ' Opens with the given serial number and closes the message box that it shows; returns whether
    ' one was shown.
    Private Function OpenModuleShowsMessage(sn As String) As Boolean
        Dim dismissed = False
        ' A WinForms timer ticks inside whatever message loop is running, so it can fire while
        ' OpenModule is blocked.
        Dim closer As New Timer With {.Interval = 100}
        AddHandler closer.Tick,
            Sub()
                For Each other As Form In Application.OpenForms
                    If other IsNot form Then
                        other.Close()
                        dismissed = True
                        ' Only one form is closed per tick, and leaving the loop avoids
                        ' enumerating OpenForms after it has changed.
                        Exit For
                    End If
                Next
            End Sub
        closer.Start()
        Try
            OpenModule(sn)
        Finally
            ' Stopping the timer in Finally keeps it from closing forms later, even if OpenModule
            ' throws.
            closer.Stop()
        End Try
        Return dismissed
    End Function

    <Fact>
    Public Sub WrongSerialNumberShowsMessageAndClosesForm()
        Assert.True(OpenModuleShowsMessage("4321"))
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub EmptySerialNumberShowsMessageAndIsNotTried()
        Assert.True(OpenModuleShowsMessage(""))
        Assert.False(form.IsDisposed)
        Assert.True(Find("buttonOpen").Enabled)
    End Sub

    <Fact>
    Public Sub TimerShowsMovingPositionsTimeAndInputs()
        OpenModule("1234")
        Dim seen As New HashSet(Of Color)
        For i = 1 To 4
            Ticks(1)
            seen.Add(Find("panelA1").BackColor)
        Next
        ' Each read adds 100 to the time, so integer division gives the read count: for example,
        ' 600 gives 6.
        Dim reads = Value("labelTime") \ 100
        Assert.True(reads >= 5)
        Assert.Matches("^\d{12}$", Find("labelTime").Text)
        Assert.Matches("^\d{12}$", Find("labelPos1").Text)
        ' A negative value keeps twelve digits after its minus sign, so -3 shows as
        ' "-000000000003".
        Assert.Matches("^-\d{12}$", Find("labelPos2").Text)
        Assert.Equal({7 * reads, -3 * reads, 11 * reads, -5 * reads},
                     {Value("labelPos1"), Value("labelPos2"), Value("labelPos3"), Value("labelPos4")})
        ' Both colours must have appeared over the four ticks. Sorting by name compares them
        ' whatever order they came in.
        Assert.Equal({Color.Lime, Color.Green}.OrderBy(Function(c) c.Name), seen.OrderBy(Function(c) c.Name))
    End Sub

    <Fact>
    Public Sub LatchHoldsPositionsUntilRazLatch()
        OpenModule("1234")
        Ticks(2)
        Click("buttonLatch")
        Ticks(2)
        Dim latched = Value("labelTimeLatch") \ 100
        ' Latched values must stay older than the current ones while the timer keeps reading.
        Assert.True(latched >= 3 AndAlso latched < Value("labelTime") \ 100)
        Assert.Equal({7 * latched, -3 * latched, 11 * latched, -5 * latched},
                     {Value("labelPosLat1"), Value("labelPosLat2"), Value("labelPosLat3"), Value("labelPosLat4")})
        Assert.Equal(Color.Lime, Find("panelLatch").BackColor)

        Click("buttonRazLatch")
        Ticks(1)
        Assert.Equal(Color.Green, Find("panelLatch").BackColor)
        Assert.Equal("000000000000", Find("labelPosLat1").Text)
        Assert.Equal("000000000000", Find("labelTimeLatch").Text)
    End Sub

    <Fact>
    Public Sub RazZeroesOnlyItsOwnChannel()
        OpenModule("1234")
        Ticks(2)
        Dim atRaz = Value("labelTime") \ 100
        Click("buttonRazP3")
        Ticks(2)
        Dim reads = Value("labelTime") \ 100
        ' Only channel 3 restarts from zero. With 3 reads at the reset and 5 now, it shows 11 × 2
        ' = 22 while the others show 35, -15 and -25.
        Assert.Equal({7 * reads, -3 * reads, 11 * (reads - atRaz), -5 * reads},
                     {Value("labelPos1"), Value("labelPos2"), Value("labelPos3"), Value("labelPos4")})
    End Sub

    <Fact>
    Public Sub ClosingTheFormClosesTheModule()
        OpenModule("1234")
        Assert.Equal(0, TCUSB4I.TCUSB4I_Refresh(1))
        form.Close()
        ' Code 4 after closing shows that the form closed module 1.
        Assert.Equal(4, TCUSB4I.TCUSB4I_Refresh(1))
    End Sub
End Class
