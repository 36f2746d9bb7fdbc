Public Class Troubleshooter
    ''' <summary>
    ''' Checks what Form1_Load and Refresh Info read, one line each. Each check catches its own
    ''' error. Broken saved settings are the one part a user can mend: they are reset to their
    ''' defaults, and the line says whether they are sound after that.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ListBox1.Items.Clear()
        ListBox1.Items.Add("Computer Information: " & If(Passes(Function() My.Computer.Info.OSFullName <> "" And Environment.UserName <> ""), "Passed", "Failed"))
        ListBox1.Items.Add("Drives: " & If(Passes(Function() System.IO.Directory.GetLogicalDrives.Length > 0), "Passed", "Failed"))
        If Passes(AddressOf SettingsAreSound) Then
            ListBox1.Items.Add("Saved Settings: Passed")
        Else
            Try
                My.Settings.Reset()
                My.Settings.Save()
            Catch ex As Exception
            End Try
            ListBox1.Items.Add("Saved Settings: Failed, " & If(Passes(AddressOf SettingsAreSound), "Restored To Their Defaults", "Could Not Be Restored"))
        End If
    End Sub
    Private Function SettingsAreSound() As Boolean
        Return (My.Settings.CHECKONSTRT = "True" Or My.Settings.CHECKONSTRT = "False") And My.Settings.SHISTORY IsNot Nothing
    End Function
    Private Function Passes(ByVal Check As Func(Of Boolean)) As Boolean
        Try
            Return Check()
        Catch ex As Exception
            Return False
        End Try
    End Function
End Class
