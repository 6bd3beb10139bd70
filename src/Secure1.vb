Imports Microsoft.Win32
''' <summary>
''' Unlock form that counts each press of the first button as a try and logs the Windows user off at
''' the fifth. Entering the fixed code writes the joined first and second names under the current
''' user's registry key. Other menu items show the computer name and close the form.
''' </summary>
Public Class Secure1
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' The try count lives in the counttries text, so CInt throws if that text isn't a whole
        ' number.
        Dim counterl As Integer = CInt(counttries.Text)
        counterl = counterl + 1
        counttries.Text = CStr(counterl)
        If counterl = 5 Then
            Process.Start("shutdown", "-l -t 00")
            Application.Exit()
        End If
        If codeentrybox.Text = "y7&Eejrfjf^&*&76rQdq" Then

            saveinfo()

        End If

    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        codeentrybox.Text = ""
        Me.Hide()
    End Sub
    Sub saveinfo()
        Dim strKeyPath As String
        Dim strValueName As String
        Dim strValue As String

        ' The two names are joined with no separator, so "Ann" and "Lee" are stored as "AnnLee".
        Dim registeredname As String = firstnamebox.Text.ToString & secndnambox.Text.ToString
        strKeyPath = "SOFTWARE\\Ixravo Ultimate Backgrounds\\Username"
        strValueName = "ifjrub9903v"
        strValue = registeredname
        Dim objRegistryKey As RegistryKey = Registry.CurrentUser
        Dim sumkey As RegistryKey = objRegistryKey.OpenSubKey(strKeyPath, True)
        ' Creating the key when it is missing gives SetValue a writable key.
        If sumkey Is Nothing Then
            sumkey = Registry.CurrentUser.CreateSubKey(strKeyPath)
        End If
        sumkey.SetValue(strValueName, strValue)
        sumkey.Close()

        MsgBox("Program unlocked. Congratulations" & vbCr & "Please restart the progam.")
    End Sub

    Private Sub MyComputerMenuItem_Click(sender As Object, e As EventArgs) Handles MyComputerMenuItem.Click
        Dim computername As String
        computername = My.Computer.Name
        MsgBox("Send this when ordering " & vbCr & computername.ToString)
    End Sub

    Private Sub ExitMenuItem_Click(sender As Object, e As EventArgs) Handles ExitMenuItem.Click
        Me.Close()

    End Sub

End Class
