''' <summary>
''' Drives the Settings window through its buttons as a user would. Each test begins from factory
''' settings and an empty working folder, with the main window shown through OpenSettings. Answer
''' must be queued before a click, because the modal dialog that click opens blocks PerformClick
''' until the timer presses its button. Said keeps the text of each dialog answered, so the tests
''' check which messages appeared and in what order.
''' </summary>
Public Class SettingsFormTests
    Inherits ProgramTest

    <Fact>
    Public Sub SectionsShowTheirPanelAndHeading()
        Dim Settings = OpenSettings()
        ' Each tuple pairs a section button with the only panel it should leave visible and the
        ' heading it should show.
        Dim Sections = {(Settings.Button3, Settings.Panel4, "Application Settings"), (Settings.Button8, Settings.Panel7, "Backup Program Settings"),
                        (Settings.Button9, Settings.Panel8, "Restore Program Settings"), (Settings.Button2, Settings.Panel3, "Account Settings")}
        For Each Section In Sections
            Section.Item1.PerformClick()
            Assert.Equal(Section.Item3, Settings.Label4.Text)
            Assert.False(Section.Item1.Enabled)
            ' Exactly one of the four panels may be visible after the click, and it must be this
            ' section's own.
            Assert.Equal({Section.Item2}, {Settings.Panel3, Settings.Panel4, Settings.Panel7, Settings.Panel8}.Where(Function(Panel) Panel.Visible))
        Next
    End Sub

    <Fact>
    Public Sub AccountApplySavesTheNamesAndRefusesEmptyOnes()
        Dim Settings = OpenSettings()
        Settings.TextBox1.Text = "Alice"
        Answer("OK")
        ' With only TextBox1 filled, Apply shows the refusal message and leaves UserName at its
        ' factory empty value.
        Settings.Button5.PerformClick()
        Assert.Equal({"Please fill on the boxes above!"}, Said)
        Assert.Equal("", My.MySettings.Default.UserName)
        Settings.TextBox2.Text = "Ali"
        Answer("OK")
        Settings.Button5.PerformClick()
        Assert.Equal(("Alice", "Ali"), (My.MySettings.Default.UserName, My.MySettings.Default.NickName))
        ' A successful Apply also updates the labels of the hidden main window, not just the
        ' settings.
        Assert.Equal(("Alice", "Ali"), (Main.Label9.Text, Main.Label8.Text))
    End Sub

    <Fact>
    Public Sub ProfilePictureIsChosenAndApplied()
        Dim Picture = Path.GetFullPath("face.png")
        Dim Image As New Drawing.Bitmap(8, 8)
        Image.Save(Picture)
        Dim Settings = OpenSettings()
        ' FileName is preset, so answering "Open" returns the bitmap written above.
        Settings.OpenFileDialog1.FileName = Picture
        Answer("Open")
        Settings.Button6.PerformClick()
        ' The chosen picture shows at once, but ProfilePic is stored only by the account Apply
        ' below.
        Assert.Equal(Picture, Settings.PictureBox2.ImageLocation)
        Settings.TextBox1.Text = "Alice"
        Settings.TextBox2.Text = "Ali"
        Answer("OK")
        Settings.Button5.PerformClick()
        Assert.Equal(Picture, My.MySettings.Default.ProfilePic)
    End Sub

    <Fact>
    Public Sub ResetUserGivesFactorySettingsAndEmptyData()
        Directory.CreateDirectory("Data")
        File.WriteAllLines("Data/LogTransaction.ini", {"log 1"})
        My.MySettings.Default.Theme = "Blue"
        My.MySettings.Default.Cash = 12
        My.MySettings.Default.BackupDate = "yesterday"
        Dim Settings = OpenSettings()
        ' This item exists only in the list box, so an empty file afterwards shows that Reset
        ' clears the lists too.
        Main.ListBox1.Items.Add("in 1")
        Answer("Yes")
        ' "Yes" confirms the reset. The click is expected to end in NotSupportedException, and the
        ' checks below read the state left at that point.
        Assert.Throws(Of NotSupportedException)(Sub() Settings.Button4.PerformClick())
        ' Each value returns to its factory default: 12 becomes 0, and "Blue" becomes "Default".
        Assert.Equal(("Default", "Not yet available", 0D), (My.MySettings.Default.Theme, My.MySettings.Default.BackupDate, My.MySettings.Default.Cash))
        Assert.Empty(Main.ListBox1.Items)
        Assert.Empty(Main.ListBox3.Items)
        Assert.Equal("", File.ReadAllText("Data/CashInTransaction.ini") & File.ReadAllText("Data/LogTransaction.ini"))
    End Sub

    <Fact>
    Public Sub MainAppApplySetsThePasswordAndTheTheme()
        Dim Settings = OpenSettings()
        Settings.Button3.PerformClick()
        Settings.CheckBox1.Checked = True
        Answer("OK")
        ' The box is checked but both password boxes are still empty, so Apply refuses.
        Settings.Button7.PerformClick()
        Settings.TextBox3.Text = "s3cret"
        Settings.TextBox4.Text = "other"
        Answer("OK")
        Settings.Button7.PerformClick()
        ' Mismatched boxes leave the password unchanged at its factory empty value.
        Assert.Equal("", My.MySettings.Default.Password)
        Settings.TextBox4.Text = "s3cret"
        Answer("OK")
        Settings.Button7.PerformClick()
        Assert.Equal("s3cret", My.MySettings.Default.Password)
        Settings.CheckBox1.Checked = False
        Answer("OK")
        Settings.Button7.PerformClick()
        ' Unchecking and applying clears the stored password again.
        Assert.Equal("", My.MySettings.Default.Password)
        Assert.Equal({"Password Protection can't be turn on if you leave a blank on password box!", "Password mismatched! Please reenter the password correctly!",
                      "Password Protection are turn on!", "Password Protection are turn off!"}, Said)
        Settings.ComboBox1.SelectedItem = "Orange"
        Answer("Yes")
        ' Changing the theme asks for confirmation, and the test expects an exception after "Yes".
        ' The theme is nevertheless already stored.
        Assert.Throws(Of NotSupportedException)(Sub() Settings.Button7.PerformClick())
        Assert.Equal("Orange", My.MySettings.Default.Theme)
    End Sub

    <Fact>
    Public Sub BackupWritesEncodedFilesIntoTheChosenFolder()
        Dim Settings = OpenSettings()
        Main.ListBox1.Items.Add("Salary of the month of May")
        BackUp(Settings)
        ' The backup writes four files, 1.asmb to 4.asmb, into an "ASM Backup" folder inside the
        ' chosen folder.
        Assert.Equal({"1.asmb", "2.asmb", "3.asmb", "4.asmb"}, Directory.GetFiles("ASM Backup").Select(Function(Name) Path.GetFileName(Name)).OrderBy(Function(Name) Name))
        ' Neither the transaction text nor the theme name "Default" may appear as plain text in
        ' any backup file.
        Assert.DoesNotContain(Directory.GetFiles("ASM Backup"), Function(Name) File.ReadAllText(Name).Contains("Salary") Or File.ReadAllText(Name).Contains("Default"))
        Assert.Equal("All of the program settings have been backup successfully!", Said.Last())
        ' A successful backup replaces the factory "Not yet available" date.
        Assert.NotEqual("Not yet available", My.MySettings.Default.BackupDate)
    End Sub

    <Fact>
    Public Sub RestoreBringsBackWhatWasBackedUp()
        My.MySettings.Default.UserName = "Alice"
        My.MySettings.Default.Cash = 250.5D
        Dim Settings = OpenSettings()
        Dim CashIn = {"Salary of the month of May", "Gift from my grandmother, 50"}
        Main.ListBox1.Items.AddRange(CashIn)
        BackUp(Settings)
        My.MySettings.Default.UserName = "Bob"
        My.MySettings.Default.Cash = 0
        ' Clearing both the list and its file ensures any returning transaction comes from the
        ' backup.
        Main.ListBox1.Items.Clear()
        File.WriteAllText("Data/CashInTransaction.ini", "")
        Said.Clear()
        Settings.Button9.PerformClick()
        Settings.RestoreBrowserDialog.SelectedPath = Path.GetFullPath("ASM Backup")
        ' The replies answer, in order, the folder browser, the confirmation, and two later
        ' messages. Skip(2) below drops the first two entries.
        Answer("OK", "Yes", "OK", "OK")
        Settings.Button11.PerformClick()
        Assert.Equal({"All of the program settings have been restored succcessfully!" & vbCrLf & "In order to initialise new restored settings, the program must restart now!",
                      "Sorry for inconvenience! Your backup file is corrupted!"}, Said.Skip(2))
        ' The restored settings come back at once, before any restart.
        Assert.Equal(("Alice", 250.5D), (My.MySettings.Default.UserName, My.MySettings.Default.Cash))
        Main.Close() ' as Application.Restart does: the main window keeps the files that Restore wrote
        ' The file holds both backed-up lines, although the list box was emptied before the
        ' restore.
        Assert.Equal(CashIn, File.ReadAllLines("Data/CashInTransaction.ini"))
        ' Overwriting one backup file with arbitrary text makes the restore report a corrupted
        ' backup.
        File.WriteAllText("ASM Backup/4.asmb", "not a backup")
        Said.Clear()
        ' Only three replies are queued, since this restore shows just the corrupted-backup
        ' message after the browser and confirmation.
        Answer("OK", "Yes", "OK")
        Settings.Button11.PerformClick()
        Assert.Equal({"Sorry for inconvenience! Your backup file is corrupted!"}, Said.Skip(2))
    End Sub

    Private Sub BackUp(Settings As SettingsForm)
        Settings.Button8.PerformClick()
        ' The backup folder is preset to the working folder, so the "ASM Backup" folder lands
        ' there.
        Settings.BackupBrowserDialog.SelectedPath = Environment.CurrentDirectory
        ' The replies answer the folder browser and then the success message.
        Answer("OK", "OK")
        Settings.Button10.PerformClick()
    End Sub

    <Fact>
    Public Sub CloseShowsTheMainWindowAgain()
        Dim Settings = OpenSettings()
        ' Opening Settings hides the main window rather than closing it.
        Assert.False(Main.Visible)
        Settings.Button1.PerformClick()
        ' The Close button brings the same main window back.
        Assert.True(Main.Visible)
    End Sub
End Class
