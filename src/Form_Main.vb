''' <summary>
''' Hides itself on load and lives as a tray icon, showing a three-second balloon hint unless the
''' command line contains "-noballoon". Double-clicking the icon or choosing Directions shows the
''' Directions form with its start-address box focused; About shows About, and Exit ends the
''' application.
''' </summary>
Public Class Form_Main


    Private Sub Form_Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Visible = False
        NotifyIcon1.Visible = True
        '=====================================
        '  Show Balloon Tip Info
        '=====================================
        Dim commandline As String
        commandline = Get_Command_Line()
        ' Case-insensitive substring match on the joined arguments, so "-NoBalloon" also
        ' suppresses the tip.
        If Not LCase(commandline).Contains("-noballoon") Then
            NotifyIcon1.ShowBalloonTip(3000, "LanreRio Directions", "Use this icon to quickly look up directions!", ToolTipIcon.Info)
        End If


    End Sub
    ''' <summary>
    ''' Appends a space after every argument: arguments a and b give "a b ", and no arguments give
    ''' "".
    ''' </summary>
    Public Function Get_Command_Line()
        Dim Arguments As String = ""
        Dim Arg As String
        For Each Arg In My.Application.CommandLineArgs
            Arguments = Arguments & Arg & " "
        Next

        Return Arguments
    End Function

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Application.Exit()
    End Sub


    Private Sub Button_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        About.Visible = True
    End Sub

    Private Sub NotifyIcon1_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NotifyIcon1.MouseDoubleClick
        ' Focus only works on a visible control, so the form is shown, raised and activated first.
        Directions.Visible = True
        Directions.BringToFront()
        Directions.Activate()
        Directions.TextBox_Start_Address.Focus()

    End Sub

    Private Sub DirectionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DirectionsToolStripMenuItem.Click
        Directions.Visible = True
        Directions.BringToFront()
        Directions.Activate()
        Directions.TextBox_Start_Address.Focus()

    End Sub
End Class
