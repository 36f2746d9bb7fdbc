Public Class Updater
    ''' <summary>
    ''' The newest version's number is one line of text at UPDATEURL. It is compared with this
    ''' program's version; no answer or a text that is not a version number shows the error text,
    ''' so nothing is thrown into Form1_Load.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Dim Latest As Version
            Using Client As New System.Net.WebClient
                Latest = New Version(Client.DownloadString(My.Settings.UPDATEURL).Trim())
            End Using
            If Latest > My.Application.Info.Version Then
                Label1.Text = "A New Version Of Fabrikam Pro-Start Is Available: " & Latest.ToString()
            Else
                Label1.Text = "You Have The Latest Version Of Fabrikam Pro-Start: " & My.Application.Info.Version.ToString()
            End If
        Catch ex As Exception
            Label1.Text = "There Was An Error While Checking For Updates. Please Try Again Later."
        End Try
    End Sub
End Class
