<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program through the windows it opens itself (the My.Forms default instances). Each
''' test starts Form1 with known settings; the settings found before it are saved back after it.
''' </summary>
Public Class ProStartTests
    Implements IDisposable

    ''' <summary>
    ''' This is the same default settings object the program reads, so whatever a test writes here
    ''' is what Form1_Load sees.
    ''' </summary>
    Private ReadOnly Settings As NorroDex.My.MySettings = NorroDex.My.MySettings.Default
    ''' <summary>
    ''' xUnit builds a new instance for each test, so these snapshots are taken before each test and
    ''' Dispose restores them after it.
    ''' </summary>
    Private ReadOnly FoundCheck As String = Settings.CHECKONSTRT
    Private ReadOnly FoundUrl As String = Settings.UPDATEURL
    ''' <summary>
    ''' The history is copied into an array because Start replaces the collection, so holding a
    ''' reference to it would not keep the old names.
    ''' </summary>
    Private ReadOnly FoundHistory As String() = Settings.SHISTORY.Cast(Of String).ToArray()
    ''' <summary>
    ''' GetTempFileName creates an empty file. Start points UPDATEURL at it as a file URI, so the
    ''' Updater reads the version from disk.
    ''' </summary>
    Private ReadOnly VersionFile As String = IO.Path.GetTempFileName()

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Windows are closed before the settings are restored, so no open window acts on the test
        ' values.
        CloseAll()
        Settings.CHECKONSTRT = FoundCheck
        Settings.UPDATEURL = FoundUrl
        ' A new collection is built because a test may have left SHISTORY as Nothing.
        Settings.SHISTORY = New Specialized.StringCollection
        Settings.SHISTORY.AddRange(FoundHistory)
        Settings.Save()
        ' File.Delete does not throw on a missing file, and
        ' CheckNowTellsOfANewerVersionTheLatestOrAFailedCheck deletes it itself.
        IO.File.Delete(VersionFile)
    End Sub

    Private Sub CloseAll()
        ' Closing a form removes it from OpenForms, so the list is copied first; looping over the
        ' live collection would fail as it changes.
        For Each Open As Form In Application.OpenForms.Cast(Of Form).ToArray()
            Open.Close()
        Next
    End Sub

    ''' <summary>Saves the settings and starts the main window as the program does; a Nothing history is a broken setting.</summary>
    Private Function Start(ByVal CheckOnStart As String, ByVal ParamArray History As String()) As Form1
        Settings.CHECKONSTRT = CheckOnStart
        Settings.UPDATEURL = New Uri(VersionFile).AbsoluteUri
        ' An explicit Nothing argument arrives as a null ParamArray and leaves the history broken.
        ' Start("False") passes an empty array and gives an empty collection.
        Settings.SHISTORY = Nothing
        If History IsNot Nothing Then
            Settings.SHISTORY = New Specialized.StringCollection
            Settings.SHISTORY.AddRange(History)
        End If
        ' The settings must be saved before Show, because showing the form runs Form1_Load, which
        ' reads them.
        Settings.Save()
        NorroDex.My.MyProject.Forms.Form1.Show()
        ' After CloseAll, the default instance is disposed, so this access builds a fresh Form1.
        Return NorroDex.My.MyProject.Forms.Form1
    End Function

    Private Sub Raise(ByVal Target As Object, ByVal Handler As String, ByVal Args As EventArgs, Optional ByVal Times As Integer = 1)
        For i = 1 To Times
            ' The protected On* methods are called by reflection to raise the control's own
            ' events. Times repeats the call, for example to count timer ticks.
            Target.GetType().GetMethod(Handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Target, {Args})
        Next
    End Sub

    Private Function Colour(ByVal Picture As PictureBox) As Integer
        ' Colours are compared as ARGB integers because Color equality also compares names.
        Return CType(Picture.Image, Bitmap).GetPixel(0, 0).ToArgb()
    End Function

    <Fact>
    Public Sub StartFillsTheWindowAndChecksForUpdatesUnlessTurnedOff()
        ' 99.0 is newer than the program's version, so the Updater reports an update.
        IO.File.WriteAllText(VersionFile, "99.0")
        Dim Main = Start("True", "notepad", "true")
        ' 230 is the height with the drive panel closed; it is 369 when the panel is open.
        Assert.Equal(230, Main.Height)
        Assert.Equal("You Are Currently Logged In As " & Environment.UserName, Main.acc.Text)
        Assert.Equal(IO.Directory.GetLogicalDrives(), Main.ComboBox2.Items.Cast(Of String))
        Assert.Equal({"notepad", "true"}, Main.ComboBox1.Items.Cast(Of String))
        Assert.Equal("A New Version Of Fabrikam Pro-Start Is Available: 99.0", NorroDex.My.MyProject.Forms.Updater.Label1.Text)
        Assert.Empty(Application.OpenForms.OfType(Of ProStartError))
        CloseAll()
        ' With the flag set to "False", loading must not open the Updater.
        Start("False")
        Assert.Empty(Application.OpenForms.OfType(Of Updater))
    End Sub

    <Fact>
    Public Sub RunSavesTheNameOnlyWhenItStarts()
        Dim Main = Start("False")
        ' "true" is a program that starts and exits at once, so the run succeeds.
        Main.ComboBox1.Text = "true"
        Main.Button1.PerformClick()
        Assert.Equal("Success", Main.Label5.Text)
        Assert.Equal(Color.Blue.ToArgb(), Colour(Main.PictureBox2))
        ' After a successful start, the name is saved and listed.
        Assert.Equal({"true"}, Settings.SHISTORY.Cast(Of String))
        Assert.Equal({"true"}, Main.ComboBox1.Items.Cast(Of String))
        ' The random suffix makes sure no program with this name exists.
        Main.ComboBox1.Text = "no-such-program-" & Guid.NewGuid().ToString()
        Raise(Main.ComboBox1, "OnKeyDown", New KeyEventArgs(Keys.Enter))
        Assert.Equal("Failed", Main.Label5.Text)
        Assert.Equal(Color.Red.ToArgb(), Colour(Main.PictureBox2))
        ' A failed start clears the box and leaves the saved history unchanged.
        Assert.Equal("", Main.ComboBox1.Text)
        Assert.Equal({"true"}, Settings.SHISTORY.Cast(Of String))
    End Sub

    <Fact>
    Public Sub BrowseStartsTheChosenProgram()
        Dim Main = Start("False")
        ' ShowDialog blocks this thread, so a timer fires inside the dialog's message loop and
        ' fills in the dialog. The timer stops first, so it acts only once.
        Dim Chooser As New Timer With {.Interval = 200, .Enabled = True}
        AddHandler Chooser.Tick, Sub()
                                     Dim Dialog = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(Open) Open.Modal)
                                     If Dialog Is Nothing Then Return
                                     Chooser.Stop()
                                     Dim Parts = Descendants(Dialog)
                                     ' The editable combo box is taken as the file name box. The
                                     ' "&" is removed from button texts because it marks an access
                                     ' key.
                                     Parts.OfType(Of ComboBox).First(Function(Box) Box.DropDownStyle = ComboBoxStyle.DropDown).Text = "/bin/true"
                                     Parts.OfType(Of Button).First(Function(Part) Part.Text.Replace("&", "") = "Open").PerformClick()
                                 End Sub
        Main.BrowseToolStripMenuItem.PerformClick()
        Assert.True(Main.Label5.Visible)
        Assert.Equal("Success", Main.Label5.Text)
    End Sub

    Private Function Descendants(ByVal Parent As Control) As IEnumerable(Of Control)
        ' The result is depth-first, with each parent before its children.
        Return Parent.Controls.Cast(Of Control).SelectMany(Function(Child) {Child}.Concat(Descendants(Child)))
    End Function

    <Fact>
    Public Sub StatusTimersStopAtTheirLimits()
        Dim Main = Start("False")
        Main.Button1.PerformClick()
        ' The status label stays visible for 119 ticks; the 120th tick hides it and stops the
        ' timer.
        Raise(Main.STAT, "OnTick", EventArgs.Empty, 119)
        Assert.True(Main.Label5.Visible)
        Raise(Main.STAT, "OnTick", EventArgs.Empty)
        Assert.False(Main.Label5.Visible Or Main.STAT.Enabled)
        Main.Button2.PerformClick()
        ' The drive timer has a limit of 100 ticks: after 99 the label is still visible.
        Raise(Main.DITIME, "OnTick", EventArgs.Empty, 99)
        Assert.True(Main.Label15.Visible)
        Raise(Main.DITIME, "OnTick", EventArgs.Empty)
        Assert.False(Main.Label15.Visible Or Main.DITIME.Enabled)
    End Sub

    <Fact>
    Public Sub TitleOpensTheMenuWhereDriveInfoShowsAndHidesThePanel()
        Dim Main = Start("False")
        ' Clicking the title opens the menu that holds Drive Info.
        Raise(Main.Label2, "OnClick", EventArgs.Empty)
        Assert.True(Main.ContextMenuStrip2.Visible)
        Main.DriveInfoToolStripMenuItem.PerformClick()
        Assert.Equal(369, Main.Height)
        Main.DriveInfoToolStripMenuItem.PerformClick()
        Assert.Equal(230, Main.Height)
    End Sub

    <Fact>
    Public Sub DriveDetailsShowTheChosenDriveAndBlanksWithoutOne()
        ' SelectedIndex 0 is the first drive in the list.
        Dim Main = Start("False")
        Main.ComboBox2.SelectedIndex = 0
        Raise(Main.ComboBox2, "OnKeyDown", New KeyEventArgs(Keys.Enter))
        Dim Drive As New IO.DriveInfo(CStr(Main.ComboBox2.SelectedItem))
        Assert.Equal("Drive: " & Drive.Name, Main.Label9.Text)
        ' The size is divided by 1000000000, so the label shows decimal GB as a Double. For
        ' example, 500107862016 bytes shows as 500.107862016.
        Assert.Equal("Total Size: " & Drive.TotalSize / 1000000000 & " GB", Main.Label12.Text)
        Assert.Equal("Success", Main.Label15.Text)
        ' With no drive chosen, Button2 blanks the labels and reports Failed.
        Main.ComboBox2.SelectedIndex = -1
        Main.Button2.PerformClick()
        Assert.Equal("", Main.Label9.Text & Main.Label12.Text & Main.Label14.Text)
        Assert.Equal("Failed", Main.Label15.Text)
        Assert.Equal(Color.Red.ToArgb(), Colour(Main.PictureBox3))
    End Sub

    <Fact>
    Public Sub RefreshListsEachDriveOnce()
        Dim Main = Start("False")
        Main.RefreshInfoToolStripMenuItem1.PerformClick()
        ' The exact match fails if Refresh appends to the drives that Form1_Load already listed.
        Assert.Equal(IO.Directory.GetLogicalDrives(), Main.ComboBox2.Items.Cast(Of String))
    End Sub

    <Fact>
    Public Sub CheckOnStartupFlipsTheSavedSettingAndTheMarkFollows()
        Dim Main = Start("False")
        Main.CheckOnStartupToolStripMenuItem1.PerformClick()
        ' Reload reads back from storage, which proves the click saved the value rather than only
        ' changing it in memory.
        Settings.Reload()
        Assert.Equal("True", Settings.CHECKONSTRT)
        ' The UOS tick sets the check mark from the saved flag, so it is raised by hand here.
        Raise(Main.UOS, "OnTick", EventArgs.Empty)
        Assert.True(Main.CheckOnStartupToolStripMenuItem1.Checked)
        Main.CheckOnStartupToolStripMenuItem1.PerformClick()
        Raise(Main.UOS, "OnTick", EventArgs.Empty)
        Assert.Equal("False", Settings.CHECKONSTRT)
        Assert.False(Main.CheckOnStartupToolStripMenuItem1.Checked)
    End Sub

    <Fact>
    Public Sub CheckNowTellsOfANewerVersionTheLatestOrAFailedCheck()
        Dim Main = Start("False")
        Main.CheckNowToolStripMenuItem1.PerformClick()
        Dim Updater = NorroDex.My.MyProject.Forms.Updater
        ' The trailing line feed checks that Updater trims the text before parsing it.
        IO.File.WriteAllText(VersionFile, "99.0" & vbLf)
        Updater.Button1.PerformClick()
        Assert.Equal("A New Version Of Fabrikam Pro-Start Is Available: 99.0", Updater.Label1.Text)
        IO.File.WriteAllText(VersionFile, "0.1")
        Updater.Button1.PerformClick()
        Assert.StartsWith("You Have The Latest Version Of Fabrikam Pro-Start: ", Updater.Label1.Text)
        ' With no file, the download fails and the error text must show.
        IO.File.Delete(VersionFile)
        Updater.Button1.PerformClick()
        Assert.Equal("There Was An Error While Checking For Updates. Please Try Again Later.", Updater.Label1.Text)
    End Sub

    <Fact>
    Public Sub ClearCacheEmptiesTheSavedAndListedHistory()
        Dim Main = Start("False", "true", "notepad")
        Main.ClearCacheToolStripMenuItem1.PerformClick()
        NorroDex.My.MyProject.Forms.ClearCache.Button1.PerformClick()
        Assert.Empty(Main.ComboBox1.Items)
        Settings.Reload()
        Assert.Empty(Settings.SHISTORY)
    End Sub

    <Fact>
    Public Sub StartErrorShowsInTheErrorWindowWhichOkCloses()
        ' The Nothing history makes Form1_Load fail, which must show exactly one error window.
        Start("False", Nothing)
        Dim ErrorWindow = Application.OpenForms.OfType(Of ProStartError).Single()
        Assert.Equal("There Was An Error While Trying To Load Fabrikam Pro-Start. Please Try Again Later.", ErrorWindow.TextBox1.Text)
        ErrorWindow.Button1.PerformClick()
        Assert.Empty(Application.OpenForms.OfType(Of ProStartError))
    End Sub

    <Fact>
    Public Sub WhatsNewAndHelpOpenFromTheMenu()
        Dim Main = Start("False")
        Main.WhatsNewToolStripMenuItem1.PerformClick()
        Main.NeedHelpToolStripMenuItem.PerformClick()
        Assert.StartsWith("What's New", Application.OpenForms.OfType(Of WhatsNew).Single().TextBox1.Text)
        Assert.StartsWith("Type The Name", Application.OpenForms.OfType(Of Help).Single().TextBox1.Text)
    End Sub

    <Fact>
    Public Sub TroubleshooterRestoresBrokenSettings()
        Dim Main = Start("False")
        ' The value "Maybe" is set only in memory, which is enough to fail SettingsAreSound.
        Settings.CHECKONSTRT = "Maybe"
        Main.TroubleshootProStartToolStripMenuItem.PerformClick()
        Dim Troubleshooter = NorroDex.My.MyProject.Forms.Troubleshooter
        Troubleshooter.Button1.PerformClick()
        Assert.Equal({"Computer Information: Passed", "Drives: Passed", "Saved Settings: Failed, Restored To Their Defaults"}, Troubleshooter.ListBox1.Items.Cast(Of String))
        ' After the reset, the expected default for the flag is "True".
        Assert.Equal("True", Settings.CHECKONSTRT)
    End Sub
End Class
