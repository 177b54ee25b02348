<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' One test for each job of the tray program, through its own forms as My.Forms joins them.
Public Class JobTests
    Implements IDisposable

    ' The link that 1 Main St, Springfield to 5 Oak Rd, Dover opens.
    Private Const Route As String = "browser: http://maps.google.com/maps?q=from%3A+1+Main+St+Springfield+to%3A+5+Oak+Rd+Dover"

    ''' <summary>
    ''' The program's My.Forms holder, which owns the default instance of each form and gives a new
    ''' one when the stored form is missing or disposed, so the form fields below pick up a fresh
    ''' Form_Main for each test.
    ''' </summary>
    Private ReadOnly Forms As PriteRix.My.MyProject.MyForms = PriteRix.My.MyProject.Forms
    Private ReadOnly Main As PriteRix.Form_Main = Forms.Form_Main

    ''' <summary>
    ''' Runs once, before the first test, so every link the program opens in this AppDomain is
    ''' written to Console.Out, where Opened can capture it.
    ''' </summary>
    Shared Sub New()
        ' The browser stand-in's own patch: a link the program opens is written as "browser: <link>".
        Global.Browser.Browser.Patch()
    End Sub

    ''' <summary>
    ''' xUnit builds a new instance of this class for each test, so each test starts with its own
    ''' shown Form_Main.
    ''' </summary>
    Public Sub New()
        Main.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Mono leaves the tray icon out of the form's components, so it is disposed by hand.
        Main.NotifyIcon1.Dispose()
        ' Clearing the Directions and About defaults after disposing Main keeps a hidden
        ' Directions form, and the text it holds, from carrying over into the next test.
        Main.Dispose()
        Forms.Directions = Nothing
        Forms.About = Nothing
    End Sub

    ' Calls a protected member, as Windows Forms does when a key, click or message arrives.
    Private Shared Function Send(ByVal target As Object, ByVal name As String, ByVal ParamArray args As Object()) As Object
        ' GetMethod also finds inherited protected members such as OnKeyDown or WndProc, but the
        ' name must match exactly one non-public instance method on the runtime type.
        Dim flags As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        Return target.GetType().GetMethod(name, flags).Invoke(target, args)
    End Function

    ' What the program handed to the browser while the action ran.
    Private Shared Function Opened(ByVal action As Action) As String
        ' Console.Out is put back in Finally, so a failing action does not swallow later output.
        ' Trim drops only the trailing newline, so two links stay joined by Environment.NewLine,
        ' as Job9 expects.
        Dim saved As IO.TextWriter = Console.Out
        Dim output As New IO.StringWriter()
        Console.SetOut(output)
        Try
            action()
        Finally
            Console.SetOut(saved)
        End Try
        Return output.ToString().Trim()
    End Function

    ''' <summary>
    ''' Returns whatever My.Forms holds after the menu click. A hidden form comes back as the same
    ''' object, and a disposed one comes back as a new form.
    ''' </summary>
    Private Function OpenDirections() As PriteRix.Directions
        Main.DirectionsToolStripMenuItem.PerformClick()
        Return Forms.Directions
    End Function

    ''' <summary>
    ''' Sets Text directly, so no key events fire while the fields are filled.
    ''' </summary>
    Private Shared Sub Fill(ByVal form As PriteRix.Directions, ByVal startStreet As String, ByVal startCity As String, ByVal destStreet As String, ByVal destCity As String)
        form.TextBox_Start_Address.Text = startStreet
        form.TextBox_Start_City.Text = startCity
        form.TextBox_Dest_Address.Text = destStreet
        form.TextBox_Dest_City.Text = destCity
    End Sub

    <Fact>
    Public Sub Job1_TheTrayProgramStartsAndStaysUp()
        ' Starts a separate mono process, with the path quoted in case it has spaces, to show that
        ' the real program starts. Only standard error is redirected, so it can explain an early
        ' end.
        Dim start As New ProcessStartInfo("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "PriteRix.exe") & """ -noballoon")
        start.UseShellExecute = False
        start.RedirectStandardError = True
        Using program As Process = Process.Start(start)
            ' Passing means the program is still running after 8000 ms. It is then killed, so no
            ' process outlives the test.
            Dim ended As Boolean = program.WaitForExit(8000)
            If Not ended Then program.Kill()
            Assert.False(ended, "PriteRix ended at its start: " & program.StandardError.ReadToEnd())
        End Using
    End Sub

    <Fact>
    Public Sub Job2_DirectionsOpensWithTheCaretInTheStartingStreet()
        Dim form As PriteRix.Directions = OpenDirections()

        Assert.True(form.Visible)
        Assert.Same(form.TextBox_Start_Address, form.ActiveControl)
        Assert.Equal("v1.0.0.0", form.Label_Version.Text)
    End Sub

    <Fact>
    Public Sub Job3_GetDirectionsOpensTheRouteBuiltFromTheFoldedFields()
        Dim form As PriteRix.Directions = OpenDirections()
        ' Folding trims each field and collapses inner runs of spaces. For example, "  1  Main St
        ' " becomes "1 Main St", then "1+Main+St" in the query, after the encoded "from:" prefix.
        Fill(form, "  1  Main St ", "Springfield", "5 Oak   Rd", " Dover ")

        Dim link As String = Opened(Sub() form.Button_Get_Directions.PerformClick())

        Assert.Equal(Route, link)
        Assert.False(form.Visible)

        ' An ampersand or hash in a field is encoded, so it cannot cut the query short.
        form = OpenDirections()
        ' The "&" is encoded as %26 and the "#" as %23.
        Fill(form, "1 Main St & 2nd Ave", "Springfield", "5 Oak Rd #4", "Dover")
        link = Opened(Sub() form.Button_Get_Directions.PerformClick())
        Assert.Equal("browser: http://maps.google.com/maps?q=from%3A+1+Main+St+%26+2nd+Ave+Springfield+to%3A+5+Oak+Rd+%234+Dover", link)
    End Sub

    <Fact>
    Public Sub Job3_EnterStepsThroughTheFieldsAndSubmitsFromTheDestinationCity()
        Dim form As PriteRix.Directions = OpenDirections()
        Fill(form, "1 Main St", "Springfield", "5 Oak Rd", "Dover")
        ' One KeyEventArgs is reused for all four presses. Each Enter moves the focus to the next
        ' field, and the Enter in the destination city submits the same route as the button.
        Dim enter As New KeyEventArgs(Keys.Enter)

        Send(form.TextBox_Start_Address, "OnKeyDown", enter)
        Assert.Same(form.TextBox_Start_City, form.ActiveControl)
        Send(form.TextBox_Start_City, "OnKeyDown", enter)
        Assert.Same(form.TextBox_Dest_Address, form.ActiveControl)
        Send(form.TextBox_Dest_Address, "OnKeyDown", enter)
        Assert.Same(form.TextBox_Dest_City, form.ActiveControl)
        Dim link As String = Opened(Sub() Send(form.TextBox_Dest_City, "OnKeyDown", enter))

        Assert.Equal(Route, link)
        Assert.False(form.Visible)
    End Sub

    <Fact>
    Public Sub Job3_ABlankCityOpensThePlainMapsPage()
        Dim form As PriteRix.Directions = OpenDirections()
        ' A city made only of spaces counts as blank, so no route query is built.
        Fill(form, "1 Main St", "   ", "5 Oak Rd", "Dover")

        Dim link As String = Opened(Sub() form.Button_Get_Directions.PerformClick())

        Assert.Equal("browser: http://maps.google.com/", link)
    End Sub

    <Fact>
    Public Sub Job4_EachClearButtonEmptiesItsOwnGroup()
        Dim form As PriteRix.Directions = OpenDirections()
        Fill(form, "1 Main St", "Springfield", "5 Oak Rd", "Dover")

        form.Button_Clear_Start.PerformClick()
        ' The start group is cleared and focused, while the destination fields are untouched.
        Assert.Equal({"", "", "5 Oak Rd", "Dover"}, {form.TextBox_Start_Address.Text, form.TextBox_Start_City.Text, form.TextBox_Dest_Address.Text, form.TextBox_Dest_City.Text})
        Assert.Same(form.TextBox_Start_Address, form.ActiveControl)

        form.Button_Clear_Finish.PerformClick()
        Assert.Equal("", form.TextBox_Dest_Address.Text & form.TextBox_Dest_City.Text)
        Assert.Same(form.TextBox_Dest_Address, form.ActiveControl)
    End Sub

    <Fact>
    Public Sub Job5_EscapeAndTheSystemCloseHideAndKeepTheText()
        Dim form As PriteRix.Directions = OpenDirections()
        form.TextBox_Start_Address.Text = "1 Main St"

        ' Escape only hides the form. OpenDirections giving back the same object shows that it was
        ' not disposed.
        Send(form, "ProcessDialogKey", Keys.Escape)
        Assert.False(form.Visible)

        Assert.Same(form, OpenDirections())
        ' This message goes straight to WndProc, as Windows delivers it. The form must come
        ' through it hidden but not disposed.
        Dim close As Message = Message.Create(form.Handle, 274, New IntPtr(61536), IntPtr.Zero)
        Send(form, "WndProc", close)
        Assert.False(form.Visible)
        Assert.False(form.IsDisposed)

        Assert.Equal("1 Main St", OpenDirections().TextBox_Start_Address.Text)
    End Sub

    <Fact>
    Public Sub Job6_ClearAndHideClosesSoTheFieldsComeBackEmpty()
        Dim form As PriteRix.Directions = OpenDirections()
        Fill(form, "1 Main St", "Springfield", "5 Oak Rd", "Dover")

        ' Unlike Escape, this disposes the form, so My.Forms builds a new one with empty fields.
        form.Button_HideClear.PerformClick()

        Assert.True(form.IsDisposed)
        Dim again As PriteRix.Directions = OpenDirections()
        Assert.Equal("", again.TextBox_Start_Address.Text & again.TextBox_Start_City.Text & again.TextBox_Dest_Address.Text & again.TextBox_Dest_City.Text)
    End Sub

    <Fact>
    Public Sub Job7_QuitEndsTheProgram()
        Dim form As PriteRix.Directions = OpenDirections()

        form.Button_Quit.PerformClick()

        ' Quit closes every open form, Form_Main included.
        Assert.Empty(Application.OpenForms)
    End Sub

    <Fact>
    Public Sub Job8_AboutShowsTheVersionAndEscapeClosesIt()
        Main.AboutToolStripMenuItem.PerformClick()
        Dim about As PriteRix.About = Forms.About
        Assert.True(about.Visible)
        ' About shows the version as "Version: ", while Directions uses "v".
        Assert.Equal("Version: 1.0.0.0", about.Label_Version.Text)

        ' Unlike Directions, Escape disposes About.
        Send(about, "ProcessDialogKey", Keys.Escape)

        Assert.True(about.IsDisposed)
    End Sub

    <Fact>
    Public Sub Job9_AboutsLinksOpenTheirPages()
        Main.AboutToolStripMenuItem.PerformClick()
        Dim about As PriteRix.About = Forms.About

        Dim links As String = Opened(Sub()
                                         ' Each label is clicked on its first link, and the
                                         ' expected output keeps this order.
                                         Send(about.LinkLabel_LanreRio, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(about.LinkLabel_LanreRio.Links(0)))
                                         Send(about.LinkLabel_Icons, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(about.LinkLabel_Icons.Links(0)))
                                     End Sub)

        Assert.Equal("browser: http://studio.example/" & Environment.NewLine & "browser: http://www.iconaholic.com/", links)
    End Sub

    <Fact>
    Public Sub Job10_DonateOpensItsLinkClosesAboutAndHidesDirections()
        Dim form As PriteRix.Directions = OpenDirections()
        form.Button_About.PerformClick()
        Dim about As PriteRix.About = Forms.About

        ' A single click on the donate picture opens the link, disposes About and hides the
        ' Directions form that opened it.
        Dim link As String = Opened(Sub() Send(about.PictureBox_Donate, "OnClick", EventArgs.Empty))

        Assert.Equal("browser: https://www.paypal.com/cgi-bin/webscr?cmd=_xclick&business=donate%40studio%2eexample&no_shipping=2&no_note=1&tax=0&currency_code=USD&lc=US&bn=PP%2dDonationsBF&charset=UTF%2d8", link)
        Assert.True(about.IsDisposed)
        Assert.False(form.Visible)
    End Sub

End Class
