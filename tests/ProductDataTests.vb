''' <summary>003 dimensions, 005 polynomials, 006 product search.</summary>
Public Class ProductDataTests
    ''' <summary>
    ''' Compared with StartsWith, as in the operating point tests.
    ''' </summary>
    Private Shared ReadOnly Prerequisite As String = "A prerequisite is not set!"

    <Fact>
    Public Sub GetDimensions_ListsTheChosenFansDimensionsAndPassesTheSeparatorOn()
        Using form = OpenWithProducts(GetType(VB.net__Get__Dimensions__PC.Form1))
            Ctl(Of ComboBox)(form, "ComboBoxIdNo").SelectedIndex = 1
            Click(form, "buttonGetDimensionsPC")
            ' With the default separator the list equals the fan's dims attribute split at ";".
            Assert.Equal(FanModel.Fan(Text(form, "ComboBoxIdNo")).@dims.Split(";"c), Items(form, "listBox_dimensions"))
            Assert.Equal("0", Text(form, "TextBoxErrCodeDimensions"))

            SetText(form, "textBoxSeparator", "|")
            Click(form, "buttonGetDimensionsPC")
            ' A "|" separator empties the list while the code stays 0, so the separator box
            ' reaches the request.
            Assert.Empty(Items(form, "listBox_dimensions"))
            Assert.Equal("0", Text(form, "TextBoxErrCodeDimensions"))
        End Using
    End Sub

    <Fact>
    Public Sub GetDimensions_WithoutPrerequisite_ClearsTheList()
        Using form = OpenWithProducts(GetType(VB.net__Get__Dimensions__PC.Form1))
            ' This click first fills the list, so the clearing after the failed connection is
            ' visible.
            Click(form, "buttonGetDimensionsPC")
            Connect(form, MissingFolder)
            Assert.StartsWith(Prerequisite, ClickForMessage(form, "buttonGetDimensionsPC"))
            Assert.Empty(Items(form, "listBox_dimensions"))
        End Using
    End Sub

    Public Shared ReadOnly Property PolynomButtons As IEnumerable(Of Object())
        Get
            ' Pairs button13 to button24 with the quantities in order: "Pfa" gets button13 and
            ' "Sound" gets button24, since 13 + 11 = 24.
            Return {"Pfa", "n", "Pt", "Eta", "P1", "I", "Md", "MEta", "LpA", "LwA", "RPM", "Sound"}.
                Select(Function(name, k) New Object() {"button" & (13 + k), name})
        End Get
    End Property

    ''' <summary>The row's boxes from left to right, under the headings x V^0 to x V^10.</summary>
    Private Shared Function Row(form As Form, button As String) As TextBox()
        ' Sorting by Left makes index k the coefficient of V^k.
        Return Ctl(Of Button)(form, button).Parent.Controls.OfType(Of TextBox)().OrderBy(Function(box) box.Left).ToArray()
    End Function

    <Theory, MemberData(NameOf(PolynomButtons))>
    Public Sub PolynomButton_FillsItsRowWithTheCurvesPolynomial(button As String, quantity As String)
        Using form = OpenWithProducts(GetType(VB.net__Get__Polynom__PC.Form1))
            Ctl(Of ComboBox)(form, "ComboBoxIdNo").SelectedIndex = 2
            Dim fan = FanModel.Fan(Text(form, "ComboBoxIdNo"))
            ' Degree 5 fills six coefficients, V^0 to V^5. The remaining boxes of the row must
            ' stay empty.
            Ctl(Of NumericUpDown)(form, "numericUpDown1").Value = 5
            ' FullSpeedCurve.Value is called with the same density of 1.1.
            SetText(form, "textBoxDensity", "1.1")
            Click(form, button)

            Assert.Equal("0", Text(form, "textBox133"))
            Dim boxes = Row(form, button)
            Assert.All(boxes.Take(6), Sub(box) Assert.NotEqual("", box.Text))
            Assert.All(boxes.Skip(6), Sub(box) Assert.Equal("", box.Text))
            ' Carriage returns are dropped, so the check holds whichever line break the box uses.
            Assert.StartsWith(Text(form, button) & vbLf, Text(form, "richTextBoxPolynom").Replace(vbCr, ""))
            Assert.Contains(Text(form, button) & "=(" & boxes(0).Text & "*V^0)+(" & boxes(1).Text & "*V^1)", Text(form, "richTextBoxPolynom"))
            ' The polynomial is evaluated at 25, 50 and 80 % of qmax. The tolerance is 2 % of the
            ' model value plus 0.05, so an expected 100 accepts 97.95 to 102.05.
            For Each flow In {0.25 * Number(fan, "qmax"), 0.5 * Number(fan, "qmax"), 0.8 * Number(fan, "qmax")}
                Dim polynom = boxes.Take(6).Select(Function(box, k) Double.Parse(box.Text, Globalization.CultureInfo.InvariantCulture) * flow ^ k).Sum()
                Dim expected = FullSpeedCurve.Value(fan, 1.1, flow, quantity)
                Assert.InRange(polynom, expected - 0.02 * Math.Abs(expected) - 0.05, expected + 0.02 * Math.Abs(expected) + 0.05)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub Polynom_RefusesADensityOutOfRangeOrNotANumberAndWithoutPrerequisiteClearsAllRows()
        Using form = OpenWithProducts(GetType(VB.net__Get__Polynom__PC.Form1))
            ' Both an out-of-range value and text are refused: the message shows, the label keeps
            ' the text, and the box is emptied.
            For Each refused In {"1.5", "abc"}
                SetText(form, "textBoxDensity", refused)
                Assert.StartsWith("Density not valid!", ClickForMessage(form, "button13"))
                Assert.Equal("Density not valid!", Text(form, "labelDensityErr"))
                Assert.Equal("", Text(form, "textBoxDensity"))
            Next
            SetText(form, "textBoxDensity", "1.2")
            ' An accepted density of 1.2 clears the error label.
            Click(form, "button14")
            Assert.Equal("", Text(form, "labelDensityErr"))

            Connect(form, MissingFolder)
            ' Any polynomial button checks the prerequisite. Button15 failing here must also empty
            ' the rows of button13 and button14 and the polynomial text.
            Assert.StartsWith(Prerequisite, ClickForMessage(form, "button15"))
            Assert.All(Row(form, "button13").Concat(Row(form, "button14")), Sub(box) Assert.Equal("", box.Text))
            Assert.Equal("", Text(form, "richTextBoxPolynom"))
        End Using
    End Sub

    Private Shared Function Search(form As Form, ParamArray inputs As String()) As String()
        ' Zip stops at the shorter sequence, so fewer inputs leave the remaining boxes untouched.
        For Each box In {"textBoxAirVolume", "textBoxPressureDifference", "textBoxToleranz", "textBoxAirDensity", "Edit_Breite_Box", "Edit_Hoehe_Box"}.Zip(inputs, Function(name, value) {name, value})
            SetText(form, box(0), box(1))
        Next
        Click(form, "buttonSearchProducts")
        Dim rows = Items(form, "listBox_search_products")
        Assert.Equal("IdNo" & vbTab & vbTab & "Typ" & vbTab & vbTab & "n [1/min]" & vbTab & vbTab & "Pe [W]" & vbTab & vbTab & "ηe [%]" & vbTab & vbTab & "ErrorCode", rows(0))
        ' The count box shows the rows minus the header line.
        Assert.Equal((rows.Length - 1).ToString(), Text(form, "textBoxNumberOfElementsSearchProducts"))
        ' Each result row's id is the text before its first tab.
        Return rows.Skip(1).Select(Function(row) row.Substring(0, row.IndexOf(vbTab))).ToArray()
    End Function

    <Fact>
    Public Sub SearchProducts_ListsTheFansThatFitTheOperatingPointAndTheSpace()
        Using form = OpenWithProducts(GetType(VB.net__Search__Products__PC.Form1))
            ' At 6000 m³/h and 450 Pa in a 600 x 600 space, two fans fit.
            Assert.Equal({"CF-450-EC3", "AX-560-EC3"}, Search(form, "6000", "450", "50", "1,15", "600", "600"))
            Dim fan = FanModel.Fan("AX-560-EC3")
            Dim r = SpeedRatio(fan, 1.15, 6000, 450)
            ' Row 2 is the second fan, after the header. Its speed and power come from the model
            ' at density 1.15.
            Assert.StartsWith("AX-560-EC3" & vbTab & vbTab & fan.@type & vbTab & Formatted(r * Number(fan, "nmax")) & vbTab & vbTab &
                              Formatted(InputPower(fan, 1.15, 6000, r)) & vbTab, Items(form, "listBox_search_products")(2))
            ' Enlarging the space to 900 x 900 adds AX-800-AC3. A smaller point fits only
            ' CF-310-EC, and 20000 m³/h fits none.
            Assert.Equal({"CF-450-EC3", "AX-560-EC3", "AX-800-AC3"}, Search(form, "6000", "450", "50", "1,15", "900", "900"))
            Assert.Equal({"CF-310-EC"}, Search(form, "2000", "500", "50", "1,15", "600", "600"))
            Assert.Empty(Search(form, "20000", "450", "50", "1,15", "900", "900"))
        End Using
    End Sub

    <Fact>
    Public Sub SearchProducts_WithoutPrerequisite_ResetsTheInputs()
        Using form = OpenWithProducts(GetType(VB.net__Search__Products__PC.Form1))
            ' These inputs differ from the values expected below, so the reset to them after the
            ' prerequisite message is visible.
            Search(form, "2000", "500", "10", "1.2", "400", "500")
            Connect(form, MissingFolder)
            Assert.StartsWith(Prerequisite, ClickForMessage(form, "buttonSearchProducts"))
            Assert.Equal({"6000", "450", "50", "1,15", "600", "600"},
                         {"textBoxAirVolume", "textBoxPressureDifference", "textBoxToleranz", "textBoxAirDensity", "Edit_Breite_Box", "Edit_Hoehe_Box"}.Select(Function(box) Text(form, box)))
            Assert.Empty(Items(form, "listBox_search_products"))
            Assert.Equal("", Text(form, "textBoxNumberOfElementsSearchProducts"))
        End Using
    End Sub
End Class
