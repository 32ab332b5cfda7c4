''' <summary>
''' The three jobs that every program has in code of its own: set the data folder, list the fans,
''' and keep the ID combo, the Type combo and the list on the same fan.
''' </summary>
Public Class CommonJobsTests
    ''' <summary>
    ''' Wraps each program's Form1 type in a one-element object array, the row shape MemberData
    ''' expects, so every theory below runs once per program.
    ''' </summary>
    Public Shared ReadOnly Property Programs As IEnumerable(Of Object())
        Get
            Return {GetType(VB.net__Get__Calculation__FanMotor__PC.Form1), GetType(VB.net__Get__CSSI__Data.Form1),
                    GetType(VB.net__Get__Dimensions__PC.Form1), GetType(VB.net__Get__Fan__Curve.Form1),
                    GetType(VB.net__Get__Polynom__PC.Form1), GetType(VB.net__Search__Products__PC.Form1)}.
                Select(Function(formType) New Object() {formType})
        End Get
    End Property

    <Theory, MemberData(NameOf(Programs))>
    Public Sub SetDataFolder_ConnectsToTheSampleAndRefusesAMissingFolder(formType As Type)
        Using form = Open(formType)
            Connect(form, DataFolder)
            Assert.Equal("Connected", Text(form, "TextBox_Status"))
            Assert.Equal("0", Text(form, "TextBox_DLL_Error_Code"))

            Connect(form, MissingFolder)
            Assert.Equal("The path does not exist", Text(form, "TextBox_Status"))
            Assert.Equal("1", Text(form, "TextBox_DLL_Error_Code"))
        End Using
    End Sub

    <Theory, MemberData(NameOf(Programs))>
    Public Sub GetProducts_ListsEveryFanOfTheDataFolder(formType As Type)
        Dim fans = SampleFans()
        Using form = OpenWithProducts(formType)
            ' The expected list is a count header, a dashed rule, and one "k: id | type" line per
            ' fan numbered from 1. For example, the third fan in fans.xml reads "3: " & id & " | "
            ' & type.
            Dim expected As New List(Of String) From {"Number of existing ventilators: " & fans.Count, "-------------------------------------------"}
            expected.AddRange(fans.Select(Function(fan, k) (k + 1) & ": " & fan(0) & " | " & fan(1)))
            Assert.Equal(expected, Items(form, "ListBoxProducts"))
            Assert.Equal(fans.Select(Function(fan) fan(0)), Ctl(Of ComboBox)(form, "ComboBoxIdNo").Items.Cast(Of String)())
            Assert.Equal(fans.Select(Function(fan) fan(1)), Ctl(Of ComboBox)(form, "ComboBoxType").Items.Cast(Of String)())
            Assert.Equal(fans.Count.ToString(), Text(form, "TextBoxElements"))

            ' CreateDirectory does nothing if the folder already exists, and WriteAllText
            ' overwrites, so reruns reuse the same empty fans.xml whose root holds no fan element.
            Dim noFans = Path.Combine(Path.GetTempPath(), "no-fans")
            Directory.CreateDirectory(noFans)
            File.WriteAllText(Path.Combine(noFans, "fans.xml"), "<fans>" & vbLf & "</fans>" & vbLf)
            Connect(form, noFans)
            Click(form, "ButtonGetProductsPC")
            ' With zero fans, only the header and the same dashed rule remain. The count box shows
            ' "0" here, unlike the empty string after a failed connection below.
            Assert.Equal({"Number of existing ventilators: 0", expected(1)}, Items(form, "ListBoxProducts"))
            Assert.Empty(Ctl(Of ComboBox)(form, "ComboBoxIdNo").Items)
            Assert.Equal("0", Text(form, "TextBoxElements"))
        End Using
    End Sub

    <Theory, MemberData(NameOf(Programs))>
    Public Sub GetProducts_WithoutAConnectedFolder_SaysSoAndClearsTheProductControls(formType As Type)
        Using form = OpenWithProducts(formType)
            Connect(form, MissingFolder)
            ' Connecting to the missing folder leaves the earlier products in the controls, so the
            ' assertions below show that the click itself clears them.
            Dim message = ClickForMessage(form, "ButtonGetProductsPC")

            ' The CSSI Data program words this message differently from the other five programs.
            Dim expected = If(formType Is GetType(VB.net__Get__CSSI__Data.Form1), "No database is selected", "No database selected")
            Assert.Equal(expected, message)
            Assert.Empty(Items(form, "ListBoxProducts"))
            Assert.Empty(Ctl(Of ComboBox)(form, "ComboBoxIdNo").Items)
            Assert.Empty(Ctl(Of ComboBox)(form, "ComboBoxType").Items)
            Assert.Equal("", Text(form, "TextBoxElements"))
        End Using
    End Sub

    <Theory, MemberData(NameOf(Programs))>
    Public Sub ChoosingAFan_SelectsTheSameFanInTheOtherControls(formType As Type)
        Dim fans = SampleFans()
        Using form = OpenWithProducts(formType)
            Dim ids = Ctl(Of ComboBox)(form, "ComboBoxIdNo")
            Dim types = Ctl(Of ComboBox)(form, "ComboBoxType")
            Dim list = Ctl(Of ListBox)(form, "ListBoxProducts")
            ' The Dimensions program names its id box differently, and a program may have none.
            ' The id text is therefore checked only where Find returns a box.
            Dim idBox = form.Controls.Find(If(formType Is GetType(VB.net__Get__Dimensions__PC.Form1), "TextBoxIdNoDimensions", "TextBoxIdNo"), True)

            ' List indexes run two ahead of the combos because of the header and the dashed rule.
            ' Fan 2 is list row 4, and fan 1 is row 3.
            ids.SelectedIndex = 2
            Assert.Equal({2, 2, 4}, {ids.SelectedIndex, types.SelectedIndex, list.SelectedIndex})
            If idBox.Length > 0 Then Assert.Equal(fans(2)(0), idBox(0).Text)

            types.SelectedIndex = 1
            Assert.Equal({1, 1, 3}, {ids.SelectedIndex, types.SelectedIndex, list.SelectedIndex})
            If idBox.Length > 0 Then Assert.Equal(fans(1)(0), idBox(0).Text)

            ' Choosing list row 5 means fan 5 - 2 = 3, so both combos move to 3.
            list.SelectedIndex = 5
            Assert.Equal({3, 3, 5}, {ids.SelectedIndex, types.SelectedIndex, list.SelectedIndex})
            If idBox.Length > 0 Then Assert.Equal(fans(3)(0), idBox(0).Text)

            ' Clearing the list selection is not passed on: the combos keep fan 3.
            list.SelectedIndex = -1
            Assert.Equal({3, 3, -1}, {ids.SelectedIndex, types.SelectedIndex, list.SelectedIndex})
        End Using
    End Sub
End Class
