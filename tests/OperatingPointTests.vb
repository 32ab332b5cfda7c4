''' <summary>001 fan and motor, 002 data sheet and its start with a folder argument, 004 fan curve.</summary>
Public Class OperatingPointTests
    ''' <summary>
    ''' The tests compare with StartsWith, since the shown message may continue past this text.
    ''' </summary>
    Private Shared ReadOnly Prerequisite As String = "A prerequisite is not set!"

    Private Shared Sub SetPoint(form As Form, flow As String, Optional pressure As String = "200")
        ' The five forms name their input boxes differently, so each candidate name is filled only
        ' where it exists. Density and voltage are blanked, and temperature 20 with altitude 0
        ' matches the Density(20, 0) the expected values use.
        For Each box In {"TextBoxAirDensity", "TextBox_Air_Density", "TextBoxSupplyVoltage"}
            If form.Controls.Find(box, True).Length > 0 Then SetText(form, box, "")
        Next
        SetText(form, "TextBoxAirTemperature", "20")
        SetText(form, "TextBoxAltitude", "0")
        For Each box In {"TextBoxAirVolume", "TextBoxVolume"}
            If form.Controls.Find(box, True).Length > 0 Then SetText(form, box, flow)
        Next
        For Each box In {"TextBoxPressureDifference", "TextBoxPressureDifferenceStatic", "TextBoxPressure"}
            If form.Controls.Find(box, True).Length > 0 Then SetText(form, box, pressure)
        Next
    End Sub

    <Fact>
    Public Sub CalculationFanmotor_ShowsTheModelsValuesForTheChosenFanAndAirVolume()
        Dim rho = Density(20, 0)
        Using form = OpenWithProducts(GetType(VB.net__Get__Calculation__FanMotor__PC.Form1))
            ' Fan 0 is checked at two flows and fan 1 at one, so both the flow and the fan choice
            ' must reach the result.
            For Each point In {New With {.Index = 0, .Flow = 500.0}, New With {.Index = 0, .Flow = 900.0}, New With {.Index = 1, .Flow = 900.0}}
                Ctl(Of ComboBox)(form, "ComboBoxIdNo").SelectedIndex = point.Index
                ' The fan is looked up from the combo text, so the expected values follow whatever
                ' fan the combo shows after the index change.
                Dim fan = FanModel.Fan(Text(form, "ComboBoxIdNo"))
                SetPoint(form, point.Flow.ToString())
                Click(form, "buttonGetCalculationFanmotor")

                ' 200 is the default pressure SetPoint wrote.
                Dim r = SpeedRatio(fan, rho, point.Flow, 200)
                Assert.Equal("0", Text(form, "textBoxErrCodeFanmotor"))
                Assert.Equal(Formatted(r * Number(fan, "nmax")), Text(form, "textBox2"))
                ' textBox9 is in kW with three decimals, so the model's watts are divided by 1000.
                Assert.Equal(Formatted(InputPower(fan, rho, point.Flow, r) / 1000, "0.000"), Text(form, "textBox9"))
                Assert.Equal("200.00", Text(form, "textBox7"))
                Assert.Contains("Output: Drehzahl [1/min]:" & vbTab & Formatted(r * Number(fan, "nmax")), Text(form, "richTextBoxOutputData"))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub CalculationFanmotor_RefusesTextAsNumberAboveTheCurveGivesCode4AndWithoutPrerequisiteClearsTheOutput()
        Using form = OpenWithProducts(GetType(VB.net__Get__Calculation__FanMotor__PC.Form1))
            SetPoint(form, "abc")
            ' A refused input leaves the error code box empty rather than writing a code.
            Assert.Equal("Only numerary input accepted!", ClickForMessage(form, "buttonGetCalculationFanmotor"))
            Assert.Equal("", Text(form, "textBoxErrCodeFanmotor"))

            SetPoint(form, "1600")
            ' Flow 1600 makes the program report code 4. The code also appears as "4.00" in
            ' textBox0, and the speed is 0.00.
            Click(form, "buttonGetCalculationFanmotor")
            Assert.Equal("4", Text(form, "textBoxErrCodeFanmotor"))
            Assert.Equal("4.00", Text(form, "textBox0"))
            Assert.Equal("0.00", Text(form, "textBox2"))

            ' Reconnecting to the missing folder makes the next calculation show the prerequisite
            ' message and empty every output box, including the rich text output.
            Connect(form, MissingFolder)
            Assert.StartsWith(Prerequisite, ClickForMessage(form, "buttonGetCalculationFanmotor"))
            Assert.Equal("", Text(form, "textBoxErrCodeFanmotor"))
            Assert.Equal("", Text(form, "textBox0"))
            Assert.Equal("", Text(form, "textBox24"))
            Assert.Equal("", Text(form, "richTextBoxOutputData"))
        End Using
    End Sub

    <Fact>
    Public Sub ShowOutputData_TogglesTheOutputTextAndTheButtonText()
        ' Opened without products: the toggle needs no data.
        Using form = Open(GetType(VB.net__Get__Calculation__FanMotor__PC.Form1))
            Dim output = Ctl(Of RichTextBox)(form, "richTextBoxOutputData")
            Click(form, "buttonShowOutputData")
            Assert.True(output.Visible)
            Assert.Equal("Hide Output Data", Text(form, "buttonShowOutputData"))
            Click(form, "buttonShowOutputData")
            Assert.False(output.Visible)
            Assert.Equal("Show Output Data", Text(form, "buttonShowOutputData"))
        End Using
    End Sub

    <Fact>
    Public Sub GetCCSIData_ShowsTheRequestAndTheDataSheetOfTheChosenFan()
        Dim rho = Density(20, 0)
        Using form = OpenWithProducts(GetType(VB.net__Get__CSSI__Data.Form1))
            Ctl(Of ComboBox)(form, "ComboBoxIdNo").SelectedIndex = 2
            Dim fan = FanModel.Fan(Text(form, "ComboBoxIdNo"))
            ' 3600 m³/h is 1 m³/s, hence "1.00000" in both the request string and Label41.
            SetPoint(form, "3600")
            Click(form, "ButtonGetCCSIDATA")

            Dim r = SpeedRatio(fan, rho, 3600, 200)
            ' The request string carries the fan id, the temperature 20, the pressure 200 and the
            ' flow in m³/s with five decimals.
            Assert.Equal("fanDescription= " & fan.@id & ";0;0;;0;20;200;1.00000;;", Text(form, "TextBoxInputData"))
            Assert.Equal("1.00000 m³/s", Text(form, "Label41"))
            Assert.Equal("0", Text(form, "TextBoxErrCodeCCSIData"))
            Assert.Equal(Formatted(r * Number(fan, "nmax")), Text(form, "TextBox3"))
            Assert.Equal(Formatted(InputPower(fan, rho, 3600, r)), Text(form, "TextBox4"))
            Assert.Equal("200.00", Text(form, "TextBox1"))
            Assert.Equal(fan.@phases, Text(form, "TextBox40"))
            Assert.Equal(fan.@tmin, Text(form, "TextBox61"))
            Dim lines = Items(form, "ListBox1")
            Assert.Equal(59, lines.Length)
            Assert.Equal(Formatted(r * Number(fan, "nmax")) & vbTab & vbTab & "      (n [1/min])", lines(0))
            Assert.StartsWith("3600.00" & vbTab, lines(28))
            Assert.StartsWith(fan.@voltageRange & vbTab, lines(36))
        End Using
    End Sub

    <Fact>
    Public Sub GetCCSIData_WithoutAirVolumeOrProducts_SaysSoAndClearsTheBoxes()
        Using form = OpenWithProducts(GetType(VB.net__Get__CSSI__Data.Form1))
            ' The first click with products loaded fills the boxes, so the clearing checked at the
            ' end is visible.
            Click(form, "ButtonGetCCSIDATA")
            SetText(form, "TextBoxAirVolume", "")
            Assert.Equal("Only numerary input accepted!", ClickForMessage(form, "ButtonGetCCSIDATA"))

            Connect(form, MissingFolder)
            ' This products request fails on the missing folder and leaves no products. The next
            ' data click therefore reports missing products instead of the prerequisite message.
            Assert.Equal("No database is selected", ClickForMessage(form, "ButtonGetProductsPC"))

            Assert.Equal("No products are loaded", ClickForMessage(form, "ButtonGetCCSIDATA"))
            Assert.Equal("", Text(form, "TextBox3"))
            Assert.Equal("", Text(form, "TextBox11"))
            Assert.Equal("", Text(form, "TextBoxErrCodeCCSIData"))
            Assert.Empty(Items(form, "ListBox1"))
        End Using
    End Sub

    ''' <summary>
    ''' In a test process the start argument is the runner's own command line, which names no data
    ''' folder: Timer1 must still put it into the path box and set it, and Timer2 ask for the products.
    ''' </summary>
    <Fact>
    Public Sub StartArgument_IsSetAsDataFolderAndTheProductsAreAskedForWithoutAClick()
        ' startTimers True lets the start-up timers run. WaitForMessage with an empty action pumps
        ' messages for up to 5 s until Timer2's message box appears.
        Using form = Open(GetType(VB.net__Get__CSSI__Data.Form1), startTimers:=True)
            Dim message = WaitForMessage(Sub()
                                         End Sub, 5000)
            Assert.Equal(Microsoft.VisualBasic.Interaction.Command(), Text(form, "TextBox_Pfad"))
            Assert.Equal("The path does not exist", Text(form, "TextBox_Status"))
            Assert.Equal("No database is selected", message)
        End Using
    End Sub

    <Fact>
    Public Sub GetFanCurve_ShowsTheResultAndWritesTheTickedQuantitiesToTheChart()
        ' The chart folder lies under the temp path. The csv is deleted before the click, so the
        ' rows read afterwards come from this run.
        Dim chart = Path.Combine(Path.GetTempPath(), "fan-curve-test")
        Directory.CreateDirectory(chart)
        Dim rho = Density(20, 0)
        Using form = OpenWithProducts(GetType(VB.net__Get__Fan__Curve.Form1))
            Dim fan = FanModel.Fan(Text(form, "ComboBoxIdNo"))
            Dim csv = Path.Combine(chart, fan.@id & ".csv")
            File.Delete(csv)
            SetPoint(form, "900")
            SetText(form, "TextBox38", chart)
            Ctl(Of CheckBox)(form, "CheckBox_n_1min").Checked = True
            Ctl(Of CheckBox)(form, "CheckBox_pe_w").Checked = True
            Click(form, "ButtonGET_FAN_CURVE")

            Dim r = SpeedRatio(fan, rho, 900, 200)
            ' 900 m³/h gives "0.25000" m³/s. The ticked quantities follow psf as "Pe;n", and the
            ' chart folder ends the string.
            Assert.Equal(fan.@id & ";0;0;;0;20;200;0.25000;600;600;psf;Pe;n;;;;;;" & chart & ";", Text(form, "TextBoxInputData"))
            Assert.Equal("0", Text(form, "TextBoxErrCodeGET_FAN_CURVE"))
            Assert.Equal(Formatted(r * Number(fan, "nmax")), Text(form, "TextBox3"))
            Assert.Equal(30, Items(form, "ListBox_GET_FAN_CURVE").Length)
            Dim rows = File.ReadAllLines(csv)
            ' There is a header plus 21 points. By SpeedRatio, psf is 0 where flow = r*qmax, so
            ' the last row starts at that flow with pressure 0.00. The middle row, 11, ends with
            ' the speed.
            Assert.Equal(22, rows.Length)
            Assert.Equal("V;psf;Pe;n;", rows(0))
            Assert.Equal(Formatted(r * Number(fan, "qmax")) & ";0.00;", rows(21).Substring(0, rows(21).IndexOf(";0.00;") + 6))
            Assert.EndsWith(";" & Formatted(r * Number(fan, "nmax")) & ";", rows(11))

            ' Unticking Pe removes its column from the header, so the csv columns follow the check
            ' boxes.
            Ctl(Of CheckBox)(form, "CheckBox_pe_w").Checked = False
            Click(form, "ButtonGET_FAN_CURVE")
            Assert.Equal("V;psf;n;", File.ReadAllLines(csv)(0))
        End Using
    End Sub

    <Fact>
    Public Sub GetFanCurve_TooLargeFanGivesCode5WithoutVolumeSaysSoAndWithoutPrerequisiteClearsTheBoxes()
        Using form = OpenWithProducts(GetType(VB.net__Get__Fan__Curve.Form1))
            SetPoint(form, "900")
            ' With 300 in TextBox_B the program reports code 5 and a speed of 0.00.
            SetText(form, "TextBox_B", "300")
            Click(form, "ButtonGET_FAN_CURVE")
            Assert.Equal("5", Text(form, "TextBoxErrCodeGET_FAN_CURVE"))
            Assert.Equal("0.00", Text(form, "TextBox3"))
            SetText(form, "TextBoxVolume", "")
            ' An empty volume box gives the number message instead of a code.
            Assert.Equal("Only numerary input accepted!", ClickForMessage(form, "ButtonGET_FAN_CURVE"))

            Connect(form, MissingFolder)
            ' After the failed connection the click shows the prerequisite message and empties the
            ' speed, code and result list.
            Assert.StartsWith(Prerequisite, ClickForMessage(form, "ButtonGET_FAN_CURVE"))
            Assert.Equal("", Text(form, "TextBox3"))
            Assert.Equal("", Text(form, "TextBoxErrCodeGET_FAN_CURVE"))
            Assert.Empty(Items(form, "ListBox_GET_FAN_CURVE"))
        End Using
    End Sub
End Class
