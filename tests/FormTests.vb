Imports System.Reflection
Imports SQLPasswordChanger

''' <summary>
''' Each test runs on one thread under a display (Xvfb) and closes every window it opened.
''' </summary>
Public Class FormTests
    Implements IDisposable

    ''' <summary>
    ''' Closes every form still open after each test so its windows don't carry into the next.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Copies first, since closing a form removes it from Application.OpenForms mid-loop.
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Close()
        Next
    End Sub

    ''' <summary>
    ''' Runs an action while a timer closes each modal dialog that it opens (a message box left
    ''' open would hang the run), and returns their captions in order.
    ''' </summary>
    Private Shared Function Dialogs(action As Action) As List(Of String)
        Dim captions As New List(Of String)
        ' This timer ticks on the test thread, so it fires only while a modal dialog's loop pumps
        ' messages; ending the Using stops it.
        Using t As New Timer With {.Interval = 50}
            AddHandler t.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                       ' Forms opened with Show stay open for the test to inspect.
                                       If f.Modal Then
                                           captions.Add(f.Text)
                                           f.Close()
                                       End If
                                   Next
                               End Sub
            t.Start()
            action()
        End Using
        ' Empty when no modal dialog opened.
        Return captions
    End Function

    Private Shared Function Opened(Of T As Form)() As List(Of T)
        Return Application.OpenForms.OfType(Of T).ToList()
    End Function

    ''' <summary>
    ''' Showing the form puts it in Application.OpenForms, which the Opened and Dialogs helpers
    ''' scan.
    ''' </summary>
    Private Shared Function ShownMain() As frmMain
        Dim f As New frmMain()
        f.Show()
        Return f
    End Function

    ''' <summary>Submit's and Validate!'s minimums: 8 long, one of each class.</summary>
    Private Shared Sub AssertComplexityRules(validate As Func(Of String, Boolean))
        ' Only the first passes; the rest are seven long or lack, in turn, an uppercase letter,
        ' lowercase letter, digit or symbol.
        Assert.True(validate("Passw0rd!"))
        Assert.False(validate("Passw0!"))
        Assert.False(validate("passw0rd!"))
        Assert.False(validate("PASSW0RD!"))
        Assert.False(validate("Password!"))
        Assert.False(validate("Passw0rdd"))
    End Sub

    <Fact>
    Public Sub StartOpensFrmMainAndClosingItEndsTheProgram()
        Dim shown As Form = Nothing
        ' Closes the startup form once Run's loop is going; stopping first keeps the tick from
        ' firing twice.
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   t.Stop()
                                   shown = Application.OpenForms(0)
                                   shown.Close()
                               End Sub
            t.Start()
            ' Run returns only after the closed main form ends the program.
            Call New SQLPasswordChanger.My.MyApplication().Run(New String() {})
        End Using
        Assert.IsType(Of frmMain)(shown)
        Assert.NotNull(shown.Icon)
    End Sub

    <Fact>
    Public Sub SubmitStopsAtTheExpiryCheck()
        Dim f = ShownMain()
        f.txtUserName.Text = "sa"
        f.txtServerName.Text = "localhost"
        f.txtCurrentPassword.Text = "Old#Pass1"
        f.txtNewPassword.Text = "New#Pass2"
        f.txtConfirmNewPassword.Text = "New#Pass2"
        ' Well-formed inputs are expected to raise exactly one dialog captioned "Software Expired"
        ' and leave the progress bar at 1.
        Assert.Equal({"Software Expired"}, Dialogs(AddressOf f.btnSubmit.PerformClick))
        Assert.Equal(1, f.pBar1.Value)
    End Sub

    <Fact>
    Public Sub SubmitComplexityRulesAndTheFunctionDefaults()
        Dim f As New frmMain()
        AssertComplexityRules(Function(p) f.ValidatePassword(p, 8, 1, 1, 1, 1))
        ' The defaults ask for two of each class.
        Assert.False(f.ValidatePassword("Passw0rd!"))
        ' Two uppercase letters, digits and symbols meet the defaults; the password above has one
        ' of each.
        Assert.True(f.ValidatePassword("PAssw00rd!!"))
    End Sub

    <Fact>
    Public Sub VerifyPasswordKeepsOneWindow()
        Dim f = ShownMain()
        f.btnVerifyPassword.PerformClick()
        Dim first = Assert.Single(Opened(Of frmValidatePassword)())
        f.btnVerifyPassword.PerformClick()
        Assert.Same(first, Assert.Single(Opened(Of frmValidatePassword)()))
    End Sub

    <Fact>
    Public Sub ValidateReportsAnEmptyBoxAStrongAndAWeakPassword()
        Dim f As New frmValidatePassword()
        f.Show()
        ' An empty box, a password meeting the minimums, then one lacking uppercase, digit and
        ' symbol each raise one captioned dialog.
        Assert.Equal({"Error"}, Dialogs(AddressOf f.btnValidate.PerformClick))
        f.txtValidatePassword.Text = "Passw0rd!"
        Assert.Equal({"Test Succeeded!"}, Dialogs(AddressOf f.btnValidate.PerformClick))
        f.txtValidatePassword.Text = "password"
        Assert.Equal({"Password Test Failed!"}, Dialogs(AddressOf f.btnValidate.PerformClick))
    End Sub

    <Fact>
    Public Sub ValidateComplexityRules()
        Dim f As New frmValidatePassword()
        AssertComplexityRules(Function(p) f.ValidatePassword(p, 8, 1, 1, 1, 1))
    End Sub

    <Fact>
    Public Sub LinkFailureShowsTheCodesOwnMessage()
        Dim f = ShownMain()
        ' OnLinkClicked is protected, so reflection calls it with the label's first link to raise
        ' LinkClicked as a user click would.
        Dim click As Action = Sub() GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance) _
            .Invoke(f.llblSite, {New LinkLabelLinkClickedEventArgs(f.llblSite.Links(0))})
        ' One dialog with an empty caption is expected, and the link is marked visited.
        Assert.Equal({""}, Dialogs(click))
        Assert.True(f.llblSite.LinkVisited)
    End Sub

    <Fact>
    Public Sub HelpKeepsOneWindow()
        Dim f = ShownMain()
        f.HelpToolStripMenuItem.PerformClick()
        f.HelpToolStripMenuItem.PerformClick()
        ' Two clicks still leave a single help window open.
        Assert.Single(Opened(Of frmHelp)())
    End Sub

    <Fact>
    Public Sub RequirementsOpensWithItsPasswordText()
        Dim f = ShownMain()
        f.RequirementsToolStripMenuItem.PerformClick()
        ' Exactly one frmRequirements must open, with text already in RTBR4.
        Assert.NotEmpty(Assert.Single(Opened(Of frmRequirements)()).RTBR4.Text)
    End Sub

    <Fact>
    Public Sub AboutShowsTheVersionAndAClosedOneIsReplaced()
        Dim f = ShownMain()
        f.AboutToolStripMenuItem.PerformClick()
        Dim first = Assert.Single(Opened(Of frmAbout)())
        ' The label must contain the version of the assembly that defines frmAbout.
        Assert.Contains(GetType(frmAbout).Assembly.GetName().Version.ToString(), first.lblVersion.Text)
        first.Close()
        f.AboutToolStripMenuItem.PerformClick()
        ' After closing, the menu must open a new instance, not return the closed one.
        Assert.NotSame(first, Assert.Single(Opened(Of frmAbout)()))
    End Sub
End Class
