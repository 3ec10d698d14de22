' Drives a form that changes a SQL Server login's password. The submit handler checks the entered
' fields in a fixed order and runs ValidatePassword for complexity. It then logs on with the
' current password and runs sp_password with the old and new passwords as parameters. A progress
' bar advances one step per passed check, and every failure jumps to a shared exit label that
' resets it. The other handlers keep one instance each of several helper forms, reusing a live one
' and recreating it after it has been closed, and open a web link.
Imports System.Data.SqlClient
Imports System.Text.RegularExpressions

Public Class frmMain


    ''' <summary>
    ''' Each check either advances pBar1 or shows a message and jumps to ExitSub, so the order of
    ''' the checks decides which message the user sees first. The database is contacted only after
    ''' every local check has passed.
    ''' </summary>
    Private Sub btnSubmit_Click(sender As Object, e As EventArgs) Handles btnSubmit.Click
        pBar1.Visible = True
        ' The range runs from 1 to 15 with a step of 1. On the success path PerformStep is called
        ' sixteen times, so the value reaches 15 right after ExecuteScalar returns. ProgressBar
        ' holds the last two steps at Maximum.
        pBar1.Minimum = 1
        pBar1.Maximum = 15
        pBar1.Value = 1
        pBar1.Step = 1


        Dim sql_conn As SqlConnection
        Dim sql_Command As SqlCommand

        Dim ConnectionString As String
        Dim CurrentPassword As String
        Dim ConfirmPassword As String
        Dim NewPassword As String

        Dim TestPassword2 As String

        Dim ServerName As String
        Dim UserName As String

        Dim TodaysDate As Date = DateAndTime.Today
        Dim YearTest As String
        YearTest = TodaysDate.Year.ToString


        ' Both sides are strings, so this is a text comparison, which orders four-digit years the
        ' same way numbers do. When it holds, the handler shows the expiry message and stops
        ' before any input is read.
        If YearTest >= "2007" Then
            MessageBox.Show("You must contact the vendor http://www.priderex.com  to obtain a new copy of the software", "Software Expired")
            GoTo ExitSub

        End If
        '**********************************************************
        '*  All the password change code
        '*  Nov 19, 2010
        '**********************************************************
        If txtUserName.Text <> "" Then
            UserName = txtUserName.Text
        Else
            MsgBox("UserName is empty; please fill in", MsgBoxStyle.ApplicationModal + MsgBoxStyle.Information, "Empty box")
            GoTo ExitSub
        End If

        ' The user name check above does not step the bar; the server check is the first one that
        ' does.
        If txtServerName.Text <> "" Then
            ServerName = txtServerName.Text
            pBar1.PerformStep()
        Else
            MsgBox("Server is empty; please fill in", MsgBoxStyle.ApplicationModal + MsgBoxStyle.Information, "Empty box")
            GoTo ExitSub
        End If

        If txtServerName.Text <> "" Then
            ServerName = txtServerName.Text
            pBar1.PerformStep()
        Else
            MsgBox("Server is empty; please fill in", MsgBoxStyle.ApplicationModal + MsgBoxStyle.Information, "Empty box")
            GoTo ExitSub
        End If
        '**********************************************************
        '*  Get Current Password txtCurrentPassword
        '**********************************************************
        If txtCurrentPassword.Text <> "" Then
            CurrentPassword = txtCurrentPassword.Text
            pBar1.PerformStep()
        Else
            MsgBox("Current Password is empty; please fill in", MsgBoxStyle.ApplicationModal + MsgBoxStyle.Information, "Empty box")
            GoTo ExitSub
        End If

        '**********************************************************
        '* Get New Password txtNewPassword
        '**********************************************************
        If txtNewPassword.Text <> "" Then
            TestPassword2 = txtNewPassword.Text
            pBar1.PerformStep()
        Else
            MsgBox("New Password is empty; please fill in", MsgBoxStyle.ApplicationModal + MsgBoxStyle.Information, "Empty box")
            GoTo ExitSub

        End If
        '**********************************************************
        '*  Verify that the New Password is at least 8 Characters long
        '*
        '**********************************************************
        If txtNewPassword.Text.Length < 8 Then
            MsgBox("New Password must be at least 8 charachters long", MsgBoxStyle.ApplicationModal + MsgBoxStyle.Information, "Requirement")
            GoTo ExitSub

        End If
        ' Reached only when the new password is non-empty and at least eight characters long.
        pBar1.PerformStep()

        '************************************************************
        '* Verify if Confirmed Password is empty or has data; if has data
        '* get it and put into ConfirmPassword variable
        '*************************************************************
        If txtConfirmNewPassword.Text <> "" Then
            ConfirmPassword = txtConfirmNewPassword.Text
            pBar1.PerformStep()
        Else
            ' An empty confirmation shows this message but does not exit. The mismatch test
            ' further down then stops the handler, because the new password is already known to be
            ' non-empty.
            MsgBox("Please Confirm Password", MsgBoxStyle.ApplicationModal + MsgBoxStyle.Information, "Empty box")
        End If
        '*************************************************************
        '* Confirmed Password is empty; goes on
        '**************************************************************
        If CurrentPassword = TestPassword2 Then
            MsgBox("Passwords must be different!", MsgBoxStyle.ApplicationModal + MsgBoxStyle.Information, "Requirement")
            GoTo ExitSub

        End If
        pBar1.PerformStep()

        '*************************************************************
        '* Verify if both New and Confirmed Passwords are same
        '*************************************************************
        '*************************************************************
        '* Collect Confirmed Password from textbox txtConfirmNewPassword
        '*************************************************************
        ConfirmPassword = txtConfirmNewPassword.Text
        ' A confirmation that differs from the new password ends the handler here, before any
        ' connection is made.
        If ConfirmPassword <> TestPassword2 Then
            MsgBox("Passwords did not match!", MsgBoxStyle.ApplicationModal + MsgBoxStyle.Information, "Requirement")
            GoTo ExitSub

        End If
        pBar1.PerformStep()

        NewPassword = ConfirmPassword
        ' These minimums of one per character class replace ValidatePassword's optional defaults
        ' of two. minLength repeats the eight-character check made earlier.
        Dim minLength As Integer = 8
        Dim numUpper As Integer = 1
        Dim numLower As Integer = 1
        Dim numNumbers As Integer = 1
        Dim numSpecial As Integer = 1
        pBar1.PerformStep()
        If ((ValidatePassword(NewPassword, minLength, numUpper, numLower, numNumbers, numSpecial)) = False) Then
            MessageBox.Show("Pasword does not meet complexity requirements", "Password Test Failed!")
            GoTo ExitSub

        End If
        pBar1.PerformStep()
        '*************************************************************
        '* Create a New Connecion
        '*************************************************************
        Dim ConnectionBuilder As New SqlConnectionStringBuilder()
        ' Logging on with the current password is what proves it. A wrong server, user name or
        ' password makes Open throw, and all three cases are reported as a single logon failure.
        ConnectionBuilder.DataSource = ServerName
        ' An empty initial catalog leaves the choice of database to the login's default on the
        ' server.
        ConnectionBuilder.InitialCatalog = ""
        ConnectionBuilder.UserID = UserName
        ConnectionBuilder.Password = CurrentPassword
        ConnectionString = ConnectionBuilder.ConnectionString

        sql_conn = New SqlConnection(ConnectionString)

        'Create SQL Command
        sql_Command = New SqlCommand()

        'Seting command Properties
        sql_Command.CommandTimeout = 15
        sql_Command.Connection = sql_conn
        sql_Command.CommandType = CommandType.Text

        Try
            ' If Open fails, the connection was never opened, so this path jumps out without
            ' calling Close.
            sql_conn.Open()
        Catch oEx As Exception
            MessageBox.Show("Logon Failed: Incorrect Server/User Name/Password", "Error")
            GoTo ExitSub
        End Try
        pBar1.PerformStep()

        '*************************************************************
        '* Pass both passwords to the stored procedure as parameters
        '*************************************************************
        sql_Command.CommandText = "EXEC sp_password @old, @new"
        ' The passwords travel as parameter values instead of being part of the command text, so
        ' quotes or other characters in them cannot change the statement.
        sql_Command.Parameters.AddWithValue("@old", CurrentPassword)
        sql_Command.Parameters.AddWithValue("@new", NewPassword)
        pBar1.PerformStep()
        If sql_conn.State = ConnectionState.Open Then
            pBar1.PerformStep()
            Try
                ' The returned value is discarded. Only an exception counts as failure; its
                ' message is shown and the connection is closed before exiting.
                sql_Command.ExecuteScalar()
            Catch oEx As Exception
                MessageBox.Show(oEx.Message, "Error Connecting")
                sql_conn.Close()
                GoTo ExitSub
            End Try
            pBar1.PerformStep()

            '*************************************************************
            '* Notify user that the Password was Changed
            '*************************************************************
            pBar1.PerformStep()
            MsgBox("Password has been changed", MsgBoxStyle.ApplicationModal + MsgBoxStyle.Information, "Password Changed!")
            pBar1.PerformStep()
            Console.WriteLine("Password has been Changed")
            pBar1.Value = 1
            sql_conn.Close()
        Else
            MsgBox(Err.Description)
        End If
ExitSub:
        ' Reached from every failure branch and by falling through after success, so the bar
        ' returns to its minimum whether or not the password changed.
        pBar1.Value = 1

    End Sub
    ''' <summary>
    ''' Holds the single validation form this window opens. The reference stays set after that form
    ''' is closed, which is why the handler also checks IsDisposed.
    ''' </summary>
    Private WithEvents ValidatePasswordForm As frmValidatePassword
    Private Sub btnVerifyPassword_Click(sender As Object, e As EventArgs) Handles btnVerifyPassword.Click

        ' Three cases are handled. A live form is restored from minimized and brought forward. A
        ' closed, disposed form is replaced with a new one. With no form yet, one is created and
        ' shown modelessly.
        If Not IsNothing(ValidatePasswordForm) Then
            If Not ValidatePasswordForm.IsDisposed Then
                ValidatePasswordForm.WindowState = FormWindowState.Normal
                ValidatePasswordForm.BringToFront()
            Else
                ValidatePasswordForm = New frmValidatePassword()
                ValidatePasswordForm.Show()
            End If
        Else
            ValidatePasswordForm = New frmValidatePassword()
            ValidatePasswordForm.Show()

        End If

    End Sub
    ''' <summary>
    ''' Any exception from VisitLink, such as when nothing can open the address, is turned into a
    ''' message box instead of escaping the event.
    ''' </summary>
    Private Sub llblSite_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles llblSite.LinkClicked
        Try
            VisitLink()
        Catch ex As Exception
            MessageBox.Show("Unable to open link that was clicked.")
        End Try

    End Sub
    Public Sub VisitLink()
        ' Change the color of the link text by setting LinkVisited
        ' to True.
        llblSite.LinkVisited = True
        ' Passing an address to Process.Start hands it to the shell, which opens it in the default
        ' browser.
        System.Diagnostics.Process.Start("http://www.priderex.com")
    End Sub

    ''' <summary>
    ''' Returns False at the first rule that fails, so the order of the tests does not change the
    ''' result, only how much work is done. For example, "Abcdefg1!" has length 9 and one upper, six
    ''' lower, one digit and one special character. It passes with the submit handler's minimums of
    ''' one, but fails under the defaults because one upper case letter is fewer than two.
    ''' </summary>
    Function ValidatePassword(ByVal pwd As String, Optional ByVal minLength As Integer = 8, Optional ByVal numUpper As Integer = 2, Optional ByVal numLower As Integer = 2, Optional ByVal numNumbers As Integer = 2, Optional ByVal numSpecial As Integer = 2) As Boolean

        ' Create the regular expressions to check for upper case, lower case, numbers, and special characters
        Dim upper As Regex = New Regex("[A-Z]")
        Dim lower As Regex = New Regex("[a-z]")
        ' The letter classes cover only ASCII. Spaces, punctuation and accented letters all fall
        ' into the special class below.
        Dim number As Regex = New Regex("[0-9]")
        ' Since special characters are different on different keyboards, define special characters as anything not in the other three
        Dim special As Regex = New Regex("[^a-zA-Z0-9]")

        ' Test the length of the password
        If Len(pwd) < minLength Then
            ' Len counts characters in the string, so this applies the same length rule as the
            ' submit handler when minLength is 8.
            Return False
        End If

        ' Check for minimum number of occurances
        If upper.Matches(pwd).Count < numUpper Then
            ' Matches counts every single-character occurrence, so the position of the characters
            ' in the password does not matter, only how many there are.
            Return False
        End If
        If lower.Matches(pwd).Count < numLower Then
            Return False
        End If
        If number.Matches(pwd).Count < numNumbers Then
            Return False
        End If
        ' A password made only of letters and digits yields zero special matches and fails
        ' whenever numSpecial is at least one.
        If special.Matches(pwd).Count < numSpecial Then
            Return False
        End If

        ' If the function hasn't returned false yet, then the password meets all the requirements.
        Return True

    End Function

    ''' <summary>
    ''' The help form follows the same single-instance pattern as the validation form, using its own
    ''' reference and IsDisposed check.
    ''' </summary>
    Private WithEvents HelpForm As frmHelp
    Private Sub HelpToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HelpToolStripMenuItem.Click

        If Not IsNothing(HelpForm) Then
            If Not HelpForm.IsDisposed Then
                HelpForm.WindowState = FormWindowState.Normal
                HelpForm.BringToFront()
            Else
                HelpForm = New frmHelp()
                HelpForm.Show()
            End If
        Else
            HelpForm = New frmHelp()
            HelpForm.Show()

        End If


    End Sub

    ''' <summary>
    ''' The field has the same name as its form type. Inside the handler, New frmRequirements()
    ''' still creates the form, and the field keeps the current instance.
    ''' </summary>
    Private WithEvents frmRequirements As frmRequirements
    Private Sub RequirementsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RequirementsToolStripMenuItem.Click

        If Not IsNothing(frmRequirements) Then
            If Not frmRequirements.IsDisposed Then
                frmRequirements.WindowState = FormWindowState.Normal
                frmRequirements.BringToFront()
            Else
                frmRequirements = New frmRequirements()
                frmRequirements.Show()
            End If
        Else
            frmRequirements = New frmRequirements()
            frmRequirements.Show()

        End If
    End Sub

    ''' <summary>
    ''' As with the other helper forms, closing the About window disposes it, and the next click
    ''' creates a fresh instance instead of reusing the old one.
    ''' </summary>
    Private WithEvents frmAbout As frmAbout
    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click
        If Not IsNothing(frmAbout) Then
            If Not frmAbout.IsDisposed Then
                frmAbout.WindowState = FormWindowState.Normal
                frmAbout.BringToFront()
            Else
                frmAbout = New frmAbout()
                frmAbout.Show()
            End If
        Else
            frmAbout = New frmAbout()
            frmAbout.Show()

        End If

    End Sub

End Class
