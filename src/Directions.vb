Public Class Directions

    'override for message interceptions
    'trap "ALT + F4" to just hide (when main form is focused)
    Protected Overrides Sub WndProc(ByRef m As Message)
        Const WM_SYSCOMMAND As Int32 = 274
        Const SC_CLOSE As Int32 = 61536
        Try
            ' The system close command hides the form instead of closing it, so the typed text
            ' survives.
            If m.Msg = WM_SYSCOMMAND And (m.WParam.ToInt32 And &HFFF0) = SC_CLOSE Then
                About.Close()
                Me.Visible = False
                Exit Sub
            End If
        Catch ex As Exception
            ' If closing About throws, the message falls through to the base handler and the form
            ' really closes.
        End Try
        ' Every other message must reach the base handler, or the form stops working.
        MyBase.WndProc(m)
    End Sub

    Private Sub Button_HideClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_HideClear.Click
        About.Close()
        ' Close sends WM_CLOSE rather than the system command trapped in WndProc, so this really
        ' closes the form.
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
        Dim tb1 As String
        Dim tb2 As String
        Dim tb3 As String
        Dim tb4 As String
        tb1 = TextBox_Start_Address.Text
        tb2 = TextBox_Start_City.Text
        tb3 = TextBox_Dest_Address.Text
        tb4 = TextBox_Dest_City.Text

        'trim leading and trailing spaces
        tb1 = Trim(tb1)
        tb2 = Trim(tb2)
        tb3 = Trim(tb3)
        tb4 = Trim(tb4)

        'remove multiple spaces back to single space
        While InStr(1, tb1, "  ") > 0
            tb1 = Replace(tb1, "  ", " ")
        End While
        While InStr(1, tb2, "  ") > 0
            tb2 = Replace(tb2, "  ", " ")
        End While
        While InStr(1, tb3, "  ") > 0
            tb3 = Replace(tb3, "  ", " ")
        End While
        While InStr(1, tb4, "  ") > 0
            tb4 = Replace(tb4, "  ", " ")
        End While

        'encode each field for the link: spaces become +, and & # ? + are escaped
        tb1 = System.Net.WebUtility.UrlEncode(tb1)
        tb2 = System.Net.WebUtility.UrlEncode(tb2)
        tb3 = System.Net.WebUtility.UrlEncode(tb3)
        tb4 = System.Net.WebUtility.UrlEncode(tb4)

        'declare and define link for google maps directions
        Dim linkme As String
        ' Example: "1 Main St", "Springfield" to "5 Oak Rd", "Dover" gives
        ' q=from%3A+1+Main+St+Springfield+to%3A+5+Oak+Rd+Dover, where %3A is an encoded colon.
        linkme = "http://maps.google.com/maps?q=from%3A+" & tb1 & "+" & tb2 & "+to%3A+" & tb3 & "+" & tb4

        'if missing data, just show standard google maps page
        If tb2 = "" Or tb4 = "" Then
            ' Only the city fields are checked, so blank street fields still produce a route link.
            linkme = "http://maps.google.com/"
        End If

        'launch our directions
        Try
            System.Diagnostics.Process.Start(linkme)
        Catch ex As Exception
            MessageBox.Show("Unable to open link!")
        End Try
        ' This runs even when the browser fails to open, so the form hides in both cases.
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
            ' Enter in the last field submits, and Enter in the earlier fields steps through them
            ' in tab order.
            Do_Web()
        End If
    End Sub

End Class
