<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CalculatorMainWindow
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CalculatorMainWindow))
        Me.GBCalls = New System.Windows.Forms.GroupBox
        Me.LBFairCall = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.TBCallsRatio = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TBCallsPrice = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TBCallsStrike = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TBCallsNumberBought = New System.Windows.Forms.TextBox
        Me.GBPuts = New System.Windows.Forms.GroupBox
        Me.LBFairPut = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.TBPutsRatio = New System.Windows.Forms.TextBox
        Me.TBPutsNumberBought = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.TBPutsStrike = New System.Windows.Forms.TextBox
        Me.TBPutsPrice = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.GBUnderlying = New System.Windows.Forms.GroupBox
        Me.TBVolatility = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.TBExpectedMarketValue = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.TBActualMarketValue = New System.Windows.Forms.TextBox
        Me.BCalculate = New System.Windows.Forms.Button
        Me.GBSimulation = New System.Windows.Forms.GroupBox
        Me.BTNews = New System.Windows.Forms.Button
        Me.BTAbout = New System.Windows.Forms.Button
        Me.BTRight = New System.Windows.Forms.Button
        Me.BTLeft = New System.Windows.Forms.Button
        Me.BTDown = New System.Windows.Forms.Button
        Me.BTUp = New System.Windows.Forms.Button
        Me.BTYScaleMinus = New System.Windows.Forms.Button
        Me.BTYScalePlus = New System.Windows.Forms.Button
        Me.BTXScaleMinus = New System.Windows.Forms.Button
        Me.BTXscalePlus = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.LBFocusProfit = New System.Windows.Forms.Label
        Me.LBFocusUnderlying = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.LBProfitSimulation = New System.Windows.Forms.Label
        Me.IMGBackground = New System.Windows.Forms.PictureBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.LBX = New System.Windows.Forms.Label
        Me.LBUnderlyingSimulation = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.LBY = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.LBInvested = New System.Windows.Forms.Label
        Me.LBTopBreakEven = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.GBResults = New System.Windows.Forms.GroupBox
        Me.LBMaxLoss = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.LBExpectedProfit = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.LBBottomBreakEven = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.GBMisc = New System.Windows.Forms.GroupBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.TBExpiration = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.TBInterestRate = New System.Windows.Forms.TextBox
        Me.BTBlackScholes = New System.Windows.Forms.Button
        Me.GBCalls.SuspendLayout()
        Me.GBPuts.SuspendLayout()
        Me.GBUnderlying.SuspendLayout()
        Me.GBSimulation.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.IMGBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBResults.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBMisc.SuspendLayout()
        Me.SuspendLayout()
        '
        'GBCalls
        '
        Me.GBCalls.Controls.Add(Me.LBFairCall)
        Me.GBCalls.Controls.Add(Me.Label4)
        Me.GBCalls.Controls.Add(Me.TBCallsRatio)
        Me.GBCalls.Controls.Add(Me.Label3)
        Me.GBCalls.Controls.Add(Me.TBCallsPrice)
        Me.GBCalls.Controls.Add(Me.Label2)
        Me.GBCalls.Controls.Add(Me.TBCallsStrike)
        Me.GBCalls.Controls.Add(Me.Label1)
        Me.GBCalls.Controls.Add(Me.TBCallsNumberBought)
        Me.GBCalls.Location = New System.Drawing.Point(3, 66)
        Me.GBCalls.Name = "GBCalls"
        Me.GBCalls.Size = New System.Drawing.Size(164, 206)
        Me.GBCalls.TabIndex = 3
        Me.GBCalls.TabStop = False
        Me.GBCalls.Text = "Calls"
        '
        'LBFairCall
        '
        Me.LBFairCall.AutoSize = True
        Me.LBFairCall.Location = New System.Drawing.Point(35, 100)
        Me.LBFairCall.Name = "LBFairCall"
        Me.LBFairCall.Size = New System.Drawing.Size(102, 13)
        Me.LBFairCall.TabIndex = 10
        Me.LBFairCall.Text = "(Black Scholes : 0$)"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 142)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(32, 13)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Ratio"
        '
        'TBCallsRatio
        '
        Me.TBCallsRatio.Location = New System.Drawing.Point(6, 161)
        Me.TBCallsRatio.Name = "TBCallsRatio"
        Me.TBCallsRatio.Size = New System.Drawing.Size(151, 20)
        Me.TBCallsRatio.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 100)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(31, 13)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Price"
        '
        'TBCallsPrice
        '
        Me.TBCallsPrice.Location = New System.Drawing.Point(6, 119)
        Me.TBCallsPrice.Name = "TBCallsPrice"
        Me.TBCallsPrice.Size = New System.Drawing.Size(151, 20)
        Me.TBCallsPrice.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 58)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(34, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Strike"
        '
        'TBCallsStrike
        '
        Me.TBCallsStrike.Location = New System.Drawing.Point(6, 77)
        Me.TBCallsStrike.Name = "TBCallsStrike"
        Me.TBCallsStrike.Size = New System.Drawing.Size(151, 20)
        Me.TBCallsStrike.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Number bought"
        '
        'TBCallsNumberBought
        '
        Me.TBCallsNumberBought.Location = New System.Drawing.Point(6, 35)
        Me.TBCallsNumberBought.Name = "TBCallsNumberBought"
        Me.TBCallsNumberBought.Size = New System.Drawing.Size(151, 20)
        Me.TBCallsNumberBought.TabIndex = 0
        '
        'GBPuts
        '
        Me.GBPuts.Controls.Add(Me.LBFairPut)
        Me.GBPuts.Controls.Add(Me.Label5)
        Me.GBPuts.Controls.Add(Me.Label8)
        Me.GBPuts.Controls.Add(Me.TBPutsRatio)
        Me.GBPuts.Controls.Add(Me.TBPutsNumberBought)
        Me.GBPuts.Controls.Add(Me.Label6)
        Me.GBPuts.Controls.Add(Me.TBPutsStrike)
        Me.GBPuts.Controls.Add(Me.TBPutsPrice)
        Me.GBPuts.Controls.Add(Me.Label7)
        Me.GBPuts.Location = New System.Drawing.Point(173, 66)
        Me.GBPuts.Name = "GBPuts"
        Me.GBPuts.Size = New System.Drawing.Size(164, 206)
        Me.GBPuts.TabIndex = 4
        Me.GBPuts.TabStop = False
        Me.GBPuts.Text = "Puts"
        '
        'LBFairPut
        '
        Me.LBFairPut.AutoSize = True
        Me.LBFairPut.Location = New System.Drawing.Point(43, 100)
        Me.LBFairPut.Name = "LBFairPut"
        Me.LBFairPut.Size = New System.Drawing.Size(102, 13)
        Me.LBFairPut.TabIndex = 11
        Me.LBFairPut.Text = "(Black Scholes : 0$)"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 142)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(32, 13)
        Me.Label5.TabIndex = 16
        Me.Label5.Text = "Ratio"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(80, 13)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "Number bought"
        '
        'TBPutsRatio
        '
        Me.TBPutsRatio.Location = New System.Drawing.Point(6, 161)
        Me.TBPutsRatio.Name = "TBPutsRatio"
        Me.TBPutsRatio.Size = New System.Drawing.Size(151, 20)
        Me.TBPutsRatio.TabIndex = 3
        '
        'TBPutsNumberBought
        '
        Me.TBPutsNumberBought.Location = New System.Drawing.Point(6, 35)
        Me.TBPutsNumberBought.Name = "TBPutsNumberBought"
        Me.TBPutsNumberBought.Size = New System.Drawing.Size(151, 20)
        Me.TBPutsNumberBought.TabIndex = 0
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 100)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(31, 13)
        Me.Label6.TabIndex = 17
        Me.Label6.Text = "Price"
        '
        'TBPutsStrike
        '
        Me.TBPutsStrike.Location = New System.Drawing.Point(6, 77)
        Me.TBPutsStrike.Name = "TBPutsStrike"
        Me.TBPutsStrike.Size = New System.Drawing.Size(151, 20)
        Me.TBPutsStrike.TabIndex = 1
        '
        'TBPutsPrice
        '
        Me.TBPutsPrice.Location = New System.Drawing.Point(6, 119)
        Me.TBPutsPrice.Name = "TBPutsPrice"
        Me.TBPutsPrice.Size = New System.Drawing.Size(151, 20)
        Me.TBPutsPrice.TabIndex = 2
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 58)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(34, 13)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Strike"
        '
        'GBUnderlying
        '
        Me.GBUnderlying.Controls.Add(Me.TBVolatility)
        Me.GBUnderlying.Controls.Add(Me.Label18)
        Me.GBUnderlying.Controls.Add(Me.Label11)
        Me.GBUnderlying.Controls.Add(Me.Label10)
        Me.GBUnderlying.Controls.Add(Me.TBExpectedMarketValue)
        Me.GBUnderlying.Controls.Add(Me.Label9)
        Me.GBUnderlying.Controls.Add(Me.TBActualMarketValue)
        Me.GBUnderlying.Location = New System.Drawing.Point(343, 66)
        Me.GBUnderlying.Name = "GBUnderlying"
        Me.GBUnderlying.Size = New System.Drawing.Size(129, 206)
        Me.GBUnderlying.TabIndex = 5
        Me.GBUnderlying.TabStop = False
        Me.GBUnderlying.Text = "Underlying"
        '
        'TBVolatility
        '
        Me.TBVolatility.Location = New System.Drawing.Point(6, 135)
        Me.TBVolatility.Name = "TBVolatility"
        Me.TBVolatility.Size = New System.Drawing.Size(118, 20)
        Me.TBVolatility.TabIndex = 24
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(6, 119)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(62, 13)
        Me.Label18.TabIndex = 23
        Me.Label18.Text = "Volatility (%)"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(9, 75)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(79, 13)
        Me.Label11.TabIndex = 22
        Me.Label11.Text = "upon expiration"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 58)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(118, 13)
        Me.Label10.TabIndex = 21
        Me.Label10.Text = "Expected Market Value"
        '
        'TBExpectedMarketValue
        '
        Me.TBExpectedMarketValue.Location = New System.Drawing.Point(6, 91)
        Me.TBExpectedMarketValue.Name = "TBExpectedMarketValue"
        Me.TBExpectedMarketValue.Size = New System.Drawing.Size(118, 20)
        Me.TBExpectedMarketValue.TabIndex = 1
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(103, 13)
        Me.Label9.TabIndex = 19
        Me.Label9.Text = "Actual Market Value"
        '
        'TBActualMarketValue
        '
        Me.TBActualMarketValue.Location = New System.Drawing.Point(6, 35)
        Me.TBActualMarketValue.Name = "TBActualMarketValue"
        Me.TBActualMarketValue.Size = New System.Drawing.Size(118, 20)
        Me.TBActualMarketValue.TabIndex = 0
        '
        'BCalculate
        '
        Me.BCalculate.Location = New System.Drawing.Point(629, 213)
        Me.BCalculate.Name = "BCalculate"
        Me.BCalculate.Size = New System.Drawing.Size(253, 59)
        Me.BCalculate.TabIndex = 0
        Me.BCalculate.Text = "Calculate / Simulate - Profit and Risk"
        Me.BCalculate.UseVisualStyleBackColor = True
        '
        'GBSimulation
        '
        Me.GBSimulation.Controls.Add(Me.BTNews)
        Me.GBSimulation.Controls.Add(Me.BTAbout)
        Me.GBSimulation.Controls.Add(Me.BTRight)
        Me.GBSimulation.Controls.Add(Me.BTLeft)
        Me.GBSimulation.Controls.Add(Me.BTDown)
        Me.GBSimulation.Controls.Add(Me.BTUp)
        Me.GBSimulation.Controls.Add(Me.BTYScaleMinus)
        Me.GBSimulation.Controls.Add(Me.BTYScalePlus)
        Me.GBSimulation.Controls.Add(Me.BTXScaleMinus)
        Me.GBSimulation.Controls.Add(Me.BTXscalePlus)
        Me.GBSimulation.Controls.Add(Me.GroupBox1)
        Me.GBSimulation.Controls.Add(Me.LBProfitSimulation)
        Me.GBSimulation.Controls.Add(Me.IMGBackground)
        Me.GBSimulation.Controls.Add(Me.Label22)
        Me.GBSimulation.Controls.Add(Me.LBX)
        Me.GBSimulation.Controls.Add(Me.LBUnderlyingSimulation)
        Me.GBSimulation.Controls.Add(Me.Label13)
        Me.GBSimulation.Controls.Add(Me.Label20)
        Me.GBSimulation.Controls.Add(Me.Label19)
        Me.GBSimulation.Controls.Add(Me.LBY)
        Me.GBSimulation.Location = New System.Drawing.Point(3, 282)
        Me.GBSimulation.Name = "GBSimulation"
        Me.GBSimulation.Size = New System.Drawing.Size(879, 410)
        Me.GBSimulation.TabIndex = 7
        Me.GBSimulation.TabStop = False
        Me.GBSimulation.Text = "Simulation"
        '
        'BTNews
        '
        Me.BTNews.Location = New System.Drawing.Point(816, 370)
        Me.BTNews.Name = "BTNews"
        Me.BTNews.Size = New System.Drawing.Size(57, 30)
        Me.BTNews.TabIndex = 31
        Me.BTNews.Text = "News"
        Me.BTNews.UseVisualStyleBackColor = True
        '
        'BTAbout
        '
        Me.BTAbout.Location = New System.Drawing.Point(816, 339)
        Me.BTAbout.Name = "BTAbout"
        Me.BTAbout.Size = New System.Drawing.Size(57, 30)
        Me.BTAbout.TabIndex = 30
        Me.BTAbout.Text = "About"
        Me.BTAbout.UseVisualStyleBackColor = True
        '
        'BTRight
        '
        Me.BTRight.Location = New System.Drawing.Point(855, 268)
        Me.BTRight.Name = "BTRight"
        Me.BTRight.Size = New System.Drawing.Size(22, 22)
        Me.BTRight.TabIndex = 29
        Me.BTRight.Text = "R"
        Me.BTRight.UseVisualStyleBackColor = True
        '
        'BTLeft
        '
        Me.BTLeft.Location = New System.Drawing.Point(815, 268)
        Me.BTLeft.Name = "BTLeft"
        Me.BTLeft.Size = New System.Drawing.Size(22, 22)
        Me.BTLeft.TabIndex = 28
        Me.BTLeft.Text = "L"
        Me.BTLeft.UseVisualStyleBackColor = True
        '
        'BTDown
        '
        Me.BTDown.Location = New System.Drawing.Point(835, 288)
        Me.BTDown.Name = "BTDown"
        Me.BTDown.Size = New System.Drawing.Size(22, 22)
        Me.BTDown.TabIndex = 27
        Me.BTDown.Text = "D"
        Me.BTDown.UseVisualStyleBackColor = True
        '
        'BTUp
        '
        Me.BTUp.Location = New System.Drawing.Point(835, 248)
        Me.BTUp.Name = "BTUp"
        Me.BTUp.Size = New System.Drawing.Size(22, 22)
        Me.BTUp.TabIndex = 26
        Me.BTUp.Text = "U"
        Me.BTUp.UseVisualStyleBackColor = True
        '
        'BTYScaleMinus
        '
        Me.BTYScaleMinus.Location = New System.Drawing.Point(814, 172)
        Me.BTYScaleMinus.Name = "BTYScaleMinus"
        Me.BTYScaleMinus.Size = New System.Drawing.Size(56, 45)
        Me.BTYScaleMinus.TabIndex = 25
        Me.BTYScaleMinus.Text = "YScale  -"
        Me.BTYScaleMinus.UseVisualStyleBackColor = True
        '
        'BTYScalePlus
        '
        Me.BTYScalePlus.Location = New System.Drawing.Point(814, 121)
        Me.BTYScalePlus.Name = "BTYScalePlus"
        Me.BTYScalePlus.Size = New System.Drawing.Size(56, 45)
        Me.BTYScalePlus.TabIndex = 24
        Me.BTYScalePlus.Text = "YScale +"
        Me.BTYScalePlus.UseVisualStyleBackColor = True
        '
        'BTXScaleMinus
        '
        Me.BTXScaleMinus.Location = New System.Drawing.Point(814, 70)
        Me.BTXScaleMinus.Name = "BTXScaleMinus"
        Me.BTXScaleMinus.Size = New System.Drawing.Size(56, 45)
        Me.BTXScaleMinus.TabIndex = 23
        Me.BTXScaleMinus.Text = "XScale  -"
        Me.BTXScaleMinus.UseVisualStyleBackColor = True
        '
        'BTXscalePlus
        '
        Me.BTXscalePlus.Location = New System.Drawing.Point(814, 19)
        Me.BTXscalePlus.Name = "BTXscalePlus"
        Me.BTXscalePlus.Size = New System.Drawing.Size(56, 45)
        Me.BTXscalePlus.TabIndex = 22
        Me.BTXscalePlus.Text = "XScale +"
        Me.BTXscalePlus.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LBFocusProfit)
        Me.GroupBox1.Controls.Add(Me.LBFocusUnderlying)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Location = New System.Drawing.Point(429, 331)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(380, 73)
        Me.GroupBox1.TabIndex = 21
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Focus (Click on the graph to focus)"
        '
        'LBFocusProfit
        '
        Me.LBFocusProfit.AutoSize = True
        Me.LBFocusProfit.Location = New System.Drawing.Point(72, 48)
        Me.LBFocusProfit.Name = "LBFocusProfit"
        Me.LBFocusProfit.Size = New System.Drawing.Size(22, 13)
        Me.LBFocusProfit.TabIndex = 23
        Me.LBFocusProfit.Text = "0 $"
        '
        'LBFocusUnderlying
        '
        Me.LBFocusUnderlying.AutoSize = True
        Me.LBFocusUnderlying.Location = New System.Drawing.Point(72, 26)
        Me.LBFocusUnderlying.Name = "LBFocusUnderlying"
        Me.LBFocusUnderlying.Size = New System.Drawing.Size(22, 13)
        Me.LBFocusUnderlying.TabIndex = 23
        Me.LBFocusUnderlying.Text = "0 $"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(6, 48)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(34, 13)
        Me.Label24.TabIndex = 22
        Me.Label24.Text = "Profit:"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(6, 26)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(60, 13)
        Me.Label21.TabIndex = 22
        Me.Label21.Text = "Underlying:"
        '
        'LBProfitSimulation
        '
        Me.LBProfitSimulation.AutoSize = True
        Me.LBProfitSimulation.Location = New System.Drawing.Point(163, 357)
        Me.LBProfitSimulation.Name = "LBProfitSimulation"
        Me.LBProfitSimulation.Size = New System.Drawing.Size(22, 13)
        Me.LBProfitSimulation.TabIndex = 20
        Me.LBProfitSimulation.Text = "0 $"
        '
        'IMGBackground
        '
        Me.IMGBackground.Image = CType(resources.GetObject("IMGBackground.Image"), System.Drawing.Image)
        Me.IMGBackground.InitialImage = CType(resources.GetObject("IMGBackground.InitialImage"), System.Drawing.Image)
        Me.IMGBackground.Location = New System.Drawing.Point(9, 19)
        Me.IMGBackground.Name = "IMGBackground"
        Me.IMGBackground.Size = New System.Drawing.Size(800, 300)
        Me.IMGBackground.TabIndex = 0
        Me.IMGBackground.TabStop = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(97, 357)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(34, 13)
        Me.Label22.TabIndex = 19
        Me.Label22.Text = "Profit:"
        '
        'LBX
        '
        Me.LBX.AutoSize = True
        Me.LBX.Location = New System.Drawing.Point(29, 339)
        Me.LBX.Name = "LBX"
        Me.LBX.Size = New System.Drawing.Size(13, 13)
        Me.LBX.TabIndex = 14
        Me.LBX.Text = "0"
        '
        'LBUnderlyingSimulation
        '
        Me.LBUnderlyingSimulation.AutoSize = True
        Me.LBUnderlyingSimulation.Location = New System.Drawing.Point(163, 339)
        Me.LBUnderlyingSimulation.Name = "LBUnderlyingSimulation"
        Me.LBUnderlyingSimulation.Size = New System.Drawing.Size(22, 13)
        Me.LBUnderlyingSimulation.TabIndex = 18
        Me.LBUnderlyingSimulation.Text = "0 $"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(6, 339)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(17, 13)
        Me.Label13.TabIndex = 13
        Me.Label13.Text = "X:"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(97, 339)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(60, 13)
        Me.Label20.TabIndex = 17
        Me.Label20.Text = "Underlying:"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(6, 357)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(17, 13)
        Me.Label19.TabIndex = 15
        Me.Label19.Text = "Y:"
        '
        'LBY
        '
        Me.LBY.AutoSize = True
        Me.LBY.Location = New System.Drawing.Point(29, 357)
        Me.LBY.Name = "LBY"
        Me.LBY.Size = New System.Drawing.Size(13, 13)
        Me.LBY.TabIndex = 16
        Me.LBY.Text = "0"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(6, 36)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(51, 13)
        Me.Label12.TabIndex = 8
        Me.Label12.Text = "Invested:"
        '
        'LBInvested
        '
        Me.LBInvested.AutoSize = True
        Me.LBInvested.Location = New System.Drawing.Point(141, 36)
        Me.LBInvested.Name = "LBInvested"
        Me.LBInvested.Size = New System.Drawing.Size(22, 13)
        Me.LBInvested.TabIndex = 9
        Me.LBInvested.Text = "0 $"
        '
        'LBTopBreakEven
        '
        Me.LBTopBreakEven.AutoSize = True
        Me.LBTopBreakEven.Location = New System.Drawing.Point(141, 58)
        Me.LBTopBreakEven.Name = "LBTopBreakEven"
        Me.LBTopBreakEven.Size = New System.Drawing.Size(22, 13)
        Me.LBTopBreakEven.TabIndex = 11
        Me.LBTopBreakEven.Text = "0 $"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(6, 58)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(88, 13)
        Me.Label14.TabIndex = 10
        Me.Label14.Text = "Top Break Even:"
        '
        'GBResults
        '
        Me.GBResults.Controls.Add(Me.LBMaxLoss)
        Me.GBResults.Controls.Add(Me.Label17)
        Me.GBResults.Controls.Add(Me.LBExpectedProfit)
        Me.GBResults.Controls.Add(Me.Label16)
        Me.GBResults.Controls.Add(Me.LBBottomBreakEven)
        Me.GBResults.Controls.Add(Me.Label15)
        Me.GBResults.Controls.Add(Me.LBTopBreakEven)
        Me.GBResults.Controls.Add(Me.Label14)
        Me.GBResults.Controls.Add(Me.LBInvested)
        Me.GBResults.Controls.Add(Me.Label12)
        Me.GBResults.Location = New System.Drawing.Point(629, 66)
        Me.GBResults.Name = "GBResults"
        Me.GBResults.Size = New System.Drawing.Size(253, 139)
        Me.GBResults.TabIndex = 12
        Me.GBResults.TabStop = False
        Me.GBResults.Text = "Results"
        '
        'LBMaxLoss
        '
        Me.LBMaxLoss.AutoSize = True
        Me.LBMaxLoss.Location = New System.Drawing.Point(141, 120)
        Me.LBMaxLoss.Name = "LBMaxLoss"
        Me.LBMaxLoss.Size = New System.Drawing.Size(22, 13)
        Me.LBMaxLoss.TabIndex = 17
        Me.LBMaxLoss.Text = "0 $"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(6, 120)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(110, 13)
        Me.Label17.TabIndex = 16
        Me.Label17.Text = "Max Loss / Min Profit:"
        '
        'LBExpectedProfit
        '
        Me.LBExpectedProfit.AutoSize = True
        Me.LBExpectedProfit.Location = New System.Drawing.Point(141, 100)
        Me.LBExpectedProfit.Name = "LBExpectedProfit"
        Me.LBExpectedProfit.Size = New System.Drawing.Size(22, 13)
        Me.LBExpectedProfit.TabIndex = 15
        Me.LBExpectedProfit.Text = "0 $"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(6, 100)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(82, 13)
        Me.Label16.TabIndex = 14
        Me.Label16.Text = "Expected Profit:"
        '
        'LBBottomBreakEven
        '
        Me.LBBottomBreakEven.AutoSize = True
        Me.LBBottomBreakEven.Location = New System.Drawing.Point(141, 80)
        Me.LBBottomBreakEven.Name = "LBBottomBreakEven"
        Me.LBBottomBreakEven.Size = New System.Drawing.Size(22, 13)
        Me.LBBottomBreakEven.TabIndex = 13
        Me.LBBottomBreakEven.Text = "0 $"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(6, 80)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(102, 13)
        Me.Label15.TabIndex = 12
        Me.Label15.Text = "Bottom Break Even:"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.InitialImage = CType(resources.GetObject("PictureBox1.InitialImage"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(3, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(894, 60)
        Me.PictureBox1.TabIndex = 13
        Me.PictureBox1.TabStop = False
        '
        'GBMisc
        '
        Me.GBMisc.Controls.Add(Me.Label26)
        Me.GBMisc.Controls.Add(Me.TBExpiration)
        Me.GBMisc.Controls.Add(Me.Label27)
        Me.GBMisc.Controls.Add(Me.TBInterestRate)
        Me.GBMisc.Location = New System.Drawing.Point(478, 66)
        Me.GBMisc.Name = "GBMisc"
        Me.GBMisc.Size = New System.Drawing.Size(145, 139)
        Me.GBMisc.TabIndex = 25
        Me.GBMisc.TabStop = False
        Me.GBMisc.Text = "Misc."
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(6, 58)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(125, 13)
        Me.Label26.TabIndex = 21
        Me.Label26.Text = "Expiration Options (Days)"
        '
        'TBExpiration
        '
        Me.TBExpiration.Location = New System.Drawing.Point(6, 80)
        Me.TBExpiration.Name = "TBExpiration"
        Me.TBExpiration.Size = New System.Drawing.Size(118, 20)
        Me.TBExpiration.TabIndex = 1
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(6, 16)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(133, 13)
        Me.Label27.TabIndex = 19
        Me.Label27.Text = "Risk Free Interest Rate (%)"
        '
        'TBInterestRate
        '
        Me.TBInterestRate.Location = New System.Drawing.Point(6, 35)
        Me.TBInterestRate.Name = "TBInterestRate"
        Me.TBInterestRate.Size = New System.Drawing.Size(118, 20)
        Me.TBInterestRate.TabIndex = 0
        '
        'BTBlackScholes
        '
        Me.BTBlackScholes.Location = New System.Drawing.Point(478, 213)
        Me.BTBlackScholes.Name = "BTBlackScholes"
        Me.BTBlackScholes.Size = New System.Drawing.Size(145, 59)
        Me.BTBlackScholes.TabIndex = 26
        Me.BTBlackScholes.Text = "Get Fair Call/Put Prices from Black-Scholes Model"
        Me.BTBlackScholes.UseVisualStyleBackColor = True
        '
        'CalculatorMainWindow
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(885, 694)
        Me.Controls.Add(Me.BTBlackScholes)
        Me.Controls.Add(Me.GBMisc)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.GBResults)
        Me.Controls.Add(Me.GBSimulation)
        Me.Controls.Add(Me.BCalculate)
        Me.Controls.Add(Me.GBUnderlying)
        Me.Controls.Add(Me.GBPuts)
        Me.Controls.Add(Me.GBCalls)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "CalculatorMainWindow"
        Me.Text = "sample-vendor.example Straddle/Strangle Calculator"
        Me.GBCalls.ResumeLayout(False)
        Me.GBCalls.PerformLayout()
        Me.GBPuts.ResumeLayout(False)
        Me.GBPuts.PerformLayout()
        Me.GBUnderlying.ResumeLayout(False)
        Me.GBUnderlying.PerformLayout()
        Me.GBSimulation.ResumeLayout(False)
        Me.GBSimulation.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.IMGBackground, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBResults.ResumeLayout(False)
        Me.GBResults.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBMisc.ResumeLayout(False)
        Me.GBMisc.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GBCalls As System.Windows.Forms.GroupBox
    Friend WithEvents GBPuts As System.Windows.Forms.GroupBox
    Friend WithEvents GBUnderlying As System.Windows.Forms.GroupBox
    Friend WithEvents BCalculate As System.Windows.Forms.Button
    Friend WithEvents GBSimulation As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TBCallsPrice As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TBCallsStrike As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TBCallsNumberBought As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TBCallsRatio As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TBPutsRatio As System.Windows.Forms.TextBox
    Friend WithEvents TBPutsNumberBought As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TBPutsStrike As System.Windows.Forms.TextBox
    Friend WithEvents TBPutsPrice As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TBActualMarketValue As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TBExpectedMarketValue As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents LBInvested As System.Windows.Forms.Label
    Friend WithEvents IMGBackground As System.Windows.Forms.PictureBox
    Friend WithEvents LBTopBreakEven As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents GBResults As System.Windows.Forms.GroupBox
    Friend WithEvents LBBottomBreakEven As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents LBExpectedProfit As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents LBMaxLoss As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents LBX As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents LBY As System.Windows.Forms.Label
    Friend WithEvents LBUnderlyingSimulation As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents LBProfitSimulation As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LBFocusProfit As System.Windows.Forms.Label
    Friend WithEvents LBFocusUnderlying As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents BTYScaleMinus As System.Windows.Forms.Button
    Friend WithEvents BTYScalePlus As System.Windows.Forms.Button
    Friend WithEvents BTXScaleMinus As System.Windows.Forms.Button
    Friend WithEvents BTXscalePlus As System.Windows.Forms.Button
    Friend WithEvents BTRight As System.Windows.Forms.Button
    Friend WithEvents BTLeft As System.Windows.Forms.Button
    Friend WithEvents BTDown As System.Windows.Forms.Button
    Friend WithEvents BTUp As System.Windows.Forms.Button
    Friend WithEvents BTNews As System.Windows.Forms.Button
    Friend WithEvents BTAbout As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TBVolatility As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents GBMisc As System.Windows.Forms.GroupBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents TBExpiration As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents TBInterestRate As System.Windows.Forms.TextBox
    Friend WithEvents LBFairCall As System.Windows.Forms.Label
    Friend WithEvents BTBlackScholes As System.Windows.Forms.Button
    Friend WithEvents LBFairPut As System.Windows.Forms.Label

End Class
