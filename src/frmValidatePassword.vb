''' <summary>
''' Checks a typed password against complexity rules and shows the result in a message box. The
''' button handler rejects an empty box, then calls ValidatePassword requiring length eight and one
''' character of each class, overriding the function's defaults of two. ValidatePassword checks
''' length first, then counts regex matches per class, returning False at the first shortfall.
''' </summary>
Public Class frmValidatePassword

    Private Sub btnValidate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnValidate.Click
        ' An empty box never reaches ValidatePassword.
        If txtValidatePassword.Text = "" Then
            MessageBox.Show("Please fill in password box", "Error")

        Else
            Dim minLength As Integer = 8
            Dim numUpper As Integer = 1
            Dim numLower As Integer = 1
            Dim numNumbers As Integer = 1
            Dim numSpecial As Integer = 1

            Dim passstrong As Boolean = ValidatePassword(txtValidatePassword.Text, minLength, numUpper, numLower, numNumbers, numSpecial)
            If passstrong Then
                MessageBox.Show("Password Strength is good.", "Test Succeeded!")
            Else
                MessageBox.Show("Pasword does not meet complexity requirements", "Password Test Failed!")
            End If
        End If
    End Sub

    Public Function ValidatePassword( _
   ByVal pwd As String, _
   Optional ByVal minLength As Integer = 8, _
   Optional ByVal numUpper As Integer = 2, _
   Optional ByVal numLower As Integer = 2, _
   Optional ByVal numNumbers As Integer = 2, _
   Optional ByVal numSpecial As Integer = 2) As Boolean

        ' Create Regular Expressions to validate complexity.  
        ' The optional numbers passed into the function 
        ' determine the minimum counts required.

        Dim upper As New System.Text.RegularExpressions.Regex("[A-Z]")
        Dim lower As New System.Text.RegularExpressions.Regex("[a-z]")
        Dim number As New System.Text.RegularExpressions.Regex("[0-9]")
        ' Anything not an ASCII letter or digit counts here, including spaces and accented
        ' letters; "Passw0rd!" gives length 9, 1 upper, 6 lower, 1 digit, 1 special, so it passes.
        Dim special As New System.Text.RegularExpressions.Regex("[^a-zA-Z0-9]")

        'Check the length.
        If Len(pwd) < minLength Then Return False

        ' Check for minimum number of occurrences.
        If upper.Matches(pwd).Count < numUpper Then Return False
        If lower.Matches(pwd).Count < numLower Then Return False
        If number.Matches(pwd).Count < numNumbers Then Return False
        If special.Matches(pwd).Count < numSpecial Then Return False

        ' Passed all checks.
        Return True
    End Function

End Class
