' Main launcher window: runs a typed command or a browsed file through Process.Start, keeps a
' saved history of typed commands, and shows OS, user and per-drive details. Success or failure
' appears as an icon and a label that timer ticks hide again. Each of the two timers counts up in
' a label's text, which a handler first resets to "0000". The startup-update choice lives in
' My.Settings.CHECKONSTRT; the click handler writes it and the UOS timer copies it into the menu
' check mark.
Imports System.IO
Public Class Form1
    ''' <summary>
    ''' Sets up the window, runs an update check if the startup setting allows it, and refills the
    ''' command box from the saved history.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' A height of 230 keeps the drive panel hidden; 369 is the expanded height set by
            ' DriveInfoToolStripMenuItem_Click.
            Me.Height = 230
            DriveInfoToolStripMenuItem.Checked = False
            Label5.Visible = False
            PictureBox2.Visible = False
            Label15.Visible = False
            PictureBox3.Visible = False
            ' Shows the form before the Updater form is opened, so both windows are on screen.
            Me.Show()
            os.Text = My.Computer.Info.OSFullName & My.Computer.Info.OSVersion
            acc.Text = "You Are Currently Logged In As " & Environment.UserName
            ComboBox2.Items.AddRange(Directory.GetLogicalDrives)
            Label17.Text = My.Settings.CHECKONSTRT
            ' The setting is compared as the text "False"; any other value opens the Updater and
            ' clicks its Button1 as if the user had.
            If Label17.Text = "False" Then
            Else
                Updater.Show()
                Updater.Button1.PerformClick()
            End If
            ' From here on the timer keeps the startup menu check mark in step with the setting.
            UOS.Enabled = True
            For Each Entry As String In My.Settings.SHISTORY
                ComboBox1.Items.Add(Entry)
            Next
        Catch ex As Exception
            ' Any failure during loading, including a failed update start, ends up in this one
            ' message.
            ProStartError.TextBox1.Text = "There Was An Error While Trying To Load Fabrikam Pro-Start. Please Try Again Later."
            ProStartError.Show()
        End Try
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' Whatever text is in the box goes straight to Process.Start, so a program path, a
            ' document or a URL all work; a failure jumps to the Catch.
            Process.Start(ComboBox1.Text)
            ' Only commands that started are added to the saved history, and each run adds an
            ' entry, so repeats appear more than once.
            My.Settings.SHISTORY.Add(ComboBox1.Text)
            My.Settings.Save()
            My.Settings.Reload()
            ComboBox1.Items.Add(ComboBox1.Text)
            ComboBox1.Text = ""
            ' Resets the counter that STAT_Tick uses to decide when to hide the status icon.
            Label7.Text = "0000"
            PictureBox2.Image = My.Resources.blue_checkmark_icon
            Label5.Text = "Success"
            PictureBox2.Visible = True
            Label5.Visible = True
            STAT.Start()
        Catch ex As Exception
            ComboBox1.Text = ""
            Label7.Text = "0000"
            PictureBox2.Image = My.Resources.red_x_icon
            Label5.Text = "Failed"
            PictureBox2.Visible = True
            Label5.Visible = True
            STAT.Start()
        End Try
    End Sub
    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        ' Opens the menu just under the label, as a drop-down.
        ContextMenuStrip2.Show(Label2, 0, Label2.Height)
    End Sub
    Private Sub ClearCacheToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearCacheToolStripMenuItem1.Click
        ClearCache.Show()
    End Sub
    Private Sub RefreshInfoToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshInfoToolStripMenuItem1.Click
        Try
            os.Text = My.Computer.Info.OSFullName & My.Computer.Info.OSVersion
            acc.Text = "You Are Currently Logged In As " & Environment.UserName
            ' Clears the list before re-adding drives so that entries are not doubled.
            ComboBox2.Items.Clear()
            ComboBox2.Items.AddRange(Directory.GetLogicalDrives)
        Catch ex As Exception
            ProStartError.TextBox1.Text = "There Was An Error While Finding Computer Information. Please Try Again Later."
            ProStartError.Show()
        End Try
    End Sub
    Private Sub ComboBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBox1.KeyDown
        If e.KeyCode = Keys.Enter Then
            Button1.PerformClick()
            ' Stops the Enter key from reaching the combo box after the run has been triggered.
            e.SuppressKeyPress = True
        End If
    End Sub
    Private Sub STAT_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles STAT.Tick
        ' The label's text is the counter: VB converts it to a number, adds 0.1 and writes it
        ' back, so "0000" becomes "0.1", then "0.2".
        Label7.Text = Label7.Text + 0.1
        ' The text is compared as a number; the status is hidden and the timer stopped once it
        ' equals 12.
        If Label7.Text = 12 Then
            PictureBox2.Visible = False
            Label5.Visible = False
            Label7.Text = "0000"
            STAT.Stop()
        End If
    End Sub
    Private Sub BrowseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BrowseToolStripMenuItem.Click
        Dim OpenFileDialog1 As New OpenFileDialog
        OpenFileDialog1.Title = "Fabrikam Pro-Start"
        OpenFileDialog1.Filter = "All Files(*.*)|*.*|Applications(*.exe)|*.exe"
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Try
                ' Files picked here start minimized and, unlike typed commands, are not added to
                ' the history.
                Process.Start(New ProcessStartInfo(OpenFileDialog1.FileName) With {.WindowStyle = ProcessWindowStyle.Minimized})
                Label7.Text = "0000"
                PictureBox2.Image = My.Resources.blue_checkmark_icon
                Label5.Text = "Success"
                PictureBox2.Visible = True
                Label5.Visible = True
                STAT.Start()
            Catch ex As Exception
                Label7.Text = "0000"
                PictureBox2.Image = My.Resources.red_x_icon
                Label5.Text = "Failed"
                PictureBox2.Visible = True
                Label5.Visible = True
                STAT.Start()
            End Try
        Else

        End If
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Resets the counter that DITIME_Tick reads before it is restarted below.
        Label16.Text = "0000"
        Try
            Dim Drive As System.IO.DriveInfo
            ' A drive that is not ready, or no selection at all, throws and lands in the Catch,
            ' which clears every detail label.
            Drive = My.Computer.FileSystem.GetDriveInfo(ComboBox2.SelectedItem)
            Label9.Text = "Drive: " & Drive.Name
            Label10.Text = "Name: " & Drive.VolumeLabel
            ' Sizes use decimal gigabytes, so 500,000,000,000 free bytes show as 500 GB.
            Label11.Text = "Free Space: " & Drive.AvailableFreeSpace / 1000000000 & " GB"
            Label12.Text = "Total Size: " & Drive.TotalSize / 1000000000 & " GB"
            Label13.Text = "Drive Format: " & Drive.DriveFormat
            Label14.Text = "Drive Type: " & Drive.DriveType.ToString()
            Label15.Text = "Success"
            PictureBox3.Image = My.Resources.blue_checkmark_icon
            Label15.Visible = True
            PictureBox3.Visible = True
            DITIME.Start()
        Catch ex As Exception
            Label9.Text = ""
            Label10.Text = ""
            Label11.Text = ""
            Label12.Text = ""
            Label13.Text = ""
            Label14.Text = ""
            Label15.Text = "Failed"
            PictureBox3.Image = My.Resources.red_x_icon
            Label15.Visible = True
            PictureBox3.Visible = True
            DITIME.Start()
        End Try
    End Sub
    Private Sub DITIME_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DITIME.Tick
        ' Same text-based counter as STAT_Tick, but the drive status hides at 10 instead of 12.
        Label16.Text = Label16.Text + 0.1
        If Label16.Text = 10 Then
            Label15.Visible = False
            PictureBox3.Visible = False
            Label16.Text = "0000"
            DITIME.Stop()
        End If
    End Sub
    Private Sub DriveInfoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DriveInfoToolStripMenuItem.Click
        ' The check mark records whether the drive panel is open; both branches hide the drive
        ' status icon.
        If DriveInfoToolStripMenuItem.Checked Then
            Me.Height = 230
            DriveInfoToolStripMenuItem.Checked = False
            PictureBox3.Visible = False
            Label15.Visible = False
        Else
            Me.Height = 369
            DriveInfoToolStripMenuItem.Checked = True
            PictureBox3.Visible = False
            Label15.Visible = False
        End If
    End Sub
    Private Sub ComboBox2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBox2.KeyDown
        If e.KeyCode = Keys.Enter Then
            Button2.PerformClick()
            e.SuppressKeyPress = True
        End If
    End Sub
    Private Sub CheckNowToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckNowToolStripMenuItem1.Click
        Updater.Show()
    End Sub
    Private Sub UOS_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UOS.Tick
        ' Runs on every tick, so the check mark follows the setting shortly after
        ' CheckOnStartupToolStripMenuItem1_Click changes it.
        If My.Settings.CHECKONSTRT = False Then
            CheckOnStartupToolStripMenuItem1.Checked = False
        Else
            CheckOnStartupToolStripMenuItem1.Checked = True
        End If
    End Sub
    Private Sub CheckOnStartupToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckOnStartupToolStripMenuItem1.Click
        ' Writes the opposite of the current check mark and leaves the check mark itself for
        ' UOS_Tick to update.
        If CheckOnStartupToolStripMenuItem1.Checked Then
            ' Stored as text, which Form1_Load compares against "False".
            My.Settings.CHECKONSTRT = "False"
            My.Settings.Save()
            My.Settings.Reload()
        Else
            My.Settings.CHECKONSTRT = "True"
            My.Settings.Save()
            My.Settings.Reload()
        End If
    End Sub
    Private Sub WhatsNewToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WhatsNewToolStripMenuItem1.Click
        WhatsNew.Show()
    End Sub
    Private Sub NeedHelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NeedHelpToolStripMenuItem.Click
        Help.Show()
    End Sub
    ''' <summary>
    ''' End stops the whole process at once, without the usual form closing events.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        End
    End Sub
    Private Sub TroubleshootProStartToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TroubleshootProStartToolStripMenuItem.Click
        Troubleshooter.Show()
    End Sub
End Class
