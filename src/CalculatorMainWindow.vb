''' <summary>
''' Models a combined long call and long put position (a strangle or straddle) on one underlying,
''' and charts its profit at expiry against the underlying's price. The Calculate button reads and
''' validates the text boxes, computes the invested sum, break-evens, expected profit and maximum
''' loss into fields, sets the chart scales, and sets calculated so that later repaints draw the
''' curve. The Black-Scholes button reads the same inputs independently and only fills the
''' fair-price labels. Mouse, zoom and pan handlers reuse the shared scale and offset fields, and
''' GetProfit, PaintGraphic and PaintFocus all price through CallProfit and PutProfit.
''' </summary>
Public Class CalculatorMainWindow

    ''' <summary>
    ''' Set at load from the culture's decimal separator; ValidateNumber uses it to reject input
    ''' written with the other separator.
    ''' </summary>
    Private numeric_system As String
    Private g As Graphics
    Private NeutralPen As Pen
    Private OrangePen As Pen
    Private BluePen As Pen

    ''' <summary>
    ''' Stays False until a calculation succeeds, which keeps painting and the hover readout from
    ''' using zero scales and empty inputs.
    ''' </summary>
    Private calculated As Boolean

    Private DisplayWidth As Double
    ''' <summary>
    ''' Pixels per price unit of the underlying; screen x = price * XScale + XOffset.
    ''' </summary>
    Private XScale As Double
    Private DisplayHeight As Double
    ''' <summary>
    ''' Pixels per dollar of profit; the zero-profit baseline sits at DisplayHeight / 2 + YOffset
    ''' and profit grows upward.
    ''' </summary>
    Private YScale As Double

    Private XOffset As Integer
    Private YOffset As Integer

    ''' <summary>
    ''' The clicked focus point. It is kept in fields so that zooming and panning can redraw the
    ''' marker at the same price.
    ''' </summary>
    Private SimProfit As Double
    Private SimUnderlying As Double

    Private FairCall As Double
    Private FairPut As Double

    Private Calls_num As Double
    Private Puts_num As Double
    Private Calls_price As Double
    Private Puts_price As Double
    Private Calls_strike As Double
    Private Puts_strike As Double
    Private Calls_ratio As Double
    Private Puts_ratio As Double
    Private Underlying_ActualMarketValue As Double
    Private Underlying_ExpectedMarketValue As Double
    Private Volatility As Double
    Private Expiration As Double
    Private InterestRate As Double

    ''' <summary>
    ''' Total premium paid for both legs; every profit figure below is payoff minus this amount.
    ''' </summary>
    Private Invested As Double
    Private TopBreakEven As Double
    Private BottomBreakEven As Double
    Private ExpectedProfit As Double
    Private CallStrikeProfit As Double
    Private PutStrikeProfit As Double
    Private MaxLoss As Double

    Private Sub CalculatorMainWindow_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Hier werden initiale Werte gesetzt, die man später für schnellere Tests in dieser Options-Kombination nicht ständig neu eingeben muss.
        TBActualMarketValue.Text = 15.0
        TBExpectedMarketValue.Text = 24.0
        TBCallsNumberBought.Text = 1000
        TBCallsStrike.Text = 12
        TBCallsPrice.Text = 0.58
        TBCallsRatio.Text = 10
        TBPutsNumberBought.Text = 1000
        TBPutsStrike.Text = 18
        TBPutsPrice.Text = 0.47
        TBPutsRatio.Text = 10
        TBExpiration.Text = 90
        TBVolatility.Text = 30.0
        TBInterestRate.Text = 3.0


        ' Assigning 0.58 to Text converts the number with the current culture, so a dot here means
        ' dot-decimal input is expected and a comma means comma-decimal.
        If TBCallsPrice.Text.Contains(".") Then
            numeric_system = "English"
        Else
            numeric_system = "German"
        End If

        ' Drawings on this Graphics are not retained, so OnPaint and every button handler must
        ' call PaintGraphic again to redraw them.
        g = IMGBackground.CreateGraphics

        DisplayHeight = 300
        DisplayWidth = 800

        'Prevents Flicker
        SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.DoubleBuffer, True)
        ' Applies the double-buffering styles set just above to the form.
        UpdateStyles()

        NeutralPen = New Pen(Color.DarkBlue)
        NeutralPen.Width = 2

        OrangePen = New Pen(Color.Orange)
        OrangePen.Width = 4
        OrangePen.StartCap = Drawing.Drawing2D.LineCap.Round
        OrangePen.EndCap = Drawing.Drawing2D.LineCap.Round

        BluePen = New Pen(Color.Blue)
        BluePen.Width = 3

        calculated = False

    End Sub

    Private Function ValidateNumber(ByVal number As String) As Boolean

        ' The separator check stops the other culture's separator from being accepted, and
        ' negative values are rejected, so every field must be zero or positive.
        If Not String.IsNullOrEmpty(number) And IsNumeric(number) Then
            If (numeric_system = "English" And number.Contains(",")) Or (numeric_system = "German" And number.Contains(".")) Then
                Return False
            ElseIf CDbl(number) < 0 Then
                Return False
            Else
                Return True
            End If
        Else
            Return False
        End If

    End Function

    Private Sub BCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BCalculate.Click


        ' Any single invalid field aborts the calculation before any field is overwritten, so the
        ' previous results stay on screen.
        If Not ValidateNumber(TBCallsNumberBought.Text) Or Not ValidateNumber(TBCallsPrice.Text) Or Not ValidateNumber(TBCallsStrike.Text) Or Not ValidateNumber(TBCallsRatio.Text) Or Not ValidateNumber(TBPutsNumberBought.Text) Or Not ValidateNumber(TBPutsPrice.Text) Or Not ValidateNumber(TBPutsStrike.Text) Or Not ValidateNumber(TBPutsRatio.Text) Or Not ValidateNumber(TBActualMarketValue.Text) Or Not ValidateNumber(TBExpectedMarketValue.Text) Or Not ValidateNumber(TBVolatility.Text) Or Not ValidateNumber(TBInterestRate.Text) Or Not ValidateNumber(TBExpiration.Text) Then
            MsgBox("Please enter positive numeric values only and make sure no fields are empty!")
            Exit Sub
        End If


        Calls_num = CDbl(TBCallsNumberBought.Text)
        Puts_num = CDbl(TBPutsNumberBought.Text)
        Calls_price = CDbl(TBCallsPrice.Text)
        Puts_price = CDbl(TBPutsPrice.Text)
        Calls_strike = CDbl(TBCallsStrike.Text)
        Puts_strike = CDbl(TBPutsStrike.Text)
        Calls_ratio = CDbl(TBCallsRatio.Text)
        Puts_ratio = CDbl(TBPutsRatio.Text)
        Underlying_ActualMarketValue = CDbl(TBActualMarketValue.Text)
        Underlying_ExpectedMarketValue = CDbl(TBExpectedMarketValue.Text)
        Expiration = CDbl(TBExpectedMarketValue.Text)
        Volatility = CDbl(TBVolatility.Text)
        InterestRate = CDbl(TBInterestRate.Text)

        ' With the default inputs: 1000 * 0.58 + 1000 * 0.47 = 1050.
        Invested = Calls_num * Calls_price + Puts_num * Puts_price

        If GetProfit(Puts_strike) < 0 Or GetProfit(Calls_strike) < 0 Then 'Calculate Top / Bottom Break Even, is there is risk at all (otherwise there are no break evens)
            ' Above the call strike only the call pays, so profit is zero where (S - call strike)
            ' * calls / ratio = Invested. Defaults: 1050 / 100 + 12 = 22.5 for the top and 18 -
            ' 1050 / 100 = 7.5 for the bottom.
            TopBreakEven = Invested / (Calls_num / Calls_ratio) + Calls_strike
            BottomBreakEven = Puts_strike - Invested / (Puts_num / Puts_ratio)

            ' With no calls the division above yields infinity in Double arithmetic, so the value
            ' is reset to 0 to mean "none".
            If Calls_num = 0 Then
                TopBreakEven = 0
            End If
            If Puts_num = 0 Or BottomBreakEven < 0 Then
                BottomBreakEven = 0
            End If

            ' When exactly one strike shows a profit, one side's break-even lies where both legs
            ' pay at once. That equation is solved directly: S * (calls/ratio - puts/ratio) =
            ' Invested + calls/ratio * call strike - puts/ratio * put strike.
            If GetProfit(Calls_strike) > 0 And GetProfit(Puts_strike) < 0 Then
                BottomBreakEven = (Invested + Calls_num / Calls_ratio * Calls_strike - Puts_num / Puts_ratio * Puts_strike) / (Calls_num / Calls_ratio - Puts_num / Puts_ratio)
            ElseIf GetProfit(Calls_strike) < 0 And GetProfit(Puts_strike) > 0 Then
                TopBreakEven = (Invested + Calls_num / Calls_ratio * Calls_strike - Puts_num / Puts_ratio * Puts_strike) / (Calls_num / Calls_ratio - Puts_num / Puts_ratio)
            End If

        Else
            TopBreakEven = 0 'No reasonable Top/Bottom Break even possible, when there is no possible loss
            BottomBreakEven = 0
        End If

        ExpectedProfit = GetProfit(Underlying_ExpectedMarketValue)
        CallStrikeProfit = GetProfit(Calls_strike)
        PutStrikeProfit = GetProfit(Puts_strike)
        ' The payoff is piecewise linear with bends only at the two strikes, so the lower of the
        ' two strike profits is the worst case. Defaults: both give 600 - 1050 = -450.
        If PutStrikeProfit <= CallStrikeProfit Then MaxLoss = PutStrikeProfit Else MaxLoss = CallStrikeProfit


        calculated = True

        LBInvested.Text = String.Format("{0:F}", Invested) & " $"
        LBTopBreakEven.Text = String.Format("{0:F}", TopBreakEven) & " $"
        LBBottomBreakEven.Text = String.Format("{0:F}", BottomBreakEven) & " $"
        LBExpectedProfit.Text = String.Format("{0:F}", ExpectedProfit) & " $ ( " & String.Format("{0:F}", ExpectedProfit / Invested * 100) & "% )"
        LBMaxLoss.Text = String.Format("{0:F}", MaxLoss) & " $ ( " & String.Format("{0:F}", MaxLoss / Invested * 100) & "% )"

        ' Fits the larger of the invested sum and the expected profit into a quarter of the height
        ' on each side of the middle baseline. Defaults: 300 / 4 / 1050 ≈ 0.071 pixel per dollar.
        YScale = DisplayHeight / 4 / Math.Max(Math.Abs(Invested), Math.Abs(ExpectedProfit))
        ' Places the largest relevant price at 75% of the width. Defaults: 600 / max(22.5, 24, 12,
        ' 18) = 25 pixels per price unit.
        XScale = 0.75 * DisplayWidth / Math.Max(TopBreakEven, Math.Max(Underlying_ExpectedMarketValue, Math.Max(Calls_strike, Puts_strike)))

        XOffset = 0
        YOffset = 0

        ' Refresh raises OnPaint, which now draws the chart because calculated is True.
        Me.Refresh()

    End Sub

    Private Sub BTBlackScholes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTBlackScholes.Click

        If Not ValidateNumber(TBCallsNumberBought.Text) Or Not ValidateNumber(TBCallsPrice.Text) Or Not ValidateNumber(TBCallsStrike.Text) Or Not ValidateNumber(TBCallsRatio.Text) Or Not ValidateNumber(TBPutsNumberBought.Text) Or Not ValidateNumber(TBPutsPrice.Text) Or Not ValidateNumber(TBPutsStrike.Text) Or Not ValidateNumber(TBPutsRatio.Text) Or Not ValidateNumber(TBActualMarketValue.Text) Or Not ValidateNumber(TBExpectedMarketValue.Text) Or Not ValidateNumber(TBVolatility.Text) Or Not ValidateNumber(TBInterestRate.Text) Or Not ValidateNumber(TBExpiration.Text) Then
            MsgBox("Please enter positive numeric values only and make sure no fields are empty!")
            Exit Sub
        End If

        Calls_num = CDbl(TBCallsNumberBought.Text)
        Puts_num = CDbl(TBPutsNumberBought.Text)
        Calls_price = CDbl(TBCallsPrice.Text)
        Puts_price = CDbl(TBPutsPrice.Text)
        Calls_strike = CDbl(TBCallsStrike.Text)
        Puts_strike = CDbl(TBPutsStrike.Text)
        Calls_ratio = CDbl(TBCallsRatio.Text)
        Puts_ratio = CDbl(TBPutsRatio.Text)
        Underlying_ActualMarketValue = CDbl(TBActualMarketValue.Text)
        Underlying_ExpectedMarketValue = CDbl(TBExpectedMarketValue.Text)
        ' Days are converted to years, and percentages to fractions, for the formula.
        Expiration = CDbl(TBExpiration.Text) / 365
        Volatility = CDbl(TBVolatility.Text) / 100
        InterestRate = CDbl(TBInterestRate.Text) / 100

        'Black - Scholes - Model:
        Dim d1 As Double = (Math.Log(Underlying_ActualMarketValue / Calls_strike) + (InterestRate + Volatility * Volatility / 2) * Expiration) / (Volatility * Math.Sqrt(Expiration))
        Dim d2 As Double = d1 - Volatility * Math.Sqrt(Expiration)
        Dim d3 As Double = (Math.Log(Underlying_ActualMarketValue / Puts_strike) + (InterestRate + Volatility * Volatility / 2) * Expiration) / (Volatility * Math.Sqrt(Expiration))
        Dim d4 As Double = d3 - Volatility * Math.Sqrt(Expiration)
        FairCall = Underlying_ActualMarketValue * NormDistr(d1) - Calls_strike * Math.Exp(-1 * InterestRate * Expiration) * NormDistr(d2)
        ' Dividing by the ratio turns the price per underlying share into a price per contract,
        ' comparable with the entered prices.
        FairCall = FairCall / Calls_ratio
        ' Black-Scholes put value: K * e^(-rT) * N(-d2) - S * N(-d1), with d3 and d4 standing in
        ' for d1 and d2.
        FairPut = Puts_strike * Math.Exp(-1 * InterestRate * Expiration) * NormDistr(-1 * d4) - Underlying_ActualMarketValue * NormDistr(-1 * d3)
        FairPut = FairPut / Puts_ratio


        LBFairCall.Text = "(Black Scholes: " & String.Format("{0:F}", FairCall) & " $)"
        LBFairPut.Text = "(Black Scholes: " & String.Format("{0:F}", FairPut) & " $)"

    End Sub

    Private Sub IMGBackground_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles IMGBackground.MouseClick

        ' Inverts the screen mapping. With XScale 25 and XOffset 0, a click at x = 300 sets the
        ' focus price to 12.
        SimUnderlying = (e.X - XOffset) / XScale
        PaintFocus()

    End Sub

    Private Sub IMGBackground_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles IMGBackground.MouseMove


        LBX.Text = e.X
        LBY.Text = e.Y

        If calculated Then
            ' These locals hide the fields of the same name, so hovering only updates the
            ' simulation labels and leaves the clicked focus point unchanged.
            Dim SimProfit As Double
            Dim SimUnderlying As Double = (e.X - XOffset) / XScale
            SimProfit = CallProfit(SimUnderlying, Calls_strike, Calls_num, Calls_ratio) + PutProfit(SimUnderlying, Puts_strike, Puts_num, Puts_ratio) - Invested
            LBProfitSimulation.Text = String.Format("{0:F}", SimProfit) & " $ (" & String.Format("{0:F}", SimProfit / Invested * 100) & " % Compared to Invested Money)"
            LBUnderlyingSimulation.Text = String.Format("{0:F}", SimUnderlying) & " $ (" & String.Format("{0:F}", (SimUnderlying / Underlying_ActualMarketValue - 1) * 100) & " % Change to Actual Market Value)"
        End If


    End Sub

    Private Sub BTXscalePlus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTXscalePlus.Click
        ' Each zoom click changes the scale by 5%. The curve is redrawn first and the focus marker
        ' after it, because redrawing clears the picture box.
        XScale *= 1.05
        PaintGraphic()
        PaintFocus()
    End Sub

    Private Sub BTXScaleMinus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTXScaleMinus.Click
        XScale /= 1.05
        PaintGraphic()
        PaintFocus()
    End Sub

    Private Sub BTYScalePlus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTYScalePlus.Click
        YScale *= 1.05
        PaintGraphic()
        PaintFocus()
    End Sub

    Private Sub BTYScaleMinus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTYScaleMinus.Click
        YScale /= 1.05
        PaintGraphic()
        PaintFocus()
    End Sub

    Private Sub BTUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTUp.Click
        ' Raising YOffset moves the baseline and curve 10 pixels toward the bottom of the picture
        ' box.
        YOffset += 10
        PaintGraphic()
        PaintFocus()
    End Sub

    Private Sub BTDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTDown.Click
        YOffset -= 10
        PaintGraphic()
        PaintFocus()
    End Sub

    Private Sub BTLeft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTLeft.Click
        ' Panning in this direction is allowed only while XOffset is -10 or lower, so XOffset
        ' never rises above 0 and price 0 never moves right of the left edge.
        If XOffset > -10 Then Exit Sub
        XOffset += 10
        PaintGraphic()
        PaintFocus()
    End Sub

    Private Sub BTRight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTRight.Click
        ' Each click shifts the chart 10 pixels so that higher prices come into view. The loop
        ' bound in PaintGraphic widens to match.
        XOffset -= 10
        PaintGraphic()
        PaintFocus()
    End Sub

    Private Sub BTAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTAbout.Click
        AboutBox1.Show()
    End Sub

    Private Sub BTNews_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNews.Click
        NewsBox.Show()
    End Sub

    ''' <summary>
    ''' Intrinsic value of the calls at expiry. For example, price 15, strike 12 and 1000 contracts
    ''' at ratio 10 give 3 * 100 = 300; at or below the strike the result is 0.
    ''' </summary>
    Private Function CallProfit(ByVal amv As Double, ByVal strike As Double, ByVal number As Double, ByVal ratio As Double) As Double
        If amv > strike Then
            Return (amv - strike) * (number / ratio)
        Else
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Mirror of CallProfit; it pays only below the strike. Price 15 with strike 18 gives 3 * 100 =
    ''' 300.
    ''' </summary>
    Private Function PutProfit(ByVal amv As Double, ByVal strike As Double, ByVal number As Double, ByVal ratio As Double) As Double
        If amv < strike Then
            Return (strike - amv) * (number / ratio)
        Else
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Net profit at expiry for an underlying price amv, using the inputs last loaded into the
    ''' fields by Calculate or Black-Scholes.
    ''' </summary>
    Private Function GetProfit(ByVal amv As Double) As Double
        Return CallProfit(amv, Calls_strike, Calls_num, Calls_ratio) + PutProfit(amv, Puts_strike, Puts_num, Puts_ratio) - Invested
    End Function

    ''' <summary>
    ''' Cumulative standard normal probability. It is clamped to 0.00001 and 0.99999 beyond ±4.2,
    ''' and between those bounds it uses one polynomial for |x| / 2 below 1 and another from 1 up to
    ''' 2.1. dTemp approximates the two-sided value for |x|, and the final step folds it back to one
    ''' side: x = 0 gives (1 - 0) / 2 = 0.5.
    ''' </summary>
    Private Function NormDistr(ByVal Standardwert As Double) As Double
        Dim dReturnValue As Double
        If Standardwert >= 4.2 Then
            dReturnValue = 0.99999
        ElseIf Standardwert <= -4.2 Then
            dReturnValue = 0.00001
        Else
            Dim t As Double
            Dim dTemp As Double
            Dim pa As Double
            Dim pb As Double
            Dim pc As Double
            Dim dX As Double
            If Standardwert = 0 Then
                dTemp = 0
            Else
                dX = Math.Abs(Standardwert) / 2
                If dX >= 3 Then
                    dTemp = 1
                ElseIf dX < 1 Then
                    t = dX * dX
                    pa = ((((0.000124818987 * t - 0.001075204047) * t + 0.005198775019) * t - 0.019198292004) * t + 0.059054035642) * t - 0.151968751364
                    dTemp = (((pa * t + 0.319152932694) * t - 0.5319230073) * t + 0.797884560593) * dX * 2
                Else
                    dX -= 2
                    pa = ((((-0.000045255659 * dX + 0.00015252929) * dX - 0.000019538132) * dX - 0.000676904986) * dX + 0.001390604284) * dX - 0.00079462082
                    pb = (pa * dX - 0.002034254874) * dX + 0.006549791214
                    pc = ((pb * dX - 0.010557625006) * dX + 0.011630447319) * dX - 0.009279453341
                    dTemp = (((pc * dX + 0.005353579108) * dX - 0.002141268741) * dX + 0.000535310849) * dX + 0.999936657524
                End If
            End If
            ' By symmetry, N(x) = (1 + dTemp) / 2 for positive x and (1 - dTemp) / 2 otherwise.
            If Standardwert > 0 Then
                dReturnValue = (dTemp + 1) / 2
            Else
                dReturnValue = (1 - dTemp) / 2
            End If
        End If
        Return dReturnValue
    End Function


    Private Function phi(ByVal x As Double) As Double
        Return Math.Exp(-(x * x / 2)) / Math.Sqrt(2 * Math.PI)
    End Function

    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)

        ' The chart is painted only after a calculation, because before that the scales are 0.
        MyBase.OnPaint(e)
        If calculated Then
            PaintGraphic()
            PaintFocus()
        End If

    End Sub

    Private Function PaintGraphic() As Boolean

        Dim t As Double = 0
        Dim ProfitTemp As Double
        Dim XPosTemp As Double = 0
        Dim YPosTemp As Double = 0
        Dim XLastTemp As Double = 0
        Dim YLastTemp As Double = 0

        ' Clears the earlier drawing from the picture box before the curve is drawn again.
        IMGBackground.Refresh()

        ' Walks the price from 0 upward in steps of 1 until it passes 30 pixels beyond the right
        ' edge. With a negative XOffset the bound grows, so panned views are still filled.
        Do While t * XScale < DisplayWidth + 30 + (-1 * XOffset)

            XPosTemp = t * XScale + XOffset

            ProfitTemp = CallProfit(t, Calls_strike, Calls_num, Calls_ratio) + PutProfit(t, Puts_strike, Puts_num, Puts_ratio) - Invested
            ' Screen y grows downward, so profit is negated; zero profit lands on the middle
            ' baseline.
            YPosTemp = ProfitTemp * YScale * -1 + (DisplayHeight / 2) + YOffset

            ' The first point has no previous point to join, so drawing starts with the second.
            If t > 0 Then g.DrawLine(OrangePen, CSng(XLastTemp), CSng(YLastTemp), CSng(XPosTemp), CSng(YPosTemp))

            XLastTemp = XPosTemp
            YLastTemp = YPosTemp

            t += 1

        Loop

        ' The zero line sits on the same baseline the curve uses for zero profit.
        g.DrawLine(NeutralPen, 0, CSng(DisplayHeight / 2 + YOffset), CSng(DisplayWidth), CSng(DisplayHeight / 2 + YOffset))

        Return True

    End Function

    Private Function PaintFocus() As Boolean

        If calculated Then

            ' Recomputes the profit at the stored focus price, because the scales or inputs may
            ' have changed since the click.
            SimProfit = CallProfit(SimUnderlying, Calls_strike, Calls_num, Calls_ratio) + PutProfit(SimUnderlying, Puts_strike, Puts_num, Puts_ratio) - Invested
            LBFocusProfit.Text = String.Format("{0:F}", SimProfit) & " $ (" & String.Format("{0:F}", SimProfit / Invested * 100) & " % )"
            LBFocusUnderlying.Text = String.Format("{0:F}", SimUnderlying) & " $ (" & String.Format("{0:F}", (SimUnderlying / Underlying_ActualMarketValue - 1) * 100) & " % )"

            ' Redrawing the curve clears the old marker, so only one focus square is visible.
            PaintGraphic()

            ' A 10-pixel square centred on the focus point, using the same price-to-pixel mapping
            ' as the curve.
            g.DrawRectangle(BluePen, New Rectangle((SimUnderlying * XScale + XOffset - 5), (SimProfit * YScale * -1) + YOffset + (DisplayHeight / 2) - 5, 10, 10))

        End If

    End Function

End Class
