''' <summary>
''' Checks a typed key against a fixed set of accepted values and records the result as "Yes" or
''' "No" in a machine-wide registry value, moving to the main form on success. Button1 does the
''' check and Button2 closes the form.
''' </summary>
Public Class reg

    ''' <summary>
    ''' Closes the form without touching the registry, so any earlier RegKey value stays.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Exact, case-sensitive string equality on the raw text, so stray spaces fail the match.
        If key.Text = "948111438234890127891401481" Then
            ' Writing under HKEY_LOCAL_MACHINE usually needs administrator rights; without them
            ' SetValue throws and the steps below never run.
            My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\0000808data", "RegKey", "Yes")
            MsgBox("Thankyou for your support and kindness!", MsgBoxStyle.Information, "Registered!")
            ' This form is then only hidden, not closed, so it stays loaded.
            mainfrm.Visible = True
            Me.Visible = False
        ElseIf key.Text = "41892429833358347591874513" Then
            My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\0000808data", "RegKey", "Yes")
            MsgBox("Thankyou for your support and kindness!", MsgBoxStyle.Information, "Registered!")
            mainfrm.Visible = True
            Me.Visible = False
        ElseIf key.Text = "129849078694231461294921749" Then
            My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\0000808data", "RegKey", "Yes")
            MsgBox("Thankyou for your support and kindness!", MsgBoxStyle.Information, "Registered!")
            mainfrm.Visible = True
            Me.Visible = False
        ElseIf key.Text = "0412923144239812348239845" Then
            My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\0000808data", "RegKey", "Yes")
            MsgBox("Thankyou for your support and kindness!", MsgBoxStyle.Information, "Registered!")
            mainfrm.Visible = True
            Me.Visible = False
        ElseIf key.Text = "81290381029830129830129831" Then
            My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\0000808data", "RegKey", "Yes")
            MsgBox("Thankyou for your support and kindness!", MsgBoxStyle.Information, "Registered!")
            mainfrm.Visible = True
            Me.Visible = False
        Else
            ' Any wrong key overwrites RegKey with "No", so a later mistyped key undoes an earlier
            ' registration.
            My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\0000808data", "RegKey", "No")
            MsgBox("Please check the Key provided!", MsgBoxStyle.Critical, "ERROR!")
        End If
    End Sub
End Class
