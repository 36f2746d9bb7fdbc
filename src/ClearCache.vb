Public Class ClearCache
    ''' <summary>
    ''' The run history is the only cache: it is cleared in the settings and in the main window's list.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        My.Settings.SHISTORY.Clear()
        My.Settings.Save()
        Form1.ComboBox1.Items.Clear()
        Me.Close()
    End Sub
End Class
