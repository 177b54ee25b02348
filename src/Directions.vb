''' <summary>
''' Builds a Google Maps directions link from the start and destination address and city boxes,
''' opens it with the system's default handler, and then hides the form instead of closing it.
''' Do_Web is the one path to the link; it runs from the Get Directions button or from Enter in the
''' destination city box, while Enter in each earlier box moves focus to the next one. WndProc turns
''' Alt+F4 and the system-menu close into a hide. Every hide or close path here also closes the
''' shared About form.
''' </summary>
Public Class Directions

    'override for message interceptions
    'trap "ALT + F4" to just hide (when main form is focused)
    Protected Overrides Sub WndProc(ByRef m As Message)
        Const WM_SYSCOMMAND As Int32 = 274
        Const SC_CLOSE As Int32 = 61536
        Try
            ' The low four bits of wParam are used by Windows itself, so masking with &HFFF0 lets
            ' a close command match no matter what they hold; for example 61539 masks to 61536.
            If m.Msg = WM_SYSCOMMAND And (m.WParam.ToInt32 And &HFFF0) = SC_CLOSE Then
                About.Close()
                Me.Visible = False
                ' Returning before MyBase.WndProc keeps the default close from running, so the
                ' form is only hidden.
                Exit Sub
            End If
        Catch ex As Exception
        End Try
        ' All other messages, and a close whose hide threw an exception, get the default handling.
        MyBase.WndProc(m)
    End Sub

    Private Sub Button_HideClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_HideClear.Click
        About.Close()
        ' Unlike Button_Hide_Click, this closes the form instead of just setting Visible to False.
        Me.Close()
    End Sub

    Private Sub Button_Hide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Hide.Click
        About.Close()
        Me.Visible = False
    End Sub

    Private Sub Button_About_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_About.Click
        About.Visible = True
        About.Focus()
    End Sub

    Private Sub Button_Get_Directions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Get_Directions.Click
        About.Close()
        Do_Web()
    End Sub

    Private Sub Do_Web()
        Dim startAddress As String
        Dim startCity As String
        Dim destAddress As String
        Dim destCity As String
        startAddress = TextBox_Start_Address.Text
        startCity = TextBox_Start_City.Text
        destAddress = TextBox_Dest_Address.Text
        destCity = TextBox_Dest_City.Text

        'trim leading and trailing spaces
        startAddress = Trim(startAddress)
        startCity = Trim(startCity)
        destAddress = Trim(destAddress)
        destCity = Trim(destCity)

        'remove multiple spaces back to single space
        While InStr(1, startAddress, "  ") > 0
            startAddress = Replace(startAddress, "  ", " ")
        End While
        While InStr(1, startCity, "  ") > 0
            startCity = Replace(startCity, "  ", " ")
        End While
        While InStr(1, destAddress, "  ") > 0
            destAddress = Replace(destAddress, "  ", " ")
        End While
        While InStr(1, destCity, "  ") > 0
            destCity = Replace(destCity, "  ", " ")
        End While

        'encode each field for the link: spaces become +, and & # ? + are escaped
        startAddress = System.Net.WebUtility.UrlEncode(startAddress)
        startCity = System.Net.WebUtility.UrlEncode(startCity)
        destAddress = System.Net.WebUtility.UrlEncode(destAddress)
        destCity = System.Net.WebUtility.UrlEncode(destCity)

        'declare and define link for google maps directions
        Dim linkme As String
        ' %3A is an encoded colon, so the query reads "from: start to: destination"; for example
        ' "from%3A+12+Main+St+Springfield+to%3A+…".
        linkme = "http://maps.google.com/maps?q=from%3A+" & startAddress & "+" & startCity & "+to%3A+" & destAddress & "+" & destCity

        'if missing data, just show standard google maps page
        If startCity = "" Or destCity = "" Then
            linkme = "http://maps.google.com/"
        End If

        'launch our directions
        Try
            System.Diagnostics.Process.Start(linkme)
        Catch ex As Exception
            ' Even when the launch fails, the form is still hidden below.
            MessageBox.Show("Unable to open link!")
        End Try
        About.Close()
        Me.Visible = False
    End Sub

    Private Sub Button_Quit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Quit.Click
        Application.Exit()
    End Sub

    Private Sub Button_Clear_Start_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Clear_Start.Click
        TextBox_Start_Address.Text = ""
        TextBox_Start_City.Text = ""
        TextBox_Start_Address.Focus()
    End Sub

    Private Sub Button_Clear_Finish_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Clear_Finish.Click
        TextBox_Dest_Address.Text = ""
        TextBox_Dest_City.Text = ""
        TextBox_Dest_Address.Focus()
    End Sub

    Private Sub Directions_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label_Version.Text = String.Format("v{0}", My.Application.Info.Version.ToString)
        TextBox_Start_Address.Focus()
    End Sub

    Private Sub TextBox_Start_Address_EnterKey(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox_Start_Address.KeyDown
        If e.KeyCode = Keys.Enter Then
            TextBox_Start_City.Focus()
        End If
    End Sub

    Private Sub TextBox_Start_City_EnterKey(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox_Start_City.KeyDown
        If e.KeyCode = Keys.Enter Then
            TextBox_Dest_Address.Focus()
        End If
    End Sub

    Private Sub TextBox_Dest_Address_EnterKey(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox_Dest_Address.KeyDown
        If e.KeyCode = Keys.Enter Then
            TextBox_Dest_City.Focus()
        End If
    End Sub

    Private Sub TextBox_Dest_City_EnterKey(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox_Dest_City.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter here acts like the Get Directions button; About is closed at the end of
            ' Do_Web.
            Do_Web()
        End If
    End Sub

End Class
