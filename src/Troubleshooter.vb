Public Class Troubleshooter
    ''' <summary>
    ''' Checks what Form1_Load and Refresh Info read, one line each. Each check catches its own
    ''' error. Broken saved settings are the one part a user can mend: they are reset to their defaults.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ListBox1.Items.Clear()
        ListBox1.Items.Add("Computer Information: " & Result(Passes(Function() My.Computer.Info.OSFullName <> "" And Environment.UserName <> "")))
        ListBox1.Items.Add("Drives: " & Result(Passes(Function() System.IO.Directory.GetLogicalDrives.Length > 0)))
        If Passes(Function() (My.Settings.CHECKONSTRT = "True" Or My.Settings.CHECKONSTRT = "False") And My.Settings.SHISTORY IsNot Nothing) Then
            ListBox1.Items.Add("Saved Settings: Passed")
        Else
            Try
                My.Settings.Reset()
                My.Settings.Save()
                ListBox1.Items.Add("Saved Settings: Failed, Restored To Their Defaults")
            Catch ex As Exception
                ListBox1.Items.Add("Saved Settings: Failed, Could Not Be Restored")
            End Try
        End If
    End Sub
    Private Function Passes(ByVal Check As Func(Of Boolean)) As Boolean
        Try
            Return Check()
        Catch ex As Exception
            Return False
        End Try
    End Function
    Private Function Result(ByVal Passed As Boolean) As String
        Return If(Passed, "Passed", "Failed")
    End Function
End Class
