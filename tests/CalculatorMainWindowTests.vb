''' <summary>
''' Drives the calculator's main window end to end and checks both label text and pixels read back
''' from the screen. Each test opens the window under a chosen culture, then presses its buttons or
''' raises mouse events on the chart. OpenWindow must run first in every test, because each helper
''' uses the Window it sets. xUnit builds a new instance of this class for each test and calls
''' Dispose afterwards, so no window is shared between tests. The pixel checks need the window
''' visible and uncovered on a real display.
''' </summary>
Public Class CalculatorMainWindowTests
    Implements IDisposable

    ''' <summary>
    ''' Set only by OpenWindow. It stays Nothing if opening failed, which is why Dispose checks it.
    ''' </summary>
    Private Window As CalculatorMainWindow

    ' Starts the window as the program does: the application framework's OnCreateMainForm picks the
    ' main form, which is then shown. The culture decides the decimal system the window uses.
    Private Sub OpenWindow(ByVal culture As String)
        ' The culture is set on the test thread before the form exists, so every later parse and
        ' format in the window follows it. In de-DE the comma is the decimal separator, and the
        ' invalid-input test expects "0.58" to be refused there.
        Thread.CurrentThread.CurrentCulture = New CultureInfo(culture)
        Dim app As New My.MyApplication
        ' OnCreateMainForm is protected, so it is found with NonPublic and Instance flags and
        ' invoked with no arguments. It assigns the main form without starting a message loop.
        GetType(My.MyApplication).GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(app, Nothing)
        ' MainForm is declared on WindowsFormsApplicationBase, so it is looked up on that type
        ' rather than on My.MyApplication. The returned Object is converted to
        ' CalculatorMainWindow on assignment.
        Window = GetType(Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase).GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(app, Nothing)
        Window.Show()
        ' Lets the pending load and paint messages run, so the default fields and the first
        ' drawing are in place before any assertion.
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Window IsNot Nothing Then Window.Close()
    End Sub

    ' Raises a mouse event on the chart as if the user moved or clicked at (x, y).
    Private Sub MouseOnChart(ByVal eventName As String, ByVal x As Integer, ByVal y As Integer)
        ' OnMouseMove and OnMouseClick are protected members of Control, so invoking them on the
        ' picture box raises its events as real input would. The coordinates are client
        ' coordinates of the chart, with the left button, one click and no wheel delta.
        GetType(Control).GetMethod("On" & eventName, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Window.IMGBackground, New Object() {New MouseEventArgs(MouseButtons.Left, 1, x, y, 0)})
    End Sub

    ' Reads back the pixel at (x, y) of the chart as it stands on the screen.
    Private Function ChartColor(ByVal x As Integer, ByVal y As Integer) As Color
        ' Flushes pending paint messages so the screen shows the latest drawing before it is
        ' sampled.
        Application.DoEvents()
        Using shot As New Bitmap(1, 1)
            Using shotGraphics As Graphics = Graphics.FromImage(shot)
                ' CopyFromScreen samples the display itself, not the control's bitmap.
                ' PointToScreen turns chart coordinates into screen coordinates, so a covered or
                ' hidden window gives wrong colours.
                shotGraphics.CopyFromScreen(Window.IMGBackground.PointToScreen(New Point(x, y)), Point.Empty, New Size(1, 1))
            End Using
            Return shot.GetPixel(0, 0)
        End Using
    End Function

    ' Presses the button and closes the message box it opens; returns the message (Nothing if none
    ' opened), read from the text field of Mono's message box form.
    Private Function ClickAndCloseMessage(ByVal button As Button) As String
        Dim message As String = Nothing
        ' A Forms timer ticks on the UI thread. The message box's own modal loop, which runs
        ' inside PerformClick, dispatches the tick, and that tick closes the box so PerformClick
        ' can return.
        Dim closer As New System.Windows.Forms.Timer
        ' Ticks every 200 ms until a modal form turns up.
        closer.Interval = 200
        AddHandler closer.Tick, Sub()
                                    For Each form As Form In Application.OpenForms
                                        ' The first modal form found is taken to be the message
                                        ' box.
                                        If form.Modal Then
                                            message = form.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form)
                                            form.Close()
                                            Exit For
                                        End If
                                    Next
                                End Sub
        closer.Start()
        button.PerformClick()
        ' If no message box opened, PerformClick returns without pumping messages, so the timer
        ' never ticks and Nothing is returned.
        closer.Stop()
        Return message
    End Function

    <Fact>
    Public Sub Start_FillsInTheDefaultCombination()
        OpenWindow("en-US")

        Assert.True(Window.Visible)
        ' These are the values filled in at startup, before any calculation.
        Assert.Equal("1000", Window.TBCallsNumberBought.Text)
        Assert.Equal("0.58", Window.TBCallsPrice.Text)
        Assert.Equal("18", Window.TBPutsStrike.Text)
        Assert.Equal("24", Window.TBExpectedMarketValue.Text)
        Assert.Equal("90", Window.TBExpiration.Text)
    End Sub

    <Fact>
    Public Sub Calculate_ShowsProfitAndRiskAndDrawsTheCurve()
        OpenWindow("en-US")
        Window.BCalculate.PerformClick()

        Assert.Equal("1050.00 $", Window.LBInvested.Text)
        Assert.Equal("22.50 $", Window.LBTopBreakEven.Text)
        Assert.Equal("7.50 $", Window.LBBottomBreakEven.Text)
        ' 150 of the 1050 invested is 14.29 %, and a loss of 450 is 42.86 %.
        Assert.Equal("150.00 $ ( 14.29% )", Window.LBExpectedProfit.Text)
        Assert.Equal("-450.00 $ ( -42.86% )", Window.LBMaxLoss.Text)
        ' Between the strikes the curve is flat at -450 $: 25 pixels per unit and 75 / 1050 pixels
        ' per dollar put underlying 15 at x 375 and the loss at y 182. The zero line is at y 150.
        Assert.Equal(Color.Orange.ToArgb, ChartColor(375, 182).ToArgb)
        Assert.Equal(Color.DarkBlue.ToArgb, ChartColor(700, 150).ToArgb)

        ' Clearing the picture box erases the curve; repainting the window draws it again.
        Window.IMGBackground.Refresh()
        ' Refresh on the picture box repaints only its background, so the pixel at the loss level
        ' turns white.
        Assert.Equal(Color.White.ToArgb, ChartColor(375, 182).ToArgb)
        ' A window repaint redraws the curve.
        Window.Refresh()
        Assert.Equal(Color.Orange.ToArgb, ChartColor(375, 182).ToArgb)
    End Sub

    <Fact>
    Public Sub BlackScholes_ShowsFairPrices()
        OpenWindow("en-US")
        Window.BTBlackScholes.PerformClick()

        Assert.Equal("(Black Scholes: 0.31 $)", Window.LBFairCall.Text)
        Assert.Equal("(Black Scholes: 0.30 $)", Window.LBFairPut.Text)
    End Sub

    <Fact>
    Public Sub Hover_FollowsTheMouse()
        OpenWindow("en-US")
        Window.BCalculate.PerformClick()
        MouseOnChart("MouseMove", 600, 40)

        ' LBX and LBY show the raw chart pixel coordinates.
        Assert.Equal("600", Window.LBX.Text)
        Assert.Equal("40", Window.LBY.Text)
        ' At 25 pixels per unit, x 600 is underlying 24, which is 60 % above the actual 15 that
        ' sits at x 375.
        Assert.Equal("24.00 $ (60.00 % Change to Actual Market Value)", Window.LBUnderlyingSimulation.Text)
        ' At 75 / 1050 pixels per dollar, y 40 plays no part: the profit shown is the curve's
        ' value at x 600, not the mouse height.
        Assert.Equal("150.00 $ (14.29 % Compared to Invested Money)", Window.LBProfitSimulation.Text)
    End Sub

    <Fact>
    Public Sub Click_SetsTheFocusAndItsMarker()
        OpenWindow("en-US")
        Window.BCalculate.PerformClick()
        MouseOnChart("MouseClick", 600, 40)

        ' The focus labels take the same values as the hover labels for the clicked x.
        Assert.Equal("24.00 $ (60.00 % )", Window.LBFocusUnderlying.Text)
        Assert.Equal("150.00 $ (14.29 % )", Window.LBFocusProfit.Text)
        ' The marker is a 10 pixel square around (600, 139), where 150 $ profit lies on the curve.
        Assert.Equal(Color.Blue.ToArgb, ChartColor(595, 139).ToArgb)
    End Sub

    <Fact>
    Public Sub Scale_RescalesAndKeepsTheFocus()
        OpenWindow("en-US")
        Window.BCalculate.PerformClick()
        ' Underlying 30 at x 750, with 750 $ profit at y 96.
        MouseOnChart("MouseClick", 750, 40)

        ' One press gives 5 % more pixels per unit: 25 × 1.05 = 26.25, so underlying 30 moves to x
        ' 787.5, while the focus keeps its underlying value.
        Window.BTXscalePlus.PerformClick()
        Assert.Equal("30.00 $ (100.00 % )", Window.LBFocusUnderlying.Text)
        MouseOnChart("MouseMove", 787, 40)
        ' 787 / 26.25 = 29.98.
        Assert.StartsWith("29.98 $", Window.LBUnderlyingSimulation.Text)
        ' The marker follows the focus to x 787, so its left edge is at 782 and its top edge is
        ' still at 91.
        Assert.Equal(Color.Blue.ToArgb, ChartColor(782, 96).ToArgb)

        ' 5 % more pixels per dollar lift the marker's top edge from y 91 to 89.
        Window.BTYScalePlus.PerformClick()
        ' The 750 $ profit now sits 53.57 × 1.05 ≈ 56.25 pixels above the zero line, at y 94, so
        ' the top edge is at 89.
        Assert.Equal(Color.Blue.ToArgb, ChartColor(787, 89).ToArgb)

        ' One minus press divides by 1.05, so 26.25 returns to 25 per unit and the y scale returns
        ' too.
        Window.BTXScaleMinus.PerformClick()
        Window.BTYScaleMinus.PerformClick()
        MouseOnChart("MouseMove", 750, 40)
        Assert.StartsWith("30.00 $", Window.LBUnderlyingSimulation.Text)
        Assert.Equal("30.00 $ (100.00 % )", Window.LBFocusUnderlying.Text)
        ' The marker is back at x 750, with its left edge at 745 and its top edge at 91.
        Assert.Equal(Color.Blue.ToArgb, ChartColor(745, 96).ToArgb)
    End Sub

    <Fact>
    Public Sub Pan_MovesTheChartAndStopsLeftAtZero()
        OpenWindow("en-US")
        Window.BCalculate.PerformClick()

        Window.BTUp.PerformClick()
        ' One Up press moves the zero line from y 150 to 160.
        Assert.Equal(Color.DarkBlue.ToArgb, ChartColor(700, 160).ToArgb)
        Window.BTDown.PerformClick()
        Assert.Equal(Color.DarkBlue.ToArgb, ChartColor(700, 150).ToArgb)

        Window.BTRight.PerformClick()
        ' After one Right press, underlying 24 is at x 590 instead of 600, so the chart has
        ' shifted 10 pixels.
        MouseOnChart("MouseMove", 590, 40)
        Assert.StartsWith("24.00 $", Window.LBUnderlyingSimulation.Text)

        ' The first Left press undoes the shift. The second would move the chart past zero and is
        ' held there, so 24 stays at x 600.
        Window.BTLeft.PerformClick()
        Window.BTLeft.PerformClick()
        MouseOnChart("MouseMove", 600, 40)
        Assert.StartsWith("24.00 $", Window.LBUnderlyingSimulation.Text)
    End Sub

    <Fact>
    Public Sub About_OpensTheAboutBox()
        OpenWindow("en-US")
        Window.BTAbout.PerformClick()

        ' Single fails if no about box is open or if more than one is.
        Dim box As AboutBox1 = Application.OpenForms.OfType(Of AboutBox1).Single
        Assert.Equal("About StraddleCalculator", box.Text)
        Assert.Equal("Straddle/Strangle Calculator", box.LabelProductName.Text)
        Assert.Equal("sample-vendor.example", box.LabelCompanyName.Text)
        box.OKButton.PerformClick()
        ' OK closes the box, so it leaves the open forms.
        Assert.Empty(Application.OpenForms.OfType(Of AboutBox1))
    End Sub

    <Fact>
    Public Sub News_OpensTheNewsBox()
        OpenWindow("en-US")
        Window.BTNews.PerformClick()

        Dim box As NewsBox = Application.OpenForms.OfType(Of NewsBox).Single
        Assert.Equal("News", box.Text)
        ' The news text can be read but not edited.
        Assert.True(box.TBNews.ReadOnly)
        Assert.Contains("Black-Scholes", box.TBNews.Text)
        box.OKButton.PerformClick()
        Assert.Empty(Application.OpenForms.OfType(Of NewsBox))
    End Sub

    <Theory>
    <InlineData("en-US", "")>
    <InlineData("en-US", "-0.58")>
    <InlineData("de-DE", "0.58")>
    Public Sub InvalidInput_GivesTheMessageAndKeepsTheResults(ByVal culture As String, ByVal callsPrice As String)
        OpenWindow(culture)
        Window.BCalculate.PerformClick()
        Window.BTBlackScholes.PerformClick()
        ' The results of a valid run are saved, to show that a refused input leaves them
        ' unchanged.
        Dim invested As String = Window.LBInvested.Text
        Dim fairCall As String = Window.LBFairCall.Text

        Window.TBCallsPrice.Text = callsPrice
        Const Message As String = "Please enter positive numeric values only and make sure no fields are empty!"
        ' Both buttons must validate the fields and show the same message before doing any work.
        Assert.Equal(Message, ClickAndCloseMessage(Window.BCalculate))
        Assert.Equal(Message, ClickAndCloseMessage(Window.BTBlackScholes))
        Assert.Equal(invested, Window.LBInvested.Text)
        Assert.Equal(fairCall, Window.LBFairCall.Text)
    End Sub

    <Theory>
    <InlineData(1000, 0.01, 1000, 0.01, "0.00 $", "0.00 $")>
    <InlineData(500, 0.4, 1000, 0.2, "20.00 $", "16.00 $")>
    <InlineData(1000, 0.2, 500, 0.4, "14.00 $", "10.00 $")>
    <InlineData(0, 0.58, 1000, 0.47, "0.00 $", "13.30 $")>
    Public Sub BreakEvens_FollowThePayoff(ByVal callsNumber As Integer, ByVal callsPrice As Double, ByVal putsNumber As Integer, ByVal putsPrice As Double, ByVal topBreakEven As String, ByVal bottomBreakEven As String)
        ' No possible loss; the call strike profitable and the put strike losing; the reverse; no
        ' calls bought.
        OpenWindow("en-US")
        ' Numbers assigned to Text are converted with the en-US culture, so 0.4 becomes "0.4".
        Window.TBCallsNumberBought.Text = callsNumber
        Window.TBCallsPrice.Text = callsPrice
        Window.TBPutsNumberBought.Text = putsNumber
        Window.TBPutsPrice.Text = putsPrice
        Window.BCalculate.PerformClick()

        ' Each row checks one payoff shape: the first has both break-evens at 0.00, and the last,
        ' with no calls, has only the top one at 0.00.
        Assert.Equal(topBreakEven, Window.LBTopBreakEven.Text)
        Assert.Equal(bottomBreakEven, Window.LBBottomBreakEven.Text)
    End Sub

    <Theory>
    <InlineData(10, 22, "(Black Scholes: 0.51 $)", "(Black Scholes: 0.68 $)")>
    <InlineData(5, 30, "(Black Scholes: 1.00 $)", "(Black Scholes: 1.48 $)")>
    Public Sub BlackScholes_HoldsForFarStrikes(ByVal callsStrike As Integer, ByVal putsStrike As Integer, ByVal fairCall As String, ByVal fairPut As String)
        ' The normal distribution's outer approximation (|d| from 2 to 4.2) and its clamp beyond.
        OpenWindow("en-US")
        ' These strikes lie far from the default underlying, so both prices come from the
        ' approximation's outer range.
        Window.TBCallsStrike.Text = callsStrike
        Window.TBPutsStrike.Text = putsStrike
        Window.BTBlackScholes.PerformClick()

        Assert.Equal(fairCall, Window.LBFairCall.Text)
        Assert.Equal(fairPut, Window.LBFairPut.Text)
    End Sub

End Class
