''' <summary>
''' Drives a real Form1 the way a user does: shows it, fills its controls by name, clicks its
''' buttons and closes the modal message boxes that the error paths show.
''' </summary>
Friend Module FormDriver
    Public ReadOnly DataFolder As String =
        Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../stubs/EbmPapstFan/data"))
    Public ReadOnly MissingFolder As String = Path.Combine(DataFolder, "no-such-folder")

    ''' <summary>The sample fans in file order, as (id, type).</summary>
    Public Function SampleFans() As List(Of String())
        Return XDocument.Load(Path.Combine(DataFolder, "fans.xml")).Root.Elements("fan").
            Select(Function(fan) New String() {fan.@id, fan.@type}).ToList()
    End Function

    ''' <summary>Shows the form; startTimers False stops a start-up timer chain first.</summary>
    Public Function Open(formType As Type, Optional startTimers As Boolean = False) As Form
        Dim form = CType(Activator.CreateInstance(formType), Form)
        If Not startTimers Then
            Dim timer = formType.GetProperty("Timer1", BindingFlags.NonPublic Or BindingFlags.Instance)
            If timer IsNot Nothing Then CType(timer.GetValue(form), Timer).Enabled = False
        End If
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    Public Function Ctl(Of T As Control)(form As Form, name As String) As T
        Dim found = form.Controls.Find(name, True)
        Assert.True(found.Length = 1, "no single control " & name)
        Return CType(found(0), T)
    End Function

    Public Function Text(form As Form, name As String) As String
        Return Ctl(Of Control)(form, name).Text
    End Function

    Public Sub SetText(form As Form, name As String, value As String)
        Ctl(Of Control)(form, name).Text = value
    End Sub

    Public Sub Click(form As Form, buttonName As String)
        Ctl(Of Button)(form, buttonName).PerformClick()
    End Sub

    Public Function Items(form As Form, listName As String) As String()
        Return Ctl(Of ListBox)(form, listName).Items.Cast(Of Object)().Select(Function(item) item.ToString()).ToArray()
    End Function

    ''' <summary>
    ''' Clicks the button and closes the message box it shows from a Windows Forms timer;
    ''' returns the message, or Nothing when no message box came.
    ''' </summary>
    Public Function ClickForMessage(form As Form, buttonName As String) As String
        Return WaitForMessage(Sub() Click(form, buttonName), 0)
    End Function

    ''' <summary>Runs action, then pumps messages for up to waitMs until a message box came.</summary>
    Public Function WaitForMessage(action As Action, waitMs As Integer) As String
        Dim message As String = Nothing
        Dim closer As New Timer With {.Interval = 50}
        AddHandler closer.Tick,
            Sub()
                For Each open As Form In Application.OpenForms
                    Dim textField = open.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                    If textField IsNot Nothing Then
                        message = CStr(textField.GetValue(open))
                        closer.Stop()
                        open.Close()
                        Exit For
                    End If
                Next
            End Sub
        closer.Start()
        Try
            action()
            Dim watch = Stopwatch.StartNew()
            While message Is Nothing AndAlso watch.ElapsedMilliseconds < waitMs
                Application.DoEvents()
                Threading.Thread.Sleep(10)
            End While
        Finally
            closer.Stop()
            closer.Dispose()
        End Try
        Return message
    End Function

    Public Sub Connect(form As Form, folder As String)
        SetText(form, "TextBox_Pfad", folder)
        Click(form, "btn_Set_XML_Path_PC")
    End Sub

    ''' <summary>Connects to the sample folder and lists its fans.</summary>
    Public Function OpenWithProducts(formType As Type) As Form
        Dim form = Open(formType)
        Connect(form, DataFolder)
        Click(form, "ButtonGetProductsPC")
        Return form
    End Function
End Module
